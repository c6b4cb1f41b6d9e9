' The product master's jobs that had no code: loading its lists, Save and Delete of the
' dm_itemtable row, the brand and product code lists, and the form's remaining events.
Partial Public Class MasterItem
    Inherits System.Windows.Forms.Form

    Private Sub MasterItem_Load(sender As Object, e As EventArgs) Handles Me.Load
        Show_StHSN_Item_Setup_DG()
        Show_HSN_Help()
        Show_Barcide_Setup(0)
        HSN_SAC_Refresh()
        FillRefresh_ProductDG()
        Fill_Code_List("dm_brandtable", "Brand", ComboBox2, ListBox2)
        Fill_Code_List("dm_producttable", "Product", ComboBox3, ListBox1)
        ClearWay(1)
        Setting_GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Setting_Pur_Prod_TB holds the purchase grid's column setup as entries split by "+**+", each
    ''' "ColName*==*DisplayName*==*Hide*==*Width" (Hide 2 hides the column). Setting_Pur_Prod_DG lists
    ''' every Pur_Manipulat_DG column with its stored setup, which is then applied to that column.
    ''' </summary>
    Private Sub Setting_PurGroupBox1()
        Setting_Pur_Prod_DG.Rows.Clear()
        For Each col As DataGridViewColumn In Pur_Manipulat_DG.Columns
            Setting_Pur_Prod_DG.Rows.Add(col.Name, col.HeaderText, "", col.Width)
        Next
        For Each Entry As String In Setting_Pur_Prod_TB.Text.Split({"+**+"}, StringSplitOptions.RemoveEmptyEntries)
            Dim Part() As String = Entry.Split({"*==*"}, StringSplitOptions.None)
            If Part.Length < 4 OrElse Not Pur_Manipulat_DG.Columns.Contains(Trim(Part(0))) Then Continue For
            Dim col As DataGridViewColumn = Pur_Manipulat_DG.Columns(Trim(Part(0)))
            With Setting_Pur_Prod_DG.Rows(col.Index)
                If Len(Trim(Part(1))) > 0 Then .Cells(BPP_DiplayName.Name).Value = Trim(Part(1))
                .Cells(BPP_Hide.Name).Value = Trim(Part(2))
                If Val(Part(3)) > 0 Then .Cells(BPP_Width.Name).Value = Val(Part(3))
                col.HeaderText = .Cells(BPP_DiplayName.Name).Value
                col.Visible = Val(Part(2)) <> 2
                col.Width = .Cells(BPP_Width.Name).Value
            End With
        Next
    End Sub

    ''' <summary>Enter in the item code loads that product when it is already saved.</summary>
    Private Sub TextBox8_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox8.KeyDown
        If e.KeyCode = Keys.Enter AndAlso ALLView.ListItemCode.FindStringExact(TextBox8.Text) <> ListBox.NoMatches Then
            getItemData(1)
            CheckDataChanged()
        End If
    End Sub

    Private Sub TariffNo_Changed(sender As Object, e As EventArgs) Handles TariffNo.SelectedIndexChanged, TariffNo.Leave, HSN_RefNo_TB.TextChanged
        CheckDataChanged()
    End Sub

    ''' <summary>
    ''' Writes the product's dm_itemtable row (key ClientID|-|ItemCode): updated when it exists,
    ''' else inserted with the opening stock. Then ALLView's product grid and code list are reloaded.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Len(Trim(TextBox8.Text)) = 0 Or Len(Trim(TextBox5.Text)) = 0 Then
            MsgBox("Enter the Item Code and the Item Name")
            Exit Sub
        End If
        Dim Code As String = Trim(TextBox8.Text)
        Dim Cols() As String = {"ItemName", "ItemNameLocalLanguage", "ItemNameLocalLangEng", "ItemBarcodeNo", "ItemBPCode", "ItemBPCodeNo", "MSP", "MRP", "SPrice01", "SPrice02", "SPrice03",
                                "Field1", "Field2", "Field3", "EOF", "TariffNo", "BCodeAdd", "UniqueBarCode", "StockRemind", "Warranty", "HSN2nd", "HSN_Ref", "ClientID"}
        Dim Vals() As Object = {Trim(TextBox5.Text), TextBox6.Text, TextBox7.Text, Trim(TextBox11.Text), Trim(TextBox9.Text), Val(TextBox10.Text), Val(TextBox13.Text), Val(TextBox12.Text), Val(SP1_TB.Text), Val(SP2_TB.Text), Val(SP3_TB.Text),
                                Field_1_TB.Text, Field_2_TB.Text, Field_3_TB.Text, EOFComboBox.Text, Trim(TariffNo.Text), BCodeAdd_TB.Text, If(Len(Trim(TextBox11.Text)) = 0, CObj(DBNull.Value), ClientID_Module & "|-|" & Trim(TextBox11.Text)), Val(StockRemind_TB.Text), Warranty_TB.Text, HSN2nd_TB.Text, Trim(Val(HSN_RefNo_TB.Text)), ClientID_Module}
        ' Values @p0 .. of Cols, then Stock, ItemCode and UniqueKey.
        Dim SetList As String = String.Join(",", Cols.Select(Function(c, i) c & "=@p" & i))
        If UpDateOpenStockCheckBox.Checked Then SetList = SetList & ",Stock=@p" & Cols.Length
        Dim Pars As New List(Of Object)(Vals)
        Pars.AddRange({Val(OpenStock_TB.Text), Code, ClientID_Module & "|-|" & Code})
        Dim Done As Integer = Param_Execute("UPDATE dm_itemtable SET " & SetList & " WHERE UniqueKey=@p" & (Cols.Length + 2), Pars.ToArray)
        If Done = 0 Then Done = Param_Insert("dm_itemtable", Cols.Concat({"Stock", "ItemCode", "UniqueKey"}).ToArray, Pars.ToArray)
        If Done < 0 Then Exit Sub
        FillRefresh_ProductDG()
        ProductData_Change_Module = ProductData_Change_Module + 1
        MsgBox("Saved : " & Code)
        If AutoNewCheckBox1.Checked Then ClearWay(1)
    End Sub

    Private Sub Delete_Btn_Click(sender As Object, e As EventArgs) Handles Delete_Btn.Click
        Dim Code As String = Trim(TextBox8.Text)
        If ALLView.ListItemCode.FindStringExact(Code) = ListBox.NoMatches Then
            MsgBox("No saved item " & Code)
            Exit Sub
        End If
        If MsgBox("Delete item " & Code & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If Param_Execute("DELETE FROM dm_itemtable WHERE UniqueKey=@p0", ClientID_Module & "|-|" & Code) < 0 Then Exit Sub
        FillRefresh_ProductDG()
        ProductData_Change_Module = ProductData_Change_Module + 1
        ClearWay(1)
    End Sub

    Private Sub Setting_Button_Click(sender As Object, e As EventArgs) Handles Setting_Button.Click
        Setting_GroupBox1.Visible = True
        Setting_GroupBox1.BringToFront()
    End Sub

    ''' <summary>The settings take effect as they are set (nothing stores them), so Save keeps them and closes the panel as Close does.</summary>
    Private Sub CloseSettingButton_Click(sender As Object, e As EventArgs) Handles CloseSettingButton.Click, SaveSettingButton.Click
        Setting_GroupBox1.Visible = False
    End Sub

    Private Sub Delete_Button_Enable_CheckedChanged(sender As Object, e As EventArgs) Handles Delete_Button_Enable.CheckedChanged
        Delete_Btn.Visible = Delete_Button_Enable.Checked
    End Sub

    ''' <summary>Brand (TabPage2) and product (TabPage3) codes: two letters and a name.</summary>
    Private Sub Fill_Code_List(Table As String, Kind As String, Cb As ComboBox, Lb As ListBox)
        Execute_Querry_WithOut_Error(DataBaseName_Module, "SELECT " & Kind & "_Code as C, " & Kind & "_Name as N FROM " & Table & " WHERE ClientID='" & Val(ClientID_Module) & "' ORDER BY " & Kind & "_Code", 1)
        Cb.Items.Clear()
        Lb.Items.Clear()
        For Each R As DataRow In ALLDG_01_table.Rows
            Cb.Items.Add(R("C") & " - " & R("N"))
            Lb.Items.Add(R("C") & " - " & R("N"))
        Next
    End Sub

    Private Sub Save_Code(Table As String, Kind As String, CodeTB As TextBox, NameTB As TextBox, Cb As ComboBox, Lb As ListBox, Delete As Boolean)
        If Len(Trim(CodeTB.Text)) <> 2 Then
            MsgBox("Enter a two letter code")
            Exit Sub
        End If
        Dim Key As String = ClientID_Module & "|-|" & UCase(Trim(CodeTB.Text))
        If Param_Execute("DELETE FROM " & Table & " WHERE UniqueKey=@p0", Key) >= 0 And Not Delete Then
            Param_Insert(Table, {Kind & "_Code", Kind & "_Name", "ClientID", "UniqueKey"}, {UCase(Trim(CodeTB.Text)), Trim(NameTB.Text), ClientID_Module, Key})
        End If
        Fill_Code_List(Table, Kind, Cb, Lb)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Save_Code("dm_brandtable", "Brand", TextBox3, TextBox4, ComboBox2, ListBox2, False)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Save_Code("dm_brandtable", "Brand", TextBox3, TextBox4, ComboBox2, ListBox2, True)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Save_Code("dm_producttable", "Product", TextBox1, TextBox2, ComboBox3, ListBox1, False)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Save_Code("dm_producttable", "Product", TextBox1, TextBox2, ComboBox3, ListBox1, True)
    End Sub

    ''' <summary>The BP code is the brand's two letters and then the product's (getItemData reads it back so).</summary>
    Private Sub BrandProduct_Changed(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        TextBox9.Text = Mid(ComboBox2.Text, 1, 2) & Mid(ComboBox3.Text, 1, 2)
    End Sub

    Private Sub GoTo_Button_Click(sender As Object, e As EventArgs) Handles GoTo_Button.Click
        Goto_ListBox.Items.Clear()
        For Each P As TabPage In TabControl1.TabPages
            Goto_ListBox.Items.Add(P.Text)
        Next
        Goto_ListBox.Visible = Not Goto_ListBox.Visible
        Goto_ListBox.BringToFront()
    End Sub

    Private Sub Goto_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles Goto_ListBox.DoubleClick
        If Goto_ListBox.SelectedIndex >= 0 Then TabControl1.SelectedIndex = Goto_ListBox.SelectedIndex
        Goto_ListBox.Visible = False
    End Sub

    Private Sub Goto_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Goto_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then Goto_ListBox_DoubleClick(sender, e)
        If e.KeyCode = Keys.Escape Then Goto_ListBox.Visible = False
    End Sub

    Private Sub HSNSAC_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HSNSAC_Cbx.SelectedIndexChanged
        HSNorSAC_LB.Text = HSNSAC_Cbx.Text
    End Sub

    Private Sub HSNSAC_Cbx_Leave(sender As Object, e As EventArgs) Handles HSNSAC_Cbx.Leave
        If HSNSAC_Cbx.FindStringExact(HSNSAC_Cbx.Text) = ListBox.NoMatches Then HSNSAC_Cbx.Text = "HSN"
        HSNorSAC_LB.Text = HSNSAC_Cbx.Text
    End Sub

    Private Sub LoginPanel1_MouseEnter(sender As Object, e As EventArgs) Handles LoginPanel1.MouseEnter
        LoginPanel1.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub LoginPanel1_MouseLeave(sender As Object, e As EventArgs) Handles LoginPanel1.MouseLeave
        LoginPanel1.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>A line under the login details, in the colour of the master's name.</summary>
    Private Sub LoginPanel1_Paint(sender As Object, e As PaintEventArgs) Handles LoginPanel1.Paint
        Using P As New Pen(Current_Master.ForeColor)
            e.Graphics.DrawLine(P, 0, LoginPanel1.Height - 1, LoginPanel1.Width, LoginPanel1.Height - 1)
        End Using
    End Sub

    ''' <summary>Keeps the login details at the top right and the tabs within the window.</summary>
    Private Sub MasterItem_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        LoginPanel1.Left = Math.Max(0, ClientSize.Width - LoginPanel1.Width - 12)
        If ClientSize.Height - TabControl1.Top > 100 Then TabControl1.Height = ClientSize.Height - TabControl1.Top - 10
    End Sub

End Class
