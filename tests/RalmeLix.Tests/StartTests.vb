Imports System.Windows.Forms
Imports RalmeLix
Imports Xunit

''' <summary>
''' The start-up through Form1's own code (the default instance the modules use), against a
''' database of these tests' own on this machine's MariaDB.
''' </summary>
<Collection("Form1 start")>
Public Class StartTests
    Implements IDisposable

    Private Const Db As String = "start_tests"
    Private Shared Started As Integer = -1
    Private Shared StartedOn As Form1
    Private ReadOnly Closer As Timer = Message_Closer()

    Private Shared ReadOnly Property F As Form1
        Get
            Return Global.RalmeLix.My.MyProject.Forms.Form1
        End Get
    End Property

    Public Sub New()
        ' Other test classes point the modules at their own database: each test sets its own.
        DataBaseName_Module = Db
        ClientID_Module = 10 : CompanyID_Module = 1
        If Started < 0 Then
            Started = Start_Test_Database(Db)
        ElseIf F IsNot StartedOn Then
            ' Default form instances are kept per thread: a Form1 new to this thread gets the second start.
            F.Start_Database()
        End If
        StartedOn = F
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    ''' <summary>A button's Click as the user gives it (PerformClick needs the form on screen).</summary>
    Private Shared Sub Click(ByVal B As Button)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(B, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Fresh_start_creates_database_tables_and_seed_rows()
        Assert.Equal(1, Started)
        For Each T In {"einv_main", "einv_items", "gst_e_invewb", "md_manufacturer_items", "md_manufacturer_main", "md_ledger_transaction_items", "dm_setting01", "invdm_setting01"}
            Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema='" & Db & "' AND table_name='" & T & "'"))
        Next
        Assert.Equal(13.0, Scalar(Db, "SELECT COUNT(*) FROM dm_transaction_main WHERE clientID=10"))
        Assert.True(Scalar(Db, "SELECT COUNT(*) FROM dm_accountheads WHERE ClientID=10") > 0)
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM dm_accountheads WHERE ClientID=10 AND ACID=10700 AND Account_Head='Short Term Loans and Advances'"))
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM invdm_setting01 WHERE UniqueKey='Company_Information|-|1|-|10'"))
        Assert.DoesNotContain("Duplicate column", F.ErrorTextbox.Text)
    End Sub

    <Fact>
    Public Sub Start_with_the_server_down_locks_the_menus_until_Check_Connection_logs_in()
        ' A first start (no saved settings) on a closed port; the saved settings are put back after.
        Dim Settings As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "RalmeLix AppData", "Host_DB_File.txt")
        Dim Kept As Byte() = If(IO.File.Exists(Settings), IO.File.ReadAllBytes(Settings), Nothing)
        Dim Port As String = _port, G As New Form1
        UserLoginName = "Tester"
        Dim Login As Timer = Auto_Answer()
        Try
            IO.File.Delete(Settings)
            _port = "1"
            Run(G, "Form1_Load", G, EventArgs.Empty)
            Assert.False(G.MenuStrip.Enabled)
            ' A double-click on the free area opens nothing over the connection panel.
            Run(G, "ColorPanel_DoubleClick", G.ColorPanel, EventArgs.Empty)
            Assert.Same(G.ServerSettingPanel, G.ColorPanel.Controls(0))
            ' Check Connection on the right port runs the demo check and the login (answered OK), then the session.
            G._port1_TB.Text = Port
            Click(G.CheckConnection_Button)
            Assert.True(G.MenuStrip.Enabled)
            Assert.Equal("Tester", G.LoginPersonName.Text)
        Finally
            Login.Stop() : G.Dispose()
            _port = Port
            If Kept Is Nothing Then IO.File.Delete(Settings) Else IO.File.WriteAllBytes(Settings, Kept)
        End Try
    End Sub

    <Fact>
    Public Sub Second_start_finds_the_database_and_adds_no_rows()
        Dim Heads As Double = Scalar(Db, "SELECT COUNT(*) FROM dm_accountheads")
        Assert.Equal(1, F.Start_Database())
        Assert.False(F.IsDisposed)
        Assert.Equal(13.0, Scalar(Db, "SELECT COUNT(*) FROM dm_transaction_main"))
        Assert.Equal(Heads, Scalar(Db, "SELECT COUNT(*) FROM dm_accountheads"))
    End Sub

    <Fact>
    Public Sub Update_tables_keeps_the_timestamps_of_customers_and_vendors()
        Scalar(Db, "INSERT INTO dm_customertable (ID, Customer_Name, UniqueKey, ClientID, TimeStamp) VALUES ('C901', 'Old Customer', 'C901|-|10', 10, '2024-05-06 07:08:09')")
        Scalar(Db, "INSERT INTO dm_vendortable (ID, Vendor_Name, UniqueKey, ClientID, TimeStamp) VALUES ('V901', 'Old Vendor', 'V901|-|10', 10, '2024-05-06 07:08:09')")
        Try
            DBforAllNo = 0
            Click(F.Button3)
            Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM dm_customertable WHERE ID='C901' AND TimeStamp='2024-05-06 07:08:09'"))
            Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM dm_vendortable WHERE ID='V901' AND TimeStamp='2024-05-06 07:08:09'"))
        Finally
            Scalar(Db, "DELETE FROM dm_customertable WHERE ID='C901'")
            Scalar(Db, "DELETE FROM dm_vendortable WHERE ID='V901'")
        End Try
    End Sub

    <Fact>
    Public Sub Update_tables_goes_on_past_a_table_whose_columns_cannot_be_added()
        ' An old dm_setting00 without Field0: each ADD ... AFTER the column before it fails.
        Scalar(Db, "RENAME TABLE dm_setting00 TO kept_setting00")
        Scalar(Db, "CREATE TABLE dm_setting00 (Setting varchar(50))")
        Scalar(Db, "ALTER TABLE dm_vendortable DROP COLUMN Field13")
        Try
            DBforAllNo = 0
            Click(F.Button3)
            ' The vendor table, checked after it, gets its missing column back.
            Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM information_schema.columns WHERE table_schema='" & Db & "' AND table_name='dm_vendortable' AND column_name='Field13'"))
        Finally
            Scalar(Db, "DROP TABLE dm_setting00")
            Scalar(Db, "RENAME TABLE kept_setting00 TO dm_setting00")
        End Try
    End Sub

    <Fact>
    Public Sub Saved_settings_are_read_back_as_written()
        ' The settings file goes to a folder of the test's own: the user's file under Root_Directory stays as it is.
        Dim Kept As String = Root_Directory
        Root_Directory = IO.Path.Combine(IO.Path.GetTempPath(), "start_tests_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Root_Directory)
        Try
            F._host_TB.Text = _host : F._user_TB.Text = _user : F._pass_TB.Text = _pass : F._port1_TB.Text = _port
            F._ClientID.Text = "10" : F._CompanyID.Text = "1"
            DBforAllNo = 0
            F.File_Host_Write(3)
            _host = "" : _port = "" : ClientID_Module = 0
            Assert.Equal(1, F.Host_DB_File_Read())
            Assert.Equal(F._host_TB.Text, _host)
            Assert.Equal("3306", _port)
            Assert.Equal(10.0, ClientID_Module)
            Assert.Equal(0, DBforAllNo)
        Finally
            IO.File.Delete(Root_Directory & "\Host_DB_File.txt")
            IO.Directory.Delete(Root_Directory, True)
            Root_Directory = Kept
        End Try
    End Sub

    <Fact>
    Public Sub Financial_year_change_sets_the_year_and_its_dates()
        ' Its own starting point, as Start_Session sets it: the year list and the current year 2024-2025
        ' (set twice so that TextChanged runs even where an earlier test left that text).
        F.De_OT_FinancialYear.Items.Clear()
        F.De_OT_FinancialYear.Items.AddRange({"2023-2024", "2024-2025"})
        F.FinancialYearforAll.Text = "2023-2024" : F.FinancialYearforAll.Text = "2024-2025"
        F.De_OT_FinancialYear.Text = "2023-2024"
        Click(F.ChangeFYButton)
        Assert.Equal("2023-2024", Financial_Year_Module)
        Assert.Equal("2023-04-01", Start_Financial_Year_Module)
        Assert.Equal("2024-03-31", End_Financial_Year_Module)
        Assert.Contains("2023-2024", F.Text)
    End Sub

    <Fact>
    Public Sub Menu_colour_is_saved_and_loaded_back()
        Click(F.MenuColor_Default_Refresh_Button)
        F.MenuColor_DG.Rows(0).Cells("BG_AREA_R").Value = 120
        Click(F.SaveDFaultCompanyIDButton2)
        Assert.Equal(120.0, Scalar(Db, "SELECT Int01 FROM dm_setting01 WHERE UniqueKey='MenuColor_Setup|-|BackGround|-|10|-|1'"))
        Click(F.MenuColor_Default_Refresh_Button)
        F.Show_Main_Page_BG_Color()
        Assert.Equal(120.0, Val(F.MenuColor_DG.Rows(0).Cells("BG_AREA_R").Value))
    End Sub

    <Fact>
    Public Sub Demo_check_refuses_once_the_cut_off_has_passed()
        ' The demo record Check_Demo reads: the cut-off date among the values at a drive's root.
        Dim Record As String = IO.DriveInfo.GetDrives()(0).ToString & "tskirt.sys"
        Dim Kept As Byte() = If(IO.File.Exists(Record), IO.File.ReadAllBytes(Record), Nothing)
        Try
            _LicenceNo = "Demo"
            F.DateCutoff.Text = "20000101"
            Using W As New IO.BinaryWriter(IO.File.Open(Record, IO.FileMode.Create))
                For Each V As Integer In {1, 4, 6, 7, 11, 55, 20000101, 23, 266, 44, 82, 93}
                    W.Write(V)
                Next
            End Using
            Assert.Equal(0, Check_Demo())
            F.DateCutoff.Text = Today.AddMonths(1).ToString("yyyyMMdd")
            Using W As New IO.BinaryWriter(IO.File.Open(Record, IO.FileMode.Create))
                W.Write(CInt(Today.AddMonths(1).ToString("yyyyMMdd")))
            End Using
            Assert.Equal(1, Check_Demo())
        Finally
            If Kept Is Nothing Then IO.File.Delete(Record) Else IO.File.WriteAllBytes(Record, Kept)
        End Try
    End Sub

    <Fact>
    Public Sub Ftp_upload_and_download_go_through_the_ftp_server()
        Dim Work As String = IO.Path.Combine(IO.Path.GetTempPath(), "ftp_" & Guid.NewGuid().ToString("N"))
        Dim Served As String = IO.Path.Combine(Work, "served")
        IO.Directory.CreateDirectory(Served)
        ' The port of the tests' app setting FtpServer (App.config).
        Dim Port As Integer = New Uri(Configuration.ConfigurationManager.AppSettings("FtpServer")).Port
        Dim Psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(Repository_Root(), "stubs", "FtpServer", "bin", "Debug", "FtpServer.exe") & """ """ & Served & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim Server As Process = Process.Start(Psi)
        Server.StandardOutput.ReadLine()
        IO.File.WriteAllText(IO.Path.Combine(Work, "h1note.txt"), "stock list 42")
        ' The file dialogs and the name box are filled, in turn, as a user would.
        Dim Answers As New Queue(Of String)({IO.Path.Combine(Work, "h1note.txt"), "h1note.txt", IO.Path.Combine(Work, "back.txt")})
        Dim Filler As New Timer With {.Interval = 200}
        AddHandler Filler.Tick, Sub()
                                    For Each D As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not D.Modal Or D.GetType().Name = "MessageBoxForm" Or Answers.Count = 0 Then Continue For
                                        Dim Box As Control = D.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(C) C.DropDownStyle <> ComboBoxStyle.DropDownList)
                                        If Box Is Nothing Then Box = D.Controls.OfType(Of TextBox)().First()
                                        Box.Text = Answers.Dequeue()
                                        CType(D.AcceptButton, Button).PerformClick()
                                    Next
                                End Sub
        Filler.Start()
        Try
            Click(F.File_Up_Btn)
            Assert.Equal("stock list 42", IO.File.ReadAllText(IO.Path.Combine(Served, "h1note.txt")))
            Click(F.downloadfile_btn)
            Assert.Equal("stock list 42", IO.File.ReadAllText(IO.Path.Combine(Work, "back.txt")))
        Finally
            Filler.Stop()
            Server.Kill()
        End Try
    End Sub
End Class
