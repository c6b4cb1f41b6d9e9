' Sets the tax percentages and the net price for one row of the item grid on the job form, using
' the row index held in GRow. It takes the row's HSN code, or its tariff number when that option
' is ticked, and looks it up in ALLView's HSN grid. The tax rate boxes it fills depend on the
' state text and on the exempt and composite flags. If prices include tax, it takes the tax out of
' the row price and then calls De_Calculate. GRow must point at a valid row, and in multi-tax mode
' the product grid must have a current cell, before this is called.
Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form


    Private Sub De_FillPriceandOtherSetting()
        Dim AmtToTaking As Double = 0
        ' The flag stays 0 for "Intra State" and also for any text other than the exact,
        ' case-sensitive "Inter State", so unrecognised text follows the first tax branch.
        Dim IntraState As Integer = 0
        If StrComp(InterStateorLocal_TB.Text, "Intra State") = 0 Then
        ElseIf StrComp(InterStateorLocal_TB.Text, "Inter State") = 0 Then
            IntraState = 1
        End If
        Dim HSNCODEPart As String = De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value
        ' With the tariff option ticked, the tariff number replaces the HSN code for the lookup
        ' and is also written back into the row's HSN cell, so the grid shows the code that was
        ' actually used.
        If De_TariffASHSN_CheckBox1.Checked = True Then
            HSNCODEPart = De_Item_Main_Generator_DG.Rows(GRow).Cells("TariffNo").Value
            De_Item_Main_Generator_DG.Rows(GRow).Cells("HSN").Value = HSNCODEPart
        End If
        ' In this branch the rates come from the Tax1 and Tax2 columns and Tax3 is zeroed. The
        ' branch under flag 1 does the reverse.
        If IntraState = 0 Then
            If EnableHSNMultiTax_Boolean_Module Then
                ' In multi-tax mode one HSN code can have several rate rows, so the match also
                ' needs the reference number taken from the product grid's current row. CInt
                ' throws if that cell is not numeric.
                Dim HSNREFNO_BYProduct As Integer = CInt(De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value)
                ' The loop stops one row short of the grid's last row. Only the first matching row
                ' is used, because of Exit For. If nothing matches, the tax boxes keep whatever
                ' values they held before.
                For I = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                    If (StrComp(HSNCODEPart, Trim(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0) And (HSNREFNO_BYProduct = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_RefNo.Name).Value)) Then
                        Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                        Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                        Tax3Percent.Text = 0
                        Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                        Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                        ' An exempted sale zeroes every rate after the lookup. A composite invoice
                        ' does the same, but only in this branch, not in the flag-1 branch.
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
                For I = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                    If (StrComp(HSNCODEPart, Trim(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0) Then
                        Tax1Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax1.Name).Value)
                        Tax2Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax2.Name).Value)
                        Tax3Percent.Text = 0
                        Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                        Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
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
        ElseIf IntraState = 1 Then
            If EnableHSNMultiTax_Boolean_Module Then
                Dim HSNREFNO_BYProduct As Integer = CInt(De_ProductDataGridView.Rows(De_ProductDataGridView.CurrentCell.RowIndex).Cells("HSN_Ref").Value)
                ' The lookup matches as in the first branch, but only Tax3, Tax4 and Tax5 are
                ' taken. Tax1 and Tax2 are forced to 0.
                For I = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                    If (StrComp(HSNCODEPart, Trim(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0) And (HSNREFNO_BYProduct = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_RefNo.Name).Value)) Then
                        Tax1Percent.Text = 0
                        Tax2Percent.Text = 0
                        Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                        Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                        Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
                        ' Only the exempt flag zeroes the rates here. The composite invoice box is
                        ' not checked in this branch.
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
                For I = 0 To ALLView.HSNDataGridView.Rows.Count - 2
                    If (StrComp(HSNCODEPart, Trim(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Code.Name).Value)) = 0) Then
                        Tax1Percent.Text = 0
                        Tax2Percent.Text = 0
                        Tax3Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax3.Name).Value)
                        Tax5Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax5.Name).Value)
                        Tax4Percent.Text = Val(ALLView.HSNDataGridView.Rows.Item(I).Cells("D_" & ALLView.HSN_Tax4.Name).Value)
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
        Dim totalPercent As Double = 0.0
        totalPercent = 0
        ' When quantity-based tax is ticked, Tax4 is left out of the percentage sum, because it is
        ' later taken off the price as an amount.
        If Not Qty_Tax_CheckBox.Checked Then
            totalPercent = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + Val(Tax4Percent.Text) + Val(Tax5Percent.Text)
        Else
            totalPercent = Val(Tax1Percent.Text) + Val(Tax3Percent.Text) + Val(Tax2Percent.Text) + Val(0) + Val(Tax5Percent.Text)
        End If
        If De_PriceIncludedTax_CB.Checked = True Then
            ' By default only Tax1 plus the value in the reverse external tax box is backed out.
            ' When GST is ticked, the full sum from above is used instead.
            Dim totalPercentorg = Val(Tax1Percent.Text) + Val(De_Rev_Ext_Tax_TextBox.Text)
            If GST_CheckBox.Checked Then totalPercentorg = totalPercent
            Try
                AmtToTaking = Val(De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value)
                If Not Qty_Tax_CheckBox.Checked Then
                    ' Strips the tax from a tax-inclusive price. For example, a price of 118 with
                    ' 18 percent gives 118 / 118 × 100 = 100.00, rounded to two decimals.
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round(AmtToTaking / (100 + (totalPercentorg)) * 100, 2)
                Else
                    ' Quantity is forced to 1. The Tax4 amount is then subtracted before the
                    ' percentage is backed out. For example, a price of 130, Tax4 of 12 and 18
                    ' percent give (130 − 12) / 118 × 100 = 100.00.
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity").Value = 1
                    De_Item_Main_Generator_DG.Rows(GRow).Cells("Price").Value = Math.Round((AmtToTaking - Val(Tax4Percent.Text)) / (100 + (totalPercentorg)) * 100, 2)
                End If
            Catch ex As Exception

            End Try
        End If
        ' This runs on every path, whether or not any HSN row matched or any price was adjusted.
        ' It sees the tax boxes and price cell exactly as they were left above.
        De_Calculate()
    End Sub


End Class
