' Stands in for the online "Callavio" licence and GSP-credential server: the MySQL server that
' RalmeLix reaches through the host in _WebLocation (EdgeLicence.CallavioText, Module1
' Load_Master_GSP_DATA, GetServerPassword, OnlineCallaVio_*). This stand-in always refuses: every
' connection is answered with a MySQL "access denied" error packet in place of the server
' greeting, so no password, credential or licence is ever handed out.
' Usage: mono LicenceServer.exe [address] [port]   (default 127.0.0.2 3306, beside MariaDB on
' 127.0.0.1:3306).
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module LicenceServer

    Sub Main(args As String())
        Dim Address As String = If(args.Length > 0, args(0), "127.0.0.2")
        Dim Port As Integer = If(args.Length > 1, CInt(args(1)), 3306)
        Dim Listener As New TcpListener(IPAddress.Parse(Address), Port)
        Listener.Start()
        Console.WriteLine("Licence server stand-in refusing on " & Address & ":" & Port)
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Try
                    Dim Packet As Byte() = RefusalPacket()
                    Client.GetStream().Write(Packet, 0, Packet.Length)
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' A MySQL error packet (sequence 0): 3-byte length, sequence number, 0xFF, error 1045 as two
    ''' bytes little-endian, then the message.
    ''' </summary>
    Function RefusalPacket() As Byte()
        Dim Msg As Byte() = Encoding.UTF8.GetBytes("Access denied: the licence server refuses every request")
        Dim Length As Integer = 3 + Msg.Length
        Dim Packet(4 + Length - 1) As Byte
        Packet(0) = CByte(Length And &HFF)
        Packet(1) = CByte((Length >> 8) And &HFF)
        Packet(2) = CByte((Length >> 16) And &HFF)
        Packet(3) = 0
        Packet(4) = &HFF
        Packet(5) = CByte(1045 And &HFF)
        Packet(6) = CByte(1045 >> 8)
        Msg.CopyTo(Packet, 7)
        Return Packet
    End Function
End Module
