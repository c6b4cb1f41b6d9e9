' Builds an e-way-bill request from an existing IRN, sends it to the GSP service, reads the reply
' and records the result in the gst_e_invewb MySQL table and the main grid.
' Generate_EwayBill_IRN_Btn_Click drives the flow. It calls Load_Eway_Bill_Data to fill a template
' held in EwayBill_Agt_IRN_RT, then GenerateEwayBillagtIRN to validate and post it, which leaves
' the reply in EwayBill_Agt_IRN_Change_RT. Exe_Updatefor_EInv_Eway then pulls the bill fields out
' of that reply, and Update_GST_Edge_Data writes them out. Cancellation writes to the same row
' through Update_Cancel_GST_Edge_Data, and a GET lookup fills transporter names. All state passes
' through form controls and module-level company values, so each step depends on the previous one
' having filled its boxes.
Imports MySql.Data.MySqlClient
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Math
Imports innercode

Imports System.Web
Imports QRCoder
Imports System.Net.Mail
Imports iTextSharp.text.pdf.PdfDocument
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Reflection.Emit
Imports iTextSharp.tool.xml
Imports System.Text.Json
Imports System.Drawing.Drawing2D

Imports SautinSoft
Imports System.Net.Mime.MediaTypeNames
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.Xml
Imports System.Drawing.Design

Imports System.Security.Cryptography

Imports System.Text.Json.Serialization
Imports EwayBill.Model
Imports EwayBill
Imports Xceed.Pdf
Imports iTextSharp.text
Imports iTextSharp.text.xml
Imports Google.Protobuf.WellKnownTypes

Imports System.Reflection.Metadata

Imports System.Windows
Imports System.IO.Compression
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Tokens
Imports Microsoft.Ajax.Utilities

Imports System.Security.Permissions
Imports System.Collections.Concurrent

Imports System.Data.SQLite


Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the e-way-bill template by plain text substitution: each Replace swaps a placeholder
    ''' token for a control's value, and any token not present is left alone. The template is copied
    ''' again from one of the two originals on every call, so calling this again starts from a clean
    ''' template instead of one already filled.
    ''' </summary>
    Private Sub Load_Eway_Bill_Data()

        ' The mode number follows the mode the box shows (a new document clears only the number).
        EwInv_transportation_mode_CB_SelectedIndexChanged(EwInv_transportation_mode_CB, EventArgs.Empty)
        ' The consignee code takes the ship-to customer when one is set and falls back to the
        ' bill-to customer otherwise.
        Ship_VC_Code.Text = ""

        If Len(Ship_Cust_ID.Text) > 0 Then

            Ship_VC_Code.Text = Ship_Cust_ID.Text
        Else
            Ship_VC_Code.Text = Cust_ID.Text

        End If

        ' A token longer than 10 characters counts as present; anything shorter triggers a new
        ' fetch before the template is built.
        If Len(Trim(EW_access_token.Text)) > 10 Then

        Else
            GET_AccessCode()

        End If

        ' Picks the transporter-only template when there is no vehicle number or transporter
        ' document number and the transporter ID has at least 15 characters.
        ' Validate_EInv_EwayBILL tests the same condition, so the template and the validation
        ' rules stay matched.
        If Len(Trim(EwInv_vehicle_number.Text)) = 0 And Len(EwInv_transporter_id.Text) >= 15 And Len(Trim(EwInv_transporter_document_number.Text)) = 0 Then
            EwayBill_Agt_IRN_RT.Text = Ew_Inv_Ori_Transport_RT.Text

        Else
            EwayBill_Agt_IRN_RT.Text = Ew_Inv_Ori_RT.Text

        End If

        ' ShippingLevel becomes 1 only when a ship-to customer is set and the supply is an export
        ' (EXPWP or EXPWOP) or the ship-to differs from the bill-to. For example, Cust_ID "C01"
        ' with Ship_Cust_ID "C02" gives 1, while both set to "C01" on a domestic supply gives 0.
        Dim ShippingLevel As Integer = 0

        If Len(Trim(Ship_Cust_ID.Text)) > 0 Then
            If StrComp(Trn_SupplyType_Cbx.Text, "EXPWP") = 0 Or StrComp(Trn_SupplyType_Cbx.Text, "EXPWOP") = 0 Then
                ShippingLevel = 1
            Else

                If StrComp(Cust_ID.Text, Ship_Cust_ID.Text) = 0 Then
                Else
                    ShippingLevel = 1
                End If
            End If
        End If


        If ShippingLevel = 1 Then
            ' The ShippingDetails token is replaced with a whole text block, and that happens
            ' before the ship-to placeholders are filled further down, so any of those tokens
            ' brought in by the block also get values.
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ShippingDetails", Shipping_RTB.Text)
        Else
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ShippingDetails", ShippingNull_RTB.Text)
        End If

        ' The token inserted here comes from AT_EwayIrn_LB, not from EW_access_token, which is the
        ' box the checks above test.
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_access_token", Trim(AT_EwayIrn_LB.Text))
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_user_gstin", Trim(CompanyAddressGSTNO_Module))
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_irn", Trim(EINV_IRN_RT.Text))

        ' With no transporter ID, all four transporter tokens are blanked so no placeholder text
        ' reaches the request.
        If Len(Trim(EwInv_transporter_id.Text)) = 0 Then

            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_id", "")
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_name", "")
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_number", "")
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_date", "")
        Else

            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_id", EwInv_transporter_id.Text)

            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_name", EwInv_transporter_name.Text)

            If Len(Trim(EwInv_transporter_document_number.Text)) > 0 Then
                EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_number", EwInv_transporter_document_number.Text)

                ' '#' is not a date format specifier and is copied literally, whereas '/' would
                ' become the culture's date separator. Formatting with '#' and then swapping in
                ' '/' gives dd/MM/yyyy in every culture; the fifth of March becomes 05/03 followed
                ' by the four-digit year.
                Dim Eway_Inv_transporter_document_date As String = EwInv_transporter_document_date_DTP.Value.ToString("dd#MM#yyyy")

                Eway_Inv_transporter_document_date = Eway_Inv_transporter_document_date.Replace("#", "/")
                EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_date", Eway_Inv_transporter_document_date)
            End If

            ' Clears the document tokens when no document number was entered; after a successful
            ' fill above these find nothing to replace.
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_number", "")   'No Need
            EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transporter_document_date", "")    'No Need

        End If

        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transportation_mode", Trim(EwInv_transportation_mode.Text))
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_transportation_distance", EwInv_transportation_distance.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_vehicle_number", EwInv_vehicle_number.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_vehicle_type", EwInv_vehicle_type.Text)

        ' Values are inserted raw with no escaping, so commas, double quotes, line breaks, colons
        ' and hyphens are removed from the ship-to address first.
        ship_address1.Text = De_Ship_Address.Text.Replace(",", "").Replace("""", "").Replace(vbCrLf, "")
        ship_address1.Text = ship_address1.Text.Replace(",", "").Replace(":", "").Replace("-", "")
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_Ship_address1", Trim(ship_address1.Text))
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_Ship_address2", "")
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_Ship_location", De_Ship_City_Cbx.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_Ship_pincode", De_Ship_Zip_TB.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_Ship_state_code", Trim(De_Ship_State_CBx.Text))
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_company_name", Trim(CompanyName_Module))

        EW_address1_of_consignor.Text = Trim(CompanyAddressLine1_Module)
        EW_address1_of_consignor.Text = EW_address1_of_consignor.Text.Replace(",", "").Replace("""", "").Replace(vbCrLf, "")
        EW_address1_of_consignor.Text = EW_address1_of_consignor.Text.Replace(",", "").Replace(":", "").Replace("-", "")
        ' Mid keeps at most the first 99 characters of the cleaned consignor address; shorter text
        ' passes through unchanged.
        EW_address1_of_consignor.Text = Mid(EW_address1_of_consignor.Text, 1, 99)
        EW_place_of_consignor.Text = Trim(CompanyLocality_Module)
        EW_pincode_of_consignor.Text = Trim(CompanyPinCode_Module)

        EW_state_of_consignor.Text = Trim(CompanyStateTB_Module)
        EW_actual_from_state_name.Text = Trim(CompanyStateTB_Module)

        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_address1", EW_address1_of_consignor.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_address2", "")
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_location", EW_place_of_consignor.Text)
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_pincode", EW_pincode_of_consignor.Text)
        ' The dispatch state token receives the company state text, the same value shown in both
        ' consignor state boxes.
        EwayBill_Agt_IRN_RT.Text = EwayBill_Agt_IRN_RT.Text.Replace("ewaybill_dispatch_state_code", EW_actual_from_state_name.Text)

    End Sub
    ''' <summary>
    ''' Reads the reply without a JSON parser. It deletes the words results and message and the ":{"
    ''' pairs, then every brace and double quote, and splits what is left on commas. Each piece then
    ''' looks like key:value. For each of six keys, the first piece containing that key supplies the
    ''' value and a flag stops later pieces from overwriting it. For example, the piece
    ''' EwbNo:123456789012 puts 123456789012 into EINV_EwbNo.
    ''' </summary>
    Private Sub Exe_Updatefor_EInv_Eway()
        Dim JSON_Data As String = EwayBill_Agt_IRN_Change_RT.Text

        Dim Value As String = ""
        Dim Find_Str As String = """:""https:"

        JSON_Data = JSON_Data.Replace("results", "").Replace(":{", "").Replace("message", "")
        MsgBox(JSON_Data)
        Dim NULL_Available As Boolean = True
        ' Only on replies longer than 1000 characters, every `":"https:` sequence becomes
        ' ":TORNENO>>". A URL value then comes out as TORNENO>> followed by the rest of the link
        ' once its key prefix is removed.
        If Len(Trim(JSON_Data)) > 1000 Then
            JSON_Data = JSON_Data.Replace(Find_Str, ":TORNENO>>")
        End If

        Dim items As String() = JSON_Data.Replace("{", "").Replace("}", "").Replace("""", "").Split(","c)


        Dim dictionary As New Dictionary(Of String, String)()
        Dim Eway_Available As Integer = 0
        Dim EwbDt_Available As Integer = 0
        Dim EwbValidTill_Available As Integer = 0
        Dim QRCodeUrl_Available As Integer = 0
        Dim EinvoicePdf_Available As Integer = 0
        Dim EwaybillPdf_Available As Integer = 0
        Dim item__ As String = "ABCDEFGHIJKLMNOP"
        Dim Find_ As String = "DEF"

        Dim index17 As Integer = item__.IndexOf(Find_)
        For Each item As String In items
            item__ = item
            If Eway_Available = 0 Then
                Find_ = "EwbNo"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    EINV_EwbNo.Text = item__.Replace(Find_ & ":", "")
                    Eway_Available = 1
                End If
            End If

            If EwbDt_Available = 0 Then
                Find_ = "EwbDt"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    ' JSON escapes '/' as '\/', so removing every backslash turns an escaped date
                    ' such as 05\/03 back into 05/03.
                    EINV_EwbDt.Text = item__.Replace(Find_ & ":", "").Replace("\", "")
                    EwbDt_Available = 1
                End If
            End If

            If EwbValidTill_Available = 0 Then
                Find_ = "EwbValidTill"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    EINV_EwbValidTill.Text = item__.Replace(Find_ & ":", "").Replace("\", "")
                    EwbValidTill_Available = 1
                End If
            End If


            If QRCodeUrl_Available = 0 Then

                Find_ = "QRCodeUrl"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    ' Link values only need the '\/' pairs turned back into '/'; other backslashes
                    ' are kept.
                    EINV_QRCodeUrl.Text = item__.Replace(Find_ & ":", "").Replace("\/", "/")
                    QRCodeUrl_Available = 1
                End If
            End If


            If EinvoicePdf_Available = 0 Then

                Find_ = "EinvoicePdf"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    Ew_Inv_Way_RT.Text = item__.Replace(Find_ & ":", "").Replace("\/", "/")
                    EinvoicePdf_Available = 1
                End If
            End If

            If EwaybillPdf_Available = 0 Then

                Find_ = "EwaybillPdf"
                index17 = item__.IndexOf(Find_)
                If index17 <> -1 Then
                    Ew_EWay_RT.Text = item__.Replace(Find_ & ":", "").Replace("\/", "/")
                    EwaybillPdf_Available = 1
                End If

            End If


        Next

        ' The database row is updated only when an EwbNo piece was found. An error reply, or a
        ' validation message copied into the reply box, leaves the table untouched.
        If Eway_Available = 0 Then

        Else
            Update_GST_Edge_Data()
        End If
    End Sub
    ''' <summary>
    ''' Writes the parsed bill number, date, validity, vehicle number and both PDF links into the
    ''' gst_e_invewb row whose UniqueKey is GSTIN|-|year|-|client|-|company|-|master|-|document
    ''' number. The document number goes through Val, so "0045" is stored as 45.
    ''' </summary>
    Private Sub Update_GST_Edge_Data()

        Dim UniqueKey_VendorData As String = ""
        UniqueKey_VendorData = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        Dim Company_GST_No As String = Trim(CompanyAddressGSTNO_Module)

        Dim Irn_GST As String = ""

        Dim UniqueKey As String = Company_GST_No & "|-|" & UniqueKey_VendorData

        Dim IncrementNo As Integer

        IncrementNo = 1


        Dim Message2 As String = ""


        Dim PaymentMode_Direct As String = ""
        Dim PaymentMode_Non_Direct As String = ""
        Dim Action_Perform As String = ""

        ' Builds the SET list as name|=|'escaped value' pairs joined by |\n|, which is turned into
        ' name='value',name='value' below. Column EWayPdf receives the EwaybillPdf link and
        ' EWayBillPDF receives the EinvoicePdf link.
        Action_Perform = "EWayPdf" & "|=|" & "'" & MySqlHelper.EscapeString(Ew_EWay_RT.Text) & "'" + "|\n|" + "EWayBillPDF" & "|=|" & "'" & MySqlHelper.EscapeString(Ew_Inv_Way_RT.Text) & "'" + "|\n|" + "EwbNo" & "|=|" & "'" & MySqlHelper.EscapeString(EINV_EwbNo.Text) & "'" + "|\n|" + "EwbDt" & "|=|" & "'" & MySqlHelper.EscapeString(EINV_EwbDt.Text) & "'" + "|\n|" + "Ewb_Vehicle_Number" & "|=|" & "'" & MySqlHelper.EscapeString(EwInv_vehicle_number.Text) & "'" + "|\n|" + "EwbValidTill" & "|=|" & "'" & MySqlHelper.EscapeString(EINV_EwbValidTill.Text) & "'"

        Dim VariableName As String = GetVariableName(Action_Perform)
        ' Taking element 1 requires GetVariableName to return text containing at least one |\n|
        ' separator; otherwise the index throws before any update runs.
        Dim VariableNames As String() = VariableName.Split(New String() {"|\n|"}, StringSplitOptions.None)
        Dim VariableName_Set = VariableNames(0)
        Dim VariableName_Where = VariableNames(1)

        Dim DataBaseName As String = DataBaseName_Module

        Dim tableName As String = " gst_e_invewb "
        Dim IDs As Integer = 0

        ' For example, EwbNo|=|'123'|\n|EwbDt|=|'05/03' becomes EwbNo='123',EwbDt='05/03', which
        ' is ready to follow SET.
        Dim Set_Value As String = Action_Perform.Replace("|=|", "=")
        Set_Value = Set_Value.Replace("|\n|", ",")

        Dim Condition_Str = " Where UniqueKey=" & "'" & MySqlHelper.EscapeString(UniqueKey) & "'"

        Module1.UpdateDataMySqlNoPrompt(DataBaseName, tableName, Set_Value, Condition_Str)

    End Sub
    ''' <summary>
    ''' Records a cancellation on the same row as Update_GST_Edge_Data, because it builds the same
    ''' UniqueKey.
    ''' </summary>
    Private Sub Update_Cancel_GST_Edge_Data(ByVal Way As Integer, ByVal Way_Program As String)

        Dim UniqueKey_VendorData As String = ""
        UniqueKey_VendorData = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        Dim Company_GST_No As String = Trim(CompanyAddressGSTNO_Module)

        Dim Irn_GST As String = ""

        Dim UniqueKey As String = Company_GST_No & "|-|" & UniqueKey_VendorData

        Dim IncrementNo As Integer

        IncrementNo = 1


        Dim Message2 As String = ""


        Dim PaymentMode_Direct As String = ""
        Dim PaymentMode_Non_Direct As String = ""
        Dim Action_Perform As String = ""

        ' The default set stores the program name, the cancel JSON and CancelDate. Any Way_Program
        ' other than the two names tested below keeps this set.
        Action_Perform = "Way_Program" & "|=|" & "'" & MySqlHelper.EscapeString(Way_Program) & "'" + "|\n|" + "Json_CancelInvoiceIrn_File" & "|=|" & "'" & MySqlHelper.EscapeString(Cancel_Irn_RT.Text) & "'" + "|\n|" + "CancelDate" & "|=|" & "'" & MySqlHelper.EscapeString(IRN_Cancelled_DateTime_TB.Text) & "'"


        If StrComp(Way_Program, "Cancel-E-WayBill") = 0 Then
            ' A bill-only cancel replaces the whole set with just CancelDate_Waybill, so the
            ' invoice cancel fields keep their stored values.
            Action_Perform = "CancelDate_Waybill" & "|=|" & "'" & MySqlHelper.EscapeString(IRN_Cancelled_DateTime_TB.Text) & "'"
        ElseIf StrComp(Way_Program, "Cancel-E-Invoice_and_E-WayBill") = 0 Then
            ' A combined cancel writes all four fields, with the same timestamp going to both
            ' cancel-date columns.
            Action_Perform = "Way_Program" & "|=|" & "'" & MySqlHelper.EscapeString(Way_Program) & "'" + "|\n|" + "CancelDate_Waybill" & "|=|" & "'" & MySqlHelper.EscapeString(IRN_Cancelled_DateTime_TB.Text) & "'" + "|\n|" + "Json_CancelInvoiceIrn_File" & "|=|" & "'" & MySqlHelper.EscapeString(Cancel_Irn_RT.Text) & "'" + "|\n|" + "CancelDate" & "|=|" & "'" & MySqlHelper.EscapeString(IRN_Cancelled_DateTime_TB.Text) & "'"

        End If

        Dim VariableName As String = GetVariableName(Action_Perform)
        Dim VariableNames As String() = VariableName.Split(New String() {"|\n|"}, StringSplitOptions.None)
        Dim VariableName_Set = VariableNames(0)
        Dim VariableName_Where = VariableNames(1)

        Dim DataBaseName As String = DataBaseName_Module

        Dim tableName As String = " gst_e_invewb "
        Dim IDs As Integer = 0

        Dim Set_Value As String = Action_Perform.Replace("|=|", "=")
        Set_Value = Set_Value.Replace("|\n|", ",")

        Dim Condition_Str = " Where UniqueKey=" & "'" & MySqlHelper.EscapeString(UniqueKey) & "'"

        Module1.UpdateDataMySqlNoPrompt(DataBaseName, tableName, Set_Value, Condition_Str)
        MsgBox(Set_Value + " , " + Condition_Str)

    End Sub

    ''' <summary>
    ''' Requires an IRN longer than 10 characters. It then fills the template, makes sure a token
    ''' exists, clears the reply box, posts the request and parses the reply.
    ''' </summary>
    Private Sub Generate_EwayBill_IRN_Btn_Click(sender As Object, e As EventArgs) Handles Generate_EwayBill_IRN_Btn.Click

        If Len(EINV_IRN_RT.Text) > 10 Then

        Else
            MsgBox("Irn Not Available")
            Exit Sub
        End If
        Call Load_Eway_Bill_Data()

        If Len(Trim(EW_access_token.Text)) > 10 Then

        Else
            GET_AccessCode()

        End If

        ' The reply box is cleared so that a reply left from an earlier run cannot pass the length
        ' check below when this run sends nothing, for example when the user answers No.
        EwayBill_Agt_IRN_Change_RT.Text = ""

        GenerateEwayBillagtIRN()
        Dim ExecutionMod As Integer

        If Len(EwayBill_Agt_IRN_Change_RT.Text) > 10 Then
            Exe_Updatefor_EInv_Eway()

            ' The grid is updated only when a bill number longer than 5 characters exists, taken
            ' from EsayBillNo_LB when GST_DC_EWay_Bill is checked and from EINV_EwbNo otherwise.
            If Len(Trim(EsayBillNo_LB.Text)) > 5 Or Len(Trim(EINV_EwbNo.Text)) > 5 Then

                'Update in Grid Perform
                If Len(Trim(Main_DF_EBNo_CBx.Text)) > 0 Then
                    Dim Columnsno As Integer = 3
                    ' The list-box position of the exact document number is used directly as the
                    ' grid row index, which relies on the list box holding entries in the same
                    ' order as the grid rows.
                    Dim IndexNo As Integer = De_Main_DataGrid_ListBox.FindStringExact(Trim(Main_DF_EBNo_CBx.Text))

                    If GST_DC_EWay_Bill.Checked = True Then
                        De_Main_DataGridView.Rows(IndexNo).Cells(Columnsno).Value = Trim(EsayBillNo_LB.Text)

                    Else
                        De_Main_DataGridView.Rows(IndexNo).Cells(Columnsno).Value = Trim(EINV_EwbNo.Text)

                    End If

                    De_Main_DatagridView_EndEdit(Columnsno, IndexNo)
                End If

            End If
        End If

        ExecutionMod = 1


        If GST_E_Invoice_CB.Checked = True And Len(EwayBill_Agt_IRN_Change_RT.Text) > 10 Then
            Dim ED_UniqueKey As String = ""
            ' This key holds the same parts in the same order as the UniqueKey used for the table
            ' update.
            ED_UniqueKey = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
            ExecutionMod = Check_Irn_Available(ED_UniqueKey)

            If Len(Trim(Ew_EWay_RT.Text)) > 0 Then
                Dim result As Integer = MsgBox(" Want to DownLoad E-Way Bill ", MsgBoxStyle.YesNo)

                ' MsgBox returns 6 for Yes.
                If result = 6 Then

                    If EINV_DetailsEwb.Checked = True Then
                        OpenWithStartInfo(Ew_EWay_RT.Text)

                    Else

                        Dim URL As String

                        ' The compact layout is requested by replacing "detail" with "compact" in
                        ' the bill PDF link; the detailed link is opened as it is.
                        URL = Ew_EWay_RT.Text.Replace("detail", "compact")
                        OpenWithStartInfo(URL)

                    End If

                End If
            Else
                MsgBox("Eway Bill Data Not Available")
            End If
        End If

    End Sub
    ''' <summary>
    ''' An empty string from validation means the request passes. The user must then confirm, and
    ''' GSP_Production_Enable_Cbx chooses between the production and test endpoints. The service
    ''' reply replaces Validate_Value, so anything non-empty ends up in the reply box for the caller
    ''' to check.
    ''' </summary>
    Private Sub GenerateEwayBillagtIRN()

        Dim Validate_Value As String = Validate_EInv_EwayBILL()


        If Len(Validate_Value) = 0 Then

            Dim result As Integer = MsgBox("Validated - Want to Start Execute ", MsgBoxStyle.YesNo)
            If result = 6 Then

                If GSP_Production_Enable_Cbx.Checked = True Then
                    Validate_Value = EwayBill.EwayBillModule.Generate_EWay_Bills_Master_India(EwayBill_Agt_IRN_RT.Text, Gsp_Url("https://pro.mastersindia.co/generateEwaybillByIrn"))

                Else
                    Validate_Value = EwayBill.EwayBillModule.Generate_EWay_Bills_Master_India(EwayBill_Agt_IRN_RT.Text, Gsp_Url("https://clientbasic.mastersindia.co/generateEwaybillByIrn"))

                End If


            End If

        Else
            ' Validation errors go into the reply box, which the caller reads; short messages fall
            ' under its 10-character threshold and longer ones reach the parser but yield no
            ' EwbNo.
            EwayBill_Agt_IRN_Change_RT.Text = Validate_Value

            MsgBox(Validate_Value)
        End If


        If Len(Validate_Value) > 0 Then
            EwayBill_Agt_IRN_Change_RT.Text = Validate_Value
        End If

    End Sub
    ''' <summary>
    ''' Returns the collected error text, or an empty string when all checks pass, and mirrors the
    ''' template choice in Load_Eway_Bill_Data. In the transporter-only case only the transporter ID
    ''' length is checked.
    ''' </summary>
    Public Function Validate_EInv_EwayBILL() As String
        Dim Validate_Str As String = ""

        If Len(Trim(EwInv_vehicle_number.Text)) = 0 And Len(EwInv_transporter_id.Text) >= 15 And Len(Trim(EwInv_transporter_document_number.Text)) = 0 Then
            If Len(Trim(EwInv_transporter_id.Text)) >= 15 Then
            Else
                Validate_Str = Validate_Str + " / " + "Error - EwInv_transporter_id " + EwInv_vehicle_type.Text + " "
            End If

        Else

            ' Val reads the leading number, so "1" passes and an empty or non-numeric mode gives 0
            ' and fails. This check assigns rather than appends, which is safe only because it
            ' runs first.
            If Val(EwInv_transportation_mode.Text) >= 1 Then
            Else
                Validate_Str = "Error - transportation_mode."
            End If

            If Len(Trim(EwInv_vehicle_type.Text)) >= 1 Then
            Else
                Validate_Str = Validate_Str + " / " + "Error - EwInv_vehicle_type " + EwInv_vehicle_type.Text + " "
            End If

            ' Errors are joined with " / ". For example, an empty mode plus vehicle number "AB1"
            ' gives "Error - transportation_mode. / Error - vehicle_number   AB1 ".
            If Len(Trim(EwInv_vehicle_number.Text)) >= 5 Then

            Else
                Validate_Str = Validate_Str + " / " + "Error - vehicle_number   " + EwInv_vehicle_number.Text + " "
            End If

        End If

        Return Validate_Str
    End Function
    Private Sub Get_EINV_TransporterName_Btn_Click(sender As Object, e As EventArgs) Handles Get_EINV_TransporterName_Btn.Click
        ' Greys out the button while the lookup runs and enables it again afterwards.
        Get_EINV_TransporterName_Btn.Enabled = False
        Call GET_TransporterName_EwayInvoice(2)
        Get_EINV_TransporterName_Btn.Enabled = True
    End Sub

    Private Sub Get_TransporterName_Btn_Click(sender As Object, e As EventArgs) Handles Get_TransporterName_Btn.Click
        Get_TransporterName_Btn.Enabled = False
        Call GET_TransporterName_EwayInvoice(1)
        Get_TransporterName_Btn.Enabled = True

    End Sub

    ''' <summary>
    ''' Looks up transporter names by GSTIN. Way 1 uses the EW_ boxes, the consignor GSTIN and
    ''' GET_AccessCode. Way 2 uses the EwInv_ boxes, the company GSTIN and GET_AccessCode_New. Both
    ''' need 15-character GSTINs and parse the reply the same way as Exe_Updatefor_EInv_Eway. Any
    ''' other Way value does nothing.
    ''' </summary>
    Private Sub GET_TransporterName_EwayInvoice(ByVal Way As Integer)

        Dim Transporter_flag As Integer = 0

        If Way = 1 Then
            If Len(EW_Transporter_id.Text) >= 15 And Len(EW_gstin_of_consignor.Text) >= 15 Then
                If Len(Trim(EW_access_token.Text)) > 10 Then

                Else
                    GET_AccessCode()

                End If

                Dim URL As String = ""
                Dim Display As String = ""

                If GSP_Production_Enable_Cbx.Checked = True Then
                    ' The GET query carries the token, the GetTransporterDetails action, the user
                    ' GSTIN and the transporter GSTIN. URL is then reused to hold the service
                    ' reply.
                    URL = Gsp_Url("https://pro.mastersindia.co/getEwayBillData") + "?access_token=" + Trim(EW_access_token.Text) + "&action=GetTransporterDetails&userGstin=" + Trim(EW_gstin_of_consignor.Text) + "&transporter_gstin=" + Trim(EW_Transporter_id.Text) + ""
                    Display = URL
                    URL = EwayBill.EwayBillModule.Generate_Any_Json_Master_India_GET(EwayGet_Main_Items_RT.Text, URL)
                Else
                    URL = Gsp_Url("https://clientbasic.mastersindia.co/getEwayBillData") + "?access_token=" + Trim(EW_access_token.Text) + "&action=GetTransporterDetails&userGstin=" + Trim(EW_gstin_of_consignor.Text) + "&transporter_gstin=" + Trim(EW_Transporter_id.Text) + ""
                    Display = URL
                    URL = EwayBill.EwayBillModule.Generate_Any_Json_Master_India_GET(EwayGet_Main_Items_RT.Text, URL)
                End If
                ' Keeps the request URL, token included, in KKK_RTB.
                KKK_RTB.Text = Display

                MsgBox(URL)

                KM_TranID_RT.Text = URL

                Dim Transporter_data As String = KM_TranID_RT.Text
                ' A reply is treated as a match only if it mentions transporter_gstin; otherwise
                ' the raw reply is shown.
                If Transporter_data.Contains("transporter_gstin") Then
                    Transporter_data = Transporter_data.Replace("results", "").Replace("message", "").Replace(":{", "").Replace("{", "").Replace("}", "").Replace("""", "")
                    Dim Output As String = Transporter_data
                    Dim items As String() = Output.Split(","c)

                    Dim Transporter_Names As String = ""
                    For Each item As String In items
                        ' A legal name is taken only while the flag is 0. A non-blank trade_name
                        ' sets the flag, so it wins over any later legal name. For example,
                        ' legal_name_of_business:A Ltd followed by trade_name:A Traders leaves A
                        ' Traders.
                        If item.Contains("legal_name_of_business") And Transporter_flag = 0 Then
                            EW_Transporter_name.Text = Trim(item.Replace("legal_name_of_business:", ""))
                            Transporter_Names = Transporter_Names & item

                        ElseIf item.Contains("trade_name") Then
                            EW_Transporter_name.Text = Trim(item).Replace("trade_name:", "")
                            Transporter_Names = Transporter_Names & item
                            If Len(Trim(EW_Transporter_name.Text)) > 0 Then
                                Transporter_flag = 1
                            End If
                        End If
                    Next

                Else
                    MsgBox(URL)
                End If
            Else
                MsgBox(" Check your Transporter_id / gstin_of_consignor ")
            End If
        ElseIf Way = 2 Then

            ' The user GSTIN here is the company's own number, not a consignor box, and a missing
            ' token is fetched with GET_AccessCode_New.
            If Len(EwInv_transporter_id.Text) >= 15 And Len(CompanyAddressGSTNO_Module) >= 15 Then
                If Len(Trim(EW_access_token.Text)) > 10 Then

                Else
                    GET_AccessCode_New()

                End If

                Dim URL As String = ""
                If GSP_Production_Enable_Cbx.Checked = True Then
                    URL = Gsp_Url("https://pro.mastersindia.co/getEwayBillData") + "?access_token=" + Trim(EW_access_token.Text) + "&action=GetTransporterDetails&userGstin=" + Trim(CompanyAddressGSTNO_Module) + "&transporter_gstin=" + Trim(EwInv_transporter_id.Text) + ""
                    URL = EwayBill.EwayBillModule.Generate_Any_Json_Master_India_GET(EwayGet_Main_Items_RT.Text, URL)
                Else
                    URL = Gsp_Url("https://clientbasic.mastersindia.co/getEwayBillData") + "?access_token=" + Trim(EW_access_token.Text) + "&action=GetTransporterDetails&userGstin=" + Trim(CompanyAddressGSTNO_Module) + "&transporter_gstin=" + Trim(EwInv_transporter_id.Text) + ""
                    URL = EwayBill.EwayBillModule.Generate_Any_Json_Master_India_GET(EwayGet_Main_Items_RT.Text, URL)

                End If
                MsgBox("KKKK  " + URL)

                KM_TranID_RT.Text = URL

                Dim Transporter_data As String = KM_TranID_RT.Text
                If Transporter_data.Contains("transporter_gstin") Then
                    Transporter_data = Transporter_data.Replace("results", "").Replace("message", "").Replace(":{", "").Replace("{", "").Replace("}", "").Replace("""", "")
                    MsgBox(Transporter_data)

                    Dim Output As String = Transporter_data
                    Dim items As String() = Output.Split(","c)

                    Dim Transporter_Names As String = ""
                    For Each item As String In items
                        ' Same rule as Way 1: a non-blank trade name sets the flag and blocks
                        ' later legal names.
                        If item.Contains("legal_name_of_business") And Transporter_flag = 0 Then
                            EwInv_transporter_name.Text = Trim(item.Replace("legal_name_of_business:", ""))
                            Transporter_Names = Transporter_Names & item

                        ElseIf item.Contains("trade_name") Then
                            EwInv_transporter_name.Text = Trim(item.Replace("trade_name:", ""))
                            Transporter_Names = Transporter_Names & item
                            If Len(Trim(EwInv_transporter_name.Text)) > 0 Then
                                Transporter_flag = 1
                            End If

                        End If
                    Next

                Else
                    MsgBox(URL)
                End If
            Else
                MsgBox(" Check your Transporter_id / gstin_of_consignor / GSTNO_Module ")
            End If
        End If

    End Sub
End Class
