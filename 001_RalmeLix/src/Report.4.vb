Imports MySql.Data.MySqlClient
Imports EwayBill
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Runtime.CompilerServices

Partial Public Class Report
    Inherits Form

    ''' <summary>
    ''' Builds one report in stages. It copies the enabled settings rows into a priority grid and
    ''' sorts them, then turns them into a SELECT list. It assembles WHERE, GROUP BY and ORDER BY
    ''' text from the form's controls and binds the query result to PR_DG_Main. It copies formatted
    ''' values into PR_DG_View with a totals row, and finally refills the three filter combo boxes
    ''' from the values shown.
    ''' </summary>
    Private Sub Product_Report_View()
        ' Starts as " * " so the query still selects every column when the priority grid ends up
        ' with no rows for the field-list loop.
        Dim Fields_List As String = " * "
        Dim Temp_Qty, I, Q, K As Integer
        K = 0
        ' The priority grid is rebuilt on every call, and Q counts the rows actually copied, since
        ' settings rows can be skipped.
        PRSetting_Priority_DG.Rows.Clear()
        Q = 0
        For I = 0 To PRSetting_DG.RowCount - 1
            ' Val turns a blank or non-numeric priority into 0, so such settings rows are left out
            ' of the report entirely.
            If Val(PRSetting_DG.Rows(I).Cells(RPS_Priority.Name).Value) > 0 Then
                PRSetting_Priority_DG.Rows.Add(1)
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Priority.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Priority.Name).Value)
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_DisplayName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_DisplayName.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Visible.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Visible.Name).Value)
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Width.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_Width.Name).Value)
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Filter.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Filter.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Align.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Align.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Type.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Type.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Total.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Total.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Sumof.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Sumof.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_Format.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_Format.Name).Value
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_PrnWidth.Name).Value = Val(PRSetting_DG.Rows(I).Cells(RPS_PrnWidth.Name).Value)
                PRSetting_Priority_DG.Rows(Q).Cells(Pr_FieldName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_LBoxName.Name).Value
                ' A non-blank option name replaces the list box name, making it the expression
                ' that goes into the SELECT list for this column.
                If Len(Trim(PRSetting_DG.Rows(I).Cells(RPS_LBoxNameOption.Name).Value)) > 0 Then PRSetting_Priority_DG.Rows(Q).Cells(Pr_FieldName.Name).Value = PRSetting_DG.Rows(I).Cells(RPS_LBoxNameOption.Name).Value
                Q = Q + 1
            End If
        Next
        ' Sorting ascending by priority fixes the column order. Sorted row i becomes SELECT
        ' expression i and view column i, and the later format, alignment, total and filter loops
        ' look settings up by that same index.
        PRSetting_Priority_DG.Sort(PRSetting_Priority_DG.Columns(Pr_Priority.Name), System.ComponentModel.ListSortDirection.Ascending)
        For I = 0 To PRSetting_Priority_DG.RowCount - 2
            If I = 0 Then
                If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Sumof.Name).Value, "Yes") = 0 Then
                    ' A Sumof value of "Yes" wraps the field in sum(), and the display name always
                    ' becomes the quoted alias. For example, field X with display Amount gives "
                    ' sum(X) as 'Amount' ".
                    Fields_List = " sum(" & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & ") as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                Else
                    Fields_List = PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & " as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                End If
            Else
                If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Sumof.Name).Value, "Yes") = 0 Then
                    Fields_List = Fields_List & ", sum(" & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & ") as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                Else
                    Fields_List = Fields_List & "," & PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value & " as '" & PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value & "' "
                End If
            End If
        Next
        Dim DatabaseName As String
        Dim child As String
        Dim parent As String
        Dim Union_Concat As String
        DatabaseName = Module1.DataBaseName_Module
        child = emd_transaction_items_Module
        parent = emd_transaction_main_Module
        Union_Concat = " "
        Dim From_Date As Date
        Dim To_Date As Date
        Dim From_Date_str As String
        Dim To_Date_str As String
        ' Converting through ToShortDateString keeps only the date part of each picker value.
        From_Date = RP_From_DateTimePicker.Value.ToShortDateString
        To_Date = RP_To_DateTimePicker.Value.ToShortDateString
        ' With this box ticked, the range starts at 2000-01-01 whatever the from-date picker
        ' shows.
        If DisableFromDateControl_CB.Checked Then
            From_Date = CDate("2000-01-01")
        End If
        ' Both bounds are written as yyyy-MM-dd text because they are compared inside the SQL
        ' string.
        From_Date_str = Format(From_Date, "yyyy-MM-dd")
        To_Date_str = Format(To_Date, "yyyy-MM-dd")
        Dim ReportTitle, Stock_str, InFilter_str, ReportAll_str As String
        ReportTitle = ""
        Stock_str = ""
        InFilter_str = ""
        ' Each of the three optional filters adds an equality on the column named in its DB-name
        ' label. It applies only when its checkbox is ticked and its field name, value and DB name
        ' are all non-empty. The value passes through MySqlHelper.EscapeString first.
        If InFilter_1_CheckBox.Checked = True And Len(InFilter_1_FieldName_LB.Text) > 0 And Len(InFilter_1_Cobox.Text) > 0 And Len(InFilter_1_DBName_LB.Text) > 0 Then InFilter_str = " and " & InFilter_1_DBName_LB.Text & "='" & MySqlHelper.EscapeString(InFilter_1_Cobox.Text) & "' "
        If InFilter_2_CheckBox.Checked = True And Len(InFilter_2_FieldName_LB.Text) > 0 And Len(InFilter_2_Cobox.Text) > 0 And Len(InFilter_2_DBName_LB.Text) > 0 Then InFilter_str = InFilter_str & " and " & InFilter_2_DBName_LB.Text & "='" & MySqlHelper.EscapeString(InFilter_2_Cobox.Text) & "' "
        If InFilter_3_CheckBox.Checked = True And Len(InFilter_3_FieldName_LB.Text) > 0 And Len(InFilter_3_Cobox.Text) > 0 And Len(InFilter_3_DBName_LB.Text) > 0 Then InFilter_str = InFilter_str & " and " & InFilter_3_DBName_LB.Text & "='" & MySqlHelper.EscapeString(InFilter_3_Cobox.Text) & "' "
        If RP_CVName_CheckBox.Checked = True And Len(Trim(RP_CVCode_TextBox.Text)) > 0 Then
            InFilter_str = InFilter_str & " and " & child & ".CV_Code='" & MySqlHelper.EscapeString(RP_CVCode_TextBox.Text) & "' "
        End If
        If RP_ItemName_CheckBox.Checked = True And Len(Trim(RP_ItemCode_TextBox.Text)) > 0 Then
            InFilter_str = InFilter_str & " and " & child & ".ItemCode='" & MySqlHelper.EscapeString(RP_ItemCode_TextBox.Text) & "' "
        End If
        ' Here the column name comes from the Third_Filter text and the compared value from
        ' ThirdFilder_CBx.
        If Third_CBx.Checked = True And Len(Trim(ThirdFilder_CBx.Text)) > 0 And Len(Trim(Third_Filter.Text)) > 0 Then
            InFilter_str = InFilter_str & " and " & Trim(Third_Filter.Text) & "='" & MySqlHelper.EscapeString(ThirdFilder_CBx.Text) & "' "
        End If
        ReportAll_str = ""
        ' The custom condition text is appended as typed, after the other filters, inside every
        ' transaction clause.
        If Custom_Conditon_CB.Checked = True Then ReportAll_str = " " & Custom_TextBox.Text & " "
        Dim NoFinancial_Year_str As String = " and  " & child & ".Financial_Year='" & Financial_Year_Module & "' "
        ' Ticking this box removes the financial-year restriction, so every year for the client
        ' and company qualifies.
        If WithoutControlofFY_CB.Checked = True Then NoFinancial_Year_str = ""
        For I = 0 To PRSetting_TranList_CB.Items.Count - 1
            If PRSetting_TranList_CB.GetItemCheckState(I) = CheckState.Checked Then
                If Len(Stock_str) = 0 Then Stock_str = " where " & child & ".Transaction_1='Transaction-" & PRSetting_TranList_CB.Items(I).ToString() & "' and  " & child & ".clientid='" & ClientID_Module & "'  and    " & child & ".CompanyID=" & Val(CompanyID_Module) & NoFinancial_Year_str & " and   " & Trim(PRSetting_Dated_CB.Text) & " >=' " & From_Date_str & "' and   " & Trim(PRSetting_Dated_CB.Text) & " <='" & To_Date_str & "' " & InFilter_str & ReportAll_str Else Stock_str = Stock_str & " or " & child & ".Transaction_1='Transaction-" & PRSetting_TranList_CB.Items(I).ToString() & "' and  " & child & ".clientid='" & ClientID_Module & "'  and    " & child & ".CompanyID=" & Val(CompanyID_Module) & NoFinancial_Year_str & " and   " & Trim(PRSetting_Dated_CB.Text) & " >=' " & From_Date_str & "' and   " & Trim(PRSetting_Dated_CB.Text) & " <='" & To_Date_str & "' " & InFilter_str & ReportAll_str
            End If
        Next
        Union_Concat = " INNER JOIN " & parent & " ON " & child & ".Uniquekey = " & parent & ".Uniquekey "
        Dim OrderBy_Concat As String
        ' By default rows are ordered by the chosen date column, then document number. Trimmed
        ' OrderBy_TextBox text is used instead only when it is longer than five characters.
        OrderBy_Concat = "  ORDER BY  " & PRSetting_Dated_CB.Text & ", " & child & ".No_  "
        If Len(Trim(OrderBy_TextBox.Text)) > 5 Then OrderBy_Concat = "  ORDER BY  " & OrderBy_TextBox.Text & "  "
        Dim Group_Condation As String
        Group_Condation = ""
        ' Items 0 to 7 of the group list each map to fixed columns and are appended in that order
        ' with commas, so the list must hold at least eight items. Item 2 groups by the sum of the
        ' three tax rates, and item 5 by type, number and date together.
        If PRS_Group_CheckedListBox.GetItemChecked(0) = True Then Group_Condation = " Group By " & child & ".CV_Code"
        If PRS_Group_CheckedListBox.GetItemChecked(1) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".ItemCode" Else Group_Condation = " Group By " & child & ".ItemCode"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(2) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".Cgst_Rate+" & child & ".Sgst_Rate+" & child & ".Igst_Rate" Else Group_Condation = " Group By " & child & ".Cgst_Rate+" & child & ".Sgst_Rate+" & child & ".Igst_Rate"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(3) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".Quantity" Else Group_Condation = " Group By " & child & ".Quantity"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(4) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".Stock" Else Group_Condation = " Group By " & child & ".Stock"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(5) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".Transaction_1," & child & ".No_," & child & ".Dated" Else Group_Condation = " Group By " & child & ".Transaction_1," & child & ".No_," & child & ".Dated"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(6) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".SerialNo" Else Group_Condation = " Group By " & child & ".SerialNo"
        End If
        If PRS_Group_CheckedListBox.GetItemChecked(7) = True Then
            If Len(Group_Condation) > 0 Then Group_Condation = Group_Condation & "," & child & ".HSN" Else Group_Condation = " Group By " & child & ".HSN"
        End If
        ' GROUP BY has to come before ORDER BY in SQL, so it is prefixed to the ordering text.
        If Len(Group_Condation) > 0 Then OrderBy_Concat = Group_Condation & "  " & OrderBy_Concat
        ' Clearing the columns first stops columns from an earlier report staying in the grid next
        ' to the new binding.
        PR_DG_Main.Columns.Clear()
        If Len(Stock_str) > 0 Then
            ' The final string is SELECT fields, FROM child, the join, the WHERE clauses, then
            ' grouping and ordering. PR_DG_Main is then bound to ALLDG_01_table after the call.
            Stock_str = "SELECT " & Fields_List & "    FROM " & child & " " & Union_Concat & "  " & Stock_str & OrderBy_Concat
            Execute_Querry_With_Error(DataBaseName_Module, Stock_str, 1)
            PR_DG_Main.DataSource = ALLDG_01_table
        End If
        ' Each priority row gets one text column named b_0, b_1 and so on, so view column Q lines
        ' up with main grid column Q and priority row Q.
        Dim newcol As New DataGridViewTextBoxColumn()
        PR_DG_View.Columns.Clear()
        PRSet_Priority_LBName.Items.Clear()
        For I = 0 To PRSetting_Priority_DG.Rows.Count - 2
            PRSet_Priority_LBName.Items.Add(PRSetting_Priority_DG.Rows(I).Cells(Pr_FieldName.Name).Value)
            newcol = New DataGridViewTextBoxColumn()
            newcol.Name = "b_" & I
            newcol.HeaderText = PRSetting_Priority_DG.Rows(I).Cells(Pr_DisplayName.Name).Value
            ' The width is at least 5, and a visible column narrower than 10 becomes 100. A width
            ' setting of 0 therefore gives 5 when hidden and 100 when visible.
            newcol.Width = Math.Max(5, Val(PRSetting_Priority_DG.Rows(I).Cells(Pr_Width.Name).Value))
            newcol.Visible = False
            If Val(PRSetting_Priority_DG.Rows(I).Cells(Pr_Visible.Name).Value) = 1 Then
                newcol.Visible = True
                If newcol.Width < 10 Then newcol.Width = 100
            End If
            PR_DG_View.Columns.Add(newcol)
        Next
        PR_DG_View.Rows.Clear()
        ' The view gets as many rows as PR_DG_Main.RowCount, and the last added row (index
        ' Temp_Qty after the decrement) is the orange totals row. The copy loop stops one row
        ' short of the main grid's count, which leaves that row free.
        Temp_Qty = PR_DG_Main.RowCount
        If Temp_Qty > 0 And PR_DG_View.ColumnCount > 0 Then
            PR_DG_View.Rows.Add(Temp_Qty)
            Temp_Qty = Temp_Qty - 1
            PR_DG_View.Rows(Temp_Qty).DefaultCellStyle.BackColor = Color.Orange
            For I = 0 To PR_DG_Main.Rows.Count - 2
                PR_DG_View.Rows(I).DefaultCellStyle.BackColor = Color.White
                For Q = 0 To PR_DG_View.Columns.Count - 1
                    ' Numeric values are reformatted by setting. "IN_#,##0.00" turns 1234.5 into
                    ' "1,234.50", "IN_#,##0" turns 1234.4 into "1,234", and "Rd-#####.##" applies
                    ' Standard format and strips commas, giving "1234.50".
                    If IsNumeric(PR_DG_Main.Item(Q, I).Value) Then
                        PR_DG_View.Item(Q, I).Value = PR_DG_Main.Item(Q, I).Value
                        If StrComp("IN_#,##0.00", PRSetting_Priority_DG.Rows(Q).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(Q, I).Value = Val(PR_DG_View.Item(Q, I).Value).ToString("#,##0.00")
                        ElseIf StrComp("IN_#,##0", PRSetting_Priority_DG.Rows(Q).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(Q, I).Value = Val(PR_DG_View.Item(Q, I).Value).ToString("#,##0")
                        ElseIf StrComp("Rd-#####.##", PRSetting_Priority_DG.Rows(Q).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(Q, I).Value = Format(Val(PR_DG_View.Item(Q, I).Value), "Standard").ToString().Replace(",", "")
                        End If
                    ElseIf IsDate(PR_DG_Main.Item(Q, I).Value) Then
                        ' Date values pass through a DateTimePicker. Only the exact format
                        ' "dd-MM-yyyy" is applied; any other setting takes the picker's own
                        ' display text.
                        Temp_Text_All_DateTimePicker.Value = PR_DG_Main.Item(Q, I).Value
                        If StrComp("dd-MM-yyyy", PRSetting_Priority_DG.Rows(Q).Cells(Pr_Format.Name).Value) = 0 Then
                            PR_DG_View.Item(Q, I).Value = Temp_Text_All_DateTimePicker.Value.ToString("dd-MM-yyyy")
                        Else
                            PR_DG_View.Item(Q, I).Value = Temp_Text_All_DateTimePicker.Text
                        End If
                    Else
                        PR_DG_View.Item(Q, I).Value = PR_DG_Main.Item(Q, I).Value
                    End If
                    ' The raw main-grid value is added to the totals cell through Val, so text
                    ' adds 0. DBNull values are skipped, and any exception is swallowed so one bad
                    ' cell does not stop the copy.
                    Try
                        If Not IsDBNull(PR_DG_View.Item(Q, I).Value) Then PR_DG_View.Item(Q, Temp_Qty).Value = Val(PR_DG_View.Item(Q, Temp_Qty).Value) + Val(PR_DG_Main.Item(Q, I).Value)
                    Catch ex As Exception
                    End Try
                Next
            Next
            ' "Far" right-aligns and "Center" centres a column; any other value keeps the grid
            ' default.
            For K = 0 To PR_DG_View.Columns.Count - 1
                If StrComp(PRSetting_Priority_DG.Rows(K).Cells(Pr_Align.Name).Value, "Far") = 0 Then
                    PR_DG_View.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf StrComp(PRSetting_Priority_DG.Rows(K).Cells(Pr_Align.Name).Value, "Center") = 0 Then
                    PR_DG_View.Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            Next
            ' Totals are kept only for columns whose Total setting is exactly "Yes"; every other
            ' column's total cell is blanked.
            For I = 0 To PRSetting_Priority_DG.Rows.Count - 2
                If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Total.Name).Value, "Yes") = 0 Then
                    'Do Nothing Skip Statement
                Else
                    PR_DG_View.Rows(Temp_Qty).Cells(I).Value = ""
                End If
            Next
        End If
        ' Each variable holds the index of the column whose Filter setting names it, or -1 if none
        ' does. If several rows carry the same name, the last one found wins.
        Dim Filter_01 As Integer = -1, Filter_02 As Integer = -1, Filter_03 As Integer = -1
        For I = 0 To PRSetting_Priority_DG.RowCount - 1
            If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Filter.Name).Value, "Filter_01") = 0 Then Filter_01 = I
            If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Filter.Name).Value, "Filter_02") = 0 Then Filter_02 = I
            If StrComp(PRSetting_Priority_DG.Rows(I).Cells(Pr_Filter.Name).Value, "Filter_03") = 0 Then Filter_03 = I
        Next
        I = 0
        If Filter_01 > -1 Or Filter_02 > -1 Or Filter_03 > -1 Then
            ' The combos are cleared only when at least one filter column exists, so otherwise
            ' their previous items stay.
            InFilter_1_Cobox.Items.Clear() : InFilter_2_Cobox.Items.Clear() : InFilter_3_Cobox.Items.Clear()
            With PR_DG_View
                ' The loop leaves out the view's last two rows, one of which is the orange totals
                ' row, so totals never become filter choices.
                For Q = 0 To .RowCount - 3
                    If Filter_01 > -1 AndAlso Not IsDBNull(.Rows(Q).Cells(Filter_01).Value) Then
                        ' FindStringExact returns -1 when no item matches, so each distinct value
                        ' is added once, in first-seen row order.
                        I = InFilter_1_Cobox.FindStringExact(.Rows(Q).Cells(Filter_01).Value)
                        If I = -1 Then InFilter_1_Cobox.Items.Add(.Rows(Q).Cells(Filter_01).Value)
                    End If
                    If Filter_02 > -1 AndAlso Not IsDBNull(.Rows(Q).Cells(Filter_02).Value) Then
                        I = InFilter_2_Cobox.FindStringExact(.Rows(Q).Cells(Filter_02).Value)
                        If I = -1 Then InFilter_2_Cobox.Items.Add(.Rows(Q).Cells(Filter_02).Value)
                    End If
                    If Filter_03 > -1 AndAlso Not IsDBNull(.Rows(Q).Cells(Filter_03).Value) Then
                        I = InFilter_3_Cobox.FindStringExact(.Rows(Q).Cells(Filter_03).Value)
                        If I = -1 Then InFilter_3_Cobox.Items.Add(.Rows(Q).Cells(Filter_03).Value)
                    End If
                Next
            End With
        End If
    End Sub
End Class
