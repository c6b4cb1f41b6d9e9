' Connection setup, settings persistence and menu navigation for the main form. CheckToConnect
' tests either a MySQL or a SQL Server connection, chosen by the shared DBforAllNo flag that the
' button handlers set just before calling it. File_Host_Write reads that same flag to choose which
' set of text boxes to save, encrypts the result and writes it to Host_DB_File.txt. The menu
' handlers build a window title from the financial year and company name. They then open a child
' form at most once per title, strip its tab control down to the pages for one task, and show it.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the default instance of ALLView, so repeated clicks reuse the same form rather than
    ''' creating new ones.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ALLView.Show()
    End Sub
    ''' <summary>
    ''' Val reads the leading number and yields 0 for text with none, so a blank or non-numeric box
    ''' selects the MySQL branch of CheckToConnect and File_Host_Write.
    ''' </summary>
    Private Sub DB_No_TB_TextChanged(sender As Object, e As EventArgs) Handles DB_No_TB.TextChanged
        DBforAllNo = Val(DB_No_TB.Text)
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Start_update()
    End Sub
    ''' <summary>
    ''' Runs UpdateDatabase for steps 1 through 16, then 31 and 42 through 45, one after another in
    ''' this fixed order on the calling thread.
    ''' </summary>
    Private Sub Start_update()
        UpdateDatabase(1)
        UpdateDatabase(2)
        UpdateDatabase(3)
        UpdateDatabase(4)
        UpdateDatabase(5)
        UpdateDatabase(6)
        UpdateDatabase(7)
        UpdateDatabase(8)
        UpdateDatabase(9)
        UpdateDatabase(10)
        UpdateDatabase(11)
        UpdateDatabase(12)
        UpdateDatabase(13)
        UpdateDatabase(14)
        UpdateDatabase(15)
        UpdateDatabase(16)
        UpdateDatabase(31)
        UpdateDatabase(42)
        UpdateDatabase(43)
        UpdateDatabase(44)
        UpdateDatabase(45)
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        EdgeLicence.Show()
    End Sub
    ''' <summary>
    ''' Tries a connection and returns 1 on success or 0 on failure; if DBforAllNo is neither 0 nor
    ''' 10, neither branch runs and the result is 0. Prompt 1 shows a message box for success and
    ''' failure; Prompt 0 stays quiet.
    ''' </summary>
    Public Function CheckToConnect(ByVal Prompt As Integer) As Integer
        Dim To_Count As Integer = 0
        If DBforAllNo = 0 Then
            ' The MySQL branch reads host, user, password and port straight from the server panel,
            ' so those text boxes must be filled in before the call.
            _host = _host_TB.Text
            _user = _user_TB.Text
            _pass = _pass_TB.Text
            _port = _port1_TB.Text
            Dim Reader5 As String = ""

            ' Edge_File.txt in the current directory holds semicolon-separated key=value pairs.
            ' Only the exact, case-sensitive key "default command timeout" is used, and only when
            ' its value is 0 or more. Any exception, including a missing file or that key without
            ' an "=", is swallowed and ends the loop, so default_command_timeout keeps its
            ' previous value.
            Try
                Dim lines5 As String
                lines5 = My.Computer.FileSystem.ReadAllText(System.Environment.CurrentDirectory.ToString & "\" & "Edge_File" & ".txt")
                Dim strArray5 As String
                strArray5 = Trim(lines5)
                Dim words5 As String() = strArray5.Split(New Char() {";"c})
                Dim wordsX5 As String() = strArray5.Split(New Char() {";"c})
                Dim word5 As String
                For Each word5 In words5
                    Console.WriteLine("WORD: {0}", word5)
                    strArray5 = word5
                    wordsX5 = strArray5.Split(New Char() {"="c})
                    If StrComp(wordsX5(0), "default command timeout", vbBinaryCompare) = 0 Then : If Val(wordsX5(1)) >= 0 Then
                            default_command_timeout = Val(wordsX5(1))
                        End If
                    End If
                Next word5
            Catch ex As Exception
            End Try


            ' The offline connection string names no database and carries the timeout read above,
            ' e.g. port 3306 and timeout 60 give "Port=3306;...;default command timeout=60; ".
            ConValue = "Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Character Set=utf8;default command timeout=" & default_command_timeout & "; "
            ' In online mode the string is rebuilt with the database from _Online_DB_TB and
            ' pooling switched off, and it no longer carries the timeout.
            If OnLIneCheckBox.Checked = True Then
                _host = _host_TB.Text
                _user = _user_TB.Text
                _pass = _pass_TB.Text
                _port = _port1_TB.Text
                Reader5 = _Online_DB_TB.Text
                ConValue = "Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Database = " & Reader5 & "; pooling=false;"
            End If

            con = New MySqlConnection(ConValue)

            Dim dconn As OleDbConnection

            Dim da As New MySqlDataAdapter
            Dim dt As New DataTable
            ' The connection is opened only to prove it works and is closed again at once; the
            ' shared con object is left closed.
            Try
                con.Open()
                If con.State = ConnectionState.Open Then
                    To_Count = 1
                    If Prompt = 1 Then
                        MsgBox("Connected", MsgBoxStyle.OkCancel, "Server Connected")
                    End If
                End If
                con.Close()
            Catch ex As Exception
                If Prompt = 1 Then
                    MsgBox(ex.Message)
                End If
            End Try

            ' The silent offline path runs UpdateDatabase(0) after a successful connection.
            ' ErrorTextbox is cleared first, so any text found afterwards was written during that
            ' call, and in that case the form is disposed.
            If Prompt = 0 And To_Count = 1 And OnLIneCheckBox.Checked = False Then

                ErrorTextbox.Text = ""
                UpdateDatabase(0)
                If Len(ErrorTextbox.Text) > 0 Then
                    Me.Dispose()
                Else
                End If
            End If


            ' A failed connection brings this form up maximized so the settings can be corrected.
            If To_Count = 0 Then
                Me.Show()
                Me.BringToFront()
                Me.WindowState = FormWindowState.Maximized
            End If
        ElseIf DBforAllNo = 10 Then
            DataBaseName_Module = Database_CB.Text
            _host = Host_CB.Text
            _user = User_CB.Text
            _pass = Password_TB.Text
            MsgBox(Database_CB.Text)
            Dim fullconnetionstring123 As String = "Data Source=" & _host & "; Initial Catalog=" & DataBaseName_Module & "; User ID=" & _user & "; Password=" & _pass & ";"
            Dim SqlLoginConn As New SqlConnection(fullconnetionstring123)

            Try
                SqlLoginConn.Open()
                MessageBox.Show("My Database Connection Successfully Connected")
                ' After the open succeeds, the list of databases on the server is read into a
                ' table; a failure here also lands in the Catch and shows the connection panel
                ' again.
                Dim SqlLoginCmd As New SqlDataAdapter("SELECT Name  FROM sys.databases", SqlLoginConn)

                Dim SqlLoginDt As New DataTable
                SqlLoginCmd.Fill(SqlLoginDt)
                SqlLoginConn.Close()
                ' SqlConn receives a new, unopened connection with the same string for later use,
                ' and the connection panel is hidden because setup is complete.
                SqlConn = New SqlConnection(fullconnetionstring123)
                Connect_GroupBox1.Visible = False
                To_Count = 1
            Catch ex As Exception
                MessageBox.Show("My Database Connection Problem")
                Connect_GroupBox1.Visible = True
                Connect_GroupBox1.BringToFront()
            End Try
        End If
        Return To_Count
    End Function
    ''' <summary>
    ''' Selects the SQL Server branch before calling CheckToConnect; the order matters because both
    ''' methods read DBforAllNo.
    ''' </summary>
    Private Sub Btn_ConnMain_Click(sender As Object, e As EventArgs) Handles Btn_ConnMain.Click
        DBforAllNo = 10
        Dim Ok_No As Integer
        Ok_No = CheckToConnect(0)
        If Ok_No = 1 Then
            ' Saving is enabled only after a successful test, so unchecked settings cannot be
            ' written from this button.
            Btn_ConnSave.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Prompt 1 shows the result and skips the UpdateDatabase(0) step, which runs only when Prompt
    ''' is 0. On success it enables saving and continues startup through Start_After_Connect.
    ''' </summary>
    Private Sub CheckConnection_Button_Click(sender As Object, e As EventArgs) Handles CheckConnection_Button.Click
        DBforAllNo = 0
        Dim Ok_No As Integer
        Ok_No = CheckToConnect(1)
        If Ok_No = 1 Then
            Save_Host_Button1.Enabled = True
            Start_After_Connect()
        End If
    End Sub
    ''' <summary>
    ''' Sets the flag first so File_Host_Write reads the MySQL text boxes.
    ''' </summary>
    Private Sub Save_Host_Button1_Click(sender As Object, e As EventArgs) Handles Save_Host_Button1.Click
        DBforAllNo = 0
        File_Host_Write(1)
    End Sub
    Private Sub Btn_ConnSave_Click(sender As Object, e As EventArgs) Handles Btn_ConnSave.Click
        DBforAllNo = 10
        File_Host_Write(1)
    End Sub
    ''' <summary>
    ''' WAY 2 clears the alternate web location and records the current CPU id and board serial. WAY
    ''' 3 and 4 write without showing the path. Any other WAY, including 1, shows the path in a
    ''' message box before writing.
    ''' </summary>
    Public Sub File_Host_Write(ByVal WAY As Integer)
        Dim state As String = ""
        If WAY = 2 Then
            _AltWebLocation = ""
            _CPUID = CurrentSystemCpuIDNo
            _MBSlNo = CurrentSystemSerialNo
        End If
        ' DBforAllNo decides which panel supplies the values and whether _ServerConnect becomes
        ' "MYSQL" or "SQL". With any other value the fields keep whatever they held before.
        If DBforAllNo = 0 Then
            _host = _host_TB.Text
            _user = _user_TB.Text
            _pass = _pass_TB.Text
            _port = _port1_TB.Text
            _ServerConnect = "MYSQL"
            ClientID_Module = _ClientID.Text
            CompanyID_Module = _CompanyID.Text
            _Online_DB = _Online_DB_TB.Text
        ElseIf DBforAllNo = 10 Then
            _host = Host_CB.Text
            _user = User_CB.Text
            _pass = Password_TB.Text
            _port = Port_TB.Text
            _ServerConnect = "SQL"
            ClientID_Module = _ClientIDMssql.Text
            CompanyID_Module = _CompanyIDMssql.Text
            _Online_DB = Database_CB.Text
        End If
        ' Twenty-three fields joined by "|-|" in a fixed order; anything that reads this file must
        ' split on the same delimiter and expect the same positions, so new fields belong at the
        ' end.
        state = _SoftwareName & "|-|" & _LicenceNo & "|-|" & _LicenceExpiry & "|-|" & _ServerConnect & "|-|" & _host & "|-|" & _user & "|-|" & _pass & "|-|" & _port & "|-|" & _WebLocation & "|-|" & _AltWebLocation & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & _RenewalKey & "|-|" & _RenewalType & "|-|" & _CurrentDate & "|-|" & _CPUID & "|-|" & _MBSlNo & "|-|" & _Extra01 & "|-|" & _Extra02 & "|-|" & _Extra03 & "|-|" & _Extra04 & "|-|" & _Extra05 & "|-|" & _Online_DB
        Dim ExternalFilesPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim PassWrd As String = "<ENCRYPTION_PASSWORD>"
        ' The whole record is encrypted as one string, and nothing is written unless the trimmed
        ' ciphertext is longer than five characters.
        state = passwordEncrypt(state, PassWrd)
        If Len(Trim(state)) > 5 Then
            Dim pth As String = Root_Directory & "\Host_DB_File.txt"
            If WAY = 3 Or WAY = 4 Then
            Else
                MsgBox(pth)
            End If

            ' Unlicensed mode (LicenceSoftware 0) always writes. Otherwise the file is written
            ' only when the trimmed licence number is exactly 16 characters, and is left untouched
            ' in every other case.
            If LicenceSoftware = 0 Then
                ' File.Create overwrites any existing file, so each save replaces the whole
                ' record. GetBytes on UTF8Encoding emits no byte order mark even with True passed,
                ' so the file holds only the encoded text.
                Dim fs1 As IO.FileStream = System.IO.File.Create(pth)
                Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes(state)
                fs1.Write(info, 0, info.Length)
                fs1.Close()
            Else
                If Len(Trim(_LicenceNo)) = 16 Then
                    Dim fs1 As IO.FileStream = System.IO.File.Create(pth)
                    Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes(state)
                    fs1.Write(info, 0, info.Length)
                    fs1.Close()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the SQL Server panel and hides the MySQL panel, so only one set of connection fields
    ''' is visible at a time.
    ''' </summary>
    Private Sub SqlButton_Click(sender As Object, e As EventArgs) Handles SqlButton.Click
        Connect_GroupBox1.Visible = True
        Connect_GroupBox1.BringToFront()
        ServerSettingPanel.Visible = False
    End Sub
    Private Sub MysqlButton_Click(sender As Object, e As EventArgs) Handles MysqlButton.Click
        ServerSettingPanel.Visible = True
        ServerSettingPanel.BringToFront()
        Connect_GroupBox1.Visible = False
    End Sub
    Private Sub LoginSettingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginSettingToolStripMenuItem.Click
        ' UCase makes the role check case-insensitive, so "admin" and "Admin" both pass.
        If StrComp(UCase(UserCategory), "ADMIN") = 0 Then
            ' A throwaway instance is used only for the open check; the default EdgeLicence
            ' instance is the one shown, after started is set to 3.
            Dim newservermasterform As New EdgeLicence
            If isFormNotOpened(newservermasterform) Then
                started = 3
                EdgeLicence.Show()
            End If
        Else
            MsgBox(" You aren't an authorized to Use")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' MainCloseModule is reset before Close so that any closing handler running during Close reads
    ''' 0.
    ''' </summary>
    Public Sub Execute_Close()
        MainCloseModule = 0
        Me.Close()
    End Sub

    Private Sub CompanyName_LB_Click(sender As Object, e As EventArgs) Handles CompanyName_LB.Click

    End Sub

    ''' <summary>
    ''' Customer and vendor windows share one form class and differ only in the title and master
    ''' name passed through.
    ''' </summary>
    Private Sub CustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerToolStripMenuItem.Click
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = "Master-Customer"
        Dim Cur1 As String = "Master-Customer"
        CustomerOrVendor_Create_Open(Win1, Cur1, CuretColor)
    End Sub

    Private Sub VendorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendorToolStripMenuItem.Click
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = "Master-Vendor"
        Dim Cur1 As String = "Master-Vendor"
        CustomerOrVendor_Create_Open(Win1, Cur1, CuretColor)
    End Sub
    ''' <summary>
    ''' Book_Accounts is created before the check because isFormNotOpened_Multi is given the
    ''' instance and its title. Only TabPage4 is kept, and a 0×1 item size in Fixed mode shrinks the
    ''' tab headers so the page appears as a plain panel.
    ''' </summary>
    Private Sub VoucherFormWindow(ByVal WindowName As String, ByVal CurrentMaster As String, ByVal ColorMa As Color)
        ZAccountBook = New Book_Accounts
        With ZAccountBook
            .Text = WindowName & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZAccountBook, .Text) Then
                .Current_Master.Text = CurrentMaster
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                .TabControl1.TabPages.Remove(.TabPage1)
                .TabControl1.TabPages.Remove(.TabPage2)
                .TabControl1.TabPages.Remove(.TabPage3)

                .TabControl1.TabPages.Remove(.TabPage5)
                .TabControl1.TabPages.Remove(.TabPage6)
                .TabControl1.TabPages.Remove(.TabPage7)
                .TabControl1.TabPages.Remove(.TabPage8)
                .TabControl1.TabPages.Remove(.TabPage9)

                .TabControl1.TabPages.Remove(.TabPage10)
                .TabControl1.Dock = DockStyle.Fill
                .TabControl1.ItemSize = New Size(0, 1)
                .TabControl1.SizeMode = TabSizeMode.Fixed
                .TabPage4.BackColor = ColorMa
                .TabControl1.BringToFront()
                .Show()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The open check uses a temporary instance and the full title, e.g. "Master-Vendor |
    ''' &lt;year&gt; | &lt;company&gt;". A second window is created only when no form with that
    ''' title is open, so customers and vendors can be open together.
    ''' </summary>
    Public Sub CustomerOrVendor_Create_Open(ByVal WindowName As String, ByVal CurrentMaster As String, ByVal ColorMa As Color)
        Dim newcustomerVendormasterform As New MasterCustomerVendor
        If isFormNotOpened_Multi(newcustomerVendormasterform, WindowName & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text) Then
            ' ZFmyForm1 is replaced with the new window, so it always refers to the most recently
            ' opened customer or vendor form.
            ZFmyForm1 = New MasterCustomerVendor
            ZFmyForm1.Text = WindowName & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            ZFmyForm1.Current_Master.Text = WindowName
            ZFmyForm1.BringToFront()
            ZFmyForm1.WindowState = FormWindowState.Maximized
            ' Every page except TabPage1 is removed, and the header strip is shrunk the same way
            ' as in the account book windows.
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage2)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage3)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage4)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage5)

            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage6)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage7)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage8)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage9)

            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage10)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage11)
            ZFmyForm1.TabControl1.TabPages.Remove(ZFmyForm1.TabPage12)
            ZFmyForm1.TabControl1.Dock = DockStyle.Fill
            ZFmyForm1.TabControl1.ItemSize = New Size(0, 1)
            ZFmyForm1.TabControl1.SizeMode = TabSizeMode.Fixed
            ZFmyForm1.TabPage1.BackColor = Color.Honeydew
            ZFmyForm1.TabControl1.BringToFront()
            ZFmyForm1.Show()
        End If
    End Sub
    Private Sub ProductsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductsToolStripMenuItem.Click
        Product_Create_Open()
    End Sub
    ''' <summary>
    ''' Uses isFormNotOpened rather than the title-based check, so at most one product window is
    ''' open. Pages 1 to 5 stay, and their tab headers remain visible because the item size is not
    ''' shrunk.
    ''' </summary>
    Public Sub Product_Create_Open()
        Dim newitemmasterform As New MasterItem
        If isFormNotOpened(newitemmasterform) Then
            ZFmyForm1P = New MasterItem
            ZFmyForm1P.Text = "Master-Product | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            ZFmyForm1P.Current_Master.Text = "Master-Product"
            ZFmyForm1P.BringToFront()
            ZFmyForm1P.WindowState = FormWindowState.Maximized
            ZFmyForm1P.TabControl1.TabPages.Remove(ZFmyForm1P.TabPage6)
            ZFmyForm1P.TabControl1.TabPages.Remove(ZFmyForm1P.TabPage7)
            ZFmyForm1P.TabControl1.TabPages.Remove(ZFmyForm1P.TabPage8)
            ZFmyForm1P.TabControl1.TabPages.Remove(ZFmyForm1P.TabPage9)
            ZFmyForm1P.TabControl1.TabPages.Remove(ZFmyForm1P.TabPage10)
            ZFmyForm1P.TabPage1.BackColor = Color.Honeydew
            ZFmyForm1P.TabControl1.BringToFront()
            ZFmyForm1P.Show()
        End If
    End Sub
    Private Sub LedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgerToolStripMenuItem.Click
        LedgerOpeningforAll()
    End Sub
    ''' <summary>
    ''' Opens the account book in ledger mode, keeping only TabPage1 with hidden tab headers; a
    ''' window with the same title is not opened twice.
    ''' </summary>
    Public Sub LedgerOpeningforAll()
        ZAccountBook = New Book_Accounts
        With ZAccountBook
            .Text = "Ledger | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZAccountBook, .Text) Then
                .Current_Master.Text = "Ledger"
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                .TabControl1.TabPages.Remove(.TabPage2)
                .TabControl1.TabPages.Remove(.TabPage3)
                .TabControl1.TabPages.Remove(.TabPage4)
                .TabControl1.TabPages.Remove(.TabPage5)
                .TabControl1.TabPages.Remove(.TabPage6)
                .TabControl1.TabPages.Remove(.TabPage7)
                .TabControl1.TabPages.Remove(.TabPage8)
                .TabControl1.TabPages.Remove(.TabPage9)
                .TabControl1.TabPages.Remove(.TabPage10)
                .TabControl1.Dock = DockStyle.Fill
                .TabControl1.ItemSize = New Size(0, 1)
                .TabControl1.SizeMode = TabSizeMode.Fixed
                .TabPage1.BackColor = Color.Honeydew
                .TabControl1.BringToFront()
                .Show()
            End If
        End With
    End Sub
    Private Sub JournalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalToolStripMenuItem.Click

    End Sub

    Private Sub VoucherToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VoucherToolStripMenuItem1.Click

    End Sub

    Private Sub BackupRestoreOtherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupRestoreOtherToolStripMenuItem.Click
        BackupRestoreOther_open()
    End Sub
    ''' <summary>
    ''' ShowMa 111 is beyond every page number, so Backup_Restore_Other removes all pages it tests,
    ''' which are 1 and 6 to 12; pages 2 to 5 are never tested and remain.
    ''' </summary>
    Public Sub BackupRestoreOther_open()
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | Backup_Restore_Other"

        Dim Cur1 As String = "Backup_Restore_Other"
        Backup_Restore_Other(Win1, Cur1, CuretColor, 111)
    End Sub
    Private Sub TaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxToolStripMenuItem.Click
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | TAX-MANIPULATION"
        Dim Cur1 As String = "TAX-MANIPULATION"
        Client_Information_Open(Win1, Cur1, CuretColor, 7)
    End Sub
    Private Sub HSN_MenuItem3_Click(sender As Object, e As EventArgs) Handles HSN_MenuItem3.Click
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | HSN-MANIPULATION"
        Dim Cur1 As String = "HSN-MANIPULATION"
        Client_Information_Open(Win1, Cur1, CuretColor, 8)
    End Sub

    Private Sub LOGINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LOGINToolStripMenuItem.Click
        Login_open()
    End Sub
    Public Sub Login_open()
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | Login-Setup"

        Dim Cur1 As String = "Login-Setup"
        Client_Information_Open(Win1, Cur1, CuretColor, 1)
    End Sub
    Private Sub LicenceInfo_Btn_Click(sender As Object, e As EventArgs) Handles LicenceInfo_Btn.Click
        Licenceinformtionopen()
    End Sub
    Private Sub LicenceInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LicenceInformationToolStripMenuItem.Click
        Licenceinformtionopen()
    End Sub
    Public Sub Licenceinformtionopen()
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | Licence Information"
        Dim Cur1 As String = "Licence_Information"
        Client_Information_Open(Win1, Cur1, CuretColor, 11)
    End Sub
    Private Sub ClientInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientInformationToolStripMenuItem.Click
        Dim CuretColor As Color = Color.Honeydew
        Dim Win1 As String = Me.Text & " | Client Information"
        Dim Cur1 As String = "Client_Information"
        Client_Information_Open(Win1, Cur1, CuretColor, 9)
    End Sub
    Private Sub ManipulateTransactionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManipulateTransactionToolStripMenuItem.Click
        Dim CuretColor As Color = Color.GhostWhite
        Dim Win1 As String = Me.Text & " | Transaction-New Applications"
        Dim Cur1 As String = "Transaction-New Applications"
        Client_Information_Open(Win1, Cur1, CuretColor, 10)
    End Sub
    ''' <summary>
    ''' SerialNo walks TabPage1 to TabPage12 in order, and each page whose position differs from
    ''' ShowMa is removed. For example, ShowMa 9 leaves only TabPage9 and ShowMa 11 only TabPage11;
    ''' a value outside 1 to 12 removes every page.
    ''' </summary>
    Public Sub Client_Information_Open(ByVal WindowName As String, ByVal CurrentMaster As String, ByVal ColorMa As Color, ByVal ShowMa As Integer)
        Dim SerialNo As Integer = 1
        ' The global ZFmyEdgeLicence is replaced before the open check, because the title set
        ' inside the With block is the one the check compares.
        ZFmyEdgeLicence = New EdgeLicence

        With ZFmyEdgeLicence
            .Text = WindowName
            If isFormNotOpened_Multi(ZFmyEdgeLicence, WindowName) Then
                .Current_Master.Text = CurrentMaster
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage1) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage2) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage3) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage4) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage5) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage6) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage7) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage8) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage9) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage10) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage11) : End If
                SerialNo = SerialNo + 1

                If SerialNo <> ShowMa Then : .TabControl1.TabPages.Remove(.TabPage12) : End If
                SerialNo = SerialNo + 1

                .TabControl1.BringToFront()
                .Show()
            End If
        End With
    End Sub
    ''' <summary>
    ''' The same counter pattern as Client_Information_Open, except that positions 2 to 5 only
    ''' advance the counter, so those pages are kept whatever ShowMa is.
    ''' </summary>
    Public Sub Backup_Restore_Other(ByVal WindowName As String, ByVal CurrentMaster As String, ByVal ColorMa As Color, ByVal ShowMa As Integer)
        Dim newforform As New EdgeLicence
        Dim SerialNo As Integer = 1

        If isFormNotOpened_Multi(newforform, WindowName) Then
            ZFmyEdgeLicence = New EdgeLicence
            ZFmyEdgeLicence.Text = WindowName
            ZFmyEdgeLicence.Current_Master.Text = CurrentMaster
            ZFmyEdgeLicence.BringToFront()
            ZFmyEdgeLicence.WindowState = FormWindowState.Maximized
            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage1) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : SerialNo = SerialNo : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : SerialNo = SerialNo : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : SerialNo = SerialNo : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : SerialNo = SerialNo : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage6) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage7) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage8) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage9) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage10) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage11) : End If
            SerialNo = SerialNo + 1

            If SerialNo <> ShowMa Then : ZFmyEdgeLicence.TabControl1.TabPages.Remove(ZFmyEdgeLicence.TabPage12) : End If
            SerialNo = SerialNo + 1

            ZFmyEdgeLicence.TabControl1.BringToFront()
            ZFmyEdgeLicence.Show()
        End If
    End Sub
    Private Sub FinancialYearforAll_Click(sender As Object, e As EventArgs) Handles FinancialYearforAll.Click

    End Sub
    Private Sub ChangeFYButton_Click(sender As Object, e As EventArgs) Handles ChangeFYButton.Click
        ChangeFinancial_Year()
    End Sub
    ''' <summary>
    ''' Derives the year range from the first four characters of the year text. For example, "2023…"
    ''' with start month "04" and day "01" gives a start of "2023-04-01" and an end of 2024-04-01
    ''' minus one day, "2024-03-31".
    ''' </summary>
    Private Sub FinancialYearforAll_TextChanged(sender As Object, e As EventArgs) Handles FinancialYearforAll.TextChanged
        Financial_Year_Module = FinancialYearforAll.Text
        Start_Financial_Year_Module = Mid(Financial_Year_Module, 1, 4) & "-" & StartMonth_Module & "-" & StartDay_Module

        ' Val adds one to the start year, and AddDays(-1) makes the end the last day before the
        ' next year begins. If the text does not start with a year, CDate throws and the handler
        ' fails.
        End_Financial_Year_Module = CDate(Trim(Val(Mid(Financial_Year_Module, 1, 4)) + 1) & "-" & StartMonth_Module & "-" & StartDay_Module).AddDays(-1).ToString("yyyy-MM-dd")
        ' The main title is rebuilt from the new year, and child windows opened later copy it into
        ' their own titles.
        Me.Text = _SoftwareName & " | " & Financial_Year_Module & " | " & CompanyName_Module

    End Sub
    ''' <summary>
    ''' Both report menu items call the same method, so they behave the same.
    ''' </summary>
    Private Sub TBPLBSToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TBPLBSToolStripMenuItem1.Click
        Trialbalance_PandL_BalanceSheet()
    End Sub

    Private Sub TBPLBSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TBPLBSToolStripMenuItem.Click
        Trialbalance_PandL_BalanceSheet()
    End Sub
End Class
