' Manages the digital-signature (DSC) side of the invoice form, along with ship-address clearing,
' multi-selecting products and looking up a customer's balance. Show_DSC_Setting loads the
' DSC-Token setting rows into DSC_Setting_DG and fills three lists item by item, so that list
' index i matches grid row i. Choosing an entry in any of the three lists selects the same index
' in the other two and calls Get_Other_Data. That method copies the row's token fields into the
' form, remembers the index in DSC_Index and refreshes the DSC button through
' Check_print_file_dsc_exist. The signed file's location comes from the transaction type, the
' number in PPTrn_TextBox and a YM_yyyy_MM folder taken from De_Dated. DSC_Button then either
' starts signing through the DSC_Create form or opens the signed PDF that was found.
Imports System.IO.Compression
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports QRCoder
Imports EwayBill
Imports System.IO
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json 'You have to install it from NUGET Package Manager
Imports Newtonsoft.Json.Schema
Imports Newtonsoft.Json.Serialization
Imports System.Data.OleDb

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form




#Region "DSC_Token "

    Private Sub Show_DSC_Setting()
        Dim Database_Name As String = DataBaseName_Module 'Take from Modules
        Dim Master_Account As String = "invdm_setting01"
        Dim ExtraHead As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim QueryCriteria As String = " "
        Dim Command As String = " * "
        Dim WhereStr As String = Trim(Machine_CpuId_TB.Text)
        Dim Extrafield As String = ""
        Dim Querry As String

        ' Only rows whose FStr02 is DSC-Token are fetched, so the StrComp check below accepts the
        ' same rows and every loaded row adds exactly one item to each list.
        Querry = "SELECT " & Command & "    FROM " & Master_Account & "   Where FStr02='DSC-Token'"
        Call Execute_Querry_With_Error(DataBaseName_Module, Querry, 1)
        ' ALLDG_01_table holds the result of the query just run and becomes the grid's data, which
        ' Get_Other_Data later reads by row index.
        DSC_Setting_DG.DataSource = ALLDG_01_table
        Dim Transaction_Type As String = "", MasterGroup As String = "", DSC_ID As String = "", DSC_Name As String = "", DSC_Path As String = "", DSC_Time As String = "", DSC_TCL As String = "", DSC_SessionId As String = ""
        Dim DSC_Issued_ByOrWho_Officer_Name As String = "", DSC_Issued_By_Office_Name As String = "", DSC_Valid_From As String = "", TDate As String = ""
        Dim DSC_Valid_Till As String = ""
        Dim DSC_ReadisOrWritecapable As String = "", DSC_CanbeUsedFor_SigningOrEncrptionorBoth As String = ""
        Dim WFileName1 As String = ""
        Dim WFileName2 As String = "", RecStatus As String = "", SL_No1 As String = "", SL_No2 As String = "", ContentData As String = ""
        Dim Transaction_FStr As String = "", Current_time As String = "", Fint01 As Integer = 0, Fint02 As Integer = 0, Fint03 As Integer = 0, Fint04 As Integer = 0, Fint05 As Integer = 0
        Dim Fdec01 As Integer = 0, Fdec02 As Integer = 0, Fdec03 As Integer = 0, Fdec04 As Integer = 0, Fdec05 As Integer = 0
        Dim i As Integer
        With DSC_Setting_DG
            DSCID_RTB.Items.Clear() : DSC_Name_Cbx.Items.Clear() : DSC_Main_Cbx.Items.Clear()
            ' The loop stops one short of Rows.Count and leaves out the grid's last row, which is
            ' the blank new-entry row when the grid allows adding rows.
            For i = 0 To .Rows.Count - 2
                Transaction_Type = .Rows(i).Cells("FStr01").Value
                MasterGroup = .Rows(i).Cells("FStr02").Value
                DSC_ID = .Rows(i).Cells("FStr03").Value
                DSC_Name = .Rows(i).Cells("FStr04").Value
                DSC_Path = .Rows(i).Cells("FStr05").Value
                DSC_Time = .Rows(i).Cells("FStr06").Value
                DSC_TCL = .Rows(i).Cells("FStr07").Value
                DSC_SessionId = .Rows(i).Cells("FStr08").Value
                DSC_Issued_ByOrWho_Officer_Name = .Rows(i).Cells("FStr09").Value
                DSC_Issued_By_Office_Name = .Rows(i).Cells("FStr10").Value
                DSC_Valid_From = .Rows(i).Cells("FStr11").Value
                DSC_Valid_Till = .Rows(i).Cells("FStr12").Value
                DSC_ReadisOrWritecapable = .Rows(i).Cells("FStr13").Value
                DSC_CanbeUsedFor_SigningOrEncrptionorBoth = .Rows(i).Cells("FStr14").Value
                WFileName1 = .Rows(i).Cells("FStr15").Value
                WFileName2 = .Rows(i).Cells("FStr16").Value
                SL_No1 = .Rows(i).Cells("FStr17").Value
                SL_No2 = .Rows(i).Cells("FStr18").Value
                Transaction_FStr = .Rows(i).Cells("FStr19").Value
                TDate = .Rows(i).Cells("FStr20").Value
                RecStatus = .Rows(i).Cells("FStr21").Value
                Current_time = .Rows(i).Cells("FStr22").Value
                SL_No1 = .Rows(i).Cells("FStr23").Value
                SL_No2 = .Rows(i).Cells("FStr24").Value
                SL_No1 = .Rows(i).Cells("FStr25").Value
                SL_No2 = .Rows(i).Cells("FStr26").Value
                SL_No1 = .Rows(i).Cells("FStr27").Value
                SL_No2 = .Rows(i).Cells("FStr28").Value
                SL_No1 = .Rows(i).Cells("FStr29").Value
                SL_No2 = .Rows(i).Cells("FStr30").Value
                SL_No1 = .Rows(i).Cells("SLNo1").Value
                SL_No2 = .Rows(i).Cells("SLNo2").Value
                Extrafield = .Rows(i).Cells("FStr230").Value
                ContentData = .Rows(i).Cells("FStrText").Value
                Transaction_FStr = .Rows(i).Cells("Transaction_FStr").Value
                Fint01 = (Val(.Rows(i).Cells("Int01").Value))
                Fint02 = (Val(.Rows(i).Cells("Int02").Value))
                Fint03 = (Val(.Rows(i).Cells("Int03").Value))
                Fint04 = (Val(.Rows(i).Cells("Int04").Value))
                Fint05 = (Val(.Rows(i).Cells("Int05").Value))
                Fdec01 = (Val(.Rows(i).Cells("Dec01").Value))
                Fdec02 = (Val(.Rows(i).Cells("Dec02").Value))
                Fdec03 = (Val(.Rows(i).Cells("Dec03").Value))
                Fdec04 = (Val(.Rows(i).Cells("Dec04").Value))
                Fdec05 = (Val(.Rows(i).Cells("Dec05").Value))
                ' Only FStr03 (the ID) and FStr05 (the path) are added to the lists. The path goes
                ' into both DSC_Name_Cbx and DSC_Main_Cbx, so those two lists show the same text
                ' at every index.
                If StrComp("DSC-Token", MasterGroup) = 0 Then
                    DSCID_RTB.Items.Add(DSC_ID)
                    DSC_Name_Cbx.Items.Add(DSC_Path)
                    DSC_Main_Cbx.Items.Add(DSC_Path)
                End If
            Next
            ' A blank entry is added only to the ID list and the main list. Choosing it leaves the
            ' text empty, and the change handlers then do nothing.
            DSCID_RTB.Items.Add("") : DSC_Main_Cbx.Items.Add("")
        End With
    End Sub

    Private Sub DSC_Main_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSC_Main_Cbx.SelectedIndexChanged
        If Len(Trim(DSC_Main_Cbx.Text)) > 0 Then
            ' The lists run in parallel, so the selected index of one picks the matching entry in
            ' the others. For example, index 2 here sets the ID and name to item 2 of their lists.
            DSCID_RTB.Text = DSCID_RTB.Items(DSC_Main_Cbx.SelectedIndex)
            DSC_Name_Cbx.Text = DSC_Name_Cbx.Items(DSC_Main_Cbx.SelectedIndex)
            Get_Other_Data(DSC_Main_Cbx.SelectedIndex)
        End If
    End Sub


    Private Sub DSC_Name_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSC_Name_Cbx.SelectedIndexChanged
        If Len(Trim(DSC_Name_Cbx.Text)) > 0 Then
            DSCID_RTB.Text = DSCID_RTB.Items(DSC_Name_Cbx.SelectedIndex)
            DSC_Main_Cbx.Text = DSC_Main_Cbx.Items(DSC_Name_Cbx.SelectedIndex)
            Get_Other_Data(DSC_Name_Cbx.SelectedIndex)
        End If
    End Sub

    Private Sub DSCID_RTB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSCID_RTB.SelectedIndexChanged
        If Len(Trim(DSCID_RTB.Text)) > 0 Then
            ' Same index sync as the other two handlers, but it starts from the ID list. The name
            ' text is trimmed before it is shown.
            DSC_Name_Cbx.Text = Trim(DSC_Name_Cbx.Items(DSCID_RTB.SelectedIndex))
            DSC_Main_Cbx.Text = DSC_Main_Cbx.Items(DSCID_RTB.SelectedIndex)
            Get_Other_Data(DSCID_RTB.SelectedIndex)
        End If
    End Sub

    Private Sub Get_Other_Data(ByVal i As Integer)
        ' A SelectedIndex of -1 (nothing selected) skips copying fields, but the DSC file check
        ' below still runs.
        If i >= 0 Then
            ' FStr230 fills the TCL box, FStrText fills the auth token and FStr04 fills the
            ' sign-position box. Check_print_file_dsc_exist needs both TCL and auth token to be
            ' longer than 10 characters before it enables Make DSC.
            TCL_RTB.Text = Trim(DSC_Setting_DG.Rows(i).Cells("FStr230").Value)
            Authtoken_RTB.Text = Trim(DSC_Setting_DG.Rows(i).Cells("FStrText").Value)
            SignXY_TB.Text = Trim(DSC_Setting_DG.Rows(i).Cells("FStr04").Value)
            DSC_Name = Trim(DSCID_RTB.Text)
            ' DSC_Index keeps the chosen row so that DSC_Name_Available can select it again later.
            DSC_Index = i
        End If
        Check_print_file_dsc_exist()
    End Sub


    Private Sub DSC_Button_Click(sender As Object, e As EventArgs) Handles DSC_Button.Click
        ' Sets the print-out location before PrintPreview_PDF_Execute builds the PDF that will be
        ' signed.
        PrintOut_File_Location_Tran = "\Print"
        PrintOut_File_Location_TranLocation = App_PrintOut_FileLocation_Print
        If StrComp(DSC_Button.Text, "Make DSC") = 0 And DSC_Button.Enabled = True Then
            If Len(DSC_Main_Cbx.Text) > 0 Then
                Dim AllPrintOptions As String = ""
                ' The checked print-copy captions are joined with line breaks. If the first box is
                ' unchecked, the text starts with a line break, but its length is still above
                ' zero.
                If De_OP_1_CheckBox.Checked = True Then AllPrintOptions = De_OP_1_CheckBox.Text
                If De_OP_2_CheckBox.Checked = True Then AllPrintOptions = AllPrintOptions & vbCrLf & De_OP_2_CheckBox.Text
                If De_OP_3_CheckBox.Checked = True Then AllPrintOptions = AllPrintOptions & vbCrLf & De_OP_3_CheckBox.Text
                If De_OP_4_CheckBox.Checked = True Then AllPrintOptions = AllPrintOptions & vbCrLf & De_OP_4_CheckBox.Text
                If De_OP_5_CheckBox.Checked = True Then AllPrintOptions = AllPrintOptions & vbCrLf & De_OP_5_CheckBox.Text
                If Len(AllPrintOptions) > 0 Then
                    Dim ResponsevalMessageBox As Integer = 0
                    ' An e-way bill number of 5 characters or fewer only brings up a warning;
                    ' signing can still go ahead.
                    If Len(EINV_EwbNo.Text) > 5 Then
                    Else
                        MsgBox(" Here!! EwayBill Number Not Available!! ", MsgBoxStyle.Exclamation)
                    End If
                    ResponsevalMessageBox = MessageBox.Show((AllPrintOptions & vbCrLf & vbCrLf & " Want to Execute DSC !!"), "Print Copies Selected", MessageBoxButtons.YesNo)
                    ' MessageBox.Show returns a DialogResult, and DialogResult.Yes has the same
                    ' value (6) as MsgBoxResult.Yes, so this comparison matches the Yes button.
                    If ResponsevalMessageBox = MsgBoxResult.Yes Then
                        Dim PrintNo As Integer = SAVE_CHECK()
                        ' The PDF is saved and built first, then the preview is closed, and only
                        ' then are the file names, DSC ID, TCL, token and sign position copied
                        ' into DSC_Create.
                        PrintPreview_PDF_Execute(2)
                        Close_PrintPdfFile() : PrintView_Panel.Visible = False
                        DSC_Create.SupportDocumnet_CBx.Text = Trim(SupportDocumnet_CBx.Text) : DSC_Create.FileName_LB.Text = Trim(FileName_LB.Text)
                        DSC_Create.FileName_Signed.Text = Trim(FileName_Signed.Text) : DSC_Create.DSCID_RTB.Text = Trim(DSCID_RTB.Text)
                        DSC_Create.TCL_RTB.Text = Trim(TCL_RTB.Text) : DSC_Create.Authtoken_RTB.Text = Trim(Authtoken_RTB.Text) : DSC_Create.SignXY_TB.Text = Trim(SignXY_TB.Text)
                        DSC_Create.Text = "DSC_Create"
                        ' When Show_Digit_Sign_Window_Form is unchecked, DSC_Create is shown with
                        ' an empty title instead of DSC_Create.
                        If Show_Digit_Sign_Window_Form.Checked = False Then DSC_Create.Text = ""
                        DSC_Create.Show()
                    End If
                    ' Runs whatever the answer was, so the button text and colour always match the
                    ' signed file found on disk.
                    CheckDSCFileFile()
                Else
                    MsgBox("Print Copies Not Selected")
                End If
            Else : MsgBox("DSC Name Not Selected")
            End If
        ElseIf StrComp(DSC_Button.Text, "Print DSC") = 0 And MakeNew_Btn.Enabled = True Then
            ViewFileAnyLocation(FileName_Signed.Text)
        End If
    End Sub
    Private Sub ViewFileAnyLocation(ByVal Location_FileName As String)
        ' An empty or blank path does nothing. The path is wrapped in double quotes so that spaces
        ' in it reach the browser as one argument.
        If Len(Trim(Location_FileName)) > 0 Then
            Dim filePath As String = Location_FileName
            Try
                ' The file is handed to the browser of the setting Browser. Failures are
                ' shown to the user, not thrown.
                NavigateWebURL(Chr(34) & filePath & Chr(34), System.Configuration.ConfigurationManager.AppSettings("Browser") & "")
            Catch ex As Exception
                ' Any failure to open the file is shown in a message box and is not passed on.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


    Private Sub Close_PrintPdfFile()
        ' The viewer is pointed at Blank.pdf in the PrintOut_File folder under the current
        ' directory, replacing the shown print-out and hiding the preview panel.
        Dim B_Path As String = Environment.CurrentDirectory.ToString & "\PrintOut_File"
        VBrowser.Navigate(B_Path & "\Blank.pdf")
        PrintPreviewButton.Enabled = True : PrintButton.Enabled = True : PrintView_Panel.Visible = False
    End Sub

    Private Sub Default_HSN2nd_CheckedChanged(sender As Object, e As EventArgs) Handles Default_HSN2nd.CheckedChanged
        ' The text is set to Default first and then overwritten with 2nd only while the box is
        ' checked, so every change sets one of the two values.
        CB_MultiHSN.Text = "Default"
        If Default_HSN2nd.Checked = True Then CB_MultiHSN.Text = "2nd"
    End Sub

    Private Sub Multi_HSN_CB_CheckedChanged(sender As Object, e As EventArgs) Handles Multi_HSN_CB.CheckedChanged
        Multi_HSN_CB.Enabled = Multi_HSN_CB.Checked
    End Sub



    Private Sub DSC_Name_Available()
        ' Selects the row saved in DSC_Index again. The index must be valid for all three lists,
        ' or the Items lookups throw.
        Dim ind As Integer = DSC_Index
        DSCID_RTB.Text = DSCID_RTB.Items(ind).ToString
        DSC_Name_Cbx.Text = Trim(DSC_Name_Cbx.Items(ind).ToString)
        DSC_Main_Cbx.Text = DSC_Main_Cbx.Items(ind).ToString
        Get_Other_Data(ind)

    End Sub
#End Region

#Region "ShipAddress "

    Private Sub Clear_ShipAddress_Button_Click(sender As Object, e As EventArgs) Handles Clear_ShipAddress_Button.Click
        Clear_Data_ShipAddress()
        CustListGroupBox2.Visible = False
    End Sub

    Private Sub Clear_Data_ShipAddress()
        Dim ctl As Control
        ' Only direct children of Ship_Panel1 are cleared; text boxes and combo boxes inside
        ' nested containers keep their text.
        For Each ctl In Ship_Panel1.Controls
            If TypeOf (ctl) Is TextBox Then ctl.Text = Nothing
            If TypeOf (ctl) Is ComboBox Then ctl.Text = Nothing
        Next ctl
    End Sub

    Private Sub De_Ship_StateCode_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles De_Ship_StateCode_Cbx.SelectedIndexChanged
        ' When SELECT_STATEORSTATECODE is 1, the state-code and state lists run in parallel, so
        ' picking code item 5 shows state item 5. An index of -1 (cleared) is ignored.
        If SELECT_STATEORSTATECODE = 1 And De_Ship_StateCode_Cbx.SelectedIndex <> -1 Then
            De_Ship_State_CBx.Text = De_Ship_State_CBx.Items(De_Ship_StateCode_Cbx.SelectedIndex)
        End If
    End Sub

    Private Sub De_Ship_State_CBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles De_Ship_State_CBx.SelectedIndexChanged
        ' The mirror of the state-code handler: the chosen state's index selects the state code at
        ' that index.
        If SELECT_STATEORSTATECODE = 1 And De_Ship_State_CBx.SelectedIndex <> -1 Then
            De_Ship_StateCode_Cbx.Text = De_Ship_StateCode_Cbx.Items(De_Ship_State_CBx.SelectedIndex)
        End If
    End Sub

#End Region

    Private Sub CheckDSCFileFile()
        ' Fill_File_Lilstbox leaves at most the matching _DSC.pdf name in RF_FileListBox, and this
        ' method turns that result into the button state.
        Fill_File_Lilstbox()
        ' The month folder name comes from De_Dated as YM_ plus year and month, for example YM_
        ' followed by the year and _03 for a March invoice.
        Dim Folder_Name As String = "YM_" & De_Dated.Value.ToString("yyyy_MM")
        Dim TargetFolder_DSC As String = App_PrintOut_FileLocation_DSC & "\" & Folder_Name
        TargetFolder_DSC = TargetFolder_DSC & "\"
        If RF_FileListBox.Items.Count > 0 Then
            DSC_Button.Enabled = True
            DSC_Button.Text = "Print DSC"
            DSC_Button.BackColor = Color.YellowGreen
            FileName_Signed.Text = TargetFolder_DSC & Trim(RF_FileListBox.Items(0).ToString)
        Else
            ' The button ends up enabled in both branches, so Make DSC stays clickable when no
            ' signed file is found.
            DSC_Button.Enabled = False
            DSC_Button.Text = "Make DSC"
            DSC_Button.BackColor = Color.Salmon
            DSC_Button.Enabled = True
        End If
    End Sub

    Private Sub Multi_Select_Label_Click(sender As Object, e As EventArgs) Handles Multi_Select_Label.Click
    End Sub
    Private Sub Multi_Select_Label_DoubleClick(sender As Object, e As EventArgs) Handles Multi_Select_Label.DoubleClick
        ' This product can be Selected double Click  
        Dim firstRow As Integer = 0
        For i As Integer = 0 To De_ProductDataGridView.Rows.Count - 1
            If De_ProductDataGridView.Rows(i).Selected = True Then
                ' The first selected product fills the current generator row. Each later one is
                ' added only if GRow is the last data row (Rows.Count - 2); then a new row is
                ' added and GRow moves to it. Otherwise the loop stops.
                If firstRow = 1 Then
                    ' For example, a generator with 2 data rows plus the new-entry row has
                    ' Rows.Count = 3, so GRow = 1 passes the check and GRow becomes 2.
                    If De_Item_Main_Generator_DG.Rows.Count - 2 = GRow Then
                        De_Item_Main_Generator_DG.Rows.Add(1) : GRow += 1
                    Else
                        Exit For
                    End If
                    ProductSelection_Execute(i)
                Else
                    ProductSelection_Execute(i)
                    firstRow = 1
                End If
            End If
        Next
    End Sub

    Private Sub Fill_File_Lilstbox()
        RF_FileListBox.Items.Clear()
        ' A missing or non-numeric transaction number gives Val = 0, so the list stays empty and
        ' nothing is searched.
        If Val(De_No.Text) <= 0 Then Exit Sub
        ' PPTrn_TextBox gets the current number here; the two Check_print_file functions build
        ' their file names from it.
        PPTrn_TextBox.Text = De_No.Text
        Dim Folder_Name As String = "YM_" & De_Dated.Value.ToString("yyyy_MM")
        Dim TargetFolder_DSC As String = App_PrintOut_FileLocation_DSC & "\" & Folder_Name
        ' Creates the month folder if needed, so the file search below does not fail on a missing
        ' folder.
        DKCreateFolder(TargetFolder_DSC)
        TargetFolder_DSC = TargetFolder_DSC & "\"

        Dim MasterName_Type_In_Folder As String = Current_Master.Text.Replace("Transaction-", "") & "_" & PPTrn_TextBox.Text
        ' For master Transaction-Sales Invoice and number 12/A: "Sales Invoice_12/A" becomes
        ' "Sales Invoice_12_A", then "SalesInvoice_12_A", then SalesInvoice_12_A_DSC.pdf.
        Dim MasterName_Type_In_Folder_1 As String = (MasterName_Type_In_Folder.Replace("\", "").Replace("/", "_").Replace(" ", "")) & "_DSC.pdf"
        MasterName_Type_In_Folder = (TargetFolder_DSC.Replace(":\", ":").Replace("\\RalmeLix AppData", "\RalmeLix AppData")) & MasterName_Type_In_Folder_1

        Dim BoardModel_PathNameArr As String()
        Try
            ' The pattern has no wildcards, so the search returns that exact file name or nothing.
            ' Only the file names, without their folder, go into the list.
            BoardModel_PathNameArr = Directory.GetFiles(TargetFolder_DSC, MasterName_Type_In_Folder_1)
            Dim BoardModel_PathNameArrwithoutpath As String() = Array.ConvertAll(BoardModel_PathNameArr, New Converter(Of String, String)(AddressOf System.IO.Path.GetFileName))
            RF_FileListBox.Items.AddRange(BoardModel_PathNameArrwithoutpath)
            ' Extract the file name without the path
        Catch ex As Exception
            ' A search error is shown to the user and leaves the list empty.
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Function Check_print_file_exist() As Integer ' 1 Mean file is available 
        Dim Folder_Name As String = "YM_" & De_Dated.Value.ToString("yyyy_MM")
        Dim MasterName_Type_In_Folder As String = Current_Master.Text.Replace("Transaction-", "") & "_" & PPTrn_TextBox.Text
        ' Uses the same name as the DSC file but without _DSC, under the Print month folder
        ' beneath Root_Directory\PrintOut_File. The function returns 1 if the file exists and 0
        ' otherwise.
        MasterName_Type_In_Folder = "\" & (MasterName_Type_In_Folder.Replace("\", "").Replace("/", "_").Replace(" ", "")) & ".pdf"
        Dim TargetFolder_PrintOut_File As String = "\Print" & "\" & Folder_Name
        Dim TargetFolder_Filename As String = (Root_Directory.Replace(":\", ":").Replace("\\RalmeLix AppData", "\RalmeLix AppData")) & "\PrintOut_File" & TargetFolder_PrintOut_File & (MasterName_Type_In_Folder.Replace("\\", "\"))
        Check_print_file_exist = 0
        If System.IO.File.Exists(TargetFolder_Filename) = True Then
            Check_print_file_exist = 1
        End If
    End Function

    Function Check_print_file_dsc_exist() As Integer ' 1 Mean file is available 
        Dim Folder_Name As String = "YM_" & De_Dated.Value.ToString("yyyy_MM")
        Dim MasterName_Type_In_Folder As String = Current_Master.Text.Replace("Transaction-", "") & "_" & PPTrn_TextBox.Text
        Dim MasterName_Type_In_Folder_1 As String = (MasterName_Type_In_Folder.Replace("\", "").Replace("/", "_").Replace(" ", "")) & "_DSC.pdf"

        ' Doubled backslashes in the DSC base folder are collapsed before the month folder and the
        ' _DSC.pdf name are added.
        Dim TargetFolder_File As String = (App_PrintOut_FileLocation_DSC).Replace(":\", ":").Replace("\\", "\")
        Check_print_file_dsc_exist = 0
        Dim DirectoryTargetFolder_File = TargetFolder_File & "\" & Folder_Name & "\" & MasterName_Type_In_Folder_1

        ' If the file is found, the button becomes Print DSC and FileName_Signed points to the
        ' file. If not, Make DSC is enabled only when TCL and auth token are each longer than 10
        ' characters.
        If System.IO.File.Exists(DirectoryTargetFolder_File) = True Then
            Check_print_file_dsc_exist = 1
            DSC_Button.Enabled = True
            DSC_Button.Text = "Print DSC"
            DSC_Button.BackColor = Color.YellowGreen
            FileName_Signed.Text = DirectoryTargetFolder_File
        Else
            DSC_Button.Text = "Make DSC"
            DSC_Button.BackColor = Color.Salmon
            DSC_Button.Enabled = False
            If Len(TCL_RTB.Text) > 10 And Len(Authtoken_RTB.Text) > 10 Then DSC_Button.Enabled = True
        End If
    End Function

    Private Sub GetBalance_Outstanding()
        Dim Search_ID As String = ""
        ' C and V IDs swap their first letter for a prefix: C0045 gives 2010045 and V0045 gives
        ' 1010045. Any other first letter leaves Search_ID empty when it is passed to
        ' ToGetBalance.
        If StrComp(Mid(Cust_ID.Text, 1, 1), "C") = 0 Then
            Search_ID = "201" & Mid(Cust_ID.Text, 2, Len(Cust_ID.Text) - 1)
        ElseIf StrComp(Mid(Cust_ID.Text, 1, 1), "V") = 0 Then
            Search_ID = "101" & Mid(Cust_ID.Text, 2, Len(Cust_ID.Text) - 1)
        End If
        Bal_TextBox.Text = ToGetBalance(Search_ID)
    End Sub


    Private Sub SaveButton_DeTotal_Setup_Click(sender As Object, e As EventArgs) Handles SaveButton_DeTotal_Setup.Click
        ' Saving the total setup is handed entirely to Save_De_Total_DataGridView4.
        Save_De_Total_DataGridView4()
    End Sub
End Class
