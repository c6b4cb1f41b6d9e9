' Fills the grids of the Manufacturer form and handles item picking for two entry boxes. It copies
' the customer or vendor grid from ALLView into local grids, binds Product_table into the
' NewDataGridView2 pick list, and keeps the rows of RM_RawMat_DG. Entering RM_CompStkName_TB or
' RM_RMName_TB sets SearchItemNameIName, a shared mode that PlaceItemSelected later reads to
' decide which fields receive the chosen item's code, names and unit. Show_RM_SettingSave has to
' bind the pick list before any search, because SearchItemName looks up the list's
' CurrencyManager. Rows reach RM_RawMat_DG through Add, Edit and the I-key insert, a double-click
' reloads a row into the entry fields, and Save hands off to Save_Item_Norms once two length
' checks pass.
Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the customer or vendor grid from ALLView into Cust_DataGridView, choosing the source
    ''' by which of De_RD_Customer and De_RD_Vendor is checked. Cust_DataGridView_Main only receives
    ''' the column layout, not the rows. With neither box checked nothing is copied, but the column
    ''' pass at the end still runs on whatever columns Cust_DataGridView_Main already has.
    ''' </summary>
    Private Sub Fill_CustomerDATA()
        If De_RD_Customer.Checked = True Then
            ' Get references to the source and target DataGridViews
            Dim dataGridView1 As DataGridView = ALLView.Cust_DataGridView
            Dim Cust_DataGridView = Me.Cust_DataGridView
            Dim Cust_DataGridView_Main = Me.Cust_DataGridView_Main
            VCName = "Customer_Name"
            Me.Set_Main_LB.Text = "Customer-Main"
            ' Copy rows
            Dim clonedRows As New List(Of DataGridViewRow)()
            ' Copy rows
            For Each originalRow As DataGridViewRow In dataGridView1.Rows
                ' The source's placeholder new row is skipped, so only real data rows are cloned.
                If Not originalRow.IsNewRow Then
                    Dim newRow As DataGridViewRow = CType(originalRow.Clone(), DataGridViewRow)
                    ' Copy cell values
                    For Each cell As DataGridViewCell In originalRow.Cells
                        ' Each value is copied by column index onto the clone, so the new row
                        ' carries the source's data rather than relying on what Clone keeps.
                        newRow.Cells(cell.ColumnIndex).Value = cell.Value
                    Next
                    clonedRows.Add(newRow)
                End If
            Next

            ' Clear existing columns in the target DataGridView
            Cust_DataGridView.Columns.Clear()
            ' Rows are gathered before the target columns are cleared, and clearing columns also
            ' drops the old rows. The cloned rows have one cell per source column, so AddRange
            ' only fits once those same columns are cloned in below.
            Cust_DataGridView_Main.Columns.Clear()

            ' Copy columns
            For Each originalColumn As DataGridViewColumn In dataGridView1.Columns
                Cust_DataGridView.Columns.Add(CType(originalColumn.Clone(), DataGridViewColumn))
                ' Each target gets its own Clone because one column object can belong to only one
                ' DataGridView.
                Cust_DataGridView_Main.Columns.Add(CType(originalColumn.Clone(), DataGridViewColumn))

            Next

            ' Add cloned rows to the target DataGridView

            Cust_DataGridView.Rows.AddRange(clonedRows.ToArray())
        ElseIf De_RD_Vendor.Checked = True Then
            ' Get references to the source and target DataGridViews
            Dim dataGridView1 As DataGridView = ALLView.Vend_DataGridView
            ' Same steps as the customer branch, with the vendor grid as the source and
            ' Vendor_Name recorded in VCName.
            Dim Cust_DataGridView = Me.Cust_DataGridView
            Dim Cust_DataGridView_Main = Me.Cust_DataGridView_Main
            VCName = "Vendor_Name"
            Me.Set_Main_LB.Text = "Vendor-Main"
            ' Copy rows
            Dim clonedRows As New List(Of DataGridViewRow)()
            ' Copy rows
            For Each originalRow As DataGridViewRow In dataGridView1.Rows
                If Not originalRow.IsNewRow Then
                    Dim newRow As DataGridViewRow = CType(originalRow.Clone(), DataGridViewRow)
                    ' Copy cell values
                    For Each cell As DataGridViewCell In originalRow.Cells
                        newRow.Cells(cell.ColumnIndex).Value = cell.Value
                    Next
                    clonedRows.Add(newRow)
                End If
            Next

            ' Clear existing columns in the target DataGridView
            Cust_DataGridView.Columns.Clear()
            Cust_DataGridView_Main.Columns.Clear()

            ' Copy columns
            For Each originalColumn As DataGridViewColumn In dataGridView1.Columns
                Cust_DataGridView.Columns.Add(CType(originalColumn.Clone(), DataGridViewColumn))
                Cust_DataGridView_Main.Columns.Add(CType(originalColumn.Clone(), DataGridViewColumn))
            Next

            ' Add cloned rows to the target DataGridView
            Cust_DataGridView.Rows.AddRange(clonedRows.ToArray())

        End If

        ' Cust_DataGridView_Main shows only Vendor_Name at 250 wide and Tax_No2 at 120 wide,
        ' matched by exact name. Every other column stays in the grid but is hidden.
        For i = 0 To Cust_DataGridView_Main.Columns.Count - 1
            Cust_DataGridView_Main.Columns(i).Visible = False

            If StrComp(Cust_DataGridView_Main.Columns(i).Name, "Vendor_Name") = 0 Then
                Cust_DataGridView_Main.Columns(i).Width = 250
                Cust_DataGridView_Main.Columns(i).Visible = True
            ElseIf StrComp(Cust_DataGridView_Main.Columns(i).Name, "Tax_No2") = 0 Then
                Cust_DataGridView_Main.Columns(i).Width = 120
                Cust_DataGridView_Main.Columns(i).Visible = True
            End If
        Next

    End Sub


    ''' <summary>
    ''' Binds Product_table to NewDataGridView2 and narrows the visible columns to the code and the
    ''' two names. For the conversion and process masters it also rebuilds ALL_ProductDataGridView
    ''' as unbound text columns named after the bound ones.
    ''' </summary>
    Private Sub Show_RM_SettingSave()
        ' The products' GST rates come from ALLView's HSN lists (Fill_HSN); read them once.
        If ALLView.HSN_ListBox.Items.Count = 0 Then HSN_SAC_Refresh()
        ' AllowUserToAddRows ends False after binding, so the list has no placeholder row and
        ' every row index is a Product_table row.
        Me.NewDataGridView2.AllowUserToAddRows = True
        Me.NewDataGridView2.DataSource = Product_table
        Me.NewDataGridView2.AllowUserToAddRows = False

        ' Columns are matched on HeaderText here. Anything other than ItemCode, ItemName and
        ' ItemNameLocalLanguage is only hidden, so PlaceItemSelected can still read it by name, as
        ' it does for Field3.
        For i = 0 To NewDataGridView2.ColumnCount - 1
            If StrComp(NewDataGridView2.Columns(i).HeaderText, "ItemCode") = 0 Then
                NewDataGridView2.Columns(i).Width = 70

            ElseIf StrComp(NewDataGridView2.Columns(i).HeaderText, "ItemName") = 0 Then
                NewDataGridView2.Columns(i).Width = 200
            ElseIf StrComp(NewDataGridView2.Columns(i).HeaderText, "ItemNameLocalLanguage") = 0 Then
                NewDataGridView2.Columns(i).Width = 450
            Else
                NewDataGridView2.Columns(i).Visible = False
            End If
        Next
        ' Only these master texts rebuild ALL_ProductDataGridView. Any other Current_Master text
        ' leaves its existing columns untouched. The new columns carry no rows.
        If StrComp("Direct Conversion", Current_Master.Text) = 0 Or StrComp("Norms Conversion", Current_Master.Text) = 0 Then
            ALL_ProductDataGridView.Columns.Clear()
            Dim col1 As New DataGridViewTextBoxColumn
            Dim colnew As New DataGridViewTextBoxColumn
            For i = 0 To NewDataGridView2.ColumnCount - 1
                colnew = New DataGridViewTextBoxColumn
                ' Names are trimmed, so a source column named " Stock " becomes Stock and matches
                ' the checks below. The copied width is only a starting value that the named cases
                ' override.
                colnew.Name = Trim(NewDataGridView2.Columns(i).Name)
                colnew.HeaderText = Trim(NewDataGridView2.Columns(i).Name)
                colnew.Width = NewDataGridView2.Columns(i).Width
                ALL_ProductDataGridView.Columns.Add(colnew)
                If StrComp(colnew.Name, "ItemCode") = 0 Then
                    colnew.Width = 70
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "ItemName") = 0 Then
                    colnew.Width = 180
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "ItemNameLocalLanguage") = 0 Then
                    colnew.Width = 180
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "Stock") = 0 Then
                    colnew.Width = 70
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                Else
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = False
                End If
            Next
        ElseIf StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
            ALL_ProductDataGridView.Columns.Clear()
            Dim col1 As New DataGridViewTextBoxColumn
            Dim colnew As New DataGridViewTextBoxColumn
            For i = 0 To NewDataGridView2.ColumnCount - 1
                colnew = New DataGridViewTextBoxColumn
                colnew.Name = Trim(NewDataGridView2.Columns(i).Name)
                colnew.HeaderText = Trim(NewDataGridView2.Columns(i).Name)
                colnew.Width = NewDataGridView2.Columns(i).Width
                ALL_ProductDataGridView.Columns.Add(colnew)
                If StrComp(colnew.Name, "ItemCode") = 0 Then
                    colnew.Width = 70
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "ItemName") = 0 Then
                    colnew.Width = 200
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "ItemNameLocalLanguage") = 0 Then
                    colnew.Width = 180
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "Stock") = 0 Then
                    colnew.Width = 60
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                ElseIf StrComp(colnew.Name, "Field2") = 0 Then
                    colnew.Width = 60
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = True
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).HeaderText = "RM/FG"
                Else
                    ALL_ProductDataGridView.Columns(Trim(NewDataGridView2.Columns(i).Name)).Visible = False
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Mode 1 makes PlaceItemSelected fill the RM_CompStk fields. The empty search shows the first
    ''' 26 products, and MaxMin_Btn is shown only for this box.
    ''' </summary>
    Private Sub RM_CompStkName_TB_Enter(sender As Object, e As EventArgs) Handles RM_CompStkName_TB.Enter
        SearchItemNameIName = 1
        Me.NewDataGridView2.BringToFront()
        SearchItemName("")
        Me.NewDataGridView2.Visible = True
        Me.MaxMin_Btn.BringToFront()
        Me.MaxMin_Btn.Visible = True
    End Sub

    ''' <summary>
    ''' Filters on every keystroke. It also fires when PlaceItemSelected writes the chosen name,
    ''' re-filtering just before the list is hidden.
    ''' </summary>
    Private Sub RM_CompStkName_TB_TextChanged(sender As Object, e As EventArgs) Handles RM_CompStkName_TB.TextChanged
        SearchItemName(RM_CompStkName_TB.Text)
    End Sub
    Private Sub RM_RMName_TB_Enter(sender As Object, e As EventArgs) Handles RM_RMName_TB.Enter
        ' Mode 2 targets the RM_RM fields, which also take the unit from Field3.
        SearchItemNameIName = 2
        Me.NewDataGridView2.BringToFront()
        SearchItemName("")
        Me.NewDataGridView2.Visible = True
    End Sub

    Private Sub RM_CompStkName_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles RM_CompStkName_TB.KeyDown
        ' The Down arrow hands focus to the list, so Enter there can choose the current row.
        If e.KeyCode = Keys.Down Then
            Me.NewDataGridView2.Focus()
        End If
    End Sub

    Private Sub RM_RMName_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles RM_RMName_TB.KeyDown
        If e.KeyCode = Keys.Down Then
            Me.NewDataGridView2.Focus()
        End If
    End Sub


    Private Sub RM_RMName_TB_TextChanged(sender As Object, e As EventArgs) Handles RM_RMName_TB.TextChanged
        SearchItemName(RM_RMName_TB.Text)
    End Sub

    ''' <summary>
    ''' Shows up to 26 rows of NewDataGridView2 whose two names contain IName, ignoring case, and
    ''' makes the first match current. It needs the grid to have a DataSource, as set by
    ''' Show_RM_SettingSave, for the CurrencyManager lookup. An empty IName matches every row,
    ''' because IndexOf of an empty string returns 0.
    ''' </summary>
    Private Sub SearchItemName(IName As String)
        Dim curr_cell_Val As String = ""
        Dim ItemName As String = "ItemName"
        Dim ItemNameLocalLanguage As String = "ItemNameLocalLanguage"
        Dim StkLetter As Integer = 0

        Dim AllowCharcoat As String = "ABCDEFGHIJKLMNOP"
        Dim WrdStrings As String = UCase(IName)
        Dim WrdCount As Integer = AllowCharcoat.IndexOf(WrdStrings)
        With Me.NewDataGridView2
            ' The bound row at the list's position cannot be hidden (Mono keeps the position on the
            ' row last made current), so the position moves to the first match before any hiding.
            Dim ListPosition As CurrencyManager = CType(Me.BindingContext(.DataSource), CurrencyManager)
            For i = 0 To .Rows.Count - 1
                ' Both names are uppercased and joined with a space, so a term can span the two.
                ' Example: ItemName "Hex Nut" and local name "N1" give "HEX NUT N1", which the
                ' search "nut n" matches.
                If (UCase(.Rows(i).Cells(ItemName).Value) & " " & UCase(.Rows(i).Cells(ItemNameLocalLanguage).Value)).IndexOf(WrdStrings) <> -1 Then
                    ListPosition.Position = i
                    Exit For
                End If
            Next
            For i = 0 To .Rows.Count - 1
                AllowCharcoat = UCase(.Rows(i).Cells(ItemName).Value) & " " & UCase(.Rows(i).Cells(ItemNameLocalLanguage).Value)
                WrdCount = AllowCharcoat.IndexOf(WrdStrings)
                ' StkLetter counts the matches shown so far. A row that matches after the count
                ' reaches 26 falls to the hiding branch like a non-match, so 30 matching rows show
                ' the first 26 and hide the last 4.
                If Not WrdCount = -1 AndAlso StkLetter < 26 Then
                    If StkLetter = 0 Then
                        .Rows(i).Visible = True
                        ' Column 0 is made visible before it is used for CurrentCell, since a
                        ' DataGridView cannot make a cell in a hidden column current.
                        Me.NewDataGridView2.Columns(0).Visible = True
                        .CurrentCell = Me.NewDataGridView2.Item(0, i)
                    Else
                        .Rows(i).Visible = True
                    End If
                    StkLetter = StkLetter + 1

                    ' Only the first 26 matches are shown. Rows after that are hidden.
                Else
                    If i = 0 Then
                        ' At row 0 the current cell is cleared first, so no earlier selection
                        ' stays on a row about to be hidden. A later first match sets it again.
                        .CurrentCell = Nothing
                        ' The row at the list position is never hidden. When nothing matches,
                        ' Position keeps its previous value, so that one row stays visible while
                        ' CurrentCell stays empty.
                        If i <> ListPosition.Position Then .Rows(i).Visible = False
                    ElseIf i <> ListPosition.Position Then
                        .Rows(i).Visible = False
                    End If
                End If
            Next
        End With
    End Sub

    Private Sub NewDataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles NewDataGridView2.CellContentClick

    End Sub

    Private Sub NewDataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles NewDataGridView2.DoubleClick
        ' CurrentCell is Nothing after a search with no match, and then a double-click picks
        ' nothing.
        If Me.NewDataGridView2.CurrentCell IsNot Nothing Then
            PlaceItemSelected(Me.NewDataGridView2.CurrentCell.RowIndex)
        End If
    End Sub


    Private Sub NewDataGridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles NewDataGridView2.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Me.NewDataGridView2.CurrentCell IsNot Nothing Then
            PlaceItemSelected(Me.NewDataGridView2.CurrentCell.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Copies the code and names from row i into the field set chosen by SearchItemNameIName. Modes
    ''' 41 and 51 copy nothing, and every mode hides the list afterwards.
    ''' </summary>
    Private Sub PlaceItemSelected(ByVal i As Integer)
        Dim Item_name As String = NewDataGridView2.Rows(i).Cells("ItemName").Value
        Dim Item_code As String = NewDataGridView2.Rows(i).Cells("ItemCode").Value
        Dim Item_Name2 As String = NewDataGridView2.Rows(i).Cells("ItemNameLocalLanguage").Value

        If SearchItemNameIName = 1 Then
            Me.RM_CompStkCode_TB.Text = NewDataGridView2.Rows(i).Cells("ItemCode").Value
            Me.RM_CompStkName_TB.Text = NewDataGridView2.Rows(i).Cells("ItemName").Value
            Me.RM_CompStkName2_LB.Text = NewDataGridView2.Rows(i).Cells("ItemNameLocalLanguage").Value
        ElseIf SearchItemNameIName = 2 Then
            Me.RM_RMCode_TB.Text = NewDataGridView2.Rows(i).Cells("ItemCode").Value
            Me.RM_RMName_TB.Text = NewDataGridView2.Rows(i).Cells("ItemName").Value
            Me.RM_RMName2_LB.Text = NewDataGridView2.Rows(i).Cells("ItemNameLocalLanguage").Value
            Me.RM_RM_UOM_TB.Text = NewDataGridView2.Rows(i).Cells("Field3").Value
        ElseIf SearchItemNameIName = 41 Then

        ElseIf SearchItemNameIName = 51 Then

        End If

        Me.NewDataGridView2.Visible = False
    End Sub

    ''' <summary>
    ''' Writes the entry into RM_RawMat_DG by code. Every data row with that code is overwritten,
    ''' and a row is appended only if none matched. RowCount - 2 is the last data row because the
    ''' final row is the placeholder. Val turns the quantity texts into numbers, so "12.5kg" becomes
    ''' 12.5 and an empty box becomes 0.
    ''' </summary>
    Private Sub Add_RMSS_Click(sender As Object, e As EventArgs) Handles Add_RMSS.Click
        Dim FoundIt As Integer = 0
        Dim ik As Integer = 0
        With Me.RM_RawMat_DG
            For ik = 0 To .RowCount - 2
                ' StrComp treats a Nothing cell as an empty string, so an empty code box matches
                ' rows whose code cell is empty.
                If StrComp(.Rows(ik).Cells(RMSS_Code.Name).Value, RM_RMCode_TB.Text) = 0 Then
                    .Rows(ik).Cells(RMSS_ItemName.Name).Value = RM_RMName_TB.Text
                    .Rows(ik).Cells(RMSS_ItemNameLocalLanguage.Name).Value = RM_RMName2_LB.Text
                    .Rows(ik).Cells(RMSS_Qty.Name).Value = Val(RM_RM_Qty_TB.Text)
                    .Rows(ik).Cells(RMSS_UOM.Name).Value = RM_RM_UOM_TB.Text
                    .Rows(ik).Cells(RMSS_WasteQty.Name).Value = Val(RM_RM_WasteQty_TB.Text)
                    FoundIt = 1
                End If
            Next
            If FoundIt = 0 Then
                .Rows.Add(1)
                ' Rows.Add inserts before the placeholder, so the new row sits at RowCount - 2.
                ' Example: 3 data rows plus the placeholder give RowCount 4; after Add it is 5 and
                ' the new row is index 3.
                ik = .RowCount - 2
                .Rows(ik).Cells(RMSS_Code.Name).Value = RM_RMCode_TB.Text
                .Rows(ik).Cells(RMSS_ItemName.Name).Value = RM_RMName_TB.Text
                .Rows(ik).Cells(RMSS_ItemNameLocalLanguage.Name).Value = RM_RMName2_LB.Text
                .Rows(ik).Cells(RMSS_Qty.Name).Value = Val(RM_RM_Qty_TB.Text)
                .Rows(ik).Cells(RMSS_UOM.Name).Value = RM_RM_UOM_TB.Text
                .Rows(ik).Cells(RMSS_WasteQty.Name).Value = Val(RM_RM_WasteQty_TB.Text)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Unlike Add_RMSS, rows are chosen by selection rather than by code, so the code itself can be
    ''' changed. The placeholder row is never edited.
    ''' </summary>
    Private Sub EditRow_RMSS_Click(sender As Object, e As EventArgs) Handles EditRow_RMSS.Click

        With Me.RM_RawMat_DG
            ' Every selected data row gets the entered code, names, quantity, unit and waste.
            For ik = 0 To .RowCount - 2
                If .Rows(ik).Selected = True Then
                    .Rows(ik).Cells(RMSS_Code.Name).Value = RM_RMCode_TB.Text
                    .Rows(ik).Cells(RMSS_ItemName.Name).Value = RM_RMName_TB.Text
                    .Rows(ik).Cells(RMSS_ItemNameLocalLanguage.Name).Value = RM_RMName2_LB.Text
                    .Rows(ik).Cells(RMSS_Qty.Name).Value = Val(RM_RM_Qty_TB.Text)
                    .Rows(ik).Cells(RMSS_UOM.Name).Value = RM_RM_UOM_TB.Text
                    .Rows(ik).Cells(RMSS_WasteQty.Name).Value = Val(RM_RM_WasteQty_TB.Text)

                End If
            Next
        End With
    End Sub

    Private Sub RM_RawMat_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RM_RawMat_DG.CellContentClick

    End Sub

    Private Sub RM_RawMat_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles RM_RawMat_DG.KeyDown
        With Me.RM_RawMat_DG

            If e.KeyCode = Keys.I Then
                Dim currRow As Integer = .CurrentCell.RowIndex
                ' The added row lands before the placeholder and becomes the last data row, the
                ' first target of the shift. Example: with data rows 0 to 2 and row 1 current, row
                ' 3 takes row 2, row 2 takes row 1, and row 1 is cleared.
                .Rows.Add(1)
                ' From the last data row up to the row below currRow, each row takes the trimmed
                ' values of the row above it, so values move down one row. Trim also turns numbers
                ' into strings. currRow is then cleared.
                For i = .Rows.Count - 2 To currRow + 1 Step -1
                    For ir = 0 To .Columns.Count - 1
                        .Rows(i).Cells(ir).Value = Trim(.Rows(i - 1).Cells(ir).Value)
                    Next
                Next
                For ir = 0 To .Columns.Count - 1
                    .Rows(currRow).Cells(ir).Value = Nothing
                Next


            End If
        End With

    End Sub

    ''' <summary>
    ''' Loads the current row back into the entry fields, the reverse of Add_RMSS, so a changed
    ''' entry can be written back with Add or Edit.
    ''' </summary>
    Private Sub RM_RawMat_DG_DoubleClick(sender As Object, e As EventArgs) Handles RM_RawMat_DG.DoubleClick
        With Me.RM_RawMat_DG
            Dim currRow As Integer = .CurrentCell.RowIndex
            Me.RM_RMName_TB.Text = .Rows(currRow).Cells(RMSS_ItemName.Name).Value
            Me.RM_RM_Qty_TB.Text = .Rows(currRow).Cells(RMSS_Qty.Name).Value
            Me.RM_RM_WasteQty_TB.Text = .Rows(currRow).Cells(RMSS_WasteQty.Name).Value
            Me.RM_RMCode_TB.Text = .Rows(currRow).Cells(RMSS_Code.Name).Value
            Me.RM_RMName2_LB.Text = .Rows(currRow).Cells(RMSS_ItemNameLocalLanguage.Name).Value
            Me.RM_RM_UOM_TB.Text = .Rows(currRow).Cells(RMSS_UOM.Name).Value
        End With
    End Sub


    Private Sub Save_RMSS_Click(sender As Object, e As EventArgs) Handles Save_RMSS.Click
        ' Save_Item_Norms runs only when the trimmed RM_Method_TB text is exactly 3 characters and
        ' the trimmed code is longer than 3, for example "ABC" and "1001". Otherwise the click
        ' does nothing and shows no message.
        If Len(Trim(Me.RM_Method_TB.Text)) = 3 And Len(Trim(Me.RM_CompStkCode_TB.Text)) > 3 Then
            Save_Item_Norms()
        End If
    End Sub
End Class
