Imports System.Linq

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ' ---- reference fields (De_Main_DataGridView) and their help list ----
    Private Sub De_Main_DataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_DataGridView.CellEndEdit
        De_Main_DatagridView_EndEdit(e.ColumnIndex, e.RowIndex)
    End Sub

    ''' <summary>
    ''' A field with a help cell lists the values used before in that einv_main column (ALL: every
    ''' client's, otherwise this client's), newest first, in Ref_Help_ListBox.
    ''' </summary>
    Private Sub De_Main_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_DataGridView.CellEnter
        Ref_Help_ListBox.Items.Clear()
        If e.RowIndex < 0 Then Exit Sub
        Dim Col As String = Cs(De_Main_DataGridView.Rows(e.RowIndex).Cells(DeF_DbName.Name).Value)
        Dim Help As String = UCase(Cs(De_Main_DataGridView.Rows(e.RowIndex).Cells(Def_HelpCell.Name).Value))
        If Help = "" OrElse Not Trans_TableColumns(Trim(Trans_md_transaction_main_Form)).ContainsKey(Col) Then Exit Sub
        Dim Sql As String = "SELECT DISTINCT " & Col & " FROM " & Trim(Trans_md_transaction_main_Form) & " WHERE " & Col & " IS NOT NULL" & If(Help = "ALL", "", " AND Clientid=@p0") & " ORDER BY " & Col & " DESC LIMIT 200"
        For Each R As DataRow In Param_Table(Sql, ClientID_Module).Rows
            If Cs(R(0)) <> "" Then Ref_Help_ListBox.Items.Add(If(TypeOf R(0) Is Date, CDate(R(0)).ToString("dd/MM/yyyy"), Cs(R(0))))
        Next
        Ref_Help_ListBox.Visible = Ref_Help_ListBox.Items.Count > 0
        Ref_Help_ListBox.BringToFront()
    End Sub

    Private Sub Ref_Help_Take()
        If Ref_Help_ListBox.SelectedIndex < 0 Or De_Main_DataGridView.CurrentCell Is Nothing Then Exit Sub
        Dim R As Integer = De_Main_DataGridView.CurrentCell.RowIndex
        De_Main_DataGridView.Rows(R).Cells(DeF_Value.Name).Value = Ref_Help_ListBox.SelectedItem.ToString
        De_Main_DatagridView_EndEdit(DeF_Value.Index, R)
    End Sub

    Private Sub Ref_Help_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles Ref_Help_ListBox.DoubleClick
        Ref_Help_Take()
    End Sub

    Private Sub Ref_Help_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Ref_Help_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : Ref_Help_Take() : De_Main_DataGridView.Focus()
    End Sub

    Private Sub De_Main_BEnd_DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles De_Main_BEnd_DataGridView.DataError, De_PrintSetup_Main_DataGridView1.DataError
        ' A saved value missing from a combo column's list is kept as text instead of stopping.
        e.ThrowException = False
    End Sub

    ''' <summary>Ctrl+Delete removes the chosen layout row.</summary>
    Private Sub Layout_Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Main_BEnd_DataGridView.KeyDown, De_PrintSetup_Main_DataGridView1.KeyDown
        Dim G As DataGridView = CType(sender, DataGridView)
        If e.KeyCode = Keys.Delete And e.Modifiers = Keys.Control AndAlso G.CurrentRow IsNot Nothing AndAlso Not G.CurrentRow.IsNewRow Then G.Rows.Remove(G.CurrentRow) : e.Handled = True
    End Sub

    ''' <summary>A resized item column keeps its width in the Product setting.</summary>
    Private Sub De_Item_Main_Generator_DG_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles De_Item_Main_Generator_DG.ColumnWidthChanged
        For Each R As DataGridViewRow In De_Item_Setting_DataGridView.Rows
            If Not R.IsNewRow AndAlso Cs(R.Cells(De_It_DBName.Name).Value) = e.Column.Name Then R.Cells(De_It_Width.Name).Value = e.Column.Width
        Next
    End Sub

    Private Sub De_Item_Main_Generator_DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Main_Generator_DG.CellDoubleClick
        If e.RowIndex >= 0 Then GRow = e.RowIndex : ProductGroupBox2.Visible = True : ProductGroupBox2.BringToFront()
    End Sub

    ' ---- copies to print: the option boxes follow the print setting and back ----
    Private Sub Copies_CheckedChanged(sender As Object, e As EventArgs) Handles De_OP_1_CheckBox.CheckedChanged, De_OP_2_CheckBox.CheckedChanged, De_OP_3_CheckBox.CheckedChanged, De_OP_4_CheckBox.CheckedChanged, De_OP_5_CheckBox.CheckedChanged, De_Prn_Original.CheckedChanged, De_Prn_Duplicate.CheckedChanged, De_Prn_Triplicate.CheckedChanged, De_Prn_Transporter.CheckedChanged, De_Prn_Extra.CheckedChanged
        Dim OP() As CheckBox = {De_OP_1_CheckBox, De_OP_2_CheckBox, De_OP_3_CheckBox, De_OP_4_CheckBox, De_OP_5_CheckBox}
        Dim Prn() As CheckBox = {De_Prn_Original, De_Prn_Duplicate, De_Prn_Triplicate, De_Prn_Transporter, De_Prn_Extra}
        Dim i As Integer = Array.IndexOf(OP, sender)
        If i >= 0 Then
            If Prn(i).Checked <> OP(i).Checked Then Prn(i).Checked = OP(i).Checked
        Else
            i = Array.IndexOf(Prn, sender)
            If i >= 0 AndAlso OP(i).Checked <> Prn(i).Checked Then OP(i).Checked = Prn(i).Checked
        End If
    End Sub

    ' ---- colours of the two grids (saved with the Other Main setting) ----
    Private Sub De_TranMain_BG_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles De_TranMain_BG_ComboBox.SelectedIndexChanged, De_TranMain_BG_ComboBox.Leave
        If De_TranMain_BG_ComboBox.Text.StartsWith("#") Then De_Main_DataGridView.DefaultCellStyle.BackColor = ConvertToRbg(De_TranMain_BG_ComboBox.Text)
    End Sub

    Private Sub De_ItemGrid_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles De_ItemGrid_ComboBox.SelectedIndexChanged, De_ItemGrid_ComboBox.Leave
        If De_ItemGrid_ComboBox.Text.StartsWith("#") Then De_Item_Main_Generator_DG.DefaultCellStyle.BackColor = ConvertToRbg(De_ItemGrid_ComboBox.Text)
    End Sub

    Private Sub Other_Setting_Save_Click(sender As Object, e As EventArgs) Handles De_SaveBG_Button.Click, PLS_SaveSetting_Btn.Click
        Save_Other_Setting(1)
    End Sub

    Private Sub Save_Button_De_MIt_Click(sender As Object, e As EventArgs) Handles Save_Button_De_MIt.Click
        Save_De_MasterItem_Setup_DG()
        Show_De_MasterItem_Setup_DG()
    End Sub

    Private Sub TaxMethod_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxMethod_CB.SelectedIndexChanged
        ' Load sets the method before the totals grid exists, then loads the tax rows itself and marks "Change".
        If TaxLabel_Change.Text <> "Change" Then Exit Sub
        Show_SaveTaxSetting()
        De_Calculate()
    End Sub

    Private Sub GST_Options_CheckedChanged(sender As Object, e As EventArgs) Handles GST_E_Invoice_CB.CheckedChanged, GST_DC_EWay_Bill.CheckedChanged
        EWayorEInv_Btn.Enabled = GST_E_Invoice_CB.Checked Or GST_DC_EWay_Bill.Checked
        If GST_DC_EWay_Bill.Checked Then EWayorEInv_Btn.Text = "E Way" Else If GST_E_Invoice_CB.Checked Then EWayorEInv_Btn.Text = "E Inv"
    End Sub

    ' ---- pending list options ----
    Private Sub PLS_CheckedChanged(sender As Object, e As EventArgs) Handles PLS_POC_Cbx.CheckedChanged, PLS_POV_Cbx.CheckedChanged, PLS_InDC_Cbx.CheckedChanged
        PL_POC_Cbx.Checked = PLS_POC_Cbx.Checked : PL_POV_Cbx.Checked = PLS_POV_Cbx.Checked : PL_InDC_Cbx.Checked = PLS_InDC_Cbx.Checked
    End Sub

    Private Sub PL_Filter_Changed(sender As Object, e As EventArgs) Handles PL_POC_Cbx.CheckedChanged, PL_POV_Cbx.CheckedChanged, PL_InDC_Cbx.CheckedChanged, PL_OutDC_Cbx.CheckedChanged, PL_SOutDC_Cbx.CheckedChanged, PL_From_Date_DTP.ValueChanged
        If Other_Reference_GBx.Visible Then Open_PendingList()
    End Sub

    ''' <summary>The pending list shows the second and third item names when set.</summary>
    Private Sub PLS_Item_V_CheckedChanged(sender As Object, e As EventArgs) Handles PLS_Item02_V_ChBx.CheckedChanged, PLS_Item03_V_ChBx.CheckedChanged
        PLD_ItemName02.Visible = PLS_Item02_V_ChBx.Checked
        PLD_ItemName03.Visible = PLS_Item03_V_ChBx.Checked
    End Sub

    ' ---- document header fields ----
    Private Sub DocumentType_CB_TextChanged(sender As Object, e As EventArgs) Handles DocumentType_CB.TextChanged, DocumentType_CB.SelectedIndexChanged
        Td_document_type.Text = DocumentType_CB.Text
    End Sub

    ''' <summary>SEZ and export supply are inter-state (IGST) and use the export path of the e-invoice.</summary>
    Private Sub Trn_SupplyType_Cbx_TextChanged(sender As Object, e As EventArgs) Handles Trn_SupplyType_Cbx.TextChanged, Trn_SupplyType_Cbx.SelectedIndexChanged
        Td_supply_type.Text = Trn_SupplyType_Cbx.Text
        BSSorEED = If(UCase(Trn_SupplyType_Cbx.Text).StartsWith("EXP"), 456, 123)
        If ActivateADD01 = 0 And De_Total_DataGridView4.Rows.Count > 0 Then De_Calculate()
    End Sub

    ''' <summary>The first two digits of a GSTIN are the party's state code.</summary>
    Private Sub J_GSTNo_Leave(sender As Object, e As EventArgs) Handles J_GSTNo.Leave
        J_GSTNo.Text = UCase(Trim(J_GSTNo.Text))
        If J_GSTNo.Text.Length = 15 AndAlso IsNumeric(J_GSTNo.Text.Substring(0, 2)) AndAlso Val(State_Code.Text) <> Val(J_GSTNo.Text.Substring(0, 2)) Then State_Code.Text = J_GSTNo.Text.Substring(0, 2)
    End Sub

    Private Sub ExchangeValue_TB_Leave(sender As Object, e As EventArgs) Handles ExchangeValue_TB.Leave
        ExchangeValue_TB.Text = CStr(Val(ExchangeValue_TB.Text))
        De_Calculate()
    End Sub

    ''' <summary>The head-panel copies of exchange value and country code feed the export details.</summary>
    Private Sub ExchangeValue_2_TB_TextChanged(sender As Object, e As EventArgs) Handles ExchangeValue_2_TB.TextChanged, ExchangeValue_2_TB.Leave
        If ExchangeValue_TB.Text <> ExchangeValue_2_TB.Text Then ExchangeValue_TB.Text = ExchangeValue_2_TB.Text
    End Sub

    Private Sub ED_country_2_code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ED_country_2_code.SelectedIndexChanged
        ED_country_code.Text = ED_country_2_code.Text
    End Sub

    Private Sub ED_ship_bill_date_DTP_ValueChanged(sender As Object, e As EventArgs) Handles ED_ship_bill_date_DTP.ValueChanged
        ED_ship_bill_date.Text = ED_ship_bill_date_DTP.Value.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub ED_export_duty_Leave(sender As Object, e As EventArgs) Handles ED_export_duty.Leave
        ED_export_duty.Text = CStr(Val(ED_export_duty.Text))
    End Sub

    ''' <summary>Reads the party and product masters again (after they were changed elsewhere).</summary>
    Private Sub Refresh_Button_Click(sender As Object, e As EventArgs) Handles Refresh_Button.Click, Cust_Update_Button.Click
        Fill_CustomerDATA()
        ShowHelpSetting(1)
        HSN_SAC_Refresh()
        LoadMainItemData()
    End Sub

    Private Sub ClosePrintPage_Label_Click(sender As Object, e As EventArgs) Handles ClosePrintPage_Label.Click
        PrintPage_OuterView.Visible = False
    End Sub

    Private Sub ErrLabel_Click(sender As Object, e As EventArgs) Handles ErrLabel.Click
        ErrLabel.Visible = False
    End Sub

End Class
