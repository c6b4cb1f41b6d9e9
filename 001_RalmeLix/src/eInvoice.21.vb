' Saves and loads e-invoice settings and reference data for the form: the e-way bill defaults, DSC
' token records, print-method column visibility, and a list of a customer's recent invoices that
' can be copied into the main entry grid. Both save routines build a "name|=|'value'" list joined
' by "|\n|", pass it through GetVariableName, and use the first two "|\n|"-separated parts as the
' column list and the value tuple. Each save deletes the matching invdm_setting01 rows and then
' inserts a new row, so a save replaces the old record. SqlText escapes text according to
' DBforAllNo before it is embedded in SQL.
Imports System.Drawing.Printing
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Sub Save_Default_EwayBill_Setup_Btn_Click_1(sender As Object, e As EventArgs) Handles Save_Default_EwayBill_Setup_Btn.Click
        Dim SqlSc As String = ""
        Dim FnlSqlSc As String = ""
        Dim FnyQuery() As String
        Dim SVFldrName As String = ""
        Dim SVFldrVal As String = ""
        Dim Qr_count As Integer = 0

        Dim CompanyCode As String = ""

        ' UniqueKey ties the setup row to both the current master and the client, so each
        ' master/client pair keeps one e-way bill default row.
        Dim UniqueKey As String = "Eway-Bill-Setup" & "|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Dim FStr01 As String = "Eway-Bill-Setup" & "|-|" & Current_Master.Text
        Dim FStr02 As String = "Eway-Bill-Setup"


        Dim Int01 As Integer = 0

        Dim FStr03 As String = ""
        Dim FStr04 As String = ""
        Dim FStr05 As String = ""
        Dim FStr06 As String = ""
        Dim FStr07 As String = ""
        Dim FStr08 As String = ""
        Dim FStr09 As String = ""
        Dim FStr10 As String = ""
        Dim FStr11 As String = ""
        Dim FStr12 As String = ""
        Dim FStr13 As String = ""
        Dim FStr14 As String = ""
        Dim FStr15 As String = ""
        Dim FStr16 As String = ""
        Dim FStr17 As String = ""
        Dim FStr18 As String = ""
        Dim FStr19 As String = ""
        Dim FStr20 As String = ""

        Dim FStrText As String = ""

        Dim Int02 As Integer = 0
        Dim Int03 As Integer = 0
        Dim Int04 As Integer = 0
        Dim Int05 As Integer = 0


        FStr03 = EW_supply_type.Text
        FStr04 = EW_sub_supply_type.Text
        FStr05 = EW_sub_supply_description.Text
        FStr06 = EW_document_type.Text
        FStr07 = EW_transaction_type.Text
        ' A blank transaction type is stored as 1; the integer is converted implicitly to the
        ' string "1".
        If Len(Trim(FStr07)) = 0 Then FStr07 = 1
        FStr08 = EW_transportation_mode.Text
        FStr09 = EW_vehicle_type.Text
        ' VB converts True to -1, so multiplying by -1 stores "1" when checked and "0" when
        ' unchecked.
        FStr10 = EW_SinglePagePrint_CB.Checked * -1

        Int01 = 1

        ' FStr11 to FStr20, Int02 to Int05 and FStrText stay empty or zero, so a save also writes
        ' those columns as blanks. FStr02 and FStr10 skip SqlText because they are a fixed literal
        ' and a 0/1 flag.
        SqlSc = " FStr01|=|'" & SqlText(FStr01) & "'|\n| FStr02|=|'" & FStr02 & "'|\n| FStr03|=|'" & SqlText(FStr03) & "'|\n| FStr04|=|'" & SqlText(FStr04) & "'|\n| FStr05|=|'" & SqlText(FStr05) & "'|\n| FStr06|=|'" & SqlText(FStr06) & "'|\n| FStr07|=|'" & SqlText(FStr07) & "'|\n| FStr08|=|'" & SqlText(FStr08) &
          "'|\n| FStr09|=|'" & SqlText(FStr09) & "'|\n| FStr10|=|'" & FStr10 & "'|\n| FStr11|=|'" & FStr11 & "'|\n| FStr12|=|'" & FStr12 & "'|\n| FStr13|=|'" & FStr13 & "'|\n| FStr14|=|'" & FStr14 & "'|\n| FStr15|=|'" & FStr15 & "'|\n| FStr16|=|'" & FStr16 & "'|\n| FStr17|=|'" & FStr17 &
          "'|\n| FStr18|=|'" & FStr18 & "'|\n| FStr19|=|'" & FStr19 & "'|\n| FStr20|=|'" & FStr20 & "'|\n| Int01|=|'" & Int01 & "'|\n| Int02|=|'" & Int02 & "'|\n| Int03|=|'" & Int03 & "'|\n| Int04|=|'" & Int04 & "'|\n| Int05|=|'" & Int05 & "'|\n| FStrText|=|'" & FStrText & "'|\n| UniqueKey|=|'" & SqlText(UniqueKey) &
          "'|\n| ClientID|=|'" & SqlText(ClientID_Module) & "'"

        FnlSqlSc = GetVariableName(SqlSc)
        FnyQuery = FnlSqlSc.Split(New String() {"|\n|"}, StringSplitOptions.None)
        ' Part 0 of the converted text is used as the column list and part 1 as the single value
        ' tuple, wrapped in parentheses below.
        SVFldrName = FnyQuery(0)
        SVFldrVal = "(" & FnyQuery(1) & ")"

        Dim Tbase01 As String = " invdm_setting01 "
        Dim Dbase01 As String = DataBaseName_Module

        Dim Kbase01 As String = " Where Uniquekey='" & Replace(UniqueKey, "'", "''") & "'"

        ' Deleting by UniqueKey before the insert makes a repeated save overwrite the row instead
        ' of adding a duplicate.
        QueryShowErrorMsg(Dbase01, "Delete  from  " & Tbase01 & Kbase01)

        Dim InsertSQL01 = "INSERT INTO " & LCase(Tbase01) & " (" & SVFldrName & ") VALUES " & SVFldrVal & ""
        QueryShowErrorMsg(Dbase01, InsertSQL01)

        MsgBox(UniqueKey & " DATA Saved")

    End Sub

    Private Sub DC_EwayBill_Show_Panel_Close_LB_Click(sender As Object, e As EventArgs) Handles DC_EwayBill_Show_Panel_Close_LB.Click
        DC_EwayBill_Show_CBx.Checked = False
    End Sub

    Private Sub DC_EwayBill_Show_CBx_CheckedChanged(sender As Object, e As EventArgs) Handles DC_EwayBill_Show_CBx.CheckedChanged
        ' The close label only unchecks the box, and this handler does the hiding. Size and
        ' position are reset on every toggle.
        DC_EwayBill_Show_Panel.Visible = DC_EwayBill_Show_CBx.Checked
        DC_EwayBill_Show_Panel.Size = New System.Drawing.Point(441, 374)
        DC_EwayBill_Show_Panel.Location = New System.Drawing.Point(693, 47)

    End Sub

    Private Sub EW_SinglePagePrint_CB_CheckedChanged(sender As Object, e As EventArgs) Handles EW_SinglePagePrint_CB.CheckedChanged

    End Sub


    Private Sub Last_Reference_Btn_Click(sender As Object, e As EventArgs) Handles Last_Reference_Btn.Click
        Load_Last_Record()

    End Sub

    Private Sub Load_Last_Record()
        Dim Dbase01 As String = DataBaseName_Module
        Dim Tbase01 As String = " einv_main "
        Dim Wbase01 As String

        Dim VIEW_DG_SC As String
        Dim VIEW_DG_WC As String
        Dim VIEW_DG_OB As String
        Dim VIEW_DG_TP As String
        Dim View_ND_FLTR As Integer

        ' Wbase01 is assembled here but plays no part in the query below.
        Wbase01 = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & De_No.Text
        VIEW_DG_WC = " Where  CV_Code='" & Replace(Cust_ID.Text, "'", "''") & "' order by Dated Desc "
        VIEW_DG_TP = "  "

        ' TOP(10) is the default syntax. When DBforAllNo is 0, it is swapped for a trailing LIMIT
        ' 10, the MySQL form, which matches the MySQL escaping in SqlText.
        VIEW_DG_SC = " TOP(10) A_No_ "
        If DBforAllNo = 0 Then
            VIEW_DG_WC = " Where  CV_Code='" & SqlText(Cust_ID.Text) & "' order by Dated Desc LIMIT 10 "
            VIEW_DG_SC = " A_No_ "
        ElseIf DBforAllNo = 10 Then

        End If

        ' The select list is A_No_ followed by the DB name of every visible row of the main entry
        ' grid, so the result columns follow that grid's visible row order.
        For I = 0 To De_Main_DataGridView.Rows.Count - 1 Step 1
            If De_Main_DataGridView.Rows(I).Visible = True Then
                VIEW_DG_SC = VIEW_DG_SC & "," & De_Main_DataGridView.Rows(I).Cells(DeF_DbName.Name).Value
            End If
        Next
        VIEW_DG_TP = "SELECT " & VIEW_DG_SC & "    FROM " & Tbase01 & VIEW_DG_WC

        Execute_Querry_With_Error(DataBaseName_Module, VIEW_DG_TP, 1)

        Dim W01 As Integer

        ' The grid is bound to ALLDG_01_table after the query call, and the widths below apply to
        ' that table's columns.
        Previous_Inv_DG.DataSource = ALLDG_01_table
        'previous reference data
        W01 = (Previous_Inv_DG.Width - 80) / (Previous_Inv_DG.ColumnCount) - 1

        Previous_Inv_DG.Columns(0).Width = 70
        For COLI = 1 To Previous_Inv_DG.ColumnCount - 1 Step 1
            Previous_Inv_DG.Columns(COLI).Width = W01

        Next
        Prev_Inv_List_GroupBox1.Visible = True
        Prev_Inv_List_GroupBox1.BringToFront()

    End Sub

    Private Sub Previous_Inv_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Previous_Inv_DG.CellContentClick

    End Sub
    Private Sub Fill_Main_Reference_Data(PrvRowI As Integer)
        Dim Bnk0 As String
        Dim Bnk1 As String
        Dim Bnk2 As String
        Dim Bnk3 As String
        Dim Bnk4 As String
        Dim Bnk5 As String
        Dim JJ As Integer

        Dim II As Integer
        Dim SrchRslt As Integer = 0

        ' The last grid row index is ignored, so a key press or double-click on it fills nothing.
        If PrvRowI = Previous_Inv_DG.Rows.Count - 1 Then Exit Sub

        ' The list box is rebuilt with one item per main-grid row, so a list index equals a row
        ' index in De_Main_DataGridView.
        Previous_Inv_ListBox.Items.Clear()
        For I = 0 To De_Main_DataGridView.Rows.Count - 1 Step 1

            ' LUT_ARN and LUD_Dt, and any hidden row, get an "index@" placeholder. This keeps the
            ' indexes aligned while those rows can never match a column name, so their values are
            ' never copied from an old invoice.
            If StrComp(De_Main_DataGridView.Rows(I).Cells(DeF_DbName.Name).Value, "LUT_ARN") = 0 Or StrComp(De_Main_DataGridView.Rows(I).Cells(DeF_DbName.Name).Value, "LUD_Dt") = 0 Then
                Previous_Inv_ListBox.Items.Add(CStr(I) & "@")
            Else
                If De_Main_DataGridView.Rows(I).Visible = True Then
                    Previous_Inv_ListBox.Items.Add(De_Main_DataGridView.Rows(I).Cells(DeF_DbName.Name).Value)
                Else
                    Previous_Inv_ListBox.Items.Add(CStr(I) & "@")
                End If
            End If
        Next I

        ' Copying runs only when the chosen row has an A_No_ value.
        If Len(Previous_Inv_DG.Rows(PrvRowI).Cells("A_No_").Value) > 0 Then
            II = 0


            ' Column 0 is A_No_ and is skipped. Each other column name is matched to a main-grid
            ' row through the list box, and FindStringExact ignores case.
            For JJ = 1 To Previous_Inv_DG.ColumnCount - 1 Step 1
                II = 0
                II = Previous_Inv_ListBox.FindStringExact(Previous_Inv_DG.Columns(JJ).Name)
                If II <> -1 Then
                    ' Null cells are skipped, so the current value of that field is kept.
                    If IsDBNull(Previous_Inv_DG.Rows(PrvRowI).Cells(JJ).Value) = False Then
                        De_Main_DataGridView.Rows(II).Cells(DeF_Value.Name).Value = Previous_Inv_DG.Rows(PrvRowI).Cells(JJ).Value
                        ' EndEdit is called after each copied value, so every filled field goes
                        ' through the same handling as a manual edit.
                        De_Main_DatagridView_EndEdit(3, II)
                    End If
                End If
            Next
        End If
    End Sub
    Private Sub Previous_Inv_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles Previous_Inv_DG.KeyDown
        ' This runs on any key press, not only Enter, and uses the row of the current cell.
        Fill_Main_Reference_Data(Previous_Inv_DG.CurrentCell.RowIndex)
    End Sub
    Private Sub Previous_Inv_DG_DoubleClick(sender As Object, e As EventArgs) Handles Previous_Inv_DG.DoubleClick
        Fill_Main_Reference_Data(Previous_Inv_DG.CurrentCell.RowIndex)
    End Sub


    Private Sub Prev_Close_Btn_Click(sender As Object, e As EventArgs) Handles Prev_Close_Btn.Click
        Prev_Inv_List_GroupBox1.Visible = False
    End Sub
    Private Sub Method_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Method_Cbx.SelectedIndexChanged
        MethodChangeMa()
    End Sub
    Private Sub MethodChangeMa()
        ''Critical data for this eInvoice implementation:
        ''Printing Start from items col serial number , this is different for differernt print method, In case where item colses on first page and tax and bank details are kept on separate paper , the printing method, top margin and item col start are determined based on that separate paper. 
        ''For every different paper there would be different type of print methods.

        De_ItemPrintStart_TB.Text = Val(De_Pr_M01.Text)
        ShowDe_Main_BEnd_DatabaseNewSave()
        ChangePrintStartM0_DATA()
        Change_Itemcol_Visible()

    End Sub

    Private Sub Change_Itemcol_Visible()
        Dim CNTRL_ID As String = ""
        Dim Scmd As String = UCase(Method_Cbx.Text)

        ' Only rows with a non-blank print-method list and a Visible setting that evaluates to 0
        ' are changed. Their columns are shown only when the selected method appears in the list.
        ' Rows with a nonzero Visible setting keep their column as it is.
        For II = 0 To De_Item_Setting_DataGridView.Rows.Count - 1
            If Len(Trim(De_Item_Setting_DataGridView.Rows(II).Cells(De_It_PrnMethod.Name).Value)) > 0 And Val(De_Item_Setting_DataGridView.Rows(II).Cells(De_It_Visible.Name).Value) = False Then

                CNTRL_ID = UCase(Trim(De_Item_Setting_DataGridView.Rows(II).Cells(De_It_PrnMethod.Name).Value))

                ' The match is an uppercase substring test on the "|"-joined list, so "M02"
                ' matches "M01|M02". An empty method text matches every row and shows all those
                ' columns.
                If CNTRL_ID.Contains(Scmd) Then
                    CNTRL_ID = Trim(De_Item_Setting_DataGridView.Rows(II).Cells(De_It_DBName.Name).Value)
                    De_Item_Main_Generator_DG.Columns(CNTRL_ID).Visible = True
                Else
                    CNTRL_ID = Trim(De_Item_Setting_DataGridView.Rows(II).Cells(De_It_DBName.Name).Value)
                    De_Item_Main_Generator_DG.Columns(CNTRL_ID).Visible = False
                End If
            End If
        Next
    End Sub

    Private Sub ChangePrintStartM0_DATA()
        ' StrComp is case-sensitive here, so "m01" matches no branch and the text box keeps its
        ' earlier value.
        If StrComp(Method_Cbx.Text, "M01") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M01.Text)
        ElseIf StrComp(Method_Cbx.Text, "M02") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M02.Text)
        ElseIf StrComp(Method_Cbx.Text, "M03") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M03.Text)
        ElseIf StrComp(Method_Cbx.Text, "M04") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M04.Text)
        ElseIf StrComp(Method_Cbx.Text, "M05") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M05.Text)
        ElseIf StrComp(Method_Cbx.Text, "M06") = 0 Then
            De_ItemPrintStart_TB.Text = Val(De_Pr_M06.Text)
        End If

    End Sub

    Private Sub De_Item_Setting_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Setting_DataGridView.CellEnter
        ' The method picker appears only for the print-method column and hides when any other
        ' column is entered.
        If StrComp(De_Item_Setting_DataGridView.Columns(e.ColumnIndex).Name, De_It_PrnMethod.Name) = 0 Then
            With De_Item_Setting_DataGridView
                Dim rect As Rectangle = .GetCellDisplayRectangle(.CurrentCell.ColumnIndex, .CurrentCell.RowIndex, False)
                Prn_Method_List.Left = 840
                ' The picker's top is kept between 100 and the grid height minus 100. For example,
                ' with a 500-pixel grid, a cell at 380 is past 350, so the picker goes to 400.
                If rect.Top < 100 Then
                    Prn_Method_List.Top = 100
                ElseIf rect.Top > De_Item_Setting_DataGridView.Height - 150 Then
                    Prn_Method_List.Top = De_Item_Setting_DataGridView.Height - 100
                Else

                    Prn_Method_List.Top = rect.Top
                End If
                Prn_Method_List.Visible = True
                Prn_Method_List.BringToFront()

            End With

        Else
            Prn_Method_List.Visible = False
        End If

    End Sub

    Private Sub Prn_Method_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Prn_Method_List.SelectedIndexChanged

    End Sub

    Private Sub Prn_Method_List_DoubleClick(sender As Object, e As EventArgs) Handles Prn_Method_List.DoubleClick
        If Prn_Method_List.SelectedIndex < 0 Then Exit Sub
        ' An empty list item clears the cell. Any other item is appended with "|", which builds
        ' the list that Change_Itemcol_Visible searches.
        Dim VariableXQ As String = Prn_Method_List.Items(Prn_Method_List.SelectedIndex).ToString

        With De_Item_Setting_DataGridView
            If Len(VariableXQ) = 0 Then
                .Rows(.CurrentCell.RowIndex).Cells(De_It_PrnMethod.Name).Value = ""
            Else
                If Len(Trim(.Rows(.CurrentCell.RowIndex).Cells(De_It_PrnMethod.Name).Value)) = 0 Then
                    .Rows(.CurrentCell.RowIndex).Cells(De_It_PrnMethod.Name).Value = VariableXQ
                Else
                    .Rows(.CurrentCell.RowIndex).Cells(De_It_PrnMethod.Name).Value = .Rows(.CurrentCell.RowIndex).Cells(De_It_PrnMethod.Name).Value & "|" & VariableXQ
                End If
            End If
        End With
    End Sub
    Private Sub Save_Setting_Btn_Click(sender As Object, e As EventArgs) Handles Save_Setting_Btn.Click
        ' The display is refreshed after saving, so it reflects the rows that were deleted and
        ' re-inserted.
        Save_DSC_Setting()
        Show_DSC_Setting()

    End Sub
    Private Sub Remove_Setting_Btn_Click(sender As Object, e As EventArgs) Handles Remove_Setting_Btn.Click
        Dim UserBtn As Integer
        UserBtn = MsgBox("Remove ", vbYesNo)
        If UserBtn = vbYes Then
            Dim Tbname As String = "invdm_setting01"
            Dim DbasenameowName As String = DataBaseName_Module
            ' Removal matches on the DSC ID in FStr03 and the master in FStr01, the same condition
            ' Save_DSC_Setting deletes by, not on UniqueKey.
            Dim Wherecondition As String = " Where FStr03='" & SqlText(Trim(DSCID_RTB.Text)) & "' and  FStr01='" & SqlText(Current_Master.Text) & "' "
            QueryShowErrorMsg(DbasenameowName, "Delete  from  " & Tbname & Wherecondition)
            MsgBox("Data Removed")
            Show_DSC_Setting()
        End If
    End Sub
    Private Sub Save_DSC_Setting()
        Dim SqlSc As String = ""
        Dim FnlSqlSc As String = ""
        Dim FnyQuery() As String
        Dim SVFldrName As String = ""
        Dim SVFldrVal As String = ""
        Dim Qr_count As Integer = 0

        Dim CompanyCode As String = ""

        Dim FStr03 As String
        Dim FStr04 As String
        Dim FStr05 As String
        Dim FStr06 As String

        Dim UniqueKey As String

        FStr06 = Trim(Machine_CpuId_TB.Text)

        ' A save happens only when a DSC name is present. Otherwise it shows a message and writes
        ' nothing.
        If Len(Trim(DSC_Name_Cbx.Text)) > 0 Then
            ' The "ALL" segment means the key is not tied to one master, although FStr01 still
            ' records the current master.
            UniqueKey = "DSC-Token|-|" & Trim(DSC_Name_Cbx.Text) & "|-|" & "ALL" & "|-|" & ClientID_Module

            ' The record stores the master (FStr01), DSC ID (FStr03), signature XY (FStr04), DSC
            ' name (FStr05), machine CPU id (FStr06), TCL text (FStr230) and auth token
            ' (FStrText). The other columns are written as blanks or zeros.
            SqlSc = " FStr01|=|'" & SqlText(Current_Master.Text) & "'|\n| FStr02|=|'DSC-Token'|\n| FStr03|=|'" & SqlText(Trim(DSCID_RTB.Text)) & "'|\n| FStr04|=|'" & SqlText(Trim(SignXY_TB.Text)) & "'|\n| FStr05|=|'" & SqlText(Trim(DSC_Name_Cbx.Text)) & "'|\n| FStr06|=|'" & SqlText(FStr06) & "'|\n| FStr07|=|'" & "'|\n| FStr08|=|'" & "'|\n| FStr09|=|'" & "'|\n| FStr10|=|'" & "'|\n| FStr11|=|'" & "'|\n| FStr12|=|'" & "'|\n| FStr13|=|'" & "'|\n| FStr14|=|'" & "'|\n| FStr15|=|'" & "'|\n| FStr16|=|'" & "'|\n| FStr17|=|'" &
                      "'|\n| FStr18|=|'" & "'|\n| FStr19|=|'" & "'|\n| FStr20|=|'" & "'|\n| FStr21|=|'" & "'|\n| FStr22|=|'" & "'|\n| FStr23|=|'" & "'|\n| FStr24|=|'" & "'|\n| FStr25|=|'" & "'|\n| FStr26|=|'" & "'|\n| FStr27|=|'" & "'|\n| FStr28|=|'" & "'|\n| FStr29|=|'" & "'|\n| FStr30|=|'" & "'|\n| SLNo1|=|'" & "'|\n| SLNo2|=|'" & "'|\n| FStr230|=|'" & SqlText(Trim(TCL_RTB.Text)) & "'|\n| FStrText|=|'" & SqlText(Trim(Authtoken_RTB.Text)) &
                      "'|\n| Transaction_FStr|=|'" & "Main_BEnd_Database" & "'|\n| Int01|=|'" & "0" & "'|\n| Int02|=|'" & "0" & "'|\n| Int03|=|'" & "0" & "'|\n| Int04|=|'" & "0" & "'|\n| Int05|=|'" & "0" & "'|\n| Dec01|=|'" & "0" & "'|\n| Dec02|=|'" & "0" & "'|\n| Dec03|=|'" & "0" & "'|\n| Dec04|=|'" & "0" & "'|\n| Dec05|=|'" & "0" & "'|\n| UniqueKey|=|'" & SqlText(UniqueKey) &
                      "'|\n| ClientID|=|'" & SqlText(ClientID_Module) & "'"

            ' Qr_count starts at 0, so this branch always runs and produces the column list plus
            ' one value tuple.
            If Qr_count = 0 Then
                FnlSqlSc = GetVariableName(SqlSc)
                FnyQuery = FnlSqlSc.Split(New String() {"|\n|"}, StringSplitOptions.None)
                SVFldrName = FnyQuery(0)
                SVFldrVal = "(" & FnyQuery(1) & ")"

                Qr_count = 1
            Else
                FnlSqlSc = GetVariableName(SqlSc)
                FnyQuery = FnlSqlSc.Split(New String() {"|\n|"}, StringSplitOptions.None)
                SVFldrVal = SVFldrVal & "," & "(" & FnyQuery(1) & ")"
            End If


            Dim Tbname As String = "invdm_setting01"
            Dim DbasenameowName As String = DataBaseName_Module
            Dim Wherecondition As String = " Where FStr03='" & SqlText(Trim(DSCID_RTB.Text)) & "' and FStr01='" & SqlText(Current_Master.Text) & "' "
            ' Any existing row with the same DSC ID and master is deleted first, so saving again
            ' replaces it.
            QueryShowErrorMsg(DbasenameowName, "Delete  from  " & Tbname & Wherecondition)

            Dim InsertSQL = "INSERT INTO " & LCase(Tbname) & " (" & SVFldrName & ") VALUES " & SVFldrVal & ""
            QueryShowErrorMsg(DbasenameowName, InsertSQL)
            MsgBox("Data Saved")


        Else
            MsgBox("Name Not Available")
        End If


    End Sub

    ''' <summary>
    ''' Nothing becomes "". When DBforAllNo is 0, MySqlHelper escaping is used. Otherwise each
    ''' single quote is doubled, so O'Neil becomes O''Neil inside the quoted literal.
    ''' </summary>
    Private Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        If DBforAllNo = 0 Then Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value)
        Return Replace(value, "'", "''")
    End Function

End Class
