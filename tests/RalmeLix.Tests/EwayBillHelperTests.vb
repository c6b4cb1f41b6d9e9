Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' EwayBill's token reply handling against a reply served on loopback inside the test, and the
''' grid layout WindowsApplication1's MainForm builds on Load (Start_Execute).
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
    Public Sub Token_Reply_Without_Access_Token_Leaves_All_Three_Empty()
        Dim Result = Token_Reply("{""error"":""invalid_credentials"",""expires_in"":0,""token_type"":""Bearer""}")
        Assert.Equal({"", "", ""}, Result)
    End Sub

    <Fact>
    Public Sub MainForm_Load_Builds_The_Request_Grids()
        Using F As New WindowsApplication1.MainForm()
            F.Show()
            Dim Main_DG = CType(F.Controls.Find("Main_DG", True)(0), DataGridView)
            Dim Item_DG = CType(F.Controls.Find("Item_DG", True)(0), DataGridView)
            Dim Batch_DG = CType(F.Controls.Find("Batch_DG", True)(0), DataGridView)
            Assert.Equal(99, Main_DG.Columns.Count)
            ' Each block starts where the blocks before it end (4+3+10+11+6+8+7+11+1+4+3+9+3+8+11).
            Dim Starts As New Dictionary(Of Integer, String) From {{0, "transction_"}, {4, "document_"}, {7, "seller_"}, {17, "buy_"}, {28, "dispatch_"},
                {34, "ship_"}, {42, "exp_"}, {49, "payment_"}, {60, "reference_"}, {61, "document_period_"}, {65, "preceding_document_"},
                {68, "contact_"}, {77, "additional_document_"}, {80, "ewaybill_"}, {88, "value_details_"}}
            For Each S In Starts
                Assert.StartsWith(S.Value, Main_DG.Columns(S.Key).Name)
            Next
            Assert.Equal("value_details_total_invoice_value_additional_currency", Main_DG.Columns(98).Name)
            Assert.Equal(30, Item_DG.Columns.Count)
            Assert.Equal("item_list_total_item_value", Item_DG.Columns(29).Name)
            Assert.Equal({"batch_name", "batch_expiry_date", "batch_warranty_date"}, Batch_DG.Columns.Cast(Of DataGridViewColumn).Select(Function(C) C.Name).ToArray())
        End Using
    End Sub

End Class
