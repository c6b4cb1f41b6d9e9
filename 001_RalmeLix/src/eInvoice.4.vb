' Fills an item row's tax rates from the HSN master. The rate text boxes are zeroed, filled from
' ALLView's HSN grid when the sale is taxable, then copied into row GRow of the item grid.
' Exempted sales, SEZWOP or EXPWOP supply types and composite invoices skip the lookup, so their
' rows get zero rates.
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form


    Private Sub Fill_HSN(ByVal IGST_SALE As Integer, ByVal HSNMA As String, ByVal I0 As Integer)
        ' Zeroing first means a skipped lookup or an unmatched HSN code writes zeros, not the
        ' previous item's rates.
        Tax01Percent.Text = 0
        Tax02Percent.Text = 0
        Tax03Percent.Text = 0
        Tax04Percent.Text = 0
        Tax05Percent.Text = 0
        Tax06Percent.Text = 0
        Tax07Percent.Text = 0
        Tax1Percent.Text = 0
        Tax2Percent.Text = 0
        Tax3Percent.Text = 0
        Tax5Percent.Text = 0
        Tax4Percent.Text = 0

        If ST_Exempted_Sale.Checked = True Then
        ElseIf StrComp(Trn_SupplyType_Cbx.Text, "SEZWOP") = 0 Or StrComp(Trn_SupplyType_Cbx.Text, "EXPWOP") = 0 Then
        Else
            If De_Composite_Invoice_CB.Checked = True Then
            Else
                ' The exact-match position in the list box is reused as the HSNDataGridView row
                ' index, so both must list HSN codes in the same order.
                Dim hsnindex As Integer = ALLView.HSN_ListBox.FindStringExact(HSNMA)
                ' The passed I0 acts only as a flag: -1 skips the lookup, and any other value is
                ' replaced by the found index.
                If hsnindex <> -1 And I0 <> -1 Then
                    I0 = hsnindex
                    ' 0 takes the two split rates with IGST zero, and 1 takes IGST with the split
                    ' rates zero. Any other value leaves every rate at zero.
                    If IGST_SALE = 0 Then
                        ' Val turns a blank or non-numeric cell into 0.
                        Tax01Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax1.Name).Value)
                        Tax02Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax2.Name).Value)
                        Tax03Percent.Text = 0
                        Tax05Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax5.Name).Value)
                        Tax04Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax4.Name).Value)
                    ElseIf IGST_SALE = 1 Then
                        Tax01Percent.Text = 0
                        Tax02Percent.Text = 0
                        Tax03Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax3.Name).Value)
                        Tax05Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax5.Name).Value)
                        Tax04Percent.Text = Val(ALLView.HSNDataGridView.Rows(I0).Cells("D_" + ALLView.HSN_Tax4.Name).Value)
                    End If
                End If
            End If
        End If
        Dim Qt1 As Double = Val(Tax1Percent.Text)
        Dim Qt2 As Double = Val(Tax2Percent.Text)
        Dim Qt3 As Double = Val(Tax3Percent.Text)
        Dim Qt4 As Double = Val(Tax4Percent.Text)
        Dim Qt5 As Double = Val(Tax5Percent.Text)
        Dim Qt01 As Double = Val(Tax01Percent.Text)
        Dim Qt02 As Double = Val(Tax02Percent.Text)
        Dim Qt03 As Double = Val(Tax03Percent.Text)
        Dim Qt04 As Double = Val(Tax04Percent.Text)
        Dim Qt05 As Double = Val(Tax05Percent.Text)
        Dim Qt06 As Double = Val(Tax06Percent.Text)
        Dim Qt07 As Double = Val(Tax07Percent.Text)
        ' GRow must already point at the item row being edited, since it picks the row that
        ' receives the rates.
        De_Item_Main_Generator_DG.Rows(GRow).Cells("Cgst_Rate").Value = Qt01
        De_Item_Main_Generator_DG.Rows(GRow).Cells("Sgst_Rate").Value = Qt02
        De_Item_Main_Generator_DG.Rows(GRow).Cells("Igst_Rate").Value = Qt03
        De_Item_Main_Generator_DG.Rows(GRow).Cells("Cesrt").Value = Qt04
        De_Item_Main_Generator_DG.Rows(GRow).Cells("Statecesrt").Value = Qt05


    End Sub

End Class
