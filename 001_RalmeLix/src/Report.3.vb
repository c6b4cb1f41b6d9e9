Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Windows.Forms.PrintPreviewControl
Imports System.Drawing.Drawing2D
Imports PdfSharp.Pdf
Imports PdfSharp
Imports PdfSharp.Drawing
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Printing.PrintDocument
Imports System.Windows.Forms.DataVisualization.Charting.ChartArea
Imports System.Windows.Forms.DataVisualization.Charting
Imports EwayBill

Partial Public Class Report
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds and shows a configurable transaction report. Setting rows with a positive priority
    ''' are copied from PRSetting_DG into PRSetting_Priority_DG and sorted by priority; that order
    ''' becomes the SELECT column list. A WHERE clause is then built from the checked transaction
    ''' types, the date range, client, company, financial year and optional filters, and the query
    ''' runs through Execute_Querry_With_Error, with ALLDG_01_table bound to PR_DG_Main. The raw
    ''' rows are copied into PR_DG_View with per-column formatting and an orange totals row, and the
    ''' InFilter combo boxes are refilled with distinct values. Column K of PR_DG_Main and
    ''' PR_DG_View is matched to priority row K, so all three must follow the same priority order.
    ''' </summary>
    Private Sub Transaction_Report_View()
        ' Stays " * " when the priority loop below adds no column, so the query then returns every
        ' column of the main table.
        Dim SetPO_Query As String = " * "

        Dim K As Integer = 0
        ' Cleared first so each call rebuilds the priority list from the current settings only.
        PRSetting_Priority_DG.Rows.Clear()

        Dim iR As Integer = 0
        For I = 0 To PRSetting_DG.RowCount - 1
            ' Val turns blank or non-numeric priorities into 0, so such rows are left out of the
            ' report.
            If Val(PRSetting_DG.Rows(I).Cells(RPS_Priority.Name).Value) > 0 Then
                ' Rows.Add(1) appends a single row, and iR follows its index, independent of I,
                ' because skipped setting rows leave gaps.
                PRSetting_Priority_DG.Rows.Add(1)
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Priority.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Priority.Name).Value)
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_DisplayName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_DisplayName.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Visible.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Visible.Name).Value)
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Width.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Width.Name).Value)
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Filter.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Filter.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Align.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Align.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Type.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Type.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Total.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Total.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Sumof.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Sumof.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_Format.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Format.Name).Value
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_PrnWidth.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_PrnWidth.Name).Value)
                ' The field name defaults to the list-box name, and a non-blank option name
                ' replaces it. This text goes verbatim into the SELECT list.
                PRSetting_Priority_DG.Rows(iR).Cells(Pr_FieldName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_LBoxName.Name).Value
                If Len(Trim(PRSetting_DG.Rows(I).Cells(RPS_LBoxNameOption.Name).Value)) > 0 Then
                    PRSetting_Priority_DG.Rows(iR).Cells(Pr_FieldName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_LBoxNameOption.Name).Value
                End If
                iR = iR + 1
            End If
        Next
        ' The ascending priority order fixes both the column order of the query and the column
        ' order of PR_DG_View.
        PRSetting_Priority_DG.Sort(PRSetting_Priority_DG.Columns(Pr_Priority.Name), System.ComponentModel.ListSortDirection.Ascending)
        ' Runs to RowCount - 2, leaving out the grid's last row. For example, a first row with
        ' Sumof "Yes", field Amount and display name Total gives " sum(Amount) as 'Total' ", and
        ' each later row appends ", Field as 'Name' ".
        For I = 0 To PRSetting_Priority_DG.RowCount - 2
            ' The first column replaces the " * " default, and every later column is appended
            ' after a comma.
            If I = 0 Then
                If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Sumof.Name).Value, "Yes") = 0 Then
                    SetPO_Query = " sum(" & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & ") as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                Else
                    SetPO_Query = PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & " as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                End If
            Else
                If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Sumof.Name).Value, "Yes") = 0 Then
                    SetPO_Query = SetPO_Query & ", sum(" & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & ") as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                Else
                    SetPO_Query = SetPO_Query & "," & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & " as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                End If
            End If
        Next
        Dim D01 As String = DataBaseName_Module
        Dim D02 As String = emd_transaction_items_Module
        Dim D03 As String = emd_transaction_main_Module
        Dim D04 As String = " "
        ' ToShortDateString drops the time part, so both bounds compare by calendar day.
        Dim FromDate As Date = RP_From_DateTimePicker.Value.ToShortDateString
        Dim ToDate As Date = RP_To_DateTimePicker.Value.ToShortDateString
        ' With the from-date control disabled, the lower bound becomes 2000-01-01, so nearly the
        ' whole history is covered.
        If DisableFromDateControl_CB.Checked Then
            FromDate = "2000-01-01"
        End If
        ' The yyyy-MM-dd text is what the SQL date comparisons receive.
        Dim FromSdate As String = Format(FromDate, "yyyy-MM-dd")
        Dim ToSdate As String = Format(ToDate, "yyyy-MM-dd")
        Dim InnerJoin As String = ""

        Dim SearchCondition_02 As String = ""

        Dim Sreach_Txt_01 As String = ""
        Dim SearchConditon_03 As String = ""

        ' Each InFilter applies only when it is checked and its field label, chosen value and
        ' database column name are all non-empty. The value is passed through
        ' MySqlHelper.EscapeString, and the column name from the DBName label is inserted as it
        ' stands.
        If InFilter_1_CheckBox.Checked And Len(InFilter_1_FieldName_LB.Text) > 0 And Len(InFilter_1_Cobox.Text) > 0 And Len(InFilter_1_DBName_LB.Text) > 0 Then
            ' For example, column city with value A produces " and city='A' ". Later filters are
            ' appended after it.
            Sreach_Txt_01 = " and " & InFilter_1_DBName_LB.Text & "=" & "'" & MySqlHelper.EscapeString(InFilter_1_Cobox.Text) & "' "
        End If

        If InFilter_2_CheckBox.Checked And Len(InFilter_2_FieldName_LB.Text) > 0 And Len(InFilter_2_Cobox.Text) > 0 And Len(InFilter_2_DBName_LB.Text) > 0 Then
            Sreach_Txt_01 = Sreach_Txt_01 & " and " & InFilter_2_DBName_LB.Text & "=" & "'" & MySqlHelper.EscapeString(InFilter_2_Cobox.Text) & "' "
        End If

        If InFilter_3_CheckBox.Checked And Len(InFilter_3_FieldName_LB.Text) > 0 And Len(InFilter_3_Cobox.Text) > 0 And Len(InFilter_3_DBName_LB.Text) > 0 Then
            Sreach_Txt_01 = Sreach_Txt_01 & " and " & InFilter_3_DBName_LB.Text & "=" & "'" & MySqlHelper.EscapeString(InFilter_3_Cobox.Text) & "' "
        End If

        ' Limits the report to a single CV_Code of the D03 table when that filter is checked and a
        ' code is entered.
        If RP_CVName_CheckBox.Checked And Len(Trim(RP_CVCode_TextBox.Text)) > 0 Then
            Sreach_Txt_01 = Sreach_Txt_01 & " and " & D03 & ".CV_Code=" & "'" & MySqlHelper.EscapeString(RP_CVCode_TextBox.Text) & "' "
        End If

        If RP_ItemName_CheckBox.Checked And Len(Trim(RP_ItemCode_TextBox.Text)) > 0 Then
        End If

        ' Here the column name comes from Third_Filter and the value from ThirdFilder_CBx.
        If Third_CBx.Checked And Len(Trim(ThirdFilder_CBx.Text)) > 0 And Len(Trim(Third_Filter.Text)) > 0 Then
            Sreach_Txt_01 = Sreach_Txt_01 & " and " & Trim(Third_Filter.Text) & "=" & "'" & MySqlHelper.EscapeString(ThirdFilder_CBx.Text) & "' "
        End If

        Dim CustomText As String = ""
        ' The custom text is appended raw after the other filters, so it must continue the
        ' condition itself, for example by starting with "and".
        If Custom_Conditon_CB.Checked Then
            CustomText = " " & Custom_TextBox.Text & " "
        End If

        ' Restricts the rows to the current Financial_Year_Module value. WithoutControlofFY_CB
        ' removes this restriction.
        Dim Financial_Order_BY As String = " and  " & D03 & ".Financial_Year=" & "'" & Financial_Year_Module & "' "

        If WithoutControlofFY_CB.Checked Then
            Financial_Order_BY = ""
        End If
        ' Each checked transaction type adds a complete condition group, and the groups are joined
        ' with " or ". Because SQL binds AND tighter than OR, each group repeats the client,
        ' company, year, date and filter clauses. With no type checked, SearchConditon_03 stays
        ' empty and no query runs.
        For I = 0 To PRSetting_TranList_CB.Items.Count - 1
            If PRSetting_TranList_CB.GetItemCheckState(I) = CheckState.Checked Then
                If Len(SearchConditon_03) = 0 Then
                    ' The date column is whatever PRSetting_Dated_CB names, and both date bounds
                    ' are inclusive.
                    SearchConditon_03 = " where " & D03 & ".Transaction_1=" & "'" & "Transaction-" & PRSetting_TranList_CB.Items(I).ToString & "' and " & " " & D03 & ".clientid=" & "'" & ClientID_Module & "' " & " and " & "   " & D03 & ".CompanyID=" & Val(CompanyID_Module) & Financial_Order_BY & " and  " & " " & Trim(PRSetting_Dated_CB.Text) & " >=' " & FromSdate & "' " & "and  " & " " & Trim(PRSetting_Dated_CB.Text) & " <=" & "'" & ToSdate & "' " & Sreach_Txt_01 & CustomText
                Else
                    SearchConditon_03 = SearchConditon_03 & " or " & D03 & ".Transaction_1=" & "'" & "Transaction-" & PRSetting_TranList_CB.Items(I).ToString & "' and " & " " & D03 & ".clientid=" & "'" & ClientID_Module & "' " & " and " & "   " & D03 & ".CompanyID=" & Val(CompanyID_Module) & Financial_Order_BY & " and  " & " " & Trim(PRSetting_Dated_CB.Text) & " >=' " & FromSdate & "' " & "and  " & " " & Trim(PRSetting_Dated_CB.Text) & " <=" & "'" & ToSdate & "' " & Sreach_Txt_01 & CustomText
                End If
            End If
        Next
        ' By default the rows are ordered by the chosen date column and then by No_.
        ' OrderBy_TextBox replaces this only when its trimmed text is longer than 5 characters.
        SearchCondition_02 = "  ORDER BY  " & PRSetting_Dated_CB.Text & ", " & D03 & ".No_  "
        If Len(Trim(OrderBy_TextBox.Text)) > 5 Then
            SearchCondition_02 = "  ORDER BY  " & OrderBy_TextBox.Text & "  "
        End If
        Dim PO_Condition01 As String = ""
        Dim GroubBY_ As Boolean = False
        If Len(PO_Condition01) > 0 Then SearchCondition_02 = PO_Condition01 & "  " & SearchCondition_02


        PR_DG_Main.Columns.Clear()
        If Len(SearchConditon_03) > 0 Then
            SearchConditon_03 = "SELECT " & SetPO_Query & "    FROM " & D03 & " " & InnerJoin & "  " & SearchConditon_03 & SearchCondition_02
            ' The result is read from ALLDG_01_table right after this call.
            Execute_Querry_With_Error(DataBaseName_Module, SearchConditon_03, 1)
            PR_DG_Main.DataSource = ALLDG_01_table
        End If
        Dim newcol As New DataGridViewTextBoxColumn
        PR_DG_View.Columns.Clear()
        PRSet_Priority_LBName.Items.Clear()
        ' Adds one view column per priority row, named b_0, b_1 and so on, and fills
        ' PRSet_Priority_LBName with the field names in the same order.
        For I = 0 To PRSetting_Priority_DG.Rows.Count - 2
            PRSet_Priority_LBName.Items.Add(PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value)
            newcol = New DataGridViewTextBoxColumn
            newcol.Name = "b_" & I
            newcol.HeaderText = PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value
            ' Every column is at least 5 wide. A visible column narrower than 10 is widened to
            ' 100, so a width of 0 gives 5 if hidden and 100 if shown.
            newcol.Width = Math.Max(5, Val(PRSetting_Priority_DG.Rows(I).Cells(Pr_Width.Name).Value))
            newcol.Visible = False
            If Val(PRSetting_Priority_DG.Rows(I).Cells(Pr_Visible.Name).Value) = 1 Then
                newcol.Visible = True
                If newcol.Width < 10 Then
                    newcol.Width = 100
                End If
            End If
            PR_DG_View.Columns.Add(newcol)
        Next
        PR_DG_View.Rows.Clear()

        ' PR_DG_View gets as many rows as PR_DG_Main.RowCount. The copy loop fills rows up to
        ' RowCount - 2, and the last row (total_Row) becomes the orange totals row.
        Dim total_Row As Integer = PR_DG_Main.RowCount
        If total_Row > 0 And PR_DG_View.ColumnCount > 0 Then
            PR_DG_View.Rows.Add(total_Row)
            total_Row = total_Row - 1
            PR_DG_View.Rows(total_Row).DefaultCellStyle.BackColor = Color.Orange
            For i As Integer = 0 To PR_DG_Main.Rows.Count - 2
                PR_DG_View.Rows(i).DefaultCellStyle.BackColor = Color.White
                For K = 0 To PR_DG_View.Columns.Count - 1
                    ' Numeric values are formatted by Pr_Format: "IN_#,##0.00" turns 1234.5 into
                    ' "1,234.50", "IN_#,##0" turns it into "1,235", and "Rd-#####.##" uses
                    ' Standard format with the commas removed, giving "1234.50".
                    If IsNumeric(PR_DG_Main.Item(K, i).Value) Then
                        PR_DG_View.Item(K, i).Value = PR_DG_Main.Item(K, i).Value
                        If StrComp("IN_#,##0.00", PRSetting_Priority_DG.Rows(K).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(K, i).Value = Val(PR_DG_View.Item(K, i).Value).ToString("#,##0.00")
                        ElseIf StrComp("IN_#,##0", PRSetting_Priority_DG.Rows(K).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(K, i).Value = Val(PR_DG_View.Item(K, i).Value).ToString("#,##0")
                        ElseIf StrComp("Rd-#####.##", PRSetting_Priority_DG.Rows(K).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(K, i).Value = Format(Val(PR_DG_View.Item(K, i).Value), "Standard").ToString().Replace(",", "")
                        End If
                    Else
                        ' Dates pass through Temp_Text_All_DateTimePicker. Format "dd-MM-yyyy"
                        ' gives day-month-year, and any other format uses the picker's own Text.
                        If IsDate(PR_DG_Main.Rows(i).Cells(K).Value) Then
                            Temp_Text_All_DateTimePicker.Value = PR_DG_Main.Rows(i).Cells(K).Value
                            If StrComp("dd-MM-yyyy", PRSetting_Priority_DG.Rows(K).Cells(Pr_Format.Name).Value) = 0 Then
                                PR_DG_View.Rows(i).Cells(K).Value = Temp_Text_All_DateTimePicker.Value.ToString("dd-MM-yyyy")
                            Else
                                PR_DG_View.Rows(i).Cells(K).Value = Temp_Text_All_DateTimePicker.Text
                            End If
                        Else
                            PR_DG_View.Item(K, i).Value = PR_DG_Main.Item(K, i).Value
                        End If
                    End If

                    ' Every column adds the Val of its raw cell to the totals row, so text without
                    ' leading digits adds 0. Any exception from the conversion is ignored, and the
                    ' running total stays as it was.
                    Try
                        PR_DG_View.Item(K, total_Row).Value = Val(PR_DG_View.Item(K, total_Row).Value) + Val(PR_DG_Main.Item(K, i).Value)
                    Catch ex As Exception
                    End Try
                Next
            Next
            ' "Far" aligns a column right and "Center" centres it. Any other value keeps the
            ' default alignment.
            For K = 0 To PR_DG_View.Columns.Count - 1
                If StrComp(PRSetting_Priority_DG.Rows(K).Cells(Pr_Align.Name).Value, "Far") = 0 Then
                    PR_DG_View.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf StrComp(PRSetting_Priority_DG.Rows(K).Cells(Pr_Align.Name).Value, "Center") = 0 Then
                    PR_DG_View.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            Next
            ' Sums are kept only for columns whose Total setting is "Yes". Every other column's
            ' totals cell is blanked.
            For i As Integer = 0 To PRSetting_Priority_DG.Rows.Count - 2
                If StrComp(PRSetting_Priority_DG.Rows(i).Cells(Pr_Total.Name).Value, "Yes") = 0 Then

                Else
                    PR_DG_View.Rows(total_Row).Cells(i).Value = ""
                End If
            Next
        End If

        ' F1, F2 and F3 hold the priority row marked Filter_01, Filter_02 and Filter_03, or -1
        ' when there is none. If several rows carry the same mark, the last one wins.
        Dim F1 As Integer = -1
        Dim F2 As Integer = -1
        Dim F3 As Integer = -1
        For i As Integer = 0 To PRSetting_Priority_DG.RowCount - 1
            If StrComp(PRSetting_Priority_DG.Rows(i).Cells(Pr_Filter.Name).Value, "Filter_01") = 0 Then
                F1 = i
            End If
            If StrComp(PRSetting_Priority_DG.Rows(i).Cells(Pr_Filter.Name).Value, "Filter_02") = 0 Then
                F2 = i
            End If
            If StrComp(PRSetting_Priority_DG.Rows(i).Cells(Pr_Filter.Name).Value, "Filter_03") = 0 Then
                F3 = i
            End If
        Next

        Dim VC_Index As Integer = 0
        ' All three combo lists are cleared as soon as any filter column exists, even when only
        ' one of them gets refilled.
        If F1 > -1 Or F2 > -1 Or F3 > -1 Then
            InFilter_1_Cobox.Items.Clear()
            InFilter_2_Cobox.Items.Clear()
            InFilter_3_Cobox.Items.Clear()
            With PR_DG_View
                ' Stops at RowCount - 3, which keeps the orange totals row out of the filter
                ' lists.
                For i As Integer = 0 To .RowCount - 3
                    If F1 > -1 AndAlso Not IsDBNull(.Rows(i).Cells(F1).Value) Then
                        ' FindStringExact is case-insensitive, so each distinct value is added
                        ' once, in first-seen order, and values that differ only in case share one
                        ' entry.
                        VC_Index = InFilter_1_Cobox.FindStringExact(.Rows(i).Cells(F1).Value)
                        If VC_Index = -1 Then
                            InFilter_1_Cobox.Items.Add(.Rows(i).Cells(F1).Value)
                        End If
                    End If

                    If F2 > -1 AndAlso Not IsDBNull(.Rows(i).Cells(F2).Value) Then
                        VC_Index = InFilter_2_Cobox.FindStringExact(.Rows(i).Cells(F2).Value)
                        If VC_Index = -1 Then
                            InFilter_2_Cobox.Items.Add(.Rows(i).Cells(F2).Value)
                        End If
                    End If

                    If F3 > -1 AndAlso Not IsDBNull(.Rows(i).Cells(F3).Value) Then
                        VC_Index = InFilter_3_Cobox.FindStringExact(.Rows(i).Cells(F3).Value)
                        If VC_Index = -1 Then
                            InFilter_3_Cobox.Items.Add(.Rows(i).Cells(F3).Value)
                        End If
                    End If
                Next
            End With
        End If
    End Sub

End Class
