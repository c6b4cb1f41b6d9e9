' Moves item records between the shared ALLView grids and this item master form, and keeps the
' form's tax display and multi-field grid in step with what is typed. getItemData loads a row by
' item code, ClearWay resets the form for a new or cloned item, and both end by putting focus on
' TextBox5. Tax lookups go through CheckDataChanged, then CheckAvail_hSn, then
' CheckTaxinShowTax_LB, which read rates from ALLView.HSN_DataGridViewPP by matching a key in
' ALLView.HSN_ListBox. Typing an item code fires TextBox8_TextChanged, which refreshes the barcode
' source text and rebuilds ItemMultiField_DG from NewDataGridView2.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class MasterItem
    Inherits Form

    ''' <summary>
    ''' way = 2 loads an existing item as a template: every field is filled first, then the code,
    ''' barcode, BP code fields and EOF are blanked so the rest can be saved as a new item.
    ''' </summary>
    Private Sub getItemData(ByVal way As Integer)
        Dim i As Integer
        ' The list box position is used directly as the row index in Item_DataGridView, so both
        ' must hold the items in the same order; the same variable is reused below as the combo
        ' loop counter.
        i = ALLView.ListItemCode.FindStringExact(TextBox8.Text)
        TextBox8.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemCode").Value
        TextBox11.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemBarcodeNo").Value
        BCodeAdd_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("BCodeAdd").Value
        TextBox9.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemBPCode").Value
        TextBox10.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemBPCodeNo").Value
        EOFComboBox.Text = ALLView.Item_DataGridView.Rows(i).Cells("EOF").Value

        TextBox5.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemName").Value
        TextBox6.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemNameLocalLanguage").Value 'ItemNameLocalLanguage
        TextBox7.Text = ALLView.Item_DataGridView.Rows(i).Cells("ItemNameLocalLangEng").Value '(ItemNameLocalLangEng)
        TextBox13.Text = ALLView.Item_DataGridView.Rows(i).Cells("MSP").Value
        TextBox12.Text = ALLView.Item_DataGridView.Rows(i).Cells("MRP").Value
        TariffNo.Text = ALLView.Item_DataGridView.Rows(i).Cells("TariffNo").Value

        Field_1_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("Field1").Value
        Field_2_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("Field2").Value
        Field_3_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("Field3").Value


        SP1_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("SPrice01").Value
        SP2_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("SPrice02").Value
        SP3_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("SPrice03").Value
        Warranty_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("Warranty").Value
        StockRemind_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("StockRemind").Value
        HSN_RefNo_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("HSN_Ref").Value
        ' The loaded item's own opening stock, kept unless "Update Open Stock" is ticked again.
        OpenStock_TB.Text = Val(ALLView.Item_DataGridView.Rows(i).Cells("Stock").Value & "")
        UpDateOpenStockCheckBox.Checked = False

        ' Only a non-null HSN2nd replaces the text; on DBNull the box keeps whatever it already
        ' held.
        If IsDBNull(ALLView.Item_DataGridView.Rows(i).Cells("HSN2nd").Value) Then
        Else
            HSN2nd_TB.Text = ALLView.Item_DataGridView.Rows(i).Cells("HSN2nd").Value
        End If



        ' ComboBox2 is picked by the first two characters of the BP code and ComboBox3 by
        ' characters three and four, each by a case-sensitive compare: for a BP code "0512",
        ' ComboBox2 gets the first item starting "05" and ComboBox3 the first starting "12".
        For i = 0 To ComboBox2.Items.Count - 1
            If StrComp(Mid(ComboBox2.Items(i), 1, 2), Mid(TextBox9.Text, 1, 2), CompareMethod.Binary) = 0 Then
                ComboBox2.Text = ComboBox2.Items(i).ToString
                Exit For
            End If
        Next

        For i = 0 To ComboBox3.Items.Count - 1
            If StrComp(Mid(ComboBox3.Items(i), 1, 2), Mid(TextBox9.Text, 3, 2), CompareMethod.Binary) = 0 Then
                ComboBox3.Text = ComboBox3.Items(i).ToString
                Exit For
            End If
        Next

        ' This runs after the combo matching, so the groups still follow the source item even
        ' though its BP code is then cleared.
        If way = 2 Then
            TextBox8.Text = ""
            TextBox11.Text = ""
            BCodeAdd_TB.Text = ""
            TextBox9.Text = ""
            TextBox10.Text = ""
            EOFComboBox.Text = "NO"
        End If

        TextBox5.Focus()
        ' The start lies past any ordinary name length, so the selection clamps to the end of the
        ' text and the caret sits after the name.
        TextBox5.Select(100, 100)
    End Sub

    ''' <summary>
    ''' Full reset for a brand-new item, subject to the keep checkboxes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ClearWay(1)

    End Sub

    ''' <summary>
    ''' Clone keeps every descriptive field and clears only the identity fields, so the current item
    ''' can be saved again under a new code.
    ''' </summary>
    Private Sub Clone_Btn_Click(sender As Object, e As EventArgs) Handles Clone_Btn.Click

        ClearWay(0)

    End Sub

    ''' <summary>
    ''' cloneM = 1 clears each descriptive field unless its ClearCB_ box is ticked, and a ticked box
    ''' keeps the value; cloneM = 0 skips all of these. Code, barcode, BP codes, opening stock, EOF
    ''' and HSN2nd are reset in both modes.
    ''' </summary>
    Private Sub ClearWay(ByVal cloneM As Integer)
        TextBox8.Text = ""
        OpenStock_TB.Text = "0"
        If ClearCB_Name.Checked = False And cloneM = 1 Then
            TextBox5.Text = ""
        End If

        If ClearCB_LL.Checked = False And cloneM = 1 Then
            TextBox6.Text = ""
        End If

        If ClearCB_LE.Checked = False And cloneM = 1 Then
            TextBox7.Text = ""
        End If

        TextBox11.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""

        If ClearCB_MRP.Checked = False And cloneM = 1 Then
            TextBox12.Text = ""
        End If

        If ClearCB_MSP.Checked = False And cloneM = 1 Then
            TextBox13.Text = ""
        End If

        ' A cleared tariff falls back to the default HSN and reference rather than blank, and
        ' Field3 below falls back to "NOS".
        If ClearCB_Tariff.Checked = False And cloneM = 1 Then
            TariffNo.Text = DefaultHSN_TB.Text
            HSN_RefNo_TB.Text = DefaultHsn_Ref.Text
        End If

        If ClearCB_F1.Checked = False And cloneM = 1 Then
            Field_1_TB.Text = ""
        End If

        If ClearCB_F2.Checked = False And cloneM = 1 Then
            Field_2_TB.Text = ""
        End If

        If ClearCB_F3.Checked = False And cloneM = 1 Then
            Field_3_TB.Text = "NOS"
        End If


        If ClearCB_SP1.Checked = False And cloneM = 1 Then
            SP1_TB.Text = ""
        End If
        If ClearCB_SP2.Checked = False And cloneM = 1 Then
            SP2_TB.Text = ""
        End If
        If ClearCB_SP3.Checked = False And cloneM = 1 Then
            SP3_TB.Text = ""
        End If
        If ClearCB_Wrt.Checked = False And cloneM = 1 Then
            Warranty_TB.Text = ""
        End If
        If ClearCB_SRemind.Checked = False And cloneM = 1 Then
            StockRemind_TB.Text = ""
        End If

        EOFComboBox.Text = "NO"

        CloseHsnButton8.PerformClick()


        ' Rebuilds the barcode list from NewDataGridView2, trimmed and upper-cased, so later
        ' barcode checks see the current data.
        If CheckBox_AutoDigitBarcode.Checked = True Then
            BarCode_ListBox.Items.Clear()
            For i = 0 To NewDataGridView2.RowCount - 1
                BarCode_ListBox.Items.Add(UCase(Trim(NewDataGridView2.Rows(i).Cells("ItemBarcodeNo").Value)))
            Next

        End If

        HSN2nd_TB.Text = Default2ndHsn_tb.Text


        ' Focus moves to the name only when both group combos already hold a value.
        If Len(Trim(ComboBox2.Text)) > 0 And Len(Trim(ComboBox3.Text)) > 0 Then
            TextBox5.Focus()
            TextBox5.Select(100, 100)

        End If

        ProductMulti_CheckBox1.Checked = False
        ItemMultiField_DG.Rows.Clear()
        ItemMultiField_DG.Visible = False

        ' CheckDataChanged may show the HSN help box when the tariff is unknown, so it is hidden
        ' again afterwards.
        CheckDataChanged()
        HSN_HelpGroupBox1.Visible = False


    End Sub

    ''' <summary>
    ''' Same lookup as CheckTaxinShowTax_LB but labels the result "2ndHSN". The key is
    ''' "&lt;code&gt;-0" when multi-tax is off, or "&lt;code&gt;-&lt;ref&gt;" when on: HSN 8471 with
    ''' reference text "02" gives "8471-2". A zero code or no match leaves the outputs unchanged.
    ''' </summary>
    Private Sub CheckTaxinShowTax_LB_2nd(ByVal Cvalue As Integer)
        With ALLView
            If EnableHSNMultiTax_Boolean_Module = False Then

                If Cvalue <> 0 Then 'need value otherwise error
                    Dim rowIndex As Integer = .HSN_ListBox.FindStringExact(Trim(Cvalue) & "-0")

                    If rowIndex <> ListBox.NoMatches Then
                        ' Dec01 to Dec05 hold CGST, SGST, IGST, additional cess and cess, read by
                        ' the list box index, so HSN_ListBox and HSN_DataGridViewPP must share row
                        ' order.
                        Dim CGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec01").Value)
                        Dim SGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec02").Value)
                        Dim IGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec03").Value) 'Dec03
                        Dim ACess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec04").Value)
                        Dim Cess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec05").Value)
                        MM_CGST.Text = CGST
                        MM_SGST.Text = SGST
                        MM_IGST.Text = IGST
                        ShowTax_LB.Text = "2ndHSN CGST = " & CGST & "  SGST=" & SGST & "  IGST=" & IGST & " A_Cess=" & ACess & " Cess=" & Cess
                        ShowTax_LB.Visible = True

                    End If
                End If
            ElseIf EnableHSNMultiTax_Boolean_Module = True Then
                If Cvalue <> 0 Then 'need value otherwise error
                    Dim rowIndex As Integer = .HSN_ListBox.FindStringExact(Trim(Cvalue) & "-" & Trim(Val(HSN_RefNo_TB.Text)))

                    If rowIndex <> ListBox.NoMatches Then
                        Dim CGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec01").Value)
                        Dim SGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec02").Value)
                        Dim IGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec03").Value) 'Dec03
                        Dim ACess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec04").Value)
                        Dim Cess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec05").Value)
                        MM_CGST.Text = CGST
                        MM_SGST.Text = SGST
                        MM_IGST.Text = IGST
                        ShowTax_LB.Text = "2ndHSN CGST = " & CGST & "  SGST=" & SGST & "  IGST=" & IGST & " A_Cess=" & ACess & " Cess=" & Cess
                        ShowTax_LB.Visible = True

                    End If

                End If

            End If


        End With
    End Sub

    ''' <summary>
    ''' Blanks the previous rates first, so a tariff that matches nothing shows no stale tax.
    ''' </summary>
    Private Sub CheckDataChanged()
        ShowTax_LB.Text = ""
        MM_CGST.Text = ""
        MM_SGST.Text = ""
        MM_IGST.Text = ""
        HSN_HelpGroupBox1.BringToFront() : Help_HSNText.Text = TariffNo.Text
        CheckAvail_hSn()
    End Sub

    ''' <summary>
    ''' Known tariff: white box and rates from the HSN master. Unknown tariff: orange-red box and
    ''' the help box shown, then a numeric fallback search of HsnSac_DataGridView.
    ''' </summary>
    Private Sub CheckAvail_hSn()
        Dim rowIndex As Integer = 0
        rowIndex = TariffNo.FindStringExact(TariffNo.Text)


        If rowIndex <> ListBox.NoMatches Then
            TariffNo.BackColor = Color.White
            ShowTax_LB.Visible = True
            ShowTax_LB.BringToFront()
            ' Val returns a Double that is converted to the Integer parameter, so a tariff with a
            ' fractional part is rounded.
            CheckTaxinShowTax_LB(Val(TariffNo.Text))
            TariffNo.ForeColor = Color.Black
            If HSN_HelpGroupBox1.Visible = True Then
            Else
                HSN_HelpGroupBox1.Visible = False
            End If

        Else
            TariffNo.BackColor = Color.OrangeRed
            TariffNo.ForeColor = Color.White
            HSN_HelpGroupBox1.Visible = True

        End If


        ' Codes are compared with Val, so "08471" matches a row coded 8471; this fallback has no
        ' cess data and reports both cess values as zero.
        If rowIndex = -1 And Val(TariffNo.Text) > 0 Then
            For i = 0 To HsnSac_DataGridView.Rows.Count - 1
                If Val(TariffNo.Text) = Val(HsnSac_DataGridView.Rows(i).Cells(KCode.Name).Value) Then
                    Dim CGST As Double = Val(HsnSac_DataGridView.Rows(i).Cells(KCGST.Name).Value)
                    Dim SGST As Double = Val(HsnSac_DataGridView.Rows(i).Cells(KSGST.Name).Value)
                    Dim IGST As Double = Val(HsnSac_DataGridView.Rows(i).Cells(KIGST.Name).Value)
                    Dim ACess As Double = 0
                    Dim Cess As Double = 0
                    MM_CGST.Text = CGST
                    MM_SGST.Text = SGST
                    MM_IGST.Text = IGST
                    ShowTax_LB.Visible = True
                    ShowTax_LB.BringToFront()
                    ShowTax_LB.Text = " CGST = " & CGST & "  SGST=" & SGST & "  IGST=" & IGST & " A_Cess=" & ACess & " Cess=" & Cess
                    Exit For
                End If

            Next
        End If


    End Sub

    Private Sub CheckTaxinShowTax_LB(ByVal Cvalue As Integer)
        With ALLView
            If EnableHSNMultiTax_Boolean_Module = False Then
                If Cvalue <> 0 Then 'need value otherwise error
                    Dim rowIndex As Integer = .HSN_ListBox.FindStringExact(Trim(Cvalue) & "-0")

                    If rowIndex <> ListBox.NoMatches Then
                        Dim CGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec01").Value)
                        Dim SGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec02").Value)
                        Dim IGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec03").Value) 'Dec03
                        Dim ACess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec04").Value)
                        Dim Cess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec05").Value)
                        MM_CGST.Text = CGST
                        MM_SGST.Text = SGST
                        MM_IGST.Text = IGST
                        ShowTax_LB.Text = " CGST = " & CGST & "  SGST=" & SGST & "  IGST=" & IGST & " A_Cess=" & ACess & " Cess=" & Cess
                        ShowTax_LB.Visible = True

                    End If
                End If
            ElseIf EnableHSNMultiTax_Boolean_Module = True Then
                If Cvalue <> 0 Then 'need value otherwise error
                    Dim rowIndex As Integer = .HSN_ListBox.FindStringExact(Trim(Cvalue) & "-" & Trim(Val(HSN_RefNo_TB.Text)))

                    If rowIndex <> ListBox.NoMatches Then
                        Dim CGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec01").Value)
                        Dim SGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec02").Value)
                        Dim IGST As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec03").Value) 'Dec03
                        Dim ACess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec04").Value)
                        Dim Cess As Double = Val(.HSN_DataGridViewPP.Rows(rowIndex).Cells("Dec05").Value)
                        MM_CGST.Text = CGST
                        MM_SGST.Text = SGST
                        MM_IGST.Text = IGST
                        ShowTax_LB.Text = " CGST = " & CGST & "  SGST=" & SGST & "  IGST=" & IGST & " A_Cess=" & ACess & " Cess=" & Cess
                        ShowTax_LB.Visible = True

                    End If

                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Colours the D_TariffNo cell of grid row i white or orange-red by whether the text is in the
    ''' TariffNo list; blank text leaves the colour as it was.
    ''' </summary>
    Private Sub CheckAvail_hSn_DG(ByVal TariffNoText As String, ByVal i As Integer)
        If Len(Trim(TariffNoText)) > 0 Then
            Dim rowIndex As Integer = 0
            rowIndex = TariffNo.FindStringExact(TariffNoText, -1)


            If rowIndex <> ListBox.NoMatches Then
                ItemManipulation_DataGridView1.Rows(i).Cells("D_TariffNo").Style.BackColor = Color.White
            Else
                ItemManipulation_DataGridView1.Rows(i).Cells("D_TariffNo").Style.BackColor = Color.OrangeRed

            End If
        End If

    End Sub


    ''' <summary>
    ''' An empty code (new item) gives a Honeydew background and a filled code gives MistyRose. The
    ''' multi-field grid is then rebuilt from scratch.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        Fill_Barcode_Text()

        If Len(Trim(TextBox8.Text)) = 0 Then
            TabPage1.BackColor = Color.Honeydew
            LoginPanel1.BackColor = Color.Honeydew
        Else
            TabPage1.BackColor = Color.MistyRose
            LoginPanel1.BackColor = Color.MistyRose
        End If
        ItemMultiField_DG.Rows.Clear()

        Dim j As Integer = 0
        Dim MM As String = ""
        Dim ColumnNamex As String = ""
        Dim ceiLenCL1 As Integer = Len(Trim(ClientID_Module))
        Dim ceiLenCL2 As Integer = Len(Trim(TextBox8.Text))
        Dim FoundNo As Integer = 0

        For i = 0 To NewDataGridView2.Rows.Count - 1

            ' Multi-field rows are those with the exact item code (case-sensitive) and a ClientID
            ' equal to the negative of ClientID_Module.
            If StrComp(NewDataGridView2.Rows(i).Cells("ItemCode").Value, TextBox8.Text, CompareMethod.Binary) = 0 And
                Val(NewDataGridView2.Rows(i).Cells("ClientID").Value) = ClientID_Module * -1 Then

                ItemMultiField_DG.Rows.Add(1)
                ' Each Mul_ column copies the NewDataGridView2 column of the same name without the
                ' prefix; Mul_No is the exception.
                For k = 0 To ItemMultiField_DG.ColumnCount - 1
                    ColumnNamex = ItemMultiField_DG.Columns.Item(k).Name
                    MM = ColumnNamex.Replace("Mul_", "")

                    If StrComp("Mul_No", ColumnNamex, CompareMethod.Binary) = 0 Then
                        ' Mul_No is read from UniqueKey starting after the client ID length plus
                        ' code length plus five: client ID "12" and code "A100" start at position
                        ' 11, and Val turns the rest into the number.
                        ItemMultiField_DG.Rows(j).Cells(ColumnNamex).Value = Val(Mid(Trim(NewDataGridView2.Rows(i).Cells("UniqueKey").Value), ceiLenCL1 + ceiLenCL2 + 3 + 2, Len(Trim(NewDataGridView2.Rows(i).Cells("UniqueKey").Value))))
                    Else
                        ItemMultiField_DG.Rows(j).Cells(ColumnNamex).Value = NewDataGridView2.Rows(i).Cells(MM).Value
                    End If
                Next k
                ' j tracks the row just added, because grid rows are filled in order from zero.
                j = j + 1
            End If

        Next i
        ' With no code, the multi-product controls are hidden; otherwise their visibility is left
        ' unchanged.
        If Len(Trim(TextBox8.Text)) = 0 Then
            MultiProduct_Button.Visible = False
            Multi_GroupBox.Visible = False

        Else
        End If
    End Sub

    ''' <summary>
    ''' The unchecked radio button encodes the barcode number in TextBox11, and the checked one
    ''' encodes the item code in TextBox8.
    ''' </summary>
    Private Sub Fill_Barcode_Text()
        If ItemBarcodeRadioButton.Checked = False Then
            txtDataToEncode.Text = TextBox11.Text
        Else
            txtDataToEncode.Text = TextBox8.Text
        End If
    End Sub


End Class
