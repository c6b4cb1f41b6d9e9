' Checks and edits a manufacturing entry: it totals item quantities from the minus and plus grids
' and requires each item's totals to match, loads process templates from the database into the
' process grid, and lets a process-name list box be dragged and used to fill process grid cells.
' In the quantity check, ChkM_List acts as the lookup index for ChkM_DG, so an item's position in
' the list is also its row number in the grid. Query results are read back through ALLDG_01_table
' or ALLView.ALLDG_01 after Execute_Querry_With_Error runs. Dragging relies on allowCoolMove and
' myCoolPoint being set on mouse down, used on mouse move and cleared on mouse up.
Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only way = 1 runs the comparison; any other value still clears both check controls but
    ''' returns True.
    ''' </summary>
    Function check_Equal_Item_Qty(way As Integer) As Boolean ' way - New or Modify
        check_Equal_Item_Qty = True

        ' Both controls are cleared together so totals from an earlier check do not carry over,
        ' and list positions stay aligned with grid rows.
        ChkM_DG.Rows.Clear()
        ChkM_List.Items.Clear()

        Dim i As Integer = 0
        ' Check Minus Qty at Minus place
        If way = 1 Then
            With SJ_Minus_DG
                ' The loop stops before the grid's last row.
                For xx = 0 To .Rows.Count - 2
                    ' Rows are skipped when the code is empty or Val gives zero or less, so text
                    ' such as "abc" counts as 0.
                    If (Len(.Rows(xx).Cells("ItemCode").Value) > 0 And Val(.Rows(xx).Cells("Quantity").Value) > 0) Then
                        ' Each distinct item code gets one row, and its position in the list is
                        ' used as the row index in ChkM_DG.
                        i = ChkM_List.FindStringExact(CStr(.Rows(xx).Cells("ItemCode").Value))
                        If i = -1 Then
                            ChkM_List.Items.Add(.Rows(xx).Cells("ItemCode").Value)
                            i = ChkM_List.FindStringExact(CStr(.Rows(xx).Cells("ItemCode").Value))
                            ChkM_DG.Rows.Add(1)
                            ChkM_DG.Rows(i).Cells(ChkM_Code.Name).Value = .Rows(xx).Cells("ItemCode").Value
                        End If
                        ' Quantities add up per code; minus rows for item A with 3 and 2 give
                        ' MinusQty 5.
                        ChkM_DG.Rows(i).Cells(ChkM_MinusQty.Name).Value = Val(ChkM_DG.Rows(i).Cells(ChkM_MinusQty.Name).Value) + Val(.Rows(xx).Cells("Quantity").Value)
                    End If
                Next
            End With
            ' Check Plus Qqty at Plus palce
            With SJ_Plus_DG
                For xx = 0 To .Rows.Count - 2
                    If (Len(.Rows(xx).Cells("ItemCode").Value) > 0 And Val(.Rows(xx).Cells("Quantity").Value) > 0) Then
                        i = ChkM_List.FindStringExact(CStr(.Rows(xx).Cells("ItemCode").Value))
                        If i = -1 Then
                            ChkM_List.Items.Add(.Rows(xx).Cells("ItemCode").Value)
                            i = ChkM_List.FindStringExact(CStr(.Rows(xx).Cells("ItemCode").Value))
                            ChkM_DG.Rows.Add(1)
                            ChkM_DG.Rows(i).Cells(ChkM_Code.Name).Value = .Rows(xx).Cells("ItemCode").Value
                        End If
                        ' Plus rows add into the same code rows, so an item that appears only here
                        ' keeps an empty MinusQty.
                        ChkM_DG.Rows(i).Cells(ChkM_PlusQty.Name).Value = Val(ChkM_DG.Rows(i).Cells(ChkM_PlusQty.Name).Value) + Val(.Rows(xx).Cells("Quantity").Value)
                    End If
                Next
            End With
            ' CHECK FOR MATCHING QTY 
            With ChkM_DG
                For xx = 0 To .Rows.Count - 2
                    ' The check passes only when both totals are positive and equal: minus 5 with
                    ' plus 5 passes, while minus 5 with plus 0 fails.
                    If (Val(.Rows(xx).Cells(ChkM_MinusQty.Name).Value) = Val(.Rows(xx).Cells(ChkM_PlusQty.Name).Value) And Val(.Rows(xx).Cells(ChkM_MinusQty.Name).Value) > 0 And Val(.Rows(xx).Cells(ChkM_PlusQty.Name).Value) > 0) Then
                    Else
                        check_Equal_Item_Qty = False
                        MessageBox.Show("Item Code and Quantiy - Mismatch -" & .Rows(xx).Cells(ChkM_Code.Name).Value, "Error Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Only the first mismatched item is reported.
                        Exit For
                    End If
                Next
            End With
        End If
    End Function

    Private Sub Mat_Manipulate_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Mat_Manipulate_CB.SelectedIndexChanged

    End Sub

    Private Sub Mat_Manipulate_CB_TextChanged(sender As Object, e As EventArgs) Handles Mat_Manipulate_CB.TextChanged
        ' StrComp returns 0 only for an exact match; nothing here hides the button again.
        If StrComp(Process_ToFrom_Cbx.Text, "RM TO PROCESS") = 0 Then SJ_Check_Convert_Btn.Visible = True

    End Sub

    Private Sub Select_Other_Model_Template_Click(sender As Object, e As EventArgs) Handles Select_Other_Model_Template.Click
        ' Clicking again hides an open template grid instead of querying.
        If Process_Model_DG.Visible = True Then
            Process_Model_DG.Visible = False
            Exit Sub
        End If
        Dim DataBaseName As String = DataBaseName_Module
        Dim TableName As String = "md_manufacturer_process"
        ' Backslashes and single quotes are doubled so the client ID stays inside the SQL literal;
        ' grouping by ItemCode yields one row per item.
        Dim Condition As String = " INNER JOIN dm_itemtable  " & vbCrLf & "ON md_manufacturer_process.ItemCode = dm_itemtable.ItemCode Where md_manufacturer_process.ClientID='" & Replace(Replace(CStr(ClientID_Module), "\", "\\"), "'", "''") & "' Group by md_manufacturer_process.ItemCode"
        Dim Feild_Names As String = " md_manufacturer_process.ItemCode,dm_itemtable.ItemName,dm_itemtable.ItemNameLocalLanguage as ItemName_2 "
        Dim SqlQuerry As String = "SELECT " & Feild_Names & "    FROM " & TableName & Condition
        Execute_Querry_With_Error(DataBaseName_Module, SqlQuerry, 1)
        Process_Model_DG.DataSource = ALLDG_01_table
        Process_Model_DG.Visible = True
        Exit Sub
    End Sub

    Private Sub Process_Model_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Process_Model_DG.CellContentClick

    End Sub

    Private Sub Process_Model_DG_DoubleClick(sender As Object, e As EventArgs) Handles Process_Model_DG.DoubleClick

        ' Only codes longer than 3 characters after trimming load a template.
        If (Len(Trim(Process_Model_DG.Rows(Process_Model_DG.CurrentCell.RowIndex).Cells("ItemCode").Value)) > 3) Then
            Fill_Processs_Selected(Trim(Process_Model_DG.Rows(Process_Model_DG.CurrentCell.RowIndex).Cells("ItemCode").Value))
        End If
    End Sub
    Private Sub Fill_Processs_Selected(ItemCodeMa As String)
        Dim DataBaseName As String = DataBaseName_Module
        Dim TableName As String = " md_manufacturer_process "
        ' The rows are ordered by Process_No, which sets their order in Process_DG.
        Dim Condition As String = " Where ItemCode='" & Replace(Replace(ItemCodeMa, "\", "\\"), "'", "''") & "'  order by Process_No "
        Dim Feild_Names As String = " * "
        Dim SqlQuerry As String = "SELECT " & Feild_Names & "    FROM " & TableName & Condition
        Execute_Querry_With_Error(DataBaseName_Module, SqlQuerry, 1)

        Process_DG.Rows.Clear()
        With ALLView.ALLDG_01
            ' Process numbers are assigned 1, 2, 3… by position rather than copied from the stored
            ' values.
            For xx = 0 To .Rows.Count - 2
                Process_DG.Rows.Add(1)
                Process_DG.Rows(xx).Cells(PRC_Process_No.Name).Value = xx + 1
                Process_DG.Rows(xx).Cells(PRC_Process_Name.Name).Value = Trim(.Rows(xx).Cells("Process_Name").Value)
            Next
        End With
    End Sub

    Private Sub Emp_New_Btn_Click(sender As Object, e As EventArgs) Handles Emp_New_Btn.Click
        Emp_Name_Cbx.Text = ""
        EMP_ID_Cbx.Text = ""
        Emp_Mobile_No_TB.Text = ""
    End Sub

    Private Sub RMFM_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RMFM_DG.CellContentClick

    End Sub

    Private Sub Process_Name_Listbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Process_Name_Listbox.SelectedIndexChanged

    End Sub

    Private Sub Process_Name_Listbox_Enter(sender As Object, e As EventArgs) Handles Process_Name_Listbox.Enter
        ' The list box grows to fill its group box while focused and returns to a height of 80 on
        ' Leave.
        Process_Name_Listbox.Height = Process_GroupBox.Height - 30
    End Sub

    Private Sub Process_Name_Listbox_Leave(sender As Object, e As EventArgs) Handles Process_Name_Listbox.Leave
        Process_Name_Listbox.Height = 80

    End Sub

    Private Sub Process_Name_Listbox_DoubleClick(sender As Object, e As EventArgs) Handles Process_Name_Listbox.DoubleClick
        Try
            ' Any error, such as having no selected item or no current cell, is ignored and
            ' nothing is written.
            Process_DG.Rows(Process_DG.CurrentCell.RowIndex).Cells(PRC_Process_Name.Name).Value = Trim(Process_Name_Listbox.Items(Process_Name_Listbox.SelectedIndex).ToString)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Process_Name_Listbox_MouseDown(sender As Object, e As MouseEventArgs) Handles Process_Name_Listbox.MouseDown
        allowCoolMove = True
        ' The press point is relative to the list box; a move from (10,5) to (14,8) shifts the box
        ' by (4,3).
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub Process_Name_Listbox_MouseClick(sender As Object, e As MouseEventArgs) Handles Process_Name_Listbox.MouseClick
    End Sub

    Private Sub Process_Name_Listbox_MouseMove(sender As Object, e As MouseEventArgs) Handles Process_Name_Listbox.MouseMove
        If allowCoolMove = True Then
            With Process_Name_Listbox
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub

    Private Sub Process_Name_Listbox_MouseUp(sender As Object, e As MouseEventArgs) Handles Process_Name_Listbox.MouseUp
        ' Clearing the flag stops MouseMove from relocating the list box.
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub
End Class
