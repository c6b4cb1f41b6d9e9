' Builds the displayed salary report in RP_ReportMainDataGridView from the raw rows in
' RP_2_ReportMainDataGridView, and adds an orange total row at the bottom. Column settings come
' from two lookup pairs. A position in MMData_ListBox is used as a row index into
' RP_Pre_DBNameDataGridView, and a position in Formula_ListBox as a row index into
' RP_PreFormula_DataGridView2; each of those rows gives a format name and an alignment. A first
' pass writes a 1 into the total row for each column that should be summed, a second pass copies
' and formats every column and sums the marked ones, and a last pass sets alignment for database
' columns. Both report grids must share the same column order, and the rows of
' RP_Pre_DBandFormulaDataGridView3 must follow that order too.
Partial Public Class Report
    Inherits Form

    ''' <summary>
    ''' Reads the source and pre-configuration grids and writes only RP_ReportMainDataGridView,
    ''' Formula_ListBox and locals, so those grids must be filled before the call. Every row loop
    ''' stops at Count - 2, which leaves out the last row of each source grid.
    ''' </summary>
    Private Sub CopyToSalaryReport()

        ' Running sum for the column being processed. It is reset to 0 for each marked column, so
        ' a marked column with an unmatched format writes 0 into the total row.
        Dim Total As Double
        Dim DataType As Integer
        Dim ToDate As Date
        Dim LenOfChar As Integer
        ' Holds the tax-number text with spaces removed; it is used only for the 15-character
        ' length check.
        Dim RepCheck As String
        Dim PosString As Integer
        '***********Add Total Row**********
        RP_ReportMainDataGridView.Rows.Clear()
        ' CurRow is the source row count with its last row included. For example, 6 source rows
        ' give data rows 0 to 4 and the total row at index 5, the same index as the source row
        ' that the Count - 2 loops skip. With CurRow of 0 there is no row at CurRow - 1 to style
        ' or mark.
        Dim CurRow As Integer = RP_2_ReportMainDataGridView.Rows.Count
        RP_ReportMainDataGridView.Rows.Add(CurRow)
        RP_ReportMainDataGridView.Rows(CurRow - 1).DefaultCellStyle.BackColor = Color.Orange
        ' Rebuilt on each call so that a list position equals the row index in
        ' RP_PreFormula_DataGridView2. Later FindStringExact results are used directly as row
        ' indexes into that grid.
        Formula_ListBox.Items.Clear()
        For RCount As Integer = 0 To RP_PreFormula_DataGridView2.Rows.Count - 2
            Formula_ListBox.Items.Add(RP_PreFormula_DataGridView2.Rows(RCount).Cells(RP_2_Formula.Name).Value)
        Next
        ' Row RCount of RP_Pre_DBandFormulaDataGridView3 describes main-grid column RCount.
        ' Formula columns are always marked with 1, and other columns only when their Total cell
        ' compares equal to "Yes".
        For RCount As Integer = 0 To RP_Pre_DBandFormulaDataGridView3.Rows.Count - 2
            If Formula_ListBox.FindStringExact(RP_Pre_DBandFormulaDataGridView3.Rows(RCount).Cells(RP_3_DBorFormula.Name).Value) = -1 Then
                If StrComp(RP_Pre_DBandFormulaDataGridView3.Rows(RCount).Cells(RP_3_Total.Name).Value, "Yes") = 0 Then RP_ReportMainDataGridView.Item(RCount, CurRow - 1).Value = 1
            Else
                RP_ReportMainDataGridView.Item(RCount, CurRow - 1).Value = 1
            End If
        Next
        ' These resets only seed the locals; each one is set again before use inside the column
        ' loop.
        Total = 0
        DataType = 0
        ToDate = Now()
        LenOfChar = 0
        RepCheck = ""
        PosString = 0
        '**********************
        For RCol As Integer = 0 To RP_2_ReportMainDataGridView.Columns.Count - 1
            If Val(RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value) = 1 Then
                Total = 0
                ' Database columns take priority: a column is looked up in Formula_ListBox only
                ' when MMData_ListBox has no exact match. A marked column found in neither list
                ' keeps empty data cells and the 1 marker in the total row.
                PosString = MMData_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                If PosString <> -1 Then
                    ' The format name selects how each cell is rewritten, while the sum always
                    ' uses Val of the raw source value. Example: 1234.5 and 100 give cells
                    ' "1,234.50" and "100.00" and the total "1,334.50".
                    If StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "IN_#,##0.00") = 0 Then
                        For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                            ' DBNull cells are skipped; they stay empty and add
                            ' nothing to the total.
                            If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0.00")
                                ' Val reads the leading number of the value, so text that does not
                                ' start with a number adds 0.
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            End If
                        Next
                        ' The numeric total is replaced at once by its formatted string, so the
                        ' total row ends up as text.
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Val(Total).ToString("#,##0.00")
                    ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "#,##0") = 0 Then
                        For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                            If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0")
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            End If
                        Next
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Val(Total).ToString("#,##0")
                    ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "Rd-#####.##") = 0 Then
                        For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                            If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                ' Standard gives two decimals with group separators, and removing
                                ' the commas leaves a plain number, e.g. 1234.5 becomes "1234.50".
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value), "Standard").ToString.Replace(",", "")
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            End If
                        Next
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Format(Total, "Standard").ToString.Replace(",", "")
                    ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "Round_0") = 0 Then
                        For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                            If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value)
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            End If
                        Next
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Format(Total, "Standard").ToString.Replace(",", "")
                    Else
                        For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                            ' Unknown format: raw values are copied, DBNull included, and the
                            ' total row receives the Total that is still 0.
                            RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                        Next
                        RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                    End If
                Else
                    ' Formula columns set their alignment here from RP_PreFormula_DataGridView2.
                    ' The final loop only touches columns found in MMData_ListBox, so this
                    ' alignment stays. Unlike the database branch, these loops have no DBNull
                    ' check.
                    PosString = Formula_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                    If PosString <> -1 Then
                        If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Far") = 0 Then
                            RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Center") = 0 Then
                            RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        End If
                        If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "IN_#,##0.00") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0.00")
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            Next
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Val(Total).ToString("#,##0.00")
                        ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "#,##0") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0")
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            Next
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Val(Total).ToString("#,##0")
                        ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "Rd-#####.##") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value), "Standard").ToString.Replace(",", "")
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            Next
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Format(Total, "Standard").ToString.Replace(",", "")
                        ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "Round_0") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value)
                                Total = Total + (Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value))
                            Next
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Format(Total, "Standard").ToString.Replace(",", "")
                        Else
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                            Next
                            RP_ReportMainDataGridView.Item(RCol, CurRow - 1).Value = Total
                        End If
                    End If
                End If
            Else
                DataType = 0
                ' Untotalled columns: a name containing DATE in any letter case makes the column a
                ' date column.
                If UCase(RP_2_ReportMainDataGridView.Columns(RCol).Name).Contains("DATE") Then DataType = 1

                LenOfChar = 0
                ' Only the exact names CV_gstin and Tax2_No get the length check. That check is
                ' tested before the date branch, so such a column is never formatted as a date.
                If StrComp(RP_2_ReportMainDataGridView.Columns(RCol).Name, "CV_gstin") = 0 Or StrComp(RP_2_ReportMainDataGridView.Columns(RCol).Name, "Tax2_No") = 0 Then
                    LenOfChar = 1
                End If
                If LenOfChar = 1 Then
                    For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                        RepCheck = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value.ToString
                        RepCheck = RepCheck.Replace(" ", "")
                        ' The value is copied either way; only the marking differs. Example: a
                        ' value with 14 characters after removing spaces gets a red cell and Tag
                        ' "Length of Character 14".
                        If Len(RepCheck) = 15 Then
                            RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                        Else
                            RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                            RP_ReportMainDataGridView.Item(RCol, RCount).Style.BackColor = Color.Red
                            RP_ReportMainDataGridView.Item(RCol, RCount).Tag = "Length of Character " & Len(RepCheck)
                        End If
                    Next
                    '--- DataType = 1 -------
                ElseIf DataType = 1 Then
                    PosString = MMData_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                    If PosString <> -1 Then
                        ' A result of 0 means the configured database format is exactly
                        ' dd-MM-yyyy.
                        If StrComp("dd-MM-yyyy", RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value) = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                If DataType = 1 Then
                                    Try
                                        ' The cell value is converted to Date late-bound. A value
                                        ' that cannot be converted throws, and the catch copies it
                                        ' unchanged, so bad dates show their raw value instead of
                                        ' stopping the report.
                                        ToDate = (RP_2_ReportMainDataGridView.Item(RCol, RCount).Value)
                                        RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(ToDate, "dd-MM-yyyy")
                                    Catch EX As Exception
                                        RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                    End Try
                                Else
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                End If
                            Next
                        Else
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                If DataType = 1 Then
                                    Try
                                        ToDate = (RP_2_ReportMainDataGridView.Item(RCol, RCount).Value)
                                        ' Any other configured format falls back to "short date",
                                        ' with the same raw copy when conversion fails.
                                        RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(ToDate, "short date")
                                    Catch EX As Exception
                                        RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                    End Try
                                Else
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                End If
                            Next
                        End If
                    Else
                        ' A date-named formula column gets its alignment and number formatting but
                        ' no total. There is no Round_0 case here, so Round_0 falls through to the
                        ' raw copy.
                        PosString = Formula_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                        If PosString <> -1 Then
                            If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Far") = 0 Then
                                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Center") = 0 Then
                                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            End If
                            If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "IN_#,##0.00") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0.00")
                                Next
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "#,##0") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0")
                                Next
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "Rd-#####.##") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value), "Standard").ToString.Replace(",", "")
                                Next
                            Else
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                Next
                            End If
                        End If
                    End If
                Else
                    ' Plain database columns use the same formats as the totalled branch but
                    ' without summing. DBNull cells stay empty except in the raw-copy case, and
                    ' Round_0 has no case here, so it is copied raw.
                    PosString = MMData_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                    If PosString <> -1 Then
                        If StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "IN_#,##0.00") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0.00")
                                End If
                            Next
                        ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "#,##0") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0")
                                End If
                            Next
                        ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Format.Name).Value, "Rd-#####.##") = 0 Then
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                If Not IsDBNull(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value) Then
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value), "Standard").ToString.Replace(",", "")
                                End If
                            Next
                        Else
                            For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                            Next
                        End If
                    Else
                        ' Formula columns outside the date check follow the same alignment and
                        ' format rules as the date branch above.
                        PosString = Formula_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
                        If PosString <> -1 Then
                            If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Far") = 0 Then
                                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Align.Name).Value, "Center") = 0 Then
                                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            End If
                            If StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "IN_#,##0.00") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0.00")
                                Next
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "#,##0") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value).ToString("#,##0")
                                Next
                            ElseIf StrComp(RP_PreFormula_DataGridView2.Rows(PosString).Cells(RP_2_Format.Name).Value, "Rd-#####.##") = 0 Then
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = Format(Val(RP_2_ReportMainDataGridView.Item(RCol, RCount).Value), "Standard").ToString.Replace(",", "")
                                Next
                            Else
                                For RCount As Integer = 0 To RP_2_ReportMainDataGridView.Rows.Count - 2
                                    RP_ReportMainDataGridView.Item(RCol, RCount).Value = RP_2_ReportMainDataGridView.Item(RCol, RCount).Value
                                Next
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' Runs after all values are placed. Each column found in MMData_ListBox is reset to
        ' MiddleLeft and then set from its Align cell in RP_Pre_DBNameDataGridView, so database
        ' columns are left-aligned unless that cell says Far or Center.
        For RCol As Integer = 0 To RP_ReportMainDataGridView.ColumnCount - 1
            PosString = MMData_ListBox.FindStringExact(RP_ReportMainDataGridView.Columns(RCol).Name)
            If PosString = -1 Then Continue For
            RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            If StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Align.Name).Value, "Far") = 0 Then
                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ElseIf StrComp(RP_Pre_DBNameDataGridView.Rows(PosString).Cells(RP_1_Align.Name).Value, "Center") = 0 Then
                RP_ReportMainDataGridView.Columns(RCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
        Next

    End Sub
End Class
