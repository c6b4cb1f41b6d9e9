Imports System.Drawing.Printing

' Report's control events that had no handler: settings, copy, print, layout removal, the Go To
' list, the movable internal filter box, the chart close, the context menu and the grids that
' choose what Copy takes.
Partial Public Class Report
    Inherits System.Windows.Forms.Form

    Private Sub RP_SettingButton_Click(sender As Object, e As EventArgs) Handles RP_SettingButton.Click, GeneralSetupToolStripMenuItem.Click
        If StrComp("Report | Products", Current_Master.Text) = 0 Or StrComp("Report | Transaction", Current_Master.Text) = 0 Or StrComp("Report | Stock", Current_Master.Text) = 0 Then
            PRS_Setting_GroupBox2.Visible = Not PRS_Setting_GroupBox2.Visible
            PRS_Setting_GroupBox2.BringToFront()
        Else
            RP_TabControl4.Visible = Not RP_TabControl4.Visible
            RP_MainGroupBox3.Visible = True
            RP_TabControl4.BringToFront()
        End If
    End Sub

    Private Sub Close_PRS_Btn_Click(sender As Object, e As EventArgs) Handles Close_PRS_Btn.Click
        PRS_Setting_GroupBox2.Visible = False
    End Sub

    Private Sub RP_CloseButton_Setting_Click(sender As Object, e As EventArgs) Handles RP_CloseButton_Setting.Click
        RP_TabControl4.Visible = False
    End Sub

    Private Sub Save_PRS2_Button_Click(sender As Object, e As EventArgs) Handles Save_PRS2_Button.Click
        Save_PRS_Setting()
    End Sub

    Private Sub Remove_PRS_Btn_Click(sender As Object, e As EventArgs) Handles Remove_PRS_Btn.Click
        If Len(Trim(PRSetting_Name_CB.Text)) = 0 Then Exit Sub
        If MsgBox("Remove report setting " & PRSetting_Name_CB.Text & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            If Param_Execute("DELETE FROM invdm_setting01 WHERE UniqueKey=@p0", ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "Report_ProductSetting_RP|-|" & PRSetting_Name_CB.Text) < 0 Then Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        RP_Report_Select_ComboBox.Items.Remove(PRSetting_Name_CB.Text)
        PRSetting_Name_CB.Items.Remove(PRSetting_Name_CB.Text)
    End Sub

    Private Sub RP_Report_Select_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RP_Report_Select_ComboBox.SelectedIndexChanged
        If StrComp("Report | Products", Current_Master.Text) = 0 Or StrComp("Report | Transaction", Current_Master.Text) = 0 Then Get_Product_View_Name_Details()
    End Sub

    ''' <summary>The grid the Copy, xlsx and print jobs take: the one last entered (Re_Copy_Rpt_LB).</summary>
    Private Function RP_Current_Grid() As DataGridView
        Select Case Val(Re_Copy_Rpt_LB.Text)
            Case 2 : Return RP_2_ReportMainDataGridView
            Case 551, 552 : Return RptPmt_DG
            Case 91 : Return PR_DG_View
            Case 92 : Return PR_DG_View2
            Case 111 : Return b2b_DataGridView
            Case 112 : Return b2cl_DataGridView
            Case 113 : Return b2cs_DataGridView
            Case 114 : Return GST_SummaryDGView
            Case 115 : Return hsn_DataGridView
        End Select
        If StrComp(RP_Report_Select_ComboBox.Text, "Purchase Vs Payment") = 0 Or StrComp(RP_Report_Select_ComboBox.Text, "Sales Vs Receipt") = 0 Then Return SP_RP_DataGridView
        Return RP_ReportMainDataGridView
    End Function

    Private Sub RP_CopyButton_Click(sender As Object, e As EventArgs) Handles RP_CopyButton.Click
        CopyGridViewDG(RP_Current_Grid())
    End Sub

    Private Sub Report_Grids_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles PR_DG_View.CellEnter, PR_DG_View.CellContentClick, PR_DG_View2.CellEnter, PR_DG_View2.CellContentClick,
            b2b_DataGridView.CellEnter, b2b_DataGridView.CellContentClick, b2cl_DataGridView.CellEnter, b2cl_DataGridView.CellContentClick,
            b2cs_DataGridView.CellEnter, b2cs_DataGridView.CellContentClick, GST_SummaryDGView.CellEnter, GST_SummaryDGView.CellContentClick
        Dim Codes As New Dictionary(Of Object, Integer) From {{PR_DG_View, 91}, {PR_DG_View2, 92}, {b2b_DataGridView, 111}, {b2cl_DataGridView, 112}, {b2cs_DataGridView, 113}, {GST_SummaryDGView, 114}}
        Re_Copy_Rpt_LB.Text = Codes(sender)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim G As DataGridView = TryCast(ContextMenuStrip1.SourceControl, DataGridView)
        e.Cancel = G Is Nothing OrElse G.Rows.Count = 0
    End Sub

    ''' <summary>Writes the grid as ReportHtml.html in the print-out folder and shows it in Print_Report_Form.</summary>
    Private Sub PrintingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintingToolStripMenuItem.Click
        Dim G As DataGridView = TryCast(ContextMenuStrip1.SourceControl, DataGridView)
        If G Is Nothing Then G = RP_Current_Grid()
        Dim H As New System.Text.StringBuilder("<html><body><h3>" & System.Net.WebUtility.HtmlEncode(Me.Text) & "</h3><table border=""1"" cellspacing=""0""><tr>")
        For Each C As DataGridViewColumn In G.Columns
            If C.Visible Then H.Append("<th>" & System.Net.WebUtility.HtmlEncode(C.HeaderText) & "</th>")
        Next
        H.Append("</tr>")
        For Each R As DataGridViewRow In G.Rows
            If R.IsNewRow Then Continue For
            H.Append("<tr>")
            For Each C As DataGridViewColumn In G.Columns
                If C.Visible Then H.Append("<td>" & System.Net.WebUtility.HtmlEncode(If(R.Cells(C.Index).FormattedValue, "").ToString) & "</td>")
            Next
            H.Append("</tr>")
        Next
        H.Append("</table></body></html>")
        Show_PrintOut_Html(H.ToString)
    End Sub

    ''' <summary>Writes the page as ReportHtml.html in the print-out folder and shows it in Print_Report_Form.</summary>
    Friend Shared Sub Show_PrintOut_Html(ByVal Html As String)
        If Len(App_PrintOut_FileLocation) = 0 Then App_PrintOut_FileLocation = CurDir() & "\PrintOut"
        Try
            My.Computer.FileSystem.CreateDirectory(App_PrintOut_FileLocation)
            My.Computer.FileSystem.WriteAllText(App_PrintOut_FileLocation & "\ReportHtml.html", Html, False)
            Dim P As New Print_Report_Form
            P.Text = "Report"
            P.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "Print"
    Private Sub Print_Btn_Click(sender As Object, e As EventArgs) Handles Print_Btn.Click
        RP_PrintGrid = RP_Current_Grid()
        If RP_PrintGrid.Columns.Count = 0 Then MsgBox("Nothing to print") : Exit Sub
        ' With no printer installed the preview cannot run; the print-out page is shown instead.
        If PrinterSettings.InstalledPrinters.Count = 0 Then PrintingToolStripMenuItem_Click(sender, e) : Exit Sub
        PrintRow = 0
        PrintPageNo = 0
        RP_PrintDocument.DocumentName = Me.Text
        RP_PrintDocument.DefaultPageSettings.Landscape = True
        Try
            Using D As New PrintPreviewDialog
                D.Document = RP_PrintDocument
                D.WindowState = FormWindowState.Maximized
                D.ShowDialog()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>One page of the grid: title, header row, then ROW_HGT-high rows until the page is full.</summary>
    Private Sub RP_PrintDocument_PrintPage(sender As Object, e As PrintPageEventArgs) Handles RP_PrintDocument.PrintPage
        Dim F As New Font("Arial", 8)
        Dim FB As New Font("Arial", 8, FontStyle.Bold)
        X_INDENT = e.MarginBounds.Left
        Y_INDENT = e.MarginBounds.Top
        PrintPageNo += 1
        e.Graphics.DrawString(Me.Text & "   Page " & PrintPageNo, FB, Brushes.Black, X_INDENT, Y_INDENT)
        Dim Y As Integer = Y_INDENT + ROW_HGT
        Dim X As Integer = X_INDENT
        For Each C As DataGridViewColumn In RP_PrintGrid.Columns
            If Not C.Visible Then Continue For
            e.Graphics.DrawString(C.HeaderText, FB, Brushes.Black, New RectangleF(X, Y, Math.Min(C.Width, COL_WID * 2), ROW_HGT))
            X += Math.Min(C.Width, COL_WID * 2)
        Next
        Y += ROW_HGT
        While PrintRow < RP_PrintGrid.Rows.Count AndAlso Y + ROW_HGT <= e.MarginBounds.Bottom
            If Not RP_PrintGrid.Rows(PrintRow).IsNewRow Then
                X = X_INDENT
                For Each C As DataGridViewColumn In RP_PrintGrid.Columns
                    If Not C.Visible Then Continue For
                    e.Graphics.DrawString(If(RP_PrintGrid.Rows(PrintRow).Cells(C.Index).FormattedValue, "").ToString, F, Brushes.Black, New RectangleF(X, Y, Math.Min(C.Width, COL_WID * 2), ROW_HGT))
                    X += Math.Min(C.Width, COL_WID * 2)
                Next
                Y += ROW_HGT
            End If
            PrintRow += 1
        End While
        e.HasMorePages = PrintRow < RP_PrintGrid.Rows.Count
        If Not e.HasMorePages Then PrintRow = 0 : PrintPageNo = 0
    End Sub
#End Region

#Region "Go To list, internal filter box, chart"
    Private Sub GoTo_Button_Click(sender As Object, e As EventArgs) Handles GoTo_Button.Click
        Goto_ListBox.Items.Clear()
        For Each P As TabPage In TabControl1.TabPages
            Goto_ListBox.Items.Add(P.Text)
        Next
        Goto_ListBox.Height = Math.Max(34, Goto_ListBox.ItemHeight * (Goto_ListBox.Items.Count + 1))
        Goto_ListBox.Visible = Not Goto_ListBox.Visible
        Goto_ListBox.BringToFront()
    End Sub

    Private Sub Goto_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles Goto_ListBox.DoubleClick
        If Goto_ListBox.SelectedIndex = -1 Then Exit Sub
        TabControl1.SelectedIndex = Goto_ListBox.SelectedIndex
        Goto_ListBox.Visible = False
    End Sub

    Private Sub Goto_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles Goto_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then Goto_ListBox_DoubleClick(sender, e)
        If e.KeyCode = Keys.Escape Then Goto_ListBox.Visible = False
    End Sub

    Private Sub InternalFilter_GroupBox_Enter(sender As Object, e As EventArgs) Handles InternalFilter_GroupBox.Enter
        InternalFilter_GroupBox.BringToFront()
    End Sub

    Private Sub InternalFilter_GroupBox_MouseDown(sender As Object, e As MouseEventArgs) Handles InternalFilter_GroupBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub InternalFilter_GroupBox_MouseMove(sender As Object, e As MouseEventArgs) Handles InternalFilter_GroupBox.MouseMove
        If allowCoolMove Then InternalFilter_GroupBox.Location = New Point(InternalFilter_GroupBox.Left + e.X - myCoolPoint.X, InternalFilter_GroupBox.Top + e.Y - myCoolPoint.Y)
    End Sub

    Private Sub InternalFilter_GroupBox_MouseUp(sender As Object, e As MouseEventArgs) Handles InternalFilter_GroupBox.MouseUp
        allowCoolMove = False
    End Sub

    Private Sub ChartCloseButton_Click(sender As Object, e As EventArgs) Handles ChartCloseButton.Click
        ChartPanel.Visible = False
    End Sub
#End Region
End Class
