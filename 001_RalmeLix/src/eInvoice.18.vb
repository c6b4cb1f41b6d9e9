' Builds the printable text for one cell of an invoice printout, where the cell is one item row of
' De_Item_Main_Generator_DG crossed with one layout row of De_Itm_Pr_DataGridView. The layout
' row's DataCalculate value picks the mode: serial number, fixed text, an IGST-or-local tax
' column, a left-to-right arithmetic chain, or a data lookup that can append up to four more
' columns. The item row supplies the values. Besides returning text, the function updates shared
' form state: the HEADITEM_PRINT count that offsets later serial numbers, the running
' gross-discount totals, and De_Add_Gap_LB, which keeps the largest line count any cell needed.
' Aligned DATA text is then word-wrapped by measuring it in AD_Label_LB against the layout row's
' width.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class eInvoice
    Inherits Form

    ''' <summary>
    ''' With no As clause the function returns Object, so it returns a number from the serial-number
    ''' and IF-IGST branches and a string from the others. irow indexes the invoice item grid and
    ''' SRow the print layout grid, and every branch reads its mode from the DataCalculate cell of
    ''' that layout row.
    ''' </summary>
    Function GetValueforItemRow(irow As Integer, SRow As Integer)
        ' to extract item details which is in the format of PK_GENERATOR_Itm_Col_Code\Col_Name\Formula
        GetValueforItemRow = ""
        Dim PreText As String = ""
        Dim PostText As String = ""
        Dim FieldName As String = ""
        Dim FormulaText As String = ""
        Dim MidText As String = ""

        ' The Field…Index variables hold column names read from the layout row, while FirstDCValue
        ' and SecondDCValue hold the item-row values found under those names.
        Dim FieldDCIndex As String = ""
        Dim FieldADCIndex As String = ""
        Dim FilteredText As String = ""
        Dim FirstDCValue As String = ""
        Dim SecondDCValue As String = ""
        Dim ADCSymbol As String = ""
        Dim CalType As String = ""

        ' HeadItem marks invoice rows whose ItemCode begins with HEAD, and the end of the function
        ' uses it to blank or count their cells. Rows beginning with FFTT pass through the check
        ' below with no effect here.
        Dim HeadItem As Integer = 0
        If StrComp(Mid(De_Item_Main_Generator_DG.Rows(irow).Cells("ItemCode").Value, 1, 4), "HEAD") = 0 Then
            ' HEADER ROW IN INVOICE
            HeadItem = 1
        ElseIf StrComp(Mid(De_Item_Main_Generator_DG.Rows(irow).Cells("ItemCode").Value, 1, 4), "FFTT") = 0 Then
            ' FREE FORMAT TEXT
            ' IN PRINT ALIGN WE PRINT TEXT IN DGV FROM THE ITEMNAME SUBSTITUDE
            ' SO WE NEED NOT GENERATE DATA
        End If

        ' Serial numbers skip header rows because HEADITEM_PRINT counts header cells already
        ' printed. With AutoSlNo 5 and two headers counted, the cell shows 4.
        If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "AutoSerialNo") = 0 Then
            GetValueforItemRow = AutoSlNo + 1 - HEADITEM_PRINT

        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Text") = 0 Then

            ' Text mode ignores the item row and prints the layout row's Display cell as a fixed
            ' label.
            GetValueforItemRow = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Display.Name).Value)

        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IF-IGST-ELSE-SGST") = 0 Then
            '0__IF-IGST-ELSE-SGST 
            If InterStateorLocal_TB.ForeColor = Color.Red Then
                FieldName = "Igst_Amount"
            Else
                FieldName = "Sgst_Amount"
            End If
            ' The IF-IGST modes pick the IGST column when InterStateorLocal_TB is painted red and
            ' the SGST or CGST column otherwise, so that text box's colour acts as the interstate
            ' flag. Val turns a blank or non-numeric cell into 0.
            GetValueforItemRow = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IF-IGST-ELSE-CGST") = 0 Then
            '9__IF-IGST-ELSE-CGST 
            If InterStateorLocal_TB.ForeColor = Color.Red Then
                FieldName = "Igst_Amount"
            Else
                FieldName = "Cgst_Amount"
            End If
            GetValueforItemRow = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IF-IGST-PER-ELSE-SGST") = 0 Then
            '2__IF-IGST-PER-ELSE-SGST
            If InterStateorLocal_TB.ForeColor = Color.Red Then
                FieldName = "Igst_Rate"
            Else
                FieldName = "Sgst_Rate"
            End If
            ' The PER variants read the rate columns instead of the amount columns and use the
            ' same colour test.
            GetValueforItemRow = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IF-IGST-PER-ELSE-CGST") = 0 Then
            '7__IF-IGST-PER-ELSE-CGST
            If InterStateorLocal_TB.ForeColor = Color.Red Then
                FieldName = "Igst_Rate"
            Else
                FieldName = "Cgst_Rate"
            End If
            GetValueforItemRow = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)

        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Formula") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Formula_Rd_0") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Formula_Rd_2") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Formula_Rd_#####.##") = 0 Then
            '1__FORMULA
            FieldName = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_01.Name).Value)
            ' Val turns a blank cell into 0 and the result is stored as text, so FirstDCValue and
            ' SecondDCValue are never empty here. The tests below therefore hinge on whether a
            ' symbol came back for ADC_01.
            FirstDCValue = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
            FieldDCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_02.Name).Value)
            SecondDCValue = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldDCIndex).Value)

            ' PreText and PostText wrap the final figure; no other branch fills them.
            PreText = De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_PreText.Name).Value
            PostText = De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_PostText.Name).Value

            FieldADCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_01.Name).Value)
            ' The operator chosen in ADC_01 goes through Get_if_Symbol and is placed between the
            ' two values in the pipe-separated string handed to GetValueforFormula. An empty
            ' result skips the whole chain and leaves the function returning empty text.
            ADCSymbol = Get_if_Symbol(FieldADCIndex)
            If (Len(Trim(ADCSymbol)) <> 0) And (Len(Trim(FirstDCValue)) <> 0) And (Len(Trim(SecondDCValue)) <> 0) Then
                FilteredText = GetValueforFormula(FirstDCValue & "|" & ADCSymbol & "|" & SecondDCValue)
                FilteredText = GetValueforFormula(FirstDCValue & "|" & ADCSymbol & "|" & SecondDCValue)
                ' The chain runs strictly left to right with no precedence. Each result becomes
                ' the left operand of the next step, and the return value is rewritten after every
                ' step, so a chain that stops early still returns its last completed result. For
                ' example, Quantity 3, Rate 10 and Tax 5 in DC_01 to DC_03 give (3 op 10) op 5.
                GetValueforItemRow = PreText & FilteredText & PostText
                FirstDCValue = FilteredText

                FieldDCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_03.Name).Value)
                ' A blank DC_03 ends the chain after one operation, and blank DC_04 or DC_05 end
                ' it after two or three, so at most four operations run.
                If (Len(Trim(FieldDCIndex)) > 0) Then

                    SecondDCValue = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldDCIndex).Value)
                    ' Only this third operand is rounded to two decimals before use; the others
                    ' pass through as Val produced them. Math.Round rounds halves to even, so
                    ' 0.125 becomes 0.12.
                    SecondDCValue = Math.Round(Val(SecondDCValue), 2)

                    FieldADCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_02.Name).Value)
                    ADCSymbol = Get_if_Symbol(FieldADCIndex)
                    If (Len(Trim(ADCSymbol)) <> 0) And (Len(Trim(FirstDCValue)) <> 0) And (Len(Trim(SecondDCValue)) <> 0) Then
                        FilteredText = GetValueforFormula(FirstDCValue & "|" & ADCSymbol & "|" & SecondDCValue)
                        GetValueforItemRow = PreText & FilteredText & PostText
                        FirstDCValue = FilteredText

                        FieldDCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_04.Name).Value)
                        If (Len(Trim(FieldDCIndex)) > 0) Then
                            SecondDCValue = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldDCIndex).Value)

                            FieldADCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_03.Name).Value)
                            ADCSymbol = Get_if_Symbol(FieldADCIndex)
                            If (Len(Trim(ADCSymbol)) <> 0) And (Len(Trim(FirstDCValue)) <> 0) And (Len(Trim(SecondDCValue)) <> 0) Then
                                FilteredText = GetValueforFormula(FirstDCValue & "|" & ADCSymbol & "|" & SecondDCValue)
                                GetValueforItemRow = PreText & FilteredText & PostText
                                FirstDCValue = FilteredText

                                FieldDCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_05.Name).Value)
                                If (Len(Trim(FieldDCIndex)) > 0) Then
                                    SecondDCValue = Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldDCIndex).Value)

                                    FieldADCIndex = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_04.Name).Value)
                                    ADCSymbol = Get_if_Symbol(FieldADCIndex)
                                    If (Len(Trim(ADCSymbol)) <> 0) And (Len(Trim(FirstDCValue)) <> 0) And (Len(Trim(SecondDCValue)) <> 0) Then
                                        FilteredText = GetValueforFormula(FirstDCValue & "|" & ADCSymbol & "|" & SecondDCValue)
                                        GetValueforItemRow = PreText & FilteredText & PostText
                                        FirstDCValue = FilteredText

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If
        ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd_0") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Aligned DATA") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd_2") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd-###,###") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd-#####.##") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "SMRT_Rd-#####.##") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "mm/yy") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd-###,###.##") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Gross/Discount") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "GrossDiscount/Price") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "SumTax123") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IN_#,##0.00") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "IN_#,##0") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "SumTaxAmount123") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Multi_Items") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Multi_Items_WithColName") = 0 Then
            '4__DATA
            Dim AmendItemCode As Boolean = False

            ' FieldName starts as the column name from DC_01 and is then overwritten with the text
            ' to print. The special modes below either ignore that name or replace it.
            FieldName = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_01.Name).Value)
            ' For mm/yy, values of five characters or fewer print blank. Longer ones are parsed by
            ' assigning them to Temp3_DateTimePicker; dates on or before the cutoff in the code
            ' also print blank, and later ones print month and two-digit year separated by a
            ' slash.
            If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "mm/yy") = 0 Then
                'mm/yy
                If (Len(Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)) > 5) Then
                    Temp3_DateTimePicker.Value = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)

                    ' Formatting to yyyy-MM-dd and converting back drops the time of day before
                    ' the comparison with the cutoff.
                    Select Case CDate(Temp3_DateTimePicker.Value.ToString("yyyy-MM-dd"))
                        Case Is < CDate("2000-01-01")
                            FieldName = ""
                        Case Is = CDate("2000-01-01")
                            FieldName = ""
                        Case Else
                            FieldName = Temp3_DateTimePicker.Value.ToString("MM/yy")
                    End Select

                Else
                    FieldName = ""
                End If
            ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Gross/Discount") = 0 Then
                'SUMPRODUCT(Gross_Amount/(100- Dis_Percent)*100)
                Dim TempDiscount As Double = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Dis_Percent").Value)
                ' Gross/Discount reverses the discount to show the pre-discount gross.
                ' Gross_Amount 90 with Dis_Percent 10 gives 90 / 90 * 100 = 100. Without a
                ' positive discount the gross is printed as it is.
                If TempDiscount > 0 Then
                    FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Gross_Amount").Value) / (100 - TempDiscount) * 100
                    FieldName = Math.Round(Val(FieldName), 2)
                    ' The Standard format gives two decimals with group separators, and removing
                    ' the commas leaves text such as 1234.50. Val can read that back when the
                    ' totals are updated just below, whereas it would stop at the first comma.
                    FieldName = Format(Val(FieldName), "Standard").ToString.Replace(",", "")
                Else
                    FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Gross_Amount").Value)
                    FieldName = Math.Round(Val(FieldName), 2)
                    FieldName = Format(Val(FieldName), "Standard").ToString.Replace(",", "")
                End If

                ' Each call adds to De_TotalGrossDiscount and De_TotalGrossDiscount_DAmt, so these
                ' totals accumulate over every cell generated in this mode. The second total
                ' receives gross minus the grossed-up value, which is -10 in the example above and
                ' negative whenever a discount applies.
                De_TotalGrossDiscount.Text = Val(De_TotalGrossDiscount.Text) + Val(FieldName)
                '(SUMPRODUCT((Gross-Gross/(100- Dis_Percent)*100)
                De_TotalGrossDiscount_DAmt.Text = Val(De_TotalGrossDiscount_DAmt.Text) + (Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Gross_Amount").Value) - Val(FieldName))
            ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "GrossDiscount/Price") = 0 Then
                ' SUMPRODUCT(Gross_Amount/(100- Dis_Percent)/Quantity)
                Dim TempDisc As Double = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Dis_Percent").Value)
                ' Example: gross 90, discount 10 and quantity 4 give 100 / 4 = 25.00. A zero
                ' quantity makes the division yield infinity or NaN, which the check after the If
                ' replaces with blank.
                Dim TempQuntity As Double = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Quantity").Value)
                If TempDisc > 0 Then
                    FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Gross_Amount").Value) / (100 - TempDisc) * 100
                    FieldName = Math.Round(Val(FieldName) / TempQuntity, 2)
                    FieldName = Format(Val(FieldName), "Standard").ToString.Replace(",", "")
                Else
                    FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Gross_Amount").Value)
                    FieldName = Math.Round(Val(FieldName) / TempQuntity, 2)
                    FieldName = Format(Val(FieldName), "Standard").ToString.Replace(",", "")
                End If
                If TempQuntity = 0 Then FieldName = ""
            ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "SumTax123") = 0 Then

                'Tax1_Per + Tax2_Per+Tax3_Per
                FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax1_Per").Value) + Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax2_Per").Value) + Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax3_Per").Value)


                ' Sums the three tax percentages and rounds to a whole number. Halves go to the
                ' even neighbour, so 12.5 prints 12 and 13.5 prints 14.
                FieldName = Trim(Math.Round(Val(FieldName), 0))

            ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "SumTaxAmount123") = 0 Then
                '16__SUMTaxAmount
                FieldName = Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax1").Value) + Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax2").Value) + Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Tax3").Value)
                ' Sums the three tax amounts and prints them with two decimals and no group
                ' separators.
                FieldName = Format(Val(FieldName), "Standard").ToString.Replace(",", "")

            ElseIf StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Multi_Items") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Multi_Items_WithColName") = 0 Then
                ' Both Multi modes read a comma-separated list of item-grid column names from the
                ' Display cell, not from DC_01.
                FieldName = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Display.Name).Value)
                Dim CalDec As Integer = 0
                Dim PrintColName As String = ""
                If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Multi_Items_WithColName") = 0 Then
                    ' CalDec 1 makes each value print after its column header, followed by the
                    ' text in the layout row's Priority cell.
                    CalDec = 1
                End If

                Dim cString() As String = FieldName.Split(","c)
                FieldName = ""
                Try
                    For Each Field As String In cString

                        ' Blank values are skipped, so no empty lines appear. For example, the
                        ' list Batch,Expiry with Batch B7 and Expiry blank gives just B7, or
                        ' Batch:B7 with column names when Priority holds a colon.
                        If Len(Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(Field)).Value)) > 0 Then
                            If CalDec = 1 Then
                                PrintColName = Trim(De_Item_Main_Generator_DG.Columns(Trim(Field)).HeaderText) + Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Priority.Name).Value)
                            End If
                            If (Len(Trim(FieldName)) = 0) Then

                                ' The first value starts the text; each later value is put on a
                                ' new line.
                                FieldName = PrintColName & De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(Field)).Value
                            Else
                                FieldName = FieldName + vbCrLf + PrintColName & De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(Field)).Value

                            End If
                        End If

                    Next

                Catch ex As Exception
                    ' A name that matches no column throws; the message box shows the error and
                    ' the values gathered before that name are kept.
                    MsgBox(ex.Message)
                End Try
            Else

                ' When the retail language option is on and this is the layout row numbered in
                ' Lang_Row_No_TextBox, blank names fall back to the other language. For the column
                ' picked in Lang_ComboBox1, a blank ItemNameLocalLanguage falls back to ItemName
                ' and any other blank column falls back to ItemNameLocalLanguage. For any other
                ' column, a blank value falls back to ItemNameLocalLanguage.
                If Retail_Lang_Option_CheckBox.Checked = True And SRow = Val(Lang_Row_No_TextBox.Text) Then
                    If StrComp(FieldName, Lang_ComboBox1.Text) = 0 Then
                        If Len(Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)) = 0 Then
                            If StrComp(FieldName, "ItemNameLocalLanguage") = 0 Then
                                FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells("ItemName").Value)
                            Else
                                FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells("ItemNameLocalLanguage").Value)
                            End If
                        Else
                            FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
                        End If
                    Else
                        If Len(Trim(Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value))) = 0 Then
                            FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells("ItemNameLocalLanguage").Value)
                        Else
                            FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
                        End If
                    End If
                Else
                    ' MRP prints blank for zero only when MRPValue0_Blank_CB is checked, while
                    ' Dis_Percent always prints blank for zero. Val also counts non-numeric text
                    ' as zero.
                    If StrComp(FieldName, "MRP") = 0 And MRPValue0_Blank_CB.Checked Then
                        If Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value) = 0 Then
                            FieldName = ""
                        Else
                            FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
                        End If
                    ElseIf StrComp(FieldName, "Dis_Percent") = 0 Then
                        ' if the discount is 0 then we need to print blank instead of 0
                        If Val(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value) = 0 Then
                            FieldName = ""
                        Else
                            FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
                        End If
                    Else
                        FieldName = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(FieldName).Value)
                    End If
                End If

            End If
            ' FilteredText now holds the first value. DC_02 to DC_05 may append up to four more
            ' item-grid values, each joined by the symbol in the ADC column before it and prefixed
            ' by the matching Mid text.
            FilteredText = FieldName
            SecondDCValue = ""
            ADCSymbol = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_01.Name).Value)
            MidText = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Mid_01.Name).Value)
            If (Len(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_02.Name).Value)) > 0) Then

                SecondDCValue = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_02.Name).Value)
                SecondDCValue = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(SecondDCValue)).Value)
                ' Only this second value is rounded to a whole number for DATA_Rd_0 and
                ' DATA_Rd-###,###; the first and later values are left as stored.
                If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd_0") = 0 Or StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "DATA_Rd-###,###") = 0 Then
                    SecondDCValue = Math.Round(Val(SecondDCValue), 0)
                End If

                ' A blank appended value is skipped entirely, including its separator and Mid
                ' text.
                If (Len(Trim(SecondDCValue)) > 0) Then

                    If StrComp(ADCSymbol, "Next-Line") = 0 Then
                        ' Next-Line adds a line break only when the first value is non-blank. For
                        ' example, Pen with Mid_01 "Col: " and Blue gives Pen, a line break, then
                        ' Col: Blue.
                        If Len(Trim(FieldName)) = 0 Then
                            FilteredText = FilteredText + MidText + SecondDCValue

                        Else
                            'IMEI	
                            If UCase(MidText).IndexOf("IMEI") <> -1 Then
                                Dim SingleLine() As String = Split(SecondDCValue, vbNewLine)
                                Dim IMEILine As String = ""
                                For Each Lines As String In SingleLine
                                    If Len(Trim(Lines)) > 0 Then
                                        If Len(IMEILine) = 0 Then
                                            IMEILine = MidText & Lines
                                        Else
                                            IMEILine = IMEILine & vbNewLine & MidText & Lines
                                        End If

                                    End If
                                Next
                                FilteredText = FilteredText & vbNewLine & IMEILine
                            Else
                                FilteredText = FilteredText + vbNewLine + MidText + SecondDCValue
                            End If

                        End If

                    ElseIf StrComp(ADCSymbol, "Space") = 0 Then
                        ' Space inserts one space before the Mid text and Join adds nothing. The
                        ' () and [] symbols wrap only the value, so the Mid text stays outside:
                        ' Pen, Mid "-" and Blue with () give Pen-(Blue).
                        FilteredText = FilteredText + " " + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "Join") = 0 Then
                        FilteredText = FilteredText + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "()") = 0 Then
                        FilteredText = FilteredText + MidText + "(" + SecondDCValue + ")"
                    ElseIf StrComp(ADCSymbol, "[]") = 0 Then
                        FilteredText = FilteredText + MidText + "[" + SecondDCValue + "]"
                    End If


                End If

            End If


            ' The third value follows the same joining rules using ADC_02 and Mid_02, reusing
            ' SecondDCValue as its working variable. Its Next-Line test still checks only the
            ' first value, so after a blank first value no later part gets a line break either.
            Dim ThirdDCValue As String = ""
            ADCSymbol = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_02.Name).Value)
            MidText = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Mid_02.Name).Value)
            If (Len(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_03.Name).Value)) > 0) Then
                ThirdDCValue = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_03.Name).Value)
                ' IMEI line splitting applies only to the second value, not to this one.
                SecondDCValue = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(ThirdDCValue)).Value)
                If (Len(Trim(SecondDCValue)) > 0) Then
                    If StrComp(ADCSymbol, "Next-Line") = 0 Then
                        If Len(Trim(FieldName)) = 0 Then
                            FilteredText = FilteredText + MidText + SecondDCValue

                        Else
                            FilteredText = FilteredText + vbNewLine + MidText + SecondDCValue
                        End If

                    ElseIf StrComp(ADCSymbol, "Space") = 0 Then
                        FilteredText = FilteredText + " " + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "Join") = 0 Then
                        FilteredText = FilteredText + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "()") = 0 Then
                        FilteredText = FilteredText + MidText + "(" + SecondDCValue + ")"
                    ElseIf StrComp(ADCSymbol, "[]") = 0 Then
                        FilteredText = FilteredText + MidText + "[" + SecondDCValue + "]"
                    End If
                End If
            End If


            ' For the fourth and fifth values only Next-Line, Space and Join are recognised. A ()
            ' or [] in ADC_03 or ADC_04 appends nothing for that value.
            Dim FourtDCValue As String = ""
            ADCSymbol = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_03.Name).Value)
            MidText = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Mid_03.Name).Value)
            If (Len(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_04.Name).Value)) > 0) Then
                FourtDCValue = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_04.Name).Value)
                SecondDCValue = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(FourtDCValue)).Value)
                If (Len(Trim(SecondDCValue)) > 0) Then
                    If StrComp(ADCSymbol, "Next-Line") = 0 Then
                        If Len(Trim(FieldName)) = 0 Then
                            FilteredText = FilteredText + MidText + SecondDCValue

                        Else
                            FilteredText = FilteredText + vbNewLine + MidText + SecondDCValue
                        End If

                    ElseIf StrComp(ADCSymbol, "Space") = 0 Then
                        FilteredText = FilteredText + " " + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "Join") = 0 Then
                        FilteredText = FilteredText + MidText + SecondDCValue
                    End If

                End If

            End If
            Dim FifthDCValue As String = ""
            ADCSymbol = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_ADC_04.Name).Value)
            MidText = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Mid_04.Name).Value)
            If (Len(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_05.Name).Value)) > 0) Then

                FifthDCValue = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_05.Name).Value)
                SecondDCValue = Trim(De_Item_Main_Generator_DG.Rows(irow).Cells(Trim(FifthDCValue)).Value)
                If (Len(Trim(SecondDCValue)) > 0) Then
                    If StrComp(ADCSymbol, "Next-Line") = 0 Then
                        If Len(Trim(FieldName)) = 0 Then
                            FilteredText = FilteredText + MidText + SecondDCValue

                        Else
                            FilteredText = FilteredText + vbNewLine + MidText + SecondDCValue
                        End If

                    ElseIf StrComp(ADCSymbol, "Space") = 0 Then
                        FilteredText = FilteredText + " " + MidText + SecondDCValue
                    ElseIf StrComp(ADCSymbol, "Join") = 0 Then
                        FilteredText = FilteredText + MidText + SecondDCValue
                    End If

                End If

            End If
            ' PreText and PostText are filled only in the Formula branch, so here both are empty
            ' and the text is returned as built.
            GetValueforItemRow = PreText & FilteredText & PostText
            ' De_Add_Gap_LB keeps the largest line count of any cell passed through here, and this
            ' code only ever raises it. A three-line result has UBound 2, so a gap of 1 or 2
            ' becomes 3 and a gap of 3 or more stays.
            Dim DataList() As String = Split(GetValueforItemRow, vbCrLf)
            If UBound(DataList) >= Val(De_Add_Gap_LB.Text) Then
                De_Add_Gap_LB.Text = UBound(DataList) + 1
            End If

        Else
            ' Any other DataCalculate value produces empty text.
            FilteredText = ""
            GetValueforItemRow = FilteredText
        End If
        ' Aligned DATA text has already been built by the DATA branch above; here it is re-wrapped
        ' to fit the column width.
        If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DataCalculate.Name).Value), "Aligned DATA") = 0 Then
            ' Arial 25 is the fallback when the FontStyle cell names none of the five styles
            ' handled below. The size cell is converted to Integer, so a fractional size is
            ' rounded.
            Dim tempFont As New Font("Arial", 25)
            Dim tempFontSize As Integer = De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontSize.Name).Value
            Dim tempFontStyle As String = De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value
            Dim tempFontName As String = De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontName.Name).Value
            If StrComp(CType(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value, String), "Regular") = 0 Then
                tempFont = New Font(tempFontName, tempFontSize, FontStyle.Regular)
            ElseIf StrComp(CType(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value, String), "Bold") = 0 Then
                tempFont = New Font(tempFontName, tempFontSize, FontStyle.Bold)
            ElseIf StrComp(CType(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value, String), "Italic") = 0 Then
                tempFont = New Font(tempFontName, tempFontSize, FontStyle.Italic)
            ElseIf StrComp(CType(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value, String), "Strikeout") = 0 Then
                tempFont = New Font(tempFontName, tempFontSize, FontStyle.Strikeout)
            ElseIf StrComp(CType(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_FontStyle.Name).Value, String), "Underline") = 0 Then
                tempFont = New Font(tempFontName, tempFontSize, FontStyle.Underline)
            End If
            ' AD_Label_LB serves as a measuring tool: words are put into it one at a time and its
            ' Width is read back, so wrapping follows the font the cell prints with.
            AD_Label_LB.Font = tempFont
            Dim MyRawString As String = ""
            ' Splitting on spaces only leaves existing line breaks inside words. The width limit
            ' is the layout row's W cell less 20.
            Dim SplitData() As String = GetValueforItemRow.Split(" "c)
            ADMaxSize_TB.Text = Val(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_W.Name).Value) - 20
            AD_Label_LB.Text = ""
            Dim TextToPutBeforeLine As String = ""
            Dim TextInLine As String = ""
            Dim TextLine As String = ""
            For Each Unit As String In SplitData
                If Len(AD_Label_LB.Text) = 0 Then
                    AD_Label_LB.Text = Unit
                Else
                    AD_Label_LB.Text = AD_Label_LB.Text + " " + Unit

                End If

                ' While the label stays narrower than the limit, the growing text is remembered as
                ' the current line. Once it reaches the limit, the remembered line is flushed and
                ' the overflowing word starts a new one. With limit 100, Red Cotton at 90 fits but
                ' Red Cotton Shirt at 130 does not, so Shirt begins line two. A single word wider
                ' than the limit still forms a line by itself.
                If Val(ADMaxSize_TB.Text) > AD_Label_LB.Width Then
                    TextToPutBeforeLine = AD_Label_LB.Text
                Else
                    If Len(TextInLine) = 0 Then
                        TextInLine = TextToPutBeforeLine
                    Else
                        TextInLine = TextInLine + vbCrLf + TextToPutBeforeLine
                    End If
                    AD_Label_LB.Text = Unit
                    TextToPutBeforeLine = Unit
                End If


            Next
            ' Whatever remains in the label after the loop forms the last line and is flushed the
            ' same way.
            If Len(Trim(AD_Label_LB.Text)) > 0 Then
                TextToPutBeforeLine = AD_Label_LB.Text
            End If

            If Len(TextInLine) = 0 Then
                TextInLine = TextToPutBeforeLine
            Else
                TextInLine = TextInLine + vbCrLf + TextToPutBeforeLine
            End If
            GetValueforItemRow = TextInLine
            SplitData = Split(GetValueforItemRow, vbCrLf)
            ' For Aligned DATA the gap is kept at least 1 and raised to this cell's wrapped line
            ' count when that is larger, keeping the running maximum.
            If Val(De_Add_Gap_LB.Text) < 1 Then De_Add_Gap_LB.Text = 1
            If UBound(SplitData) >= Val(De_Add_Gap_LB.Text) Then
                De_Add_Gap_LB.Text = UBound(SplitData) + 1
            End If

        End If
        ' For header rows, only layout rows whose DC_01, DC_02 or DC_03 names ItemName keep their
        ' text; every other cell of a header row prints blank, including the serial number.
        If HeadItem = 1 Then
            If StrComp(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_01.Name).Value, "ItemName") = 0 Or StrComp(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_02.Name).Value, "ItemName") = 0 Or StrComp(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_03.Name).Value, "ItemName") = 0 Then

                If StrComp(Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_Display.Name).Value), "FFTT") = 0 Then

                Else
                    ' HEADITEM_PRINT rises once per qualifying layout row rather than once per
                    ' header row, and not at all when Display holds FFTT. This count is subtracted
                    ' from later serial numbers.
                    HEADITEM_PRINT += 1
                End If

            Else
                GetValueforItemRow = ""
            End If
        End If
    End Function


End Class
