' Handles the saved-document side of an invoice form: it loads a stored transaction with its items
' and GST e-invoice (IRN) and e-way bill results, shows them on screen, and saves or reloads the
' default e-way bill settings. De_No_Leave_ExecuteMa loads the header and item rows by a composite
' unique key and fills and recalculates the form. If e-invoicing is on, it calls
' Check_Irn_Available to read the stored IRN record, then Fill_GST_Irn_Details to copy the
' document totals. Every query goes through Execute_Querry_With_Error and is read back from the
' shared ALLDG_01_table, so each grid is bound straight after its own query. Default e-way bill
' settings are saved to invdm_setting01 under a key built from the current master and client, and
' read back into the e-way bill controls through Fill_Default_EwayBill_Setup.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Web.Configuration
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports System.IO.Directory
Imports QRCoder
Imports System.Drawing.Drawing2D
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports PdfSharp.Pdf
Imports PdfSharp
Imports System.IO.Compression
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the document whose number is in De_No, or resets the form when it is not found; the
    ''' grid row count picks the branch.
    ''' </summary>
    Private Sub De_No_Leave_ExecuteMa()

        ' Runs before anything is loaded, so whatever it resets cannot overwrite the values filled
        ' further down.
        NewButtonExecute(2)

        Dim dbnam As String = DataBaseName_Module
        Dim Table_Main As String = " einv_main "
        Dim QueryString As String = ("Select * from " & Table_Main)
        QueryString = QueryString & " Wher CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim OrderByExtn As String = " "
        Dim FieldString As String = " * "
        ' The document key joins financial year, client, company, current master text and the
        ' numeric document number with "|-|"; Val turns a typed "0045" into 45, so the key ends in
        ' "|-|45" and leading zeros do not matter.
        Dim Unikey As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        QueryString = "SELECT " & FieldString & "    FROM " & Table_Main & "   Where Uniquekey='" & MySqlHelper.EscapeString(Unikey) & "'"
        ' The result comes back through the shared ALLDG_01_table, so it is bound to the grid
        ' right away, before the items query runs.
        Execute_Querry_With_Error(DataBaseName_Module, QueryString, 1)
        Transaction_Main_Get_DG.DataSource = ALLDG_01_table
        ' Only a grid row count of exactly 2 counts as found; any other count, including 0, 1 or
        ' more, goes to the not-available branch.
        If Transaction_Main_Get_DG.RowCount = 2 Then
            ModifyButton.Enabled = True
            Table_Main = " einv_items "
            ' Items are stored under the same key as the header row, so one key fetches the whole
            ' document.
            QueryString = "SELECT " & FieldString & "    FROM " & Table_Main & "   Where Uniquekey='" & MySqlHelper.EscapeString(Unikey) & "'"
            Execute_Querry_With_Error(DataBaseName_Module, QueryString, 1)

            Transaction_Item_Get_DG.DataSource = ALLDG_01_table
            ' Fill_GST_Irn_Details later reads the totals grid, so the form is filled and
            ' recalculated first.
            Fill_Transactin_Main()
            De_Calculate()

            If GST_E_Invoice_CB.Checked = True Then
                ' The IRN key adds the company GST number in front of the document key, so it is a
                ' different key from the one used for the document tables.
                Unikey = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
                Dim Srtt As Integer = Check_Irn_Available(Unikey)
                ' Check_Irn_Available returns 1 when no stored IRN was found and 0 when one was,
                ' so this branch handles the case with no IRN.
                If Srtt = 1 Then
                    GST_Irn_Time_Counter += 1
                    GST_QrCode_Picture.ImageLocation = ImageFileLocation & "GST_E_Invoice.png"
                Else
                    ' A stored IRN exists: its signed QR text is drawn as a QR code at
                    ' error-correction level Q, with 6 pixels per module.
                    Dim qrGenerate As String = EINV_SignedQrcode_RT.Text
                    Dim QrCodeGenerator As New QRCodeGenerator()
                    Dim qrData As QRCodeData = QrCodeGenerator.CreateQrCode(qrGenerate, QRCodeGenerator.ECCLevel.Q, False, False)
                    Dim Shadow As New QRCode(qrData)
                    GST_QrCode_Picture.Image = Shadow.GetGraphic(6)
                    GST_Irn_Timer.Enabled = True
                End If
                Fill_GST_Irn_Details()
            End If
            If GST_DC_EWay_Bill.Checked = True Then
                ' The e-way bill lookup uses the same GST-prefixed key as the IRN lookup.
                Unikey = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
                Dim Srtt As Integer = Check_EwayBill_Available(Unikey)
                If Srtt = 1 Then
                End If
            End If
            If Check_print_file_dsc_exist() = 1 Then                'Dont put this condition in Irn Method
                DSC_Button.Enabled = True
            End If
        Else
            ' With no matching record the user is told, and the New button is clicked to reset the
            ' form.
            MsgBox(" Data Not Available " & Current_Master.Text & " " & De_No.Text)
            NewButton.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Copies the document number, date, GSTIN and the totals from the first row of the totals grid
    ''' into the IRN request fields, then builds the e-way bill part from a template.
    ''' </summary>
    Private Sub Fill_GST_Irn_Details()
        Td_document_number.Text = PPTrn_TextBox.Text
        ' In a .NET custom format '/' becomes the current culture's date separator, so the date is
        ' formatted with '#' and swapped for '/' afterwards to get a literal slash whatever the
        ' culture.
        Dim Str As String = De_Dated.Value.ToString("dd#MM#yyyy") : Str = Str.Replace("#", "/")
        Td_document_date.Text = Str
        Td_user_gstin.Text = CompanyAddressGSTNO_Module
        Td_total_assessable_value.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Total_Amount.Name).Value)

        Td_total_cgst_value.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Cgst.Name).Value)
        Td_total_sgst_value.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Sgst.Name).Value)
        Td_total_igst_value.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Igst.Name).Value)
        ' Cess and discount totals are always sent as zero; only the CGST, SGST and IGST totals
        ' come from the grid.
        td_total_cess_value.Text = 0
        Td_total_cess_value_of_state.Text = 0
        Td_total_discount.Text = 0
        Td_round_off_amount.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Rounded.Name).Value)
        Td_total_invoice_value.Text = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Gross_Total.Name).Value)

        ' Stays empty unless e-way bill is enabled, so no transport data goes out with an invoice
        ' that has none.
        Other_Data_RT.Text = ""
        If EWB_Enabe_CB.Checked = True Then
            ' Starts from the template text in Ew_Inv_Ori_RT and replaces each placeholder token
            ' with the matching transport field; no token is a substring of another, so the order
            ' of the Replace calls does not change the result.
            Other_Data_RT.Text = Ew_Inv_Ori_RT.Text

            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transporter_id", EwInv_transporter_id.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transporter_name", EwInv_transporter_name.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transportation_mode", EwInv_transportation_mode.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transportation_distance", EwInv_transportation_distance.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transporter_document_number", EwInv_transporter_document_number.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_transporter_document_date", EwInv_transporter_document_date.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_vehicle_number", EwInv_vehicle_number.Text)
            Other_Data_RT.Text = Other_Data_RT.Text.Replace("ewaybill_vehicle_type", EwInv_vehicle_type.Text)
        End If

        Dim indire As Boolean = False
    End Sub

    ''' <summary>
    ''' Looks up the stored e-invoice result for the given key, shows it on the form, and returns 0
    ''' if an IRN longer than 5 characters was found and 1 otherwise.
    ''' </summary>
    Public Function Check_Irn_Available(UKey As String) As Object
        Dim Complete_Flag As Object = 1
        ' Output fields and the IRN group's text and combo boxes are cleared first, so values from
        ' the last document do not linger when this one has no record.
        Cancel_Panel.Visible = False
        EINV_IRN_RT.Text = ""
        EINV_SignedInvoice_RT.Text = ""
        EINV_SignedQrcode_RT.Text = ""
        Irn_EwayBill_Cancel.Text = ""
        For Each Cntrl As Object In Einv_Irn_Group.Controls
            If TypeOf Cntrl Is System.Windows.Forms.TextBox Then
                Cntrl.Text = Nothing
            End If
            If TypeOf Cntrl Is System.Windows.Forms.ComboBox Then
                Cntrl.Text = Nothing
            End If
        Next
        Dim dbnam As String = DataBaseName_Module
        Dim Table_Main As String = " gst_e_invewb "
        Dim WhereClause As String = " Where UniqueKey ='" & MySqlHelper.EscapeString(UKey) & "' "
        Dim OrderByExtn As String = " "
        Dim FieldString As String = " * "
        Ew_EWay_RT.Text = ""
        EINV_QRCodeUrl.Text = ""
        EINV_EinvoicePdf.Text = ""
        Ew_Inv_Way_RT.Text = ""
        Dim QueryString As String = "SELECT " & FieldString & "    FROM " & Table_Main & WhereClause
        Execute_Querry_With_Error(DataBaseName_Module, QueryString, 1)
        EdgeLicence.QueryDataGridView.DataSource = ALLDG_01_table
        With EdgeLicence.QueryDataGridView
            ' Only row 0 is read, and only when the grid holds more than one row.
            If .RowCount > 1 Then
                ' An IRN of 5 characters or fewer after trimming counts as absent; the flag stays
                ' 1 and the fields stay cleared.
                If Len(Trim(.Rows(0).Cells("Irn").Value)) > 5 Then
                    Complete_Flag = 0
                    EINV_IRN_RT.Text = Trim(.Rows(0).Cells("Irn").Value)
                    EINV_SignedInvoice_RT.Text = Trim(.Rows(0).Cells("SignedInvoice").Value)
                    EINV_SignedQrcode_RT.Text = Trim(.Rows(0).Cells("SignedQRCode").Value)
                    EINV_EwbNo.Text = Trim(.Rows(0).Cells("EwbNo").Value)
                    EINV_EwbDt.Text = Trim(.Rows(0).Cells("EwbDt").Value)
                    ' Only some columns are checked for DBNull here, the cancel dates, PDFs and
                    ' error text among them; the rest are read directly.
                    If Not IsDBNull(.Rows(0).Cells("CancelDate_Waybill").Value) Then Irn_EwayBill_Cancel.Text = Trim(.Rows(0).Cells("CancelDate_Waybill").Value)
                    EINV_EwbValidTill.Text = Trim(.Rows(0).Cells("EwbValidTill").Value)
                    If IsDBNull(.Rows(0).Cells("EWayBillPDF").Value) Then
                        Ew_Inv_Way_RT.Text = ""
                    Else
                        Ew_Inv_Way_RT.Text = Trim(.Rows(0).Cells("EWayBillPDF").Value)
                    End If
                    If IsDBNull(.Rows(0).Cells("EWayPdf").Value) Then
                        Ew_EWay_RT.Text = ""
                    Else
                        Ew_EWay_RT.Text = Trim(.Rows(0).Cells("EWayPdf").Value)
                    End If
                    EINV_AckNo.Text = Trim(.Rows(0).Cells("AckNo").Value)
                    EINV_AckDt.Text = Trim(.Rows(0).Cells("AckD").Value)
                    EINV_QRCodeUrl.Text = Trim(.Rows(0).Cells("QRCodeUrl").Value)
                    EINV_EinvoicePdf.Text = Trim(.Rows(0).Cells("EinvoicePdf").Value)
                    EINV_requestId.Text = Trim(.Rows(0).Cells("requestId").Value)
                    If Not IsDBNull(.Rows(0).Cells("Error_Text").Value) Then EINV_Error_RT.Text = Trim(.Rows(0).Cells("Error_Text").Value)
                    IRN_Cancelled_DateTime_TB.Text = ""
                    If Not IsDBNull(.Rows(0).Cells("CancelDate").Value) Then IRN_Cancelled_DateTime_TB.Text = Trim(.Rows(0).Cells("CancelDate").Value)
                End If
            End If

        End With

        ' The cancel label and field for the e-way bill are shown only when a cancel date was
        ' loaded.
        Irn_EwayBill_Cancel.Visible = False : irnEwcancel_Label.Visible = False
        If Len(Irn_EwayBill_Cancel.Text) > 0 Then
            Irn_EwayBill_Cancel.Visible = True : irnEwcancel_Label.Visible = True
        End If
        ' A cancelled IRN is shown through Cancel_Panel when the stored cancel date text is longer
        ' than 3 characters.
        If Len(IRN_Cancelled_DateTime_TB.Text) > 3 Then Cancel_Panel.Visible = True

        ' A download button is enabled only when its stored PDF text is longer than 10 characters
        ' after trimming, so an empty or very short value keeps it off.
        If Len(Trim(Ew_Inv_Way_RT.Text)) > 10 Then
            Download_E_Inv_Eway_Btn.Enabled = True
        Else
            Download_E_Inv_Eway_Btn.Enabled = False
        End If

        If Len(Trim(Ew_EWay_RT.Text)) > 10 Then
            Download_E_WayBill_Btn.Enabled = True
        Else
            Download_E_WayBill_Btn.Enabled = False
        End If
        Return Complete_Flag

    End Function

    ''' <summary>
    ''' Resets every e-way bill field, including the consignor and consignee panel text boxes, the
    ''' amounts and the item grid, and then reloads the saved defaults.
    ''' </summary>
    Private Sub Clear_EwayBill_Data()
        EsayBillNo_LB.Text = ""
        EsayBillDt_LB.Text = ""
        EsayBillValidDt_LB.Text = ""
        EsayBillCancelDt_LB.Text = ""
        EW_sub_supply_type.Text = ""
        EW_sub_supply_description.Text = ""
        EW_transportation_mode.Text = ""
        EW_transportation_distance.Text = ""
        EW_vehicle_number.Text = ""
        EW_vehicle_type.Text = ""
        EINV_EinvoicePdf.Text = ""
        EINV_QRCodeUrl.Text = ""

        EW_Transporter_id.Text = ""
        EW_Transporter_name.Text = ""
        ' The transporter document date goes back to now, but the e-way bill document date takes
        ' the invoice date.
        EW_Transporter_document_date.Value = Now
        EW_Transporter_document_number.Text = ""

        EsayBill_URL_RT.Text = ""
        EW_document_type.Text = ""
        EW_document_number.Text = ""
        Get_Eway_Bill_Details_RT.Text = ""
        EW_document_date.Value = De_Dated.Value

        For Each Cntrl As Object In Eway_Consignor_Panel.Controls
            If TypeOf Cntrl Is System.Windows.Forms.TextBox Then
                Cntrl.Text = Nothing
            End If
        Next

        For Each Cntrl As Object In Eway_Consignee_Panel.Controls
            If TypeOf Cntrl Is System.Windows.Forms.TextBox Then
                Cntrl.Text = Nothing
            End If
        Next

        EW_total_invoice_value.Text = 0
        EW_taxable_amount.Text = 0
        EW_cgst_amount.Text = 0
        EW_sgst_amount.Text = 0
        EW_igst_amount.Text = 0
        EW_Cess_amount.Text = 0
        EW_Cess_nonadvol_value.Text = 0
        EW_total_invoice_value.Text = 0
        EwayBill_Main_DG.Rows.Clear()

        ' Runs last, so the saved default supply, document, transaction, transport and vehicle
        ' types replace the cleared values.
        Fill_Default_EwayBill_Setup()
    End Sub
    ''' <summary>
    ''' Saves the current e-way bill defaults as one invdm_setting01 row keyed by master and client,
    ''' replacing any earlier row under that key.
    ''' </summary>
    Private Sub Save_Default_EwayBill_Setup_Btn_Click(sender As Object, e As EventArgs)
        Dim ColumnName As String = ""
        Dim RowValue As String = ""

        Dim str5() As String
        Dim mainstr As String = ""
        Dim QueryString As String = ""
        Dim ErrorMsgBoxShow As Integer = 0
        Dim Identity As String = ""

        Dim UniKey As String = "Eway-Bill-Setup|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Dim InvoiceNumber As String = "Eway-Bill-Setup|-|" & Current_Master.Text
        Dim AmountInnum As String = "Eway-Bill-Setup"
        Dim AmountInWords As Integer = 0
        Dim DeliveryJobBookingNo As String = ""
        Dim PONumber As String = ""
        Dim PODate As String = ""
        Dim CourierDetails As String = ""
        Dim CourierWayBillNo As String = ""
        Dim OtherTermsHTML As String = ""
        Dim Series As String = ""
        Dim Extra As String = ""
        Dim DocumentNature As String = ""
        Dim DocumentSubHead As String = ""
        Dim BankDetails As String = ""

        'Numeric 

        Dim GSTNameCheck As Integer = 0
        Dim TermsPageBreak As Integer = 0
        Dim SignatureCheck As Integer = 0
        Dim LogoHoriSize As Integer = 0


        Dim Supply_Type As String = ""
        Dim Sub_Supply_Type As String = ""
        Dim Sub_Supply_Description As String = ""
        Dim Document_Type As String = ""
        Dim Transaction_Type As String = ""
        Dim Transportation_Mode As String = ""
        Dim Vehicle_Type As String = ""
        Dim SinglePagePrint As String = ""
        Dim Single_Page_Print As Integer = 0
        Supply_Type = EW_supply_type.Text
        Sub_Supply_Type = EW_sub_supply_type.Text
        Sub_Supply_Description = EW_sub_supply_description.Text
        Document_Type = EW_document_type.Text
        Transaction_Type = EW_transaction_type.Text
        ' An empty transaction type is saved as "1", the same default the load routine applies.
        If Len(Trim(Transaction_Type)) = 0 Then Transaction_Type = 1
        Transportation_Mode = EW_transportation_mode.Text
        Vehicle_Type = EW_vehicle_type.Text
        ' A VB True converts to -1, so negating it gives 1: a checked box saves "1" and an
        ' unchecked one "0", which matches the check for 1 when the row is read back.
        SinglePagePrint = -EW_SinglePagePrint_CB.Checked
        GSTNameCheck = 1

        ' Each pair is written as Column|=|'value' with "|\n|" between pairs; user-typed values
        ' are escaped for MySQL, while the rest are fixed strings or numbers.
        mainstr = " FStr01|=|'" & MySqlHelper.EscapeString(InvoiceNumber) & "'|\n| FStr02|=|'" & AmountInnum & "'|\n| FStr03|=|'" & MySqlHelper.EscapeString(Supply_Type) & "'|\n| FStr04|=|'" & MySqlHelper.EscapeString(Sub_Supply_Type) _
            & "'|\n| FStr05|=|'" & MySqlHelper.EscapeString(Sub_Supply_Description) _
            & "'|\n| FStr06|=|'" & MySqlHelper.EscapeString(Document_Type) _
            & "'|\n| FStr07|=|'" & MySqlHelper.EscapeString(Transaction_Type) _
            & "'|\n| FStr08|=|'" & MySqlHelper.EscapeString(Transportation_Mode) _
            & "'|\n| FStr09|=|'" & MySqlHelper.EscapeString(Vehicle_Type) _
            & "'|\n| FStr10|=|'" & SinglePagePrint _
            & "'|\n| FStr11|=|'" & DeliveryJobBookingNo _
            & "'|\n| FStr12|=|'" & PONumber _
            & "'|\n| FStr13|=|'" & PODate _
            & "'|\n| FStr14|=|'" & CourierDetails _
            & "'|\n| FStr15|=|'" & CourierWayBillNo _
            & "'|\n| FStr16|=|'" & OtherTermsHTML _
            & "'|\n| FStr17|=|'" & Series _
            & "'|\n| FStr18|=|'" & Extra _
            & "'|\n| FStr19|=|'" & DocumentNature _
            & "'|\n| FStr20|=|'" & DocumentSubHead _
            & "'|\n| Int01|=|'" & GSTNameCheck _
            & "'|\n| Int02|=|'" & Single_Page_Print _
            & "'|\n| Int03|=|'" & TermsPageBreak _
            & "'|\n| Int04|=|'" & SignatureCheck _
            & "'|\n| Int05|=|'" & LogoHoriSize _
            & "'|\n| FStrText|=|'" & BankDetails _
            & "'|\n| UniqueKey|=|'" & MySqlHelper.EscapeString(UniKey) _
            & "'|\n| ClientID|=|'" & MySqlHelper.EscapeString(ClientID_Module) & "'"

        ' The result is split on "|\n|" and its first two pieces are used as the column list and
        ' the value list, so GetVariableName has to return that shape.
        Identity = GetVariableName(mainstr)

        str5 = Identity.Split(New String() {"|\n|"}, StringSplitOptions.None)
        ColumnName = str5(0)
        RowValue = "(" & str5(1) & ")"

        Dim Tablename As String = "invdm_setting01"
        Dim DBName As String = DataBaseName_Module
        ErrorMsgBoxShow = 0
        Dim WhereC As String = " Where Uniquekey='" & MySqlHelper.EscapeString(UniKey) & "'"

        ' Delete then insert keeps a single settings row per key; if the insert fails after the
        ' delete, the key is left with no row.
        QueryString = "Delete  from  " & Tablename & WhereC

        QueryShowErrorMsg(DBName, QueryString)

        QueryString = "INSERT INTO " & LCase(Tablename) & " (" & ColumnName & ") VALUES " & RowValue & ""

        QueryShowErrorMsg(DBName, QueryString)

        MsgBox(UniKey & " DATA Saved")
    End Sub


    Private Sub Fill_Default_EwayBill_Setup_Btn_Click(sender As Object, e As EventArgs) Handles Fill_Default_EwayBill_Setup_Btn.Click
        Fill_Default_EwayBill_Setup()
    End Sub

    ''' <summary>
    ''' Reads the settings row saved under the master and client key and copies its FStr03 to FStr10
    ''' values back into the e-way bill controls; when no row exists the controls are left
    ''' unchanged.
    ''' </summary>
    Private Sub Fill_Default_EwayBill_Setup()
        Dim dbnam As String = DataBaseName_Module
        Dim Table_setting As String = "invdm_setting01"
        Dim WhereClause As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim OrderByExtn As String = " "
        Dim FieldString As String = "*"
        Dim ErrMsgShow As Integer = 1
        Dim UniKey As String = "Eway-Bill-Setup|-|" & Current_Master.Text & "|-|" & ClientID_Module

        ' The key is built the same way as in the save routine, so the two routines read and write
        ' the same row whatever the company or financial year.
        Dim QueryString As String = "SELECT " & FieldString & "    FROM " & Table_setting & "   Where Uniquekey='" & MySqlHelper.EscapeString(UniKey) & "'"


        Execute_Querry_With_Error(DataBaseName_Module, QueryString & OrderByExtn, ErrMsgShow)
        EwayBill_Setup_DG.DataSource = ALLDG_01_table

        Dim CurrentRow As Integer = 0
        With EwayBill_Setup_DG
            If EwayBill_Setup_DG.RowCount > 0 Then
                'FStr01 = Eway-Bill-Setup|-|master, FStr02 = Eway-Bill-Setup, FStr03 = Supply_Type, FStr04 = Sub_Supply_Type, FStr05 = Sub_Supply_Description, FStr06 = Document_Type, FStr07 = Transaction_Type,
                'FStr08 = Transportation_Mode, FStr09 = Vehicle_Type, FStr10 = single page print
                EW_supply_type.Text = Trim(.Rows(CurrentRow).Cells("FStr03").Value)
                EW_sub_supply_type.Text = Trim(.Rows(CurrentRow).Cells("FStr04").Value)
                EW_sub_supply_description.Text = Trim(.Rows(CurrentRow).Cells("FStr05").Value)
                EW_document_type.Text = Trim(.Rows(CurrentRow).Cells("FStr06").Value)
                EW_transaction_type.Text = Trim(.Rows(CurrentRow).Cells("FStr07").Value)
                EW_transportation_mode.Text = Trim(.Rows(CurrentRow).Cells("FStr08").Value)
                EW_vehicle_type.Text = Trim(.Rows(CurrentRow).Cells("FStr09").Value)

                EW_SinglePagePrint_CB.Checked = False
                ' Only a stored value of 1 checks the box; 0, empty or any other value leaves it
                ' unchecked.
                If Val(Trim(.Rows(CurrentRow).Cells("FStr10").Value)) = 1 Then EW_SinglePagePrint_CB.Checked = True                ' 1 = Checked
                ' An empty stored transaction type falls back to "1", as on save.
                If Len(Trim(EW_transaction_type.Text)) = 0 Then EW_transaction_type.Text = 1
            End If


        End With

    End Sub

End Class
