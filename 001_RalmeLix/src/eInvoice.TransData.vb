Imports System.Linq

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One invdm_setting01 row: FStr01 = Section, FStr02.. from FStr (every FStr column gets text,
    ''' even empty, because the loaders read them into Strings), Int01.. and Dec01.. as given.
    ''' </summary>
    Private Sub Trans_SettingRow(ByVal Table As String, ByVal UniqueKey As String, ByVal Section As String, ByVal FStr() As String, Optional ByVal Ints() As Integer = Nothing, Optional ByVal Decs() As Double = Nothing, Optional ByVal FStrText As String = "")
        Dim N As New List(Of String), V As New List(Of Object)
        N.Add("FStr01") : V.Add(Section)
        For i As Integer = 2 To 30
            N.Add("FStr" & Format(i, "00")) : V.Add(If(FStr IsNot Nothing AndAlso i - 2 < FStr.Length, If(FStr(i - 2), ""), ""))
        Next
        For i As Integer = 1 To 5
            N.Add("Int0" & i) : V.Add(If(Ints IsNot Nothing AndAlso i - 1 < Ints.Length, Ints(i - 1), 0))
            N.Add("Dec0" & i) : V.Add(If(Decs IsNot Nothing AndAlso i - 1 < Decs.Length, Decs(i - 1), 0))
        Next
        N.Add("SLNo1") : V.Add("") : N.Add("SLNo2") : V.Add("")
        N.Add("FStrText") : V.Add(FStrText) : N.Add("Transaction_FStr") : V.Add(Current_Master.Text)
        N.Add("UniqueKey") : V.Add(UniqueKey) : N.Add("ClientID") : V.Add(Val(ClientID_Module))
        Param_Insert(Table, N.ToArray(), V.ToArray())
    End Sub

    Private Shared Function OnOff(ByVal c As CheckBox) As String
        Return If(c.Checked, "1", "0")
    End Function
    Private Shared Function OnOff(ByVal c As RadioButton) As String
        Return If(c.Checked, "1", "0")
    End Function
    Private Shared Function OnOffI(ByVal c As CheckBox) As Integer
        Return If(c.Checked, 1, 0)
    End Function

    ''' <summary>
    ''' Saves the Other Main settings as the six rows Show_Other_Setting reads back under
    ''' "Save_Other_Setting|-|master|-|client". Way 1 tells the user when done.
    ''' </summary>
    Private Sub Save_Other_Setting(ByVal Way As Integer)
        Dim K As String = "Save_Other_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Const T As String = "invdm_setting01"
        Param_Execute("Delete from " & T & " Where Uniquekey=@p0", K)
        Trans_SettingRow(T, K, Trim(Enable_Total_Help_CB.Name), {Total_help_TB_01.Text, Total_help_TB_02.Text, Total_help_TB_03.Text, Total_help_TB_04.Text, Total_help_TB_05.Text, Total_help_TB_06.Text, Total_help_TB_07.Text, Total_help_TB_08.Text, Total_help_TB_09.Text, Total_help_TB_10.Text, Total_help_TB_11.Text, Total_help_TB_12.Text, Total_help_TB_13.Text, Total_help_TB_14.Text, Total_help_TB_15.Text, Total_help_TB_16.Text, Total_help_TB_022.Text, Total_help_TB_041.Text, Total_help_TB_042.Text, Total_help_TB_043.Text, Total_help_TB_044.Text, Total_help_TB_045.Text, Total_help_TB_046.Text, Total_help_TB_047.Text},
            {OnOffI(Total_help_CB_01), OnOffI(Total_help_CB_02), OnOffI(Total_help_CB_03), OnOffI(Total_help_CB_04), OnOffI(Total_help_CB_05)}, {OnOffI(Total_help_CB_06), OnOffI(Total_help_CB_07), OnOffI(Total_help_CB_08), OnOffI(Total_help_CB_09), OnOffI(Total_help_CB_10)})
        Trans_SettingRow(T, K, Trim(Total_help_CB_11.Name), {Priorty_TB_01.Text, Priorty_TB_02.Text, Priorty_TB_03.Text, Priorty_TB_04.Text, Priorty_TB_05.Text, Priorty_TB_06.Text, Priorty_TB_07.Text, Priorty_TB_08.Text, Priorty_TB_09.Text, Priorty_TB_10.Text, Priorty_TB_11.Text, Priorty_TB_12.Text, Priorty_TB_13.Text, Priorty_TB_14.Text, Priorty_TB_15.Text, Priorty_TB_16.Text, Priorty_TB_022.Text, Priorty_TB_041.Text, Priorty_TB_042.Text, Priorty_TB_043.Text, Priorty_TB_044.Text, Priorty_TB_045.Text, Priorty_TB_046.Text, Priorty_TB_047.Text, Priorty_TB_101.Text},
            {OnOffI(Enable_Total_Help_CB), OnOffI(Total_help_CB_11), OnOffI(Total_help_CB_12), OnOffI(Total_help_CB_13), OnOffI(Total_help_CB_14)}, {OnOffI(Total_help_CB_15), OnOffI(Total_help_CB_16), OnOffI(Total_help_CB_022), OnOffI(Total_help_CB_041), OnOffI(Total_help_CB_042)})
        Trans_SettingRow(T, K, Trim(TaxMethod_CB.Name), {TaxMethod_CB.Text, OnOff(Total_help_CB_031), Priorty_TB_031.Text, Total_help_TB_031.Text, OnOff(Total_help_CB_032), OnOff(Total_help_CB_033), Priorty_TB_032.Text, Priorty_TB_033.Text, Total_help_TB_032.Text, Total_help_TB_033.Text},
            {OnOffI(Total_help_CB_043), OnOffI(Total_help_CB_044), OnOffI(Total_help_CB_045), OnOffI(Total_help_CB_046), OnOffI(Total_help_CB_047)}, {OnOffI(Total_help_CB_101)}, CurrencyAPI_01_Txt.Text)
        Trans_SettingRow(T, K, Trim(Setting_Tax_GroupBox.Name), {DocumentType_Set_CB.Text, "", OnOff(De_LedgerPosting_Yes_RadioButton), OnOff(De_StockValidated_Yes_RadioButton), OnOff(De_Document_In_RadioButton), OnOff(Help_PendingStatement_CheckBox), OnOff(Ledge_Rounded_CB), "", OnOff(GST_DC_EWay_Bill), OnOff(GST_E_Invoice_CB), OnOff(GSP_Production_Enable_Cbx), OnOff(EinvoiceforCheckBox), Main_DF_EBNo_CBx.Text, Main_DF_EBDt_CBx.Text, Main_DF_IRNNo_CBx.Text, GSP_EmailID_TB.Text, UPID_TB.Text, GSP_TaxNA_NE_None_CBx.Text, Set_Document_Type_CB.Text, OnOff(SODC_Control_Cbx), SODC_Selection_Cbx.Text, DocumentType_Cbx.Text, TransactionSubType_Cbx.Text, De_TranMain_BG_ComboBox.Text, De_ItemGrid_ComboBox.Text},
            {OnOffI(GST_CheckBox), OnOffI(De_Composite_Invoice_CB), OnOffI(De_TariffASHSN_CheckBox1), OnOffI(Multi_HSN_CB), OnOffI(Default_HSN2nd)}, {OnOffI(De_ShowPriceSelection_CheckBox), OnOffI(De_PriceIncludedTax_CB), OnOffI(HSNBaseInvoice_CheckBox), OnOffI(De_RateHelp_CheckBox1), OnOffI(HSNBaseNotBarcode_CheckBox)}, Field_for_Einvoice_RTB.Text)
        Trans_SettingRow(T, K, "Main_Inner_Tabpage-01", {OnOff(De_RD_Customer), OnOff(De_RD_Vendor), OnOff(De_RD_Department), OnOff(De_RD_SelectNothing), OnOff(De_Prn_Original), OnOff(De_Prn_Duplicate), OnOff(De_Prn_Triplicate), OnOff(De_Prn_Transporter), OnOff(De_Prn_Extra), OnOff(De_Prn_BW_ORI_CB), OnOff(De_Prn_BW_DUP_CB), OnOff(De_Prn_BW_TRI_CB), OnOff(De_Prn_BW_DUPE_CB), OnOff(De_Prn_BW_EXT_CB), De_Prn_Original_TextBox.Text, De_Prn_Duplicate_TextBox.Text, De_Prn_Triplicate_TextBox.Text, De_Prn_Transporter_TextBox.Text, De_Prn_Extra_TextBox.Text, OnOff(De_Auto_Unit_CheckBox), OnOff(De_Auto_Discount_CheckBox), OnOff(De_Auto_Tax_CheckBox), "", OnOff(De_Auto_NextNo_CheckBox), OnOff(De_Auto_NextNo_Save_CB), OnOff(De_Auto_SLNo_CheckBox), FontSizeComboBox.Text, FontNameComboBox.Text, RowHeightTextBox.Text},
            {OnOffI(Enable_Tray_X_Qty_Calucalte_Cbx)})
        Trans_SettingRow(T, K, "Other_Inner_Setting-000", {OnOff(PLS_POC_Cbx), OnOff(PLS_POV_Cbx), OnOff(PL_SOutDC_Cbx), OnOff(PLS_InDC_Cbx), PLS_MonthBefore_CoBx.Text, OnOff(PLS_Item02_V_ChBx), "", OnOff(PLS_Item03_V_ChBx), OnOff(Gross_With_Decimal_Cbx), "", "", "", "", "", De_PriceDefault_ComboBox.Text, UQC_ComboBox.Text, PrintMethod_Cbx_01.Text, PrintMethod_Cbx_02.Text, PrintMethod_Cbx_03.Text, PrintMethod_Cbx_04.Text, PrintMethod_Cbx_05.Text, PrintMethod_Cbx_06.Text, DualBackColor_CB.Text, OnOff(RemainStockAdjust_Cbx), BranchChange_Cbx.Text},
            {0, 0, OnOffI(ProductVsCustomer_CB)})
        If Way = 1 Then MsgBox(" Setting Saved " & Current_Master.Text)
    End Sub

    ''' <summary>
    ''' Saves the three print grids and the page options under "Print_01_Setting|-|master|-|client"
    ''' with the FStr01 tags Show_PrintSetup reads (Way 1 the current master; 2, 3 and 33 the
    ''' online-setup type; 4 the De_PrintFormat name).
    ''' </summary>
    Private Sub Save_PrintSetup(ByVal Way As Integer)
        Dim K As String = "Print_01_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Dim Tag As String = Current_Master.Text
        If Way = 2 Or Way = 3 Or Way = 33 Then Tag = "Transaction-" & De_OnlineSetup_ComboBox1.Text
        If Way = 4 Then Tag = De_PrintFormat.Text
        Const T As String = "invdm_setting01"
        Param_Execute("Delete from " & T & " Where Uniquekey=@p0", K)
        Dim Row As Func(Of DataGridViewRow, DataGridViewColumn(), String()) = Function(r, cols) cols.Select(Function(c) If(r.Cells(c.Name).Value Is Nothing OrElse IsDBNull(r.Cells(c.Name).Value), "", CStr(r.Cells(c.Name).Value))).ToArray()
        For Each r As DataGridViewRow In De_Itm_Pr_DataGridView.Rows
            If Not r.IsNewRow Then Trans_SettingRow(T, K, "Print_De_Itm_Pr_DataGridView_Setting|-|" & Tag, Row(r, {De_Itm_Pr_MainName, De_Itm_Pr_PrintYesNo, De_Itm_Pr_DataCalculate, De_Itm_Pr_Priority, De_Itm_Pr_Display, De_Itm_Pr_X, De_Itm_Pr_W, De_Itm_Pr_H, De_Itm_Pr_FontSize, De_Itm_Pr_FontName, De_Itm_Pr_FontStyle, De_Itm_Pr_FontColor, De_Itm_Pr_Alignment, De_Itm_Pr_PreText, De_Itm_Pr_DC_01, De_Itm_Pr_ADC_01, De_Itm_Pr_Mid_01, De_Itm_Pr_DC_02, De_Itm_Pr_ADC_02, De_Itm_Pr_Mid_02, De_Itm_Pr_DC_03, De_Itm_Pr_ADC_03, De_Itm_Pr_Mid_03, De_Itm_Pr_DC_04, De_Itm_Pr_ADC_04, De_Itm_Pr_Mid_04, De_Itm_Pr_DC_05, De_Itm_Pr_PostText, De_Itm_Pr_Method}))
        Next
        For Each r As DataGridViewRow In De_Pr_VC_DataGridView1.Rows
            If Not r.IsNewRow Then Trans_SettingRow(T, K, "Print_De_Pr_VC_DataGridView1_Setting|-|" & Tag, Row(r, {De_Pr_VC_TitleMain, De_Pr_VC_Title, De_Pr_VC_DBName, De_Pr_VC_X, De_Pr_VC_Y, De_Pr_VC_W, De_Pr_VC_H, De_Pr_VC_FontSize, De_Pr_VC_FontName, De_Pr_VC_FontColor, De_Pr_VC_FontStyle, De_Pr_VC_BackColor, De_Pr_VC_Alignment, De_Pr_VC_PrintorNo, De_Pr_VC_Area}))
        Next
        For Each r As DataGridViewRow In De_PrintSetup_Main_DataGridView1.Rows
            If Not r.IsNewRow Then Trans_SettingRow(T, K, "Print_De_PrintSetup_Main_DataGridView1_Setting|-|" & Tag, Row(r, {De_Print_M_DG_Type, De_Print_M_DG_Name, De_Print_M_DG_RsW_Data, De_Print_M_DG_All_Page_LastPage, De_Print_M_DG_PostFix, De_Print_M_DG_X, De_Print_M_DG_Y, De_Print_M_DG_Width, De_Print_M_DG_Height, De_Print_M_DG_FontSize, De_Print_M_DG_Font, De_Print_M_DG_FontStyle, De_Print_M_DG_FontColor, De_Print_M_DG_BG_Color, De_Print_M_DG_Alignment, De_Print_M_DG_RowAdj, De_Addl, De_Area, De_Print_M_DG_Method, De_Print_M_DG_Rectangle}), Nothing, Nothing, CStr(r.Cells(De_Print_M_DG_TextName.Name).Value))
        Next
        Dim M As String = De_Pr_M01.Name & "=|=" & De_Pr_M01.Text & "-|-" & De_Pr_M02.Name & "=|=" & De_Pr_M02.Text & "-|-" & De_Pr_M03.Name & "=|=" & De_Pr_M03.Text & "-|-" & De_Pr_M04.Name & "=|=" & De_Pr_M04.Text & "-|-" & De_Pr_M05.Name & "=|=" & De_Pr_M05.Text & "-|-" & De_Pr_M06.Name & "=|=" & De_Pr_M06.Text
        Trans_SettingRow(T, K, "Print_OtherDATA_Setting|-|" & Tag, {De_PrintSetup_RetailCheckBox.Checked.ToString, De_Pr_Space01.Text, De_ItemPrintStart_TB.Text, De_ItemPrint_Gap.Text, De_Corp_PageCutoffRow.Text, De_PrintSetup_Total_Row_TB.Text, ColorListView_CheckBox.Checked.ToString, De_PrintFormat.Text, De_PrintSetup_Left.Text, De_PrintSetup_Top.Text, De_AdjBG_CheckBox.Checked.ToString, De_Footer_Start_TB.Text, Prn_Header1_TB.Text, Prn_Header2_TB.Text, Prn_Middle1_TB.Text, Prn_Middle2_TB.Text, Prn_Footer1_TB.Text, Prn_Footer2_TB.Text, De_ItemPrint_IGap.Text, ItemWithRectangle_CheckBox.Checked.ToString, SecondPageItemStart_CheckBox.Checked.ToString, SecondPageStarton_TB.Text, LastPageSeperate_CheckBox.Checked.ToString, RowLine_CB.Checked.ToString, RowLineX_Start_tb.Text, RowLineX_End_tb.Text, LandScape2_CheckBox.Checked.ToString}, Nothing, Nothing, M)
        If Way = 1 Then MsgBox(" Print Setup Saved " & Current_Master.Text)
    End Sub

End Class
