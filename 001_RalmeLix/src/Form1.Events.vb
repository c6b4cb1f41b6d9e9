' Form1's menu items, colour panel, Go To list, licence labels, timers and set-up panel events.
Partial Public Class Form1

    ' ---- Vouchers (Book_Accounts TabPage4, Current_Master as Book_Accounts.5.vb compares it)
    Private Sub PaymentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem1.Click
        VoucherFormWindow("Voucher-Cash-Payment", "Voucher-Cash-Payment", Color.Bisque)
    End Sub
    Private Sub ReceiptToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem1.Click
        VoucherFormWindow("Voucher-Cash-Receipt", "Voucher-Cash-Receipt", Color.Bisque)
    End Sub
    Private Sub PaymentToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem2.Click
        VoucherFormWindow("Voucher-Bank-Payment", "Voucher-Bank-Payment", Color.Honeydew)
    End Sub
    Private Sub ReceiptToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem2.Click
        VoucherFormWindow("Voucher-Bank-Receipt", "Voucher-Bank-Receipt", Color.Honeydew)
    End Sub
    Private Sub BILL_R_ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles BILL_R_ToolStripMenuItem3.Click
        VoucherFormWindow("Voucher-Bill-Receivable", "Voucher-Bill-Receivable", Color.Honeydew)
    End Sub
    Private Sub Bill_Pay_ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles Bill_Pay_ToolStripMenuItem3.Click
        VoucherFormWindow("Voucher-Bill-Payable", "Voucher-Bill-Payable", Color.Honeydew)
    End Sub
    Private Sub ContraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContraToolStripMenuItem.Click
        VoucherFormWindow("Voucher-Contra", "Voucher-Contra", Color.Honeydew)
    End Sub
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        VoucherFormWindow("Voucher-Journal", "Voucher-Journal", Color.Honeydew)
    End Sub
    Private Sub PaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem.Click
        PaymentToolStripMenuItem.ShowDropDown()
    End Sub
    Private Sub FinalAccountingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FinalAccountingToolStripMenuItem.Click
        FinalAccountingToolStripMenuItem.ShowDropDown()
    End Sub
    Private Sub InwardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InwardToolStripMenuItem.Click
        InwardToolStripMenuItem.ShowDropDown()
    End Sub

    ' ---- Book_Accounts pages
    Private Sub AccountHeadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountHeadToolStripMenuItem.Click
        Book_Accounts_Page_Open("Account Head", 2)
    End Sub
    Private Sub OpeningBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningBalanceToolStripMenuItem.Click, OpeningBalanceToolStripMenuItem1.Click
        Book_Accounts_Page_Open("Opening Balance", 5)
    End Sub
    ' The customers' and vendors' outstanding bills: Book_Accounts' bill register (TabPage7).
    Private Sub CustomersSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomersSummaryToolStripMenuItem.Click
        Book_Accounts_Page_Open("Bill Receivable Register", 7)
    End Sub
    Private Sub VendorsSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendorsSummaryToolStripMenuItem.Click
        Book_Accounts_Page_Open("Bill Payable Register", 7)
    End Sub

    ' ---- Reports (modes as Report.2.vb compares Current_Master)
    Private Sub SalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesToolStripMenuItem.Click
        Report_Open("Report | Sales", {"General", "Product_Details"}, 1, 2)
    End Sub
    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseToolStripMenuItem.Click
        Report_Open("Report | Purchase", {"General", "Product_Details"}, 1, 2)
    End Sub
    Private Sub StatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatToolStripMenuItem.Click
        Report_Open("GST | Report", {"General"}, 3)
    End Sub
    Private Sub ProductsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ProductsToolStripMenuItem1.Click
        Report_Open("Report | Products", {"General"}, 9)
    End Sub
    Private Sub StockToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StockToolStripMenuItem1.Click
        Report_Open("Report | Stock", {"General"}, 9)
    End Sub
    Private Sub PaymentRegisterBillPayableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentRegisterBillPayableToolStripMenuItem.Click
        Report_Open("Payment Reigster | Bill Payable", {"Bill Payable"}, 1)
    End Sub
    Private Sub ReceiptRegisterBillReceivableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptRegisterBillReceivableToolStripMenuItem.Click
        Report_Open("Receipt Reigster | Bill Receivable", {"Bill Receivable"}, 1)
    End Sub
    Private Sub SalesVsReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesVsReceiptToolStripMenuItem.Click
        Report_Open("Report | Sales Vs Receipt", {"Sales Vs Receipt"}, 1)
    End Sub
    Private Sub PurchaseVsPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseVsPaymentToolStripMenuItem.Click
        Report_Open("Report | Purchase Vs Payment", {"Purchase Vs Payment"}, 1)
    End Sub
    Private Sub TransactionReportMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionReportMenuItem.Click
        Transaction_Report_Show(2, "Report | Transaction", "")
    End Sub
    Private Sub ProductVsCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductVsCustomerToolStripMenuItem.Click
        ZProductVsCustomer = New ProductVsCustomer
        With ZProductVsCustomer
            .Text = "Customer Inward and Outward | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZProductVsCustomer, .Text) Then
                .Current_Master.Text = "Customer Inward and Outward"
                .WindowState = FormWindowState.Maximized
                Keep_Pages(.TabControl1, {.TabPage1, .TabPage2, .TabPage3, .TabPage4, .TabPage5, .TabPage6, .TabPage7, .TabPage8, .TabPage9, .TabPage10, .TabPage11, .TabPage12, .TabPage13, .TabPage14, .TabPage15}, 1, 2)
                .Show()
            End If
        End With
    End Sub
    Private Sub DashboardMenuItem3_Click(sender As Object, e As EventArgs) Handles DashboardMenuItem3.Click
        Dim D As New Dashboard
        If isFormNotOpened(D) Then D.Show()
    End Sub

    ' ---- Manufacturer modes (Manufacturer_Load picks by Current_Master)
    Private Sub MachineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MachineToolStripMenuItem.Click
        Manufacturer_Open("Machine Create", 1)
    End Sub
    Private Sub EmployeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeToolStripMenuItem.Click
        Manufacturer_Open("Employee Creation", 1)
    End Sub
    Private Sub NormsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormsToolStripMenuItem.Click
        Manufacturer_Open("Material Norms", 1)
    End Sub
    Private Sub AutomaticConversionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutomaticConversionToolStripMenuItem.Click
        Manufacturer_Open("Norms Conversion", 2)
    End Sub
    ' Opening stock is entered in the stock journal's QUANTITY PLUS grid: its einv_items rows
    ' (Stock = + quantity) count in the stock the program recomputes from einv_items.
    Private Sub DirectConversionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectConversionToolStripMenuItem.Click, OpeningStockToolStripMenuItem.Click, OpeningStockToolStripMenuItem1.Click
        Manufacturer_Open("Direct Conversion", 2)
    End Sub
    Private Sub ProcessMachiningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProcessMachiningToolStripMenuItem.Click
        Manufacturer_Open("Process Machining", 2)
    End Sub
    Private Sub OutwardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutwardToolStripMenuItem.Click
        Manufacturer_Open("Process Vendor - Outward", 2)
    End Sub
    Private Sub InwardToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InwardToolStripMenuItem1.Click
        Manufacturer_Open("Process Vendor - Inward", 2)
    End Sub

    ' ---- Go To list
    Private Sub GoTo_Button_Click(sender As Object, e As EventArgs) Handles GoTo_Button.Click
        If Goto_ListBox.Visible Then
            Goto_ListBox.Visible = False
        Else
            ADDIteminGotListbox()
            Goto_ListBox.Visible = True
            Goto_ListBox.BringToFront()
            Goto_ListBox.Focus()
        End If
    End Sub
    Private Sub Goto_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles Goto_ListBox.DoubleClick
        If Goto_ListBox.SelectedIndex >= 0 Then SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString)
    End Sub
    Private Sub Goto_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Goto_ListBox.KeyDown
        If e.KeyCode = Keys.Enter And Goto_ListBox.SelectedIndex >= 0 Then
            SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString)
        ElseIf e.KeyCode = Keys.Escape Then
            Goto_ListBox.Visible = False
        End If
    End Sub
    Private Sub Goto_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Goto_ListBox.SelectedIndexChanged
        ListMenuItemSelected = Goto_ListBox.SelectedIndex
    End Sub

    ' ---- Colour panel: double-click the main area to open it, drag it by its frame
    Private Sub ColorPanel_DoubleClick(sender As Object, e As EventArgs) Handles ColorPanel.DoubleClick
        If Start_Locked.Count > 0 Then Exit Sub
        Menu_Color_GroupBox.Visible = True
        Menu_Color_GroupBox.BringToFront()
    End Sub
    Private Sub ColorPanel_Click(sender As Object, e As EventArgs) Handles ColorPanel.Click
        Goto_ListBox.Visible = False
    End Sub
    Private Sub ColorPanel_Paint(sender As Object, e As PaintEventArgs) Handles ColorPanel.Paint
        ' A frame in the text colour of the current theme.
        Using P As New Pen(ASoftware_Name.ForeColor)
            e.Graphics.DrawRectangle(P, 0, 0, ColorPanel.Width - 1, ColorPanel.Height - 1)
        End Using
    End Sub
    Private Sub MenuColorClose_LB_Click(sender As Object, e As EventArgs) Handles MenuColorClose_LB.Click
        Menu_Color_GroupBox.Visible = False
    End Sub
    Private Sub Menu_Color_GroupBox_Enter(sender As Object, e As EventArgs) Handles Menu_Color_GroupBox.Enter
        If Val(MCol_PlusValue_ComboBox.Text) <= 0 Then MCol_PlusValue_ComboBox.Text = 1
    End Sub
    Private Sub Menu_Color_GroupBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Menu_Color_GroupBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Cursor = Cursors.SizeAll
    End Sub
    Private Sub Menu_Color_GroupBox_MouseMove(sender As Object, e As MouseEventArgs) Handles Menu_Color_GroupBox.MouseMove
        If allowCoolMove = True Then
            Menu_Color_GroupBox.Location = New Point(Menu_Color_GroupBox.Location.X + e.X - myCoolPoint.X, Menu_Color_GroupBox.Location.Y + e.Y - myCoolPoint.Y)
        End If
    End Sub
    Private Sub Menu_Color_GroupBox_MouseUp(sender As Object, e As MouseEventArgs) Handles Menu_Color_GroupBox.MouseUp
        allowCoolMove = False
        Cursor = Cursors.Default
    End Sub
    Private Sub MenuColor_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MenuColor_DG.CellContentClick
        ' Clicking a row's area name picks its colour with the colour dialog.
        If e.RowIndex < 0 Or e.ColumnIndex <> BG_AREA_.Index Then Exit Sub
        With MenuColor_DG.Rows(e.RowIndex)
            ColorDialog1.Color = Color.FromArgb(Val(.Cells(BG_AREA_R.Name).Value), Val(.Cells(BG_AREA_Green.Name).Value), Val(.Cells(BG_AREA_Yellow.Name).Value))
            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                .Cells(BG_AREA_R.Name).Value = ColorDialog1.Color.R
                .Cells(BG_AREA_Green.Name).Value = ColorDialog1.Color.G
                .Cells(BG_AREA_Yellow.Name).Value = ColorDialog1.Color.B
                Menu_Color_Construct()
                MainColorChange_Execute()
            End If
        End With
    End Sub

    ' ---- Licence labels and timers
    Private Sub LicenseNo_Click(sender As Object, e As EventArgs) Handles LicenseNo.Click
        Licenceinformtionopen()
    End Sub
    Private Sub LicenseNo_TextChanged(sender As Object, e As EventArgs) Handles LicenseNo.TextChanged
        ' A licence number of 12 characters or fewer is the demo (Check_Demo's test).
        If Len(LicenseNo.Text) > 12 Then
            Scroll_Text.Text = ""
        Else
            Scroll_Text.Text = "Demo version: valid till " & _LicenceExpiry
        End If
    End Sub
    Private Sub Renewal_LicenceNo_LB_Click(sender As Object, e As EventArgs) Handles Renewal_LicenceNo_LB.Click
        Licenceinformtionopen()
    End Sub
    Private Sub Renewal_LicenceNo_LB_TextChanged(sender As Object, e As EventArgs) Handles Renewal_LicenceNo_LB.TextChanged
        ToolTip_ALL.SetToolTip(Renewal_LicenceNo_LB, "Renewal: " & Renewal_LicenceNo_LB.Text & " (" & _RenewalType & ")")
    End Sub
    Private Sub ShowLicence_LB_Click(sender As Object, e As EventArgs) Handles ShowLicence_LB.Click
        PC_Panel1.Visible = Not PC_Panel1.Visible
        PC_Panel1.BringToFront()
    End Sub
    Private Sub ShowLicence_LB_MouseEnter(sender As Object, e As EventArgs) Handles ShowLicence_LB.MouseEnter
        ShowLicence_LB.Cursor = Cursors.Hand
        ShowLicence_LB.Font = New Font(ShowLicence_LB.Font, FontStyle.Underline)
    End Sub
    Private Sub ShowLicence_LB_MouseLeave(sender As Object, e As EventArgs) Handles ShowLicence_LB.MouseLeave
        ShowLicence_LB.Font = New Font(ShowLicence_LB.Font, FontStyle.Regular)
    End Sub
    Private Sub Show_Details_Click(sender As Object, e As EventArgs) Handles Show_Details.Click
        ' The server's version and date beside the licence details.
        If Len(Get_Server_Details_Module()) > 0 Then
            Execute_Querry_With_Error(DataBaseName_Module, "SELECT VERSION() AS Version, NOW() AS Dated", 1)
            If ALLView.ALLDG_01.Rows.Count > 1 Then
                Server_Dated_LB.Text = ALLView.ALLDG_01.Rows(0).Cells("Version").Value & " | " & ALLView.ALLDG_01.Rows(0).Cells("Dated").Value
            End If
        End If
    End Sub
    Private Sub Scroll_Text_Click(sender As Object, e As EventArgs) Handles Scroll_Text.Click
        Licenceinformtionopen()
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Client_Information_Open(Me.Text & " | Client Information", "Client_Information", Color.Honeydew, 9)
    End Sub
    Private Sub New_Update_Label_Click(sender As Object, e As EventArgs) Handles New_Update_Label.Click
        New_Update_Label.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
    Private Sub New_Update_Label_DoubleClick(sender As Object, e As EventArgs) Handles New_Update_Label.DoubleClick
        NavigateWebURL("https://vendor.example/", System.Configuration.ConfigurationManager.AppSettings("Browser") & "")
    End Sub
    Private Sub RenewalTimer_Tick(sender As Object, e As EventArgs) Handles RenewalTimer.Tick
        ' The demo period is checked again while the program stays open.
        currentCutoff.Text = Today.ToString("yyyyMMdd")
        If Check_Demo() = 0 Then
            RenewalTimer.Enabled = False
            Execute_Close()
        End If
    End Sub

    Private Sub AutoBackupTimer_Tick(sender As Object, e As EventArgs) Handles AutoBackupTimer.Tick
        ' AutoBackupModule switches the automatic backup on; AutoTimerBackup_Module counts the
        ' minutes, and every hour the database is dumped into Root_Directory\Backup.
        If Not AutoBackupModule Or DBforAllNo <> 0 Then Exit Sub
        AutoTimerBackup_Module = AutoTimerBackup_Module + 1
        If AutoTimerBackup_Module < 60 Then Exit Sub
        AutoTimerBackup_Module = 0
        Dim Folder As String = IO.Path.Combine(Root_Directory, "Backup")
        DKCreateFolder(Folder)
        Dim Target As String = IO.Path.Combine(Folder, DataBaseName_Module & "_" & Now.ToString("yyyyMMdd_HHmm") & ".sql")
        Dim P As New ProcessStartInfo("mysqldump", "--host=" & _host & " --port=" & _port & " --user=" & _user & " --result-file=""" & Target & """ " & DataBaseName_Module)
        P.EnvironmentVariables("MYSQL_PWD") = _pass
        P.UseShellExecute = False
        P.CreateNoWindow = True
        Try
            Process.Start(P)
        Catch ex As Exception
            ErrorTextbox.Text = Now & vbCrLf & ex.Message & vbCrLf & ErrorTextbox.Text
        End Try
    End Sub

    ' ---- FTP: the server is the app setting "FtpServer" (stubs/FtpServer stands in on this machine)
    Private Function Ftp_Request(ByVal FileName As String, ByVal Method As String) As Net.FtpWebRequest
        Dim Settings = System.Configuration.ConfigurationManager.AppSettings
        If Len(Settings("FtpServer")) = 0 Then Throw New InvalidOperationException("No FTP server is set (app setting FtpServer).")
        Dim R As Net.FtpWebRequest = CType(Net.WebRequest.Create(Settings("FtpServer").TrimEnd("/"c) & "/" & FileName), Net.FtpWebRequest)
        R.Method = Method
        R.UsePassive = True
        R.Credentials = New Net.NetworkCredential(If(Settings("FtpUser"), "anonymous"), If(Settings("FtpPassword"), ""))
        Return R
    End Function
    Private Sub FTP_Check_Btn_Click(sender As Object, e As EventArgs) Handles FTP_Check_Btn.Click
        Try
            Using Answer = Ftp_Request("", Net.WebRequestMethods.Ftp.ListDirectory).GetResponse(), Reader As New IO.StreamReader(Answer.GetResponseStream())
                ErrorTextbox.Text = "FTP connected" & vbCrLf & Reader.ReadToEnd()
            End Using
        Catch ex As Exception
            MsgBox("FTP not available" & vbNewLine & ex.Message)
        End Try
    End Sub
    Private Sub File_Up_Btn_Click(sender As Object, e As EventArgs) Handles File_Up_Btn.Click
        Using Pick As New OpenFileDialog
            If Pick.ShowDialog() <> DialogResult.OK Then Exit Sub
            Try
                Dim Bytes As Byte() = IO.File.ReadAllBytes(Pick.FileName)
                Dim R = Ftp_Request(IO.Path.GetFileName(Pick.FileName), Net.WebRequestMethods.Ftp.UploadFile)
                Using S As IO.Stream = R.GetRequestStream()
                    S.Write(Bytes, 0, Bytes.Length)
                End Using
                R.GetResponse().Close()
                MsgBox(IO.Path.GetFileName(Pick.FileName) & " uploaded")
            Catch ex As Exception
                MsgBox("Upload failed" & vbNewLine & ex.Message)
            End Try
        End Using
    End Sub
    Private Sub downloadfile_btn_Click(sender As Object, e As EventArgs) Handles downloadfile_btn.Click
        Dim Name As String = Trim(InputBox("File name on the FTP server", "Download"))
        If Len(Name) = 0 Then Exit Sub
        Using Keep As New SaveFileDialog With {.FileName = Name}
            If Keep.ShowDialog() <> DialogResult.OK Then Exit Sub
            Try
                Using Answer = Ftp_Request(Name, Net.WebRequestMethods.Ftp.DownloadFile).GetResponse(), F As IO.FileStream = IO.File.Create(Keep.FileName)
                    Answer.GetResponseStream().CopyTo(F)
                End Using
                MsgBox(Name & " downloaded")
            Catch ex As Exception
                MsgBox("Download failed" & vbNewLine & ex.Message)
            End Try
        End Using
    End Sub

    ' ---- Start-up panels
    Private Sub FullScreen_Cbx_CheckedChanged(sender As Object, e As EventArgs) Handles FullScreen_Cbx.CheckedChanged
        If FullScreen_Cbx.Checked Then
            Me.FormBorderStyle = FormBorderStyle.None
        Else
            Me.FormBorderStyle = FormBorderStyle.Sizable
        End If
        Me.WindowState = FormWindowState.Normal
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub ShowPwdTExt_CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles ShowPwdTExt_CheckBox1.CheckedChanged
        _pass_TB.PasswordChar = If(ShowPwdTExt_CheckBox1.Checked, ChrW(0), "*"c)
    End Sub
    Private Sub Show_ServerSetup_Btn_Click(sender As Object, e As EventArgs) Handles Show_ServerSetup_Btn.Click
        ServerSettingPanel.Visible = Not ServerSettingPanel.Visible
        ServerSettingPanel.BringToFront()
    End Sub
    Private Sub AddUserButton1_Click(sender As Object, e As EventArgs) Handles AddUserButton1.Click
        Login_open()
    End Sub
    Private Sub OnLIneCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles OnLIneCheckBox.CheckedChanged
        _Online_DB_TB.Enabled = OnLIneCheckBox.Checked
    End Sub
    Private Sub _LocalIP_DoubleClick(sender As Object, e As EventArgs) Handles _LocalIP.DoubleClick
        For Each A As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(Environment.MachineName)
            If A.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then _LocalIP.Text = A.ToString : Exit For
        Next
    End Sub
    Private Sub _LocalIP_TextChanged(sender As Object, e As EventArgs) Handles _LocalIP.TextChanged
        LocaL_IPAddress_LB.Text = _LocalIP.Text
    End Sub
    Private Sub _PC_Name_DoubleClick(sender As Object, e As EventArgs) Handles _PC_Name.DoubleClick
        _PC_Name.Text = Environment.MachineName
    End Sub
    Private Sub _PC_Name_TextChanged(sender As Object, e As EventArgs) Handles _PC_Name.TextChanged
        SystemName_Module = _PC_Name.Text
    End Sub
    Private Sub Out_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Out_TextBox.TextChanged
        ' The stock batch parameters were written: the stock recalculation runs in the background.
        If Len(Out_TextBox.Text) > 0 And Not ALLView.PubBackgroundWorker1.IsBusy Then
            ALLView.PubBackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
End Class
