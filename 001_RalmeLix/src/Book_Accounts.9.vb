' Event handlers for the accounts form: dragging a group box, rounding opening-balance amounts to
' two decimals, showing the payment grid, opening a video link, and jumping to menus through
' Form1's goto list. Dragging uses allowCoolMove and myCoolPoint: MouseDown sets them, MouseMove
' reads them, MouseUp clears the flag.
Imports MySql.Data.MySqlClient

Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Private Sub LASTYEAR_GroupBox2_MouseDown(sender As Object, e As MouseEventArgs) Handles LASTYEAR_GroupBox2.MouseDown
        allowCoolMove = True
        ' Stores the grab point relative to the group box, so later moves keep that point under
        ' the cursor.
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub OB_2DecimalChange_Button_Click(sender As Object, e As EventArgs) Handles OB_2DecimalChange_Button.Click
        Dim rowCount As Integer

        ' The loop stops before the grid's last row. With RowCount 5, i runs 0 to 3. With RowCount
        ' 0 or 1 the bound is negative and nothing runs.
        rowCount = OB_MainDataGridView.RowCount - 2
        For i As Integer = 0 To rowCount
            ' Val gives 0 for blank or non-numeric text, so only positive amounts are rounded.
            ' Zero and negative values are left as they are.
            If Val(OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountDr.Name).Value) > 0.0 Then
                ' For example, 10.456 is written back as 10.46.
                OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountDr.Name).Value = Math.Round(Val(OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountDr.Name).Value), 2)
            End If
            If Val(OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountCr.Name).Value) > 0.0 Then
                OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountCr.Name).Value = Math.Round(Val(OB_MainDataGridView.Rows(i).Cells(OB_MDG_AmountCr.Name).Value), 2)
            End If
        Next
    End Sub

    Private Sub ShowPaymentDetails_Btn_Click(sender As Object, e As EventArgs) Handles ShowPaymentDetails_Btn.Click
        ShowPaymentDetails()
        ' The grid is brought to the front before it is shown, so it appears above any controls
        ' that overlap it.
        Jr_Pay_Main_DataGridView2.BringToFront()
        Jr_Pay_Main_DataGridView2.Visible = True
    End Sub

    Private Sub Jr_Show_Payment_button_Click(sender As Object, e As EventArgs) Handles Jr_Show_Payment_button.Click
        ShowPaymentDetails()
        Jr_Pay_Main_DataGridView2.BringToFront()
        Jr_Pay_Main_DataGridView2.Visible = True
    End Sub

    Private Sub De_VideoButton_Click(sender As Object, e As EventArgs) Handles De_VideoButton.Click
        ' Appending "" turns a missing Browser setting (Nothing) into an empty string.
        NavigateWebURL("https://vendor.example/ea_Any_Video.php?uid=YOUR_APP_ID&sname=VOUCHER%20BILL%20RECEIVABLE", System.Configuration.ConfigurationManager.AppSettings("Browser") & "")
    End Sub
    Private Sub Goto_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles Goto_ListBox.DoubleClick
        ' SelectedIndex is -1 when nothing is selected. The guard stops Items from being indexed
        ' with it.
        If Goto_ListBox.SelectedIndex >= 0 Then Form1.SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString)
    End Sub
    Private Sub Goto_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Goto_ListBox.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Goto_ListBox.SelectedIndex >= 0 Then
            Form1.SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString)
        End If
    End Sub

    Private Sub GoTo_Button_Click_1(sender As Object, e As EventArgs) Handles GoTo_Button.Click
        If Goto_ListBox.Visible Then
            Goto_ListBox.Visible = False
        Else
            ' Toggles the list. Opening it also hides the login panel and gives the list focus for
            ' Enter-key selection.
            LoginPanel1.Visible = False
            Goto_ListBox.Visible = True
            Goto_ListBox.BringToFront()
            Goto_ListBox.Focus()
        End If
    End Sub


#Region "MOVING PANEL LOGIC"
    Private Sub LASTYEAR_GroupBox2_MouseUp(sender As Object, e As MouseEventArgs) Handles LASTYEAR_GroupBox2.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub LASTYEAR_GroupBox2_MouseMove(sender As Object, e As MouseEventArgs) Handles LASTYEAR_GroupBox2.MouseMove
        If allowCoolMove Then
            With LASTYEAR_GroupBox2
                ' For example, at location (100,50), grabbed at (10,10), with the mouse now at
                ' (15,12), the box moves to (105,52).
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub
#End Region

    Private Sub TabControl3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl3.SelectedIndexChanged
        ' The integer tab index is converted implicitly to the label's text.
        FA_Salaction_LB.Text = TabControl3.SelectedIndex
    End Sub

    Private Sub Jr_Journal_DataGridView_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles Jr_Journal_DataGridView.RowPrePaint
    End Sub
End Class
