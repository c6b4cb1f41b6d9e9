' The bill receivable / payable outstanding register (TabPage7) and its column settings.
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Private ReadOnly Property BB_SettingFile As String
        Get
            Return Application.StartupPath & "\BB_Register_Setting_" & ClientID_Module & ".txt"
        End Get
    End Property

    Private ReadOnly Property BB_Receivable As Boolean
        Get
            Return Not Current_Master.Text.Contains("Payable")
        End Get
    End Property

    ''' <summary>
    ''' Fills the setting grid with one row per register column (name, heading, overdue days,
    ''' width, visible) from the saved setting file, or the defaults when there is none.
    ''' </summary>
    Private Sub Show_BB_Setting()
        BB_Setting_DataGridView.Rows.Clear()
        Dim Lines As New List(Of String)
        If IO.File.Exists(BB_SettingFile) Then Lines.AddRange(IO.File.ReadAllLines(BB_SettingFile))
        If Lines.Count = 0 Then
            For Each C As String In {"Party", "Party_No", "Transaction", "No", "Dated", "Bill_Amount", "Paid", "Balance", "Days", "F_Year"}
                Lines.Add(C & "|" & C.Replace("_", " ") & "|" & IIf(C = "Days", "30", "") & "|100|1")
            Next
            Lines.Add("Font|" & BB_DataGridView.Font.Name & "|" & BB_DataGridView.Font.Size & "|22|")
        End If
        For Each L As String In Lines
            Dim F() As String = (L & "||||").Split("|"c)
            If F(0) = "Font" Then
                FontNameComboBox.Text = F(1)
                FontSizeComboBox.Text = F(2)
                BB_RowHeight_TB.Text = F(3)
            Else
                BB_Setting_DataGridView.Rows.Add(F(0), F(1), F(2), F(3), F(4))
            End If
        Next
        BB_Setting_LB.Text = IIf(BB_Receivable, "Bill Receivable", "Bill Payable")
    End Sub

    ''' <summary>Headings, widths, visibility and font of the register from the setting grid.</summary>
    Private Sub Apply_BB_Setting()
        For i As Integer = 0 To BB_Setting_DataGridView.Rows.Count - 2
            With BB_Setting_DataGridView.Rows(i)
                If BB_DataGridView.Columns.Contains("" & .Cells(B_Col_Name.Name).Value) Then
                    Dim C As DataGridViewColumn = BB_DataGridView.Columns("" & .Cells(B_Col_Name.Name).Value)
                    C.HeaderText = "" & .Cells(B_Col_DisplayName.Name).Value
                    If Val(.Cells(B_ColWidth.Name).Value) > 0 Then C.Width = Val(.Cells(B_ColWidth.Name).Value)
                    C.Visible = Val(.Cells(B_Visiable.Name).Value) <> 0
                End If
            End With
        Next
        Try
            BB_DataGridView.DefaultCellStyle.Font = New Font(FontNameComboBox.Text, CSng(Math.Max(Val(FontSizeComboBox.Text), 6)))
        Catch ex As Exception
        End Try
        If Val(BB_RowHeight_TB.Text) > 0 Then BB_DataGridView.RowTemplate.Height = Val(BB_RowHeight_TB.Text)
        ' Bills older than the Days setting are shown in red.
        Dim Overdue As Double = 0
        For i As Integer = 0 To BB_Setting_DataGridView.Rows.Count - 2
            If StrComp("" & BB_Setting_DataGridView.Rows(i).Cells(B_Col_Name.Name).Value, "Days") = 0 Then Overdue = Val(BB_Setting_DataGridView.Rows(i).Cells(B_DayValue.Name).Value)
        Next
        For Each R As DataGridViewRow In BB_DataGridView.Rows
            If Overdue > 0 AndAlso Not R.IsNewRow AndAlso Val(R.Cells("Days").Value) > Overdue Then R.DefaultCellStyle.ForeColor = Color.Red
        Next
    End Sub

    ''' <summary>The register for one party (PartyNo) or all parties, bills dated in the From-To range.</summary>
    Private Sub BB_Register(ByVal PartyNo As Double)
        If ListAccount_DG.Rows.Count = 0 Then LoadMainAccountData()
        BB_DataGridView.DataSource = Pending_Bills(BB_Receivable, PartyNo, RP_From_DateTimePicker.Value, RP_To_DateTimePicker.Value)
        Apply_BB_Setting()
    End Sub

    Private Sub BPBR_ViewALL_Button_Click(sender As Object, e As EventArgs) Handles BPBR_ViewALL_Button.Click
        BB_Register(0)
    End Sub

    Private Sub BPBR_ViewSingle_Button_Click(sender As Object, e As EventArgs) Handles BPBR_ViewSingle_Button.Click
        If Val(BB_VC_Code_TextBox.Text) = 0 Then
            MsgBox("Select the party")
            BB_VCName_TextBox.Focus()
        Else
            BB_Register(Val(BB_VC_Code_TextBox.Text))
        End If
    End Sub

    ''' <summary>Parties of the register's kind whose name holds the typed text, with their codes alongside.</summary>
    Private Sub BB_VCName_TextBox_TextChanged(sender As Object, e As EventArgs) Handles BB_VCName_TextBox.TextChanged, BB_VCName_TextBox.Enter
        If ListAccount_DG.Rows.Count = 0 Then LoadMainAccountData()
        BB_CV_ListBox.Items.Clear()
        BB_CV_CodeListBox.Items.Clear()
        For i As Integer = 0 To ListAccount_DG.Rows.Count - 1
            With ListAccount_DG.Rows(i)
                If StrComp("" & .Cells(Ld_Ledger.Name).Value, IIf(BB_Receivable, "Debtor", "Creditor")) = 0 AndAlso UCase("" & .Cells(Ld_Name.Name).Value).Contains(UCase(Trim(BB_VCName_TextBox.Text))) Then
                    BB_CV_ListBox.Items.Add(.Cells(Ld_Name.Name).Value)
                    BB_CV_CodeListBox.Items.Add(.Cells(Ld_AccountNo.Name).Value)
                End If
            End With
        Next
        BB_CV_ListBox.Visible = BB_CV_ListBox.Items.Count > 0 And BB_VCName_TextBox.Focused
        BB_CV_ListBox.BringToFront()
    End Sub

    Private Sub BB_VCName_TextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles BB_VCName_TextBox.KeyDown
        If e.KeyCode = Keys.Down And BB_CV_ListBox.Items.Count > 0 Then
            BB_CV_ListBox.Visible = True
            BB_CV_ListBox.Focus()
        ElseIf e.KeyCode = Keys.Enter And BB_CV_ListBox.Items.Count > 0 Then
            BB_CV_ListBox.SelectedIndex = 0
            BB_CV_Pick()
        End If
    End Sub

    Private Sub BB_CV_ListBox_Enter(sender As Object, e As EventArgs) Handles BB_CV_ListBox.Enter
        If BB_CV_ListBox.SelectedIndex < 0 And BB_CV_ListBox.Items.Count > 0 Then BB_CV_ListBox.SelectedIndex = 0
    End Sub

    Private Sub BB_CV_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BB_CV_ListBox.SelectedIndexChanged
        If BB_CV_ListBox.SelectedIndex >= 0 Then BB_VC_Code_TextBox.Text = BB_CV_CodeListBox.Items(BB_CV_ListBox.SelectedIndex)
    End Sub

    Private Sub BB_CV_ListBox_DoubleClick(sender As Object, e As EventArgs) Handles BB_CV_ListBox.DoubleClick
        BB_CV_Pick()
    End Sub

    Private Sub BB_CV_ListBox_KeyDown(sender As Object, e As KeyEventArgs) Handles BB_CV_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then BB_CV_Pick()
        If e.KeyCode = Keys.Escape Then BB_CV_ListBox.Visible = False
    End Sub

    ''' <summary>Takes the chosen party and shows its register.</summary>
    Private Sub BB_CV_Pick()
        If BB_CV_ListBox.SelectedIndex < 0 Then Exit Sub
        RemoveHandler BB_VCName_TextBox.TextChanged, AddressOf BB_VCName_TextBox_TextChanged
        BB_VCName_TextBox.Text = BB_CV_ListBox.SelectedItem.ToString
        AddHandler BB_VCName_TextBox.TextChanged, AddressOf BB_VCName_TextBox_TextChanged
        BB_VC_Code_TextBox.Text = BB_CV_CodeListBox.Items(BB_CV_ListBox.SelectedIndex)
        BB_CV_ListBox.Visible = False
        BPBR_ViewSingle_Button.PerformClick()
    End Sub

    Private Sub BB_Copy_Button_Click(sender As Object, e As EventArgs) Handles BB_Copy_Button.Click
        Copy2GridViewDG(BB_DataGridView)
    End Sub

    Private Sub RP_Exp_XLSX_Click(sender As Object, e As EventArgs) Handles RP_Exp_XLSX.Click
        DK_DATAGRIDVIEW_TO_XML_EXCEL(BB_DataGridView, BB_Setting_LB.Text & " Register " & Financial_Year_Module)
    End Sub

    Private Sub De_ControlButton_Click(sender As Object, e As EventArgs) Handles De_ControlButton.Click
        BB_Setting_GB.Visible = Not BB_Setting_GB.Visible
        BB_Setting_GB.BringToFront()
    End Sub

    Private Sub Colse_Button_BB_Setting_Click(sender As Object, e As EventArgs) Handles Colse_Button_BB_Setting.Click
        BB_Setting_GB.Visible = False
    End Sub

    Private Sub Save_Button_BB_Setting_Click(sender As Object, e As EventArgs) Handles Save_Button_BB_Setting.Click
        Dim Lines As New List(Of String)
        For i As Integer = 0 To BB_Setting_DataGridView.Rows.Count - 2
            With BB_Setting_DataGridView.Rows(i)
                Lines.Add(.Cells(0).Value & "|" & .Cells(1).Value & "|" & .Cells(2).Value & "|" & .Cells(3).Value & "|" & .Cells(4).Value)
            End With
        Next
        Lines.Add("Font|" & FontNameComboBox.Text & "|" & FontSizeComboBox.Text & "|" & BB_RowHeight_TB.Text & "|")
        IO.File.WriteAllLines(BB_SettingFile, Lines)
        Apply_BB_Setting()
        MsgBox("Setting Saved")
    End Sub

    Private Sub BB_ResetButton_Click(sender As Object, e As EventArgs) Handles BB_ResetButton.Click
        If IO.File.Exists(BB_SettingFile) Then IO.File.Delete(BB_SettingFile)
        Show_BB_Setting()
        Apply_BB_Setting()
    End Sub

    Private Sub BB_Setting_GB_Enter(sender As Object, e As EventArgs) Handles BB_Setting_GB.Enter
        De_FontSizeName_LB.Text = FontNameComboBox.Text & " " & FontSizeComboBox.Text
    End Sub

    ''' <summary>The chosen font is named beside the boxes and shown on the register at once.</summary>
    Private Sub FontNameComboBox_Changed(sender As Object, e As EventArgs) Handles FontNameComboBox.SelectedIndexChanged, FontNameComboBox.TextChanged, FontSizeComboBox.SelectedIndexChanged, FontSizeComboBox.TextChanged
        De_FontSizeName_LB.Text = FontNameComboBox.Text & " " & FontSizeComboBox.Text
        If Val(FontSizeComboBox.Text) >= 6 And Len(FontNameComboBox.Text) > 0 Then
            Try
                De_FontSizeName_LB.Font = New Font(FontNameComboBox.Text, CSng(Val(FontSizeComboBox.Text)))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub BB_Setting_GB_MouseDown(sender As Object, e As MouseEventArgs) Handles BB_Setting_GB.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub BB_Setting_GB_MouseMove(sender As Object, e As MouseEventArgs) Handles BB_Setting_GB.MouseMove
        If allowCoolMove Then BB_Setting_GB.Location = New Point(BB_Setting_GB.Location.X + e.X - myCoolPoint.X, BB_Setting_GB.Location.Y + e.Y - myCoolPoint.Y)
    End Sub

    Private Sub BB_Setting_GB_MouseUp(sender As Object, e As MouseEventArgs) Handles BB_Setting_GB.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub
End Class
