' Stands in for QrArguGen.exe, the outside QR-code generator that WindowsApplication1's
' MainForm.Gen_QrCode starts from the program folder with one argument:
'   FileName=Q<name>.png  |  QrWords=<text>
' It writes QRCode_File\Q<name>.png under the current directory holding a QR code of the words
' (QRCoder), which Gen_QrCode then loads.
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports QRCoder

Module QrArguGen

    Function Main() As Integer
        Dim Argu As String = String.Join(" ", Environment.GetCommandLineArgs().Skip(1))
        Dim File_Pos As Integer = Argu.IndexOf("FileName=")
        Dim Words_Pos As Integer = Argu.IndexOf("QrWords=")
        If File_Pos < 0 Or Words_Pos < File_Pos Then
            Console.Error.WriteLine("Usage: QrArguGen ""FileName=Q<name>.png  |  QrWords=<text>""")
            Return 1
        End If
        Dim File_Name As String = Argu.Substring(File_Pos + 9, Words_Pos - File_Pos - 9).Trim().TrimEnd("|"c).Trim()
        Dim Qr_Words As String = Argu.Substring(Words_Pos + 8)
        Dim Folder As String = Path.Combine(Directory.GetCurrentDirectory(), "QRCode_File")
        Directory.CreateDirectory(Folder)
        Using Generator As New QRCodeGenerator()
            Using Data As QRCodeData = Generator.CreateQrCode(Qr_Words, QRCodeGenerator.ECCLevel.Q)
                Using Code As New QRCode(Data)
                    Using Image As Bitmap = Code.GetGraphic(6)
                        Image.Save(Path.Combine(Folder, Path.GetFileName(File_Name)), Imaging.ImageFormat.Png)
                    End Using
                End Using
            End Using
        End Using
        Return 0
    End Function

End Module
