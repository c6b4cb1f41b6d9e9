Imports EwayBill
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports QRCoder
Imports PdfSharp.Pdf
Imports PdfSharp
Imports Newtonsoft.Json

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the chosen value into the item grid cell addressed by GRow and GCol, the same target
    ''' the Enter handler below writes to.
    ''' </summary>
    Private Sub Previous_Line_Data_DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Previous_Line_Data_DG.CellDoubleClick
        ' Header double-clicks report RowIndex -1 and copy nothing.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        De_Item_Main_Generator_DG.Rows(GRow).Cells(GCol).Value = Previous_Line_Data_DG.CurrentCell.Value
        ' Hiding the group closes the picker once a value has been copied.
        Me.Previous_Line_Data_Group.Visible = False
    End Sub

    ''' <summary>
    ''' Keyboard counterpart of the double-click handler: pressing Enter accepts the current cell's
    ''' value.
    ''' </summary>
    Private Sub Previous_Line_Data_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles Previous_Line_Data_DG.KeyDown
        ' Other keys are not marked handled, so the grid keeps its default navigation.
        If e.KeyCode = Keys.Enter Then
            De_Item_Main_Generator_DG.Rows(GRow).Cells(GCol).Value = Previous_Line_Data_DG.CurrentCell.Value
            Me.Previous_Line_Data_Group.Visible = False
            ' Only the Enter path hands focus back to the item grid.
            De_Item_Main_Generator_DG.Focus()
        End If
    End Sub

End Class
