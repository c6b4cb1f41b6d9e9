Imports System.Linq

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ' Item columns shown on a new layout; every other einv_items column starts hidden.
    Private Shared ReadOnly Trans_DefaultItemCols() As String = {"ItemCode", "ItemName", "HSN", "Quantity", "Unit", "Price", "Dis_Percent", "Total_Amount", "Gst_Rate", "Cgst_Amount", "Sgst_Amount", "Igst_Amount", "Gross_Amount"}
    ' Reference fields shown on a new Master Main layout.
    Private Shared ReadOnly Trans_DefaultMainCols() As String = {"PO_No", "PO_Date", "DC_No", "DC_Date", "Vehcle_No", "Modeoftransport", "Paymentterms", "Duedate", "Remarks"}

    Private Function SettingKey(ByVal Tag As String) As String
        Return Tag & "|-|" & Current_Master.Text & "|-|" & ClientID_Module
    End Function

    Private Function SettingRows(ByVal Key As String) As DataTable
        Return Param_Table("Select * from invdm_setting01 Where Uniquekey=@p0", Key)
    End Function

    Private Shared Function Cs(ByVal V As Object) As String
        Return If(V Is Nothing OrElse IsDBNull(V), "", CStr(V))
    End Function

    ''' <summary>Lists the einv_items columns and their types (the item layout is built from them).</summary>
    Private Sub Show_md_transaction_items_Columns()
        De_Item_Main_Generat_ListBox.Items.Clear()
        De_Item_Main_Generat_ListBox_DataType.Items.Clear()
        For Each R As DataRow In Param_Table("SHOW COLUMNS FROM " & Trim(Trans_md_transaction_item_Form)).Rows
            De_Item_Main_Generat_ListBox.Items.Add(Cs(R("Field")))
            De_Item_Main_Generat_ListBox_DataType.Items.Add(Cs(R("Type")))
        Next
    End Sub

    ''' <summary>
    ''' Product tab: loads the item column layout saved under "Item_Setting|-|master|-|client"
    ''' (FStr02.. = DBName, Display, Type, Width, Visible, Priority, Read/Write, Alignment, Decimal,
    ''' Characteristic, Visible Method, NULL). Columns not yet in the layout are added, visible
    ''' only for the default set.
    ''' </summary>
    Private Sub Show_De_Item_Setting()
        Dim G As DataGridView = De_Item_Setting_DataGridView
        G.Rows.Clear()
        For Each R As DataRow In SettingRows(SettingKey("Item_Setting")).Rows
            G.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")), Cs(R("FStr04")), Cs(R("FStr05")), Cs(R("FStr06")), Cs(R("FStr07")), Cs(R("FStr08")), Cs(R("FStr09")), Cs(R("FStr10")), Cs(R("FStr11")), Cs(R("FStr12")), If(Cs(R("FStr13")) = "NULL", "NULL", "DATA"))
        Next
        For i As Integer = 0 To De_Item_Main_Generat_ListBox.Items.Count - 1
            Dim Col As String = De_Item_Main_Generat_ListBox.Items(i).ToString
            If G.Rows.Cast(Of DataGridViewRow).Any(Function(x) StrComp(Cs(x.Cells(De_It_DBName.Name).Value), Col, CompareMethod.Text) = 0) Then Continue For
            Dim P As Integer = Array.IndexOf(Trans_DefaultItemCols, Col)
            G.Rows.Add(Col, Col, De_Item_Main_Generat_ListBox_DataType.Items(i).ToString, If(P >= 0, If(Col.StartsWith("ItemName"), 220, 80), 70), If(P >= 0, 1, 0), If(P >= 0, P + 1, 100 + i), "", "", "", "", "", "DATA")
        Next
    End Sub

    Private Sub Save_De_Item_Setting()
        Dim K As String = SettingKey("Item_Setting")
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In De_Item_Setting_DataGridView.Rows
            If R.IsNewRow Or Len(Cs(R.Cells(De_It_DBName.Name).Value)) = 0 Then Continue For
            Trans_SettingRow("invdm_setting01", K, "Item_Setting", {Cs(R.Cells(De_It_DBName.Name).Value), Cs(R.Cells(De_It_Display.Name).Value), Cs(R.Cells(De_It_Type.Name).Value), Cs(R.Cells(De_It_Width.Name).Value), Cs(R.Cells(De_It_Visible.Name).Value), Cs(R.Cells(De_It_Priority.Name).Value), Cs(R.Cells(De_It_ReadWrite.Name).Value), Cs(R.Cells(De_It_Alignment.Name).Value), Cs(R.Cells(De_It_Decimal.Name).Value), Cs(R.Cells(De_It_Characteristic.Name).Value), Cs(R.Cells(De_It_PrnMethod.Name).Value), Cs(R.Cells(De_It_Null.Name).Value)})
        Next
    End Sub

    ''' <summary>
    ''' Builds the item grid's columns from the item layout in priority order: one column per
    ''' einv_items column (Fill_Transactin_Main copies saved lines by name), hidden when not
    ''' visible, read-only when marked "Read", aligned and with decimals as set.
    ''' </summary>
    Private Sub Show_De_Item_Main_Generator()
        Dim Rows = De_Item_Setting_DataGridView.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow AndAlso Len(Cs(x.Cells(De_It_DBName.Name).Value)) > 0).OrderBy(Function(x) Val(Cs(x.Cells(De_It_Priority.Name).Value))).ToList()
        ' The open document's lines are kept by column name through the rebuild.
        Dim Lines As New List(Of Dictionary(Of String, Object))
        With De_Item_Main_Generator_DG
            For Each L As DataGridViewRow In .Rows
                If L.IsNewRow Then Continue For
                Dim V As New Dictionary(Of String, Object)
                For Each Cl As DataGridViewColumn In .Columns
                    V(Cl.Name) = L.Cells(Cl.Index).Value
                Next
                If V.Values.Any(Function(x) Len(Cs(x)) > 0) Then Lines.Add(V)
            Next
            .Rows.Clear()
            .Columns.Clear()
            For Each R As DataGridViewRow In Rows
                Dim C As New DataGridViewTextBoxColumn
                C.Name = Cs(R.Cells(De_It_DBName.Name).Value)
                C.HeaderText = If(Len(Cs(R.Cells(De_It_Display.Name).Value)) > 0, Cs(R.Cells(De_It_Display.Name).Value), C.Name)
                C.Width = If(Val(Cs(R.Cells(De_It_Width.Name).Value)) > 0, CInt(Val(Cs(R.Cells(De_It_Width.Name).Value))), 70)
                C.Visible = Val(Cs(R.Cells(De_It_Visible.Name).Value)) <> 0
                C.ReadOnly = StrComp(Cs(R.Cells(De_It_ReadWrite.Name).Value), "Read") = 0
                C.SortMode = DataGridViewColumnSortMode.NotSortable
                Select Case Cs(R.Cells(De_It_Alignment.Name).Value)
                    Case "Far" : C.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case "Center" : C.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End Select
                If Len(Cs(R.Cells(De_It_Decimal.Name).Value)) > 0 Then C.DefaultCellStyle.Format = "N" & CInt(Val(Cs(R.Cells(De_It_Decimal.Name).Value)))
                .Columns.Add(C)
            Next
            For Each V In Lines
                Dim N As Integer = .Rows.Add(1)
                For Each K As String In V.Keys
                    If .Columns.Contains(K) Then .Rows(N).Cells(K).Value = V(K)
                Next
            Next
            If Lines.Count = 0 Then .Rows.Add(1)
        End With
        GRow = 0
        If Lines.Count > 0 Then De_Calculate()
    End Sub

    Private Sub Save_Button_De_It_Setting_Click(sender As Object, e As EventArgs) Handles Save_Button_De_It_Setting.Click
        Save_De_Item_Setting()
        Show_De_Item_Setting()
        Show_De_Item_Main_Generator()
        MsgBox(" Product Setting Saved")
    End Sub

    ''' <summary>
    ''' Master Main: loads the reference-field layout saved under " einv_main |-|master|-|client"
    ''' (FStr02.. = DbName, Display, Value, Priority, Priority M01..M06, Visible, Type, Default,
    ''' Help cell, Colour, Not empty). With none saved, a layout is made from einv_main's columns
    ''' and saved at once. Then De_Main_DataGridView is rebuilt from it, in the priority of the
    ''' chosen print method.
    ''' </summary>
    Private Sub ShowDe_Main_BEnd_DatabaseNewSave()
        Dim K As String = SettingKey(Trans_md_transaction_main_Form)
        Dim B As DataGridView = De_Main_BEnd_DataGridView
        ' Transaction_Main_DG holds the document's einv_main values for printing, one column per
        ' einv_main column in the order of De_Main_BEnd_ListBox (the print looks names up there).
        If Transaction_Main_DG.Columns.Count = 0 Then
            De_Main_BEnd_ListBox.Items.Clear()
            For Each R As DataRow In Param_Table("SHOW COLUMNS FROM " & Trim(Trans_md_transaction_main_Form)).Rows
                Transaction_Main_DG.Columns.Add(Cs(R("Field")), Cs(R("Field")))
                De_Main_BEnd_ListBox.Items.Add(Cs(R("Field")))
            Next
        End If
        B.AllowUserToAddRows = False
        B.Rows.Clear()
        For Each R As DataRow In SettingRows(K).Rows
            B.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")), Cs(R("FStr04")), Cs(R("FStr05")), Cs(R("FStr06")), Cs(R("FStr07")), Cs(R("FStr08")), Cs(R("FStr09")), Cs(R("FStr10")), Cs(R("FStr11")), Cs(R("FStr12")), Cs(R("FStr13")), Cs(R("FStr14")), Cs(R("FStr15")), Cs(R("FStr16")), Cs(R("FStr17")))
        Next
        If B.Rows.Count = 0 Then
            Dim Skip() As String = {"Dated", "Transaction_1", "Transaction_2", "No_", "Name", "Companyid", "Financial_Year", "Uniquekey", "Clientid"}
            For Each R As DataRow In Param_Table("SHOW COLUMNS FROM " & Trim(Trans_md_transaction_main_Form)).Rows
                Dim F As String = Cs(R("Field")), Ty As String = Cs(R("Type"))
                If Skip.Contains(F) Or F.StartsWith("Co_") Or F.StartsWith("CV_") Or F.StartsWith("ship_") Or F.StartsWith("value_details") Or Ty.StartsWith("double") Then Continue For
                Dim P As Integer = Array.IndexOf(Trans_DefaultMainCols, F)
                Dim Pr As String = CStr(If(P >= 0, P + 1, 100 + B.Rows.Count))
                B.Rows.Add(F, F.Replace("_", " "), "", Pr, Pr, Pr, Pr, Pr, Pr, Pr, If(P >= 0, "1", "0"), Ty, If(Ty = "date", "", ""), "", "", "0")
            Next
            Save_De_Main_BEnd()
        End If
        Dim M As Integer = Array.IndexOf({"M01", "M02", "M03", "M04", "M05", "M06"}, Method_Cbx.Text)
        With De_Main_DataGridView
            .AllowUserToAddRows = False
            .Rows.Clear()
            For Each R As DataGridViewRow In B.Rows
                Dim Pr As Double = Val(Cs(R.Cells(If(M >= 0, 4 + M, 3)).Value))
                Dim N As Integer = .Rows.Add(Cs(R.Cells(DeM_MDbName.Name).Value), Pr, Cs(R.Cells(DeM_MDisp_Value.Name).Value), Cs(R.Cells(DeM_MDefault.Name).Value), "", Cs(R.Cells(DeM_MType.Name).Value), Cs(R.Cells(DeM_MDefault.Name).Value), Cs(R.Cells(DeM_HelpCell.Name).Value), Cs(R.Cells(DeM_NotEmpty.Name).Value))
                .Rows(N).Visible = Val(Cs(R.Cells(DeM_MVisible.Name).Value)) = 1
                If Len(Cs(R.Cells(DeM_Color.Name).Value)) > 3 Then .Rows(N).DefaultCellStyle.BackColor = ConvertToRbg(Cs(R.Cells(DeM_Color.Name).Value))
            Next
            .Sort(.Columns(DeF_Priority.Name), System.ComponentModel.ListSortDirection.Ascending)
        End With
    End Sub

    Private Sub Save_De_Main_BEnd()
        Dim K As String = SettingKey(Trans_md_transaction_main_Form)
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In De_Main_BEnd_DataGridView.Rows
            If R.IsNewRow Then Continue For
            Dim V As New List(Of String)
            For c As Integer = 0 To De_Main_BEnd_DataGridView.Columns.Count - 1
                V.Add(Cs(R.Cells(c).Value))
            Next
            Trans_SettingRow("invdm_setting01", K, "Main_BEnd", V.ToArray)
        Next
    End Sub

    Private Sub Save_Button_De_Main_BEnd_Click(sender As Object, e As EventArgs) Handles Save_Button_De_Main_BEnd.Click
        Save_De_Main_BEnd()
        ShowDe_Main_BEnd_DatabaseNewSave()
        MsgBox(" Master Main Setting Saved")
    End Sub

    ''' <summary>
    ''' Customer grid: loads the column layout saved under "CV_Help_Setting|-|master|-|client"
    ''' (FStr02.. = DBName, Display, Priority, list visible, full visible, width) into
    ''' Setting_DataGridView and applies it to both customer lists. Way 1 starts from the party
    ''' grid's own columns when nothing is saved.
    ''' </summary>
    Private Sub ShowHelpSetting(ByVal Way As Integer)
        Setting_DataGridView.Rows.Clear()
        For Each R As DataRow In SettingRows(SettingKey("CV_Help_Setting")).Rows
            If ST_DBName.Items.Contains(Cs(R("FStr02"))) = False Then ST_DBName.Items.Add(Cs(R("FStr02")))
            Setting_DataGridView.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")), Cs(R("FStr04")), Cs(R("FStr05")), Cs(R("FStr06")), Cs(R("FStr07")))
        Next
        If Setting_DataGridView.Rows.Count <= 1 And Way = 1 Then
            For Each C As DataGridViewColumn In Cust_DataGridView.Columns
                If ST_DBName.Items.Contains(C.Name) = False Then ST_DBName.Items.Add(C.Name)
                Dim Show As Integer = If(New String() {"ID", VCName, "City", "Tax_No2", "Mobile_No"}.Contains(C.Name), 1, 0)
                Setting_DataGridView.Rows.Add(C.Name, C.HeaderText, C.Index, Show, Show, If(C.Name = VCName, 250, 100))
            Next
        End If
        For Each R As DataGridViewRow In Setting_DataGridView.Rows
            Dim N As String = Cs(R.Cells(ST_DBName.Name).Value)
            If R.IsNewRow Or N = "" Then Continue For
            For Each G As DataGridView In {Cust_DataGridView, Cust_DataGridView_Main}
                If G.Columns.Contains(N) = False Then Continue For
                G.Columns(N).HeaderText = If(Cs(R.Cells(ST_DisplayName.Name).Value) = "", N, Cs(R.Cells(ST_DisplayName.Name).Value))
                G.Columns(N).Visible = Val(Cs(R.Cells(If(G Is Cust_DataGridView, ST_FVisible.Name, ST_HVisible.Name)).Value)) = 1
                If Val(Cs(R.Cells(ST_Width.Name).Value)) > 0 Then G.Columns(N).Width = CInt(Val(Cs(R.Cells(ST_Width.Name).Value)))
                If Val(Cs(R.Cells(ST_Priority.Name).Value)) >= 0 And Val(Cs(R.Cells(ST_Priority.Name).Value)) < G.Columns.Count Then G.Columns(N).DisplayIndex = CInt(Val(Cs(R.Cells(ST_Priority.Name).Value)))
            Next
        Next
    End Sub

    Private Sub SaveSettingButton_Click(sender As Object, e As EventArgs) Handles SaveSettingButton.Click
        Dim K As String = SettingKey("CV_Help_Setting")
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In Setting_DataGridView.Rows
            If R.IsNewRow Or Cs(R.Cells(ST_DBName.Name).Value) = "" Then Continue For
            Trans_SettingRow("invdm_setting01", K, "CV_Help_Setting", {Cs(R.Cells(ST_DBName.Name).Value), Cs(R.Cells(ST_DisplayName.Name).Value), Cs(R.Cells(ST_Priority.Name).Value), Cs(R.Cells(ST_HVisible.Name).Value), Cs(R.Cells(ST_FVisible.Name).Value), Cs(R.Cells(ST_Width.Name).Value)})
        Next
        ShowHelpSetting(2)
        MsgBox(" Customer Grid Setting Saved")
    End Sub

    ''' <summary>
    ''' Number prefix/postfix rows (TRANPREPOSTNO|-|master|-|client): from date, prefix text,
    ''' prefix formula, postfix text, postfix formula. Also the run-time print texts (PTRT).
    ''' </summary>
    Private Sub PPSHOW_SAVED()
        PPSHOW_DataGridView.DataSource = SettingRows(SettingKey("TRANPREPOSTNO"))
        TrnPrefixPostDG.Rows.Clear()
        For Each R As DataRow In CType(PPSHOW_DataGridView.DataSource, DataTable).Rows
            TrnPrefixPostDG.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")), Cs(R("FStr04")), Cs(R("FStr05")), Cs(R("FStr06")))
        Next
        PTRT_DG.Rows.Clear()
        For Each R As DataRow In SettingRows(SettingKey("PTRT")).Rows
            PTRT_DG.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")))
        Next
    End Sub

    Private Sub PPSave_Click(sender As Object, e As EventArgs) Handles PPSave.Click
        Dim K As String = SettingKey("TRANPREPOSTNO")
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In TrnPrefixPostDG.Rows
            If R.IsNewRow Then Continue For
            Trans_SettingRow("invdm_setting01", K, "TRANPREPOSTNO", {Cs(R.Cells(PP_StartDate.Name).Value), Cs(R.Cells(PP_PTxt.Name).Value), Cs(R.Cells(PP_Formula.Name).Value), Cs(R.Cells(PP_PostTxt.Name).Value), Cs(R.Cells(PP_PostFormula.Name).Value)})
        Next
        PPSHOW_SAVED()
        PPTrn_TextBox.Text = Trans_DocNumberText()
        MsgBox(" Number Format Saved")
    End Sub

    ''' <summary>
    ''' The printed document number: the prefix row with the latest start date (dd/MM/yyyy) not
    ''' after the document date gives prefix text + formula, the number, postfix text + formula.
    ''' Formulas: FY = financial year, YYYY/YY = year, MM = month of the document date.
    ''' </summary>
    Private Function Trans_DocNumberText() As String
        Dim Best As DataGridViewRow = Nothing, BestDt As Date = Date.MinValue
        For Each R As DataGridViewRow In TrnPrefixPostDG.Rows
            If R.IsNewRow Then Continue For
            Dim Dt As Date
            If Not Date.TryParseExact(Cs(R.Cells(PP_StartDate.Name).Value), {"dd/MM/yyyy", "d/M/yyyy", "yyyy-MM-dd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Dt) Then Dt = Date.MinValue
            If Dt <= De_Dated.Value.Date And Dt >= BestDt Then Best = R : BestDt = Dt
        Next
        If Best Is Nothing Then Return CStr(Val(De_No.Text))
        Dim F = Function(S As String) S.Replace("FY", Financial_Year_Module).Replace("YYYY", De_Dated.Value.ToString("yyyy")).Replace("YY", De_Dated.Value.ToString("yy")).Replace("MM", De_Dated.Value.ToString("MM"))
        Return Cs(Best.Cells(PP_PTxt.Name).Value) & F(Cs(Best.Cells(PP_Formula.Name).Value)) & CStr(Val(De_No.Text)) & Cs(Best.Cells(PP_PostTxt.Name).Value) & F(Cs(Best.Cells(PP_PostFormula.Name).Value))
    End Function

    Private Sub PTRT_Save_Click(sender As Object, e As EventArgs) Handles PTRT_Save.Click
        Dim K As String = SettingKey("PTRT")
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In PTRT_DG.Rows
            If Not R.IsNewRow Then Trans_SettingRow("invdm_setting01", K, "PTRT", {Cs(R.Cells(PTRT_Name.Name).Value), Cs(R.Cells(PTRT_Details.Name).Value)})
        Next
        MsgBox(" Print Text Saved")
    End Sub

    ''' <summary>A print text row clicked becomes the run-time text printed on the document.</summary>
    Private Sub PTRT_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles PTRT_DG.CellContentClick
        If e.RowIndex >= 0 And PTRT_Enable_CB.Checked Then PTRT_TextBox.Text = Cs(PTRT_DG.Rows(e.RowIndex).Cells(PTRT_Details.Name).Value)
    End Sub

    ' The transporter boxes the master saves from and picks into: those of the panel it was opened from.
    Private TM_Id_Box As Control, TM_Name_Box As Control

    ''' <summary>Transporter master (GSTIN, name) kept under "Transporter_Master|-|master|-|client".</summary>
    Private Sub Transporter_Master_Click(sender As Object, e As EventArgs) Handles Transporter_Master.Click
        Dim OnEInv As Boolean = Ewb_Inv_Group.Contains(CType(sender, Control))
        TM_Id_Box = If(OnEInv, EwInv_transporter_id, EW_Transporter_id)
        TM_Name_Box = If(OnEInv, EwInv_transporter_name, EW_Transporter_name)
        TM_DG.Rows.Clear()
        For Each R As DataRow In SettingRows(SettingKey("Transporter_Master")).Rows
            TM_DG.Rows.Add(Cs(R("FStr02")), Cs(R("FStr03")))
        Next
        TM_GroupBox.Height = TM_DG.Bottom + 8
        TM_GroupBox.Visible = True
        TM_GroupBox.BringToFront()
    End Sub

    Private Sub TM_Save_Btn_Click(sender As Object, e As EventArgs) Handles TM_Save_Btn.Click
        Dim K As String = SettingKey("Transporter_Master")
        ' The grid is read-only: Save adds the e-way bill's current transporter to the master.
        If TM_Id_Box IsNot Nothing AndAlso Len(Trim(TM_Id_Box.Text)) > 0 AndAlso Not TM_DG.Rows.Cast(Of DataGridViewRow).Any(Function(x) Cs(x.Cells(TD_Gstin.Name).Value) = Trim(TM_Id_Box.Text)) Then TM_DG.Rows.Add(Trim(TM_Id_Box.Text), Trim(TM_Name_Box.Text))
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", K)
        For Each R As DataGridViewRow In TM_DG.Rows
            If Not R.IsNewRow AndAlso Len(Cs(R.Cells(TD_Gstin.Name).Value)) > 0 Then Trans_SettingRow("invdm_setting01", K, "Transporter_Master", {Cs(R.Cells(TD_Gstin.Name).Value), Cs(R.Cells(TD_Name.Name).Value)})
        Next
        MsgBox(" Transporter Master Saved")
    End Sub

    Private Sub TM_Remove_Btn_Click(sender As Object, e As EventArgs) Handles TM_Remove_Btn.Click
        If TM_DG.CurrentRow IsNot Nothing AndAlso Not TM_DG.CurrentRow.IsNewRow Then TM_DG.Rows.Remove(TM_DG.CurrentRow)
    End Sub

    ''' <summary>The chosen transporter fills the transporter id and name of the panel the master was opened from.</summary>
    Private Sub TM_DG_DoubleClick(sender As Object, e As EventArgs) Handles TM_DG.DoubleClick
        If TM_DG.CurrentRow Is Nothing OrElse TM_DG.CurrentRow.IsNewRow OrElse TM_Id_Box Is Nothing Then Exit Sub
        TM_Id_Box.Text = Cs(TM_DG.CurrentRow.Cells(TD_Gstin.Name).Value)
        TM_Name_Box.Text = Cs(TM_DG.CurrentRow.Cells(TD_Name.Name).Value)
        TM_GroupBox.Visible = False
    End Sub

    Private Sub TM_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles TM_DG.KeyDown
        If e.KeyCode = Keys.Enter Then TM_DG_DoubleClick(sender, e) : e.Handled = True
    End Sub

    Private Sub TM_Close_LB_Click(sender As Object, e As EventArgs) Handles TM_Close_LB.Click
        TM_GroupBox.Visible = False
    End Sub

    Private Sub De_ControlButton_Click(sender As Object, e As EventArgs) Handles De_ControlButton.Click
        Setting_TabControl.Visible = True
        Setting_TabControl.BringToFront()
    End Sub

    Private Sub Setting_Close_Click(sender As Object, e As EventArgs) Handles CloseButton_De_It_Setting.Click, Close_Button_De_Main_BEnd.Click, Close_Button_OtherMainSetting.Click
        Setting_TabControl.Visible = False
    End Sub

End Class
