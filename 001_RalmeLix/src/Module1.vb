' Holds application-wide state in one shared module (folder paths, user and session values,
' database connection settings, financial-year and company fields, cached DataTables) along with a
' few routines that read and write that state. The GSP credential routines form a round trip:
' Load_Master_GSP_DATA pulls rows from an online MySQL database into three text boxes on ALLView,
' Save_Master_Credincial_Data encrypts those boxes into files under Root_Directory, and
' Load_GSP_Master_Credential decrypts the files back into the same boxes. Other routines rebuild
' item stock from transaction sums, open a cut-down report window, and export a settings query as
' XML. Results mostly travel through shared fields and ALLView controls rather than return values,
' so Root_Directory and the connection fields must be set before these routines run.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Net.Mail
Imports System.Net.Mime.MediaTypeNames
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Runtime.CompilerServices
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Text
Imports System.Security.Cryptography
Imports System.Reflection
Imports Microsoft.Win32
Imports QRCoder
Imports System.Drawing.Drawing2D
Imports System.Xml
Imports System.Windows.Forms.DataVisualization.Charting
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Module Module1

    Public Root_Directory As String
    ''' <summary>
    ''' Resolved once, when the module is first initialized, not on each use.
    ''' </summary>
    Public Desktop_Direcotry As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    Public Data_Direcotry As String
    Public Download_Direcotry As String
    Public MachineName As String
    Public Producted_Direcotry As Integer = 0
    Public SystemSerialNoOk As Integer = 1
    Public Form_Closing_Module As Integer = 0
    Public started As Integer = 0
    Public State_Code_Module As Integer = 33
    Public State_Code_Module_Str As Integer = 33
    Public b2cL_Module As Double = 33
    Public DataFileLocation As String
    Public PhotoFileLocation As String
    Public ImageFileLocation As String
    Public App_ImageFileLocation As String
    Public App_PrintOut_FileLocation As String
    Public App_PrintOut_FileLocation_Preview As String
    Public App_PrintOut_FileLocation_DSC As String
    Public App_PrintOut_FileLocation_Print As String
    Public App_XmlFileLocation As String
    Public DocumentFileLocation As String
    Public MainFileLocation As String
    Public EA_HTML_FILE_PATH As String
    ''' <summary>
    ''' Passed as the database name by the stock refresh and the XML settings export.
    ''' </summary>
    Public DataBaseName_Module As String = "ZalbeVik"
    Public _Software_Name_FAYear As String = ""
    Public TextError As String = ""
    Public ReportNameView_Module As String = ""
    Public TransactionPrintSaveOk As Boolean = True
    Public DrillNo_Module As Integer = 0
    Public DrillNo_Unique As String = ""
    Public DSC_Name As String = ""
    Public DSC_Index As Integer = -1
    Public Access_Token_Module As String = ""
    Public Access_Token_Type_Module As String = ""
    Public Access_Token_Expire_Module As String = ""
    Public SMS_Server_Password As String = ""
    Public MainAccount_head_Change_Module As Integer = 0
    Public CustomerorVendorData_Change_Module As Integer = 0
    Public ProductData_Change_Module As Integer = 0
    Public HSNDataChanged_Module As Integer = 0
    Public AutoTimerBackup_Module As Integer = 0
    ''' <summary>
    ''' The integer literal is converted implicitly, so the initial value is the text "0".
    ''' </summary>
    Public Location_Module As String = 0
    Public DG_RCoping_Module As String = ""
    ''' <summary>
    ''' Each menu item gets its click handler when it is constructed, so the handler stays attached
    ''' wherever the item is later placed.
    ''' </summary>
    Public windowNewMenu As New ToolStripMenuItem("New", Nothing, AddressOf windowNewMenu_Click)
    Public windowNewMenu_Inv As New ToolStripMenuItem("New", Nothing, AddressOf windowNewMenu_Inv_Click)
    Public InwardToolStartNO_Module As Integer = 0
    ''' <summary>
    ''' Ends at "Data Source =", so a database file path appended to it completes an ACE OLEDB
    ''' connection string.
    ''' </summary>
    Public provider As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
    Public DkPwd1 As String = "YOUR_PASSWORD"
    Public Dkpwd2 As String = ""
    Public _AdminPwd As String = "YOUR_ADMIN_PASSWORD"
    Public User_Pwd_Module As String = ""
    Public UserLoginName As String = "DemoUser"
    ''' <summary>
    ''' TimeOfDay carries only the time of day, on the default date part. It is captured when the
    ''' module initializes.
    ''' </summary>
    Public UserLoginTime As DateTime = TimeOfDay
    Public UserLoginSystemNo As Integer = 1
    Public UserCategory As String = "Admin"
    Public UserBranchorSubDiv As Integer = 0
    Public UserBranchorSubDiv_code As String = "0"
    Public Today_Licence_Checked As Integer = 0
    Public CurrentSystemSerialNo As String = ""
    Public CurrentSystemCpuIDNo As String = ""
    Public ServerorClient As Integer = 0
    Public EmployeeCode_module As String = ""
    Public Device_ID_Module As String = ""
    Public ShowLoginPanel_Module As Integer = 0
    '=======================================================================
    '==================Licence
    '=======================================================================
    Public con As New MySqlConnection
    Public cmd As New MySqlCommand()
    Public reader As MySqlDataReader
    Public LicenceSoftware As Integer = 0
    Public _SoftwareName As String = "RalmeLix"
    Public _LicenceNo As String = "Demo"
    Public _RenewalKey As String = "Demo"
    Public _RenewalType As String = "Demo"
    ''' <summary>
    ''' Computed once at initialization as two months after the current date, stored as
    ''' year-month-day text.
    ''' </summary>
    Public _LicenceExpiry As String = Now().AddMonths(2).ToString("yyyy-MM-dd")
    Public _ServerConnect As String = ""
    Public _host As String = "localhost"
    Public _user As String = "root"
    Public _pass As String = "YOUR_DB_PASSWORD"
    Public _port As String = "3306"
    ''' <summary>
    ''' Built once from a configuration app setting. A missing key yields Nothing, which the &amp;
    ''' operator treats as empty text.
    ''' </summary>
    Public _WebLocation As String = "!!!-EXAMPLENET-example_edge=" & Global.System.Configuration.ConfigurationManager.AppSettings("CallavioHost") & "=example_user=YOUR_WEB_PASSWORD=example_SMS=example_main_!!!"
    Public _AltWebLocation As String = ""
    Public _CurrentDate As String = ""
    Public _CPUID As String = ""
    Public _MBSlNo As String = ""
    Public _Online_DB As String = ""
    Public _Extra01 As String = ""
    Public _Extra02 As String = ""
    Public _Extra03 As String = ""
    Public _Extra04 As String = ""
    Public _Extra05 As String = ""
    Public _Extra06 As String = ""
    '=======================================================================
    Public SMS_Database As String = "sample_db"
    Public SG_Database As String = "sample_db"

    Public EDGE_ONLINE_host As String = ""
    Public EDGE_ONLINE_user As String = "root"
    Public EDGE_ONLINE_pass As String = "YOUR_DB_PASSWORD"
    Public EDGE_Database As String = "sample_db"

    Public EncryptionKey As String = "YOUR_ENCRYPTION_KEY"
    Public Online_Website_File_Location_Database As String = "kai"

    Public Enable2ndHSN_Module As Boolean = False

    Public AccountNo_LB_Module As New ListBox
    Public AccountName_LB_Module As New ListBox
    Public AttachedFile_Module As String = ""
    Public SqlConn As SqlConnection
    Public MainCloseModule As Integer = 1
    Public default_command_timeout As Integer = 30
    ''' <summary>
    ''' Module fields initialize in declaration order, so _port, _host, _user and _pass already hold
    ''' their defaults here. Later changes to those fields do not rebuild this string.
    ''' </summary>
    Public ConValue As String = "Port=" + _port + ";Server=" + _host + ";User Id=" + _user + ";Password=" + _pass + ";Character Set=utf8;"

    ''' <summary>
    ''' Built the same way as ConValue and from the same fields, so the two strings start out
    ''' identical.
    ''' </summary>
    Public MBranch_ConValue As String = "Port=" + _port + ";Server=" + _host + ";User Id=" + _user + ";Password=" + _pass + ";Character Set=utf8;"

    Public DatabaseBaseSelectedforAll As String = "MSAccess_2007"
    Public AutoBackupModule As Boolean = False
    Public DBforAllNo As Integer = 0
    Public SystemName_Module As String = ""
    Public SystemNo_Module As Integer = 2
    Public ClientID_Module As Double = 10
    Public LocalLangSetup As String = "தமிழ்"
    Public CompanyID_Module As Integer = 1
    Public CompanyID_2Module As Integer
    Public ListStartFinancialYear As Integer = 2017

    ''' <summary>
    ''' The defaults describe a year running from the first of April to the last day of the next
    ''' March, which matches StartDay_Module and StartMonth_Module.
    ''' </summary>
    Public Financial_Year_Module As String = "2016-2017"
    Public Start_Financial_Year_Module As String = "2016-04-01"
    Public End_Financial_Year_Module As String = "2017-03-31"
    ''' <summary>
    ''' Declared without a type, so these two fields are Object holding text.
    ''' </summary>
    Public StartDay_Module = "01"
    Public StartMonth_Module = "04"

    ''' <summary>
    ''' Both dates stay at Date.MinValue until something assigns them.
    ''' </summary>
    Public End_Date_Module, Start_Date_Module As Date
    Public CompanyName_Module As String = ""
    Public CompanyNameAdd1_Module As String = ""
    Public CompanyAddressGSTNO_Module As String = ""
    Public CompanyAddressLine1_Module As String = ""
    Public CompanyAddressLine2_Module As String = ""
    Public CompanyAddressLine3_Module As String = ""
    Public CompanyPhoneNo_Module As String = ""
    Public CompanyLocality_Module As String = ""
    Public CompanyEmailID_Module As String = ""
    Public CompanyPinCode_Module As String = ""
    Public CompanyLegalName_Module As String = ""
    Public CompanyState_Module As String = ""
    Public CompanyFromStateCode_Module As String = ""
    Public CompanyCountryCode_Module As String = ""
    Public CompanyCountryMoneySymbol_Module As String = ""
    Public CompanyStateTB_Module As String = ""
    Public Company_Bank_Details_Module As String = ""
    Public Company_Bank_Account_Number_Module As String = ""
    Public Company_Bank_Branch_IFSC_Module As String = ""
    Public Company_Type_of_Accounts_Module As String = ""
    Public CompanyAddressTinNo_Module As String = ""
    Public CompanyAddressCSTno_Module As String = ""
    Public CompanyContactNo_Module As String
    Public CompanyMobileNo_Module As String
    Public CompanyhasBranch As Integer = 0

    Public EnableHSNMultiTax_Boolean_Module As Boolean = False

    ''' <summary>
    ''' All cached tables share the name "Table". The name only matters when a table is serialized
    ''' or placed in a DataSet.
    ''' </summary>
    Public Customer_table As DataTable = New DataTable("Table")
    Public Vendor_table As DataTable = New DataTable("Table")
    Public Product_table As DataTable = New DataTable("Table")
    Public ALLDG_01_table As DataTable = New DataTable("Table")
    Public ALLDG_02_table As DataTable = New DataTable("Table")
    Public BG_ALLDG_01_table As DataTable = New DataTable("Table")
    Public Column_table As DataTable = New DataTable("Table")
    Public Branches_table As DataTable = New DataTable("Table")

    Public CustoerInwardoutwareReport_From_date As Date
    Public CustoerInwardoutwareReport_To_date As Date
    Public CustoerInwardoutwareReport_Customer_Name As String
    Public CustoerInwardoutwareReport_Customer_Code As String
    Public CustoerInwardoutwareReport_YearMonth As String
    Public CustoerInwardoutwareReport_Product_Name As String
    Public CustoerInwardoutwareReport_Product_Code As String
    Public CustoerInwardoutwareReport_OpeningStock As Double

    ''' <summary>
    ''' Table-name fragments include a leading space so they can be pasted straight into SQL. The
    ''' items fragments have no trailing space, so whatever text follows must supply its own.
    ''' </summary>
    Public md_transaction_main_Module As String = " invmd_transaction_main "
    Public md_transaction_items_Module As String = " invmd_transaction_items"

    Public emd_transaction_main_Module As String = " einv_main "
    Public emd_transaction_items_Module As String = " einv_items"

    Public Transaction_Title_Module As String = ""

    Public ListMenuItemSelected As String = ""

    Public Main_ListBox_DG As ListBox

    ''' <summary>
    ''' Transaction_Report_Show overwrites this reference with a fresh Report on every call.
    ''' </summary>
    Private ZFmyForm1T As Job_First_Form
    Private eZFmyForm1T As eInvoice
    Private ZFmyFormReport As Report

    Public MDGV01 As New DataGridView

    Public MDGV0001 As New DataGridView

    Private FNLbox As New ListBox
    Private DFLWODbox As New ListBox
    Private SZLbox As New ListBox
    Private DFLbox As New ListBox
    Private SFNLbox As New ListBox

    Public dr_0_Module As MySqlDataReader
    Public dr_10_Module As SqlDataReader

    ''' <summary>
    ''' When no online host is set, a routine on EdgeLicence runs first. The online host, user and
    ''' password fields then feed both lookups below. The untyped return is whatever
    ''' GetMaster_GSP_Credentials returns.
    ''' </summary>
    Public Function Load_Master_GSP_DATA()
        If Len(EDGE_ONLINE_host) = 0 Then
            EdgeLicence.CallavioText()
        End If

        ' Stores the looked-up password in SMS_Server_Password before the credential rows are
        ' loaded.
        SMS_Server_Password = GetServerPassword(SMS_Database, "GST_GSP_Password", EDGE_ONLINE_host, EDGE_ONLINE_user, EDGE_ONLINE_pass, "GST_GSP_Password")
        ' Returns "Avail" when the credential query read at least one row. Otherwise it returns
        ' the empty string.
        Return GetMaster_GSP_Credentials(SMS_Database, "GST_GSP_Password", EDGE_ONLINE_host, EDGE_ONLINE_user, EDGE_ONLINE_pass, "Edge_Temp_Login")


    End Function

    ''' <summary>
    ''' Opens a server-level connection, switches to DataBaseName, and reads every SMS_Transaction
    ''' row whose Trans is 'Master_GSP'. Each row's trimmed Name_Value chooses which of three
    ''' ALLView text boxes receives the row's trimmed Other_02.
    ''' </summary>
    Public Function GetMaster_GSP_Credentials(ByVal DataBaseName As String, ByVal QuerryText As String, ByVal _hostOnline As String, ByVal _userOnline As String, ByVal _passOnline As String, ByVal NameValue As String)
        Dim Results As Object = ""
        ' The connection string names no database. ChangeDatabase selects it after Open succeeds.
        con = New MySqlConnection("Server=" + _hostOnline + ";User Id=" + _userOnline + ";Password=" + _passOnline + ";")
        Dim ConDatabase As OleDbConnection
        Dim da As New MySqlDataAdapter
        Dim dt As DataTable = New DataTable()
        Dim QS As String = " "
        Dim Following As String = " Order By Vendor_Name "
        Try
            con.Open()
            If con.State = ConnectionState.Open Then
                con.ChangeDatabase(DataBaseName)
                Dim dr_0 As MySqlDataReader
                Dim SQUERF1 As String = "SELECT  * FROM SMS_Transaction  where Trans='Master_GSP'  "
                cmd = New MySqlCommand(SQUERF1, con)
                dr_0 = cmd.ExecuteReader
                ' If two rows share a Name_Value, the later row overwrites the earlier one's text
                ' box.
                While dr_0.Read
                    If StrComp(Trim(dr_0("Name_Value").ToString()), "Master_Production_API") = 0 Then
                        ALLView.Production_API_RT.Text = Trim(dr_0("Other_02").ToString())

                    ElseIf StrComp(Trim(dr_0("Name_Value").ToString()), "Master_Demo_API") = 0 Then
                        ALLView.SANDBOX_API_RT.Text = Trim(dr_0("Other_02").ToString())

                    ElseIf StrComp(Trim(dr_0("Name_Value").ToString()), "Static_Production_API") = 0 Then
                        ALLView.Master_Production_Static_.Text = Trim(dr_0("Other_02").ToString())
                    End If
                    ' Set for every row read, including rows matching none of the three names. The
                    ' return value therefore only says the query produced rows.
                    Results = "Avail"
                End While
            End If
        Catch ex As Exception
            MsgBox("GetMaster_GSP_Credentials   " + ex.Message)
        End Try
        ' Sits outside the Try, so the connection is closed after success and after a caught error
        ' alike.
        con.Close()


        Return Results
    End Function

    ''' <summary>
    ''' Writes each of the three credential boxes to its own encrypted file, using the same file
    ''' names Load_GSP_Master_Credential reads. Way = 1 makes each write show its path.
    ''' </summary>
    Public Sub Save_Master_Credincial_Data(Way As Integer)
        File_Write_Encripted(ALLView.Production_API_RT.Text, "Master_Production_Credentials", Way)

        File_Write_Encripted(ALLView.SANDBOX_API_RT.Text, "Master_Sandbox_Credentials", Way)

        File_Write_Encripted(ALLView.Master_Production_Static_.Text, "Static_Production_API", Way)

    End Sub


    ''' <summary>
    ''' Encrypts TextMa with passwordEncrypt and writes the result to Root_Directory\FileName.txt.
    ''' There is no Try, so errors from file creation or writing reach the caller.
    ''' </summary>
    Public Sub File_Write_Encripted(TextMa As String, FileName As String, SHOWWWMA As Integer)
        Dim StrTextSave As String = TextMa
        Dim EncriptKey As String = "YOUR_ENCRYPTION_KEY"
        StrTextSave = passwordEncrypt(StrTextSave, EncriptKey)
        ' When the encrypted text, trimmed, is 5 characters or fewer, nothing is written and any
        ' existing file keeps its old contents.
        If Len(Trim(StrTextSave)) > 5 Then
            Dim FileNameSaveAs As String = Root_Directory + "\" + FileName + ".txt"

            ' Collapses a doubled separator before that folder name, e.g. "C:\Base\\RalmeLix
            ' AppData\Name.txt" becomes "C:\Base\RalmeLix AppData\Name.txt". Loading builds the
            ' path without this replacement.
            FileNameSaveAs = FileNameSaveAs.Replace("\\RalmeLix AppData", "\RalmeLix AppData")
            ' SHOWWWMA = 1 shows the final path before writing. Any other value writes silently.
            If SHOWWWMA = 1 Then
                MsgBox(FileNameSaveAs)
            End If
            ' File.Create truncates an existing file, so each save fully replaces the previous
            ' contents.
            Dim fs As FileStream = File.Create(FileNameSaveAs)
            ' GetBytes does not emit the byte-order mark, so the file holds only the UTF-8 text of
            ' the encrypted string.
            Dim TEXT01 As Byte() = New UTF8Encoding(True).GetBytes(StrTextSave)
            fs.Write(TEXT01, 0, TEXT01.Length)
            fs.Close()

        End If
    End Sub


    ''' <summary>
    ''' Reads the sandbox file, then the production file, then the static file when production = 1.
    ''' Each read has its own Try, so a missing or unreadable file does not stop the others. Way = 1
    ''' shows each error.
    ''' </summary>
    Public Sub Load_GSP_Master_Credential(Way As Integer, production As Integer)
        Try
            ' ReadAllText decodes the UTF-8 text written by File_Write_Encripted before it is
            ' decrypted with the same key.
            Dim PathText As String = My.Computer.FileSystem.ReadAllText(Root_Directory + "\" + "Master_Sandbox_Credentials.txt")
            Dim EncriptKey As String = "YOUR_ENCRYPTION_KEY"
            Dim StrTextSaveDEcripted As String = passwordDecrypt(PathText, EncriptKey)
            ALLView.SANDBOX_API_RT.Text = StrTextSaveDEcripted
        Catch ex As Exception
            If Way = 1 Then
                MsgBox(ex.Message)
            End If
        End Try

        Try
            Dim PathText As String = My.Computer.FileSystem.ReadAllText(Root_Directory + "\" + "Master_Production_Credentials.txt")
            Dim EncriptKey As String = "YOUR_ENCRYPTION_KEY"
            Dim StrTextSaveDEcripted As String = passwordDecrypt(PathText, EncriptKey)
            ALLView.Production_API_RT.Text = StrTextSaveDEcripted
        Catch ex As Exception
            If Way = 1 Then
                MsgBox(ex.Message)
            End If
        End Try
        If production = 1 Then
            Try
                Dim PathText As String = My.Computer.FileSystem.ReadAllText(Root_Directory + "\" + "Static_Production_API.txt")
                Dim EncriptKey As String = "YOUR_ENCRYPTION_KEY"
                Dim StrTextSaveDEcripted As String = passwordDecrypt(PathText, EncriptKey)
                ALLView.Master_Production_Static_.Text = StrTextSaveDEcripted
                ' The access token is taken from the text box after the decrypted value is
                ' assigned, trimmed of surrounding spaces.
                Access_Token_Module = Trim(ALLView.Master_Production_Static_.Text)
            Catch ex As Exception
                If Way = 1 Then
                    MsgBox(ex.Message)
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sums Stock per ItemCode from the items table and writes each sum into dm_itemtable. Querry
    ''' is pasted between the table name and Group by, so it must be empty or start with a space.
    ''' For example, " Where CompanyID=1" gives "...from  einv_items Where CompanyID=1 Group by
    ''' ItemCode ".
    ''' </summary>
    Public Sub RefreshCompleteStock(way As Integer, Querry As String)
        Dim Querry01 As String = "SELECT SUM(Stock) as Stock ,ItemCode  from " + emd_transaction_items_Module + Querry + " Group by ItemCode "
        Execute_Querry_With_Error(DataBaseName_Module, Querry01, 1)
        ' The grid is bound to ALLDG_01_table right after the query call, and the loop reads its
        ' Stock and ItemCode columns.
        ALLView.StockControl_DG.DataSource = ALLDG_01_table
        Dim SetQuery As String = ""
        Dim WhereQuery As String = ""
        With ALLView.StockControl_DG
            ' The upper bound leaves out the final grid row, which is the slot a DataGridView uses
            ' for its new-row entry when adding rows is allowed.
            For line = 0 To .Rows.Count - 2
                ' Val turns a blank or non-numeric sum into 0. A sum of 12.5 becomes Stock='12.5'.
                SetQuery = "Stock='" & Val(.Rows(line).Cells("Stock").Value) & "' "
                ' The item code is trimmed and escaped with MySqlHelper.EscapeString before being
                ' quoted into the WHERE clause.
                WhereQuery = " Where ItemCode='" + MySqlHelper.EscapeString(Trim(.Rows(line).Cells("ItemCode").Value)) + "' "
                UpdateDataMySqlNoPrompt(DataBaseName_Module, "dm_itemtable", SetQuery, WhereQuery)
            Next
        End With
        ' Refreshes the product grid after all updates, then bumps the change counter so other
        ' code can tell product data moved.
        FillRefresh_ProductDG()
        ProductData_Change_Module = ProductData_Change_Module + 1

    End Sub


    ''' <summary>
    ''' Builds a new Report window titled from the financial year and company label. way = 1 puts
    ''' TransName in the title and locks both report selectors to "General - " + TransName.
    ''' </summary>
    Public Sub Transaction_Report_Show(way As Integer, WindowName As String, TransName As String)
        ZFmyFormReport = New Report
        With ZFmyFormReport
            If way = 1 Then
                .Text = "Report | " + TransName + " | " + Financial_Year_Module + " | " + Form1.CompanyName_LB.Text
            Else
                .Text = "Report | Transaction | " + Financial_Year_Module + " | " + Form1.CompanyName_LB.Text
            End If
            'If no form is opened, open one
            If isFormNotOpened_Multi(ZFmyFormReport, .Text) Then
                If way = 1 Then
                    .RP_Report_Select_ComboBox.Text = "General - " + TransName
                    .RP_Report_Select_ComboBox.Enabled = False

                    .PRSetting_Name_CB.Text = "General - " + TransName
                    .PRSetting_Name_CB.Enabled = False
                End If

                .Current_Master.Text = WindowName
                .BringToFront()
                .TabPage9.Text = "Transaction Report"
                .WindowState = FormWindowState.Maximized
                ' Removes every other numbered page, leaving the renamed TabPage9 as the only one
                ' of these pages.
                .TabControl1.TabPages.Remove(.TabPage1)
                .TabControl1.TabPages.Remove(.TabPage2)
                .TabControl1.TabPages.Remove(.TabPage3)
                .TabControl1.TabPages.Remove(.TabPage4)
                .TabControl1.TabPages.Remove(.TabPage5)
                .TabControl1.TabPages.Remove(.TabPage6)
                .TabControl1.TabPages.Remove(.TabPage7)
                .TabControl1.TabPages.Remove(.TabPage8)
                .TabControl1.TabPages.Remove(.TabPage10)
                .TabControl1.TabPages.Remove(.TabPage11)
                .TabControl1.TabPages.Remove(.TabPage12)
                .TabControl1.TabPages.Remove(.TabPage13)
                .TabControl1.TabPages.Remove(.TabPage14)
                .TabControl1.TabPages.Remove(.TabPage15)
                .BackColor = Color.Aquamarine
                .Show()
            End If
        End With
    End Sub

    Public Sub copytoclipboard(StrText As String)

        My.Computer.Clipboard.SetText(StrText)

    End Sub

    ''' <summary>
    ''' Selects all columns from invdm_setting01 for the given unique key, then exports the
    ''' ALLView.ALLDG_01 grid to FName.xml.
    ''' </summary>
    Public Sub Save_as_Other_XML_Text_File_Save(FName As String, Current_Master_Text As String, UniqueMa As String)
        Dim Querry01, QueryWhere, QueryOrderly As String
        Querry01 = "invdm_setting01"
        Dim QS As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" + Financial_Year_Module + "'"
        Dim Following As String = " "
        Dim Fildes As String = " * "
        ' Single quotes are doubled before quoting, so a key such as ab'c is sent as ab''c.
        QueryWhere = " Uniquekey='" + Replace(UniqueMa, "'", "''") + "' "
        ' QS is rebuilt here without the earlier company and year condition, so only Uniquekey
        ' filters the rows.
        QS = "SELECT " + Fildes + "    FROM " + Querry01 + "   Where " + QueryWhere
        Execute_Querry_With_Error(DataBaseName_Module, QS + Following, 1)
        ' The export reads the grid rather than a table, so the XML holds whatever
        ' ALLView.ALLDG_01 shows when this line runs.
        DATAGRIDVIEW_TO_EXCEL_Module(ALLView.ALLDG_01, FName)
    End Sub

    ''' <summary>
    ''' Copies grid column names into a new DataTable as text columns, then copies every row's cell
    ''' values as text and writes the table to an XML file.
    ''' </summary>
    Private Sub DATAGRIDVIEW_TO_EXCEL_Module(ByVal DGV As DataGridView, FName As String)
        Try
            Dim dt As New DataTable
            For i = 0 To DGV.ColumnCount - 1
                dt.Columns.Add(DGV.Columns(i).Name.ToString)
            Next

            ' Walks every grid row, including a new-row entry if the grid has one.
            For baris = 0 To DGV.Rows.Count - 1
                Dim dr = dt.NewRow
                For kolom = 0 To DGV.ColumnCount - 1
                    Try
                        ' A cell whose Value is Nothing throws on ToString. The empty Catch leaves
                        ' that field unset and moves on to the next column.
                        dr(dt.Columns(kolom).ColumnName.ToString) = DGV.Rows(baris).Cells(kolom).Value.ToString
                    Catch ex As Exception

                    End Try

                Next
                dt.Rows.Add(dr)
            Next
            ' Marks every added row as unchanged before the table is written out.
            dt.AcceptChanges()
            Dim ds As New DataSet
            ds.Tables.Add(dt)
            ' ".xml" is appended, so FName "Settings" gives "Settings.xml". A relative name
            ' resolves against the current working directory.
            Dim sfilename As String = FName + ".xml"
            ' WriteXml replaces any existing file at that path.
            dt.WriteXml(sfilename)

            MsgBox(sfilename)
        Catch ex As Exception
            ' Any failure in building or writing the file is reported with the full exception
            ' text, and no file path is shown.
            MsgBox(ex.ToString)
        End Try
    End Sub
End Module
