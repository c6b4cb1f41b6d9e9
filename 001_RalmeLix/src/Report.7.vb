' Loads the saved layout of one product report from the invdm_setting01 table and spreads it over
' the form's setting grids, check boxes and option fields. Get_Product_View_Name_Details looks up
' every settings row for the current client, company, master and selected report. It then sends
' each row to one of four branches, chosen by which control name the row records. The group-list
' branch sets sGrp, and the general branch reads that flag so the two can arrive in either order.
' The width handler writes a resized PR_DG_View column back into PRSetting_DG, and the DataError
' handler stops formatting and display errors from surfacing as exceptions.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Partial Public Class Report
    Inherits System.Windows.Forms.Form

    Private Sub Get_Product_View_Name_Details()
        Dim SQLQuery As String
        Dim MasterNo As String

        ' The lookup key joins the client, company, master text and selected report name with
        ' "|-|", with no separator before the fixed "Report_ProductSetting_RP" suffix. For
        ' example, client C1, company K2, master Sales and report Daily give
        ' "C1|-|K2|-|SalesReport_ProductSetting_RP|-|Daily".
        MasterNo = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "Report_ProductSetting_RP|-|" & RP_Report_Select_ComboBox.Text
        ' Backslashes and single quotes in the key are doubled so the MySQL string literal matches
        ' the key exactly.
        SQLQuery = "SELECT * FROM invdm_setting01 Where  UniqueKey='" & Replace(Replace(MasterNo, "\", "\\"), "'", "''") & "' "
        Execute_Querry_With_Error(DataBaseName_Module, SQLQuery, 1)
        ' Result rows are read cell by cell through the Temp_ALL_DG grid bound to ALLDG_01_table,
        ' so later lookups use column names such as FStr01 and Int01.
        Temp_ALL_DG.DataSource = (ALLDG_01_table)

        Dim sRowCnt As Integer
        Dim sDgCnt As Integer
        Dim sForCnt As Integer
        Dim sFlg As Integer
        Dim sCSD As Integer
        Dim sGrp As Integer

        sFlg = 0
        sRowCnt = 0
        sDgCnt = 0
        sForCnt = 0
        sCSD = 0
        ' Custom rows are appended from index zero below, so the grid must start empty; otherwise
        ' sCSD would point at an older row.
        CustomSetting_DG.Rows.Clear()
        With PRSetting_DG
            ' The loop stops one short of RowCount, which leaves out the grid's final row.
            For sRowCnt = 0 To Temp_ALL_DG.RowCount - 2
                ' sFlg becomes 1 as soon as any row is visited, whatever branch that row matches,
                ' and later decides whether the report name is copied.
                sFlg = 1
                ' FStr01 holds the name of the control the row belongs to, plus "|-|" and the
                ' master text, compared case-sensitively after trimming. A row matching none of
                ' the four control names is ignored.
                If StrComp(Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr01").Value), PRSetting_DG.Name & "|-|" & Current_Master.Text, vbBinaryCompare) = 0 Then
                    ' The index of the field name in PRSetting_LBox is used directly as a row
                    ' index in PRSetting_DG, so the list and the grid must hold their entries in
                    ' the same order. A name missing from the list returns -1 and the row is
                    ' skipped.
                    sDgCnt = PRSetting_LBox.FindStringExact(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr08").Value)
                    If sDgCnt <> -1 Then
                        ' A blank stored display name keeps the grid's current name instead of
                        ' clearing it.
                        If Len(Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr04").Value)) > 0 Then .Rows(sDgCnt).Cells(RPS_DisplayName.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr04").Value
                        .Rows(sDgCnt).Cells(RPS_Total.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr05").Value
                        .Rows(sDgCnt).Cells(RPS_Filter.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr07").Value
                        .Rows(sDgCnt).Cells(RPS_Format.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr09").Value
                        .Rows(sDgCnt).Cells(RPS_Sumof.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr10").Value
                        .Rows(sDgCnt).Cells(RPS_Align.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr11").Value

                        ' Val turns the stored numeric text into a number, so text that is not
                        ' numeric becomes 0.
                        .Rows(sDgCnt).Cells(RPS_Width.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int01").Value)
                        .Rows(sDgCnt).Cells(RPS_Priority.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int02").Value)
                        .Rows(sDgCnt).Cells(RPS_PrnWidth.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int03").Value)
                        .Rows(sDgCnt).Cells(RPS_Visible.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int04").Value)

                        .Rows(sDgCnt).Cells(RPS_LBoxNameOption.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStrText").Value

                    End If
                ElseIf StrComp(Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr01").Value), CustomSetting_DG.Name & "|-|" & Current_Master.Text, vbBinaryCompare) = 0 Then
                    ' Each matching row adds one grid row. Because the grid was cleared and sCSD
                    ' counts the rows added, row sCSD is the one just created.
                    CustomSetting_DG.Rows.Add(1)
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Title.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr03").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_C01.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr04").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Join_01.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr05").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_C02.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr06").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Join_02.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr07").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_C03.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr08").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Visible.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr09").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Format.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr10").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Align.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr11").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Total.Name).Value = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr12").Value
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_Width.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int01").Value)
                    CustomSetting_DG.Rows(sCSD).Cells(CSD_PrtWidth.Name).Value = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int02").Value)

                    sCSD = sCSD + 1
                ElseIf StrComp(Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr01").Value), PRSetting_Dated_CB.Name & "|-|" & Current_Master.Text, vbBinaryCompare) = 0 Then
                    ' The customer button is set checked first and then overwritten by the Int01
                    ' test below, which picks either customer or vendor.
                    PRSetting_Cust_RdBtn.Checked = True
                    RP_CVName_CheckBox.Text = "Customer"

                    ' An Int01 value of 1 selects customer; any other value, including 0 or blank,
                    ' selects vendor.
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int01").Value) = 1 Then
                        PRSetting_Cust_RdBtn.Checked = True
                        PRSetting_Vend_RdBtn.Checked = False
                    Else
                        PRSetting_Cust_RdBtn.Checked = False
                        PRSetting_Vend_RdBtn.Checked = True
                    End If

                    PRSetting_Dated_CB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr04").Value

                    Dim SN1 As String, AR1 As String() = Nothing, AR2 As String() = Nothing
                    Dim AR1ELDS As String
                    ' All transaction types are unchecked first, so only those flagged in this row
                    ' end up checked.
                    For sForCnt = 0 To PRSetting_TranList_CB.Items.Count - 1
                        PRSetting_TranList_CB.SetItemCheckState(sForCnt, CheckState.Unchecked)
                    Next

                    ' FStrText holds entries joined by "|+|", each written as "name|@|flag". For
                    ' example, "Sales|@|1|+|Purchase|@|0" checks Sales and leaves Purchase
                    ' unchecked.
                    SN1 = Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStrText").Value.ToString)
                    AR1 = SN1.Split(New String() {"|+|"}, StringSplitOptions.None)
                    AR2 = AR1

                    For Each AR1ELDS In AR1
                        If Len(Trim(AR1ELDS)) > 0 Then
                            AR2 = AR1ELDS.Split(New String() {"|@|"}, StringSplitOptions.None)
                            ' Only a flag of exactly 1 checks an item, and the item's name must
                            ' come before the "|@|" marker.
                            If Val(AR2(1)) = 1 Then
                                For sForCnt = 0 To PRSetting_TranList_CB.Items.Count - 1
                                    ' Both sides are upper-cased, so the match ignores case, and
                                    ' only the first item with that name is checked.
                                    If StrComp(UCase(PRSetting_TranList_CB.Items(sForCnt).ToString), UCase(AR2(0)), vbBinaryCompare) = 0 Then
                                        PRSetting_TranList_CB.SetItemCheckState(sForCnt, CheckState.Checked)
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    Next
                    ' Items 0 to 5 are cleared, but only 0 to 4 are restored from this row. Item 5
                    ' is set by the PRS_Group row, so it is cleared here only when that row has
                    ' not been read yet. The list must hold at least six items.
                    PRS_Group_CheckedListBox.SetItemChecked((0), False)
                    PRS_Group_CheckedListBox.SetItemChecked((1), False)
                    PRS_Group_CheckedListBox.SetItemChecked((2), False)
                    PRS_Group_CheckedListBox.SetItemChecked((3), False)
                    PRS_Group_CheckedListBox.SetItemChecked((4), False)
                    If sGrp = 0 Then PRS_Group_CheckedListBox.SetItemChecked((5), False)
                    ' Int02 to Int05 set group items 0 to 3, and FStr20 sets item 4; each item is
                    ' checked only when its value equals 1.
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int02").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked((0), True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int03").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked((1), True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int04").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked((2), True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int05").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked((3), True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr20").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked((4), True)

                    InFilter_1_CheckBox.Checked = False
                    InFilter_2_CheckBox.Checked = False
                    InFilter_3_CheckBox.Checked = False

                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Dec01").Value) = 1 Then InFilter_1_CheckBox.Checked = True
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Dec02").Value) = 1 Then InFilter_2_CheckBox.Checked = True
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Dec03").Value) = 1 Then InFilter_3_CheckBox.Checked = True

                    InFilter_1_FieldName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr05").Value
                    InFilter_2_FieldName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr06").Value
                    InFilter_3_FieldName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr07").Value

                    InFilter_1_Cobox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr08").Value
                    InFilter_2_Cobox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr09").Value
                    InFilter_3_Cobox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr10").Value

                    InFilter_1_DBName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr11").Value
                    InFilter_2_DBName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr12").Value
                    InFilter_3_DBName_LB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr13").Value

                    FontSizeComboBox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr14").Value
                    ' A blank or non-numeric font size falls back to 10.
                    If Val(FontSizeComboBox.Text) = 0 Then FontSizeComboBox.Text = 10

                    FontNameComboBox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr15").Value

                    ' Only the numeric part of FStr16 is kept, and a result of 0 falls back to 10.
                    CSDG_Font_CoBox.Text = Val(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr16").Value)
                    If Val(CSDG_Font_CoBox.Text) = 0 Then CSDG_Font_CoBox.Text = 10
                    CSDG_FontName_CoBox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr17").Value

                    SeperatePrintout_ChBox.Checked = False
                    ' The separate-printout box is checked only when FStr18 is exactly "True"; any
                    ' other text, such as "true", leaves it unchecked.
                    If StrComp(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr18").Value, "True", vbBinaryCompare) = 0 Then SeperatePrintout_ChBox.Checked = True

                    OrderBy_TextBox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr19").Value


                ElseIf StrComp(Trim(Temp_ALL_DG.Rows(sRowCnt).Cells("FStr01").Value), PRS_Group_CheckedListBox.Name & "|-|" & Current_Master.Text, vbBinaryCompare) = 0 Then
                    ' Setting sGrp to 1 tells the general branch not to clear item 5 if that
                    ' branch runs after this one.
                    PRS_Group_CheckedListBox.SetItemChecked(5, False)
                    sGrp = 1
                    PRS_Group_CheckedListBox.SetItemChecked(6, False)
                    PRS_Group_CheckedListBox.SetItemChecked(7, False)
                    Custom_Conditon_CB.Checked = False

                    WithoutControlofFY_CB.Checked = False
                    DisableFromDateControl_CB.Checked = False
                    HideStockZero_CB.Checked = False

                    ' Int01, Int04 and Dec02 set group items 5, 6 and 7.
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int01").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked(5, True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int02").Value) = 1 Then Custom_Conditon_CB.Checked = True
                    Custom_TextBox.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr09").Value
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int03").Value) = 1 Then WithoutControlofFY_CB.Checked = True

                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int04").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked(6, True)
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Dec02").Value) = 1 Then PRS_Group_CheckedListBox.SetItemChecked(7, True)
                    ' When Int05 is 1, the From label and date picker are hidden; otherwise both
                    ' are shown again, so an earlier hidden state does not carry over.
                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Int05").Value) = 1 Then
                        DisableFromDateControl_CB.Checked = True
                        From_Label.Visible = False
                        RP_From_DateTimePicker.Visible = False
                    Else
                        From_Label.Visible = True
                        RP_From_DateTimePicker.Visible = True
                    End If

                    If Val(Temp_ALL_DG.Rows(sRowCnt).Cells("Dec01").Value) = 1 Then HideStockZero_CB.Checked = True

                    ' The caption is reset to its default text each time, and replaced only when a
                    ' non-blank option name is stored.
                    Third_CBx.Text = "Third OPtn"
                    Third_Option_Main_TB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr04").Value
                    Third_Option_Name_TB.Text = Temp_ALL_DG.Rows(sRowCnt).Cells("FStr05").Value
                    If Len(Trim(Third_Option_Name_TB.Text)) > 0 Then
                        Third_CBx.Text = Third_Option_Name_TB.Text
                        RP_Filter_GroupBox9.BringToFront()
                    End If

                End If

            Next sRowCnt
        End With
        ' The settings-name box takes the report name whenever the query returned at least one
        ' row, even if no row matched a branch.
        If sFlg = 1 Then PRSetting_Name_CB.Text = RP_Report_Select_ComboBox.Text

    End Sub

    Private Sub PR_DG_View_Enter(sender As Object, e As System.EventArgs) Handles PR_DG_View.Enter
        Re_Copy_Rpt_LB.Text = 91
    End Sub

    Private Sub PR_DG_View_ColumnWidthChanged(sender As Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles PR_DG_View.ColumnWidthChanged
        If e.Column.Index <> -1 Then
            Dim S As String
            ' The changed column's index is looked up in PRSet_Priority_LBName, so that list must
            ' follow the column order of PR_DG_View.
            S = PRSet_Priority_LBName.Items(e.Column.Index)
            Dim sDgCnt As Integer = PRSetting_LBox.FindStringExact(S)
            If sDgCnt <> -1 Then
                ' The new width is saved into the matching PRSetting_DG row through the same
                ' list-to-row mapping used when settings are loaded.
                PRSetting_DG.Rows(sDgCnt).Cells(RPS_Width.Name).Value = PR_DG_View.Columns(e.Column.Index).Width
            End If
        End If
    End Sub
    Private Sub PRSetting_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PRSetting_DG.CellContentClick

    End Sub
    Private Sub PRSetting_DG_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles PRSetting_DG.DataError
        ' The context is a flags value, so its text can combine several names. Only formatting and
        ' display errors have ThrowException cleared, while other contexts keep the value the grid
        ' supplied.
        If e.Context.ToString.Contains("Formatting") Or e.Context.ToString.Contains("Display") Then
            e.ThrowException = False
        End If

    End Sub
End Class
