' Stands in for the desktop's opener (xdg-open and the browser or viewer it starts). RalmeLix
' hands it a link, page or file through NavigateWebURL, which starts the program named by the
' setting Browser (xdg-open) with it as the one argument; Process.Start of a bare link or file
' under Debian's Mono 6.8 never runs xdg-open. scripts/start-stubs.sh puts a launcher named
' xdg-open on the PATH that runs this program.
' It does the opener's work into one folder, OPENER_FOLDER (default /tmp/ralmelix-stubs/opened):
'   a web link (http, https) is fetched and saved under the name of its last path part (or its
'   host); where it can't be reached, the link is written down in links.txt there instead;
'   a local page or file (a path or a file: link) is copied there under its own name.
' It exits 0 once done, and 2 (as xdg-open does) for a local file that is not there.
Imports System.IO
Imports System.Net

Module DesktopOpener

    Function Main(args As String()) As Integer
        If args.Length = 0 OrElse Len(Trim(args(0))) = 0 Then
            Console.Error.WriteLine("Usage: xdg-open { file | URL }")
            Return 1
        End If
        Dim Target As String = Trim(args(0))
        Dim Folder As String = Environment.GetEnvironmentVariable("OPENER_FOLDER")
        If String.IsNullOrEmpty(Folder) Then Folder = "/tmp/ralmelix-stubs/opened"
        Directory.CreateDirectory(Folder)

        Dim Link As Uri = Nothing
        If Uri.TryCreate(Target, UriKind.Absolute, Link) AndAlso (Link.Scheme = Uri.UriSchemeHttp Or Link.Scheme = Uri.UriSchemeHttps) Then
            Return Fetch(Link, Folder)
        End If
        Dim Source As String = If(Link IsNot Nothing AndAlso Link.IsFile, Link.LocalPath, Target)
        If Not File.Exists(Source) Then
            Console.Error.WriteLine("xdg-open: file '" & Source & "' does not exist")
            Return 2
        End If
        Dim Saved As String = Path.Combine(Folder, Path.GetFileName(Source.Replace("\", "/")))
        File.Copy(Source, Saved, True)
        Console.WriteLine("Copied " & Source & " to " & Saved)
        Return 0
    End Function

    ''' <summary>Saves what the link serves; an unreachable link is written down in links.txt.</summary>
    Private Function Fetch(Link As Uri, Folder As String) As Integer
        Dim Name As String = Uri.UnescapeDataString(Link.Segments(Link.Segments.Length - 1)).Trim("/"c)
        For Each C As Char In Path.GetInvalidFileNameChars()
            Name = Name.Replace(C, "_"c)
        Next
        Try
            Dim Request As HttpWebRequest = CType(WebRequest.Create(Link), HttpWebRequest)
            Request.Timeout = 20000
            Using Response As HttpWebResponse = CType(Request.GetResponse(), HttpWebResponse)
                If Len(Name) = 0 Then Name = Link.Host
                If Path.GetExtension(Name) = "" Then
                    If Response.ContentType.StartsWith("application/pdf") Then
                        Name = Name & ".pdf"
                    ElseIf Response.ContentType.StartsWith("image/png") Then
                        Name = Name & ".png"
                    ElseIf Response.ContentType.StartsWith("text/html") Then
                        Name = Name & ".html"
                    End If
                End If
                Dim Saved As String = Path.Combine(Folder, Name)
                Using Body As Stream = Response.GetResponseStream(), Output As FileStream = File.Create(Saved)
                    Body.CopyTo(Output)
                End Using
                Console.WriteLine("Saved " & Link.AbsoluteUri & " to " & Saved)
            End Using
        Catch ex As Exception
            File.AppendAllText(Path.Combine(Folder, "links.txt"), Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & Link.AbsoluteUri & vbTab & ex.Message & vbLf)
            Console.WriteLine("Not reached, written down: " & Link.AbsoluteUri & " (" & ex.Message & ")")
        End Try
        Return 0
    End Function

End Module
