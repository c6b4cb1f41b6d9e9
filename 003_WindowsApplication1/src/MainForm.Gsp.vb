Imports System.IO
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json.Linq

' The e-invoice job of the helper that RalmeLix's eInvoice starts as GST_E_Invoice_MI_EMas.exe
' with 18 fields joined by "|*|": E-INvoice, Sandbox/Production, access token, Data2, database,
' host, password, port, user, ClientID, CompanyID, the document key (FY|-|Client|-|Company|-|
' Master|-|No), document type, supply type, charge type, igst_on_intra, company GSTIN, the
' form's e-invoice "Item Field" (the item fields of a line's description) and, 19th, the e-way
' bill details given with the IRN. It loads the document from einv_main / einv_items, posts the IRN
' request to the provider (address: the setting GSP_PROVIDER_URL, as in RalmeLix) and stores the
' reply in gst_e_invewb, where eInvoice's Check_Irn_Available reads it.
Partial Public Class MainForm

    Dim Arg_Fields As String()

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Transaction_details = New List(Of String) : Document_details = New List(Of String) : seller_details = New List(Of String)
        buyer_details = New List(Of String) : dispatch_details = New List(Of String) : ship_details = New List(Of String)
        export_details = New List(Of String) : payment_details = New List(Of String) : reference_details = New List(Of String)
        document_period_details = New List(Of String) : preceding_document_details = New List(Of String) : contact_details = New List(Of String)
        additional_document_details = New List(Of String) : ewaybill_details = New List(Of String) : value_details = New List(Of String)
        item_list = New List(Of String) : batch_details = New List(Of String)
        Start_Execute()

        Authroise_Http = Gsp_Url("https://clientbasic.mastersindia.co/oauth/access_token")
        EI_Generate_IRN_Http = Gsp_Url("https://clientbasic.mastersindia.co/generateEinvoice")
        Authroise_Http_for_Production = Gsp_Url("https://pro.mastersindia.co/oauth/access_token")
        EI_Generate_IRN_Http_for_Production = Gsp_Url("https://pro.mastersindia.co/generateEinvoice")
        RecedCommand = String.Join(" ", Environment.GetCommandLineArgs().Skip(1))
        TransferText_TextBox.Text = RecedCommand
    End Sub

    Private Sub MainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If RecedCommand.Contains("|*|") Then
            Application.DoEvents()
            If Execute_E_Invoice() = 1 Then Close()
        End If
    End Sub

    ''' <summary>
    ''' The provider URL with its scheme and host swapped for the setting GSP_PROVIDER_URL when it
    ''' is set (RalmeLix's eInvoice.Gsp_Url does the same).
    ''' </summary>
    Public Shared Function Gsp_Url(ByVal Url As String) As String
        Dim Base As String = Trim(Environment.GetEnvironmentVariable("GSP_PROVIDER_URL") & "")
        If Len(Base) = 0 Then Return Url
        Return Base.TrimEnd("/"c) & Url.Substring(Url.IndexOf("/", 8))
    End Function

    Private Function Doc_Connection() As MySqlConnection
        Dim Cn As New MySqlConnection("Port=" & Arg_Fields(7) & ";Server=" & Arg_Fields(5) & ";User Id=" & Arg_Fields(8) & ";Password=" & Environment.GetEnvironmentVariable("MYSQL_PWD") & ";Character Set=utf8;")
        Cn.Open()
        Cn.ChangeDatabase(Arg_Fields(4))
        Return Cn
    End Function

    ''' <summary>
    ''' Runs the whole job from RecedCommand. Returns 1 when the IRN was received and stored.
    ''' </summary>
    Public Function Execute_E_Invoice() As Integer
        Execute_E_Invoice = 0
        Arg_Fields = RecedCommand.Split(New String() {"|*|"}, StringSplitOptions.None)
        If Arg_Fields.Length < 17 Then
            Error_Text_RT.Text = "Wrong argument: " & RecedCommand
            Exit Function
        End If
        TransactionUnique = Trim(Arg_Fields(16)) & "|-|" & Arg_Fields(11)
        Td_document_type = Arg_Fields(12) : Td_supply_type = Arg_Fields(13)
        Td_charge_type = Arg_Fields(14) : Td_Igst_on_intra = Arg_Fields(15)
        EI_gstin = Trim(Arg_Fields(16))
        Toten_Access_RT.Text = Trim(Arg_Fields(2))
        Try
            If Load_Document() = 0 Then
                Error_Text_RT.Text = "Document Not Available " & Arg_Fields(11)
                Exit Function
            End If
            INV_Json.Text = Make_Request_Json()
            Dim Irn_Url As String = EI_Generate_IRN_Http
            If StrComp(Arg_Fields(1), "Production") = 0 Then Irn_Url = EI_Generate_IRN_Http_for_Production
            EI_Send_Details_RT.Text = EwayBill.EwayBillModule.GSP_BtoB_Request_EwayBill_Master_India(INV_Json.Text, Irn_Url)
            Execute_E_Invoice = Show_And_Store_Reply(EI_Send_Details_RT.Text)
        Catch ex As Exception
            Error_Text_RT.Text = ex.Message
            Console.Error.WriteLine(ex.ToString())
        End Try
    End Function

    ''' <summary>
    ''' Loads einv_main and einv_items of the document key into Main_DG (one row), Item_DG and
    ''' Batch_DG by the columns Start_Execute built. Returns 0 when the document is not stored.
    ''' </summary>
    Private Function Load_Document() As Integer
        Dim Main_Table As New DataTable, Item_Table As New DataTable
        Using Cn As MySqlConnection = Doc_Connection()
            Dim Cmd As New MySqlCommand("SELECT * FROM einv_main WHERE Uniquekey=@Key", Cn)
            Cmd.Parameters.AddWithValue("@Key", Arg_Fields(11))
            Call New MySqlDataAdapter(Cmd).Fill(Main_Table)
            Cmd = New MySqlCommand("SELECT * FROM einv_items WHERE Uniquekey=@Key", Cn)
            Cmd.Parameters.AddWithValue("@Key", Arg_Fields(11))
            Call New MySqlDataAdapter(Cmd).Fill(Item_Table)
        End Using
        If Main_Table.Rows.Count = 0 Then Return 0
        Main_DG.Rows.Clear() : Item_DG.Rows.Clear() : Batch_DG.Rows.Clear()
        Main_DG.Rows.Add()
        For Each Col As DataGridViewColumn In Main_DG.Columns
            Dim Db_Name As String = Col.Name
            If Db_Name.StartsWith("seller_") Then Db_Name = "Co_" & Db_Name.Substring(7)
            If Db_Name = "Co_trade_name" Then Db_Name = "Co_Name"
            If Db_Name.StartsWith("buy_") Then Db_Name = "CV_" & Db_Name.Substring(4)
            If Db_Name = "CV_legal_name" Then Db_Name = "CV_Name"
            If Main_Table.Columns.Contains(Db_Name) Then Main_DG.Rows(0).Cells(Col.Index).Value = Trim(Convert.ToString(Main_Table.Rows(0).Item(Db_Name)))
        Next
        With Main_DG.Rows(0)
            .Cells("transction_supply_type").Value = Td_supply_type
            .Cells("transction_charge_type").Value = Td_charge_type
            .Cells("transction_Igst_on_intra").Value = Td_Igst_on_intra
            .Cells("document_document_type").Value = Td_document_type
            .Cells("seller_gstin").Value = EI_gstin
            ' A company without a legal name of its own is known by its name.
            If Len(Convert.ToString(.Cells("seller_legal_name").Value)) = 0 Then .Cells("seller_legal_name").Value = .Cells("seller_trade_name").Value
        End With
        ' The e-way bill details RalmeLix hands on with the IRN ("Eway Bill Include"): its
        ' e-way-by-IRN template with the transport filled in, quotes lost on the command line.
        If Arg_Fields.Length > 18 Then
            For Each Pair As String In Arg_Fields(18).Replace("{", ",").Replace("}", ",").Replace("""", "").Split(","c)
                Dim Key As String = Trim(Pair.Split(":"c)(0)), Value As String = Trim(Mid(Pair, InStr(Pair, ":") + 1))
                If Key = "distance" Then Key = "transportation_distance"
                If InStr(Pair, ":") > 0 And Main_DG.Columns.Contains("ewaybill_" & Key) And Not Value.StartsWith("ewaybill_") Then Main_DG.Rows(0).Cells("ewaybill_" & Key).Value = Value
            Next
        End If
        ' The item fields named one a line in the e-invoice setting "Item Field" (ItemName when
        ' none is named) make a line's description.
        ItemFName_split_vbcrlf = If(Arg_Fields.Length > 17, Arg_Fields(17), "").Replace(vbCr, "").Split(New Char() {vbLf, " "c}, StringSplitOptions.RemoveEmptyEntries)
        If ItemFName_split_vbcrlf.Length = 0 Then ItemFName_split_vbcrlf = New String() {"ItemName"}
        For Each Item_Row As DataRow In Item_Table.Rows
            Dim R As Integer = Item_DG.Rows.Add()
            For Each Col As DataGridViewColumn In Item_DG.Columns
                Dim Db_Name As String = Col.Name.Replace("item_list_", "")
                If Db_Name = "unit_Ma" Then Db_Name = "Unit"
                If Db_Name = "unit_price" Then Db_Name = "Price"
                If Item_Table.Columns.Contains(Db_Name) Then Item_DG.Rows(R).Cells(Col.Index).Value = Trim(Convert.ToString(Item_Row.Item(Db_Name)))
            Next
            If Len(Trim(Convert.ToString(Item_DG.Rows(R).Cells("item_list_item_serial_number").Value))) = 0 Then Item_DG.Rows(R).Cells("item_list_item_serial_number").Value = R + 1
            If Len(Convert.ToString(Item_DG.Rows(R).Cells("item_list_hsn_code").Value)) = 0 Then Item_DG.Rows(R).Cells("item_list_hsn_code").Value = Trim(Convert.ToString(Item_Row.Item("HSN")))
            If Len(Convert.ToString(Item_DG.Rows(R).Cells("item_list_product_description").Value)) = 0 Then
                FieldNameGet = ""
                For Each FName As String In ItemFName_split_vbcrlf
                    If Item_Table.Columns.Contains(Trim(FName)) Then FieldNameGet = Trim(FieldNameGet & " " & Trim(Convert.ToString(Item_Row.Item(Trim(FName)))))
                Next
                Item_DG.Rows(R).Cells("item_list_product_description").Value = FieldNameGet
            End If
            ' Is_Service as saved, else Y for a SAC code (chapter 99), N for goods.
            Td_item_list_is_service = UCase(Trim(Convert.ToString(Item_DG.Rows(R).Cells("item_list_is_service").Value)))
            If Td_item_list_is_service <> "Y" And Td_item_list_is_service <> "N" Then Td_item_list_is_service = If(Convert.ToString(Item_DG.Rows(R).Cells("item_list_hsn_code").Value).StartsWith("99"), "Y", "N")
            Item_DG.Rows(R).Cells("item_list_is_service").Value = Td_item_list_is_service
            Batch_DG.Rows.Add(Trim(Convert.ToString(Item_Row.Item("BatchNo"))), Trim(Convert.ToString(Item_Row.Item("expiry_date"))), Trim(Convert.ToString(Item_Row.Item("warranty_date"))))
        Next
        Return 1
    End Function

    ''' <summary>
    ''' The provider's generate-IRN request: each Start_Execute block becomes an object named after
    ''' its list, its columns' names less the block prefix become the keys; empty blocks are left
    ''' out. Items carry their batch.
    ''' </summary>
    Private Function Make_Request_Json() As String
        Dim Req As New JObject
        Req("access_token") = Trim(Toten_Access_RT.Text)
        Req("user_gstin") = EI_gstin
        Req("data_source") = "erp"
        Dim Blocks As Object(,) = {{"transaction_details", Transaction_details, "transction_"}, {"document_details", Document_details, "document_"},
            {"seller_details", seller_details, "seller_"}, {"buyer_details", buyer_details, "buy_"}, {"dispatch_details", dispatch_details, "dispatch_"},
            {"ship_details", ship_details, "ship_"}, {"export_details", export_details, "exp_"}, {"payment_details", payment_details, "payment_"},
            {"reference_details", reference_details, "reference_"}, {"document_period_details", document_period_details, "document_period_"},
            {"preceding_document_details", preceding_document_details, "preceding_document_"}, {"contract_details", contact_details, "contact_"},
            {"additional_document_details", additional_document_details, "additional_document_"}, {"ewaybill_details", ewaybill_details, "ewaybill_"},
            {"value_details", value_details, "value_details_"}}
        For B As Integer = 0 To Blocks.GetUpperBound(0)
            Dim Block As New JObject, Filled As Boolean = False
            For Each Name As String In Blocks(B, 1)
                Dim Value As String = Trim(Convert.ToString(Main_DG.Rows(0).Cells(Name).Value))
                Block(Name.Substring(Len(Blocks(B, 2))).Replace("_MA", "")) = Value
                If Len(Value) > 0 And Value <> "0" Then Filled = True
            Next
            If Filled Then Req(Blocks(B, 0)) = Block
        Next
        Dim Items As New JArray
        For R As Integer = 0 To Item_DG.Rows.Count - 1
            If Item_DG.Rows(R).IsNewRow Then Continue For
            Dim Item As New JObject
            For Each Name As String In item_list
                Item(Name.Replace("item_list_", "").Replace("unit_Ma", "unit").Replace("StateCesRt", "state_cess_rate").Replace("CesRt", "cess_rate")) = Trim(Convert.ToString(Item_DG.Rows(R).Cells(Name).Value))
            Next
            Dim Batch As New JObject
            For Each Name As String In batch_details
                Batch(Name.Replace("batch_", "")) = Trim(Convert.ToString(Batch_DG.Rows(R).Cells(Name).Value))
            Next
            Item("batch_details") = Batch
            Items.Add(Item)
        Next
        Req("item_list") = Items
        Return Req.ToString()
    End Function

    Private Shared Function Reply_Value(ByVal Reply As JToken, ByVal Key As String) As String
        For Each Tk As JToken In Reply.SelectTokens("$.." & Key)
            If Tk.Type <> JTokenType.Null Then Return Tk.ToString()
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Shows the provider's reply in the result boxes and, when it holds an IRN, stores it in
    ''' gst_e_invewb for the document and draws its QR code. Returns 1 when stored.
    ''' </summary>
    Private Function Show_And_Store_Reply(ByVal Reply_Text As String) As Integer
        Dim Reply As JToken
        Try
            Reply = JToken.Parse(Reply_Text)
        Catch ex As Exception
            Error_Text_RT.Text = Reply_Text
            Return 0
        End Try
        Irn_RT.Text = Reply_Value(Reply, "Irn") : AckNo_TB.Text = Reply_Value(Reply, "AckNo") : AckDt_TB.Text = Reply_Value(Reply, "AckDt")
        SignedInvoice_RT.Text = Reply_Value(Reply, "SignedInvoice") : SignedQRCode_RT.Text = Reply_Value(Reply, "SignedQRCode")
        Status_TB.Text = Reply_Value(Reply, "Status") : EwbNo_TB.Text = Reply_Value(Reply, "EwbNo") : EwbDt_TB.Text = Reply_Value(Reply, "EwbDt")
        EwbValidTill_TB.Text = Reply_Value(Reply, "EwbValidTill") : QRCodeUrl_TB.Text = Reply_Value(Reply, "QRCodeUrl")
        EinvoicePdf_TB.Text = Reply_Value(Reply, "EinvoicePdf") : alert_TB.Text = Reply_Value(Reply, "alert") : requestId_TB.Text = Reply_Value(Reply, "requestId")
        Error_Text_RT.Text = Reply_Value(Reply, "errorMessage")
        If Len(Irn_RT.Text) <= 5 Then
            If Len(Error_Text_RT.Text) = 0 Then Error_Text_RT.Text = Reply_Text
            Return 0
        End If
        Using Cn As MySqlConnection = Doc_Connection()
            Dim Cmd As New MySqlCommand("INSERT INTO gst_e_invewb (UniqueKey, TUniqueKey, ClientID, GSP, SandBox_Or_Production, supply_type, document_type, GSTNo, InvNo, AckNo, AckD, Irn, SignedInvoice, SignedQRCode, status, requestId, EwbNo, EwbDt, EwbValidTill, QRCodeUrl, EinvoicePdf, Json_File, Error_Text, Way_Program) " &
                "VALUES (@Key, @TKey, @Client, 'MastersIndia', @Mode, @Supply, @DocType, @Gstin, @InvNo, @AckNo, @AckDt, @Irn, @SignedInvoice, @SignedQRCode, @Status, @RequestId, @EwbNo, @EwbDt, @EwbValid, @QrUrl, @Pdf, @Json, @Error, 'E-Invoice') " &
                "ON DUPLICATE KEY UPDATE AckNo=@AckNo, AckD=@AckDt, Irn=@Irn, SignedInvoice=@SignedInvoice, SignedQRCode=@SignedQRCode, status=@Status, requestId=@RequestId, EwbNo=@EwbNo, EwbDt=@EwbDt, EwbValidTill=@EwbValid, QRCodeUrl=@QrUrl, EinvoicePdf=@Pdf, Json_File=@Json, Error_Text=@Error", Cn)
            With Cmd.Parameters
                .AddWithValue("@Key", TransactionUnique) : .AddWithValue("@TKey", Arg_Fields(11)) : .AddWithValue("@Client", Val(Arg_Fields(9)))
                .AddWithValue("@Mode", Arg_Fields(1)) : .AddWithValue("@Supply", Td_supply_type) : .AddWithValue("@DocType", Td_document_type)
                .AddWithValue("@Gstin", Convert.ToString(Main_DG.Rows(0).Cells("buy_gstin").Value)) : .AddWithValue("@InvNo", Convert.ToString(Main_DG.Rows(0).Cells("document_document_number").Value))
                .AddWithValue("@AckNo", AckNo_TB.Text) : .AddWithValue("@AckDt", AckDt_TB.Text) : .AddWithValue("@Irn", Irn_RT.Text)
                .AddWithValue("@SignedInvoice", SignedInvoice_RT.Text) : .AddWithValue("@SignedQRCode", SignedQRCode_RT.Text) : .AddWithValue("@Status", Status_TB.Text)
                .AddWithValue("@RequestId", requestId_TB.Text) : .AddWithValue("@EwbNo", EwbNo_TB.Text) : .AddWithValue("@EwbDt", EwbDt_TB.Text)
                .AddWithValue("@EwbValid", EwbValidTill_TB.Text) : .AddWithValue("@QrUrl", QRCodeUrl_TB.Text) : .AddWithValue("@Pdf", EinvoicePdf_TB.Text)
                .AddWithValue("@Json", INV_Json.Text) : .AddWithValue("@Error", Error_Text_RT.Text)
            End With
            Cmd.ExecuteNonQuery()
        End Using
        Directory.CreateDirectory(My.Computer.FileSystem.CurrentDirectory & "\QRCode_File")
        GenerateCode(SignedQRCode_RT.Text)
        Pic.ImageLocation = My.Computer.FileSystem.CurrentDirectory & "\QRCode_File\QRImage.jpg"
        Return 1
    End Function

End Class
