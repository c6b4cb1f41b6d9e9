' Handles the report toolbar for the product-versus-customer view: copying the inward/outward grid
' to the clipboard, exporting it to an Excel file, and showing help text. Copy and export act only
' when Current_Master reads "Customer Inward and Outward"; otherwise the click does nothing.
Imports MySql.Data.MySqlClient

Partial Public Class ProductVsCustomer
    Inherits System.Windows.Forms.Form

    Private Sub RP_CopyButton_Click(sender As Object, e As EventArgs) Handles RP_CopyButton.Click
        If StrComp("Customer Inward and Outward", Current_Master.Text) = 0 Then
            CopyGridViewDG(InOut_DG)
        End If
    End Sub

    Private Sub CopyGridViewDG(CopyDG As DataGridView)
        ' Selecting every cell first makes GetClipboardContent copy the whole grid, not just the
        ' user's selection.
        CopyDG.SelectAll()
        Try
            With CopyDG
                ' Header text is included so pasted data keeps its column names.
                .ClipboardCopyMode =
                        DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                Clipboard.SetDataObject(.GetClipboardContent())
            End With
            MsgBox("Selected Clipboard Copied ")
        Catch ex As Exception
            ' Any clipboard failure is shown with its exception message.
            MsgBox("Selection Not Available" & vbNewLine & ex.Message)
        End Try
    End Sub


    Private Sub RP_Exp_XLSX_Click(sender As Object, e As EventArgs) Handles RP_Exp_XLSX.Click
        AttachedFile_Module = ""
        Dim FileName As String = ""
        FileName = "Stock Report " & RP_ItemCode_TextBox.Text & " "
        If StrComp("Customer Inward and Outward", Current_Master.Text) = 0 Then
            Generate_Excel_File(FileName, InOut_DG)
        End If
    End Sub


    Private Sub Generate_Excel_File(FileName As String, GenExcelDG As DataGridView)
        ' Dates use the dd-MM-yy pattern, giving names like "Stock Report <item> <from> To <to>".
        FileName = FileName & RP_From_DateTimePicker.Value.ToString("dd-MM-yy") & " To " & RP_To_DateTimePicker.Value.ToString("dd-MM-yy")
        DK_DATAGRIDVIEW_TO_XML_EXCEL(GenExcelDG, FileName)
    End Sub
    Private Sub Help_Pv_Btn_Click(sender As Object, e As EventArgs) Handles Help_Pv_Btn.Click
        Dim TitleText As String = ""
        MessageBox.Show(Help_RichTextBox.Text, "Help Product Vs Customer", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
