Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' EwayBill's token reply handling against a reply served on loopback inside the test.
''' </summary>
Public Class EwayBillHelperTests
    Implements IDisposable

    ' The library shows a message box on a missing key: closed as it appears.
    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    ''' Serves Reply once on a free loopback port and returns the token request's result.
    Private Shared Function Token_Reply(Reply As String) As String()
        Dim Port As Integer = New Random().Next(20000, 40000)
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Dim Server = Threading.Tasks.Task.Run(Sub()
                                                  Dim Ctx = Listener.GetContext()
                                                  Dim Bytes = Encoding.UTF8.GetBytes(Reply)
                                                  Ctx.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
                                                  Ctx.Response.Close()
                                              End Sub)
        Try
            Return EwayBill.EwayBillModule.GSP_Authentication_Request_EwayBill_Master_India("{""username"":""u""}", "http://127.0.0.1:" & Port & "/oauth/access_token")
        Finally
            Server.Wait(5000)
            Listener.Stop()
        End Try
    End Function

    <Fact>
    Public Sub Token_Reply_Gives_Token_Expiry_And_Type()
        Dim Result = Token_Reply("{""access_token"":""a1b2c3d4e5f6"",""expires_in"":21600,""token_type"":""Bearer""}")
        Assert.Equal({"a1b2c3d4e5f6", "21600", "Bearer"}, Result)
    End Sub

    <Fact>
    Public Sub Token_Reply_With_A_Comma_In_A_Value_Gives_The_Token()
        Dim Result = Token_Reply("{""access_token"":""a1b2c3d4e5f6"",""expires_in"":21600,""token_type"":""Bearer"",""scope"":""einvoice, ewaybill""}")
        Assert.Equal({"a1b2c3d4e5f6", "21600", "Bearer"}, Result)
    End Sub

    <Fact>
    Public Sub Token_Reply_Without_Access_Token_Leaves_All_Three_Empty()
        Dim Result = Token_Reply("{""error"":""invalid_credentials"",""expires_in"":0,""token_type"":""Bearer""}")
        Assert.Equal({"", "", ""}, Result)
    End Sub

End Class
