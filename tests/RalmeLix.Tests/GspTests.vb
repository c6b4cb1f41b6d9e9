Imports System.Reflection
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports RalmeLix
Imports Xunit

''' <summary>
''' The e-invoice / e-way bill jobs of eInvoice and its helper GST_E_Invoice_MI_EMas against the
''' provider stand-in (stubs/GspProvider), which these tests start on a port of their own and
''' point the program at with GSP_PROVIDER_URL. Sales invoices to Anna Traders (33AAAAA1111A1Z1)
''' from company GSTIN 33ABCDE1234F1Z5, in a database of these tests' own.
''' </summary>
Public Class GspTests
    Implements IDisposable

    Private Const Db As String = "gsp_tests"
    Private Const Company_Gstin As String = "33ABCDE1234F1Z5"
    Private Const Credentials As String = "{""username"":""demo"",""password"":""demo"",""client_id"":""id"",""client_secret"":""secret"",""grant_type"":""password""}"
    Private Shared Provider As Process
    ' Where the stand-in keeps what it issued, with the seller and items of each IRN request.
    Private Shared State_File As String
    Private ReadOnly Answer As New Timer With {.Interval = 200}
    ' The texts of the message boxes the program showed; a question whether to download is answered No.
    Private Shared ReadOnly Shown As New List(Of String)

    Public Sub New()
        ' Answers every message box with Yes / OK as a user would, so each job runs through.
        AddHandler Answer.Tick, Sub()
                                    For Each M As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If M.GetType().Name <> "MessageBoxForm" Or M.Tag IsNot Nothing Then Continue For
                                        M.Tag = M.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(M) & ""
                                        Shown.Add(M.Tag)
                                        Dim Answers = If(M.Tag.Contains("Download"), {"No"}, {"Yes", "OK"})
                                        Dim B = All_Buttons(M).FirstOrDefault(Function(x) Answers.Contains(x.Text.Replace("&", "")))
                                        If B IsNot Nothing Then B.PerformClick() Else M.Close()
                                    Next
                                End Sub
        Answer.Start()
        If Provider Is Nothing Then Start_Provider_And_Database()
        Access_Token_Module = ""
        AV.SANDBOX_API_RT.Text = Credentials
    End Sub

    Private Shared Sub Start_Provider_And_Database()
        Dim Port As Integer = New Random().Next(20000, 40000)
        Dim Psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(Repository_Root(), "stubs", "GspProvider", "bin", "Debug", "GspProvider.exe") & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        State_File = IO.Path.Combine(IO.Path.GetTempPath(), "gsp_state_" & Port & ".json")
        Psi.EnvironmentVariables("GSP_STUB_STATE") = State_File
        Provider = Process.Start(Psi)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Provider.Kill()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Provider.Kill()
        Provider.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("GSP_PROVIDER_URL", "http://127.0.0.1:" & Port)

        Start_Document_Database(Db)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf F Is eInvoice Then F.Close()
        Next
        Answer.Stop()
    End Sub

    Private Shared Function Stored(ByVal F As eInvoice, ByVal Column As String) As String
        Using con As New MySqlConnection("Port=" & _port & ";Server=" & _host & ";User Id=" & _user & ";Password=" & _pass & ";Database=" & Db)
            con.Open()
            Dim Cmd As New MySqlCommand("SELECT " & Column & " FROM gst_e_invewb WHERE UniqueKey=@k", con)
            Cmd.Parameters.AddWithValue("@k", Company_Gstin & "|-|" & Financial_Year_Module & "|-|10|-|1|-|" & F.Current_Master.Text & "|-|" & Val(F.De_No.Text))
            Return Cmd.ExecuteScalar() & ""
        End Using
    End Function

    Private Shared Function Open_Sales(Optional ByVal Title As String = "Sales") As eInvoice
        MenuStripCall_Transaction_Main(Title)
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of eInvoice)().Last()
    End Function

    ''' <summary>Saves a one-line sales invoice from the Transaction menu and generates its IRN with the
    ''' form's own button (Convert_to_E_Invoice runs GST_Invoice_Generate, which starts the helper); waits for GST_Irn_Timer to show it.</summary>
    Private Shared Function Invoice_With_Irn() As eInvoice
        Dim F = Saved_Document("Sales")
        F.GST_E_Invoice_CB.Checked = True
        F.EInv_CheckMain.Checked = True
        Run(F, "Convert_to_E_Invoice_Click", F.Convert_to_E_Invoice, EventArgs.Empty)
        Dim Till As Date = Now.AddSeconds(60)
        Do While Len(F.EINV_IRN_RT.Text) = 0 And Now < Till
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return F
    End Function

    ''' <summary>A one-line document to Anna Traders (2 x IT001 at 400) saved from the Transaction menu.</summary>
    Private Shared Sub Fill_Eway_Vehicle(ByVal F As eInvoice)
        F.EwInv_vehicle_number.Text = "TN01AB1234"
        F.EwInv_vehicle_type.Text = "R"
        F.EwInv_transportation_distance.Text = "120"
    End Sub

    Private Shared Function Saved_Document(ByVal Title As String) As eInvoice
        Dim F = Open_Sales(Title)
        Fill(F, "Anna Traders", 0, 2, 400)
        F.SaveButton.PerformClick()
        Return F
    End Function

    ''' <summary>A delivery challan saved and its e-way bill generated from the challan's e-way bill screen.</summary>
    Private Shared Function Challan_With_Eway_Bill() As eInvoice
        Dim F = Saved_Document("DC-Out-Customer")
        F.EW_vehicle_number.Text = "TN01AB1234"
        F.EW_transportation_distance.Text = "120"
        Run(F, "GenerateEwayBill_Test_Btn_Click", F.GenerateEwayBill_Test_Btn, EventArgs.Empty)
        Return F
    End Function

    <Fact>
    Public Sub Irn_is_generated_stored_and_shown_for_a_saved_invoice()
        Dim F = Invoice_With_Irn()
        Assert.Equal(64, Len(F.EINV_IRN_RT.Text))
        Assert.Equal(F.EINV_IRN_RT.Text, Stored(F, "Irn"))
        Assert.NotEqual("", Stored(F, "AckNo"))
        Assert.NotNull(F.GST_QrCode_Picture.Image)
        ' The helper's arguments (shown on the form) do not carry the database password.
        Assert.DoesNotContain("|*|" & _pass & "|*|", F.Copy_RichTextBox.Text)
        ' The request carried the company's legal name and the item's description (its name, HSN 8471).
        Dim Req = Newtonsoft.Json.Linq.JObject.Parse(IO.File.ReadAllText(State_File))("irns")(F.EINV_IRN_RT.Text)
        Assert.Equal("Test Company", Req("seller_legal_name").ToString)
        Assert.Equal("Keyboard [8471, service N]", Req("items")(0).ToString)
    End Sub

    <Fact>
    Public Sub Cancel_Irn_stores_the_cancel_date()
        Dim F = Invoice_With_Irn()
        Run(F, "Cancel_IRN_Click", F.Cancel_IRN, EventArgs.Empty)
        Assert.NotEqual("", F.IRN_Cancelled_DateTime_TB.Text)
        Assert.Equal(F.IRN_Cancelled_DateTime_TB.Text, Stored(F, "CancelDate"))
    End Sub

    <Fact>
    Public Sub Eway_bill_by_irn_is_stored()
        Dim F = Invoice_With_Irn()
        Fill_Eway_Vehicle(F)
        Run(F, "Generate_EwayBill_IRN_Btn_Click", F.Generate_EwayBill_IRN_Btn, EventArgs.Empty)
        Assert.Equal(12, Len(F.EINV_EwbNo.Text))
        Assert.Equal(F.EINV_EwbNo.Text, Stored(F, "EwbNo"))
        Assert.Equal("TN01AB1234", Stored(F, "Ewb_Vehicle_Number"))
    End Sub

    <Fact>
    Public Sub Eway_bill_by_irn_sends_the_transport_document()
        Dim F = Invoice_With_Irn()
        Fill_Eway_Vehicle(F)
        F.EwInv_transporter_id.Text = "33AAAAA1111A1Z1"
        F.EwInv_transporter_name.Text = "Anna Traders"
        F.EwInv_transporter_document_number.Text = "LR1001"
        F.EwInv_transporter_document_date_DTP.Value = Today
        Run(F, "Generate_EwayBill_IRN_Btn_Click", F.Generate_EwayBill_IRN_Btn, EventArgs.Empty)
        Assert.Equal(12, Len(F.EINV_EwbNo.Text))
        Assert.Contains("""transporter_document_number"":""LR1001""", F.EwayBill_Agt_IRN_RT.Text)
        Assert.Contains("""transporter_document_date"":""" & Today.ToString("dd/MM/yyyy") & """", F.EwayBill_Agt_IRN_RT.Text)
    End Sub

    <Fact>
    Public Sub Cancel_irn_with_its_eway_bill_stores_the_provider_reply()
        Dim F = Invoice_With_Irn()
        Fill_Eway_Vehicle(F)
        Run(F, "Generate_EwayBill_IRN_Btn_Click", F.Generate_EwayBill_IRN_Btn, EventArgs.Empty)
        F.eway_cancel_No_CBx.Text = "2"
        Run(F, "CancelIRN_Btn_Click", F.CancelIRN_Btn, EventArgs.Empty)
        Assert.Equal(F.IRN_Cancelled_DateTime_TB.Text, Stored(F, "CancelDate"))
        Assert.Contains(F.EINV_IRN_RT.Text, Stored(F, "Json_CancelInvoiceIrn_File"))
        Assert.Equal(F.Cancel_Irn_RT.Text, Stored(F, "Json_CancelInvoiceIrn_File"))
    End Sub

    <Fact>
    Public Sub Cancel_eway_bill_stores_the_cancel_date_and_keeps_the_irn()
        Dim F = Invoice_With_Irn()
        Fill_Eway_Vehicle(F)
        Run(F, "Generate_EwayBill_IRN_Btn_Click", F.Generate_EwayBill_IRN_Btn, EventArgs.Empty)
        F.eway_cancel_No_CBx.Text = "1"
        Run(F, "CancelIRN_Btn_Click", F.CancelIRN_Btn, EventArgs.Empty)
        ' The e-way bill is cancelled, the IRN stays active on screen and in the table, no CANCELLED stamp.
        Assert.Matches("^[0-9]{2}/[0-9]{2}/[0-9]{4} ", Stored(F, "CancelDate_Waybill"))
        Assert.Equal("", Stored(F, "CancelDate"))
        Assert.True(Len(Trim(F.EINV_IRN_RT.Text)) > 10)
        Assert.Equal("", F.EsayBillCancelDt_LB.Text)
    End Sub

    <Fact>
    Public Sub Refused_credentials_give_no_token()
        Dim F = Open_Sales()
        AV.SANDBOX_API_RT.Text = "{""username"":""demo"",""password"":""""}"
        F.EW_access_token.Text = ""
        Run(F, "GET_AccessCode_New")
        Assert.Equal("", F.EW_access_token.Text)
        Assert.Equal("", Access_Token_Module)
    End Sub

    <Fact>
    Public Sub Provider_refusal_is_shown_and_no_name_is_filled()
        Dim F = Open_Sales()
        F.EwInv_transporter_id.Text = "29ZZZZZ9999Z1Z9"
        F.EwInv_transporter_name.Text = ""
        Run(F, "Get_EINV_TransporterName_Btn_Click", F.Get_EINV_TransporterName_Btn, EventArgs.Empty)
        Assert.Contains("not registered", F.KM_TranID_RT.Text)
        Assert.Equal("", F.EwInv_transporter_name.Text)
    End Sub

    <Fact>
    Public Sub Delivery_challan_eway_bill_is_generated_and_stored()
        Dim F = Challan_With_Eway_Bill()
        Assert.Equal(12, Len(F.EsayBillNo_LB.Text))
        Assert.Equal(F.EsayBillNo_LB.Text, Stored(F, "EwbNo"))
        Assert.Equal("TN01AB1234", Stored(F, "Ewb_Vehicle_Number"))
        ' The consignee address sent is the party's (its master's address).
        Assert.Equal("1 Chennai Road", F.EW_address1_of_consignee.Text)
    End Sub

    <Fact>
    Public Sub Change_vehicle_is_accepted_for_the_eway_bill()
        Dim F = Challan_With_Eway_Bill()
        F.EW_vehicle_number.Text = "TN02CD5678"
        Shown.Clear()
        Run(F, "ChangeVeh_Btn_Click", F.ChangeVeh_Btn, EventArgs.Empty)
        Assert.Contains(Shown, Function(M) M.Contains("vehUpdDate") And M.Contains(F.StatusSuccess_LB.Text))
        Assert.Contains("TN02CD5678", F.EwayGet_Main_Items_RT.Text)
        Assert.Contains(F.EsayBillNo_LB.Text, F.EwayGet_Main_Items_RT.Text)
    End Sub

End Class
