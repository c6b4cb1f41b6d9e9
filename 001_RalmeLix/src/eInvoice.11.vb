Imports MySql.Data.MySqlClient

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the open GST invoice to an external e-invoice helper program after checking that it is
    ''' eligible, with the user's consent at each step. It first looks up whether an IRN already
    ''' exists for this document's key, and goes on only when that lookup returns 1. It then checks
    ''' the buyer or export fields, asks twice for confirmation and tests the network. After that it
    ''' saves the document and makes sure an access token exists. Finally it builds a
    ''' "|*|"-delimited argument string and starts the helper. When the eligibility test fails, it
    ''' explains which field is missing instead.
    ''' </summary>
    Private Sub GST_Invoice_Generate()
        ' Starts at 1 so that, when the e-invoice box is unchecked, no lookup runs and the
        ' following equality test still passes.
        Dim GetIRNExist_Imp_Import As Integer = 1
        If GST_E_Invoice_CB.Checked = True Then 'gst e invoiceplugin
            Dim Irn_Searh As String
            ' The key joins six parts with "|-|"; Val turns a document number of "0042" into 42,
            ' and text that is not a number into 0.
            Irn_Searh = CompanyAddressGSTNO_Module & "|-|" & Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
            GetIRNExist_Imp_Import = Check_Irn_Available(Irn_Searh)

        End If

        If GetIRNExist_Imp_Import = 1 Then
            If GST_E_Invoice_CB.Checked = True Or GST_DC_EWay_Bill.Checked = True Then 'gst e invoiceplugin
                ' VB's And binds tighter than Or, so this reads as two alternatives: a 123
                ' document with a 15-character buyer GST number, or a 456 document whose country
                ' code is longer than one character.
                If (GST_E_Invoice_CB.Checked = True) And (EInv_CheckMain.Checked = True) And (Len(Trim(Buyer_GST_No.Text)) = 15) And (BSSorEED = 123) Or (GST_E_Invoice_CB.Checked = True) And (EInv_CheckMain.Checked = True) And (BSSorEED = 456) And (Len(Trim(ED_country_code.Text)) > 1) Then
                    ' Runs only when no IRN is shown yet and the first totals row has a positive
                    ' gross total, so empty or zero invoices are never sent.
                    If Len(EINV_IRN_RT.Text) = 0 And Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Gross_Total.Name).Value) > 0 Then
                        Fill_GST_Irn_Details()
                        Dim MsgResult = MsgBox(" Do you want to Execute  E Invoice ", vbYesNo)
                        If MsgResult = vbYes Then
                            Dim Y As Integer = 0
                            ' Y becomes 1 only when a network is present and the ping succeeds; a
                            ' ping that throws is treated the same as no connection.
                            If My.Computer.Network.IsAvailable Then
                                Try
                                    If My.Computer.Network.Ping(Gsp_Host("www.Google.com")) Then
                                        Y = 1
                                    Else
                                        MsgBox("\\ Computer is not connected with Internet //")
                                    End If
                                Catch ex As Exception
                                    MsgBox("\\ Computer is not connected with Internet //")
                                End Try
                            Else
                                MsgBox("Computer is not connected with Internet")
                            End If
                            If Y = 1 Then
                                MsgResult = MsgBox("  Confirm !!! Do you want to Execute this " & TabPage1.Text & " No: " & PPTrn_TextBox.Text & " to E Invoice ", vbYesNo)
                                If MsgResult = vbYes Then
                                    ' An IRN that appears during the prompts blocks the save. The
                                    ' token and helper steps below still run.
                                    If Len(Trim(EINV_IRN_RT.Text)) > 0 Then
                                        MsgBox("IRN Created Data Not Savedf - IRN ->>>  GST - E- Invoice Processing ")
                                    Else
                                        Save_For_E_Invoice_Or_DC()
                                        ' The timer is switched on only on the fresh-save path.
                                        GST_Irn_Timer.Enabled = True
                                    End If
                                    ' A token longer than 10 characters is kept; a shorter or
                                    ' empty one causes GET_AccessCode to run first.
                                    If Len(Trim(EW_access_token.Text)) > 10 Then
                                    Else
                                        GET_AccessCode()
                                    End If
                                    Try
                                        Dim uniqueid As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
                                        ' The fields are positional, so the helper depends on
                                        ' their order; keep it when adding fields.
                                        Dim Argu As String = "E-INvoice" & "|*|" & "Sandbox" & "|*|" & Access_Token_Module & "|*|" & "Data2" & "|*|" & DataBaseName_Module & "|*|" & _host & "|*|" & "|*|" & _port & "|*|" & _user & "|*|" & ClientID_Module & "|*|" & CompanyID_Module & "|*|" & uniqueid & "|*|" &
                                       Td_document_type.Text & "|*|" & Td_supply_type.Text & "|*|" & Td_charge_type.Text & "|*|" & Td_Igst_on_intra.Text & "|*|" & Trim(CompanyAddressGSTNO_Module) & "|*|" & Trim(Field_for_Einvoice_RTB.Text)
                                        ' The production string is the sandbox string rebuilt with
                                        ' only its second field changed.
                                        If GSP_Production_Enable_Cbx.Checked = True Then
                                            Argu = "E-INvoice" & "|*|" & "Production" & "|*|" & Access_Token_Module & "|*|" & "Data2" & "|*|" & DataBaseName_Module & "|*|" & _host & "|*|" & "|*|" & _port & "|*|" & _user & "|*|" & ClientID_Module & "|*|" & CompanyID_Module & "|*|" & uniqueid & "|*|" &
                                      Td_document_type.Text & "|*|" & Td_supply_type.Text & "|*|" & Td_charge_type.Text & "|*|" & Td_Igst_on_intra.Text & "|*|" & Trim(CompanyAddressGSTNO_Module) & "|*|" & Trim(Field_for_Einvoice_RTB.Text)
                                        End If
                                        ' Other_Data_RT is always appended last, after whichever
                                        ' environment string was chosen.
                                        Argu = Argu & "|*|" & Trim(Other_Data_RT.Text)
                                        Copy_RichTextBox.Text = Argu
                                        ' The database password goes to the helper in its environment (MYSQL_PWD), not on
                                        ' its command line: its place in the arguments stays empty.
                                        Dim Helper As New ProcessStartInfo(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "GST_E_Invoice_MI_EMas.exe"), Argu)
                                        Helper.EnvironmentVariables("MYSQL_PWD") = _pass
                                        ' .NET applies EnvironmentVariables only when
                                        ' UseShellExecute is False.
                                        Helper.UseShellExecute = False
                                        ' The helper is started without waiting, and its result is
                                        ' not read here.
                                        Process.Start(Helper)
                                    Catch ex As Exception
                                        MsgBox(ex.Message)
                                    End Try
                                End If
                            End If
                        End If
                    End If
                Else 'Not executeable
                    ' Both export and GST-length messages can be shown, because the two checks are
                    ' independent.
                    If BSSorEED = 456 And EInv_CheckMain.Checked = True And Len(Trim(ED_country_code.Text)) <= 1 Then
                        MessageBox.Show(" Country Code is mandatory for export transactions ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If

                    If BSSorEED = 123 And Len(Trim(Buyer_GST_No.Text)) <> 15 Then
                        MsgBox("Check Length of GST Number Entered.")
                    Else

                    End If
                End If
            End If
        End If
    End Sub


End Class
