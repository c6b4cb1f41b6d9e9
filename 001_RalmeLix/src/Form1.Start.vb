Imports System.IO

' Form1's start-up (in the order the code needs it) and the members its callers use.
Partial Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Forms.SplashScreen1.Icon
        ' The splash stays in front of the main window while the start-up runs.
        Dim Splash As Form = My.Application.SplashScreen
        If Splash IsNot Nothing AndAlso Not Splash.InvokeRequired Then Splash.TopMost = True : Splash.BringToFront() : Splash.Refresh()
        If Start_Database() = 0 Then
            ' No server: the window stays open on the connection panel so the settings can be
            ' fixed; nothing else can be used until Check Connection reaches the server and the
            ' rest of the start-up (Start_After_Connect) has passed.
            Start_Lock(True)
            ServerSettingPanel.Visible = True
            ServerSettingPanel.BringToFront()
            Exit Sub
        End If
        Start_Demo_Login()
    End Sub

    ''' <summary>Demo licence check, login and session; the program closes when either fails.</summary>
    Private Sub Start_Demo_Login()
        ' Demo licence: stops the program once the cut-off date has passed.
        If Check_Demo() = 0 Then
            ' Closed once the message loop runs: a form closed inside its own Load is disposed
            ' before Application.Run shows it.
            BeginInvoke(New MethodInvoker(AddressOf Execute_Close))
            Exit Sub
        End If
        LoginForm1.TopMost = True
        If LoginForm1.ShowDialog() <> DialogResult.OK Then
            BeginInvoke(New MethodInvoker(AddressOf Execute_Close))
            Exit Sub
        End If
        Start_Session()
        Start_Lock(False)
        RenewalTimer.Enabled = True
        AutoBackupTimer.Enabled = True
    End Sub

    ' The controls Start_Lock switched off, switched on again once the login has passed.
    Private Start_Locked As New List(Of Control)

    ''' <summary>
    ''' While the server is down at start: the menus, the main window's other parts and the
    ''' panel's tool buttons are off; only the connection settings stay usable.
    ''' </summary>
    Private Sub Start_Lock(ByVal Locked As Boolean)
        If Not Locked Then
            For Each C As Control In Start_Locked
                C.Enabled = True
            Next
            Start_Locked.Clear()
            Exit Sub
        End If
        Dim Parts As New List(Of Control) From {MenuStrip, TableLayoutPanel1, Button2, Button3, Button4, FTP_Check_Btn, File_Up_Btn, downloadfile_btn}
        For Each C As Control In ColorPanel.Controls
            If C IsNot ServerSettingPanel And C IsNot Connect_GroupBox1 Then Parts.Add(C)
        Next
        For Each C As Control In Parts
            If C.Enabled Then C.Enabled = False : Start_Locked.Add(C)
        Next
    End Sub

    ''' <summary>
    ''' Check Connection after a start with the server down: the database, tables and seeds,
    ''' then the demo check, login and session, as on a normal start.
    ''' </summary>
    Public Sub Start_After_Connect()
        If Start_Locked.Count = 0 Then Exit Sub
        If Start_Database_Ready() = 1 Then Start_Demo_Login()
    End Sub

    ''' <summary>
    ''' Folders, saved settings, connection, database, tables and seed rows. Returns 1 when the
    ''' database is ready, 0 when the server can't be reached.
    ''' </summary>
    Public Function Start_Database() As Integer
        Start_Folders()
        If Host_DB_File_Read() = 0 Then
            ' First start: the defaults go into the boxes and are saved (with the demo expiry).
            _host_TB.Text = _host : _user_TB.Text = _user : _pass_TB.Text = _pass : _port1_TB.Text = _port
            _ClientID.Text = ClientID_Module : _CompanyID.Text = CompanyID_Module : _Online_DB_TB.Text = _Online_DB
            DBforAllNo = 0
            File_Host_Write(3)
        End If
        Show_Licence_Labels()
        Return Start_Database_Ready()
    End Function

    ''' <summary>Connection, database, tables and seed rows from the server boxes: 1 when ready.</summary>
    Private Function Start_Database_Ready() As Integer
        Dim NewDatabase As Boolean = Not Database_Exists()
        ' Prompt 2: test only; Prompt 0 also creates the database.
        If CheckToConnect(If(NewDatabase, 0, 2)) = 0 Then Return 0
        If NewDatabase Or Table_Available(DataBaseName_Module, "einv_main") = 0 Then
            Create_Tables()
        End If
        Fill_AccountHeads()
        Seed_Transaction_Main()
        Seed_Company()
        Seed_Tax_Setting()
        Return 1
    End Function

    ''' <summary>
    ''' After login: financial year, company, menus, colours and the ALLView preload.
    ''' </summary>
    Public Sub Start_Session()
        De_OT_FinancialYear.Items.Clear()
        For Y As Integer = ListStartFinancialYear To Today.Year
            De_OT_FinancialYear.Items.Add(Y & "-" & (Y + 1))
        Next
        FinancialYearforAll.Text = GetFinancialYear(Today)
        De_OT_FinancialYear.Text = FinancialYearforAll.Text
        Show_Company_Information()
        Show_Branches_Information()
        LoginPersonName.Text = UserLoginName : CategoryLB.Text = UserCategory
        LoginTime.Text = UserLoginTime.ToString("HH:mm") : DB_Label.Text = DataBaseName_Module
        SystemNo.Text = UserLoginSystemNo : Location_LB.Text = Location_Module
        Server_Label.Text = _host
        TransactionToolStripMenuItem.DropDownItems.Clear()
        Fill_App_Details()
        ADDIteminGotListbox()
        Menu_Refresh_DefaultColor()
        MainFormColor_ComboBox.Text = "Default-Main"
        Show_Main_Page_BG_Color()
        ' ALLView preload: the hidden lists and grids the other forms read.
        FillRefresh_CustomerDG()
        FillRefresh_VendorDG()
        FillRefresh_ProductDG()
        Fill_Cust_FType()
        Fill_Vend_FType()
        Fill_Tran_Main_Col()
        Fill_Tran_Item_Col()
        LoadAccountNoandAccountName()
        Get_Server_Details_Module()
    End Sub

    Public Sub Start_Folders()
        ' Built with the platform's separator: images are read by GDI+, which sees the path as given.
        Dim S As String = Path.DirectorySeparatorChar
        Root_Directory = Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "RalmeLix AppData")
        ImageFileLocation = Path.Combine(Root_Directory, "Images") & S
        App_ImageFileLocation = Path.Combine(Root_Directory, "App_Images") & S
        App_PrintOut_FileLocation = Path.Combine(Root_Directory, "PrintOut_File")
        App_PrintOut_FileLocation_Preview = Path.Combine(Root_Directory, "PrintOut_File_Preview")
        App_PrintOut_FileLocation_DSC = Path.Combine(Root_Directory, "PrintOut_File_DSC")
        App_PrintOut_FileLocation_Print = Path.Combine(Root_Directory, "PrintOut_File_Print")
        For Each Folder As String In {Root_Directory, ImageFileLocation, App_ImageFileLocation, App_PrintOut_FileLocation, App_PrintOut_FileLocation_Preview, App_PrintOut_FileLocation_DSC, App_PrintOut_FileLocation_Print}
            DKCreateFolder(Folder)
        Next
        ' The button images shipped beside the program go where ImageFileLocation points.
        Dim Shipped As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Images")
        If Directory.Exists(Shipped) Then
            For Each Img As String In Directory.GetFiles(Shipped)
                Dim Target As String = ImageFileLocation & Path.GetFileName(Img)
                If Not File.Exists(Target) Then File.Copy(Img, Target)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads Host_DB_File.txt as File_Host_Write writes it: 23 fields joined by "|-|". Returns 0
    ''' when there is no file.
    ''' </summary>
    Public Function Host_DB_File_Read() As Integer
        Dim pth As String = Root_Directory & "\Host_DB_File.txt"
        If Not File.Exists(pth) Then Return 0
        Dim state As String = passwordDecrypt(File.ReadAllText(pth), "<ENCRYPTION_PASSWORD>")
        Dim F() As String = state.Split(New String() {"|-|"}, StringSplitOptions.None)
        If F.Length < 23 Then Return 0
        _SoftwareName = F(0) : _LicenceNo = F(1) : _LicenceExpiry = F(2) : _ServerConnect = F(3)
        _host = F(4) : _user = F(5) : _pass = F(6) : _port = F(7) : _WebLocation = F(8) : _AltWebLocation = F(9)
        ClientID_Module = Val(F(10)) : CompanyID_Module = Val(F(11)) : _RenewalKey = F(12) : _RenewalType = F(13)
        _CurrentDate = F(14) : _CPUID = F(15) : _MBSlNo = F(16)
        _Extra01 = F(17) : _Extra02 = F(18) : _Extra03 = F(19) : _Extra04 = F(20) : _Extra05 = F(21) : _Online_DB = F(22)
        If StrComp(_ServerConnect, "SQL") = 0 Then
            DBforAllNo = 10
            Host_CB.Text = _host : User_CB.Text = _user : Password_TB.Text = _pass : Port_TB.Text = _port
            _ClientIDMssql.Text = ClientID_Module : _CompanyIDMssql.Text = CompanyID_Module : Database_CB.Text = _Online_DB
        Else
            DBforAllNo = 0
        End If
        _host_TB.Text = _host : _user_TB.Text = _user : _pass_TB.Text = _pass : _port1_TB.Text = _port
        _ClientID.Text = ClientID_Module : _CompanyID.Text = CompanyID_Module : _Online_DB_TB.Text = _Online_DB
        DB_No_TB.Text = DBforAllNo
        Return 1
    End Function

    ''' <summary>True when DataBaseName_Module already exists on the server in the text boxes.</summary>
    Private Function Database_Exists() As Boolean
        If DBforAllNo <> 0 Then Return True
        Return Param_Database_Exists(_port1_TB.Text, _host_TB.Text, _user_TB.Text, _pass_TB.Text, DataBaseName_Module)
    End Function

    ''' <summary>Every table the program reads: Start_update's list and the cases it never runs.</summary>
    Public Sub Create_Tables()
        For Each WayNo As Integer In {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 14, 42, 43, 44, 45, 342, 343, 3431, 1515, 1000011, 1000012, 8680, 8681, 8682, 8683}
            UpdateDatabase(WayNo)
        Next
    End Sub

    ''' <summary>
    ''' The Transaction menu rows (dm_transaction_main) for the document types eInvoice handles,
    ''' when the client has none yet.
    ''' </summary>
    Public Sub Seed_Transaction_Main()
        Dim Docs() As String = {"Quotation", "Offer", "Proforma Invoice", "DC-Out-Vendor", "DC-IN-Vendor", "DC-Out-Customer", "DC-IN-Customer", "Purchase Order", "Purchase Invoice", "Purchase Return", "Sales Order", "Sales Invoice", "Sales Return"}
        Dim Have As DataTable = Param_Table("SELECT COUNT(*) FROM dm_transaction_main WHERE clientID=@p0", ClientID_Module)
        If Have.Rows.Count = 0 OrElse Val(Have.Rows(0)(0)) > 0 Then Exit Sub
        For I As Integer = 0 To Docs.Length - 1
            Dim D As String = Docs(I)
            ' Stock moves out on sales and outward challans, in on purchases and returns.
            Param_Insert("dm_transaction_main", {"IDNo", "Title", "Document", "Stock_Validated", "To_From", "LedgerPosting", "Document_Type", "SortRowNo", "UniqueKey", "clientID"},
                         {I + 1, D, D, If(D.Contains("Out") Or D.StartsWith("Sales Invoice") Or D = "Purchase Return", "Out", If(D.Contains("IN") Or D = "Purchase Invoice" Or D = "Sales Return", "In", "None")),
                          If(D.Contains("Vendor") Or D.StartsWith("Purchase"), "Vendor", "Customer"), If(D.EndsWith("Invoice") And D <> "Proforma Invoice" Or D.EndsWith("Return"), "Yes", "LedgerPosting_LB"),
                          D, I + 1, ClientID_Module & "|-|" & D, ClientID_Module})
        Next
    End Sub

    ''' <summary>The company row Show_Company_Information reads, when the company has none yet.</summary>
    Public Sub Seed_Company()
        Dim Key As String = "Company_Information" & "|-|" & CompanyID_Module & "|-|" & ClientID_Module
        Dim Have As DataTable = Param_Table("SELECT COUNT(*) FROM invdm_setting01 WHERE UniqueKey=@p0", Key)
        If Have.Rows.Count = 0 OrElse Val(Have.Rows(0)(0)) > 0 Then Exit Sub
        ' Show_Company_Information reads every column (as String or Val): none may be NULL. Its
        ' columns: FStr02 name, FStr14 state, FStr15 state code, FStr16 country code.
        Dim Cols As New List(Of String)
        For i As Integer = 1 To 30
            Cols.Add("FStr" & i.ToString("00"))
        Next
        Cols.AddRange({"SLNo1", "SLNo2", "FStrText", "Transaction_FStr"})
        Dim Vals As New List(Of Object)(Cols.Select(Function(c) CObj("")))
        Dim Nums() As String = {"Int01", "Int02", "Int03", "Int04", "Int05", "Dec01", "Dec02", "Dec03", "Dec04", "Dec05"}
        Cols.AddRange(Nums) : Vals.AddRange(Nums.Select(Function(c) CObj(0)))
        Dim St As Integer = ALLView.State_Code_ListBox.FindStringExact(State_Code_Module.ToString("00"))
        Vals(Cols.IndexOf("FStr01")) = "Company_information_Main"
        Vals(Cols.IndexOf("FStr02")) = "Company " & CompanyID_Module
        If St >= 0 Then Vals(Cols.IndexOf("FStr14")) = ALLView.State_Name_ListBox.Items(St).ToString
        Vals(Cols.IndexOf("FStr15")) = State_Code_Module.ToString("00")
        Vals(Cols.IndexOf("FStr16")) = "IN"
        Cols.AddRange({"UniqueKey", "ClientID"}) : Vals.Add(Key) : Vals.Add(ClientID_Module)
        Param_Insert("invdm_setting01", Cols.ToArray, Vals.ToArray)
    End Sub

    ''' <summary>
    ''' The Tax_Main_Setting rows eInvoice's tax loader (Show_SaveTaxSetting) reads for the
    ''' "Default Tax" method, pointing at the seeded account heads (FStr03 name, FStr04 variable,
    ''' FStr06 kind, Int01 account, Int02 priority, Dec01 percent): the sales and purchase lines
    ''' and CGST, SGST, IGST. Like the company row, they came from the online server before.
    ''' </summary>
    Public Sub Seed_Tax_Setting()
        Dim Key As String = "Tax_Main_Setting" & "|-|" & "Default Tax" & "|-|" & ClientID_Module
        Dim Have As DataTable = Param_Table("SELECT COUNT(*) FROM invdm_setting01 WHERE UniqueKey=@p0", Key)
        If Have.Rows.Count = 0 OrElse Val(Have.Rows(0)(0)) > 0 Then Exit Sub
        For Each T As Object() In {New Object() {"Sales A/c", "Assessable_Value", "Sales", 41101, 0},
                                   New Object() {"Puchase A/c", "Assessable_Value", "Purchase", 31101, 0},
                                   New Object() {"CGST", "Assessable_Value", "Cgst_Amount", 11708, 5},
                                   New Object() {"SGST", "Assessable_Value", "Sgst_Amount", 11709, 5},
                                   New Object() {"IGST", "Total_Amount", "Igst_Amount", 11710, 5}}
            Dim Cols As New List(Of String), Vals As New List(Of Object)
            For i As Integer = 1 To 30
                Cols.Add("FStr" & i.ToString("00")) : Vals.Add("")
            Next
            Vals(0) = "Tax_Main_Setting" : Vals(1) = "Default Tax" : Vals(2) = T(0) : Vals(3) = T(1) : Vals(5) = T(2)
            Cols.AddRange({"SLNo1", "SLNo2", "FStrText", "Transaction_FStr", "Int01", "Int02", "Int03", "Int04", "Int05", "Dec01", "Dec02", "Dec03", "Dec04", "Dec05", "UniqueKey", "ClientID"})
            Vals.AddRange({"", "", "", "", T(3), 1, 0, 0, 0, T(4), 0, 0, 0, 0, Key, ClientID_Module})
            Param_Insert("invdm_setting01", Cols.ToArray, Vals.ToArray)
        Next
    End Sub

    ''' <summary>Licence labels from the saved settings; DateCutoff (yyyyMMdd) is what Check_Demo records.</summary>
    Private Sub Show_Licence_Labels()
        LicenseNo.Text = _LicenceNo
        Renewal_LicenceNo_LB.Text = _RenewalKey
        RenewalTB.Text = _RenewalType
        PackageName_LB.Text = _SoftwareName
        ClientID1.Text = ClientID_Module
        CompanyIDforAll.Text = CompanyID_Module
        EndDateCuttoff.Text = _LicenceExpiry
        DateCutoff.Text = CDate(_LicenceExpiry).ToString("yyyyMMdd")
        currentCutoff.Text = Today.ToString("yyyyMMdd")
        DirAll.Text = Root_Directory
        _PC_Name.Text = Environment.MachineName
        For Each A As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(Environment.MachineName)
            If A.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then _LocalIP.Text = A.ToString : Exit For
        Next
    End Sub

    ''' <summary>
    ''' After a colour cell changes: the theme becomes "User Defined", each row keeps its client
    ''' and company, its area cell shows the colour, and MenuColor_FSTR_Text holds the values.
    ''' </summary>
    Private Sub Menu_Color_Construct()
        Dim FSTR As String = ""
        MainFormColor_ComboBox.Text = "User Defined"
        For i As Integer = 0 To MenuColor_DG.Rows.Count - 1
            With MenuColor_DG.Rows(i)
                Dim r1 As Integer = Val(.Cells(BG_AREA_R.Name).Value), g1 As Integer = Val(.Cells(BG_AREA_Green.Name).Value), b1 As Integer = Val(.Cells(BG_AREA_Yellow.Name).Value)
                .Cells(BG_AREA_DEF_USER_DEF.Name).Value = MainFormColor_ComboBox.Text
                .Cells(BG_AREA_CLIENT_ID.Name).Value = ClientID_Module
                .Cells(BG_AREA_COMPANY_ID.Name).Value = CompanyID_Module
                .Cells(BG_AREA_.Name).Style.BackColor = Color.FromArgb(r1, g1, b1)
                FSTR = FSTR & .Cells(BG_AREA_.Name).Value & "|-|" & r1 & "|-|" & g1 & "|-|" & b1 & "|\n|"
            End With
        Next
        MenuColor_FSTR_Text.Text = FSTR
    End Sub

    Public Sub Trialbalance_PandL_BalanceSheet()
        ZAccountBook = New Book_Accounts
        With ZAccountBook
            .Text = "Trial Balance | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZAccountBook, .Text) Then
                .Current_Master.Text = "Trial Balance"
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                ' Only TabPage3 (trial balance, P&L, balance sheet) is left.
                Keep_Pages(.TabControl1, {.TabPage1, .TabPage2, .TabPage3, .TabPage4, .TabPage5, .TabPage6, .TabPage7, .TabPage8, .TabPage9, .TabPage10}, 3)
                .TabPage3.BackColor = Color.Honeydew
                .Show()
            End If
        End With
    End Sub

    ''' <summary>Book_Accounts with one page left (account heads 2, opening balance 5, bill register 7).</summary>
    Private Sub Book_Accounts_Page_Open(ByVal WindowName As String, ByVal PageNo As Integer)
        ZAccountBook = New Book_Accounts
        With ZAccountBook
            .Text = WindowName & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZAccountBook, .Text) Then
                .Current_Master.Text = WindowName
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                Dim Pages() As TabPage = {.TabPage1, .TabPage2, .TabPage3, .TabPage4, .TabPage5, .TabPage6, .TabPage7, .TabPage8, .TabPage9, .TabPage10}
                Keep_Pages(.TabControl1, Pages, PageNo)
                Pages(PageNo - 1).BackColor = Color.Honeydew
                .Show()
            End If
        End With
    End Sub

    ''' <summary>Removes every page but the kept ones and hides the tab headers, as VoucherFormWindow does.</summary>
    Private Sub Keep_Pages(ByVal TC As TabControl, ByVal Pages() As TabPage, ByVal ParamArray Keep() As Integer)
        For i As Integer = 0 To Pages.Length - 1
            If Array.IndexOf(Keep, i + 1) < 0 Then TC.TabPages.Remove(Pages(i))
        Next
        TC.Dock = DockStyle.Fill
        If Keep.Length = 1 Then
            TC.ItemSize = New Size(0, 1)
            TC.SizeMode = TabSizeMode.Fixed
        End If
        TC.BringToFront()
    End Sub

    ''' <summary>
    ''' Report in one of the modes Report.2.vb compares Current_Master with; the combo gets the
    ''' report kinds that mode offers.
    ''' </summary>
    Private Sub Report_Open(ByVal CurrentMaster As String, ByVal Kinds() As String, ByVal ParamArray Keep() As Integer)
        ZFmyFormReport = New Report
        With ZFmyFormReport
            .Text = CurrentMaster & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZFmyFormReport, .Text) Then
                .Current_Master.Text = CurrentMaster
                .RP_Report_Select_ComboBox.Items.Clear()
                .RP_Report_Select_ComboBox.Items.AddRange(Kinds)
                .RP_Report_Select_ComboBox.Text = Kinds(0)
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                ' The report pages stay where the designer puts them, below the date and control panel.
                Dim Place As Rectangle = .TabControl1.Bounds
                Keep_Pages(.TabControl1, {.TabPage1, .TabPage2, .TabPage3, .TabPage4, .TabPage5, .TabPage6, .TabPage7, .TabPage8, .TabPage9, .TabPage10, .TabPage11, .TabPage12, .TabPage13, .TabPage14, .TabPage15}, Keep)
                .TabControl1.Dock = DockStyle.None : .TabControl1.Bounds = Place
                .BackColor = Color.Aquamarine
                .Show()
            End If
        End With
    End Sub

    ''' <summary>Manufacturer in one of the modes Manufacturer_Load picks by Current_Master.</summary>
    Private Sub Manufacturer_Open(ByVal CurrentMaster As String, ByVal PageNo As Integer)
        ZFmyFormManufacturer = New Manufacturer
        With ZFmyFormManufacturer
            .Text = CurrentMaster & " | " & Financial_Year_Module & " | " & CompanyName_LB.Text
            If isFormNotOpened_Multi(ZFmyFormManufacturer, .Text) Then
                .Current_Master.Text = CurrentMaster
                .BringToFront()
                .WindowState = FormWindowState.Maximized
                Keep_Pages(.TabControl1, {.TabPage1, .TabPage2, .TabPage3, .TabPage4, .TabPage5, .TabPage6, .TabPage7, .TabPage8, .TabPage9, .TabPage10, .TabPage11, .TabPage12, .TabPage13, .TabPage14, .TabPage15}, PageNo)
                .BackColor = Color.Honeydew
                .Show()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The Go To list: the transaction titles of the Transaction menu, then the vouchers by the
    ''' names Book_Accounts' drill-down looks up ("Voucher-Cash-Payment" → "Cash Payment").
    ''' </summary>
    Public Sub ADDIteminGotListbox()
        Goto_ListBox.Items.Clear()
        For Each T As Object In ALLView.Transaction_Menu_Lbx.Items
            Goto_ListBox.Items.Add(T.ToString)
        Next
        For Each V As String In {"Cash Payment", "Cash Receipt", "Bank Payment", "Bank Receipt", "Bill Receivable", "Bill Payable", "Contra", "Journal"}
            Goto_ListBox.Items.Add(V)
        Next
    End Sub

    ''' <summary>Opens what a Go To entry names: a voucher window or a transaction window.</summary>
    Public Sub SelectdListedMenu(ByVal IndexNo As Integer, ByVal MenuName As String)
        ListMenuItemSelected = IndexNo
        If ALLView.Transaction_Menu_Lbx.FindStringExact(MenuName) >= 0 Then
            MenuStripCall_Transaction_Main(MenuName)
        ElseIf IndexNo >= 0 Then
            Dim Voucher As String = "Voucher-" & MenuName.Replace(" ", "-")
            VoucherFormWindow(Voucher, Voucher, Color.Honeydew)
        End If
        Goto_ListBox.Visible = False
    End Sub
End Class
