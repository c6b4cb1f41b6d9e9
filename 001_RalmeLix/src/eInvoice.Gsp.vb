Imports EwayBill
Imports Newtonsoft.Json.Linq
Imports QRCoder

' The e-invoice / e-way bill provider (GSP) members eInvoice calls: access token, the
' delivery-challan e-way bill, cancel IRN, the stored e-way bill, the download links and the
' provider buttons. The provider's address is the setting GSP_PROVIDER_URL (see Gsp_Url).
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The provider URLs are written for the real host. When the setting GSP_PROVIDER_URL (an
    ''' environment variable, e.g. http://127.0.0.1:8765) is set, the scheme and host of Url are
    ''' swapped for it, so every call goes to that machine; unset, Url is returned unchanged.
    ''' </summary>
    Public Shared Function Gsp_Url(ByVal Url As String) As String
        Dim Base As String = Trim(Environment.GetEnvironmentVariable("GSP_PROVIDER_URL") & "")
        If Len(Base) = 0 Then Return Url
        Return Base.TrimEnd("/"c) & Url.Substring(Url.IndexOf("/", 8))
    End Function

    ''' <summary>
    ''' The host the internet check pings: the configured provider host, else DefaultHost.
    ''' </summary>
    Public Shared Function Gsp_Host(ByVal DefaultHost As String) As String
        Dim Base As String = Trim(Environment.GetEnvironmentVariable("GSP_PROVIDER_URL") & "")
        If Len(Base) = 0 Then Return DefaultHost
        Return New Uri(Base).Host
    End Function

    ''' <summary>
    ''' First value of Key anywhere in a provider reply (JSON), or "" when the reply is not JSON
    ''' (Post_request hands back an exception message) or lacks the key.
    ''' </summary>
    Private Shared Function Gsp_Reply_Value(ByVal Reply As String, ByVal Key As String) As String
        Try
            For Each Tk As JToken In JToken.Parse(Reply).SelectTokens("$.." & Key)
                Return Tk.ToString()
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Keeps the token of this session when one is held, else asks the provider for a new one.
    ''' </summary>
    Private Sub GET_AccessCode()
        If Len(Trim(Access_Token_Module)) > 10 Then
            EW_access_token.Text = Access_Token_Module
            AT_EwayIrn_LB.Text = Access_Token_Module
        Else
            GET_AccessCode_New()
        End If
    End Sub

    ''' <summary>
    ''' Posts the saved credentials (ALLView's Sandbox or Production box, loaded from
    ''' Master_*_Credentials.txt) to the provider's token URL; the token goes into
    ''' Access_Token_Module, EW_access_token and AT_EwayIrn_LB, its expiry and type into their labels.
    ''' </summary>
    Private Sub GET_AccessCode_New()
        Load_GSP_Master_Credential(2, 2)
        Dim Credentials As String = ALLView.SANDBOX_API_RT.Text
        Dim Auth_Url As String = "https://clientbasic.mastersindia.co/oauth/access_token"
        If GSP_Production_Enable_Cbx.Checked Then
            Credentials = ALLView.Production_API_RT.Text
            Auth_Url = "https://pro.mastersindia.co/oauth/access_token"
        End If
        If Len(Trim(Credentials)) = 0 Then
            MsgBox("GSP credentials are not set (Master_Sandbox_Credentials / Master_Production_Credentials)")
            Exit Sub
        End If
        Dim Token_Arr As Object
        Try
            Token_Arr = EwayBillModule.GSP_Authentication_Request_EwayBill_Master_India(Credentials, Gsp_Url(Auth_Url))
        Catch ex As Exception
            MsgBox("Access token not received: " & ex.Message)
            Exit Sub
        End Try
        If Len(Trim(Token_Arr(0))) > 10 Then
            Access_Token_Module = Trim(Token_Arr(0))
            EW_access_token.Text = Access_Token_Module
            AT_EwayIrn_LB.Text = Access_Token_Module
            ExpireEW_LB.Text = Token_Arr(1)
            TokenType_EW_LB.Text = Token_Arr(2)
        Else
            MsgBox("Access token not received")
        End If
    End Sub

    Private Sub Get_AccessToken_btn_Click(sender As Object, e As EventArgs) Handles Get_AccessToken_btn.Click
        GET_AccessCode()
    End Sub

    Private Sub Get_AccessNewToken_btn_Click(sender As Object, e As EventArgs) Handles Get_AccessNewToken_btn.Click
        GET_AccessCode_New()
    End Sub

    ''' <summary>
    ''' Opens a provider link (PDF, QR code, e-way bill) in the browser of the setting Browser.
    ''' </summary>
    Private Sub OpenWithStartInfo(ByVal URL As String)
        If Len(Trim(URL)) = 0 Then
            MsgBox("Link Not Available")
            Exit Sub
        End If
        Try
            NavigateWebURL(Trim(URL), System.Configuration.ConfigurationManager.AppSettings("Browser") & "")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & URL)
        End Try
    End Sub

    Private Sub Download_E_Invoice_Btn_Click(sender As Object, e As EventArgs) Handles Download_E_Invoice_Btn.Click
        OpenWithStartInfo(EINV_EinvoicePdf.Text)
    End Sub

    Private Sub Download_QRCodeUrl_Btn_Click(sender As Object, e As EventArgs) Handles Download_QRCodeUrl_Btn.Click
        OpenWithStartInfo(EINV_QRCodeUrl.Text)
    End Sub

    Private Sub Download_E_WayBill_Btn_Click(sender As Object, e As EventArgs) Handles Download_E_WayBill_Btn.Click
        OpenWithStartInfo(Ew_EWay_RT.Text)
    End Sub

    Private Sub Download_E_Inv_Eway_Btn_Click(sender As Object, e As EventArgs) Handles Download_E_Inv_Eway_Btn.Click
        OpenWithStartInfo(Ew_Inv_Way_RT.Text)
    End Sub

    Private Sub Check_btn_Click(sender As Object, e As EventArgs) Handles Check_btn.Click
        Dim EwaynoUrl As String = EsayBill_URL_RT.Text
        If EW_SinglePagePrint_CB.Checked Then EwaynoUrl = EwaynoUrl.Replace("detail", "compact")
        OpenWithStartInfo(EwaynoUrl)
    End Sub

    Private Sub EwayforIrn_Load_Btn_Click(sender As Object, e As EventArgs) Handles EwayforIrn_Load_Btn.Click
        Load_Eway_Bill_Data()
    End Sub

    ''' <summary>
    ''' The provider takes the mode as 1 Road, 2 Rail, 3 Air, 4 Ship: the list's order.
    ''' </summary>
    Private Sub EwInv_transportation_mode_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EwInv_transportation_mode_CB.SelectedIndexChanged, EwInv_transportation_mode_CB.Leave
        Dim Idx As Integer = EwInv_transportation_mode_CB.FindStringExact(Trim(EwInv_transportation_mode_CB.Text))
        If Idx >= 0 Then EwInv_transportation_mode.Text = Idx + 1
    End Sub

    ''' <summary>
    ''' The provider takes a vehicle number in capitals without spaces or dashes (e.g. TN09CD4321).
    ''' </summary>
    Private Sub Vehicle_Number_TextChanged(sender As Object, e As EventArgs) Handles EW_vehicle_number.TextChanged, EwInv_vehicle_number.TextChanged
        Dim Box As TextBox = CType(sender, TextBox)
        Dim Plain As String = UCase(Box.Text).Replace(" ", "").Replace("-", "")
        If Plain <> Box.Text Then Box.Text = Plain : Box.SelectionStart = Len(Plain)
    End Sub

    ''' <summary>A vehicle can be changed only on an e-way bill that exists.</summary>
    Private Sub EsayBillNo_LB_TextChanged(sender As Object, e As EventArgs) Handles EsayBillNo_LB.TextChanged
        ChangeVeh_Btn.Enabled = Len(Trim(EsayBillNo_LB.Text)) > 0
    End Sub

    Private Sub Close_DigSig_Btn_Click(sender As Object, e As EventArgs) Handles Close_DigSig_Btn.Click
        Setting_TabControl.Visible = False
    End Sub

    ''' <summary>
    ''' Buyer_GST_No, the read-only buyer GSTIN on the GSP panel that GST_Invoice_Generate checks,
    ''' follows the document's GST No.
    ''' </summary>
    Private Sub J_GSTNo_TextChanged(sender As Object, e As EventArgs) Handles J_GSTNo.TextChanged
        Buyer_GST_No.Text = Trim(J_GSTNo.Text)
    End Sub

    Private Sub Cancel_IRN_Click(sender As Object, e As EventArgs) Handles Cancel_IRN.Click
        Execute_Cancel_Einvoice_IRN(1)
    End Sub

    ''' <summary>
    ''' Polls gst_e_invewb, where the helper program writes the IRN, until it is there; then draws
    ''' the signed QR code and stops. It gives up after 60 ticks.
    ''' </summary>
    Private Sub GST_Irn_Timer_Tick(sender As Object, e As EventArgs) Handles GST_Irn_Timer.Tick
        Dim Unikey As String = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        GST_Irn_Time_Counter += 1
        If Check_Irn_Available(Unikey) = 0 Then
            GST_Irn_Timer.Enabled = False
            GST_Irn_Time_Counter = 0
            If Len(Trim(EINV_SignedQrcode_RT.Text)) > 0 Then
                Dim QrData As QRCodeData = New QRCodeGenerator().CreateQrCode(EINV_SignedQrcode_RT.Text, QRCodeGenerator.ECCLevel.Q, False, False)
                GST_QrCode_Picture.Image = New QRCode(QrData).GetGraphic(6)
            End If
        ElseIf GST_Irn_Time_Counter > 60 Then
            GST_Irn_Timer.Enabled = False
            GST_Irn_Time_Counter = 0
        End If
    End Sub

    ''' <summary>
    ''' Way 1 (Cancel_IRN) cancels the IRN with the reason picked in CancelRemarks. Way 2
    ''' (CancelIRN_Btn) follows eway_cancel_No_CBx: 0 the IRN only, 1 the e-way bill only, 2 both.
    ''' The provider's reply is kept in Cancel_Irn_RT and its cancel date stored in gst_e_invewb.
    ''' </summary>
    Private Sub Execute_Cancel_Einvoice_IRN(ByVal Way As Integer)
        Dim Cancel_Mode As Integer = 0
        If Way = 2 Then Cancel_Mode = Val(eway_cancel_No_CBx.Text)
        If Way = 2 And Val(eway_cancel_No_CBx.Text) < 0 Then Exit Sub
        If Cancel_Mode = 1 Then
            If Len(Trim(EINV_EwbNo.Text)) > 5 Then EsayBillNo_LB.Text = Trim(EINV_EwbNo.Text)
            EsayBillCancelDt_LB.Text = ""
            Execute_Cancel_Eway_Bill()
            If Len(EsayBillCancelDt_LB.Text) > 5 Then
                IRN_Cancelled_DateTime_TB.Text = EsayBillCancelDt_LB.Text
                Update_Cancel_GST_Edge_Data(Way, "Cancel-E-WayBill")
                ' The IRN stays active: no CANCELLED stamp (that is a challan's e-way label); the
                ' IRN shows again with its e-way bill's cancel date.
                EsayBillCancelDt_LB.Text = ""
                Check_Irn_Available(CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text))
            End If
            Exit Sub
        End If
        If Len(Trim(EINV_IRN_RT.Text)) <= 10 Then
            MsgBox("Irn Not Available")
            Exit Sub
        End If
        If MsgBox("Want to Cancel IRN of " & PPTrn_TextBox.Text, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If Len(Trim(EW_access_token.Text)) <= 10 Then GET_AccessCode()

        Dim Reason As String = cancel_reason_No_TB.Text
        Dim Remarks As String = cancel_remarks_CBx.Text
        Cancel_EInv_RT.Text = Cancel_EInv_Original_RT.Text
        If Way = 1 Then
            Reason = CStr(Math.Max(CancelRemarks.SelectedIndex, 0) + 1)
            Remarks = CancelRemarks.Text
        ElseIf Cancel_Mode = 2 Then
            Cancel_EInv_RT.Text = Cancel_EInv_Eway_Original_RT.Text
        End If
        Cancel_EInv_RT.Text = Cancel_EInv_RT.Text.Replace("MM_Token", Trim(EW_access_token.Text)).Replace("MM_USER_GST_NO", Trim(CompanyAddressGSTNO_Module))
        Cancel_EInv_RT.Text = Cancel_EInv_RT.Text.Replace("MM_IRNField", Trim(EINV_IRN_RT.Text)).Replace("MM_REASON", Trim(Reason))
        Cancel_EInv_RT.Text = Cancel_EInv_RT.Text.Replace("MM_REMARKS", Trim(Remarks)).Replace("MM_EWAYBILL_CANCEL", "1")

        Dim Cancel_Url As String = "https://clientbasic.mastersindia.co/cancelEinvoice"
        If GSP_Production_Enable_Cbx.Checked Then Cancel_Url = "https://pro.mastersindia.co/cancelEinvoice"
        Dim Resp_string As String = EwayBillModule.Cancel_E_Invoice_Master_India(Cancel_EInv_RT.Text, Gsp_Url(Cancel_Url))
        Cancel_Irn_RT.Text = Resp_string

        Dim Cancel_Date As String = Gsp_Reply_Value(Resp_string, "CancelDate")
        If Len(Cancel_Date) > 5 Then
            IRN_Cancelled_DateTime_TB.Text = Cancel_Date
            If Cancel_Mode = 2 Then
                Update_Cancel_GST_Edge_Data(Way, "Cancel-E-Invoice_and_E-WayBill")
            Else
                Update_Cancel_GST_Edge_Data(Way, "Cancel-E-Invoice")
            End If
            Cancel_Panel.Visible = True
            MsgBox("IRN Cancelled " & Cancel_Date)
        Else
            MsgBox(Resp_string)
        End If
    End Sub

    ''' <summary>
    ''' Like Check_Irn_Available for a delivery challan's e-way bill: fills the e-way labels from
    ''' the gst_e_invewb row of UKey and returns 0, or clears them and returns 1 when none is stored.
    ''' </summary>
    Public Function Check_EwayBill_Available(ByVal UKey As String) As Integer
        EsayBillNo_LB.Text = "" : EsayBillDt_LB.Text = "" : EsayBillValidDt_LB.Text = ""
        EsayBillCancelDt_LB.Text = "" : EsayBill_URL_RT.Text = ""
        Dim Row_Table As DataTable = Param_Table("SELECT EwbNo, EwbDt, EwbValidTill, EWayPdf, CancelDate_Waybill FROM gst_e_invewb WHERE UniqueKey=@p0", UKey)
        If Row_Table.Rows.Count = 0 Then Return 1
        With Row_Table.Rows(0)
            If Len(Trim(Convert.ToString(.Item("EwbNo")))) <= 5 Then Return 1
            EsayBillNo_LB.Text = Trim(Convert.ToString(.Item("EwbNo")))
            EsayBillDt_LB.Text = Trim(Convert.ToString(.Item("EwbDt")))
            EsayBillValidDt_LB.Text = Trim(Convert.ToString(.Item("EwbValidTill")))
            EsayBill_URL_RT.Text = Trim(Convert.ToString(.Item("EWayPdf")))
            EsayBillCancelDt_LB.Text = Trim(Convert.ToString(.Item("CancelDate_Waybill")))
        End With
        Return 0
    End Function

    Private Function Gsp_Cell(ByVal Row As DataGridViewRow, ByVal ColumnName As String) As String
        If Row.DataGridView.Columns.Contains(ColumnName) Then Return Trim(Convert.ToString(Row.Cells(ColumnName).Value))
        Return ""
    End Function

    ''' <summary>
    ''' Fills the delivery-challan e-way bill screen from the document on the form: consignor
    ''' (company), consignee (customer, or the ship-to party), values and the item lines. Returns
    ''' 1 when the document can go as an e-way bill, else 0 with the reason shown.
    ''' </summary>
    Private Function GET_WayBillDATA() As Integer
        If Val(De_No.Text) <= 0 Or Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Gross_Total.Name).Value) <= 0 Then
            MsgBox("Load or Save the Document First")
            Return 0
        End If
        EW_userGstin.Text = Trim(CompanyAddressGSTNO_Module)
        EW_document_number.Text = Trim(PPTrn_TextBox.Text)
        EW_document_date.Value = De_Dated.Value
        EW_gstin_of_consignor.Text = Trim(CompanyAddressGSTNO_Module)
        EW_legal_name_of_consignor.Text = Trim(CompanyName_Module)
        EW_address1_of_consignor.Text = Mid(Trim(CompanyAddressLine1_Module).Replace(",", "").Replace("""", "").Replace(vbCrLf, ""), 1, 99)
        EW_place_of_consignor.Text = Trim(CompanyLocality_Module)
        EW_pincode_of_consignor.Text = Trim(CompanyPinCode_Module)
        EW_state_of_consignor.Text = Trim(CompanyStateTB_Module)
        EW_actual_from_state_name.Text = Trim(CompanyStateTB_Module)

        EW_gstin_of_consignee.Text = Trim(Buyer_GST_No.Text)
        If Len(EW_gstin_of_consignee.Text) <> 15 Then EW_gstin_of_consignee.Text = "URP"
        EW_legal_name_of_consignee.Text = Trim(De_Name_TB.Text)
        EW_address1_of_consignee.Text = Mid(J_Address.Text.Replace(",", "").Replace("""", "").Replace(vbCrLf, " "), 1, 99)
        EW_place_of_consignee.Text = Trim(CityTB.Text)
        EW_pincode_of_consignee.Text = Trim(ZipTB.Text)
        EW_state_of_supply.Text = Trim(StateTB.Text)
        EW_actual_to_state_name.Text = Trim(StateTB.Text)
        If Len(Trim(Ship_Cust_ID.Text)) > 0 And Len(Trim(De_Ship_Zip_TB.Text)) > 0 Then
            EW_address1_of_consignee.Text = Mid(De_Ship_Address.Text.Replace(",", "").Replace("""", "").Replace(vbCrLf, " "), 1, 99)
            EW_place_of_consignee.Text = Trim(De_Ship_City_Cbx.Text)
            EW_pincode_of_consignee.Text = Trim(De_Ship_Zip_TB.Text)
            EW_actual_to_state_name.Text = Trim(De_Ship_State_CBx.Text)
        End If

        With De_Total_DataGridView4.Rows(0)
            EW_taxable_amount.Text = Val(.Cells(De_Tot_Total_Amount.Name).Value)
            EW_cgst_amount.Text = Val(.Cells(De_Tot_Cgst.Name).Value)
            EW_sgst_amount.Text = Val(.Cells(De_Tot_Sgst.Name).Value)
            EW_igst_amount.Text = Val(.Cells(De_Tot_Igst.Name).Value)
            EW_Cess_amount.Text = Val(.Cells(De_Tot_Cess.Name).Value)
            EW_Cess_nonadvol_value.Text = 0
            EW_total_invoice_value.Text = Val(.Cells(De_Tot_Gross_Total.Name).Value)
            EW_other_value.Text = Math.Round(Val(EW_total_invoice_value.Text) - Val(EW_taxable_amount.Text) - Val(EW_cgst_amount.Text) - Val(EW_sgst_amount.Text) - Val(EW_igst_amount.Text) - Val(EW_Cess_amount.Text), 2)
        End With

        EwayBill_Main_DG.Rows.Clear()
        For Each Row As DataGridViewRow In De_Item_Main_Generator_DG.Rows
            If Row.IsNewRow Then Continue For
            If Len(Gsp_Cell(Row, "ItemName")) = 0 And Len(Gsp_Cell(Row, "ItemCode")) = 0 Then Continue For
            Dim Taxable As Double = Val(Gsp_Cell(Row, "Total_Amount"))
            If Taxable = 0 Then Taxable = Val(Gsp_Cell(Row, "Amount"))
            EwayBill_Main_DG.Rows.Add(Gsp_Cell(Row, "ItemName"), Gsp_Cell(Row, "ItemName"), Gsp_Cell(Row, "HSN"), Val(Gsp_Cell(Row, "Quantity")), Gsp_Cell(Row, "Unit"),
                                      Val(Gsp_Cell(Row, "Cgst_Rate")), Val(Gsp_Cell(Row, "Sgst_Rate")), Val(Gsp_Cell(Row, "Igst_Rate")), Val(Gsp_Cell(Row, "Cesrt")), 0, Taxable)
        Next

        Dim Missing As String = ""
        If Len(EW_gstin_of_consignor.Text) <> 15 Then Missing = Missing & " / Company GSTIN"
        If Len(EW_pincode_of_consignee.Text) <> 6 Then Missing = Missing & " / Consignee Pincode"
        If Val(EW_transportation_distance.Text) <= 0 Then Missing = Missing & " / Distance"
        If Len(Trim(EW_vehicle_number.Text)) < 5 And Len(Trim(EW_Transporter_id.Text)) < 15 Then Missing = Missing & " / Vehicle No or Transporter ID"
        If EwayBill_Main_DG.Rows.Count = 0 Then Missing = Missing & " / Items"
        If Len(Missing) > 0 Then
            MsgBox("Eway Bill Data Missing " & Missing)
            Return 0
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Builds the provider's e-way bill request (keys named as the EW_ fields and the EWD_ item
    ''' columns) in EwayGet_Main_Items_RT, ready for GenerateEwayBill_Test_Btn.
    ''' </summary>
    Private Sub MakeReadyEwayBIll()
        If Len(Trim(EW_access_token.Text)) <= 10 Then GET_AccessCode()
        Dim Req As New JObject
        Req("access_token") = Trim(EW_access_token.Text)
        Req("userGstin") = Trim(EW_userGstin.Text)
        For Each Fld As Control In New Control() {EW_supply_type, EW_sub_supply_type, EW_sub_supply_description, EW_document_type, EW_document_number,
                EW_gstin_of_consignor, EW_legal_name_of_consignor, EW_address1_of_consignor, EW_address2_of_consignor, EW_place_of_consignor, EW_pincode_of_consignor, EW_state_of_consignor, EW_actual_from_state_name,
                EW_gstin_of_consignee, EW_legal_name_of_consignee, EW_address1_of_consignee, EW_address2_of_consignee, EW_place_of_consignee, EW_pincode_of_consignee, EW_state_of_supply, EW_actual_to_state_name,
                EW_transaction_type, EW_other_value, EW_total_invoice_value, EW_taxable_amount, EW_cgst_amount, EW_sgst_amount, EW_igst_amount, EW_Cess_amount, EW_Cess_nonadvol_value,
                EW_Transporter_id, EW_Transporter_name, EW_Transporter_document_number, EW_transportation_distance, EW_vehicle_number, EW_vehicle_type,
                EW_generate_status, EW_data_source, EW_user_ref, EW_location_code, EW_eway_bill_status, EW_auto_print, EW_email}
            Req(LCase(Fld.Name.Substring(3))) = Trim(Fld.Text)
        Next
        Req("document_date") = EW_document_date.Value.ToString("dd#MM#yyyy").Replace("#", "/")
        Req("transporter_document_date") = EW_Transporter_document_date.Value.ToString("dd#MM#yyyy").Replace("#", "/")
        Dim Mode_No As Integer = EW_transportation_mode.FindStringExact(Trim(EW_transportation_mode.Text)) + 1
        Req("transportation_mode") = If(Mode_No > 0, CStr(Mode_No), Trim(EW_transportation_mode.Text))
        Dim Items As New JArray
        For Each Row As DataGridViewRow In EwayBill_Main_DG.Rows
            If Row.IsNewRow Then Continue For
            Dim Item As New JObject
            For Each Col As DataGridViewColumn In EwayBill_Main_DG.Columns
                Item(Col.Name.Replace("EWD_", "")) = Trim(Convert.ToString(Row.Cells(Col.Index).Value))
            Next
            Items.Add(Item)
        Next
        Req("itemList") = Items
        EwayGet_Main_Items_RT.Text = Req.ToString()
    End Sub

    ''' <summary>
    ''' Sends the request MakeReadyEwayBIll built; the number, dates and link of the new e-way bill
    ''' go into the e-way labels and the document's gst_e_invewb row.
    ''' </summary>
    Private Sub GenerateEwayBill_Test_Btn_Click(sender As Object, e As EventArgs) Handles GenerateEwayBill_Test_Btn.Click
        If GET_WayBillDATA() <> 1 Then Exit Sub
        MakeReadyEwayBIll()
        If MsgBox("Generate E-Way Bill for " & EW_document_number.Text, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim Eway_Url As String = "https://clientbasic.mastersindia.co/ewayBillsGenerate"
        If GSP_Production_Enable_Cbx.Checked Then Eway_Url = "https://pro.mastersindia.co/ewayBillsGenerate"
        Dim Resp_string As String = EwayBillModule.Generate_EWay_Bills_Master_India(EwayGet_Main_Items_RT.Text, Gsp_Url(Eway_Url))
        Get_Eway_Bill_Details_RT.Text = Resp_string
        Dim Ewb_No As String = Gsp_Reply_Value(Resp_string, "ewayBillNo")
        If Len(Ewb_No) <= 5 Then
            MsgBox(Resp_string)
            Exit Sub
        End If
        EsayBillNo_LB.Text = Ewb_No
        EsayBillDt_LB.Text = Gsp_Reply_Value(Resp_string, "ewayBillDate")
        EsayBillValidDt_LB.Text = Gsp_Reply_Value(Resp_string, "validUpto")
        EsayBill_URL_RT.Text = Gsp_Reply_Value(Resp_string, "url")
        Dim UKey As String = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        Param_Execute("INSERT INTO gst_e_invewb (UniqueKey, ClientID, GSP, SandBox_Or_Production, document_type, InvNo, GSTNo, EwbNo, EwbDt, EwbValidTill, EWayPdf, Json_DC_EwayBill_File, Ewb_Vehicle_Number, Ewb_Distance, Way_Program) " &
            "VALUES (@p0, @p1, 'MastersIndia', @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, 'DC-E-WayBill') " &
            "ON DUPLICATE KEY UPDATE EwbNo=@p6, EwbDt=@p7, EwbValidTill=@p8, EWayPdf=@p9, Json_DC_EwayBill_File=@p10, Ewb_Vehicle_Number=@p11, Ewb_Distance=@p12, CancelDate_Waybill=NULL",
            UKey, Val(ClientID_Module), If(GSP_Production_Enable_Cbx.Checked, "Production", "Sandbox"), EW_document_type.Text, EW_document_number.Text, EW_gstin_of_consignee.Text,
            EsayBillNo_LB.Text, EsayBillDt_LB.Text, EsayBillValidDt_LB.Text, EsayBill_URL_RT.Text, Resp_string, EW_vehicle_number.Text, EW_transportation_distance.Text)
        MsgBox("E-Way Bill No: " & EsayBillNo_LB.Text)
    End Sub

    ''' <summary>
    ''' Asks the provider for the road distance between the consignor's and consignee's pincodes.
    ''' </summary>
    Private Sub Get_Distance_Btn_Click(sender As Object, e As EventArgs) Handles Get_Distance_Btn.Click
        If Len(Trim(EW_access_token.Text)) <= 10 Then GET_AccessCode()
        Dim Url As String = "https://clientbasic.mastersindia.co/distance"
        If GSP_Production_Enable_Cbx.Checked Then Url = "https://pro.mastersindia.co/distance"
        Url = Gsp_Url(Url) & "?access_token=" & Trim(EW_access_token.Text) & "&fromPincode=" & Trim(EW_pincode_of_consignor.Text) & "&toPincode=" & Trim(EW_pincode_of_consignee.Text)
        Dim Resp_string As String = EwayBillModule.Generate_Any_Json_Master_India_GET("", Url)
        Dim Distance As String = Gsp_Reply_Value(Resp_string, "distance")
        If Val(Distance) > 0 Then
            EW_transportation_distance.Text = Distance
        Else
            MsgBox(Resp_string)
        End If
    End Sub

    ''' <summary>
    ''' Asks the provider for the rupee value of one unit of the export currency.
    ''' </summary>
    Private Sub Get_Exchange_Value_Click(sender As Object, e As EventArgs) Handles Get_Exchange_Value.Click
        If Len(Trim(ED_foreign_currency.Text)) = 0 Then
            MsgBox("Select Foreign Currency")
            Exit Sub
        End If
        If Len(Trim(EW_access_token.Text)) <= 10 Then GET_AccessCode()
        Dim Url As String = "https://clientbasic.mastersindia.co/exchangeRate"
        If GSP_Production_Enable_Cbx.Checked Then Url = "https://pro.mastersindia.co/exchangeRate"
        Url = Gsp_Url(Url) & "?access_token=" & Trim(EW_access_token.Text) & "&from=" & Trim(ED_foreign_currency.Text) & "&to=INR"
        Dim Resp_string As String = EwayBillModule.Generate_Any_Json_Master_India_GET("", Url)
        Dim Rate As String = Gsp_Reply_Value(Resp_string, "rate")
        If Val(Rate) > 0 Then
            ExchangeValue_TB.Text = Rate
        Else
            MsgBox(Resp_string)
        End If
    End Sub

    ''' <summary>
    ''' The "M" button beside the transporter: lists the vehicles and transporters of this client's
    ''' earlier e-way bills (gst_e_invewb) in Eway_VehicleNo_DG to pick from.
    ''' </summary>
    Private Sub Get_DG_EINV_TransporterName_Btn_Click(sender As Object, e As EventArgs) Handles Get_DG_EINV_TransporterName_Btn.Click
        Dim Used As DataTable = Param_Table("SELECT DISTINCT Ewb_Vehicle_Number, Ewb_Transporter_id, Ewb_Transporter_name FROM gst_e_invewb WHERE ClientID=@p0 AND (LENGTH(Ewb_Vehicle_Number) > 0 OR LENGTH(Ewb_Transporter_id) > 0)", Val(ClientID_Module))
        If Used.Rows.Count = 0 Then
            MsgBox("No earlier vehicle or transporter")
            Exit Sub
        End If
        Eway_VehicleNo_DG.DataSource = Used
        Eway_VehicleNo_DG.Size = New Size(Eway_VehicleNo_DG.Width, Math.Min(Used.Rows.Count + 1, 10) * Eway_VehicleNo_DG.RowTemplate.Height)
        Eway_VehicleNo_DG.Visible = True
        Eway_VehicleNo_DG.BringToFront()
    End Sub

    ''' <summary>
    ''' A picked row of Eway_VehicleNo_DG fills the vehicle number and, where stored, the transporter.
    ''' </summary>
    Private Sub Eway_VehicleNo_DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Eway_VehicleNo_DG.CellContentClick, Eway_VehicleNo_DG.CellDoubleClick
        If e.RowIndex < 0 Or e.RowIndex >= Eway_VehicleNo_DG.Rows.Count Then Exit Sub
        Dim Row As DataGridViewRow = Eway_VehicleNo_DG.Rows(e.RowIndex)
        If Len(Gsp_Cell(Row, "Ewb_Vehicle_Number")) > 0 Then EwInv_vehicle_number.Text = Gsp_Cell(Row, "Ewb_Vehicle_Number")
        If Len(Gsp_Cell(Row, "Ewb_Transporter_id")) > 0 Then
            EwInv_transporter_id.Text = Gsp_Cell(Row, "Ewb_Transporter_id")
            EwInv_transporter_name.Text = Gsp_Cell(Row, "Ewb_Transporter_name")
        End If
        Eway_VehicleNo_DG.Visible = False
    End Sub

End Class
