' Stands in for the FTP server of RalmeLix's main window (Form1: FTP_Check_Btn lists the server's
' files, File_Up_Btn uploads one, downloadfile_btn fetches one; the app setting "FtpServer" points
' at it). A small passive-mode FTP server over one folder: USER, PASS (any), SYST, PWD, TYPE,
' PASV, NLST, LIST, STOR, RETR, SIZE, QUIT.
' Usage: mono FtpServer.exe [folder] [port]   (default ./ftp-root 2121, on 127.0.0.1).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module FtpServer

    Private Root As String

    Sub Main(args As String())
        Root = Path.GetFullPath(If(args.Length > 0, args(0), "ftp-root"))
        Directory.CreateDirectory(Root)
        Dim Port As Integer = If(args.Length > 1, CInt(args(1)), 2121)
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("FTP stand-in on 127.0.0.1:" & Port & " serving " & Root)
        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Dim T As New Thread(Sub() Serve(Client))
            T.IsBackground = True
            T.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal Client As TcpClient)
        Dim Data As TcpListener = Nothing
        Try
            Using Client
                Dim S As NetworkStream = Client.GetStream()
                Dim R As New StreamReader(S, Encoding.ASCII)
                Dim W As New StreamWriter(S, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
                W.WriteLine("220 RalmeLix FTP stand-in")
                Do
                    Dim Line As String = R.ReadLine()
                    If Line Is Nothing Then Exit Do
                    Dim Cmd As String = Line.Split(" "c)(0).ToUpperInvariant()
                    Dim Arg As String = If(Line.Length > Cmd.Length, Line.Substring(Cmd.Length + 1), "")
                    Dim FilePath As String = Path.Combine(Root, Path.GetFileName(Arg))
                    Select Case Cmd
                        Case "USER" : W.WriteLine("331 Password please")
                        Case "PASS" : W.WriteLine("230 Logged in")
                        Case "SYST" : W.WriteLine("215 UNIX Type: L8")
                        Case "PWD" : W.WriteLine("257 ""/""")
                        Case "CWD" : W.WriteLine("250 OK")
                        Case "TYPE" : W.WriteLine("200 Type set")
                        Case "OPTS" : W.WriteLine("200 OK")
                        Case "PASV"
                            Data = New TcpListener(IPAddress.Loopback, 0)
                            Data.Start()
                            Dim P As Integer = CType(Data.LocalEndpoint, IPEndPoint).Port
                            W.WriteLine("227 Entering Passive Mode (127,0,0,1," & (P \ 256) & "," & (P Mod 256) & ")")
                        Case "NLST", "LIST"
                            Dim Names As New StringBuilder
                            For Each F As String In Directory.GetFiles(Root)
                                If Cmd = "LIST" Then
                                    Names.Append("-rw-r--r-- 1 ftp ftp " & New FileInfo(F).Length & " Jan 01 00:00 " & Path.GetFileName(F) & vbCrLf)
                                Else
                                    Names.Append(Path.GetFileName(F) & vbCrLf)
                                End If
                            Next
                            Transfer(W, Data, Sub(D) D.Write(Encoding.ASCII.GetBytes(Names.ToString), 0, Encoding.ASCII.GetByteCount(Names.ToString)))
                        Case "STOR"
                            Transfer(W, Data, Sub(D)
                                                  Using F As FileStream = File.Create(FilePath)
                                                      D.CopyTo(F)
                                                  End Using
                                              End Sub)
                        Case "RETR"
                            If File.Exists(FilePath) Then
                                Transfer(W, Data, Sub(D)
                                                      Using F As FileStream = File.OpenRead(FilePath)
                                                          F.CopyTo(D)
                                                      End Using
                                                  End Sub)
                            Else
                                W.WriteLine("550 No such file")
                            End If
                        Case "SIZE"
                            If File.Exists(FilePath) Then W.WriteLine("213 " & New FileInfo(FilePath).Length) Else W.WriteLine("550 No such file")
                        Case "QUIT"
                            W.WriteLine("221 Bye")
                            Exit Do
                        Case Else : W.WriteLine("502 Not implemented")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>Opens the passive data connection, runs the transfer and reports it.</summary>
    Private Sub Transfer(ByVal W As StreamWriter, ByRef Data As TcpListener, ByVal Job As Action(Of NetworkStream))
        If Data Is Nothing Then
            W.WriteLine("425 Use PASV first")
            Exit Sub
        End If
        W.WriteLine("150 Opening data connection")
        Using D As TcpClient = Data.AcceptTcpClient()
            Job(D.GetStream())
        End Using
        Data.Stop()
        Data = Nothing
        W.WriteLine("226 Transfer complete")
    End Sub
End Module
