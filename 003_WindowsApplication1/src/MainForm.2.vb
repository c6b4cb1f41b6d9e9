' Lays out the columns of three grids from lists of field names, makes QR code images, and cuts
' text to a fixed length. Start_Execute fills each name list and turns every name into a text box
' column. Header, party, payment and total fields go to Main_DG, item fields to Item_DG and batch
' fields to Batch_DG. GenerateCode encodes a string in process with ZXing and always writes the
' same JPEG file. Gen_QrCode passes the text to an external helper program and reads back the PNG
' that the helper writes to the QRCode_File folder under the current directory. GetStrLenth trims
' a string, drops CR LF pairs and truncates it to a given number of characters.
Imports ZXing
Imports System.IO
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Math
Imports QRCoder
Imports System.Drawing


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Columns are appended in the order of the blocks below. On grids with no columns yet, one
    ''' call gives Main_DG 4+3+10+11+6+8+7+11+1+4+3+9+3+8+11 = 99 columns, Item_DG 30 and Batch_DG
    ''' 3, and the seller columns then sit at indexes 7 to 16. Names are appended to the lists and
    ''' never cleared, and each call adds its columns again.
    ''' </summary>
    Private Sub Start_Execute()
        Dim dgvTextbox As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Dim addCbo2 As New DataGridViewComboBoxColumn()
        ' Each block resets CC to the number of names it has just added. The loop reads items 0 to
        ' CC-1, so a name added without raising CC gets no column, and a CC above the count reads
        ' past the names added.
        Dim CC As Integer = 0
        ' Every column in all three grids gets this same fixed width of 30 pixels.
        Dim width As Integer = 30

        With Transaction_details
            .Add("transction_supply_type")
            .Add("transction_charge_type")
            .Add("transction_Igst_on_intra")
            .Add("transction_ecommerce_gstin")
            CC = 4

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                ' Name and HeaderText both take the list entry at the same index, so a cell can be
                ' reached by its field name in that grid.
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With Document_details
            .Add("document_document_type")
            .Add("document_document_number")
            .Add("document_document_date")
            CC = 3

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With seller_details
            .Add("seller_gstin")
            .Add("seller_legal_name")
            .Add("seller_trade_name")
            .Add("seller_address1")
            .Add("seller_address2")
            .Add("seller_location")
            .Add("seller_pincode")
            .Add("seller_state_code")
            .Add("seller_phone_number")
            .Add("seller_email")
            CC = 10

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With buyer_details
            .Add("buy_gstin")
            .Add("buy_legal_name")
            .Add("buy_trade_name")
            .Add("buy_place_of_supply")
            .Add("buy_address1")
            .Add("buy_address2")
            .Add("buy_location")
            .Add("buy_pincode")
            .Add("buy_state_code")
            .Add("buy_phone_number")
            .Add("buy_email")
            CC = 11

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With dispatch_details
            .Add("dispatch_company_name")
            .Add("dispatch_address1")
            .Add("dispatch_address2")
            .Add("dispatch_location")
            .Add("dispatch_pincode")
            .Add("dispatch_state_code")
            CC = 6

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With ship_details
            .Add("ship_gstin")
            .Add("ship_legal_name")
            .Add("ship_trade_name")
            .Add("ship_address1")
            .Add("ship_address2")
            .Add("ship_location")
            .Add("ship_pincode")
            .Add("ship_state_code")
            CC = 8

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With export_details
            .Add("exp_ship_bill_number")
            .Add("exp_ship_bill_date")
            .Add("exp_port_code")
            .Add("exp_refund_claim")
            .Add("exp_foreign_currency")
            .Add("exp_country_code")
            .Add("exp_export_duty")
            CC = 7


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With payment_details
            .Add("payment_bank_account_number")
            .Add("payment_paid_balance_amount")
            .Add("payment_credit_days")
            .Add("payment_credit_transfer")
            .Add("payment_direct_debit")
            .Add("payment_branch_or_ifsc")
            .Add("payment_payment_mode")
            .Add("payment_payee_name")
            .Add("payment_outstanding_amount")
            .Add("payment_payment_instruction")
            .Add("payment_payment_term")
            CC = 11

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With reference_details
            .Add("reference_other_reference")
            CC = 1


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With document_period_details
            .Add("document_period_invoice_period_start_date")
            .Add("document_period_invoice_period_end_date")
            .Add("document_period_invoice_reference_number")
            .Add("document_period_invoice_remarks")
            CC = 4


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With preceding_document_details
            .Add("preceding_document_reference_of_original_invoice")
            .Add("preceding_document_preceding_invoice_date")
            .Add("preceding_document_other_reference")
            CC = 3


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With contact_details
            .Add("contact_project_reference_number")
            .Add("contact_receipt_advice_number")
            .Add("contact_receipt_advice_date")
            .Add("contact_batch_reference_number")
            .Add("contact_contract_reference_number")
            .Add("contact_other_reference")
            .Add("contact_project_reference_number")
            .Add("contact_vendor_po_reference_number")
            .Add("contact_vendor_po_reference_date")
            CC = 9

            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With additional_document_details
            .Add("additional_document_supporting_document_ur")
            .Add("additional_document_supporting_document")
            .Add("additional_document_additional_information")
            CC = 3


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With ewaybill_details
            .Add("ewaybill_transporter_id")
            .Add("ewaybill_transporter_name")
            .Add("ewaybill_transportation_mode")
            .Add("ewaybill_transportation_distance")
            .Add("ewaybill_transporter_document_number")
            .Add("ewaybill_transporter_document_date")
            .Add("ewaybill_vehicle_number")
            .Add("ewaybill_vehicle_type")
            CC = 8


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        With value_details
            .Add("value_details_total_assessable_value")
            .Add("value_details_total_cgst_value")
            .Add("value_details_total_sgst_value")
            .Add("value_details_total_igst_value")
            .Add("value_details_total_cess_value_MA")
            .Add("value_details_total_cess_value_of_state")
            .Add("value_details_round_off_amount")
            .Add("value_details_total_invoice_value_MA")
            .Add("value_details_total_discount")
            .Add("value_details_total_other_charge")
            .Add("value_details_total_invoice_value_additional_currency")
            CC = 11


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Main_DG.Columns.Add(dgvTextbox)
            Next
        End With

        ' Item fields go to Item_DG instead of Main_DG. The 30 names listed here match CC = 30.
        With item_list
            .Add("item_list_item_serial_number")
            .Add("item_list_product_description")
            .Add("item_list_is_service")
            .Add("item_list_hsn_code")
            .Add("item_list_bar_code")
            .Add("item_list_quantity")
            .Add("item_list_free_quantity")
            .Add("item_list_unit_Ma")
            .Add("item_list_unit_price")
            .Add("item_list_total_amount")
            .Add("item_list_discount")
            .Add("item_list_pre_tax_value")
            .Add("item_list_other_charge")
            .Add("item_list_assessable_value")
            .Add("item_list_gst_rate")
            .Add("item_list_igst_amount")
            .Add("item_list_cgst_amount")
            .Add("item_list_sgst_amount")
            .Add("item_list_CesRt")
            .Add("item_list_cess_nonadvol_amount")
            .Add("item_list_cess_amount")
            .Add("item_list_StateCesRt")
            .Add("item_list_state_cess_amount")
            .Add("item_list_state_cess_nonadvol_amount")
            .Add("item_list_order_line_reference")
            .Add("item_list_country_origin")
            .Add("item_list_product_serial_number")
            .Add("item_list_item_attribute_details")
            .Add("item_list_item_attribute_value")
            .Add("item_list_total_item_value")
            CC = 30


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Item_DG.Columns.Add(dgvTextbox)
            Next
        End With

        ' Batch fields go to a third grid, Batch_DG, with one column per batch name, expiry date
        ' and warranty date.
        With batch_details
            .Add("batch_name")
            .Add("batch_expiry_date")
            .Add("batch_warranty_date")
            CC = 3


            For j = 0 To CC - 1
                dgvTextbox = New DataGridViewTextBoxColumn()
                dgvTextbox.Name = .Item(j).ToString & ""
                dgvTextbox.HeaderText = .Item(j).ToString
                dgvTextbox.Width = width
                Batch_DG.Columns.Add(dgvTextbox)
            Next
        End With

    End Sub

    ''' <summary>
    ''' Encodes name as a QR code with ZXing and saves it as a JPEG at QRCode_File\QRImage.jpg,
    ''' replacing the previous image on every call. The QRCode_File folder must already exist, or
    ''' opening the file stream throws.
    ''' </summary>
    Private Sub GenerateCode(name As String)

        Dim writer As New BarcodeWriter
        writer.Format = BarcodeFormat.QR_CODE
        Dim img As Bitmap = writer.Write(name)

        ' CurrentDirectory is the working directory of the process, which is not necessarily the
        ' folder holding the executable.
        Dim filename As String = My.Computer.FileSystem.CurrentDirectory & "\QRCode_File\QRImage.jpg"
        ' The writer's bitmap is copied and released at once, so only the copy is saved and then
        ' disposed below.
        Dim newbmp As New Bitmap(img)
        img.Dispose()

        ' The JPEG is encoded wholly into memory and then written to the file in one block.
        ' FileMode.Create truncates an existing file as soon as the stream opens, so if encoding
        ' throws, the old image is already gone.
        Using ms As New IO.MemoryStream()
            Using fsTemp As New IO.FileStream(filename, IO.FileMode.Create, IO.FileAccess.ReadWrite)
                newbmp.Save(ms, Imaging.ImageFormat.Jpeg)

                Dim data As Byte() = ms.ToArray()
                fsTemp.Write(data, 0, data.Length)
            End Using
        End Using
        newbmp.Dispose()

    End Sub
    ''' <summary>
    ''' Asks the external QrArguGen.exe to render the text and waits for it to exit. It then loads
    ''' the PNG the helper wrote and draws it onto a 650 by 450 bitmap, which is released when the
    ''' method ends.
    ''' </summary>
    Private Sub Gen_QrCode(FileName As String, TEXTSTRING As String)

        Dim bmp As New Bitmap(650, 450)
        Dim gr As Graphics = Graphics.FromImage(bmp)

        ' Drawing starts 10 pixels from the left and, after the reassignment below, 30 pixels
        ' down.
        Dim X As Single = 10, Y As Single = 0
        Y = 30

        Try

            ' A blank or Nothing TEXTSTRING gives a length of 0 here, so the helper is not started
            ' and nothing is drawn.
            If Len(Trim(TEXTSTRING)) > 0 Then


                Dim strFileName, strParam As String, QrImg As Bitmap

                ' For FileName "12" and text "abc" the argument is "FileName=Q12.png  |
                ' QrWords=abc", and the file read back below is QRCode_File\Q12.png. The "Q"
                ' prefix and ".png" suffix must stay the same in both places for the read to find
                ' the helper's output.
                strParam = "FileName=" & "Q" & FileName & ".png" & "  |  " & "QrWords=" & TEXTSTRING
                Using proc As Process = Process.Start(My.Computer.FileSystem.CurrentDirectory & "\QrArguGen.exe", strParam)
                    ' Process.Start returns Nothing when it starts no new process. In that case
                    ' the wait is skipped and the PNG read next is whatever is already on disk.
                    If proc IsNot Nothing Then proc.WaitForExit()
                End Using

                strFileName = My.Computer.FileSystem.CurrentDirectory & "\QRCode_File\" & "Q" & FileName & ".png"
                ' A Bitmap built from a path keeps that file locked until it is disposed, so QrImg
                ' is released right after drawing. A missing file makes this constructor throw,
                ' which lands in the message box.
                QrImg = New Bitmap(strFileName)


                ' The image is scaled to the form's current Width and Height, not to the size of
                ' the 650 by 450 target bitmap.
                gr.DrawImage(QrImg, X, Y, Me.Width, Me.Height)
                QrImg.Dispose()

            End If

        Catch ex As Exception
            ' Any failure, from a missing helper executable to an unreadable PNG, is only shown to
            ' the user. The method then carries on and disposes the graphics and bitmap.
            MsgBox(ex.Message)
        End Try

        gr.Dispose()
        bmp.Dispose()

    End Sub

    ''' <summary>
    ''' Returns at most SLenth characters of Str after trimming spaces and removing CR LF pairs. For
    ''' example, " AB " followed by CR LF loses only its leading space, because the string ends in
    ''' CR LF rather than a space. The CR LF is then removed, leaving "AB ", which SLenth 2 cuts to
    ''' "AB".
    ''' </summary>
    Public Function GetStrLenth(ByVal Str As String, ByVal SLenth As Integer) As String

        Dim RetStr As String = ""
        ' VB Trim removes spaces only, and Replace removes only a CR directly followed by an LF. A
        ' lone CR, lone LF or tab stays in and counts toward the length, and trimming runs before
        ' the removal.
        Str = Trim(Str).Replace(vbCrLf, "")
        Dim TotLenth As Integer

        TotLenth = Len(Str)

        ' A string no longer than SLenth comes back whole. An SLenth of zero returns an empty
        ' result for any longer text, and a negative SLenth makes Substring throw
        ' ArgumentOutOfRangeException.
        If TotLenth <= SLenth Then
            RetStr = Str
        Else
            RetStr = Str.Substring(0, SLenth)
        End If

        Return RetStr

    End Function

End Class
