' Code for the eInvoice form that saves and reapplies the layout of the totals grid, cancels an
' e-way bill or a whole transaction, sends a vehicle-number change, and handles many small UI
' events. Show_TotalSetup builds one setup row per totals column, and the user edits hide, display
' text and width in those rows. Save_De_Total_DataGridView4 then replaces the saved rows in
' invdm_setting01 under a key made of the master and client, and calls Show_De_Total_DataGridView4
' to read them back and apply them to the live columns. The e-way bill cancel and the vehicle
' change both fill a request template by swapping placeholder words, post it to a production or
' test endpoint chosen by a checkbox, and then scan the reply as plain text. A group box can be
' dragged with the mouse through the shared allowCoolMove and myCoolPoint fields.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp
Imports EwayBill
Imports Newtonsoft.Json

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form


    Private Sub Save_De_Total_DataGridView4()

        Dim Fld_Name As String = ""
        Dim Com_Fld_Name As String = ""
        Dim Fld_D As String()
        Dim Fld_ShortName As String = ""
        Dim Fld_SubName As String = ""
        Dim IntVal01 As Integer = 0

        Dim StrDisplay As String = ""

        ' The stored key carries the client, while the FStr01 "method" value leaves it out, so
        ' rows saved by different clients for the same master stay apart.
        Dim StrUniqueKey As String = "Total_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Dim StrUniqueKey_Method As String = "Total_Setting|-|" & Current_Master.Text
        Dim StrTable_Name = "Total_Setting"

        Dim Width_I As Integer = 0
        ' Copies the widths the user may have dragged on the live grid into the setup rows by
        ' index before saving, so the saved widths match what is on screen. This needs at least as
        ' many setup rows as there are columns.
        For I = 0 To De_Total_DataGridView4.Columns.Count - 1
            DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Width.Name).Value = De_Total_DataGridView4.Columns(I).Width
        Next
        ' The loop stops before the last row of the setup grid, as the other loops over these
        ' grids do.
        For I = 0 To DeTotal_SetupDataGridView.Rows.Count - 2
            With DeTotal_SetupDataGridView
                StrDisplay = .Rows(I).Cells(De_Total_Set_Display.Name).Value
                ' A display text of zero or one characters falls back to the database column name.
                ' For example, "" has length 0, so the DB name is stored as the caption.
                If Val(Trim(Len(StrDisplay))) <= 1 Then StrDisplay = .Rows(I).Cells(De_Total_Set_DBName.Name).Value
                Width_I = Val(.Rows(I).Cells(De_Total_Set_Width.Name).Value)

                ' Builds "Field|=|'value'" pairs joined by "|\n|". Every text value goes through
                ' SqlLiteral, while the hide, priority and width values go through Val, so they
                ' are always numeric.
                Fld_Name = " FStr01|=|'" & SqlLiteral(StrUniqueKey_Method) & "'|\n|" & " FStr02|=|'" & StrTable_Name & "'|\n|" & " FStr03|=|'" & SqlLiteral(.Rows(I).Cells(De_Total_Set_DBName.Name).Value) & "'|\n|" & " FStr04|=|'" & SqlLiteral(StrDisplay) & "'|\n|" & " FStr05|=|'" & "0" & "'|\n|" & " Int01|=|'" & Val(.Rows(I).Cells(De_Total_Set_Hide.Name).Value) & "'|\n|" & " Int02|=|'" & Val(.Rows(I).Cells(De_Total_Set_Priority.Name).Value) & "'|\n|" & " Int03|=|'" & "0" & "'|\n|" & " Int04|=|'" & Width_I & "'|\n|" & " UniqueKey|=|'" & SqlLiteral(StrUniqueKey) & "'|\n|" & " ClientID|=|'" & SqlLiteral(ClientID_Module) & "'"
            End With

            ' Element 0 of the split GetVariableName result serves as the column list and element
            ' 1 as one values tuple. Only the first row sets the column list. Each later row just
            ' appends ",(…)", which gives "VALUES (r1),(r2),…".
            If IntVal01 = 0 Then
                Com_Fld_Name = GetVariableName(Fld_Name)
                Fld_D = Com_Fld_Name.Split(New String() {"|\n|"}, StringSplitOptions.None)
                Fld_ShortName = Fld_D(0)
                Fld_SubName = "(" & Fld_D(1) & ")"
                IntVal01 = 1
            Else
                Com_Fld_Name = GetVariableName(Fld_Name)
                Fld_D = Com_Fld_Name.Split(New String() {"|\n|"}, StringSplitOptions.None)
                Fld_SubName = Fld_SubName & "," & "(" & Fld_D(1) & ")"
            End If
        Next

        Dim _TableName As String = "invdm_setting01"
        Dim DataBaseName As String = DataBaseName_Module
        Dim _Condition As String = " Where Uniquekey='" & SqlLiteral(StrUniqueKey) & "'"

        ' The delete runs first, so the insert replaces the whole saved set for this key instead
        ' of adding a second copy of every row.
        QueryShowErrorMsg(DataBaseName, "Delete  from  " & _TableName & _Condition)

        Dim _QueryInsert As String = "INSERT INTO " & LCase(_TableName) & " (" & Fld_ShortName & ") VALUES " & Fld_SubName & ""
        QueryShowErrorMsg(DataBaseName, _QueryInsert)
        MsgBox(" DATA Saved")
        ' Reloads from the table right away, so the grid shows what was actually stored.
        Show_De_Total_DataGridView4()

    End Sub

    ''' <summary>
    ''' Escapes quotes and backslashes so a value can sit inside the single quotes of the hand-built
    ''' SQL. Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(value As Object) As String
        Return MySqlHelper.EscapeString(Convert.ToString(value))
    End Function

    Private Sub Show_De_Total_DataGridView4()
        Dim ShowDatabaseName As String = DataBaseName_Module
        Dim ShowTableName As String = "invdm_setting01"
        Dim ShowWhere As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim ShowLimit As String = " "
        Dim ShowFields As String = "FStr01,FStr02,FStr03,FStr04,FStr05,Int01,Int02,Int03,Int04,UniqueKey,ClientID"
        Dim StrUniqueKey As String = "Total_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module

        ' Selects only by the same unique key that the save deletes and inserts under, so the
        ' result is exactly the last saved set for this master and client.
        ShowWhere = "SELECT " & ShowFields & "    FROM " & ShowTableName & "   Where Uniquekey='" & SqlLiteral(StrUniqueKey) & "'"
        Execute_Querry_With_Error(DataBaseName_Module, ShowWhere & ShowLimit, 1)

        Dim ColCntr1 As Integer
        Dim ColCntr As Integer

        ' The saved rows are read back through ALLDG_01_table, which is bound to the show grid
        ' here.
        DeTotal_SetupShowDataGridView.DataSource = ALLDG_01_table
        ' The list box keeps the saved column names in saved order, so FindStringExact gives a
        ' saved row's position. It matches without regard to case and returns the first hit.
        DeTotal_SetupShow_ListBox.Items.Clear()
        For I = 0 To DeTotal_SetupShowDataGridView.Rows.Count - 2
            DeTotal_SetupShow_ListBox.Items.Add(DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr03").Value)

        Next
        ColCntr1 = 0
        ColCntr = 0
        For I = 0 To DeTotal_SetupShowDataGridView.Rows.Count - 2
            ' The hide flag is copied by loop position, while the caption and width further down
            ' go to row ColCntr1.
            DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Hide.Name).Value = DeTotal_SetupShowDataGridView.Rows(I).Cells("Int01").Value
            ' ColCntr1 is a position in the saved list, yet it indexes the setup rows. This assumes
            ' the saved order still matches the current column order.
            ColCntr1 = DeTotal_SetupShow_ListBox.FindStringExact(DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr03").Value)

            If ColCntr1 <> -1 Then
                ' DeTotal_Show_ListBox holds the live column names in column order, as filled by
                ' Show_TotalSetup, so its index is the live column index. A name no longer present
                ' gives -1 and that column is left alone.
                ColCntr = DeTotal_Show_ListBox.FindStringExact(DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr03").Value)
                ' A saved hide value of 2 hides the column. Any other value falls through and
                ' restores the caption and width.
                If Val(DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Hide.Name).Value) = 2 Then
                    If ColCntr <> -1 Then De_Total_DataGridView4.Columns(ColCntr).Visible = False
                Else
                    ColCntr = DeTotal_Show_ListBox.FindStringExact(DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr03").Value)
                    DeTotal_SetupDataGridView.Rows(ColCntr1).Cells(De_Total_Set_Display.Name).Value = DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr04").Value
                    DeTotal_SetupDataGridView.Rows(ColCntr1).Cells(De_Total_Set_Width.Name).Value = DeTotal_SetupShowDataGridView.Rows(I).Cells("Int04").Value
                    If ColCntr <> -1 Then
                        Dim CheckData As String = DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr04").Value
                        ' A saved caption that still contains "De_Tot" keeps the current header,
                        ' so a column-style name is not shown as a caption.
                        If CheckData.Contains("De_Tot") Then
                        Else
                            De_Total_DataGridView4.Columns(ColCntr).HeaderText = DeTotal_SetupShowDataGridView.Rows(I).Cells("FStr04").Value
                        End If
                        ' Widths of 25 or less become 100. For example, a saved 20 gives 100 and a
                        ' saved 150 stays 150.
                        If Val(DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Width.Name).Value) > 25 Then
                            De_Total_DataGridView4.Columns(ColCntr).Width = Val(DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Width.Name).Value)
                        Else
                            De_Total_DataGridView4.Columns(ColCntr).Width = 100
                        End If

                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the setup grid and the name list from the live totals columns, one entry per column
    ''' at the same index. The save and show routines and the hide edit handler all depend on this
    ''' row-to-column match.
    ''' </summary>
    Private Sub Show_TotalSetup()
        DeTotal_SetupDataGridView.Rows.Clear()
        DeTotal_Show_ListBox.Items.Clear()
        ' Rows.Add with a count adds that many empty rows at once, which the loop then fills.
        DeTotal_SetupDataGridView.Rows.Add(De_Total_DataGridView4.Columns.Count)
        For I = 0 To De_Total_DataGridView4.Columns.Count - 1
            DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_DBName.Name).Value = De_Total_DataGridView4.Columns(I).Name
            DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Display.Name).Value = De_Total_DataGridView4.Columns(I).HeaderText
            DeTotal_SetupDataGridView.Rows(I).Cells(De_Total_Set_Width.Name).Value = De_Total_DataGridView4.Columns(I).Width

            DeTotal_Show_ListBox.Items.Add(De_Total_DataGridView4.Columns(I).Name)
        Next I

    End Sub

    Private Sub DeTotal_SetupDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeTotal_SetupDataGridView.CellContentClick
    End Sub

    ''' <summary>
    ''' A setup row's index equals its column index, so e.RowIndex picks the totals column to hide
    ''' or show.
    ''' </summary>
    Private Sub DeTotal_SetupDataGridView_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DeTotal_SetupDataGridView.CellEndEdit
        If StrComp(DeTotal_SetupDataGridView.Columns(e.ColumnIndex).Name, De_Total_Set_Hide.Name) = 0 Then
            ' The typed value is normalised through Val. For example, "2x" becomes 2 and hides the
            ' column, and any other number shows it again.
            DeTotal_SetupDataGridView.CurrentCell.Value = Val(DeTotal_SetupDataGridView.CurrentCell.Value)
            If Val(DeTotal_SetupDataGridView.CurrentCell.Value) = 2 Then
                De_Total_DataGridView4.Columns(e.RowIndex).Visible = False
            Else
                De_Total_DataGridView4.Columns(e.RowIndex).Visible = True
            End If
        End If

    End Sub

    Private Sub CloseButton_DeTotal_Setup_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton_DeTotal_Setup.Click
        ' Hides the whole settings tab control, not only the totals page.
        Setting_TabControl.Visible = False
    End Sub

    Private Sub ProductVsCustomer_GB_Enter(sender As System.Object, e As System.EventArgs) Handles ProductVsCustomer_GB.Enter
    End Sub

    Private Sub Close_Pv_Btn_Click(sender As System.Object, e As System.EventArgs) Handles Close_Pv_Btn.Click
        ProductVsCustomer_GB.Visible = False
    End Sub

    Private Sub Prev_Inv_List_GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles Prev_Inv_List_GroupBox1.Enter
    End Sub

    ''' <summary>
    ''' Asks for two separate Yes answers before any request is sent. With no e-way bill number it
    ''' only reports that none is available.
    ''' </summary>
    Private Sub Cancel_Eway_Bill_Btn_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Eway_Bill_Btn.Click

        If Len(EsayBillNo_LB.Text) > 0 Then
            Dim Msgboxstyle As Integer = 0
            Msgboxstyle = MessageBox.Show("Want to Cancel E Way No:" & EsayBillNo_LB.Text & " for Transaction No " & PPTrn_TextBox.Text, "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Msgboxstyle = vbYes Then
                Msgboxstyle = MessageBox.Show("Confirm !! Want to Cancel E Way No:" & EsayBillNo_LB.Text & " for Transaction No " & PPTrn_TextBox.Text, "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If Msgboxstyle = vbYes Then
                    Execute_Cancel_Eway_Bill()
                End If
            End If
        Else
            MessageBox.Show("Eway Bill for Transaction :" & PPTrn_TextBox.Text & " Not available", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Gets a token if needed, fills the cancel template, posts it, and if the reply says "Success"
    ''' pulls out the cancel date and stores it against this transaction.
    ''' </summary>
    Private Sub Execute_Cancel_Eway_Bill()
        ' A token of more than 10 characters is treated as present. Otherwise GET_AccessCode is
        ' called, and the later check needs more than 5 characters before going on.
        If Len(Trim(EW_access_token.Text)) > 10 Then
        Else
            GET_AccessCode()
        End If
        Dim IntVal01 As Integer = 0
        Dim Resp_string As String = ""

        If Len(EW_access_token.Text) > 5 Then
            ' Starts each time from the untouched template in Cancel_EwayBill_RT, so the
            ' placeholder words are always present to be replaced.
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_RT.Text
            EW_userGstin.Text = Trim(CompanyAddressGSTNO_Module)
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_Pass_RT.Text.Replace("MM_Token", EW_access_token.Text)
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_Pass_RT.Text.Replace("MM_USER_GST_NO", EW_userGstin.Text)
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_Pass_RT.Text.Replace("MM_EWAYBILL_NO", EsayBillNo_LB.Text)
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_Pass_RT.Text.Replace("MM_REASON", Eway_Cancel_Reason_Cbx.Text)
            Cancel_EwayBill_Pass_RT.Text = Cancel_EwayBill_Pass_RT.Text.Replace("MM_REMARKS", Eway_Cancel_Remarks_Cbx.Text)
            MsgBox(Cancel_EwayBill_Pass_RT.Text)
            ' The checkbox decides between the production and the test endpoint. Both go through
            ' Gsp_Url and the same EwayBillModule call.
            If GSP_Production_Enable_Cbx.Checked Then
                Resp_string = EwayBillModule.Generate_EWay_Bills_Master_India(Cancel_EwayBill_Pass_RT.Text, Gsp_Url("https://pro.mastersindia.co/ewayBillCancel"))
            Else
                Resp_string = EwayBillModule.Generate_EWay_Bills_Master_India(Cancel_EwayBill_Pass_RT.Text, Gsp_Url("https://clientbasic.mastersindia.co/ewayBillCancel"))
            End If

            MsgBox(Resp_string)
            If Len(Resp_string) > 0 Then
                Get_Eway_Bill_Details_RT.Text = Resp_string
                ' Success is judged by a plain substring match on the reply text, not by parsing
                ' JSON.
                If Resp_string.Contains("Success") Then
                    IntVal01 = 1
                End If
            End If

        End If
        If IntVal01 = 1 Then
            Dim Resp_json As String = Resp_string
            Dim CheckValue As String = ""
            Dim Srch_st As String = """:""https:"
            ' Strips the wrapper names and braces, then splits on commas, so each piece ends up as
            ' "key:value" with the quotes removed.
            Resp_json = Resp_json.Replace("results", "").Replace(":{", "").Replace("message", "")
            Resp_json = Resp_json.Replace(Srch_st, ":" & "JOHNDOE" & ">>")

            Dim keyvalues As String() = Resp_json.Replace("{", "").Replace("}", "").Replace("""", "").Split(",")
            Dim dictionary As Dictionary(Of String, String) = New Dictionary(Of String, String)()

            Dim s As String = "ABCDEFGHIJKLMNOP"
            Dim t As String = "DEF"
            Dim idx As Integer = s.IndexOf(t)
            Dim idx1 As Integer = 0
            Dim Idx2 As Integer = 0
            Dim Idx3 As Integer = 0
            Dim Idx4 As Integer = 0

            ' Clearing the label fires its TextChanged handler, which hides the cancel-date labels
            ' until a date is found.
            EsayBillCancelDt_LB.Text = ""
            For Each item In keyvalues
                s = item
                ' Only the first piece that contains "cancelDate" is used. For example,
                ' "cancelDate:X" leaves "X" in the label.
                If idx1 = 0 Then
                    t = "cancelDate"
                    idx = s.IndexOf(t)
                    If idx <> -1 Then
                        EsayBillCancelDt_LB.Text = s.Replace(t & ":", "")
                        idx1 = 1
                    End If
                End If
            Next
            ' More than 5 characters is taken to mean that a date was found. Only then is the
            ' database updated.
            If Len(EsayBillCancelDt_LB.Text) > 5 Then
                ' The row key is GSTIN|-|year|-|client|-|company|-|master|-|Val(De_No). It must
                ' match how the gst_e_invewb row was keyed when it was written.
                Dim StrUniqueKey_GST_E_InvEwb As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)

                Dim CompID As String = Trim(CompanyAddressGSTNO_Module)
                Dim ewbnoCol As String = ""
                Dim Uniquekey As String = CompID & "|-|" & StrUniqueKey_GST_E_InvEwb
                Dim Updated_Columns As Integer = 1
                Dim UPDT_Fields As String = ""
                Dim UPDT_Values As String = ""
                Dim Whr_Qry As String = ""
                Dim Upadte_Columns As String = "CancelDate_Waybill|=|'" & SqlLiteral(EsayBillCancelDt_LB.Text) & "'"
                Dim com_Flds As String = GetVariableName(Upadte_Columns)
                Dim Fld_D As String() = com_Flds.Split(New String() {"|\n|"}, StringSplitOptions.None)
                Dim Fld_Short As String = Fld_D(0)
                Dim Fld_Sub As String = Fld_D(1)
                Dim DataBaseName As String = DataBaseName_Module
                Dim Table_Name As String = " gst_e_invewb "
                Dim ON_Commit As Integer = 0

                ' Turns "CancelDate_Waybill|=|'…'" into "CancelDate_Waybill='…'", which is the SET
                ' text passed to UpdateDataMySqlNoPrompt.
                Fld_Short = Upadte_Columns.Replace("|=|", "=")
                Fld_Short = Fld_Short.Replace("|\n|", ",")
                Whr_Qry = " Where UniqueKey='" & SqlLiteral(Uniquekey) & "'"
                UpdateDataMySqlNoPrompt(DataBaseName, Table_Name, Fld_Short, Whr_Qry)

            End If


        End If


    End Sub

    Private Sub EsayBillCancelDt_LB_Click(sender As System.Object, e As System.EventArgs) Handles EsayBillCancelDt_LB.Click

    End Sub

    ''' <summary>
    ''' Hides the "cancelled" label first and shows it again only when there is a date longer than 5
    ''' characters, so clearing the date also clears the cancelled marker.
    ''' </summary>
    Private Sub EsayBillCancelDt_LB_TextChanged(sender As System.Object, e As System.EventArgs) Handles EsayBillCancelDt_LB.TextChanged
        Cancel_EwayBill_LB.Visible = False
        If Len(EsayBillCancelDt_LB.Text) > 5 Then
            EsayBillCancelDt_LB.Visible = True
            EsayBillCancelDt_LB_Info.Visible = True
            Cancel_EwayBill_LB.Visible = True
        Else
            EsayBillCancelDt_LB.Visible = False
            EsayBillCancelDt_LB_Info.Visible = False
        End If
    End Sub

    Private Sub EsayBillCancelDt_LB_Info_Click(sender As System.Object, e As System.EventArgs) Handles EsayBillCancelDt_LB_Info.Click

    End Sub

    Private Sub Label86_Click(sender As System.Object, e As System.EventArgs) Handles Label86.Click

    End Sub

    ''' <summary>
    ''' Records where inside the group box the mouse went down. MouseMove uses this offset and
    ''' MouseUp clears allowCoolMove.
    ''' </summary>
    Private Sub ProductVsCustomer_GB_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ProductVsCustomer_GB.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' When an e-invoice IRN exists, the visible Cancel_Panel is taken as the sign that the
    ''' e-invoice was cancelled, and only then may the transaction be cancelled. Without an
    ''' e-invoice it goes straight to cancelling.
    ''' </summary>
    Private Sub Inv_Cancel_Btn_Click(sender As System.Object, e As System.EventArgs) Handles Inv_Cancel_Btn.Click
        If GST_E_Invoice_CB.Checked And Len(EINV_IRN_RT.Text) > 3 Then
            If Cancel_Panel.Visible Then
                Do_Cancellation()
            Else
                MessageBox.Show("Generated E-Invoice Not Cancelled yet! First Cancel Generated E-Invoice and Try Again to Cancel this Transacation")
            End If
        Else
            Do_Cancellation()
        End If
    End Sub

    Private Sub Do_Cancellation()
        Dim StrMasterName As String = Current_Master.Text.Replace("Transaction-", "")
        Dim Msgboxstyle As Integer = 0
        Msgboxstyle = MessageBox.Show("Want to cancel " & StrMasterName & ":" & PPTrn_TextBox.Text, "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Msgboxstyle = vbYes Then
            Msgboxstyle = MessageBox.Show("Confirm !! Want to cancel " & StrMasterName & ":" & PPTrn_TextBox.Text, "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Msgboxstyle = vbYes Then
                ' The name is set to "CANCELLED" after the recalculation and before
                ' PrintView_or_Save(2), so that call sees the marked record.
                NewButtonExecute(2)
                De_Calculate()
                De_Name_TB.Text = "CANCELLED"
                PrintView_or_Save(2)
                ' RunWorkerAsync throws if the worker is still running, so it starts only when
                ' IsBusy is false and stock validation is selected.
                If De_StockValidated_Yes_RadioButton.Checked And Not ALLView.PubBackgroundWorker1.IsBusy Then ALLView.PubBackgroundWorker1.RunWorkerAsync()
            End If
        End If

    End Sub

    Private Sub ChangeVeh_Btn_Click(sender As System.Object, e As System.EventArgs) Handles ChangeVeh_Btn.Click

        ' Starts from the template each time, then swaps each "em-" placeholder for the value in
        ' the matching control.
        EwayGet_Main_Items_RT.Text = Change_Vehicle_RichTextBox.Text

        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-access_token", EW_access_token.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-userGstin", EW_userGstin.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-ewayBillNo", EsayBillNo_LB.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-vehicle_number", EW_vehicle_number.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-vehicle_type", EW_vehicle_type.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-place_of_consignor", EW_place_of_consignor.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-state_of_consignor", EW_state_of_consignor.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-transporter_document_number", EW_Transporter_document_number.Text)
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-transporter_document_date", EW_Transporter_document_date_TB.Text)
        ' The provider takes the mode as 1 Road, 2 Rail, 3 Air, 4 Ship: the list's order.
        EwayGet_Main_Items_RT.Text = EwayGet_Main_Items_RT.Text.Replace("em-transportation_mode", If(EW_transportation_mode.FindStringExact(Trim(EW_transportation_mode.Text)) >= 0, CStr(EW_transportation_mode.FindStringExact(Trim(EW_transportation_mode.Text)) + 1), EW_transportation_mode.Text))

        Dim Resp_string As String = ""
        Dim ExecutionStatus As Integer = 0
        ExecutionStatus = MsgBox("Change Vehicle No - Execute ", MsgBoxStyle.YesNo)
        ' Declining leaves Resp_string empty, so nothing is posted and the message box below shows
        ' an empty reply.
        If ExecutionStatus = vbYes Then
            If GSP_Production_Enable_Cbx.Checked Then
                Resp_string = EwayBillModule.Generate_EWay_Bills_Master_India(EwayGet_Main_Items_RT.Text, Gsp_Url("https://pro.mastersindia.co/updateVehicleNumber"))
            Else
                Resp_string = EwayBillModule.Generate_EWay_Bills_Master_India(EwayGet_Main_Items_RT.Text, Gsp_Url("https://clientbasic.mastersindia.co/updateVehicleNumber"))
            End If

        End If
        MsgBox(Resp_string)
        ' Success here means the reply contains the text of StatusSuccess_LB.
        If Resp_string.Contains(StatusSuccess_LB.Text) Then
            ' Resp_string is reused to hold the Yes/No reply, which is then compared with vbYes.
            Resp_string = MsgBox("You Want to Download the E way Bill", MsgBoxStyle.YesNo)
            If Resp_string = vbYes Then
                Dim EwaynoUrl As String = EsayBill_URL_RT.Text
                If EW_SinglePagePrint_CB.Checked Then
                    ' For single-page printing the link is rewritten, so "…/detail…" becomes
                    ' "…/compact…".
                    EwaynoUrl = EwaynoUrl.Replace("detail", "compact")
                End If
                OpenWithStartInfo(EwaynoUrl)
            End If


        Else

        End If

    End Sub

    Private Sub PPTrn_TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PPTrn_TextBox.TextChanged
        ANo_Label.Text = PPTrn_TextBox.Text
    End Sub

    Private Sub De_Total_DataGridView4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles De_Total_DataGridView4.CellContentClick

    End Sub

    Private Sub De_Total_DataGridView4_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles De_Total_DataGridView4.CellEndEdit
        Dim Rowcell As Integer = e.RowIndex
        Dim colcell As Integer = e.ColumnIndex
        ' Only an edit to the TCS percent column in the first row triggers a recalculation. The
        ' value is normalised through Val first, so for example "1.5%" becomes 1.5.
        If StrComp(De_Total_DataGridView4.Columns(colcell).Name, De_Tot_TCS_Percent.Name) = 0 And Rowcell = 0 Then
            De_Total_DataGridView4.CurrentCell.Value = Val(De_Total_DataGridView4.CurrentCell.Value)
            De_Calculate()
        End If
    End Sub

    Private Sub De_RD_Customer_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles De_RD_Customer.CheckedChanged
        Check_Customer_Vendor()
    End Sub

    Private Sub De_RD_Vendor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles De_RD_Vendor.CheckedChanged
        Check_Customer_Vendor()
    End Sub

    ''' <summary>
    ''' Both radio buttons call this, so the label and the party list follow whichever one ends up
    ''' checked.
    ''' </summary>
    Private Sub Check_Customer_Vendor()
        If De_RD_Vendor.Checked Then
            CV_Label.Text = "Vendor"
        Else
            CV_Label.Text = "Customer"
        End If
        ' The party list follows the switch (not while the designer sets the default).
        If IsHandleCreated Then Fill_CustomerDATA() : ShowHelpSetting(1)
    End Sub

    Private Sub ProductVsCustomer_GB_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ProductVsCustomer_GB.MouseMove
        If (allowCoolMove) Then
            With ProductVsCustomer_GB
                ' Moves the box by how far the pointer has moved from the grab point. For example,
                ' a grab at (10,5) and a move event at (14,9) shift the box by (4,4), which puts
                ' the grab point back under the pointer.
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)

            End With
        End If
    End Sub

    Private Sub De_Auto_SLNo_CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles De_Auto_SLNo_CheckBox.CheckedChanged

    End Sub

    Private Sub De_StockValidated_Yes_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles De_StockValidated_Yes_RadioButton.CheckedChanged
        If De_StockValidated_Yes_RadioButton.Checked Then
        End If
    End Sub

    Private Sub Previous_Line_Data_Group_Enter(sender As System.Object, e As System.EventArgs) Handles Previous_Line_Data_Group.Enter
    End Sub

    Private Sub ProductVsCustomer_GB_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ProductVsCustomer_GB.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub EW_vehicle_number_StyleChanged(sender As System.Object, e As System.EventArgs) Handles EW_vehicle_number.StyleChanged
    End Sub

    Private Sub De_Item_Main_Generator_DG_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles De_Item_Main_Generator_DG.DataError

    End Sub

    Private Sub Previous_Line_Data_Group_Click(sender As System.Object, e As System.EventArgs) Handles Previous_Line_Data_Group.Click
        Previous_Line_Data_Group.Visible = False
    End Sub

    Private Sub Cancel_irn_RB_C_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Cancel_irn_RB_C_0.CheckedChanged
        If Cancel_irn_RB_C_0.Checked Then
            ' eway_cancel_No_CBx keeps the chosen scope as a number: 0 for e-invoice only, 1 for
            ' e-way bill only, 2 for both, and -1 for none.
            eway_cancel_No_CBx.Text = 0
            CancelIRN_Btn.Text = "Cancel only E-Invoice"
        End If
        Enable_Canecl_Validate()
    End Sub

    Private Sub Cancel_irn_RB_C_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Cancel_irn_RB_C_1.CheckedChanged
        If Cancel_irn_RB_C_1.Checked Then
            eway_cancel_No_CBx.Text = 1
            CancelIRN_Btn.Text = "Cancel only E-Way Bill"
        End If
        Enable_Canecl_Validate()
    End Sub

    Private Sub Cancel_irn_RB_C_2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Cancel_irn_RB_C_2.CheckedChanged
        If Cancel_irn_RB_C_2.Checked Then
            eway_cancel_No_CBx.Text = 2
            CancelIRN_Btn.Text = "Cancel Both E Way Bill and E-Invoice "

        End If
        Enable_Canecl_Validate()
    End Sub

    ''' <summary>
    ''' Unlike the other three options, this one updates the button only while it is checked. The
    ''' option being checked in its place makes its own call.
    ''' </summary>
    Private Sub Cancel_irn_RB_None_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Cancel_irn_RB_None.CheckedChanged
        If Cancel_irn_RB_None.Checked Then
            eway_cancel_No_CBx.Text = -1
            Enable_Canecl_Validate()
        End If
    End Sub

    ''' <summary>
    ''' Enables the cancel button for any chosen scope and disables it only when "None" is checked.
    ''' </summary>
    Private Sub Enable_Canecl_Validate()
        CancelIRN_Btn.Enabled = True
        If Val(cancel_reason_No_TB.Text) >= 0 And Len(Trim(cancel_remarks_CBx.Text)) > 5 Then
        End If
        If Cancel_irn_RB_None.Checked Then
            CancelIRN_Btn.Enabled = False
        End If
    End Sub

    Private Sub CancelIRN_Btn_Click(sender As System.Object, e As System.EventArgs) Handles CancelIRN_Btn.Click
        ' The call always receives 2. The scope picked with the radio buttons is kept in the
        ' controls set above.
        Execute_Cancel_Einvoice_IRN(2)
    End Sub

    Private Sub Previous_Line_Data_DG_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Previous_Line_Data_DG.CellContentClick

    End Sub

End Class
