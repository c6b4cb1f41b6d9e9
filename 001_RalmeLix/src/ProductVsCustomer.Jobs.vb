' Product Vs Customer ("Customer Inward and Outward"): for one customer, each product's quantity
' received from (inward) and sent to (outward) the customer in a month, from the item lines of
' the transactions ticked as inward / outward in the setting box.
Partial Public Class ProductVsCustomer
    Inherits System.Windows.Forms.Form

    Private ReadOnly Property PVC_SettingKey As String
        Get
            Return ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|Setting_Report_GroupBox"
        End Get
    End Property

    Private Sub ProductVsCustomer_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = Form1.Icon
        Setting_Report_GroupBox.Visible = False
        Set_Inward_CheckedListBox.Items.Clear()
        Set_Outward_CheckedListBox.Items.Clear()
        For Each Itm As ToolStripItem In Form1.TransactionToolStripMenuItem.DropDown.Items
            Set_Inward_CheckedListBox.Items.Add(Itm.Text)
            Set_Outward_CheckedListBox.Items.Add(Itm.Text)
        Next
        Try
            For Each R As DataRow In Param_Table("SELECT FStr02, FStr03 FROM invdm_setting01 WHERE UniqueKey=@p0", PVC_SettingKey).Rows
                Dim L As CheckedListBox = If(R("FStr02").ToString = "Inward", Set_Inward_CheckedListBox, Set_Outward_CheckedListBox)
                Dim I As Integer = L.Items.IndexOf(R("FStr03").ToString)
                If I <> -1 Then L.SetItemChecked(I, True)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        YearMonth_ComboBox.Items.Clear()
        Dim M As Date = If(IsDate(Start_Financial_Year_Module), CDate(Start_Financial_Year_Module), New Date(Today.Year, 1, 1))
        For K = 0 To 11
            YearMonth_ComboBox.Items.Add(M.AddMonths(K).ToString("yyyy.MM"))
        Next
        pv_monthyear_dtp.Value = New Date(Today.Year, Today.Month, 1)
    End Sub

    Private Function PVC_Checked(L As CheckedListBox) As List(Of String)
        Dim T As New List(Of String)
        For Each S In L.CheckedItems
            T.Add("Transaction-" & S.ToString)
        Next
        Return T
    End Function

    ''' <summary>Item lines of the customer (and product, when given) in the inward / outward
    ''' transactions up to ToDate, with Way = 1 for inward and 2 for outward.</summary>
    Private Function PVC_Lines(CustCode As String, ItemCode As String, ToDate As Date) As DataTable
        Dim Inw As List(Of String) = PVC_Checked(Set_Inward_CheckedListBox)
        Dim Outw As List(Of String) = PVC_Checked(Set_Outward_CheckedListBox)
        Dim Pars As New List(Of Object) From {Trim(CustCode), ToDate.Date, ClientID_Module, CompanyID_Module}
        Dim InL As New List(Of String), OutL As New List(Of String)
        For Each T In Inw : InL.Add("@p" & Pars.Count) : Pars.Add(T) : Next
        For Each T In Outw : OutL.Add("@p" & Pars.Count) : Pars.Add(T) : Next
        If InL.Count = 0 Then InL.Add("NULL")
        If OutL.Count = 0 Then OutL.Add("NULL")
        Dim SQL As String = "SELECT Dated, No_, ItemCode, ItemName, Hsn_Code, Quantity, Transaction_1, CASE WHEN Transaction_1 IN (" & String.Join(",", InL) & ") THEN 1 ELSE 2 END AS Way FROM " & Trim(emd_transaction_items_Module) &
            " WHERE CV_Code=@p0 AND Dated<=@p1 AND ClientID=@p2 AND CompanyID=@p3 AND (Transaction_1 IN (" & String.Join(",", InL) & ") OR Transaction_1 IN (" & String.Join(",", OutL) & "))"
        If Len(Trim(ItemCode)) > 0 Then SQL &= " AND ItemCode=@p" & Pars.Count : Pars.Add(Trim(ItemCode))
        Return Param_Table(SQL & " ORDER BY Dated, No_", Pars.ToArray)
    End Function

    ''' <summary>Pvc_DG: per product of the customer, opening before the month, inward, outward and closing of the month.</summary>
    Private Sub pvShow_Button_Click(sender As Object, e As EventArgs) Handles pvShow_Button.Click, Refresh_PVS.Click
        If Len(Trim(Cust_ID.Text)) = 0 Then MsgBox("Customer Code needed") : Exit Sub
        Dim First As New Date(pv_monthyear_dtp.Value.Year, pv_monthyear_dtp.Value.Month, 1)
        Dim dt As DataTable
        Try
            dt = PVC_Lines(Cust_ID.Text, "", First.AddMonths(1).AddDays(-1))
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Pvc_DG.Rows.Clear()
        Dim Rows As New Dictionary(Of String, Integer)
        For Each R As DataRow In dt.Rows
            Dim Code As String = R("ItemCode").ToString
            If Not Rows.ContainsKey(Code) Then
                Rows(Code) = Pvc_DG.Rows.Add(Rows.Count + 1, Code, R("ItemName"), R("Hsn_Code"), First.ToString("yyyy.MM"), MonthStkControl_CBx.Checked, 0, 0, 0, 0, 0)
            End If
            With Pvc_DG.Rows(Rows(Code))
                Dim Q As Double = Val(R("Quantity").ToString) * If(Val(R("Way")) = 1, 1, -1)
                If CDate(R("Dated")) < First Then
                    .Cells(pv_opening.Name).Value = Val(.Cells(pv_opening.Name).Value) + Q
                ElseIf Q >= 0 Then
                    .Cells(pv_inward.Name).Value = Val(.Cells(pv_inward.Name).Value) + Q
                Else
                    .Cells(pv_outward.Name).Value = Val(.Cells(pv_outward.Name).Value) - Q
                End If
                .Cells(pv_closing.Name).Value = Val(.Cells(pv_opening.Name).Value) + Val(.Cells(pv_inward.Name).Value) - Val(.Cells(pv_outward.Name).Value)
            End With
        Next
    End Sub

    ''' <summary>The View button of a Pvc_DG row: that product's inward and outward entries of the month in InOut_DG.</summary>
    Private Sub Pvc_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Pvc_DG.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> pv_view.Index OrElse Pvc_DG.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Dim First As New Date(pv_monthyear_dtp.Value.Year, pv_monthyear_dtp.Value.Month, 1)
        RP_CVCode_TextBox.Text = Cust_ID.Text
        RP_ItemCode_TextBox.Text = Pvc_DG.Rows(e.RowIndex).Cells(pv_product_code.Name).Value
        RP_From_DateTimePicker.Value = First
        RP_To_DateTimePicker.Value = First.AddMonths(1).AddDays(-1)
        RP_GridViewButton_Click(sender, e)
        TabControl1.SelectedTab = TabPage2
    End Sub

    ''' <summary>InOut_DG: inward entries on the left, outward on the right, row by row, for the
    ''' customer and product of the filter and the period, with a totals row.</summary>
    Private Sub RP_GridViewButton_Click(sender As Object, e As EventArgs) Handles RP_GridViewButton.Click
        If Len(Trim(RP_CVCode_TextBox.Text)) = 0 Then MsgBox("Customer Code needed") : Exit Sub
        Dim dt As DataTable
        Try
            dt = PVC_Lines(RP_CVCode_TextBox.Text, RP_ItemCode_TextBox.Text, RP_To_DateTimePicker.Value)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        InOut_DG.Rows.Clear()
        Dim NextRow() As Integer = {0, 0}
        Dim Tot() As Double = {0, 0}
        For Each R As DataRow In dt.Rows
            If CDate(R("Dated")) < RP_From_DateTimePicker.Value.Date Then Continue For
            Dim W As Integer = Val(R("Way")) - 1
            If NextRow(W) >= InOut_DG.Rows.Count - If(InOut_DG.AllowUserToAddRows, 1, 0) Then InOut_DG.Rows.Add(1)
            Dim C As Integer = W * 4
            InOut_DG.Rows(NextRow(W)).Cells(C).Value = CDate(R("Dated")).ToString("dd-MM-yyyy")
            InOut_DG.Rows(NextRow(W)).Cells(C + 1).Value = R("No_")
            InOut_DG.Rows(NextRow(W)).Cells(C + 2).Value = R("ItemName").ToString & " (" & R("Transaction_1").ToString.Replace("Transaction-", "") & ")"
            InOut_DG.Rows(NextRow(W)).Cells(C + 3).Value = Val(R("Quantity").ToString)
            Tot(W) += Val(R("Quantity").ToString)
            NextRow(W) += 1
        Next
        Dim T As Integer = InOut_DG.Rows.Add("", "", "Total", Tot(0), "", "", "Total", Tot(1))
        InOut_DG.Rows(T).DefaultCellStyle.BackColor = Color.Orange
    End Sub

#Region "Customer pick"
    ''' <summary>Enter in the name box lists the matching customers (from the start of the name,
    ''' or any part when Search_CVNameAnyPart_CB is ticked) in CustListGroupBox2.</summary>
    Private Sub De_Name_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Name_TB.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim Pattern As String = If(Search_CVNameAnyPart_CB.Checked, "%", "") & Trim(De_Name_TB.Text) & "%"
        Cust_DataGridView.DataSource = Param_Table("SELECT ID, Customer_Name FROM dm_customertable WHERE ClientId=@p0 AND Customer_Name LIKE @p1 ORDER BY Customer_Name", ClientID_Module, Pattern)
        CustListGroupBox2.Visible = True
        CustListGroupBox2.BringToFront()
        Cust_DataGridView.BringToFront()
    End Sub

    Private Sub Cust_DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Cust_DataGridView.CellDoubleClick
        If e.RowIndex < 0 OrElse Cust_DataGridView.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Cust_ID.Text = Cust_DataGridView.Rows(e.RowIndex).Cells("ID").Value.ToString
        De_Name_TB.Text = Cust_DataGridView.Rows(e.RowIndex).Cells("Customer_Name").Value.ToString
        CustListGroupBox2.Visible = False
    End Sub

    Private Sub CustomerList_Close_Button_Click(sender As Object, e As EventArgs) Handles CustomerList_Close_Button.Click
        CustListGroupBox2.Visible = False
    End Sub
#End Region

#Region "Clone"
    Private Sub Clone_Pvs_Click(sender As Object, e As EventArgs) Handles Clone_Pvs.Click
        Clone_GroupBox.Visible = True
        Clone_GroupBox.BringToFront()
    End Sub

    Private Sub Clone_GroupBox_Close_Btn_Click(sender As Object, e As EventArgs) Handles Clone_GroupBox_Close_Btn.Click
        Clone_GroupBox.Visible = False
    End Sub

    Private Sub YearMonth_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles YearMonth_ComboBox.SelectedIndexChanged
        Clone_Format_Btn.Enabled = YearMonth_ComboBox.SelectedIndex <> -1
        Clone_Closing_Btn.Enabled = Clone_Format_Btn.Enabled
    End Sub

    ''' <summary>Copies the product rows to the month chosen: Format keeps only the product list,
    ''' With Closing also carries each closing quantity over as the new opening.</summary>
    Private Sub Clone_Rows(WithClosing As Boolean)
        If YearMonth_ComboBox.SelectedIndex = -1 Then Exit Sub
        For Each R As DataGridViewRow In Pvc_DG.Rows
            If R.IsNewRow Then Continue For
            Dim Opening As Double = If(WithClosing, Val(R.Cells(pv_closing.Name).Value), 0)
            R.Cells(pv_mmyyyy.Name).Value = YearMonth_ComboBox.Text
            R.Cells(pv_opening.Name).Value = Opening
            R.Cells(pv_inward.Name).Value = 0
            R.Cells(pv_outward.Name).Value = 0
            R.Cells(pv_closing.Name).Value = Opening
        Next
        Clone_GroupBox.Visible = False
    End Sub

    Private Sub Clone_Format_Btn_Click(sender As Object, e As EventArgs) Handles Clone_Format_Btn.Click
        Clone_Rows(False)
    End Sub

    Private Sub Clone_Closing_Btn_Click(sender As Object, e As EventArgs) Handles Clone_Closing_Btn.Click
        Clone_Rows(True)
    End Sub
#End Region

#Region "Setting box"
    Private Sub RP_SettingButton_Click(sender As Object, e As EventArgs) Handles RP_SettingButton.Click, RM_Setting_View.Click
        Setting_Report_GroupBox.Visible = Not Setting_Report_GroupBox.Visible
        Setting_Report_GroupBox.BringToFront()
    End Sub

    Private Sub Close_PRS_Btn_Click(sender As Object, e As EventArgs) Handles Close_PRS_Btn.Click
        Setting_Report_GroupBox.Visible = False
    End Sub

    ''' <summary>Keeps the ticked inward / outward transactions, one row each, under this form's key.</summary>
    Private Sub Save_PRS_Btn_Click(sender As Object, e As EventArgs) Handles Save_PRS_Btn.Click
        Try
            If Param_Execute("DELETE FROM invdm_setting01 WHERE UniqueKey=@p0", PVC_SettingKey) < 0 Then Exit Sub
            For Each Pair In {New With {.Way = "Inward", .L = Set_Inward_CheckedListBox}, New With {.Way = "Outward", .L = Set_Outward_CheckedListBox}}
                For Each S In Pair.L.CheckedItems
                    Param_Execute("INSERT INTO invdm_setting01 (UniqueKey, ClientID, FStr01, FStr02, FStr03) VALUES (@p0,@p1,@p2,@p3,@p4)", PVC_SettingKey, ClientID_Module, Setting_Report_GroupBox.Name, Pair.Way, S.ToString)
                Next
            Next
            MsgBox("Setting Saved")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Moving_GroupBox_Enter(sender As Object, e As EventArgs) Handles Setting_Report_GroupBox.Enter, Clone_GroupBox.Enter
        CType(sender, Control).BringToFront()
    End Sub

    Private Sub Moving_GroupBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Setting_Report_GroupBox.MouseDown, Clone_GroupBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub Moving_GroupBox_MouseMove(sender As Object, e As MouseEventArgs) Handles Setting_Report_GroupBox.MouseMove, Clone_GroupBox.MouseMove
        If allowCoolMove Then
            Dim C As Control = CType(sender, Control)
            C.Location = New Point(C.Left + e.X - myCoolPoint.X, C.Top + e.Y - myCoolPoint.Y)
        End If
    End Sub

    Private Sub Moving_GroupBox_MouseUp(sender As Object, e As MouseEventArgs) Handles Setting_Report_GroupBox.MouseUp, Clone_GroupBox.MouseUp
        allowCoolMove = False
    End Sub
#End Region
End Class
