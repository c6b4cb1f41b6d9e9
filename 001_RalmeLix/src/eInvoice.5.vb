' Fills one invoice grid row, the row at index GRow, with a price, a default quantity and a unit,
' then applies per-item settings and tax percentages before recalculating. The price comes from
' the rate column chosen in the price-default combo box. It is either copied as is, or held as a
' tax-inclusive amount and divided back out once the tax rates are known. For item codes longer
' than four characters, rules in DTU_ALL_DataGridView that match the item code set the unit, HSN,
' discount and tax names, and under variable GST the HSN table in ALLView supplies the five tax
' percentages, split by intra- or inter-state code. De_Calculate runs last, and in the long-code
' branch the tax combo boxes are then reset to the Def_Tax defaults.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports QRCoder
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Cryptography
Imports System.IO.Compression

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only on row GRow, which must already index a valid row of De_Item_Main_Generator_DG.
    ''' It leaves its results in that row's cells and in the form's tax combo and percent text
    ''' boxes.
    ''' </summary>
    Private Sub De_FillPriceandOtherSettingoLD()
        Dim CurrentRateColName As String = Trim(De_PriceDefault_ComboBox.Text)
        Dim IncludedTAXPrice As Double = 0
        Dim PriceRead As Boolean = False
        ' A rate column named "Nothing" or a blank selection means no price column is used. Price
        ' and quantity are then left as they are, though the unit default below still applies.
        If StrComp("Nothing", CurrentRateColName) = 0 Or Len(Trim(CurrentRateColName)) = 0 Then
            ' Skiping Price Kling
        Else
            Try
                ' When prices exclude tax, the rate cell is copied into Price and PriceRead stays
                ' False, so the back-calculation further down never runs. When prices include tax,
                ' the rate is only stored here because the divisor depends on tax percentages
                ' worked out later. A missing rate column throws and is reported by name.
                If De_PriceIncludedTax_CB.Checked = False Then
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = De_Item_Main_Generator_DG.Rows(GRow).Cells(CurrentRateColName).Value
                Else
                    IncludedTAXPrice = Val(De_Item_Main_Generator_DG.Rows(GRow).Cells(CurrentRateColName).Value)
                    PriceRead = True
                End If
            Catch ex As Exception
                MsgBox("Price Fix Error - Open Coloumn -" & CurrentRateColName)
            End Try
            Try
                ' Val of an empty or non-numeric cell is 0, so a blank quantity also becomes 1.
                If Val(De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value) = 0 Then
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value = 1
                End If
            Catch ex As Exception
                MsgBox("Price Fix Error - Open Coloumn - Quantity")
            End Try
        End If
        Try
            ' Convert.ToString turns a Nothing cell into an empty string, so an unset unit falls
            ' back to the form's unit combo box text. A matching UNITS-SETTING rule below may
            ' still overwrite it.
            If Len(Trim(Convert.ToString(De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value))) = 0 Then
                De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value = UnitComboBox.Text
            End If
        Catch ex As Exception
            MsgBox("Price Fix Error - Open Coloumn - Quantity")
        End Try
        ' Dis, Unit, HSN and Tax1 to Tax5 act as 0/1 switches that say whether the matching kind
        ' of setting may be applied to this row.
        Dim Dis As Double = 0.0
        Dim Unit As Double = 0.0
        Dim HSN As Double = 0.0
        Dim Tax1 As Double = 0.0
        Dim Tax2 As Double = 0.0
        Dim Tax3 As Double = 0.0
        Dim Tax4 As Double = 0.0
        Dim Tax5 As Double = 0.0
        Dim CurrentSelectET As String = ""
        Dim CurrentItemCode As String = ""
        Try
            ' Assigning a column's width to itself changes nothing but throws when no column has
            ' that name. Together with the empty catch it probes for the column, leaving
            ' CurrentItemCode empty if the ItemCode column is absent.
            De_Item_Main_Generator_DG.Columns("ItemCode").Width = De_Item_Main_Generator_DG.Columns("ItemCode").Width
            CurrentItemCode = Trim(De_Item_Main_Generator_DG.Rows(GRow).Cells("ItemCode").Value)
        Catch ex As Exception
        End Try

        ' Codes of five or more characters get the settings lookup and the HSN tax fill. Shorter
        ' codes, including a blank one, only get the tax-inclusive back-calculation in the Else
        ' branch.
        If Len(Trim(CurrentItemCode)) > 4 Then


            ' Each block below uses the same width probe. The flag becomes 1 only if the column
            ' exists and, for discount, unit and taxes, the matching auto checkbox is ticked. HSN
            ' needs only the column to exist.
            Try
                De_Item_Main_Generator_DG.Columns("Dis_Percent").Width = De_Item_Main_Generator_DG.Columns("Dis_Percent").Width
                If De_Auto_Discount_CheckBox.Checked Then
                    Dis = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Unit").Width = De_Item_Main_Generator_DG.Columns("Unit").Width
                If De_Auto_Unit_CheckBox.Checked Then
                    Unit = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("HSN").Width = De_Item_Main_Generator_DG.Columns("HSN").Width
                HSN = 1
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax1").Width = De_Item_Main_Generator_DG.Columns("Tax1").Width
                If De_Auto_Tax_CheckBox.Checked Then
                    Tax1 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax2").Width = De_Item_Main_Generator_DG.Columns("Tax2").Width
                If De_Auto_Tax_CheckBox.Checked Then
                    Tax2 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax3").Width = De_Item_Main_Generator_DG.Columns("Tax3").Width
                If De_Auto_Tax_CheckBox.Checked Then
                    Tax3 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax4").Width = De_Item_Main_Generator_DG.Columns("Tax4").Width
                If De_Auto_Tax_CheckBox.Checked Then
                    Tax4 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax5").Width = De_Item_Main_Generator_DG.Columns("Tax5").Width
                If De_Auto_Tax_CheckBox.Checked Then
                    Tax5 = 1
                End If
            Catch ex As Exception
            End Try
            Dim GreydataGridView As DataGridView
            GreydataGridView = DTU_ALL_DataGridView
            Dim CurrentLine As String = ""
            Dim ExitWhileLoop As Integer = 0
            Dim ExitWhileLoopS As Integer = 0
            Dim ExitWhileLoopE As Integer = 0
            ' Rows.Count - 2 stops before the last row, the grid's new-row placeholder when adding
            ' rows is allowed. The loop does not exit on a match, so when several rules match, the
            ' last one in grid order wins for each target.
            For I = 0 To GreydataGridView.Rows.Count - 2
                ExitWhileLoop = 0
                ' FD1 selects how the rule's Checked cell is compared with the item code; 0
                ' compares it with the whole code.
                If Val(GreydataGridView.Rows(I).Cells("FD1").Value) = 0 Then
                    If StrComp(Trim(GreydataGridView.Rows(I).Cells("Checked").Value), CurrentItemCode) = 0 Then
                        ExitWhileLoop = 1
                    End If
                ElseIf Val(GreydataGridView.Rows(I).Cells("FD1").Value) = 1 Or Val(GreydataGridView.Rows(I).Cells("FD1").Value) = 3 Then
                    ' For FD1 of 1 or 3, FD1 is the start position and FD2 the length of the piece
                    ' of the item code compared. For example, code "ABCDEFGH" with FD1 3 and FD2 2
                    ' gives Mid = "CD".
                    ExitWhileLoopS = Val(GreydataGridView.Rows(I).Cells("FD1").Value)
                    ExitWhileLoopE = Val(GreydataGridView.Rows(I).Cells("FD2").Value)
                    CurrentLine = Mid(CurrentItemCode, ExitWhileLoopS, ExitWhileLoopE)
                    If StrComp(Trim(GreydataGridView.Rows(I).Cells("Checked").Value), CurrentLine) = 0 Then
                        ExitWhileLoop = 1
                    End If
                ElseIf Val(GreydataGridView.Rows(I).Cells("FD1").Value) = 9 And Len(Trim(CurrentSelectET)) > 2 Then
                    If StrComp(Trim(GreydataGridView.Rows(I).Cells("Checked").Value), CurrentSelectET) = 0 Then
                        ExitWhileLoop = 1
                    End If
                End If
                If ExitWhileLoop = 1 Then

                    ' FDS2 names the kind of setting and NamePosition carries the value to apply.
                    ' A matched row of any other kind changes nothing.
                    If StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS2").Value), "TAX-SETTING") = 0 Then

                        ' Tax names from settings apply only when GST is off. FDS4 chooses which
                        ' of the five tax combo boxes receives the name, and each also needs its
                        ' Tax flag.
                        If GST_CheckBox.Checked = False Then
                            If StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS4").Value), "Tax1") = 0 And Tax1 = 1 Then
                                Tax1ComboBox.Text = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)
                            ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS4").Value), "Tax2") = 0 And Tax2 = 1 Then
                                Tax2ComboBox.Text = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)
                            ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS4").Value), "Tax3") = 0 And Tax3 = 1 Then
                                Tax3ComboBox.Text = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)
                            ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS4").Value), "Tax4") = 0 And Tax4 = 1 Then
                                Tax4ComboBox.Text = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)
                            ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS4").Value), "Tax5") = 0 And Tax5 = 1 Then
                                Tax5ComboBox.Text = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)
                            End If
                        End If

                    ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS2").Value), "UNITS-SETTING") = 0 And Unit = 1 Then
                        ' Overwrites any unit set earlier, including the combo-box fallback.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)

                    ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS2").Value), "HSN-SETTING") = 0 And HSN = 1 Then
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value = Trim(GreydataGridView.Rows(I).Cells("NamePosition").Value)

                    ElseIf StrComp(Trim(GreydataGridView.Rows(I).Cells("FDS2").Value), "DISCOUNT-SETTING") = 0 And Dis = 1 Then
                        ' The discount percent comes from the numeric FDD1 cell rather than from
                        ' NamePosition.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Dis_Percent").Value = Val(GreydataGridView.Rows(I).Cells("FDD1").Value)

                    End If
                End If
            Next
            GreydataGridView = Nothing
            ''''Tax and SacFix
            Dim TotalTax As Double = 0

            ' Percentages are taken from the HSN table only when both variable GST and GST are
            ' selected. Otherwise the percent boxes keep whatever values they already hold.
            If ST_GST_Variable_RB.Checked = True And GST_CheckBox.Checked Then
                Dim State_I As Integer = 0

                ' Any text other than "Inter State Code" leaves State_I at 0 and follows the
                ' intra-state path.
                If StrComp(InterStateorLocal_TB.Text, "Intra State Code") = 0 Then

                ElseIf StrComp(InterStateorLocal_TB.Text, "Inter State Code") = 0 Then
                    State_I = 1
                End If
                ' With the tariff option ticked, the TariffNo cell replaces HSN, both for the
                ' lookup and in the row itself.
                Dim NewHSN As String = De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value
                If De_TariffASHSN_CheckBox1.Checked = True Then
                    NewHSN = De_Item_Main_Generator_DG.Rows(GRow).Cells("TariffNo").Value
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value = NewHSN
                End If
                If State_I = 0 Then
                    ' In multi-tax mode one HSN code can have several table rows, told apart by a
                    ' reference number. That number is read from the HSN_Ref cell of the product
                    ' grid's current row, so that selection must belong to the item being filled.
                    If EnableHSNMultiTax_Boolean_Module Then

                        Dim HSNREFNO As Integer = De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value
                        ' HSN table columns are named "D_" plus the name of the matching ALLView
                        ' control. Only the first matching row is used, and when none matches the
                        ' percent boxes keep their previous values.
                        For ACC_HSNFIX_S = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(NewHSN, Trim(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 And HSNREFNO = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_RefNo.Name).Value) Then
                                'Since Both are standerd
                                Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                                ' On the intra-state path, Tax1 and Tax2 come from the table and
                                ' Tax3 is forced to 0, while Tax4 and Tax5 are taken as stored.
                                Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                                Tax3Percent.Text = 0
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                                ' Exempted sales and composite invoices both zero all five
                                ' percentages, replacing the table values just set.
                                If ST_Exempted_Sale.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                ElseIf De_Composite_Invoice_CB.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                End If
                                Exit For
                            End If
                        Next
                    Else
                        ' Same lookup as above, but matched on the HSN code alone.
                        For ACC_HSNFIX_S = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(NewHSN, Trim(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 Then
                                'Since Both are standerd
                                Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                                Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                                Tax3Percent.Text = 0
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                                If ST_Exempted_Sale.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                ElseIf De_Composite_Invoice_CB.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                End If
                                Exit For
                            End If
                        Next
                    End If
                ElseIf State_I = 1 Then
                    If EnableHSNMultiTax_Boolean_Module Then

                        Dim HSNREFNO As Integer = De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value
                        For ACC_HSNFIX_S = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(NewHSN, Trim(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 And HSNREFNO = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_RefNo.Name).Value) Then
                                'Since Both are standerd
                                Tax1Percent.Text = 0
                                ' The inter-state path reverses the split: Tax1 and Tax2 are
                                ' forced to 0 and Tax3 comes from the table.
                                Tax2Percent.Text = 0
                                Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                                ' Only an exempted sale zeroes the rates on this path; the
                                ' composite-invoice check is not applied here.
                                If ST_Exempted_Sale.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                End If
                                Exit For
                            End If
                        Next
                    Else
                        For ACC_HSNFIX_S = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(NewHSN, Trim(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 Then
                                'Since Both are standerd
                                Tax1Percent.Text = 0
                                Tax2Percent.Text = 0
                                Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(ACC_HSNFIX_S).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                                If ST_Exempted_Sale.Checked = True Then
                                    Tax1Percent.Text = 0
                                    Tax2Percent.Text = 0
                                    Tax3Percent.Text = 0
                                    Tax5Percent.Text = 0
                                    Tax4Percent.Text = 0
                                End If
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If

            ' TotalTax is the combined percentage used as the divisor below. In quantity-based tax
            ' mode Tax4 is left out of the sum, because it is subtracted from the price as an
            ' amount instead.
            If Qty_Tax_CheckBox.Checked = False Then
                'OLD METHOD- Mathod to Calculate the price to Qty price generated
                TotalTax = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + Val(Tax4Percent.Text) + Val(Tax5Percent.Text)
            Else
                'New Method For Qty Based Tax
                TotalTax = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + 0 + Val(Tax5Percent.Text)
            End If
            ' Back-calculation runs only when the price was read as tax-inclusive above. Without
            ' GST only Tax1 is used as the rate; with GST the full TotalTax is used.
            If De_PriceIncludedTax_CB.Checked And PriceRead Then
                Dim LoopData1 As Double = Val(Tax1Percent.Text)
                If GST_CheckBox.Checked Then
                    LoopData1 = TotalTax
                End If

                ' A failure writing the Price or Quantity cell is ignored, and the cell keeps its
                ' earlier value.
                Try
                    If Qty_Tax_CheckBox.Checked = False Then
                        ' Removes tax from the inclusive price. For example, 118 at a rate of 18
                        ' gives 118 / (100 + 18) * 100 = 100.00, rounded to two decimals.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round(IncludedTAXPrice / (100 + LoopData1) * 100, 2)
                    Else
                        ' Quantity is forced to 1 because Tax4 is subtracted once from the
                        ' inclusive price. For example, 130 with Tax4 12 and a rate of 18 gives
                        ' (130 - 12) / 118 * 100 = 100.00.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value = 1
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round((IncludedTAXPrice - Val(Tax4Percent.Text)) / (100 + LoopData1) * 100, 2)
                    End If
                Catch ex As Exception
                End Try
            End If
            ' De_Calculate runs while the item-specific tax names are still in the combo boxes.
            ' Resetting them afterwards to Def_Tax1 to Def_Tax5 keeps one item's settings from
            ' carrying into the next row.
            De_Calculate()
            Tax1ComboBox.Text = Def_Tax1
            Tax2ComboBox.Text = Def_Tax2
            Tax3ComboBox.Text = Def_Tax3
            Tax4ComboBox.Text = Def_Tax4
            Tax5ComboBox.Text = Def_Tax5
        Else
            If De_PriceIncludedTax_CB.Checked And PriceRead Then
                ' Short codes skip the settings and HSN lookup, so only Tax1Percent, with whatever
                ' it currently holds, is taken out of the inclusive price, even when GST is on.
                Dim LoopData1 As Double = Val(Tax1Percent.Text)
                Try
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round(IncludedTAXPrice / (100 + LoopData1) * 100, 2)
                Catch ex As Exception
                End Try
            End If
            ' The tax combo boxes are not reset on this path, since nothing here changes them.
            De_Calculate()
        End If

    End Sub

End Class
