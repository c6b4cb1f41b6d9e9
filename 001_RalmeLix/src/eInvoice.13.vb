' Builds a per-rate tax summary for the invoice form by scanning the item grid and totalling each
' enabled tax into a split-tax grid. TaxRowCalculate uses a list box as a lookup index. Each
' distinct "name-rate" key gets one list entry and one grid row at the same position, so later
' item rows with the same key add to that grid row. The state-code text chooses between the two
' intra-state slots and the single inter-state slot. Cess slots, numbered tax slots, TCS and
' checked total lines are added whatever that text says. Both controls are rebuilt from empty on
' every call, so the method can be rerun after any change to the item grid.
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Math
Imports System.Web
Imports RalmeLix.AddItemInGrid
Imports QRCoder
Imports System.Drawing.Imaging
Imports RalmeLix.VB_Conversion

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each summary row holds an account number, tax name, amount and display label. A tax slot
    ''' takes part only when three things hold: its priority field is non-zero, its name combo is
    ''' non-blank and its account field parses above 100. A slot with account 100 or less, or with a
    ''' blank name, is skipped entirely.
    ''' </summary>
    Private Sub TaxRowCalculate()
        ' Both controls are cleared together because the code relies on list index K2 and grid row
        ' K2 referring to the same key. Clearing only one would put amounts on the wrong rows.
        De_SplitTax_ListBox.Items.Clear()
        De_SplitTax__DataGridView.Rows.Clear()

        Dim RowNo As Integer
        Dim TaxName1 As String
        Dim K2 As Integer
        Dim TaxPer1 As Double
        Dim TotalAmount As Double
        Dim TaxColumnName As String
        Dim TaxImpact_Split As Integer

        RowNo = 0
        TaxName1 = ""
        K2 = 0
        TaxPer1 = 0
        TotalAmount = 0
        TaxColumnName = ""
        TaxImpact_Split = 0


        ' This is a case-sensitive exact match on the state text. Any other text, including blank,
        ' leaves TaxImpact_Split at 0, so the two intra-state slots are used and the inter-state
        ' slot is not.
        If StrComp(InterStateorLocal_TB.Text, "Intra State Code", vbBinaryCompare) = 0 Then
            TaxImpact_Split = 0

        ElseIf StrComp(InterStateorLocal_TB.Text, "Inter State Code", vbBinaryCompare) = 0 Then
            TaxImpact_Split = 1
        End If

        'create rowwise taxtable
        For X As Integer = 0 To De_Item_Main_Generator_DG.Rows.Count - 2
            ' The enclosing item loop stops at Rows.Count - 2, leaving out the grid's last row. If
            ' there are no other rows the body never runs, so the TCS and total-line entries below
            ' are not added either. VB's And does not short-circuit, so all four conditions are
            ' evaluated every time.
            If (Val(Tax01_Priority.Text) <> 0) And (Len(Trim(Tax01ComboBox.Text))) > 0 And (Val(Tax01CB.Text)) > 100 And TaxImpact_Split = 0 Then
                TaxName1 = Tax01ComboBox.Text
                ' The rate comes from the item row, not from the slot. One slot can therefore
                ' produce several summary rows, one per distinct rate found in the items.
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Cgst_Rate").Value)
                TaxColumnName = TaxName_01.Text

                ' The key joins name and rate. "CGST" at rate 9 gives "CGST-9", while rate 2.5
                ' gives "CGST-2.5", which is a separate row. ListBox.FindStringExact ignores case,
                ' so names differing only in case share one row.
                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                ' For a new key, the code adds one list entry and one grid row. It then looks the
                ' key up again to get its index rather than assuming its position.
                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    ' The account and name are rewritten with the same slot values on every match.
                    ' Only the amount changes between item rows.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax01CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    ' Amounts accumulate across item rows. Two rows at CGST 9% with 45 and 27 in
                    ' the tax column give 0+45, then 45+27 = 72, on the same grid row. The column
                    ' read is named by the TaxName_01 label text, so that text must match an item
                    ' grid column name.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    ' The label shows name and rate, for example "CGST @ 9%".
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If
            ' This is the same pattern as the first slot, for the second intra-state slot. It
            ' reads its rate from the Sgst_Rate column and runs only when TaxImpact_Split is 0.
            If (Val(Tax02_Priority.Text) <> 0) And (Len(Trim(Tax02ComboBox.Text))) > 0 And (Val(Tax02CB.Text)) > 100 And TaxImpact_Split = 0 Then
                TaxName1 = Tax02ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Sgst_Rate").Value)
                TaxColumnName = TaxName_02.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax02CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' This inter-state slot runs only when TaxImpact_Split is 1 and reads Igst_Rate.
            ' Because of the split flag, it never contributes on the same call as the two slots
            ' above.
            If (Val(Tax03_Priority.Text) <> 0) And (Len(Trim(Tax03ComboBox.Text))) > 0 And (Val(Tax03CB.Text)) > 100 And TaxImpact_Split = 1 Then
                TaxName1 = Tax03ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Igst_Rate").Value)
                TaxColumnName = TaxName_03.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax03CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If
            ' Slots 04 and 05 have no state condition, so they contribute on both intra- and
            ' inter-state invoices. This one reads its rate from the Cesrt column.
            If (Val(Tax04_Priority.Text) <> 0) And (Len(Trim(Tax04ComboBox.Text))) > 0 And (Val(Tax04CB.Text)) > 100 Then
                TaxName1 = Tax04ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Cesrt").Value)
                TaxColumnName = TaxName_04.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax04CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If
            ' The second unconditional slot reads its rate from Statecesrt and its amount from the
            ' column named by TaxName_05.
            If (Val(Tax05_Priority.Text) <> 0) And (Len(Trim(Tax05ComboBox.Text))) > 0 And (Val(Tax05CB.Text)) > 100 Then
                TaxName1 = Tax05ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Statecesrt").Value)
                TaxColumnName = TaxName_05.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax05CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' TCS is read from the first row of the totals grid, not from item row X. Its entry
            ' therefore does not depend on which item row is being processed, only on the loop
            ' running at all.
            If Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS.Name).Value) > 0 Then
                TaxName1 = "TCS"
                ' A TCS total above zero but with a blank percent gives rate 0 and the key
                ' "TCS-0".
                TaxPer1 = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS_Percent.Name).Value)
                TaxColumnName = TaxName_05.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    ' The account number here is a fixed literal rather than a slot field. It is
                    ' stored as a string, while the slot blocks store numbers from Val.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = "11750"
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    ' The amount is assigned, not added, so each item-loop pass rewrites the same
                    ' total. With 3 item rows and TCS 12.5, the cell ends at 12.5, not 37.5.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS.Name).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' Up to four extra total lines are added, each gated by its own checkbox. The Tag of
            ' the paired Total_help_TB control is passed to Return_Total_help_CB_RowNo to get a
            ' row index into Total_Main_DG.
            For I As Integer = 1 To 4
                ' RowNo is reset on each pass so that an unchecked box leaves -1 and skips the
                ' line, instead of reusing the previous line's row.
                RowNo = -1
                If I = 1 Then
                    If Total_help_CB_11.Checked = True Then
                        RowNo = CInt(Return_Total_help_CB_RowNo(CStr(Total_help_TB_11.Tag)))
                    Else
                    End If
                ElseIf I = 2 Then
                    If Total_help_CB_12.Checked = True Then
                        RowNo = CInt(Return_Total_help_CB_RowNo(CStr(Total_help_TB_12.Tag)))
                    Else
                    End If
                ElseIf I = 3 Then
                    If Total_help_CB_13.Checked = True Then
                        RowNo = CInt(Return_Total_help_CB_RowNo(CStr(Total_help_TB_13.Tag)))
                    Else
                    End If
                ElseIf I = 4 Then
                    If Total_help_CB_14.Checked = True Then
                        RowNo = CInt(Return_Total_help_CB_RowNo(CStr(Total_help_TB_14.Tag)))
                    Else
                    End If
                End If
                ' A row index of -1 means the box is unchecked. In that case Total_Main_DG is not
                ' read at all.
                If RowNo <> -1 Then
                    TotalAmount = Val(Total_Main_DG.Rows(RowNo).Cells(TG_TotalAmt.Name).Value)

                    ' Zero totals are skipped so the summary gets no empty lines. Negative totals
                    ' still pass this test.
                    If TotalAmount <> 0 Then
                        TaxName1 = Trim(CStr(Total_Main_DG.Rows(RowNo).Cells(TG_Name.Name).Value))
                        TaxPer1 = 0
                        TaxColumnName = ""
                        ' The rate is fixed at 0, so the key is the line's trimmed name plus "-0",
                        ' for example "Freight-0". Two checked lines with the same name share one
                        ' row, and the later one's amount replaces the earlier.
                        K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                        ' This is the same add-then-look-up step as the slot blocks, written on
                        ' one line.
                        If K2 = -1 Then De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1) : K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1) : De_SplitTax__DataGridView.Rows.Add(1)
                        If K2 <> -1 Then
                            De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Total_Main_DG.Rows(RowNo).Cells(TG_AcNo.Name).Value)
                            De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                            ' The amount is assigned rather than summed, as with TCS, so repeating
                            ' this for every item row leaves the single total-line amount. The
                            ' label column holds just the name, with no rate.
                            De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(Total_Main_DG.Rows(RowNo).Cells(TG_TotalAmt.Name).Value)
                            De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1
                        End If
                    End If
                End If

            Next

            ' Numbered slots 1 to 5 follow the same accumulate-by-key pattern with no state
            ' condition. They read rates from Tax1_Per to Tax5_Per and amounts from the columns
            ' named by TaxName_1 to TaxName_5.
            If (Val(Tax1_Priority.Text) <> 0) And (Len(Trim(Tax1ComboBox.Text))) > 0 And (Val(Tax1CB.Text)) > 100 Then
                TaxName1 = Tax1ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Tax1_Per").Value)
                TaxColumnName = TaxName_1.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax1CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    ' For example, item rows with 18 and 12 in this slot's column at the same rate
                    ' give one summary row of 30. A different rate on one row starts its own row.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' This second numbered slot reads its rate from Tax2_Per.
            If (Val(Tax2_Priority.Text) <> 0) And (Len(Trim(Tax2ComboBox.Text))) > 0 And (Val(Tax2CB.Text)) > 100 Then
                TaxName1 = Tax2ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Tax2_Per").Value)
                TaxColumnName = TaxName_2.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax2CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' This third numbered slot reads its rate from Tax3_Per.
            If (Val(Tax3_Priority.Text) <> 0) And (Len(Trim(Tax3ComboBox.Text))) > 0 And (Val(Tax3CB.Text)) > 100 Then
                TaxName1 = Tax3ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Tax3_Per").Value)
                TaxColumnName = TaxName_3.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax3CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' This fourth numbered slot reads its rate from Tax4_Per.
            If (Val(Tax4_Priority.Text) <> 0) And (Len(Trim(Tax4ComboBox.Text))) > 0 And (Val(Tax4CB.Text)) > 100 Then
                TaxName1 = Tax4ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Tax4_Per").Value)
                TaxColumnName = TaxName_4.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax4CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

            ' This fifth numbered slot reads its rate from Tax5_Per. Slots run in a fixed order
            ' for every item row, so summary rows appear in order of each key's first occurrence.
            If (Val(Tax5_Priority.Text) <> 0) And (Len(Trim(Tax5ComboBox.Text))) > 0 And (Val(Tax5CB.Text)) > 100 Then
                TaxName1 = Tax5ComboBox.Text
                TaxPer1 = Val(De_Item_Main_Generator_DG.Rows(X).Cells("Tax5_Per").Value)

                TaxColumnName = TaxName_5.Text

                K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)

                If K2 = -1 Then
                    De_SplitTax_ListBox.Items.Add(TaxName1 & "-" & TaxPer1)
                    K2 = De_SplitTax_ListBox.FindStringExact(TaxName1 & "-" & TaxPer1)
                    De_SplitTax__DataGridView.Rows.Add(1)
                End If
                If K2 <> -1 Then
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_AcNo.Name).Value = Val(Tax5CB.Text)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_TaxName.Name).Value = TaxName1
                    ' After the last item row, each slot row holds the sum over all item rows that
                    ' shared its name and rate.
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value = Val(De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Amount.Name).Value) + Val(De_Item_Main_Generator_DG.Rows(X).Cells(TaxColumnName).Value)
                    De_SplitTax__DataGridView.Rows(K2).Cells(De_Split_Tax_Percent.Name).Value = TaxName1 & " @ " & TaxPer1 & "%"
                End If
            End If

        Next

    End Sub

End Class
