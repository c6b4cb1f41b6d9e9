' Fills the item line at row GRow of De_Item_Main_Generator_DG with its price, quantity, unit and
' automatic settings, then calls De_Calculate. The price is read from the column named in
' De_PriceDefault_ComboBox, taken either from the current stock row or from the line itself. Rules
' in DTU_ALL_DataGridView, keyed on the item code, may then set the unit, HSN, discount and tax
' names. With variable GST, the tax percentages are looked up by HSN code in
' ALLView.HSNDataGridView. A tax-inclusive price is turned into a net price only after those
' percentages are known, and tax names changed by the rules are put back to the Def_Tax values
' once De_Calculate has run.
Imports MySql.Data.MySqlClient
Imports EwayBill.Classes
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.ComboBox
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.FileIO
Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Works only through form controls and the GRow field, so GRow must point at the line being
    ''' filled. The stock grid and product grid must also have a current cell whenever their
    ''' branches read from them. Nothing is returned; every result is written into the grid or the
    ''' tax boxes before De_Calculate is called.
    ''' </summary>
    Private Sub De_FillPriceandOtherSettingoLD()

        ' If the selection is "Nothing" or blank, no price is read at all. priceRead then stays
        ' False, no inclusive-to-net conversion happens later, and the quantity default is skipped
        ' too.
        Dim priceColumn As String = Trim(De_PriceDefault_ComboBox.Text)
        Dim inclusivePrice As Double = 0
        Dim priceRead As Boolean = False
        If StrComp("Nothing", priceColumn) = 0 Or Len(Trim(priceColumn)) = 0 Then
        Else

            ' With both boxes checked, the price comes from the selected stock row, but only if
            ' the column name is an exact entry of De_Item_Main_Generat_ListBox. Otherwise the
            ' line silently keeps its current price.
            If De_WithPrice_CheckBox.Checked And ViewStockQty_CheckBox.Checked Then
                Dim columnIndex As Integer = De_Item_Main_Generat_ListBox.FindStringExact(priceColumn)
                Try
                    If columnIndex <> -1 Then
                        If De_PriceIncludedTax_CB.Checked = False Then
                            De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = De_Stock_DataGridView.Rows(De_Stock_DataGridView.CurrentCell.RowIndex).Cells(priceColumn).Value
                        Else
                            ' The inclusive price is held here and converted to a net price after
                            ' the tax rates are known. When no price is read, the line keeps its price.
                            inclusivePrice = Val(De_Stock_DataGridView.Rows(De_Stock_DataGridView.CurrentCell.RowIndex).Cells(priceColumn).Value)
                            priceRead = True
                        End If
                    End If
                Catch ex As Exception
                    ' A failure here, such as the stock grid having no current cell, is reported
                    ' and the price is left as it was.
                    MsgBox("Price Fix Error - Open Coloumn 22 -" & priceColumn)
                End Try
            Else
                ' Without the stock view, the named column is read from the line itself, so the
                ' item grid must carry a column with that name or the Catch reports it.
                Try
                    If De_PriceIncludedTax_CB.Checked = False Then
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = De_Item_Main_Generator_DG.Rows(GRow).Cells(priceColumn).Value
                    Else
                        inclusivePrice = Val(De_Item_Main_Generator_DG.Rows(GRow).Cells(priceColumn).Value)
                        priceRead = True
                    End If
                Catch ex As Exception
                    MsgBox("Price Fix Error - Open Coloumn -" & priceColumn)
                End Try
            End If

            Try
                ' A zero, empty or non-numeric quantity gives 0 from Val, so it becomes 1 and a
                ' freshly priced line does not total zero.
                If Val(De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value) = 0 Then
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value = 1
                End If
            Catch ex As Exception
                MsgBox("Price Fix Error - Open Coloumn - Quantity")
            End Try

        End If

        Try
            ' A blank unit is replaced by UnitComboBox.Text.
            If Len(Trim(Convert.ToString(De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value))) = 0 Then
                De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value = UnitComboBox.Text
            End If
        Catch ex As Exception
            MsgBox("Price Fix Error - Open Coloumn - Quantity")
        End Try

        '      Auto Tax and Other Setting For Datagrid


        Dim autoDiscount As Double = 0
        ' Each auto flag becomes 1 only if touching its column does not throw and, for every flag
        ' except HSN, its checkbox is checked. The rule loop below applies a rule type only when
        ' the matching flag is 1.
        Dim autoUnit As Double = 0
        Dim autoHsn As Double = 0
        Dim autoTax1 As Double = 0
        Dim autoTax2 As Double = 0
        Dim autoTax3 As Double = 0
        Dim autoTax4 As Double = 0
        Dim autoTax5 As Double = 0
        Dim itemCode As String = ""
        Dim secondaryCode As String = ""

        Try

            ' Assigning Width to itself leaves the layout unchanged; it only touches the column,
            ' so that if it can't be reached the Catch skips the read and itemCode stays empty.
            ' The same pattern guards each flag below.
            De_Item_Main_Generator_DG.Columns("ItemCode").Width = De_Item_Main_Generator_DG.Columns("ItemCode").Width
            itemCode = Trim(De_Item_Main_Generator_DG.Rows(GRow).Cells("ItemCode").Value)
        Catch ex As Exception
        End Try

        ' Item codes of four characters or fewer skip the rules and the HSN lookup entirely, and
        ' fall to the shorter Else branch at the end.
        If Len(Trim(itemCode)) > 4 Then
            Try

                De_Item_Main_Generator_DG.Columns("Dis_Percent").Width = De_Item_Main_Generator_DG.Columns("Dis_Percent").Width
                If De_Auto_Discount_CheckBox.Checked Then
                    autoDiscount = 1
                End If
            Catch ex As Exception
            End Try

            Try

                De_Item_Main_Generator_DG.Columns("Unit").Width = De_Item_Main_Generator_DG.Columns("Unit").Width
                If De_Auto_Unit_CheckBox.Checked Then
                    autoUnit = 1
                End If
            Catch ex As Exception
            End Try
            Try

                De_Item_Main_Generator_DG.Columns("HSN").Width = De_Item_Main_Generator_DG.Columns("HSN").Width

                ' Unlike the other flags, HSN needs no checkbox; it is set whenever the HSN column
                ' can be reached.
                autoHsn = 1

            Catch ex As Exception
            End Try

            Try
                De_Item_Main_Generator_DG.Columns("Tax1").Width = De_Item_Main_Generator_DG.Columns("Tax1").Width
                If De_Auto_Tax_CheckBox.Checked Then

                    autoTax1 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax2").Width = De_Item_Main_Generator_DG.Columns("Tax2").Width
                If De_Auto_Tax_CheckBox.Checked Then

                    autoTax2 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax3").Width = De_Item_Main_Generator_DG.Columns("Tax3").Width
                If De_Auto_Tax_CheckBox.Checked Then

                    autoTax3 = 1
                End If
            Catch ex As Exception
            End Try
            Try
                De_Item_Main_Generator_DG.Columns("Tax4").Width = De_Item_Main_Generator_DG.Columns("Tax4").Width
                If De_Auto_Tax_CheckBox.Checked Then

                    autoTax4 = 1
                End If
            Catch ex As Exception
            End Try

            Try
                De_Item_Main_Generator_DG.Columns("Tax5").Width = De_Item_Main_Generator_DG.Columns("Tax5").Width
                If De_Auto_Tax_CheckBox.Checked Then

                    autoTax5 = 1
                End If
            Catch ex As Exception
            End Try

            ' Every matching rule row is applied in grid order, so when several rules set the same
            ' field, the last one wins. The loop stops one row short of the end, so the grid's
            ' last row is never read as a rule.
            With DTU_ALL_DataGridView
                Dim codePart = ""
                Dim matched = 0
                Dim startPos = 0
                Dim partLength = 0


                For j = 0 To .Rows.Count - 2
                    matched = 0
                    ' FD1 picks how the Checked cell is compared. With FD1 of 0, Checked must
                    ' equal the whole item code.
                    If Val(.Rows(j).Cells("FD1").Value) = 0 Then
                        If StrComp(Trim(.Rows(j).Cells("Checked").Value), itemCode) = 0 Then
                            matched = 1
                        End If
                    ElseIf Val(.Rows(j).Cells("FD1").Value) = 1 Or Val(.Rows(j).Cells("FD1").Value) = 3 Then

                        ' For FD1 of 1 or 3, FD1 is also the start position and FD2 the length of
                        ' the part compared. For example, item code ABCD1234 with FD1 3 and FD2 2
                        ' compares "CD". If the code is too short, Mid returns a shorter or empty
                        ' part rather than failing.
                        startPos = Val(.Rows(j).Cells("FD1").Value)
                        partLength = Val(.Rows(j).Cells("FD2").Value)
                        codePart = Mid(itemCode, startPos, partLength)
                        If StrComp(Trim(.Rows(j).Cells("Checked").Value), codePart) = 0 Then
                            matched = 1
                        End If

                    ElseIf Val(.Rows(j).Cells("FD1").Value) = 9 And Len(Trim(secondaryCode)) > 2 Then
                        If StrComp(Trim(.Rows(j).Cells("Checked").Value), secondaryCode) = 0 Then
                            matched = 1
                        End If

                    End If

                    If matched = 1 Then
                        ' TAX-SETTING rules act only when GST is off. FDS4 names which of the five
                        ' tax combo boxes receives NamePosition, and only if that slot's auto flag
                        ' is on.
                        If StrComp(Trim(.Rows(j).Cells("FDS2").Value), "TAX-SETTING") = 0 Then
                            If GST_CheckBox.Checked = False Then
                                If StrComp(Trim(.Rows(j).Cells("FDS4").Value), "Tax1") = 0 And autoTax1 = 1 Then
                                    Tax1ComboBox.Text = Trim(.Rows(j).Cells("NamePosition").Value)

                                ElseIf StrComp(Trim(.Rows(j).Cells("FDS4").Value), "Tax2") = 0 And autoTax2 = 1 Then

                                    Tax2ComboBox.Text = Trim(.Rows(j).Cells("NamePosition").Value)
                                ElseIf StrComp(Trim(.Rows(j).Cells("FDS4").Value), "Tax3") = 0 And autoTax3 = 1 Then

                                    Tax3ComboBox.Text = Trim(.Rows(j).Cells("NamePosition").Value)
                                ElseIf StrComp(Trim(.Rows(j).Cells("FDS4").Value), "Tax4") = 0 And autoTax4 = 1 Then

                                    Tax4ComboBox.Text = Trim(.Rows(j).Cells("NamePosition").Value)
                                ElseIf StrComp(Trim(.Rows(j).Cells("FDS4").Value), "Tax5") = 0 And autoTax5 = 1 Then

                                    Tax5ComboBox.Text = Trim(.Rows(j).Cells("NamePosition").Value)
                                End If
                            End If

                        ElseIf StrComp(Trim(.Rows(j).Cells("FDS2").Value), "UNITS-SETTING") = 0 And autoUnit = 1 Then
                            ' Unit and HSN rules store the NamePosition text, while discount rules
                            ' store FDD1 as a number.
                            De_Item_Main_Generator_DG.Rows(GRow).Cells("Unit").Value = Trim(.Rows(j).Cells("NamePosition").Value)
                        ElseIf StrComp(Trim(.Rows(j).Cells("FDS2").Value), "HSN-SETTING") = 0 And autoHsn = 1 Then
                            De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value = Trim(.Rows(j).Cells("NamePosition").Value)
                        ElseIf StrComp(Trim(.Rows(j).Cells("FDS2").Value), "DISCOUNT-SETTING") = 0 And autoDiscount = 1 Then
                            De_Item_Main_Generator_DG.Rows(GRow).Cells("Dis_Percent").Value = Val(.Rows(j).Cells("FDD1").Value)
                        End If

                    End If
                Next
            End With

            'Tax Calculation 
            Dim totalTaxPercent As Double = 0
            ' Percentages are fetched from the HSN table only for variable-rate GST. Otherwise
            ' Tax1Percent to Tax5Percent keep whatever they already hold and feed the sum below.
            If ST_GST_Variable_RB.Checked And GST_CheckBox.Checked Then

                Dim interState = 0

                ' Any text other than exactly "Inter State" leaves interState at 0, so an empty or
                ' unexpected value is handled as intra-state.
                If StrComp(InterStateorLocal_TB.Text, "Intra State") = 0 Then

                ElseIf StrComp(InterStateorLocal_TB.Text, "Inter State") = 0 Then
                    interState = 1
                End If

                Dim hsnCode As String = De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value

                ' With the tariff option, TariffNo replaces the HSN code for the lookup and is
                ' also written into the line's HSN cell.
                If De_TariffASHSN_CheckBox1.Checked = True Then
                    hsnCode = De_Item_Main_Generator_DG.Rows(GRow).Cells("TariffNo").Value
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value = hsnCode
                End If

                If interState = 0 Then

                    ' In multi-tax mode one HSN code can have several rows, told apart by HSN_Ref
                    ' from the current product row, and both must match. Intra-state takes Tax1,
                    ' Tax2, Tax4 and Tax5 from the first matching row and forces Tax3 to 0. If no
                    ' row matches, the percent boxes keep their previous values.
                    If EnableHSNMultiTax_Boolean_Module = True Then
                        Dim hsnRef As Integer = De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value

                        For i = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(hsnCode, Trim(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 _
                       And hsnRef = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_RefNo.Name).Value) Then
                                Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                                Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                                Tax3Percent.Text = 0
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                                ' Exempted sales and composite invoices overwrite every percentage
                                ' with 0 after the row is read, so the line carries no tax.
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
                        ' Same intra-state lookup without the HSN_Ref condition, so the first row
                        ' with an equal HSN code is used.
                        For i = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(hsnCode, Trim(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 Then

                                Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                                Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                                Tax3Percent.Text = 0
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax4.Name).Value)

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
                ElseIf interState = 1 Then

                    ' Inter-state mirrors the intra-state case: Tax3 comes from the table while
                    ' Tax1 and Tax2 are 0, and Tax4 and Tax5 are read in both cases. Here only an
                    ' exempted sale zeroes the rates; the composite-invoice check is not applied.
                    If EnableHSNMultiTax_Boolean_Module = True Then
                        Dim hsnRef As Integer = De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value
                        For i = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(hsnCode, Trim(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 _
                        And hsnRef = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_RefNo.Name).Value) Then
                                Tax1Percent.Text = 0
                                Tax2Percent.Text = 0
                                Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax5.Name).Value)

                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax4.Name).Value)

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
                        For i = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                            If StrComp(hsnCode, Trim(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0 Then

                                Tax1Percent.Text = 0
                                Tax2Percent.Text = 0
                                Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                                Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax5.Name).Value)

                                Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows(i).Cells("D_" & ALLView.HSN_Tax4.Name).Value)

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

            ' With Qty_Tax_CheckBox on, Tax4 is left out of the percentage total because it is
            ' taken off the inclusive price as an amount below. For example, 9+9 plus Tax5 0 gives
            ' 18, whatever Tax4 holds.
            If Qty_Tax_CheckBox.Checked = False Then
                totalTaxPercent = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + Val(Tax4Percent.Text) + Val(Tax5Percent.Text)
            Else
                totalTaxPercent = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + 0 + Val(Tax5Percent.Text)
            End If


            ' The conversion runs only when a price was actually read as tax-inclusive. Without
            ' GST the rate is Tax1 plus De_Rev_Ext_Tax_TextBox; with GST it is the total computed
            ' above.
            If De_PriceIncludedTax_CB.Checked And priceRead Then
                Dim taxPercent = Val(Tax1Percent.Text) + Val(De_Rev_Ext_Tax_TextBox.Text)
                If GST_CheckBox.Checked Then
                    taxPercent = totalTaxPercent
                End If
                Try

                    If Qty_Tax_CheckBox.Checked = False Then
                        ' Net price = inclusive / (100 + rate) * 100, rounded to two places. For
                        ' example, 118 at a rate of 18 gives 100.00.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round((inclusivePrice / (100 + (taxPercent))) * 100, 2)
                    Else
                        ' In quantity-tax mode the quantity is forced to 1 and Tax4Percent is
                        ' subtracted before the split. For example, inclusive 128, Tax4 10 and
                        ' rate 18 give (118 / 118) * 100 = 100.00.
                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value = 1

                        De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round(((inclusivePrice - Val(Tax4Percent.Text)) / (100 + (taxPercent))) * 100, 2)

                    End If

                Catch ex As Exception
                End Try
            End If
            ' De_Calculate runs while the combo boxes still hold any rule-chosen tax names. They
            ' are reset to the Def_Tax values only afterwards, so the defaults are back in place
            ' once this line is done.
            De_Calculate()
            Tax1ComboBox.Text = Def_Tax1
            Tax2ComboBox.Text = Def_Tax2
            Tax3ComboBox.Text = Def_Tax3
            Tax4ComboBox.Text = Def_Tax4
            Tax5ComboBox.Text = Def_Tax5
        Else

            ' Short item codes convert with Tax1 plus De_Rev_Ext_Tax_TextBox even when GST is on.
            ' The tax combo boxes are not reset here, because no rules have run.
            If De_PriceIncludedTax_CB.Checked And priceRead Then
                Dim taxPercent = Val(Tax1Percent.Text) + Val(De_Rev_Ext_Tax_TextBox.Text)
                Try
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round((inclusivePrice / (100 + (taxPercent))) * 100, 2)
                Catch ex As Exception

                End Try
            End If
            De_Calculate()
        End If

    End Sub

End Class
