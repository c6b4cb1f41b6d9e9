Imports System.Linq

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the customer (or vendor) master from ALLView into Cust_DataGridView and gives
    ''' Cust_DataGridView_Main the same columns for the any-part search. VCName names the name
    ''' column of the chosen master.
    ''' </summary>
    Private Sub Fill_CustomerDATA()
        Dim Src As DataGridView = If(De_RD_Vendor.Checked, ALLView.Vend_DataGridView, ALLView.Cust_DataGridView)
        VCName = If(De_RD_Vendor.Checked, "Vendor_Name", "Customer_Name")
        Set_Main_LB.Text = If(De_RD_Vendor.Checked, "Vendor-Main", "Customer-Main")
        Cust_DataGridView.Rows.Clear() : Cust_DataGridView.Columns.Clear()
        Cust_DataGridView_Main.Rows.Clear() : Cust_DataGridView_Main.Columns.Clear()
        For Each C As DataGridViewColumn In Src.Columns
            ' A column belongs to one grid only, so each target gets its own clone.
            Cust_DataGridView.Columns.Add(CType(C.Clone(), DataGridViewColumn))
            Cust_DataGridView_Main.Columns.Add(CType(C.Clone(), DataGridViewColumn))
        Next
        For Each R As DataGridViewRow In Src.Rows
            If R.IsNewRow Then Continue For
            Dim V(R.Cells.Count - 1) As Object
            For c As Integer = 0 To R.Cells.Count - 1
                V(c) = R.Cells(c).Value
            Next
            Cust_DataGridView.Rows.Add(V)
        Next
        Cust_DataGridView.AllowUserToAddRows = False
        Cust_DataGridView_Main.AllowUserToAddRows = False
        Cust_DataGridView.ReadOnly = True : Cust_DataGridView_Main.ReadOnly = True
        For Each C As DataGridViewColumn In Cust_DataGridView_Main.Columns
            C.Visible = (C.Name = VCName Or C.Name = "Tax_No2")
            If C.Name = VCName Then C.Width = 250
        Next
    End Sub

    Private Function CustCell(ByVal G As DataGridView, ByVal R As Integer, ByVal Col As String) As String
        If R < 0 Or R >= G.Rows.Count OrElse G.Columns.Contains(Col) = False Then Return ""
        Return Cs(G.Rows(R).Cells(Col).Value)
    End Function

    ''' <summary>Moves the party list to the first name that begins with the typed text.</summary>
    Private Sub Cust_NameSelected(ByVal Typed As String)
        If Len(Trim(Typed)) = 0 Or Cust_DataGridView.Columns.Contains(VCName) = False Then Exit Sub
        For R As Integer = 0 To Cust_DataGridView.Rows.Count - 1
            If CustCell(Cust_DataGridView, R, VCName).StartsWith(Trim(Typed), StringComparison.OrdinalIgnoreCase) Then
                Cust_DataGridView.CurrentCell = Cust_DataGridView.Rows(R).Cells(VCName)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Any-part search: Cust_DataGridView_Main lists the parties whose name holds the text.</summary>
    Private Sub CustVedorName_AndroidSearch(ByVal NameCol As String, ByVal Typed As String)
        If Search_CVNameAnyPart_CB.Checked = False Or Cust_DataGridView.Columns.Contains(NameCol) = False Then Exit Sub
        Cust_DataGridView_Main.Rows.Clear()
        For R As Integer = 0 To Cust_DataGridView.Rows.Count - 1
            If CustCell(Cust_DataGridView, R, NameCol).IndexOf(Trim(Typed), StringComparison.OrdinalIgnoreCase) >= 0 Then
                Dim V(Cust_DataGridView.Columns.Count - 1) As Object
                For c As Integer = 0 To V.Length - 1
                    V(c) = Cust_DataGridView.Rows(R).Cells(c).Value
                Next
                Cust_DataGridView_Main.Rows.Add(V)
            End If
        Next
    End Sub

    ''' <summary>Row of the party with this ID and Category (a blank Category counts as "Main"); -1 if none.</summary>
    Private Function GetCustRowNo(ByVal ID As String, ByVal Category As String) As Integer
        Dim First As Integer = -1
        For R As Integer = 0 To Cust_DataGridView.Rows.Count - 1
            If StrComp(CustCell(Cust_DataGridView, R, "ID"), Trim(ID), CompareMethod.Text) = 0 Then
                Dim Cat As String = CustCell(Cust_DataGridView, R, "Category")
                If Cat = "" Then Cat = "Main"
                If StrComp(Cat, Category, CompareMethod.Text) = 0 Then Return R
                If First = -1 Then First = R
            End If
        Next
        Return First
    End Function

    ''' <summary>
    ''' Fills the buyer from party row R, or the ship-to when the list was opened from the ship-to
    ''' name (HelpViewTakenno 112), then recalculates, as the party's state decides CGST/SGST or IGST.
    ''' </summary>
    Private Sub FillData(ByVal R As Integer)
        If R < 0 Or R >= Cust_DataGridView.Rows.Count Then Exit Sub
        Dim G As DataGridView = Cust_DataGridView
        ActivateADD01 = 1
        If HelpViewTakenno = 112 Then
            Ship_Cust_ID.Text = CustCell(G, R, "ID") : De_Ship_Name_TB.Text = CustCell(G, R, VCName)
            De_Ship_GSTNo_TB.Text = CustCell(G, R, "Tax_No2") : De_Ship_State_CBx.Text = CustCell(G, R, "State")
            De_Ship_StateCode_Cbx.Text = CustCell(G, R, "State_Code") : De_Ship_Zip_TB.Text = CustCell(G, R, "Zip_Code")
            De_Ship_City_Cbx.Text = CustCell(G, R, "City") : De_Ship_MobileNo_TB.Text = CustCell(G, R, "Mobile_No")
            De_Ship_Mail_TB.Text = CustCell(G, R, "eMail_ID") : De_Ship_Country_Cbx.Text = CustCell(G, R, "Country")
            De_Ship_Address.Text = If(CustCell(G, R, "Shipping_Address") <> "", CustCell(G, R, "Shipping_Address"), CustCell(G, R, "Address"))
        Else
            Cust_ID.Text = CustCell(G, R, "ID") : De_Name_TB.Text = CustCell(G, R, VCName)
            J_GSTNo.Text = CustCell(G, R, "Tax_No2") : StateTB.Text = CustCell(G, R, "State")
            State_Code.Text = CustCell(G, R, "State_Code") : ZipTB.Text = CustCell(G, R, "Zip_Code")
            CityTB.Text = CustCell(G, R, "City") : J_MobileNo.Text = CustCell(G, R, "Mobile_No")
            J_Mail_ID.Text = CustCell(G, R, "eMail_ID") : CountryTB.Text = CustCell(G, R, "Country")
            J_Address.Text = CustCell(G, R, "Address")
            If CustCell(G, R, "Print_Method") <> "" Then Method_Cbx.Text = CustCell(G, R, "Print_Method")
        End If
        ActivateADD01 = 0
        CustListGroupBox2.Visible = False
        ' A new document can be saved once its party is chosen; a reopened one after Modify.
        If ModifyButton.Enabled = False Then SaveButton.Enabled = True
        De_Calculate()
    End Sub

    ''' <summary>The product list is the item master already read into ALLView.</summary>
    Private Sub LoadMainItemData()
        ' The products' GST rates come from ALLView's HSN lists (Fill_HSN); read them once.
        If ALLView.HSN_ListBox.Items.Count = 0 Then HSN_SAC_Refresh()
        De_ProductDataGridView.DataSource = ALLView.Item_DataGridView.DataSource
        De_ProductDataGridView.ReadOnly = True
        De_ProductDataGridView.AllowUserToAddRows = False
        De_ProductDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        For Each C As DataGridViewColumn In De_ProductDataGridView.Columns
            C.Visible = New String() {"ItemCode", "ItemName", "ItemNameLocalLanguage", "TariffNo", "MRP", "SPrice01", "Field3", "Stock"}.Contains(C.Name)
        Next
        If De_ProductDataGridView.Columns.Contains("ItemName") Then De_ProductDataGridView.Columns("ItemName").Width = 250
    End Sub

    ''' <summary>
    ''' Puts product row P into item row GRow: every product column the item grid also has, the
    ''' HSN (TariffNo, or HSN2nd when set) and unit, the GST rates of that HSN (Fill_HSN), then the
    ''' price and quantity rules and the totals (De_FillPriceandOtherSettingoLD).
    ''' </summary>
    Private Sub ProductSelection_Execute(ByVal P As Integer)
        If P < 0 Or P >= De_ProductDataGridView.Rows.Count Then Exit Sub
        Dim DG As DataGridView = De_Item_Main_Generator_DG
        If GRow < 0 Or GRow >= DG.Rows.Count Then GRow = DG.Rows.Count - 1
        If GRow < 0 OrElse DG.Rows(GRow).IsNewRow Then GRow = DG.Rows.Add(1)
        ActivateADD01 = 1
        For Each C As DataGridViewColumn In De_ProductDataGridView.Columns
            Dim V As Object = De_ProductDataGridView.Rows(P).Cells(C.Index).Value
            ' The product's own key and owner columns are not the line's.
            If New String() {"UniqueKey", "ClientID", "CompanyID", "Financial_Year"}.Contains(C.Name, StringComparer.OrdinalIgnoreCase) Then Continue For
            If DG.Columns.Contains(C.Name) AndAlso Not IsDBNull(V) Then DG.Rows(GRow).Cells(C.Name).Value = V
        Next
        Dim Hsn As String = CustCell(De_ProductDataGridView, P, If(Default_HSN2nd.Checked, "HSN2nd", "TariffNo"))
        If Hsn = "" Then Hsn = CustCell(De_ProductDataGridView, P, "TariffNo")
        ItemSet(GRow, "HSN", Hsn) : ItemSet(GRow, "Hsn_Code", Hsn)
        If Cs(ItemCellObj(GRow, "Unit")) = "" Then ItemSet(GRow, "Unit", CustCell(De_ProductDataGridView, P, "Field3"))
        ItemSet(GRow, "Gst_Rate", Nothing)
        ' HSN_ListBox holds "code-ref"; the product's own reference is preferred, else the first
        ' entry of that code.
        Dim Key As String = Hsn & "-" & CustCell(De_ProductDataGridView, P, "HSN_Ref")
        If ALLView.HSN_ListBox.FindStringExact(Key) = -1 And ALLView.HSN_ListBox.FindString(Hsn & "-") <> -1 Then Key = ALLView.HSN_ListBox.Items(ALLView.HSN_ListBox.FindString(Hsn & "-")).ToString
        Fill_HSN(If(Trans_IsInterState(), 1, 0), Key, 0)
        ActivateADD01 = 0
        De_FillPriceandOtherSettingoLD()
    End Sub

    Private Function ItemCellObj(ByVal R As Integer, ByVal Col As String) As Object
        If De_Item_Main_Generator_DG.Columns.Contains(Col) = False Then Return Nothing
        Return De_Item_Main_Generator_DG.Rows(R).Cells(Col).Value
    End Function

    ' ---- party list events ----
    Private Sub De_Name_TB_Enter(sender As Object, e As EventArgs) Handles De_Name_TB.Enter
        HelpViewTakenno = 11
        CustListGroupBox2.BringToFront()
        CustListGroupBox2.Visible = True
        If Search_CVNameAnyPart_CB.Checked Then Cust_DataGridView_Main.BringToFront() Else Cust_DataGridView.BringToFront()
        CustomerList_Close_Button.BringToFront()
    End Sub

    Private Sub De_Name_TB_TextChanged(sender As Object, e As EventArgs) Handles De_Name_TB.TextChanged
        If ActivateADD01 = 0 Then
            Cust_NameSelected(De_Name_TB.Text)
            CustVedorName_AndroidSearch(VCName, De_Name_TB.Text)
        End If
    End Sub

    ''' <summary>Down goes to the list, Enter takes the party, as for the ship-to name.</summary>
    Private Sub De_Name_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Name_TB.KeyDown
        HelpViewTakenno = 11
        De_Ship_Name_TB_KeyDown(sender, e)
    End Sub

    Private Sub Cust_DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Cust_DataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then FillData(e.RowIndex)
    End Sub

    Private Sub Cust_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Cust_DataGridView.KeyDown
        If e.KeyCode = Keys.Enter And Cust_DataGridView.CurrentCell IsNot Nothing Then e.Handled = True : FillData(Cust_DataGridView.CurrentCell.RowIndex)
        If e.KeyCode = Keys.Escape Then CustListGroupBox2.Visible = False
    End Sub

    Private Sub Cust_DataGridView_Main_Pick()
        If Cust_DataGridView_Main.CurrentRow Is Nothing Then Exit Sub
        Dim R As Integer = Cust_DataGridView_Main.CurrentRow.Index
        Dim Cat As String = CustCell(Cust_DataGridView_Main, R, "Category")
        FillData(GetCustRowNo(CustCell(Cust_DataGridView_Main, R, "ID"), If(Cat = "", "Main", Cat)))
    End Sub

    Private Sub Cust_DataGridView_Main_DoubleClick(sender As Object, e As EventArgs) Handles Cust_DataGridView_Main.DoubleClick
        Cust_DataGridView_Main_Pick()
    End Sub

    Private Sub Cust_DataGridView_Main_KeyDown(sender As Object, e As KeyEventArgs) Handles Cust_DataGridView_Main.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : Cust_DataGridView_Main_Pick()
        If e.KeyCode = Keys.Escape Then CustListGroupBox2.Visible = False
    End Sub

    ''' <summary>A party column resized in a list keeps that width in the customer-grid setting.</summary>
    Private Sub Cust_Grid_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles Cust_DataGridView.ColumnWidthChanged, Cust_DataGridView_Main.ColumnWidthChanged
        For Each R As DataGridViewRow In Setting_DataGridView.Rows
            If Not R.IsNewRow AndAlso Cs(R.Cells(ST_DBName.Name).Value) = e.Column.Name Then R.Cells(ST_Width.Name).Value = e.Column.Width
        Next
    End Sub

    ''' <summary>A new customer ID shows its outstanding balance.</summary>
    Private Sub Cust_ID_TextChanged(sender As Object, e As EventArgs) Handles Cust_ID.TextChanged
        If Len(Cust_ID.Text) > 1 Then GetBalance_Outstanding()
    End Sub

    Private Sub StateTB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StateTB.SelectedIndexChanged
        If SELECT_STATEORSTATECODE = 1 And StateTB.SelectedIndex >= 0 And StateTB.SelectedIndex < State_Code.Items.Count Then State_Code.SelectedIndex = StateTB.SelectedIndex
    End Sub

    Private Sub State_Code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles State_Code.SelectedIndexChanged
        If SELECT_STATEORSTATECODE = 1 And State_Code.SelectedIndex >= 0 And State_Code.SelectedIndex < StateTB.Items.Count Then StateTB.SelectedIndex = State_Code.SelectedIndex
    End Sub

    ''' <summary>The party state code decides intra- or inter-state tax.</summary>
    Private Sub State_Code_TextChanged(sender As Object, e As EventArgs) Handles State_Code.TextChanged
        If ActivateADD01 = 0 And SELECT_STATEORSTATECODE = 1 Then De_Calculate()
    End Sub

    ' ---- item grid and product list events ----
    Private Sub De_Item_Main_Generator_DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Main_Generator_DG.CellEnter
        GRow = e.RowIndex : GCol = e.ColumnIndex
        Dim N As String = De_Item_Main_Generator_DG.Columns(e.ColumnIndex).Name
        If (N = "ItemCode" Or N = "ItemName") And ItemEditExecute = 1 Then
            If De_ProductDataGridView.Rows.Count = 0 Then LoadMainItemData()
            ProductGroupBox2.Visible = True
            ProductGroupBox2.BringToFront()
        End If
    End Sub

    ''' <summary>A typed item code takes that product; a changed amount recalculates.</summary>
    Private Sub De_Item_Main_Generator_DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Main_Generator_DG.CellEndEdit
        GRow = e.RowIndex
        If De_Item_Main_Generator_DG.Columns(e.ColumnIndex).Name = "ItemCode" And ActivateADD01 = 0 Then
            Dim Code As String = Trim(Cs(De_Item_Main_Generator_DG.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
            For P As Integer = 0 To De_ProductDataGridView.Rows.Count - 1
                If StrComp(CustCell(De_ProductDataGridView, P, "ItemCode"), Code, CompareMethod.Text) = 0 Then ProductSelection_Execute(P) : Exit Sub
            Next
        End If
        De_Calculate()
    End Sub

    ''' <summary>Delete removes the line; Insert adds one below.</summary>
    Private Sub De_Item_Main_Generator_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Item_Main_Generator_DG.KeyDown
        Dim DG As DataGridView = De_Item_Main_Generator_DG
        If DG.CurrentRow Is Nothing Then Exit Sub
        If e.KeyCode = Keys.Delete And e.Modifiers = Keys.Control And Not DG.CurrentRow.IsNewRow Then
            DG.Rows.Remove(DG.CurrentRow) : De_Calculate() : e.Handled = True
        ElseIf e.KeyCode = Keys.Insert Then
            DG.Rows.Insert(DG.CurrentRow.Index + 1, 1) : e.Handled = True
        ElseIf e.KeyCode = Keys.F4 Then
            ProductGroupBox2.Visible = True : ProductGroupBox2.BringToFront() : De_ProductDataGridView.Focus()
        End If
    End Sub

    Private Sub De_ProductDataGridView_Pick()
        If De_ProductDataGridView.CurrentRow Is Nothing Then Exit Sub
        ProductSelection_Execute(De_ProductDataGridView.CurrentRow.Index)
        ProductGroupBox2.Visible = False
        If De_Item_Main_Generator_DG.Columns.Contains("Quantity") AndAlso GRow < De_Item_Main_Generator_DG.Rows.Count Then
            De_Item_Main_Generator_DG.CurrentCell = De_Item_Main_Generator_DG.Rows(GRow).Cells("Quantity")
        End If
        De_Item_Main_Generator_DG.Focus()
    End Sub

    Private Sub De_ProductDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles De_ProductDataGridView.DoubleClick
        De_ProductDataGridView_Pick()
    End Sub

    Private Sub De_ProductDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles De_ProductDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : De_ProductDataGridView_Pick()
        If e.KeyCode = Keys.Escape Then ProductGroupBox2.Visible = False
    End Sub

    ' ---- dragging the floating boxes ----
    Private Sub Floating_MouseDown(sender As Object, e As MouseEventArgs) Handles ProductGroupBox2.MouseDown, EwayInvoice_Panel.MouseDown, Other_Reference_GBx.MouseDown, TM_GroupBox.MouseDown, Setting_TabControl.MouseDown, Ref_Help_ListBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub Floating_MouseMove(sender As Object, e As MouseEventArgs) Handles ProductGroupBox2.MouseMove, EwayInvoice_Panel.MouseMove, Other_Reference_GBx.MouseMove, TM_GroupBox.MouseMove, Ref_Help_ListBox.MouseMove
        If allowCoolMove Then
            With CType(sender, Control)
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub

    Private Sub Floating_MouseUp(sender As Object, e As MouseEventArgs) Handles ProductGroupBox2.MouseUp, EwayInvoice_Panel.MouseUp, Other_Reference_GBx.MouseUp, TM_GroupBox.MouseUp, Ref_Help_ListBox.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

End Class
