Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports PdfSharp.Fonts

''' <summary>
''' PDFsharp 6 finds no fonts by itself off Windows: each family the print layout names
''' (Verdana, Calibri, Arial, Times New Roman, ...) is drawn with the DejaVu fonts of the
''' system (Debian package fonts-dejavu-core) - serif families with DejaVu Serif, fixed-width
''' ones with DejaVu Sans Mono, all others with DejaVu Sans.
''' </summary>
Public Class TransPdfFontResolver
    Implements IFontResolver

    Public Shared FontFolders() As String = {"/usr/share/fonts/truetype/dejavu", "/usr/share/fonts/dejavu", "C:\Windows\Fonts"}

    Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim F As String = LCase(familyName)
        Dim Face As String = "DejaVuSans"
        If F.Contains("times") Or F.Contains("georgia") Or F.Contains("serif") And Not F.Contains("sans") Then Face = "DejaVuSerif"
        If F.Contains("courier") Or F.Contains("consolas") Or F.Contains("mono") Then Face = "DejaVuSansMono"
        Dim Style As String = If(isBold And isItalic, "-BoldOblique", If(isBold, "-Bold", If(isItalic, "-Oblique", "")))
        If Face = "DejaVuSerif" Then Style = Style.Replace("Oblique", "Italic")
        Return New FontResolverInfo(Face & Style)
    End Function

    Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
        For Each D As String In FontFolders
            Dim P As String = IO.Path.Combine(D, faceName & ".ttf")
            If IO.File.Exists(P) Then Return IO.File.ReadAllBytes(P)
        Next
        Return IO.File.ReadAllBytes(IO.Path.Combine(FontFolders(0), "DejaVuSans.ttf"))
    End Function
End Class

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Shared Sub Trans_FontSetup()
        If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New TransPdfFontResolver()
    End Sub

    ''' <summary>The installed font families (and Courier) for the print layout font columns.</summary>
    Private Sub FontName_Created()
        Dim Names As New List(Of String)
        For Each ff As FontFamily In New InstalledFontCollection().Families
            Names.Add(ff.Name)
        Next
        If Not Names.Contains("Courier") Then Names.Add("Courier")
        Names.Sort()
        For Each C As DataGridViewComboBoxColumn In {De_Print_M_DG_Font, De_Itm_Pr_FontName, De_Pr_VC_FontName}
            C.Items.Clear()
            C.Items.AddRange(Names.ToArray)
        Next
        ' The saved layouts name Windows families; keep them choosable.
        For Each C As DataGridViewComboBoxColumn In {De_Print_M_DG_Font, De_Itm_Pr_FontName, De_Pr_VC_FontName}
            For Each N As String In FontNameComboBox.Items
                If Not C.Items.Contains(N) Then C.Items.Add(N)
            Next
        Next
    End Sub

    ''' <summary>Button pictures from ImageFileLocation, scaled to the button, where the file is there.</summary>
    Private Sub ButtonImage()
        For Each P In {New With {.B = CType(NewButton, Button), .F = "NewButton.png"}, New With {.B = CType(SaveButton, Button), .F = "SaveButton.png"}, New With {.B = CType(PrintButton, Button), .F = "PrintButton.png"}, New With {.B = CType(PrintPreviewButton, Button), .F = "PreviewButton.png"}, New With {.B = CType(De_ControlButton, Button), .F = "PrintOutSetting.png"}}
            If Len(ImageFileLocation) > 0 AndAlso IO.File.Exists(ImageFileLocation & P.F) AndAlso P.B.Width > 20 And P.B.Height > 20 Then
                ' Read through a stream: the Windows-style path is mapped for managed file access only.
                Using fs As IO.FileStream = IO.File.OpenRead(ImageFileLocation & P.F), bm As New Bitmap(fs)
                    P.B.Image = New Bitmap(bm, P.B.Width - 20, P.B.Height - 20)
                End Using
            End If
        Next
    End Sub

    ''' <summary>The printers of this machine for the user's printer choice, portrait by default.</summary>
    Private Sub PrintSetting()
        cboPrinter_User.Items.Clear()
        For Each P As String In PrinterSettings.InstalledPrinters
            cboPrinter_User.Items.Add(P)
        Next
        If cboPrinter_User.Items.Count > 0 And cboPrinter_User.Text = "" Then cboPrinter_User.SelectedIndex = 0
        If De_Orientation_CB_User.Text = "" Then De_Orientation_CB_User.Text = "Portrait"
    End Sub

End Class
