Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

' Stands in for the digital-signature (DSC) signer: the USB signing token and its signing
' service can't be had here. eInvoice's DSC_Button fills this form with the unsigned print PDF
' (FileName_LB), the signed copy's name (FileName_Signed), the token id, its TCL and auth token
' and the signature place (SignXY_TB, "X,Y" in points from the page's top-left). Signing writes
' a real PDF copy whose last page carries a visible signature block there; no cryptographic
' signature is made.
Public Class DSC_Create

    Private Sub DSC_Create_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Status_LB.Text = ""
        If Len(Trim(FileName_LB.Text)) > 0 Then Sign_Document()
    End Sub

    Private Sub Sign_Btn_Click(sender As Object, e As EventArgs) Handles Sign_Btn.Click
        Sign_Document()
    End Sub

    Private Sub Close_Btn_Click(sender As Object, e As EventArgs) Handles Close_Btn.Click
        Close()
    End Sub

    ''' <summary>
    ''' Copies FileName_LB (or SupportDocumnet_CBx) to FileName_Signed with the signature block on
    ''' its last page. Refused, as eInvoice refuses, without a TCL and auth token of the token.
    ''' </summary>
    Public Function Sign_Document() As Integer
        Sign_Document = 0
        Dim Source As String = Trim(FileName_LB.Text)
        If Len(Source) = 0 Then Source = Trim(SupportDocumnet_CBx.Text)
        If Len(Trim(TCL_RTB.Text)) <= 10 Or Len(Trim(Authtoken_RTB.Text)) <= 10 Then
            Status_LB.Text = "DSC token not ready (TCL / Auth token)"
            Exit Function
        End If
        If Not File.Exists(Source) Then
            Status_LB.Text = "File Not Available " & Source
            Exit Function
        End If
        Dim X As Double = 380, Y As Double = 720
        Dim XY As String() = Trim(SignXY_TB.Text).Split(New Char() {","c, "|"c, " "c, ";"c, ":"c, "["c, "]"c}, StringSplitOptions.RemoveEmptyEntries)
        If XY.Length >= 2 Then X = Val(XY(0)) : Y = Val(XY(1))
        Try
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New TransPdfFontResolver()
            Dim Document As PdfDocument = PdfReader.Open(Source, PdfDocumentOpenMode.Modify)
            Dim Page As PdfPage = Document.Pages(Document.PageCount - 1)
            Using Gfx As XGraphics = XGraphics.FromPdfPage(Page, XGraphicsPdfPageOptions.Append)
                Dim Font As New XFont("DejaVu Sans", 8, XFontStyleEx.Regular)
                Gfx.DrawRectangle(XPens.DarkGreen, X, Y, 190, 48)
                Gfx.DrawString("Digitally signed by " & Trim(DSCID_RTB.Text), Font, XBrushes.DarkGreen, X + 4, Y + 12)
                Gfx.DrawString("Date: " & Now.ToString("dd-MM-yyyy HH:mm:ss"), Font, XBrushes.DarkGreen, X + 4, Y + 25)
                Gfx.DrawString("Reason: " & Path.GetFileNameWithoutExtension(Source), Font, XBrushes.DarkGreen, X + 4, Y + 38)
            End Using
            Document.Info.Keywords = "DSC " & Trim(DSCID_RTB.Text)
            Directory.CreateDirectory(Path.GetDirectoryName(FileName_Signed.Text))
            Document.Save(FileName_Signed.Text)
            Status_LB.Text = "Signed " & FileName_Signed.Text
            Sign_Document = 1
        Catch ex As Exception
            Status_LB.Text = ex.Message
        End Try
    End Function

End Class
