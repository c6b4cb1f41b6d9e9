' Stores and reloads a per-master column layout for the master item grid, resets the invoice form
' for a new or cloned document, and builds the query behind the next document number.
' Save_De_MasterItem_Setup_DG turns each setup grid row into one value group of a single multi-row
' INSERT and writes it to both dm_setting01 and invdm_setting01. Show_De_MasterItem_Setup_DG reads
' dm_setting01 back with the same key, so the two methods must keep building it identically.
' NewButtonExecute clears grids and panels, then hands off to NewClear_2, which clears e-invoice
' and e-way bill fields and, when Way is 1, takes a new number from NewNoGet.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports QRCoder
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports System.Security
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Sub Save_De_MasterItem_Setup_DG()
        Dim SS As String = ""
        Dim QQ As String = ""
        Dim WW() As String
        Dim QryN As String = ""
        Dim QryV As String = ""
        Dim Xi As Integer = 0
        Dim FStr03Temp As String = ""
        ' UniqueKey_Str includes the client and is both the stored UniqueKey and the delete
        ' filter, so each client keeps its own layout per master; UniqueKey_Str_2 omits the client
        ' and goes into FStr01 only.
        Dim UniqueKey_Str As String = SqlText("MasterItem_Setting" & "|-|" & Current_Master.Text & "|-|" & ClientID_Module)
        Dim UniqueKey_Str_2 As String = SqlText("MasterItem_Setting" & "|-|" & Current_Master.Text)
        Dim UniqueTablestr As String = "MasterItem_Setting"
        Dim Int01_temp = 0
        With De_MasterItem_Setup_DG
            For I As Integer = 0 To .Rows.Count - 1
                FStr03Temp = .Rows(I).Cells(De_MIt_Display.Name).Value
                ' Len yields a number that Trim turns into text, and it is then compared with 1,
                ' so a display name of 0 or 1 character falls back to the DB column name; an empty
                ' cell counts as length 0.
                If Trim(Len(FStr03Temp)) <= 1 Then
                    FStr03Temp = .Rows(I).Cells(De_MIt_DBName.Name).Value
                End If
                Int01_temp = 15
                ' Int04 holds the width, forced to 0 for rows whose hide code is 2: hide 2 with
                ' width 120 stores 0, and hide 1 with width 120 stores 120.
                If Val(.Rows(I).Cells(De_MIt_Hide.Name).Value) <> 2 Then
                    Int01_temp = Val(.Rows(I).Cells(De_MIt_Width.Name).Value)
                Else
                    Int01_temp = 0
                End If

                ' Each field is written as name|=|'value', joined by |\n|. The code below expects
                ' GetVariableName's result to split on |\n| into the column list at index 0 and
                ' the value list at index 1.
                SS = " FStr01|=|'" & UniqueKey_Str_2 & "'" & "|\n|" &
                " FStr02|=|'" & UniqueTablestr & "'" & "|\n|" &
                " FStr03|=|'" & SqlText(.Rows(I).Cells(De_MIt_DBName.Name).Value) & "'" & "|\n|" &
                " FStr04|=|'" & SqlText(FStr03Temp) & "'" & "|\n|" &
                " FStr05|=|'" & "0" & "'" & "|\n|" &
                " Int01|=|'" & Val(.Rows(I).Cells(De_MIt_Hide.Name).Value) & "'" & "|\n|" &
                " Int02|=|'" & "0" & "'" & "|\n|" &
                " Int03|=|'" & "0" & "'" & "|\n|" &
                " Int04|=|'" & Int01_temp & "'" & "|\n|" &
                " UniqueKey|=|'" & UniqueKey_Str & "'" & "|\n|" &
                " ClientID|=|'" & SqlText(ClientID_Module) & "'"

                ' The first row supplies the column list and opens QQ. Later rows append
                ' ",(values)", so three rows give QQ = "(r1),(r2),(r3)" for one INSERT.
                If Xi = 0 Then
                    QryN = GetVariableName(SS)
                    WW = QryN.Split(New String() {"|\n|"}, StringSplitOptions.None)
                    QryV = WW(0)
                    QQ = "(" & WW(1) & ")"
                    Xi = 1
                Else
                    QryN = GetVariableName(SS)
                    WW = QryN.Split(New String() {"|\n|"}, StringSplitOptions.None)
                    QQ = QQ & "," & "(" & WW(1) & ")"
                End If

            Next
        End With
        Dim table As String
        Dim Dbase As String
        Dim WhereQ As String
        Dim Querry As String
        table = "dm_setting01"
        Dbase = DataBaseName_Module
        WhereQ = " Where Uniquekey='" & UniqueKey_Str & "'"

        ' Deleting by UniqueKey before inserting replaces the saved layout instead of adding
        ' duplicate rows. The same column list and values then go into both tables, so they hold
        ' matching copies.
        QueryShowErrorMsg(Dbase, "Delete  from  " & table & WhereQ)
        Querry = Nothing : Querry = ("INSERT INTO " & LCase(table) & " " & "(" & QryV & ")" & " " & "VALUES" & " " & QQ) & ""
        QueryShowErrorMsg(Dbase, Querry)

        table = "invdm_setting01"

        QueryShowErrorMsg(Dbase, "Delete  from  " & table & WhereQ)
        Querry = Nothing : Querry = ("INSERT INTO " & LCase(table) & " " & "(" & QryV & ")" & " " & "VALUES" & " " & QQ) & ""
        QueryShowErrorMsg(Dbase, Querry)

        MsgBox(" DATA Saved")
    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing into an empty string. EscapeString then escapes quotes and
    ''' backslashes so the value can sit inside the single-quoted SQL literals built in this file.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        Return MySqlHelper.EscapeString(Convert.ToString(value))
    End Function

    Private Sub Show_De_MasterItem_Setup_DG()
        With De_MasterItem_Setup_DG
            Dim Dbase As String = DataBaseName_Module

            Dim I As Integer = 0
            Dim Table As String = "dm_setting01"
            Dim WhereQ As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"

            Dim Qry As String = " "
            Dim Fields As String = "FStr01,FStr02,FStr03,FStr04,FStr05,Int01,Int02,Int03,Int04,UniqueKey,ClientID"
            ' The key is built exactly as in the save routine, escaped the same way, so rows saved
            ' for this master and client are the ones found.
            Dim Fields_2 As String = SqlText("MasterItem_Setting" & "|-|" & Current_Master.Text & "|-|" & ClientID_Module)
            WhereQ = "SELECT " & Fields & "    FROM " & Table & "   Where Uniquekey='" & Fields_2 & "'"
            ' The rows are read from ALLDG_01_table after this call, so the query's result has to
            ' land there for the grid and list box below to fill.
            Execute_Querry_With_Error(DataBaseName_Module, WhereQ, 1)

            De_MasterItem_Setup_Saved_DG.DataSource = ALLDG_01_table
            De_MasterItem_Setup_ListBox.Items.Clear()

            For I = 0 To De_MasterItem_Setup_Saved_DG.Rows.Count - 2
                ' Only non-blank FStr03 values, the stored DB column names, are listed, trimmed.
                If Len(Trim(De_MasterItem_Setup_Saved_DG.Rows(I).Cells("FStr03").Value)) > 0 Then
                    De_MasterItem_Setup_ListBox.Items.Add(Trim(De_MasterItem_Setup_Saved_DG.Rows(I).Cells("FStr03").Value))
                End If

            Next


        End With

    End Sub

    Private Sub Product_Close_Button_Click(sender As Object, e As EventArgs) Handles Product_Close_Button.Click
        ProductGroupBox2.Visible = False
    End Sub

    Private Sub CustomerList_Close_Button_Click(sender As Object, e As EventArgs) Handles CustomerList_Close_Button.Click
        CustListGroupBox2.Visible = False
    End Sub

    Private Sub ModifyButton_EnabledChanged(sender As Object, e As EventArgs) Handles ModifyButton.EnabledChanged
        ' Because Cancel follows Modify, NewClear_2 disabling Modify also disables Cancel on every
        ' new or cloned document.
        Inv_Cancel_Btn.Enabled = ModifyButton.Enabled
    End Sub

    Private Sub ModifyButton_Click(sender As Object, e As EventArgs) Handles ModifyButton.Click
        ' A reopened document is saved again only after Modify.
        SaveButton.Enabled = True
    End Sub

    Private Sub MakeNew_Btn_Click(sender As Object, e As EventArgs) Handles MakeNew_Btn.Click
        ' Like NewButtonExecute, this resets the line grid to one row of "Null" placeholders and
        ' NewNoLB to 0. It skips the broad text clearing, so party and other entered data stay in
        ' place apart from what NewClear_2 clears. NewClear_2(1) gives the clone a new number and
        ' today's date.
        Transaction_Main_DG.Rows.Clear()
        Transaction_Main_DG.Rows.Add(1)
        For J = 0 To Transaction_Main_DG.ColumnCount - 1
            Transaction_Main_DG.Rows(0).Cells(J).Value = "Null"
        Next
        NewNoLB.Text = 0
        NewClear_2(1)
        ' De_No already holds the new number here, because NewClear_2 assigned it.
        MessageBox.Show(De_No.Text & " New Clone Data Created", "Clone", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub NewButton_Click(sender As Object, e As EventArgs) Handles NewButton.Click
        NewButtonExecute(1)
        ' De_Calculate runs after the reset so totals are worked out from the cleared state.
        De_Calculate()
    End Sub

    ''' <summary>
    ''' Way is passed through to NewClear_2, where 1 assigns a new number and today's date and any
    ''' other value keeps the current ones.
    ''' </summary>
    Private Sub NewButtonExecute(Way As Integer)

        Previous_Line_Data_Group.Visible = False
        Cancel_EwayBill_LB.Visible = False
        PrintSignImage_CB.Checked = False
        Transaction_Main_DG.Rows.Clear()
        Transaction_Main_DG.Rows.Add(1)
        For J = 0 To Transaction_Main_DG.ColumnCount - 1
            Transaction_Main_DG.Rows(0).Cells(J).Value = "Null"
        Next
        NewNoLB.Text = 0
        ' Only direct children of SODC_TabControl and Ship_Panel1 are checked, and only TextBox
        ' and ComboBox text is cleared.
        For Each ctl As Control In SODC_TabControl.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = Nothing
            End If
            If TypeOf ctl Is ComboBox Then
                ctl.Text = Nothing
            End If
        Next

        ' Supply type is defaulted to B2B right after the clearing loop.
        Trn_SupplyType_Cbx.Text = "B2B"
        For Each ctl As Control In Ship_Panel1.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = Nothing
            End If
            If TypeOf ctl Is ComboBox Then
                ctl.Text = Nothing
            End If
        Next
        ' Only visible rows are reset: the S value is emptied and the value is restored from its
        ' default column. Hidden rows keep their values.
        For J = 0 To De_Main_DataGridView.RowCount - 1
            If De_Main_DataGridView.Rows.Item(J).Visible Then
                De_Main_DataGridView.Rows(J).Cells(Def_SValue.Name).Value = ""
                De_Main_DataGridView.Rows(J).Cells(DeF_Value.Name).Value = De_Main_DataGridView.Rows(J).Cells(Def_DefaultValue.Name).Value
            End If
        Next
        De_Item_Main_Generator_DG.Rows.Clear()
        De_Item_Main_Generator_DG.Rows.Add(1)
        For J = 0 To Total_Main_DG.RowCount - 1
            If Total_Main_DG.Rows.Item(J).Visible Then

            End If
        Next

        NewClear_2(Way)
    End Sub

    Private Sub NewClear_2(Way As Integer)
        Method_Cbx.Text = ""
        ModifyButton.Enabled = False
        CountNo_LB.Visible = False
        Prev_Inv_List_GroupBox1.Visible = False
        EwayInvoice_Panel.Visible = False
        Eway_VehicleNo_DG.Visible = False
        GST_Irn_Timer.Enabled = False
        GST_QrCode_Picture.ImageLocation = ImageFileLocation & "GST_E_Invoice.png"
        Buyer_VC_Code.Text = ""
        Ship_VC_Code.Text = ""
        Despatch_VC_Code.Text = ""
        Eway_VehicleNo_DG.Visible = False
        GST_Irn_Timer.Enabled = False

        Buyer_VC_Code.Text = ""
        Ship_VC_Code.Text = ""
        Despatch_VC_Code.Text = ""

        ' The e-invoice detail groups are cleared only when GST_E_Invoice_CB is checked, and
        ' EInv_CheckMain is then copied from EinvoiceforCheckBox.
        If GST_E_Invoice_CB.Checked Then
            EInv_CheckMain.Checked = EinvoiceforCheckBox.Checked
            For Each ctl In Seller_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Buyer_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Despatch_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Einv_Irn_Group.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Ship_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Export_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Payment_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            reference_other_reference.Text = ""
            For Each ctl In Document_Period_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Contract_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next

            For Each ctl In Additional_Document_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next

            For Each ctl In Ewb_Inv_Group.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            For Each ctl In Document_Period_Details_GroupBox.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = Nothing
                End If
                If TypeOf ctl Is ComboBox Then
                    ctl.Text = Nothing
                End If
            Next
            Ew_EWay_RT.Text = ""
            EINV_QRCodeUrl.Text = ""
            EINV_EinvoicePdf.Text = ""
            Ew_Inv_Way_RT.Text = ""

        End If
        ' E-way bill data is cleared through Clear_EwayBill_Data only when GST_DC_EWay_Bill is
        ' checked.
        If GST_DC_EWay_Bill.Checked Then
            Clear_EwayBill_Data()
        End If


        ' A download button is enabled only if its stored text is longer than 10 characters after
        ' the clearing above. That can happen only when the e-invoice branch did not clear it.
        If Len(Trim(Ew_Inv_Way_RT.Text)) > 10 Then
            Download_E_Inv_Eway_Btn.Enabled = True
        Else
            Download_E_Inv_Eway_Btn.Enabled = False
        End If
        If Len(Trim(Ew_EWay_RT.Text)) > 10 Then
            Download_E_WayBill_Btn.Enabled = True
        Else
            Download_E_WayBill_Btn.Enabled = False
        End If
        Cancel_Panel.Visible = False
        IRN_Cancelled_DateTime_TB.Text = ""
        Cancel_Irn_RT.Text = ""
        EINV_IRN_RT.Text = ""
        EINV_SignedInvoice_RT.Text = ""
        EINV_SignedQrcode_RT.Text = ""
        EINV_EwbNo.Text = ""
        EINV_EwbValidTill.Text = ""
        EINV_QRCodeUrl.Text = ""
        EINV_EinvoicePdf.Text = ""
        EINV_requestId.Text = ""
        For Each ctl In Ewb_Inv_Group.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = Nothing
            End If
        Next
        EwInv_transportation_mode.Text = ""

        EWB_Enabe_CB.Checked = False
        ' Document type is kept if already set. Otherwise it falls back to Set_Document_Type_CB,
        ' then to "INV".
        If GST_E_Invoice_CB.Checked Then
            If Len(Trim(DocumentType_CB.Text)) = 0 Then
                DocumentType_CB.Text = Set_Document_Type_CB.Text
                If Len(Trim(DocumentType_CB.Text)) = 0 Then
                    DocumentType_CB.Text = "INV"
                End If
            End If
        Else
            If Len(Trim(DocumentType_CB.Text)) = 0 Then
                DocumentType_CB.Text = Set_Document_Type_CB.Text
                If Len(Trim(DocumentType_CB.Text)) = 0 Then
                    DocumentType_CB.Text = "INV"
                End If
            End If
        End If

        ' Clearing with the new-row slot on, adding one row, then turning the slot off leaves
        ' exactly one blank totals row.
        De_Total_DataGridView4.AllowUserToAddRows = True
        De_Total_DataGridView4.Rows.Clear()
        De_Total_DataGridView4.Rows.Add(1)
        De_Total_DataGridView4.AllowUserToAddRows = False
        State_Code.Text = CompanyFromStateCode_Module
        If Way = 1 Then


            ' Only Way 1 assigns a new number, for the current master, and sets the date to today.
            De_No.Text = NewNoGet(Current_Master.Text, 1)
            De_Dated.Value = Today()

        End If
        Check_print_file_dsc_exist()
    End Sub

    ''' <summary>
    ''' The query takes max(No_) from einv_main for this master (Transaction_1), client, company and
    ''' financial year, so numbering runs separately for each of these combinations. The text parts
    ''' are escaped with SqlText and CompanyID goes through Val. The query goes to
    ''' GetNewNumber_Module, and its result is returned.
    ''' </summary>
    Public Function NewNoGet(Current_MasterMa As String, Way As Integer)
        Dim Dbase As String = DataBaseName_Module
        Dim Table1 As String = " einv_main "
        Dim Find_Data As String = " Where  Transaction_1='" & SqlText(Current_MasterMa) & "' and clientID='" & SqlText(ClientID_Module) & "' and CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & SqlText(Financial_Year_Module) & "'"

        Dim Qry As String = "Select max(No_) as New_Number from "


        Dim Fields As String = " "


        Dim R As Integer = 0

        Qry = Qry & Table1 & Find_Data


        Return GetNewNumber_Module(Dbase, Qry)

    End Function

    Private Sub TabControl_Customer_Click(sender As Object, e As EventArgs) Handles TabControl_Customer.Click

    End Sub

End Class
