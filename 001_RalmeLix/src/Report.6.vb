' Part of a Windows Forms report screen that copies grid contents to the clipboard with headers
' and exports the grid for the current report type to an Excel file named after that type and the
' chosen date range. It also places a chart panel over the report panel and saves product-report
' settings, with an optional extra XML text file. The export path depends on the exact text of
' Current_Master. Generate_Excel_File appends the From and To dates to the name, then hands off to
' DK_DATAGRIDVIEW_TO_XML_EXCEL.
Imports EwayBill
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Drawing.Bitmap
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.Math
Imports System.IO.Directory
Imports System.IO.File
Imports System.IO.FileStream
Imports System.IO.Path
Imports System.IO.Compression


Partial Public Class Report
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects every cell first so GetClipboardContent covers the whole grid. Failures are shown in
    ''' a message box rather than thrown.
    ''' </summary>
    Private Sub CopyGridViewDG(CopyDG As DataGridView)
        CopyDG.SelectAll()

        Try
            With CopyDG
                .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                Clipboard.SetDataObject(.GetClipboardContent)
            End With
            MsgBox("Selected Clipboard Copied ")
        Catch ex As Exception
            MsgBox("Selection Not Available" & ControlChars.NewLine & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as CopyGridViewDG but without SelectAll, so only the user's current selection is
    ''' copied.
    ''' </summary>
    Private Sub CopyGridViewDG1111(DGView As DataGridView)

        Try
            With DGView
                .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                Clipboard.SetDataObject(.GetClipboardContent)
            End With
            MsgBox("Selected Clipboard Copied ")
        Catch ex As Exception
            MsgBox("Selection Not Available" & ControlChars.NewLine & ex.Message)
        End Try


    End Sub


    Private Sub RP_Exp_XLSX_Click(sender As Object, e As EventArgs) Handles RP_Exp_XLSX.Click
        AttachedFile_Module = ""
        Dim File_Name_Prefix As String = "Sales "
        ' StrComp returns 0 only on an exact match, so any other title, including other casing or
        ' spacing, exports nothing. Sales and Purchase export the main report grid, while
        ' Products, Stock and Transaction export PR_DG_View, named after the combo box text.
        If StrComp("Report | Sales", Current_Master.Text) = 0 Then

            Call Generate_Excel_File(File_Name_Prefix, RP_ReportMainDataGridView)
        ElseIf StrComp("Report | Purchase", Current_Master.Text) = 0 Then
            File_Name_Prefix = "Purchase "
            Call Generate_Excel_File(File_Name_Prefix, RP_ReportMainDataGridView)
        ElseIf StrComp("Report | Products", Current_Master.Text) = 0 Then
            File_Name_Prefix = RP_Report_Select_ComboBox.Text

            Call Generate_Excel_File(File_Name_Prefix, PR_DG_View)
        ElseIf StrComp("Report | Stock", Current_Master.Text) = 0 Then
            File_Name_Prefix = RP_Report_Select_ComboBox.Text

            Call Generate_Excel_File(File_Name_Prefix, PR_DG_View)
        ElseIf StrComp("Report | Transaction", Current_Master.Text) = 0 Then
            File_Name_Prefix = RP_Report_Select_ComboBox.Text

            Call Generate_Excel_File(File_Name_Prefix, PR_DG_View)
        End If
    End Sub
    Private Sub Generate_Excel_File(FileName As String, GenExcelDG As DataGridView)
        ' For Sales the name becomes "Sales " plus the From date, " To ", and the To date, each in
        ' dd-MM-yy form.
        FileName = FileName & RP_From_DateTimePicker.Value.ToString("dd-MM-yy") & " To " & RP_To_DateTimePicker.Value.ToString("dd-MM-yy")
        Call DK_DATAGRIDVIEW_TO_XML_EXCEL(GenExcelDG, FileName)
    End Sub

    Private Sub RP_GraphButton_Click(sender As Object, e As EventArgs) Handles RP_GraphButton.Click

        ' Every click adds another strip line, but only index 0 is styled: a translucent band 40
        ' units tall, repeated every 500 Y units and offset by 10.
        Chart1.ChartAreas(0).AxisY.StripLines.Add(New DataVisualization.Charting.StripLine())
        Chart1.ChartAreas(0).AxisY.StripLines(0).BackColor = Color.FromArgb(80, 252, 180, 65)
        Chart1.ChartAreas(0).AxisY.StripLines(0).StripWidth = 40
        Chart1.ChartAreas(0).AxisY.StripLines(0).Interval = 500
        Chart1.ChartAreas(0).AxisY.StripLines(0).IntervalOffset = 10

        Chart1.ChartAreas("ChartArea1").AxisX.MinorTickMark.Enabled = True
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Chart1.ChartAreas("ChartArea1").AxisX.IsLabelAutoFit = True

        Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.IsStaggered = True
        Chart1.ChartAreas("ChartArea1").AxisX.LabelAutoFitStyle = DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont

        ' The panel takes Panel7's size and position so the chart covers it. The chart is then
        ' drawn 50 pixels smaller in each dimension.
        ChartPanel.Size = RP_ReportMain_Panel7.Size
        ChartPanel.Location = RP_ReportMain_Panel7.Location
        ChartPanel.BringToFront()
        Chart1.Height = ChartPanel.Height - 50
        Chart1.Width = ChartPanel.Width - 50
        Chart1.Left = 0
        Chart1.Top = 0

        RP_GridViewButton.PerformClick()

        ' Shown and brought to front again after the grid-view click, so the chart ends on top
        ' whatever that handler did.
        ChartPanel.Visible = True
        ChartPanel.BringToFront()
    End Sub

    Private Sub Save_PRS_Btn_Click(sender As Object, e As EventArgs) Handles Save_PRS_Btn.Click
        Call Save_PRS_Setting()

        If SaveOtherXML_CheckBox.Checked = True Then

            ' Pipes are removed and spaces become underscores, so "A | B" becomes "A__B".
            Dim FileName = DataBaseName_Module & "_Other_" & PRSetting_Name_CB.Text.Replace("|", "").Replace(" ", "_")

            ' Fields are joined with "|-|", but "Report_ProductSetting_RP" is appended to the
            ' master title with no separator.
            Dim SaveDataContent = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "Report_ProductSetting_RP|-|" & PRSetting_Name_CB.Text

            Call Save_as_Other_XML_Text_File_Save(FileName, Current_Master.Text, SaveDataContent)
            ' Unchecked after saving, so the extra file is written only on a click where the box
            ' was ticked again.
            SaveOtherXML_CheckBox.Checked = False

        End If


    End Sub

End Class
