' Supports the account drill-down panels and the account-head and payment editors on the
' Book_Accounts form. The grid-copy buttons and the chart-copy button put data on the clipboard.
' DK_ChartNew plots debit and credit per month from Month_DG. Double-clicking a Drill2_DG row
' opens the linked transaction or voucher. Drill_Timer watches the shared DrillNo_Unique key and
' closes the form once it stops matching. The group boxes are dragged through the shared
' allowCoolMove flag and myCoolPoint grab point, set on mouse down and cleared on mouse up.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Private Sub DH_Xls_Btn_Click(sender As Object, e As EventArgs) Handles DH_Xls_Btn.Click
        AttachedFile_Module = ""
        Dim Export_DG_xls As String = "Report "
    End Sub
    Private Sub DH_Copy_Data_Btn_Click(sender As Object, e As EventArgs) Handles DH_Copy_Data_Btn.Click
        Copy2GridViewDG(Month_DG)
    End Sub
    Private Sub Drill2_Copy_Btn_Click(sender As Object, e As EventArgs) Handles Drill2_Copy_Btn.Click
        Copy2GridViewDG(Drill2_DG)
    End Sub
    ''' <summary>
    ''' Selects every cell first so that GetClipboardContent covers the whole grid, with header text
    ''' always included. Any exception from the copy is shown in a message box instead of
    ''' propagating to the caller.
    ''' </summary>
    Private Sub Copy2GridViewDG(CopyDG As DataGridView)
        CopyDG.SelectAll()
        Try
            With CopyDG
                .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                Clipboard.SetDataObject(.GetClipboardContent)
            End With
            MsgBox("Selected Clipboard Copied ")
        Catch ex As Exception
            MsgBox("Selection Not Available" & vbCrLf & ex.Message)
        End Try
    End Sub
    Private Sub DH_Copy_Graph_Btn_Click(sender As Object, e As EventArgs) Handles DH_Copy_Graph_Btn.Click
        ' The chart is rendered as PNG into memory. The stream is rewound to position 0 before the
        ' Bitmap reads it; without that the Bitmap would start reading at the end of the written
        ' data.
        Dim i As New System.IO.MemoryStream
        Chart1.SaveImage(i, System.Drawing.Imaging.ImageFormat.Png)
        i.Position = 0
        Dim bmp As New System.Drawing.Bitmap(i)
        Clipboard.SetDataObject(bmp)
        MsgBox("Graph Image Copied")
    End Sub
    Private Sub DrillMain_GB_Close_Btn_Click(sender As Object, e As EventArgs) Handles DrillMain_GB_Close_Btn.Click
        DrillMain_GB.Visible = False
    End Sub
    Private Sub Drill2_GB_Close_Btn_Click(sender As Object, e As EventArgs) Handles Drill2_GB_Close_Btn.Click
        Drill2_GB.Visible = False
    End Sub
    Private Sub Drill2_GB_Enter(sender As Object, e As EventArgs) Handles Drill2_GB.Enter
    End Sub
    ''' <summary>
    ''' Mouse coordinates are relative to the group box, so the box moves by the cursor's offset
    ''' from the grab point. For example, a grab at (10,5) and a move to (14,8) shifts the box 4
    ''' right and 3 down, keeping the cursor over the same spot.
    ''' </summary>
    Private Sub DrillMain_GB_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DrillMain_GB.MouseMove
        If (allowCoolMove = True) Then
            With DrillMain_GB
                .Location = New Point(.Location.X + e.X - myCoolPoint.X,
               .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub
    ''' <summary>
    ''' Ends the drag. The same allowCoolMove flag serves both DrillMain_GB and Drill2_GB.
    ''' </summary>
    Private Sub DrillMain_GB_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DrillMain_GB.MouseUp
        allowCoolMove = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the Dr and Cr series from scratch. Each point pairs a month number from MDrill_List
    ''' with the Dr/Cr cells of the Month_DG row at the same index.
    ''' </summary>
    Private Sub DK_ChartNew()
        Chart1.Series("Dr").Points.Clear()
        Chart1.Series("Cr").Points.Clear()
        Chart1.ChartAreas("ChartArea1").AxisX.MinorTickMark.Enabled = True
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Chart1.ChartAreas("ChartArea1").AxisX.IsLabelAutoFit = True
        Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.IsStaggered = True
        Chart1.ChartAreas("ChartArea1").AxisX.LabelAutoFitStyle = DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont

        Chart1.Titles("Title1").Text = Drill_ACName_LB.Text & " For the Year " & Financial_Year_Module

        Dim MonName As String = ""
        Dim SerVal As Double = 0
        ' Row 0 and the last two grid rows are not plotted. With RowCount 15, rows 1 to 12 are
        ' charted. MDrill_List must hold an item at each of those indexes.
        For i = 1 To Month_DG.RowCount - 3
            MonName = MonthName(Val(MDrill_List.Items.Item(i).ToString))
            SerVal = Val(Month_DG.Rows.Item(i).Cells(MDG_Dr.Name).Value)
            Chart1.Series("Dr").Points.AddXY(MonName, SerVal)

            SerVal = Val(Month_DG.Rows.Item(i).Cells(MDG_Cr.Name).Value)
            Chart1.Series("Cr").Points.AddXY(MonName, SerVal)
        Next
    End Sub

    ''' <summary>
    ''' Records where inside the box the mouse was pressed and turns dragging on. The SizeAll cursor
    ''' stays until mouse up.
    ''' </summary>
    Private Sub Drill2_GB_MouseDown(sender As Object, e As MouseEventArgs) Handles Drill2_GB.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Cursor = Cursors.SizeAll
    End Sub
    Private Sub Drill2_GB_MouseMove(sender As Object, e As MouseEventArgs) Handles Drill2_GB.MouseMove
        If (allowCoolMove = True) Then
            With Drill2_GB
                .Location = New Point(.Location.X + e.X - myCoolPoint.X,
                       .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub
    Private Sub Drill2_GB_MouseUp(sender As Object, e As MouseEventArgs) Handles Drill2_GB.MouseUp
        allowCoolMove = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Drill2_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Drill2_DG.CellContentClick
    End Sub

    ''' <summary>
    ''' Reads the Transaction_1 text of the current row and fills the Goto list box if it is hidden,
    ''' so the exact-match lookup below has entries to search.
    ''' </summary>
    Private Sub Drill2_DG_DoubleClick(sender As Object, e As EventArgs) Handles Drill2_DG.DoubleClick
        Dim RowIndex As Integer = Drill2_DG.CurrentCell.RowIndex
        Dim TTitle As String = Drill2_DG.Rows(RowIndex).Cells("Transaction_1").Value
        If Form1.Goto_ListBox.Visible = False Then
            Form1.ADDIteminGotListbox()
        End If
        ' A "Transaction-" prefix is stripped and the rest is passed to
        ' MenuStripCall_Transaction_Main. A "Voucher-" prefix is stripped and the remaining
        ' hyphens become spaces before the list-box lookup; "Voucher-Cash-Payment" becomes "Cash
        ' Payment".
        If TTitle.Contains("Transaction-") = True Then
            Transaction_Title_Module = TTitle.Replace("Transaction-", "")
            Dim IndexNo As Integer = Form1.Goto_ListBox.FindStringExact(Transaction_Title_Module)
            DrillNo_Module = Val(Drill2_DG.Rows(RowIndex).Cells("No_").Value)
            ' Appending the current time makes the key different on every drill, even for the same
            ' UniqueKey. Drill_Timer compares against this key.
            DrillNo_Unique = Drill2_DG.Rows(RowIndex).Cells("UniqueKey").Value & Now
            MenuStripCall_Transaction_Main(Transaction_Title_Module)
        ElseIf TTitle.Contains("Voucher-") = True Then
            Transaction_Title_Module = TTitle.Replace("Voucher-", "").Replace("-", " ")
            Dim IndexNo As Integer = Form1.Goto_ListBox.FindStringExact(Transaction_Title_Module)
            DrillNo_Module = Val(Drill2_DG.Rows(RowIndex).Cells("No_").Value)
            DrillNo_Unique = Drill2_DG.Rows(RowIndex).Cells("UniqueKey").Value & Now
            Form1.SelectdListedMenu(IndexNo, Transaction_Title_Module)
        End If
    End Sub
    Private Sub Drill2_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles Drill2_DG.KeyDown
    End Sub

    ''' <summary>
    ''' Tab 0 fits the box to the month grid. Tab 1 widens the box to the form width minus 500 to
    ''' give the chart room. In both cases the close button stays 30 pixels from the box's right
    ''' edge.
    ''' </summary>
    Private Sub Month_Drill_TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Month_Drill_TabControl.SelectedIndexChanged
        If Month_Drill_TabControl.SelectedIndex = 0 Then
            DrillMain_GB.Width = Month_DG.Width + 25
            Month_Drill_TabControl.Width = Month_DG.Width + 15
            DrillMain_GB_Close_Btn.Left = DrillMain_GB.Width - 30
        ElseIf Month_Drill_TabControl.SelectedIndex = 1 Then
            DrillMain_GB.Width = Me.Width - 500
            Month_Drill_TabControl.Width = DrillMain_GB.Width - 15
            Chart1.Width = Month_Drill_TabControl.Width - 25
            DrillMain_GB_Close_Btn.Left = DrillMain_GB.Width - 30
        End If
    End Sub

    Private Sub Month_Drill_TabControl_TabIndexChanged(sender As Object, e As EventArgs) Handles Month_Drill_TabControl.TabIndexChanged
        If Month_Drill_TabControl.TabIndex = 1 Then

        End If
    End Sub

    ''' <summary>
    ''' While Trans_DrillNo_Unique still equals DrillNo_Unique, the menu group stays disabled. Once
    ''' another drill or a cell enter changes DrillNo_Unique, the form announces and closes itself.
    ''' </summary>
    Private Sub Drill_Timer_Tick(sender As Object, e As EventArgs) Handles Drill_Timer.Tick
        If StrComp(Trans_DrillNo_Unique, DrillNo_Unique) = 0 Then
            If Val(JournalNo.Text) = Trans_DrillNo_Module Then
                MenuGroupBox.Enabled = False
            Else
                MenuGroupBox.Enabled = False
            End If
        Else
            ' The timer is stopped before the modal message box, because a forms timer keeps
            ' ticking during it and would otherwise repeat the message.
            Drill_Timer.Enabled = False
            Dim selectionLEN As Integer = Len(Trans_DrillNo_Unique)
            MsgBox(Current_Master.Text & " " & Trans_DrillNo_Unique & " -> Automatically Closed")
            Me.Close()
        End If
    End Sub

    Private Sub FA_PL_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FA_PL_DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Entering a cell hides both drill panels and sets DrillNo_Unique to the current time. A
    ''' Drill_Timer still holding the earlier key then sees a mismatch.
    ''' </summary>
    Private Sub FA_PL_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles FA_PL_DataGridView.CellEnter
        Drill2_GB.Visible = False
        DrillMain_GB.Visible = False
        DrillNo_Unique = Now
    End Sub

    Private Sub FA_BS_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FA_BS_DataGridView.CellContentClick

    End Sub

    Private Sub FA_BS_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles FA_BS_DataGridView.CellEnter
        Drill2_GB.Visible = False
        DrillMain_GB.Visible = False
        DrillNo_Unique = Now

    End Sub
    ''' <summary>
    ''' Looks up the typed head number for the current client in dm_accountheads. ALLDG_01_table,
    ''' filled by Execute_Querry_With_Error, is bound to Temp_DG. Non-numeric text reaches the query
    ''' as 0 through Val.
    ''' </summary>
    Private Sub Availabledatahead()
        Dim BaseString As String = DataBaseName_Module
        Dim TableNameStr As String = "dm_accountheads"
        Dim FieldsStr As String = "Select * from "
        Dim Where_Querry As String = " Where clientID='" & ClientID_Module & "' and ACID='" & Val(AH_AccountHead_No_TB.Text) & "' "
        Dim OrderStr As String = " "
        Dim SqlStr As String = FieldsStr & TableNameStr & Where_Querry

        Execute_Querry_With_Error(DataBaseName_Module, SqlStr, 1)
        Temp_DG.DataSource = ALLDG_01_table

        Dim Countfound As Integer = 0
        ' Stops at Rows.Count - 2 to skip the grid's new-row placeholder. Any found row marks the
        ' head for modification and shows its name, and the last row found wins. With no rows, the
        ' label reads "New".
        For i = 0 To Temp_DG.Rows.Count - 2
            AH_AccountHead_Name_TB.Text = Temp_DG.Rows(i).Cells("Account_Head").Value
            Label6.Text = "Modification"
            Countfound = 1
        Next

        If Countfound = 0 Then
            Label6.Text = "New"
        End If

    End Sub
    Private Sub AH_AccountHead_No_TB_Leave(sender As Object, e As EventArgs) Handles AH_AccountHead_No_TB.Leave
        ' Integer assignment rounds Val()/100 to the nearest whole number rather than truncating.
        ' For example, main head 12000 gives headB 120, so account 12100 (headA 121) passes, while
        ' 12000 (headA 120) is cleared.
        Dim headA As Integer = Val(AH_AccountHead_No_TB.Text) / 100
        Dim headB As Integer = Val(AH_MainHead_No_TB.Text) / 100
        ' Only main heads from 10000 to 29999 and from 30000 to 49999 are checked. For any other
        ' main head the typed number is left unchecked and no lookup runs. Inside a band, a number
        ' in range triggers the database lookup and anything else is cleared with a range message.
        If Val(AH_MainHead_No_TB.Text) >= 10000 And Val(AH_MainHead_No_TB.Text) < 30000 Then
            ' With main head 12000, headB is 120, so headA may be 121 to 219.
            If headA >= headB + 1 And headA < headB + 100 Then
                Label3.Text = "New"
                Availabledatahead()
            Else
                AH_AccountHead_No_TB.Text = ""
                MsgBox("Range between  " & (headB + 1) * 100 & " - " & (headB + 100) * 100 & " with Diff. 100")
            End If
        ElseIf Val(AH_MainHead_No_TB.Text) >= 30000 And Val(AH_MainHead_No_TB.Text) < 50000 Then
            ' This band starts 12 hundreds above the main head instead of 1. With main head 30000,
            ' headA must be 312 to 399.
            If headA >= headB + 12 And headA < headB + 100 Then
                Label3.Text = "New"
                Availabledatahead()
            Else
                AH_AccountHead_No_TB.Text = ""
                MsgBox("Range between  " & (headB + 12) * 100 & " - " & (headB + 100) * 100 & " with Diff. 100")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The account-head number and name boxes are enabled only when the main head holds non-blank
    ''' text.
    ''' </summary>
    Private Sub AH_MainHead_No_TB_TextChanged(sender As Object, e As EventArgs) Handles AH_MainHead_No_TB.TextChanged
        If Len(Trim(AH_MainHead_No_TB.Text)) > 0 Then
            AH_AccountHead_No_TB.Enabled = True
            AH_AccountHead_Name_TB.Enabled = True
        Else
            AH_AccountHead_No_TB.Enabled = False
            AH_AccountHead_Name_TB.Enabled = False
        End If
    End Sub

    Private Sub AH_AccountHead_No_TB_TextChanged(sender As Object, e As EventArgs) Handles AH_AccountHead_No_TB.TextChanged
    End Sub

    Private Sub Jr_PaymentCloseButton_Click(sender As Object, e As EventArgs) Handles Jr_PaymentCloseButton.Click
        Jr_Pay_Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Each selected row, skipping the new-row placeholder, has its pay amount set to its balance
    ''' amount, with the totals recalculated and a line added to the confirmation text. The previous
    ''' pay amounts are kept by row index in OldPay so they can be put back.
    ''' </summary>
    Private Sub Remove_Selected_Button_Click(sender As Object, e As EventArgs) Handles Remove_Selected_Button.Click
        With Jr_Pay_Main_DataGridView2
            Dim MsgString As String = ""
            Dim MsgBoxUserAnswered As Integer
            Dim OldPay As New System.Collections.Generic.Dictionary(Of Integer, Object)
            For i = 0 To .Rows.Count - 2
                If .Rows(i).Selected = True Then
                    If StrComp(TabPage4.Text, "Voucher") = 0 Then
                        OldPay(i) = .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value
                        .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value = Val(.Rows(i).Cells(Jr_Pay_M_BalAmt.Name).Value)
                        Calculate_BalPay()
                        MsgString = MsgString & vbNewLine & "Delete Data " & .Rows(i).Cells(Jr_Pay_M_Transaction.Name).Value & "  : " & .Rows(i).Cells(Jr_Pay_M_No.Name).Value & "  Dt: " & .Rows(i).Cells(Jr_Pay_M_Dated.Name).Value & "  Amount: " & .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value
                    Else
                        OldPay(i) = .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value
                        .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value = Val(.Rows(i).Cells(Jr_Pay_M_BalAmt.Name).Value)
                        Calculate_BalPay()
                        MsgString = MsgString & vbNewLine & "Delete Data " & .Rows(i).Cells(Jr_Pay_M_Transaction.Name).Value & "  : " & .Rows(i).Cells(Jr_Pay_M_No.Name).Value & "  Dt: " & .Rows(i).Cells(Jr_Pay_M_Dated.Name).Value & "  Amount: " & .Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value
                    End If
                End If
            Next
            ' Yes hands the rows to RemoveSelected_DATA. No restores each saved pay amount and
            ' recalculates the totals. For example, a row paying 500 against a balance of 1200 is
            ' shown as 1200 in the message and returns to 500 on No.
            MsgBoxUserAnswered = MsgBox(MsgString, MsgBoxStyle.YesNo)
            If MsgBoxUserAnswered = DialogResult.Yes Then
                RemoveSelected_DATA()
            Else
                For Each kv As System.Collections.Generic.KeyValuePair(Of Integer, Object) In OldPay
                    .Rows(kv.Key).Cells(Jr_Pay_M_PayAmt.Name).Value = kv.Value
                Next
                Calculate_BalPay()
            End If

        End With

    End Sub

End Class
