' Stands in for the GST e-invoice / e-way bill provider (GSP, Masters India: the
' https://clientbasic.mastersindia.co and https://pro.mastersindia.co APIs) that RalmeLix's
' eInvoice, the EwayBill library and the GST_E_Invoice_MI_EMas helper call. It is a small HTTP
' server on 127.0.0.1 serving only the called endpoints; point the programs at it with the
' setting GSP_PROVIDER_URL=http://127.0.0.1:<port>.
'   GspProvider.exe [port] [api user] [api password]   (or GSP_STUB_PORT / GSP_STUB_USER /
'   GSP_STUB_PASSWORD; port 8765 by default; without a user any non-empty credentials pass)
' It works from its input: tokens are issued and checked, GSTINs are format-checked, the IRN is
' the SHA-256 of supplier GSTIN, financial year, document type and number, acknowledgement and
' e-way bill numbers run in sequence, validity follows the distance, a second IRN for the same
' document, a request without the seller's / buyer's legal name and address or an item's
' description, is_service, HSN, price, amount or rate, and a cancel of an unknown one are
' refused. What it issues is kept in GspProvider_state.json (GSP_STUB_STATE) for later calls. The signed invoice and QR are JWTs
' signed HS256 with the stand-in's own key, not NIC's. Distance is an estimate from the pincodes;
' exchange rates come from its own table. Replies are HTTP 200 with compact JSON.
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports QRCoder

Public Module GspProvider

    Dim Base_Url As String
    Dim State As JObject
    Dim State_File As String
    Dim Api_User As String = ""
    Dim Api_Password As String = ""
    ReadOnly Gstin_Rx As New Regex("^[0-9]{2}[A-Z]{5}[0-9]{4}[A-Z][1-9A-Z]Z[0-9A-Z]$")
    ReadOnly Sign_Key As Byte() = Encoding.UTF8.GetBytes("GspProvider stand-in signing key")
    ReadOnly Rates As New Dictionary(Of String, Double) From {{"INR", 1}, {"USD", 83.2}, {"EUR", 90.1}, {"GBP", 105.3}, {"AED", 22.65}, {"SGD", 61.9}, {"JPY", 0.56}, {"AUD", 55.1}, {"CAD", 61.2}, {"CNY", 11.5}}

    Function Main(args As String()) As Integer
        Dim Port As String = If(args.Length > 0, args(0), Environment.GetEnvironmentVariable("GSP_STUB_PORT"))
        If String.IsNullOrEmpty(Port) Then Port = "8765"
        Api_User = If(args.Length > 1, args(1), Environment.GetEnvironmentVariable("GSP_STUB_USER") & "")
        Api_Password = If(args.Length > 2, args(2), Environment.GetEnvironmentVariable("GSP_STUB_PASSWORD") & "")
        State_File = Environment.GetEnvironmentVariable("GSP_STUB_STATE")
        If String.IsNullOrEmpty(State_File) Then State_File = Path.Combine(Directory.GetCurrentDirectory(), "GspProvider_state.json")
        State = If(File.Exists(State_File), JObject.Parse(File.ReadAllText(State_File)), New JObject)
        For Each Part As String In {"tokens", "irns", "ewbs", "docs", "gstins"}
            If State(Part) Is Nothing Then State(Part) = New JObject
        Next
        Base_Url = "http://127.0.0.1:" & Port
        Dim Listener As New HttpListener
        Listener.Prefixes.Add(Base_Url & "/")
        Listener.Start()
        Console.WriteLine("GspProvider listening on " & Base_Url)
        Do
            Dim Ctx As HttpListenerContext = Listener.GetContext()
            Try
                Handle(Ctx)
            Catch ex As Exception
                Send_Json(Ctx, Fail("Request not understood: " & ex.Message.Replace(",", " ")))
            End Try
        Loop
    End Function

    Private Sub Handle(Ctx As HttpListenerContext)
        Dim Op As String = Ctx.Request.Url.AbsolutePath.Trim("/"c)
        Dim Q = Ctx.Request.QueryString
        Dim Body As String = New StreamReader(Ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
        Console.WriteLine(Ctx.Request.HttpMethod & " " & Op)
        If Op.StartsWith("files/") Then
            Send_File(Ctx, Op.Substring(6))
            Exit Sub
        End If
        If Op = "oauth/access_token" Then
            Send_Json(Ctx, Access_Token(JObject.Parse(Body)))
            Exit Sub
        End If
        Dim Req As JObject = If(Ctx.Request.HttpMethod = "GET", New JObject, JObject.Parse(Body))
        If Ctx.Request.HttpMethod = "GET" Then
            For Each K As String In Q.AllKeys
                Req(K) = Q(K)
            Next
        End If
        If Not Token_Valid(Field(Req, "access_token")) Then
            Send_Json(Ctx, Fail("Invalid access token"))
            Exit Sub
        End If
        Dim Reply As JObject
        Select Case Op
            Case "generateEinvoice" : Reply = Generate_Irn(Req)
            Case "cancelEinvoice" : Reply = Cancel_Irn(Req)
            Case "generateEwaybillByIrn" : Reply = Ewb_By_Irn(Req)
            Case "ewayBillsGenerate" : Reply = Ewb_For_Document(Req)
            Case "ewayBillCancel" : Reply = Cancel_Ewb(Req)
            Case "updateVehicleNumber" : Reply = Update_Vehicle(Req)
            Case "getEwayBillData" : Reply = Transporter(Req)
            Case "distance" : Reply = Distance(Req)
            Case "exchangeRate" : Reply = Exchange_Rate(Req)
            Case Else : Reply = Fail("Unknown operation " & Op)
        End Select
        File.WriteAllText(State_File, State.ToString())
        Send_Json(Ctx, Reply)
    End Sub

    ' ---- replies ----
    Private Sub Send_Json(Ctx As HttpListenerContext, Reply As JObject)
        Dim Bytes As Byte() = Encoding.UTF8.GetBytes(Reply.ToString(Formatting.None))
        Ctx.Response.StatusCode = 200
        Ctx.Response.ContentType = "application/json"
        Ctx.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Ctx.Response.Close()
    End Sub

    Private Function Ok(Message As JObject) As JObject
        Return New JObject From {{"results", New JObject From {{"message", Message}, {"errorMessage", ""}, {"InfoDtls", ""}, {"status", "Success"}, {"code", 200}, {"requestId", Guid.NewGuid().ToString("N")}}}}
    End Function

    Private Function Fail(Message As String) As JObject
        Return New JObject From {{"results", New JObject From {{"message", Message}, {"errorMessage", Message}, {"InfoDtls", ""}, {"status", "Failed"}, {"code", 204}, {"requestId", ""}}}}
    End Function

    ' ---- helpers ----
    Private Function Next_No(Name As String, Start As Long) As Long
        Dim N As Long = If(State(Name) Is Nothing, Start, CLng(State(Name)) + 1)
        State(Name) = N
        Return N
    End Function

    Private Function Sha256_Hex(Text As String) As String
        Using H As SHA256 = SHA256.Create()
            Return String.Concat(H.ComputeHash(Encoding.UTF8.GetBytes(Text)).Select(Function(B) B.ToString("x2")))
        End Using
    End Function

    Private Function B64Url(Bytes As Byte()) As String
        Return Convert.ToBase64String(Bytes).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

    Private Function Jwt(Data As JObject) As String
        Dim Head As String = B64Url(Encoding.UTF8.GetBytes("{""alg"":""HS256"",""typ"":""JWT""}"))
        Dim Payload As String = B64Url(Encoding.UTF8.GetBytes(New JObject From {{"data", Data.ToString(Formatting.None)}, {"iss", "GspProvider stand-in"}}.ToString(Formatting.None)))
        Using H As New HMACSHA256(Sign_Key)
            Return Head & "." & Payload & "." & B64Url(H.ComputeHash(Encoding.UTF8.GetBytes(Head & "." & Payload)))
        End Using
    End Function

    Private Function Stamp(T As DateTime) As String
        Return T.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    Private Function Field(J As JToken, ParamArray Names As String()) As String
        If J Is Nothing Then Return ""
        For Each N As String In Names
            If J(N) IsNot Nothing AndAlso J(N).Type <> JTokenType.Null Then Return Trim(J(N).ToString())
        Next
        Return ""
    End Function

    ''' The names of Need that J (Block) leaves empty, each as " Block.name".
    Private Function Missing_Fields(J As JToken, Block As String, ParamArray Need As String()) As String
        Return String.Concat(Need.Where(Function(N) Len(Field(J, N)) = 0).Select(Function(N) " " & Block & "." & N))
    End Function

    Private Function Gstin_Ok(G As String) As Boolean
        Return Gstin_Rx.IsMatch(G & "")
    End Function

    Private Sub Register(G As String, Legal As String, Trade As String)
        If Gstin_Ok(G) And Len(Legal) > 0 Then State("gstins")(G) = New JObject From {{"legal", Legal}, {"trade", If(Len(Trade) > 0, Trade, Legal)}}
    End Sub

    ''' Valid for days = one per 200 km (or part) of the distance, to 23:59:59 of the last day.
    Private Function Valid_Till(From_Time As DateTime, Km As Double) As DateTime
        Return From_Time.Date.AddDays(Math.Max(1, Math.Ceiling(Km / 200)) + 1).AddSeconds(-1)
    End Function

    ' ---- access token ----
    Private Function Access_Token(Req As JObject) As JObject
        Dim User As String = Field(Req, "username"), Pass As String = Field(Req, "password")
        Dim Refused As Boolean = Len(User) = 0 Or Len(Pass) = 0 Or Len(Field(Req, "client_id")) = 0 Or Len(Field(Req, "client_secret")) = 0
        If Len(Api_User) > 0 And (User <> Api_User Or Pass <> Api_Password) Then Refused = True
        If Refused Then Return New JObject From {{"error", "invalid_credentials"}, {"error_description", "Invalid username or password"}}
        Dim Token As String = Sha256_Hex(User & Guid.NewGuid().ToString()).Substring(0, 40)
        State("tokens")(Token) = Stamp(Now.AddSeconds(21600))
        Return New JObject From {{"access_token", Token}, {"expires_in", 21600}, {"token_type", "Bearer"}}
    End Function

    Private Function Token_Valid(Token As String) As Boolean
        Dim Till As JToken = State("tokens")(Token)
        Return Till IsNot Nothing AndAlso DateTime.Parse(Till.ToString()) > Now
    End Function

    ' ---- e-invoice ----
    Private Function Generate_Irn(Req As JObject) As JObject
        Dim Gstin As String = Field(Req, "user_gstin")
        Dim Seller = Req("seller_details"), Buyer = Req("buyer_details"), Doc = Req("document_details")
        If Not Gstin_Ok(Gstin) Or Field(Seller, "gstin") <> Gstin Then Return Fail("Invalid Supplier GSTIN " & Gstin)
        Dim Buyer_Gstin As String = Field(Buyer, "gstin")
        If Not Gstin_Ok(Buyer_Gstin) And Buyer_Gstin <> "URP" Then Return Fail("Invalid Buyer GSTIN " & Buyer_Gstin)
        Dim Doc_No As String = Field(Doc, "document_number"), Doc_Type As String = Field(Doc, "document_type")
        Dim Doc_Date As DateTime
        If Len(Doc_No) = 0 Or Len(Doc_No) > 16 Then Return Fail("Invalid Document Number")
        If Not DateTime.TryParseExact(Field(Doc, "document_date"), "dd/MM/yyyy", Nothing, Globalization.DateTimeStyles.None, Doc_Date) OrElse Doc_Date > Today Then Return Fail("Invalid Document Date")
        Dim Items As JArray = TryCast(Req("item_list"), JArray)
        If Items Is Nothing OrElse Items.Count = 0 Then Return Fail("Item list is empty")
        Dim Missing As String = Missing_Fields(Seller, "seller_details", "legal_name", "address1", "location", "pincode", "state_code") &
            Missing_Fields(Buyer, "buyer_details", "legal_name", "address1", "location", "pincode", "state_code", "place_of_supply")
        For Each Item As JToken In Items
            Missing &= Missing_Fields(Item, "item_list", "item_serial_number", "product_description", "is_service", "hsn_code", "unit_price", "total_amount", "gst_rate")
            If Len(Field(Item, "is_service")) > 0 And Not {"Y", "N"}.Contains(Field(Item, "is_service")) Then Missing &= " item_list.is_service (Y/N)"
        Next
        If Len(Missing) > 0 Then Return Fail("Required field missing:" & Missing)
        Dim Fy_Start As Integer = If(Doc_Date.Month >= 4, Doc_Date.Year, Doc_Date.Year - 1)
        Dim Fy As String = Fy_Start & "-" & ((Fy_Start + 1) Mod 100).ToString("00")
        Dim Irn As String = Sha256_Hex(Gstin & Fy & Doc_Type & Doc_No)
        If State("irns")(Irn) IsNot Nothing Then Return Fail("2150: Duplicate IRN " & Irn)
        Dim Ack_No As Long = Next_No("ack_seq", 112410000000001)
        Dim Ack_Dt As String = Stamp(Now)
        Dim Total As String = Field(Req("value_details"), "total_invoice_value")
        Dim Qr_Data As New JObject From {{"SellerGstin", Gstin}, {"BuyerGstin", Buyer_Gstin}, {"DocNo", Doc_No}, {"DocTyp", Doc_Type}, {"DocDt", Field(Doc, "document_date")},
            {"TotInvVal", Total}, {"ItemCnt", Items.Count}, {"MainHsnCode", Field(Items(0), "hsn_code")}, {"Irn", Irn}, {"IrnDt", Ack_Dt}}
        Dim Signed_Qr As String = Jwt(Qr_Data)
        Dim Inv_Data As JObject = CType(Req.DeepClone(), JObject)
        Inv_Data.Remove("access_token")
        Inv_Data("Irn") = Irn : Inv_Data("AckNo") = Ack_No : Inv_Data("AckDt") = Ack_Dt
        State("irns")(Irn) = New JObject From {{"gstin", Gstin}, {"doc_no", Doc_No}, {"doc_type", Doc_Type}, {"doc_date", Field(Doc, "document_date")}, {"ack_no", Ack_No}, {"ack_dt", Ack_Dt},
            {"buyer", Buyer_Gstin}, {"total", Total}, {"qr", Signed_Qr}, {"status", "ACT"}, {"cancel_date", Nothing}, {"ewb", Nothing},
            {"seller_legal_name", Field(Seller, "legal_name")}, {"buyer_legal_name", Field(Buyer, "legal_name")}, {"items", New JArray(Items.Select(Function(I) Field(I, "product_description") & " [" & Field(I, "hsn_code") & ", service " & Field(I, "is_service") & "]"))}}
        Console.WriteLine("IRN " & Irn & " for " & Doc_No & ": seller " & Field(Seller, "legal_name") & ", items " & String.Join("; ", State("irns")(Irn)("items").Select(Function(I) I.ToString())))
        Register(Gstin, Field(Seller, "legal_name"), Field(Seller, "trade_name"))
        Register(Buyer_Gstin, Field(Buyer, "legal_name"), Field(Buyer, "trade_name"))
        Dim Msg As New JObject From {{"AckNo", Ack_No}, {"AckDt", Ack_Dt}, {"Irn", Irn}, {"SignedInvoice", Jwt(Inv_Data)}, {"SignedQRCode", Signed_Qr}, {"Status", "ACT"},
            {"EwbNo", Nothing}, {"EwbDt", Nothing}, {"EwbValidTill", Nothing}, {"QRCodeUrl", Base_Url & "/files/qr/" & Irn & ".png"}, {"EinvoicePdf", Base_Url & "/files/einvoice/" & Irn & ".pdf"}, {"alert", ""}}
        Dim Ewb_Details = Req("ewaybill_details")
        If Val(Field(Ewb_Details, "transportation_distance")) > 0 And (Len(Field(Ewb_Details, "vehicle_number")) > 0 Or Gstin_Ok(Field(Ewb_Details, "transporter_id"))) Then
            Dim Ewb As JObject = Make_Ewb(Irn, Gstin, Field(Ewb_Details, "vehicle_number"), Val(Field(Ewb_Details, "transportation_distance")))
            Msg("EwbNo") = Ewb("no") : Msg("EwbDt") = Ewb("date") : Msg("EwbValidTill") = Ewb("valid")
        End If
        Return Ok(Msg)
    End Function

    Private Function Cancel_Irn(Req As JObject) As JObject
        Dim Irn As String = Field(Req, "irn")
        Dim Rec As JObject = TryCast(State("irns")(Irn), JObject)
        If Rec Is Nothing Then Return Fail("2140: Invalid IRN " & Irn)
        If Field(Rec, "gstin") <> Field(Req, "user_gstin") Then Return Fail("2143: IRN does not belong to this GSTIN")
        If Field(Rec, "status") = "CNL" Then Return Fail("9999: IRN is already cancelled")
        If Not {"1", "2", "3", "4"}.Contains(Field(Req, "cancel_reason")) Then Return Fail("2154: Invalid cancel reason")
        If DateTime.Parse(Field(Rec, "ack_dt")).AddHours(24) < Now Then Return Fail("2270: IRN can be cancelled only within 24 hours")
        Dim Ewb As JObject = If(Len(Field(Rec, "ewb")) > 0, TryCast(State("ewbs")(Field(Rec, "ewb")), JObject), Nothing)
        If Ewb IsNot Nothing AndAlso Field(Ewb, "status") = "ACT" Then
            If Field(Req, "ewaybill_cancel") <> "1" Then Return Fail("9999: E-way bill is active for this IRN")
            Ewb("status") = "CNL" : Ewb("cancel_date") = Now.ToString("dd/MM/yyyy hh:mm:ss tt")
        End If
        Rec("status") = "CNL" : Rec("cancel_date") = Stamp(Now)
        Return Ok(New JObject From {{"Irn", Irn}, {"CancelDate", Rec("cancel_date")}})
    End Function

    ' ---- e-way bills ----
    Private Function Make_Ewb(Irn As String, Gstin As String, Vehicle As String, Km As Double) As JObject
        Dim No As Long = Next_No("ewb_seq", 331000000001)
        Dim Ewb As New JObject From {{"no", No}, {"gstin", Gstin}, {"irn", Irn}, {"vehicle", Vehicle}, {"km", Km}, {"date", Stamp(Now)}, {"valid", Stamp(Valid_Till(Now, Km))},
            {"status", "ACT"}, {"cancel_date", Nothing}}
        State("ewbs")(CStr(No)) = Ewb
        If Len(Irn) > 0 Then State("irns")(Irn)("ewb") = CStr(No)
        Return Ewb
    End Function

    Private Function Check_Transport(Mode As String, Vehicle As String, Transporter_Id As String, Km As Double) As String
        If Km < 1 Or Km > 4000 Then Return "Invalid distance"
        Dim Mode_Names As String() = {"ROAD", "RAIL", "AIR", "SHIP"}
        If Array.IndexOf(Mode_Names, Mode.ToUpper()) >= 0 Then Mode = CStr(Array.IndexOf(Mode_Names, Mode.ToUpper()) + 1)
        If Len(Vehicle) = 0 And Not Gstin_Ok(Transporter_Id) Then Return "Vehicle number or transporter id is required"
        If Len(Vehicle) > 0 And Not Regex.IsMatch(Vehicle.ToUpper(), "^[A-Z]{2}[0-9A-Z]{1,4}[0-9]{3,4}$") Then Return "Invalid vehicle number " & Vehicle
        If Len(Vehicle) > 0 And Not {"1", "2", "3", "4"}.Contains(Mode) Then Return "Invalid transportation mode"
        Return ""
    End Function

    Private Function Ewb_By_Irn(Req As JObject) As JObject
        Dim Irn As String = Field(Req, "irn")
        Dim Rec As JObject = TryCast(State("irns")(Irn), JObject)
        If Rec Is Nothing OrElse Field(Rec, "status") <> "ACT" Then Return Fail("4001: IRN is not active " & Irn)
        If Field(Rec, "gstin") <> Field(Req, "user_gstin", "userGstin") Then Return Fail("IRN does not belong to this GSTIN")
        If Len(Field(Rec, "ewb")) > 0 AndAlso Field(State("ewbs")(Field(Rec, "ewb")), "status") = "ACT" Then Return Fail("4002: EwayBill is already generated for this IRN")
        Dim Km As Double = Val(Field(Req, "distance", "transportation_distance"))
        Dim Vehicle As String = Field(Req, "vehicle_number")
        Dim Check As String = Check_Transport(Field(Req, "transportation_mode"), Vehicle, Field(Req, "transporter_id"), Km)
        If Len(Check) > 0 Then Return Fail(Check)
        Register(Field(Req, "transporter_id"), Field(Req, "transporter_name"), "")
        Dim Ewb As JObject = Make_Ewb(Irn, Field(Rec, "gstin"), Vehicle, Km)
        Return Ok(New JObject From {{"EwbNo", Ewb("no")}, {"EwbDt", Ewb("date")}, {"EwbValidTill", Ewb("valid")}, {"alert", ""}, {"QRCodeUrl", Base_Url & "/files/qr/" & Irn & ".png"},
            {"EinvoicePdf", Base_Url & "/files/einvoice/" & Irn & ".pdf"}, {"EwaybillPdf", Base_Url & "/files/ewaybill/detail/" & CStr(Ewb("no")) & ".pdf"}})
    End Function

    Private Function Ewb_For_Document(Req As JObject) As JObject
        Dim Gstin As String = Field(Req, "userGstin")
        If Not Gstin_Ok(Gstin) Or Field(Req, "gstin_of_consignor") <> Gstin Then Return Fail("Invalid consignor GSTIN " & Field(Req, "gstin_of_consignor"))
        Dim Consignee As String = Field(Req, "gstin_of_consignee")
        If Not Gstin_Ok(Consignee) And Consignee <> "URP" Then Return Fail("Invalid consignee GSTIN " & Consignee)
        Dim Doc_Key As String = Gstin & "|" & Field(Req, "document_type") & "|" & Field(Req, "document_number")
        Dim Doc_Date As DateTime
        If Len(Field(Req, "document_number")) = 0 Then Return Fail("Invalid document number")
        If Not DateTime.TryParseExact(Field(Req, "document_date"), "dd/MM/yyyy", Nothing, Globalization.DateTimeStyles.None, Doc_Date) OrElse Doc_Date > Today Then Return Fail("Invalid document date")
        If Not Regex.IsMatch(Field(Req, "pincode_of_consignor") & Field(Req, "pincode_of_consignee"), "^[1-9][0-9]{5}[1-9][0-9]{5}$") Then Return Fail("Invalid pincode")
        If Val(Field(Req, "total_invoice_value")) <= 0 Then Return Fail("Invalid total invoice value")
        If TryCast(Req("itemList"), JArray) Is Nothing OrElse Req("itemList").Count() = 0 Then Return Fail("Item list is empty")
        If State("docs")(Doc_Key) IsNot Nothing AndAlso Field(State("ewbs")(Field(State("docs"), Doc_Key)), "status") = "ACT" Then Return Fail("604: E-way bill is already generated for this document")
        Dim Km As Double = Val(Field(Req, "transportation_distance"))
        Dim Vehicle As String = Field(Req, "vehicle_number")
        Dim Check As String = Check_Transport(Field(Req, "transportation_mode"), Vehicle, Field(Req, "transporter_id"), Km)
        If Len(Check) > 0 Then Return Fail(Check)
        Register(Consignee, Field(Req, "legal_name_of_consignee"), "")
        Register(Field(Req, "transporter_id"), Field(Req, "transporter_name"), "")
        Dim Ewb As JObject = Make_Ewb("", Gstin, Vehicle, Km)
        State("docs")(Doc_Key) = CStr(Ewb("no"))
        Return Ok(New JObject From {{"ewayBillNo", Ewb("no")}, {"ewayBillDate", DateTime.Parse(Ewb("date").ToString()).ToString("dd/MM/yyyy hh:mm:ss tt")},
            {"validUpto", DateTime.Parse(Ewb("valid").ToString()).ToString("dd/MM/yyyy hh:mm:ss tt")}, {"alert", ""}, {"error", "false"}, {"url", Base_Url & "/files/ewaybill/detail/" & CStr(Ewb("no")) & ".pdf"}})
    End Function

    Private Function Find_Ewb(Req As JObject) As JObject
        Return TryCast(State("ewbs")(Field(Req, "eway_bill_number", "ewayBillNo", "ewbNo")), JObject)
    End Function

    Private Function Cancel_Ewb(Req As JObject) As JObject
        Dim Ewb As JObject = Find_Ewb(Req)
        If Ewb Is Nothing Then Return Fail("312: Invalid e-way bill number")
        If Field(Ewb, "gstin") <> Field(Req, "userGstin") Then Return Fail("E-way bill does not belong to this GSTIN")
        If Field(Ewb, "status") <> "ACT" Then Return Fail("312: E-way bill is already cancelled")
        If Not {"1", "2", "3", "4"}.Contains(Field(Req, "reason_of_cancel")) And Len(Field(Req, "reason_of_cancel")) < 3 Then Return Fail("Invalid cancel reason")
        If DateTime.Parse(Field(Ewb, "date")).AddHours(24) < Now Then Return Fail("315: E-way bill can be cancelled only within 24 hours")
        Ewb("status") = "CNL" : Ewb("cancel_date") = Now.ToString("dd/MM/yyyy hh:mm:ss tt")
        Return Ok(New JObject From {{"ewayBillNumber", Ewb("no")}, {"cancelDate", Ewb("cancel_date")}})
    End Function

    Private Function Update_Vehicle(Req As JObject) As JObject
        Dim Ewb As JObject = Find_Ewb(Req)
        If Ewb Is Nothing OrElse Field(Ewb, "status") <> "ACT" Then Return Fail("312: Invalid or cancelled e-way bill")
        If Field(Ewb, "gstin") <> Field(Req, "userGstin") Then Return Fail("E-way bill does not belong to this GSTIN")
        Dim Vehicle As String = Field(Req, "vehicle_number")
        Dim Check As String = Check_Transport(Field(Req, "mode_of_transport", "transportation_mode"), Vehicle, "", Val(Field(Ewb, "km")))
        If Len(Vehicle) = 0 Or Len(Check) > 0 Then Return Fail(If(Len(Check) > 0, Check, "Vehicle number is required"))
        Ewb("vehicle") = Vehicle
        Return Ok(New JObject From {{"vehUpdDate", Now.ToString("dd/MM/yyyy hh:mm:ss tt")}, {"validUpto", DateTime.Parse(Ewb("valid").ToString()).ToString("dd/MM/yyyy hh:mm:ss tt")}})
    End Function

    Private Function Transporter(Req As JObject) As JObject
        If Field(Req, "action") <> "GetTransporterDetails" Then Return Fail("Unknown action")
        If Not Gstin_Ok(Field(Req, "userGstin")) Then Return Fail("Invalid user GSTIN")
        Dim G As String = Field(Req, "transporter_gstin")
        If Not Gstin_Ok(G) Then Return Fail("Invalid Transporter GSTIN format")
        Dim Known As JObject = TryCast(State("gstins")(G), JObject)
        If Known Is Nothing Then Return Fail("Transporter GSTIN not registered")
        Return Ok(New JObject From {{"transporter_gstin", G}, {"legal_name_of_business", Known("legal")}, {"trade_name", Known("trade")}, {"state_code", G.Substring(0, 2)}, {"taxpayer_status", "Active"}})
    End Function

    Private Function Distance(Req As JObject) As JObject
        Dim A As String = Field(Req, "fromPincode"), B As String = Field(Req, "toPincode")
        If Not Regex.IsMatch(A & B, "^[1-9][0-9]{5}[1-9][0-9]{5}$") Then Return Fail("Invalid pincode")
        Return Ok(New JObject From {{"distance", Math.Max(1, CLng(Math.Round(Math.Sqrt(Math.Abs(CLng(A) - CLng(B))))))}})
    End Function

    Private Function Exchange_Rate(Req As JObject) As JObject
        Dim From_Cur As String = Field(Req, "from").ToUpper(), To_Cur As String = If(Len(Field(Req, "to")) > 0, Field(Req, "to").ToUpper(), "INR")
        If Not Rates.ContainsKey(From_Cur) Or Not Rates.ContainsKey(To_Cur) Then Return Fail("Unknown currency")
        Return Ok(New JObject From {{"from", From_Cur}, {"to", To_Cur}, {"rate", Math.Round(Rates(From_Cur) / Rates(To_Cur), 4)}})
    End Function

    ' ---- the links the replies hand out: files/qr/<irn>.png, files/einvoice/<irn>.pdf,
    ' files/ewaybill/detail|compact/<no>.pdf ----
    Private Sub Send_File(Ctx As HttpListenerContext, Name As String)
        Dim Parts As String() = Name.Split("/"c)
        Dim Key As String = Path.GetFileNameWithoutExtension(Parts(Parts.Length - 1))
        Dim Bytes As Byte() = Nothing, Kind As String = "application/pdf"
        If Parts(0) = "qr" And State("irns")(Key) IsNot Nothing Then
            Using Gen As New QRCodeGenerator(), Data As QRCodeData = Gen.CreateQrCode(Field(State("irns")(Key), "qr"), QRCodeGenerator.ECCLevel.Q)
                Bytes = New PngByteQRCode(Data).GetGraphic(4) : Kind = "image/png"
            End Using
        ElseIf Parts(0) = "einvoice" And State("irns")(Key) IsNot Nothing Then
            Dim R = State("irns")(Key)
            Bytes = Pdf({"E-Invoice", "IRN: " & Key, "Ack No: " & Field(R, "ack_no") & "  Ack Date: " & Field(R, "ack_dt"), "Supplier GSTIN: " & Field(R, "gstin"),
                "Buyer GSTIN: " & Field(R, "buyer"), "Document: " & Field(R, "doc_type") & " " & Field(R, "doc_no") & " of " & Field(R, "doc_date"), "Total: " & Field(R, "total"), "Status: " & Field(R, "status")})
        ElseIf Parts(0) = "ewaybill" And State("ewbs")(Key) IsNot Nothing Then
            Dim E = State("ewbs")(Key)
            Bytes = Pdf({"E-Way Bill (" & Parts(1) & ")", "E-Way Bill No: " & Key, "Generated: " & Field(E, "date"), "Valid Until: " & Field(E, "valid"), "GSTIN: " & Field(E, "gstin"),
                "Vehicle: " & Field(E, "vehicle"), "Distance km: " & Field(E, "km"), "IRN: " & Field(E, "irn"), "Status: " & Field(E, "status")})
        End If
        If Bytes Is Nothing Then
            Ctx.Response.StatusCode = 404
        Else
            Ctx.Response.ContentType = Kind
            Ctx.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        End If
        Ctx.Response.Close()
    End Sub

    ''' A one-page PDF of text lines in Helvetica.
    Private Function Pdf(Lines As String()) As Byte()
        Dim Content As New StringBuilder("BT /F1 12 Tf 50 790 Td 16 TL")
        For Each L As String In Lines
            Content.Append(" (" & L.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")
        Next
        Content.Append(" ET")
        Dim Objs As String() = {"<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>", "<< /Length " & Content.Length & " >>" & vbLf & "stream" & vbLf & Content.ToString() & vbLf & "endstream"}
        Dim Sb As New StringBuilder("%PDF-1.4" & vbLf)
        Dim Offsets As New List(Of Integer)
        For I As Integer = 0 To Objs.Length - 1
            Offsets.Add(Sb.Length)
            Sb.Append((I + 1) & " 0 obj" & vbLf & Objs(I) & vbLf & "endobj" & vbLf)
        Next
        Dim Xref As Integer = Sb.Length
        Sb.Append("xref" & vbLf & "0 " & (Objs.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each O As Integer In Offsets
            Sb.Append(O.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        Sb.Append("trailer" & vbLf & "<< /Size " & (Objs.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & Xref & vbLf & "%%EOF")
        Return Encoding.ASCII.GetBytes(Sb.ToString())
    End Function

End Module
