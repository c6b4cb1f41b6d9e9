' Handlers of Book_Accounts' controls: account heads, the voucher grid and its account overlay,
' the ledger view, the final-account drills, the opening balance and the form's resize.
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    ''' <summary>The text box the account list is picking for: CellMa (voucher), CellMa_Text (ledger) or CellMa2 (opening balance).</summary>
    Dim PickFor As TextBox
    ''' <summary>The text box HeadList2_DG2 is picking a head for.</summary>
    Dim HeadPickFor As TextBox

#Region "ACCOUNT LIST PICKER"
    ''' <summary>Shows the accounts whose name holds Text under the box that asks for them.</summary>
    Private Sub Filter_AccountList(ByVal Box As TextBox)
        PickFor = Box
        If ListAccount_DG.Rows.Count = 0 Or MainAccount_head_Change <> CStr(MainAccount_head_Change_Module) Then LoadMainAccountData()
        ListAccount_DG.CurrentCell = Nothing
        Dim First As Integer = -1
        For Each R As DataGridViewRow In ListAccount_DG.Rows
            R.Visible = UCase("" & R.Cells(Ld_Name.Name).Value).Contains(UCase(Trim(Box.Text)))
            If R.Visible And First < 0 Then First = R.Index
        Next
        If First >= 0 Then ListAccount_DG.Rows(First).Selected = True
        Dim P As Point = Me.PointToClient(Box.Parent.PointToScreen(New Point(Box.Left, Box.Bottom)))
        ListAccount_DG.Location = New Point(Math.Max(0, Math.Min(P.X, Me.ClientSize.Width - ListAccount_DG.Width)), P.Y + 2)
        ListAccount_DG.Visible = True
        ListAccount_DG.BringToFront()
    End Sub

    Private Function AccountList_Row() As DataGridViewRow
        If ListAccount_DG.SelectedRows.Count > 0 AndAlso ListAccount_DG.SelectedRows(0).Visible Then Return ListAccount_DG.SelectedRows(0)
        If ListAccount_DG.CurrentRow IsNot Nothing AndAlso ListAccount_DG.CurrentRow.Visible Then Return ListAccount_DG.CurrentRow
        For Each R As DataGridViewRow In ListAccount_DG.Rows
            If R.Visible Then Return R
        Next
        Return Nothing
    End Function

    ''' <summary>Puts the chosen account where the open overlay asked for it.</summary>
    Private Sub Pick_Account()
        Dim R As DataGridViewRow = AccountList_Row()
        ListAccount_DG.Visible = False
        If R Is Nothing Or PickFor Is Nothing Then Exit Sub
        Dim AcNo As Object = R.Cells(Ld_AccountNo.Name).Value
        Dim AcName As String = "" & R.Cells(Ld_Name.Name).Value
        Dim Control As Double = OB_ControlNo(AcNo, R.Cells(Ld_Ledger.Name).Value)
        If PickFor Is CellMa Then
            CellMa.Visible = False
            With Jr_Journal_DataGridView.Rows(dgrow)
                .Cells(Jr_DGMain_ACName.Name).Value = AcName
                .Cells(Jr_DGMain_ACNo.Name).Value = AcNo
                .Cells(Jr_DGMain_ACNo2.Name).Value = Control
            End With
            If Control = 20101 Or Control = 10101 Then Jr_VC_Code_LB.Text = AcNo
            Balance_DataGridView.Rows.Add(AcName, ToGetBalance(AcNo), "", AcNo, Control)
            Jr_Journal_DataGridView.CurrentCell = Jr_Journal_DataGridView.Rows(dgrow).Cells(Jr_AmtCrDr.Name)
            Jr_Journal_DataGridView.Focus()
        ElseIf PickFor Is CellMa_Text Then
            CellMa_Text.Text = AcName
            Ld_AccountNo_2_TB.Text = AcNo
            LedgerName_LB.Text = AcName
            Ld_ViewButton1.PerformClick()
        ElseIf PickFor Is CellMa2 Then
            CellMa2.Visible = False
            With OB_MainDataGridView.Rows(dgrow)
                .Cells(OB_MDG_AccountName.Name).Value = AcName
                .Cells(OB_MDG_AcNo.Name).Value = AcNo
                .Cells(OB_MDG_AcNo2.Name).Value = Control
            End With
            OB_MainDataGridView.CurrentCell = OB_MainDataGridView.Rows(dgrow).Cells(OB_MDG_AmountDr.Name)
            OB_MainDataGridView.Focus()
        End If
    End Sub

    Private Sub ListAccount_DG_DoubleClick(sender As Object, e As EventArgs) Handles ListAccount_DG.DoubleClick, ListAccount_DG.CellContentClick
        Pick_Account()
    End Sub

    Private Sub ListAccount_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles ListAccount_DG.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Pick_Account()
        ElseIf e.KeyCode = Keys.Escape Then
            ListAccount_DG.Visible = False
            If PickFor IsNot Nothing Then PickFor.Focus()
        End If
    End Sub

    ''' <summary>The account list and the head list move with a right-button drag.</summary>
    Private Sub ListAccount_DG_MouseDown(sender As Object, e As MouseEventArgs) Handles ListAccount_DG.MouseDown, HeadList2_DG2.MouseDown
        If e.Button = MouseButtons.Right Then
            allowCoolMove = True
            myCoolPoint = New Point(e.X, e.Y)
            Me.Cursor = Cursors.SizeAll
        End If
    End Sub

    Private Sub ListAccount_DG_MouseMove(sender As Object, e As MouseEventArgs) Handles ListAccount_DG.MouseMove, HeadList2_DG2.MouseMove
        Dim L As Control = CType(sender, Control)
        If allowCoolMove Then L.Location = New Point(L.Left + e.X - myCoolPoint.X, L.Top + e.Y - myCoolPoint.Y)
    End Sub

    Private Sub ListAccount_DG_MouseUp(sender As Object, e As MouseEventArgs) Handles ListAccount_DG.MouseUp, HeadList2_DG2.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>Typing in an overlay filters the account list; Down goes to the list, Enter takes the first match, Escape closes.</summary>
    Private Sub AccountOverlay_TextChanged(sender As Object, e As EventArgs) Handles CellMa.TextChanged, CellMa_Text.TextChanged, CellMa2.TextChanged
        Dim Box As TextBox = sender
        If Box.Focused Then Filter_AccountList(Box)
    End Sub

    Private Sub AccountOverlay_Enter(sender As Object, e As EventArgs) Handles CellMa.Enter, CellMa_Text.Enter, CellMa2.Enter
        Dim Box As TextBox = sender
        Box.SelectAll()
        Filter_AccountList(Box)
    End Sub

    Private Sub AccountOverlay_KeyDown(sender As Object, e As KeyEventArgs) Handles CellMa.KeyDown, CellMa_Text.KeyDown, CellMa2.KeyDown
        PickFor = sender
        If e.KeyCode = Keys.Down Then
            ListAccount_DG.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Pick_Account()
        ElseIf e.KeyCode = Keys.Escape Then
            ListAccount_DG.Visible = False
            If sender IsNot CellMa_Text Then CType(sender, TextBox).Visible = False
        End If
    End Sub

    Private Sub CellMa2_Leave(sender As Object, e As EventArgs) Handles CellMa2.Leave
        If Not ListAccount_DG.Focused Then CellMa2.Visible = False
    End Sub

    ''' <summary>Lays an overlay text box over the current cell of a grid, as SameLocation_ALLDG does in Manufacturer.</summary>
    Private Sub Overlay_Cell(ByVal Grid As DataGridView, ByVal Box As TextBox)
        dgcol = Grid.CurrentCell.ColumnIndex
        dgrow = Grid.CurrentCell.RowIndex
        Dim R As Rectangle = Grid.GetCellDisplayRectangle(dgcol, dgrow, False)
        Box.Parent = Grid.Parent
        Box.SetBounds(Grid.Left + R.Left + 2, Grid.Top + R.Top + 2, Math.Max(R.Width - 3, 80), Math.Max(R.Height - 4, 18))
        Box.Text = "" & Grid.CurrentCell.Value
        Box.Visible = True
        Box.BringToFront()
        Box.Focus()
    End Sub
#End Region

#Region "VOUCHER GRID"
    ''' <summary>The side a new line takes: the locked side, else the side that is short.</summary>
    Private Function Jr_NextSide() As String
        If DrLock = 1 Then Return "Dr"
        If CrLock = 1 Then Return "Cr"
        Return IIf(Val(Jr_DebitTotal_LB.Text) > Val(Jr_CreditTotal_LB.Text), "Cr", "Dr")
    End Function

    Private Sub Jr_Journal_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Jr_Journal_DataGridView.CellEnter, Jr_Journal_DataGridView.CellClick
        With Jr_Journal_DataGridView
            If .CurrentCell Is Nothing OrElse .Rows(e.RowIndex).IsNewRow Then Exit Sub
            If StrComp(.Columns(e.ColumnIndex).Name, Jr_DGMain_ACName.Name) = 0 And Not CellMa.Visible Then
                Overlay_Cell(Jr_Journal_DataGridView, CellMa)
            ElseIf StrComp(.Columns(e.ColumnIndex).Name, Jr_DGMain_ACName.Name) <> 0 Then
                CellMa.Visible = False
                ListAccount_DG.Visible = False
            End If
        End With
    End Sub

    ''' <summary>The typed amount goes to the debit or credit column of its side; a short side gets a new line.</summary>
    Private Sub Jr_Journal_DataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Jr_Journal_DataGridView.CellEndEdit
        With Jr_Journal_DataGridView
            If StrComp(.Columns(e.ColumnIndex).Name, Jr_AmtCrDr.Name) <> 0 Then Exit Sub
            Dim Amt As Double = Math.Round(Val(.Rows(e.RowIndex).Cells(Jr_AmtCrDr.Name).Value), 2)
            .Rows(e.RowIndex).Cells(Jr_AmtCrDr.Name).Value = IIf(Amt = 0, "", Amt)
            Dim IsDr As Boolean = StrComp(Trim("" & .Rows(e.RowIndex).Cells(Jr_DGMain_DrCr.Name).Value), "Dr") = 0
            .Rows(e.RowIndex).Cells(Jr_DGMain_DebitAmount.Name).Value = IIf(IsDr And Amt <> 0, Amt, "")
            .Rows(e.RowIndex).Cells(Jr_DGMain_CreditAmount.Name).Value = IIf(Not IsDr And Amt <> 0, Amt, "")
            .Rows(e.RowIndex).Cells(Jr_DGMain_Amount.Name).Value = IIf(Amt = 0, "", Amt)
            CalculateJr_Total()
            If StrComp(Jr_JustTotal_LB.Text, "Total") <> 0 And e.RowIndex = .Rows.Count - 2 And Amt <> 0 Then
                Dim Side As String = Jr_NextSide()
                BeginInvoke(New MethodInvoker(Sub() .Rows(.Rows.Add(1)).Cells(Jr_DGMain_DrCr.Name).Value = Side))
            End If
        End With
    End Sub

    Private Sub Jr_Journal_DataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles Jr_Journal_DataGridView.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        Dim Col As String = Jr_Journal_DataGridView.Columns(e.ColumnIndex).Name
        If Col = Jr_DGMain_DebitAmount.Name Or Col = Jr_DGMain_CreditAmount.Name Then CalculateJr_Total()
    End Sub

    ''' <summary>A click on the Dr/Cr cell of a free (unlocked) voucher turns the line to the other side.</summary>
    Private Sub Jr_Journal_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Jr_Journal_DataGridView.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 0 Then Jr_ToggleSide(e.RowIndex)
    End Sub

    Private Sub Jr_ToggleSide(ByVal RowNo As Integer)
        If DrLock = 1 Or CrLock = 1 Or Jr_Journal_DataGridView.Rows(RowNo).IsNewRow Then Exit Sub
        With Jr_Journal_DataGridView.Rows(RowNo)
            .Cells(Jr_DGMain_DrCr.Name).Value = IIf(StrComp("" & .Cells(Jr_DGMain_DrCr.Name).Value, "Dr") = 0, "Cr", "Dr")
        End With
        Jr_Journal_DataGridView_CellEndEdit(Jr_Journal_DataGridView, New DataGridViewCellEventArgs(1, RowNo))
    End Sub

    Private Sub Jr_Journal_DataGridView_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles Jr_Journal_DataGridView.CellLeave
        If Jr_Journal_DataGridView.IsCurrentCellDirty Then Jr_Journal_DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub Jr_Journal_DataGridView_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles Jr_Journal_DataGridView.ColumnWidthChanged
        If CellMa.Visible Then
            Dim R As Rectangle = Jr_Journal_DataGridView.GetCellDisplayRectangle(dgcol, dgrow, False)
            CellMa.SetBounds(Jr_Journal_DataGridView.Left + R.Left + 2, Jr_Journal_DataGridView.Top + R.Top + 2, Math.Max(R.Width - 3, 80), CellMa.Height)
        End If
    End Sub

    Private Sub Jr_Journal_DataGridView_Enter(sender As Object, e As EventArgs) Handles Jr_Journal_DataGridView.Enter
        Jr_Pay_Panel5.Visible = False
    End Sub

    ''' <summary>Delete removes the selected lines; Space turns the current line to the other side.</summary>
    Private Sub Jr_Journal_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Jr_Journal_DataGridView.KeyDown
        With Jr_Journal_DataGridView
            If e.KeyCode = Keys.Delete And .SelectedRows.Count > 0 Then
                For Each R As DataGridViewRow In .SelectedRows
                    If Not R.IsNewRow Then .Rows.Remove(R)
                Next
                CalculateJr_Total()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Space And .CurrentCell IsNot Nothing AndAlso .CurrentCell.ColumnIndex = 0 Then
                Jr_ToggleSide(.CurrentCell.RowIndex)
                e.Handled = True
            End If
        End With
    End Sub

    Private Sub Jr_All_OutStanding_Button_Click(sender As Object, e As EventArgs) Handles Jr_All_OutStanding_Button.Click
        ShowPaymentDetails(True)
        Jr_Pay_Main_DataGridView2.BringToFront()
        Jr_Pay_Main_DataGridView2.Visible = True
    End Sub
#End Region

#Region "ACCOUNT HEADS"
    ''' <summary>Shows the heads to choose from under a box: main heads (x0000) or account heads (xx x00).</summary>
    Private Sub Show_HeadList(ByVal Box As TextBox)
        HeadPickFor = Box
        Dim V As DataView = TryCast(HeadList2_DG2.DataSource, DataView)
        If V Is Nothing OrElse Not V.Table.Columns.Contains("ACID") Then Exit Sub
        Dim Name As String = Trim(Box.Text).Replace("'", "''")
        V.RowFilter = IIf(Box Is AH_MainHead_Name_TB, "ACID % 10000 = 0", "ACID % 100 = 0 and ACID % 10000 <> 0") & IIf(Len(Name) > 0, " and Account_Head like '%" & Name & "%'", "")
        HeadList2_DG2.Parent = Box.Parent
        HeadList2_DG2.Location = New Point(Box.Left, Box.Bottom + 2)
        HeadList2_DG2.Visible = True
        HeadList2_DG2.BringToFront()
    End Sub

    Private Sub AH_HeadName_Enter(sender As Object, e As EventArgs) Handles AH_MainHead_Name_TB.Enter, AH_SubAccountHead_Name_TB.Enter
        Show_HeadList(sender)
    End Sub

    Private Sub AH_HeadName_TextChanged(sender As Object, e As EventArgs) Handles AH_MainHead_Name_TB.TextChanged, AH_SubAccountHead_Name_TB.TextChanged
        If CType(sender, TextBox).Focused Then Show_HeadList(sender)
    End Sub

    Private Sub AH_SubAccountHead_Name_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles AH_SubAccountHead_Name_TB.KeyDown, AH_MainHead_Name_TB.KeyDown
        If e.KeyCode = Keys.Down Then HeadList2_DG2.Focus()
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Pick_Head()
        End If
    End Sub

    ''' <summary>Takes the chosen head into the main-head or account-head boxes.</summary>
    Private Sub Pick_Head()
        HeadList2_DG2.Visible = False
        If HeadList2_DG2.Rows.Count = 0 Or HeadPickFor Is Nothing Then Exit Sub
        Dim R As DataGridViewRow = IIf(HeadList2_DG2.CurrentRow Is Nothing, HeadList2_DG2.Rows(0), HeadList2_DG2.CurrentRow)
        If HeadPickFor Is AH_MainHead_Name_TB Then
            AH_AccountHead_No_TB.Text = "" : AH_AccountHead_Name_TB.Text = ""
            AH_AccountHead_No_TB.Focus()
            AH_MainHead_No_TB.Text = R.Cells("ACID").Value
            AH_MainHead_Name_TB.Text = R.Cells("Account_Head").Value
        Else
            AH_SubAccountHead_No_TB.Text = R.Cells("ACID").Value
            AH_NewSubAccount_Button.PerformClick()
            AH_SubAccountHead_Name_TB.Text = R.Cells("Account_Head").Value
        End If
    End Sub

    Private Sub HeadList2_DG2_DoubleClick(sender As Object, e As EventArgs) Handles HeadList2_DG2.DoubleClick, HeadList2_DG2.CellContentClick
        Pick_Head()
    End Sub

    Private Sub HeadList2_DG2_KeyDown(sender As Object, e As KeyEventArgs) Handles HeadList2_DG2.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Pick_Head()
        ElseIf e.KeyCode = Keys.Escape Then
            HeadList2_DG2.Visible = False
        End If
    End Sub

    ''' <summary>A moved list stays on top of the boxes it covers.</summary>
    Private Sub HeadList2_DG2_Move(sender As Object, e As EventArgs) Handles HeadList2_DG2.Move
        If HeadList2_DG2.Visible Then HeadList2_DG2.BringToFront()
    End Sub

    Private Sub AH_AccountHead_Name_TB_Enter(sender As Object, e As EventArgs) Handles AH_AccountHead_Name_TB.Enter, AH_SubAccount_Name_TB.Enter
        HeadList2_DG2.Visible = False
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub AH_AccountHead_Name_TB_TextChanged(sender As Object, e As EventArgs) Handles AH_AccountHead_Name_TB.TextChanged
        AH_Save_AccountHead_Button.Enabled = Len(Trim(AH_AccountHead_Name_TB.Text)) > 0 And Val(AH_AccountHead_No_TB.Text) > 0
    End Sub

    Private Sub AH_SubAccount_Name_TB_TextChanged(sender As Object, e As EventArgs) Handles AH_SubAccount_Name_TB.TextChanged, AH_SubAccount_No_TB.TextChanged
        AH_Save_SubAccount_Button.Enabled = Len(Trim(AH_SubAccount_Name_TB.Text)) > 0 And Val(AH_SubAccount_No_TB.Text) > 0
    End Sub

    Private Sub AH_SubAccount_Name_TB_Leave(sender As Object, e As EventArgs) Handles AH_SubAccount_Name_TB.Leave
        AH_SubAccount_Name_TB.Text = Trim(AH_SubAccount_Name_TB.Text)
    End Sub

    Private Sub AH_SubAccount_Name_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles AH_SubAccount_Name_TB.KeyDown
        If e.KeyCode = Keys.Enter And AH_Save_SubAccount_Button.Enabled Then
            e.SuppressKeyPress = True
            AH_Save_SubAccount_Button.PerformClick()
        End If
    End Sub

    ''' <summary>Double-click fills in the saved name of the sub account number, for modification.</summary>
    Private Sub AH_SubAccount_Name_TB_DoubleClick(sender As Object, e As EventArgs) Handles AH_SubAccount_Name_TB.DoubleClick
        Dim T As DataTable = Param_Table("Select Account_Head from dm_accountheads Where ClientID=@p0 and ACID=@p1", ClientID_Module, Val(AH_SubAccount_No_TB.Text))
        If T.Rows.Count > 0 Then AH_SubAccount_Name_TB.Text = T.Rows(0)(0)
    End Sub

    ''' <summary>A sub account number lies inside its account head: head + 1 to head + 99.</summary>
    Private Sub AH_SubAccount_No_TB_Leave(sender As Object, e As EventArgs) Handles AH_SubAccount_No_TB.Leave
        Dim Head As Integer = Val(AH_SubAccountHead_No_TB.Text)
        Dim No As Integer = Val(AH_SubAccount_No_TB.Text)
        If Len(Trim(AH_SubAccount_No_TB.Text)) = 0 Then Exit Sub
        If Head = 0 Or No <= Head Or No >= Head + 100 Then
            AH_SubAccount_No_TB.Text = ""
            MsgBox("Range between  " & Head + 1 & " - " & Head + 99)
        Else
            Dim T As DataTable = Param_Table("Select Account_Head from dm_accountheads Where ClientID=@p0 and ACID=@p1", ClientID_Module, No)
            Label3.Text = IIf(T.Rows.Count > 0, "Modification", "New")
            If T.Rows.Count > 0 Then AH_SubAccount_Name_TB.Text = T.Rows(0)(0)
        End If
    End Sub

    ''' <summary>Next free number under the chosen account head.</summary>
    Private Sub AH_NewSubAccount_Button_Click(sender As Object, e As EventArgs) Handles AH_NewSubAccount_Button.Click
        Dim Head As Integer = Val(AH_SubAccountHead_No_TB.Text)
        If Head = 0 Then
            MsgBox("Select the Account Head")
            AH_SubAccountHead_Name_TB.Focus()
            Exit Sub
        End If
        Dim T As DataTable = Param_Table("Select max(ACID) from dm_accountheads Where ClientID=@p0 and ACID>@p1 and ACID<@p2", ClientID_Module, Head, Head + 100)
        AH_SubAccount_No_TB.Text = IIf(T.Rows.Count = 0 OrElse IsDBNull(T.Rows(0)(0)), Head + 1, Val("" & T.Rows(0)(0)) + 1)
        AH_SubAccount_Name_TB.Text = ""
        Label3.Text = "New"
        AH_SubAccount_Name_TB.Focus()
    End Sub

    ''' <summary>Adds the head, or renames it when the number is already there.</summary>
    Private Sub Save_AccountHead(ByVal ACID As Integer, ByVal HeadName As String)
        If ACID = 0 Or Len(Trim(HeadName)) = 0 Then
            MsgBox("Enter Account Number and Name")
            Exit Sub
        End If
        Dim T As DataTable = Param_Table("Select ACID from dm_accountheads Where ClientID=@p0 and ACID=@p1", ClientID_Module, ACID)
        If T.Rows.Count > 0 Then
            Param_Execute("Update dm_accountheads Set Account_Head=@p0 Where ClientID=@p1 and ACID=@p2", Trim(HeadName), ClientID_Module, ACID)
        Else
            Param_Execute("Insert into dm_accountheads (ACID, Account_Head, ClientID) Values (@p0, @p1, @p2)", ACID, Trim(HeadName), ClientID_Module)
        End If
        MainAccount_head_Change_Module += 1 ' every open window reloads its account list on next use
        FillDatagrid()
        LoadMainAccountData()
        MsgBox("Account Saved : " & ACID & " " & Trim(HeadName))
    End Sub

    Private Sub AH_Save_AccountHead_Button_Click(sender As Object, e As EventArgs) Handles AH_Save_AccountHead_Button.Click
        Save_AccountHead(Val(AH_AccountHead_No_TB.Text), AH_AccountHead_Name_TB.Text)
    End Sub

    Private Sub AH_Save_SubAccount_Button_Click(sender As Object, e As EventArgs) Handles AH_Save_SubAccount_Button.Click
        Save_AccountHead(Val(AH_SubAccount_No_TB.Text), AH_SubAccount_Name_TB.Text)
        AH_NewSubAccount_Button.PerformClick()
    End Sub

    ''' <summary>A head chosen in the list is loaded for modification: groups to the account head boxes, accounts to the sub account boxes.</summary>
    Private Sub AH_DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles AH_DataGridView1.DoubleClick, AH_DataGridView1.CellContentClick
        If AH_DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim ACID As Integer = Val(AH_DataGridView1.CurrentRow.Cells("ACID").Value)
        Dim HeadName As String = "" & AH_DataGridView1.CurrentRow.Cells("Account_Head").Value
        If ACID Mod 100 = 0 Then
            AH_MainHead_No_TB.Text = (ACID \ 10000) * 10000
            AH_MainHead_Name_TB.Text = AccountNameOf(AH_MainHead_No_TB.Text)
            AH_AccountHead_No_TB.Text = ACID
            AH_AccountHead_Name_TB.Text = HeadName
            Label6.Text = "Modification"
            TabControl2.SelectedTab = TabPage11
        Else
            AH_SubAccountHead_No_TB.Text = (ACID \ 100) * 100
            AH_SubAccountHead_Name_TB.Text = AccountNameOf(AH_SubAccountHead_No_TB.Text)
            AH_SubAccount_No_TB.Text = ACID
            AH_SubAccount_Name_TB.Text = HeadName
            Label3.Text = "Modification"
            TabControl2.SelectedTab = TabPage12
        End If
        HeadList2_DG2.Visible = False
    End Sub
#End Region

#Region "LEDGER VIEW"
    ''' <summary>
    ''' Ledger of the chosen account (INDIVIDUAL) or of every account (ALL) between the From and To
    ''' dates: opening balance of the year up to From, each posting with its contra account, and a
    ''' running balance.
    ''' </summary>
    Private Sub Ld_ViewButton1_Click(sender As Object, e As EventArgs) Handles Ld_ViewButton1.Click
        Dim All As Boolean = StrComp(Option_ComboBox1.Text, "ALL") = 0
        If Not All And Val(Ld_AccountNo_2_TB.Text) = 0 Then
            MsgBox("Select the Account")
            CellMa_Text.Focus()
            Exit Sub
        End If
        ListAccount_DG.Visible = False
        Dim AcFilter As String = IIf(All, "", " and Dr_No_CP=@p3")
        Dim Base As String = " from md_ledger Where ClientID=@p0 and CompanyID=@p1 and Financial_Year=@p2 and DRCR<>'BB'" & AcFilter
        Dim Args() As Object = {ClientID_Module, Val(CompanyID_Module), Financial_Year_Module, Val(Ld_AccountNo_2_TB.Text), CDate(LD_FY_Start_From_1.Text), CDate(LD_FY_End_To_1.Text)}
        Dim Opening As DataTable = Param_Table("Select sum(Amount_Dr) as Dr, sum(Amount_Cr) as Cr" & Base & " and Dated<=@p4", Args)
        Dim Rows As DataTable = Param_Table("Select Dated, Transaction_1, No_, DR_Name, CN_Name, Amount_Dr, Amount_Cr, Narration" & Base & " and Dated>@p4 and Dated<@p5 Order by Dated, Transaction_1, No_", Args)
        Ld_MainDataGridView.Rows.Clear()
        LProgressBar1.Maximum = Math.Max(Rows.Rows.Count, 1)
        LProgressBar1.Value = 0
        Dim Bal As Double = 0, DrTot As Double = 0, CrTot As Double = 0
        If Opening.Rows.Count > 0 Then Bal = Val("" & Opening.Rows(0)("Dr")) - Val("" & Opening.Rows(0)("Cr"))
        Ld_MainDataGridView.Rows.Add("Opening Balance", "", Format(Ld_ViewDate_From.Value, "short date"), IIf(Bal > 0, Format(Bal, "0.00"), ""), IIf(Bal < 0, Format(-Bal, "0.00"), ""), "", "", Ld_Balance_Text(Bal))
        For Each R As DataRow In Rows.Rows
            Dim Dr As Double = Val("" & R("Amount_Dr")), Cr As Double = Val("" & R("Amount_Cr"))
            Bal += Dr - Cr : DrTot += Dr : CrTot += Cr
            Ld_MainDataGridView.Rows.Add(IIf(All, R("DR_Name") & " / " & R("CN_Name"), R("CN_Name")), R("Transaction_1"), Format(CDate(R("Dated")), "short date"), IIf(Dr <> 0, Format(Dr, "0.00"), ""), IIf(Cr <> 0, Format(Cr, "0.00"), ""), R("No_"), R("Narration"), Ld_Balance_Text(Bal))
            LProgressBar1.Value += 1
        Next
        Ld_MainDataGridView.Rows.Add("Total / Closing Balance", "", Format(Ld_ViewDate_To.Value, "short date"), Format(DrTot, "0.00"), Format(CrTot, "0.00"), "", "", Ld_Balance_Text(Bal))
        LedgerName_LB.Text = IIf(All, "ALL Accounts", CellMa_Text.Text)
        If ListSave_Cbx.Checked Then ListSave_Cbx_CheckedChanged(ListSave_Cbx, EventArgs.Empty)
    End Sub

    Private Function Ld_Balance_Text(ByVal Bal As Double) As String
        Return Format(Math.Abs(Bal), "0.00") & IIf(Math.Round(Bal, 2) > 0, " Dr", IIf(Math.Round(Bal, 2) < 0, " Cr", ""))
    End Function

    Private Sub Option_ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Option_ComboBox1.SelectedIndexChanged
        Dim All As Boolean = StrComp(Option_ComboBox1.Text, "ALL") = 0
        CellMa_Text.Enabled = Not All
        Ld_AccountNo_2_TB.Enabled = Not All
        If All Then Ld_ViewButton1.PerformClick()
    End Sub

    Private Sub Ld_CopyButton2_Click(sender As Object, e As EventArgs) Handles Ld_CopyButton2.Click
        Copy2GridViewDG(Ld_MainDataGridView)
    End Sub

    Private Sub Ld_XlsxButton2_Click(sender As Object, e As EventArgs) Handles Ld_XlsxButton2.Click
        DK_DATAGRIDVIEW_TO_XML_EXCEL(Ld_MainDataGridView, ("Ledger " & LedgerName_LB.Text & " " & Financial_Year_Module).Replace("/", "-")) ' "A/c" is no file name
    End Sub

    ''' <summary>Writes a grid as an HTML table to App_PrintOut_FileLocation and shows it in Print_Report_Form under Title.</summary>
    Private Sub Grid_Html_Print(ByVal Grid As DataGridView, ByVal FileName As String, ByVal Title As String, ByVal Heading As String)
        Dim H As New System.Text.StringBuilder
        H.Append("<html><body><h3>" & System.Net.WebUtility.HtmlEncode(CompanyName_Module & " - " & Heading) & "</h3><table border=1 cellspacing=0><tr>")
        For Each C As DataGridViewColumn In Grid.Columns
            If C.Visible Then H.Append("<th>" & System.Net.WebUtility.HtmlEncode(C.HeaderText) & "</th>")
        Next
        H.Append("</tr>")
        For Each R As DataGridViewRow In Grid.Rows
            If R.IsNewRow Then Continue For
            H.Append("<tr>")
            For Each C As DataGridViewColumn In Grid.Columns
                If C.Visible Then H.Append("<td>" & System.Net.WebUtility.HtmlEncode("" & R.Cells(C.Index).FormattedValue) & "</td>")
            Next
            H.Append("</tr>")
        Next
        H.Append("</table></body></html>")
        Try
            IO.Directory.CreateDirectory(App_PrintOut_FileLocation)
            IO.File.WriteAllText(App_PrintOut_FileLocation & "\" & FileName, H.ToString)
            Dim P As New Print_Report_Form
            P.Text = Title
            P.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintReportView_Click(sender As Object, e As EventArgs) Handles PrintReportView.Click
        Grid_Html_Print(Ld_MainDataGridView, "LedgerHtml.html", "Ledger", "Ledger " & LedgerName_LB.Text & " " & Ld_ViewDate_From.Value.ToShortDateString & " - " & Ld_ViewDate_To.Value.ToShortDateString)
    End Sub

    ''' <summary>Checked, the shown ledger is kept as tab-separated text in ListSave_RTBx.</summary>
    Private Sub ListSave_Cbx_CheckedChanged(sender As Object, e As EventArgs) Handles ListSave_Cbx.CheckedChanged
        ListSave_RTBx.Visible = ListSave_Cbx.Checked
        If Not ListSave_Cbx.Checked Then Exit Sub
        ListSave_RTBx.Clear()
        For Each R As DataGridViewRow In Ld_MainDataGridView.Rows
            If R.IsNewRow Then Continue For
            Dim Cells As New List(Of String)
            For Each C As DataGridViewCell In R.Cells
                Cells.Add("" & C.Value)
            Next
            ListSave_RTBx.AppendText(String.Join(vbTab, Cells) & vbNewLine)
        Next
        ListSave_RTBx.BringToFront()
    End Sub

    ''' <summary>An account number chosen in the reference list shows its ledger.</summary>
    Private Sub Ref_ListBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ref_ListBox4.SelectedIndexChanged
        If Ref_ListBox4.SelectedIndex < 0 Then Exit Sub
        Ld_AccountNo_2_TB.Text = Val(Ref_ListBox4.SelectedItem.ToString)
        CellMa_Text.Text = AccountNameOf(Ld_AccountNo_2_TB.Text)
        Option_ComboBox1.Text = "INDIVIDUAL"
        Ld_ViewButton1.PerformClick()
    End Sub

    Private Sub ListAccount_DG_Test_DoubleClick(sender As Object, e As EventArgs) Handles ListAccount_DG_Test.DoubleClick, ListAccount_DG_Test.CellContentClick
        If ListAccount_DG_Test.CurrentCell IsNot Nothing Then copytoclipboard("" & ListAccount_DG_Test.CurrentCell.Value)
    End Sub

    Private Sub ListAccount_DG_Test_KeyDown(sender As Object, e As KeyEventArgs) Handles ListAccount_DG_Test.KeyDown
        If e.KeyCode = Keys.Enter Then ListAccount_DG_Test_DoubleClick(sender, e)
    End Sub

    Private Sub LProgressBar1_Click(sender As Object, e As EventArgs) Handles LProgressBar1.Click
        LProgressBar1.Value = 0
    End Sub
#End Region

#Region "FINAL ACCOUNTS"
    ''' <summary>Recomputes the trial balance, P and L and balance sheet for the As-on date.</summary>
    Private Sub Label65_Click(sender As Object, e As EventArgs) Handles Label65.Click
        FillSumofGeneralLedger_ALL()
        ViewTrialBalance()
        CalculateTotal()
        PandLTotal()
        BLTotal()
    End Sub

    Private Function FA_Current_Grid() As DataGridView
        If TabControl3.SelectedTab Is TabPage14 Then Return FA_PL_DataGridView
        If TabControl3.SelectedTab Is TabPage15 Then Return FA_BS_DataGridView
        Return FA_TB_DataGridView
    End Function

    Private Sub Copy_FN_Button10_Click(sender As Object, e As EventArgs) Handles Copy_FN_Button10.Click
        Copy2GridViewDG(FA_Current_Grid())
    End Sub

    Private Sub FA_Xlsx_Button_Click(sender As Object, e As EventArgs) Handles FA_Xlsx_Button.Click
        DK_DATAGRIDVIEW_TO_XML_EXCEL(FA_Current_Grid(), TabControl3.SelectedTab.Text & " " & Financial_Year_Module)
    End Sub

    Private Sub Print_FA_Btn_Click(sender As Object, e As EventArgs) Handles Print_FA_Btn.Click
        Dim G As DataGridView = FA_Current_Grid()
        If G Is FA_PL_DataGridView Then
            Grid_Html_Print(G, "ProfitandLoss.html", "ProfitandLoss", "Profit and Loss " & Financial_Year_Module)
        ElseIf G Is FA_BS_DataGridView Then
            Grid_Html_Print(G, "BalanceSheet.html", "BalanceSheet", "Balance Sheet as on " & Ason_DateTimePicker.Value.ToShortDateString)
        Else
            Grid_Html_Print(G, "TB_Html.html", "TrialBalance", "Trial Balance as on " & Ason_DateTimePicker.Value.ToShortDateString)
        End If
    End Sub

    Private Sub FA_TB_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles FA_TB_DataGridView.CellEnter, FA_TB_DataGridView.CellContentClick
        Drill2_GB.Visible = False
        DrillMain_GB.Visible = False
        DrillNo_Unique = Now
    End Sub

    ''' <summary>Month-by-month Dr, Cr and running balance of the account on the current row, with its chart.</summary>
    Private Sub FA_TB_DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles FA_TB_DataGridView.DoubleClick
        If FA_TB_DataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim AcNo As Double = Val(FA_TB_DataGridView.CurrentRow.Cells(TB_Acno.Name).Value)
        If AcNo = 0 Then Exit Sub
        Drill_ACNo_LB.Text = AcNo
        Drill_ACName_LB.Text = "" & FA_TB_DataGridView.CurrentRow.Cells(0).Value
        Dim Sums As DataTable = Param_Table("Select year(Dated) as Y, month(Dated) as M, sum(Amount_Dr) as Dr, sum(Amount_Cr) as Cr from md_ledger Where ClientID=@p0 and CompanyID=@p1 and Financial_Year=@p2 and Dr_No_CP=@p3 Group by year(Dated), month(Dated)",
                                         ClientID_Module, Val(CompanyID_Module), Financial_Year_Module, AcNo)
        Month_DG.Rows.Clear()
        MDrill_List.Items.Clear()
        Dim Start As Date = CDate(Start_Financial_Year_Module)
        Dim Bal As Double = 0, DrT As Double = 0, CrT As Double = 0
        Month_DG.Rows.Add("Opening", "", "", "0.00", "", Start.ToString("yyyy-MM-dd"))
        MDrill_List.Items.Add(0)
        For m As Integer = 0 To 11
            Dim D As Date = Start.AddMonths(m)
            Dim Dr As Double = 0, Cr As Double = 0
            For Each S As DataRow In Sums.Select("Y=" & D.Year & " and M=" & D.Month)
                Dr += Val("" & S("Dr")) : Cr += Val("" & S("Cr"))
            Next
            Bal += Dr - Cr : DrT += Dr : CrT += Cr
            Month_DG.Rows.Add(MonthName(D.Month) & " " & D.Year, Format(Dr, "0.00"), Format(Cr, "0.00"), Format(Math.Abs(Bal), "0.00"), IIf(Bal >= 0, "Dr", "Cr"), D.ToString("yyyy-MM-dd"))
            MDrill_List.Items.Add(D.Month)
        Next
        Month_DG.Rows.Add("Total", Format(DrT, "0.00"), Format(CrT, "0.00"), Format(Math.Abs(Bal), "0.00"), IIf(Bal >= 0, "Dr", "Cr"), "")
        MDrill_List.Items.Add(0)
        Try
            DK_ChartNew()
        Catch ex As Exception
            ' No chart series where the charting library lacks them (Mono); the month grid still shows.
        End Try
        DrillMain_GB.Visible = True
        DrillMain_GB.BringToFront()
    End Sub

    Private Sub FA_TB_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles FA_TB_DataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            FA_TB_DataGridView_DoubleClick(sender, e)
        End If
    End Sub

    ''' <summary>The postings of the chosen month of the drilled account.</summary>
    Private Sub Month_DG_DoubleClick(sender As Object, e As EventArgs) Handles Month_DG.DoubleClick
        If Month_DG.CurrentRow Is Nothing OrElse Not IsDate(Month_DG.CurrentRow.Cells(MDG_Start_Date.Name).Value) Then Exit Sub
        Dim F As Date = CDate(Month_DG.CurrentRow.Cells(MDG_Start_Date.Name).Value)
        Dim T As Date = IIf(Month_DG.CurrentRow.Index = 0, F, F.AddMonths(1))
        If Month_DG.CurrentRow.Index = 0 Then F = F.AddYears(-100)
        Drill2_DG.DataSource = Param_Table("Select Dated, Transaction_1, No_, DR_Name, CN_Name, Amount_Dr, Amount_Cr, Narration, UniqueKey from md_ledger Where ClientID=@p0 and CompanyID=@p1 and Financial_Year=@p2 and Dr_No_CP=@p3 and Dated>=@p4 and Dated<@p5 Order by Dated, No_",
                                        ClientID_Module, Val(CompanyID_Module), Financial_Year_Module, Val(Drill_ACNo_LB.Text), F, T)
        Drill2_GB.Text = Drill_ACName_LB.Text & " : " & Month_DG.CurrentRow.Cells(MDG_Month.Name).Value
        Drill2_GB.Visible = True
        Drill2_GB.BringToFront()
    End Sub

    Private Sub Month_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles Month_DG.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Month_DG_DoubleClick(sender, e)
        End If
    End Sub

    Private Sub Month_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Month_DG.CellContentClick
        Drill2_GB.Visible = False
    End Sub

    Private Sub DrillMain_GB_MouseDown(sender As Object, e As MouseEventArgs) Handles DrillMain_GB.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Cursor = Cursors.SizeAll
    End Sub
#End Region

#Region "OPENING BALANCE"
    Private Sub OB_MainDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles OB_MainDataGridView.CellEnter, OB_MainDataGridView.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 And Len(Trim("" & OB_MainDataGridView.Rows(e.RowIndex).Cells(0).Value)) = 0 And Not CellMa2.Visible Then
            Overlay_Cell(OB_MainDataGridView, CellMa2)
        ElseIf e.ColumnIndex <> 0 Then
            CellMa2.Visible = False
        End If
    End Sub

    Private Sub OB_MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OB_MainDataGridView.CellContentClick
        If e.RowIndex >= 0 And (e.ColumnIndex = 3 Or e.ColumnIndex = 4) Then OB_MainDataGridView.BeginEdit(True)
    End Sub

    ''' <summary>An amount is a number on one side only; the totals and difference follow.</summary>
    Private Sub OB_MainDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles OB_MainDataGridView.CellEndEdit
        If e.ColumnIndex <> 3 And e.ColumnIndex <> 4 Then Exit Sub
        With OB_MainDataGridView.Rows(e.RowIndex)
            Dim Amt As Double = Math.Round(Val(.Cells(e.ColumnIndex).Value), 2)
            .Cells(e.ColumnIndex).Value = IIf(Amt = 0, "", Amt)
            If Amt <> 0 Then .Cells(IIf(e.ColumnIndex = 3, 4, 3)).Value = ""
        End With
        Calculate_OB_Diff()
    End Sub

    Private Sub OB_MainDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles OB_MainDataGridView.KeyDown
        If e.KeyCode = Keys.Delete And OB_MainDataGridView.SelectedRows.Count > 0 Then
            For Each R As DataGridViewRow In OB_MainDataGridView.SelectedRows
                If Not R.IsNewRow Then OB_MainDataGridView.Rows.Remove(R)
            Next
            Calculate_OB_Diff()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces this year's opening balance rows in md_ledger (one per account with an amount) and
    ''' the difference row (Financial_Year & "DiffinOB", Amount = Dr short less Cr short).
    ''' </summary>
    Private Sub OB_SaveButton_Click(sender As Object, e As EventArgs) Handles OB_SaveButton.Click
        Calculate_OB_Diff()
        Dim Key As String = OB_UniqueKey()
        Param_Execute("Delete from md_ledger Where UniqueKey=@p0 or (Financial_Year=@p1 and ClientID=@p2 and CompanyID=@p3)", Key, Financial_Year_Module & "DiffinOB", ClientID_Module, Val(CompanyID_Module))
        Dim Saved As Integer = 0
        For i As Integer = 0 To OB_MainDataGridView.Rows.Count - 2
            With OB_MainDataGridView.Rows(i)
                Dim Dr As Double = Val(.Cells(OB_MDG_AmountDr.Name).Value), Cr As Double = Val(.Cells(OB_MDG_AmountCr.Name).Value)
                If Dr = 0 And Cr = 0 Or Val(.Cells(OB_MDG_AcNo.Name).Value) = 0 Then Continue For
                Param_Execute("Insert into md_ledger (Dated, Transaction_1, No_, Name, DRCR, DR_ID, Dr_No, Dr_No_CP, DR_Name, CN_Name, Amount_Dr, Amount_Cr, Amount, Narration, CompanyID, Financial_Year, UniqueKey, ClientID) " &
                         "Values (@p0, @p1, 0, @p2, @p3, @p4, @p5, @p6, @p2, @p1, @p7, @p8, @p9, @p1, @p10, @p11, @p12, @p13)",
                         OB_DateTimePicker.Value.Date, OB_Master, "" & .Cells(OB_MDG_AccountName.Name).Value, IIf(Dr > 0, "Dr", "Cr"),
                         "" & .Cells(OB_MDG_AcNo.Name).Value, Val(.Cells(OB_MDG_AcNo2.Name).Value), Val(.Cells(OB_MDG_AcNo.Name).Value),
                         Dr, Cr, Dr - Cr, Val(CompanyID_Module), Financial_Year_Module, Key, ClientID_Module)
                Saved += 1
            End With
        Next
        DiffinOpeningBalance = Val(OB_OpenDiff_Dr_LB.Text) - Val(OB_OpenDiff_Cr_LB.Text)
        Param_Execute("Insert into md_ledger (Dated, Transaction_1, No_, DRCR, Dr_No_CP, Amount_Dr, Amount_Cr, Amount, CompanyID, Financial_Year, UniqueKey, ClientID) Values (@p0, @p1, 0, 'OB', 0, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                 OB_DateTimePicker.Value.Date, OB_Master, Val(OB_OpenDiff_Dr_LB.Text), Val(OB_OpenDiff_Cr_LB.Text), DiffinOpeningBalance,
                 Val(CompanyID_Module), Financial_Year_Module & "DiffinOB", Key & "|-|DiffinOB", ClientID_Module)
        MsgBox("Opening Balance Saved : " & Saved & " Accounts, Difference " & Format(DiffinOpeningBalance, "0.00"))
    End Sub
#End Region

    ''' <summary>Keeps the open page's grids filling the window, as the load sizes them.</summary>
    Private Sub Book_Accounts_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If TabControl1 Is Nothing OrElse TabControl1.SelectedTab Is Nothing Then Exit Sub
        If TabControl1.SelectedTab Is TabPage1 Then
            Ledger_TabControl.Size = New Size(Math.Max(Me.Width - 40, 200), Math.Max(Me.Height - 150, 200))
            Ld_MainDataGridView.Size = New Size(Math.Max(Me.Width - 60, 200), Math.Max(Me.Height - 180, 150))
        ElseIf TabControl1.SelectedTab Is TabPage4 Then
            Jr_JournalPanel2.Width = Math.Max(Me.Width - 60, 400)
            Jr_Journal_DataGridView.Width = Jr_JournalPanel2.Width
        ElseIf TabControl1.SelectedTab Is TabPage3 Then
            TabControl3.Size = New Size(Math.Max(Me.Width - 40, 200), Math.Max(Me.Height - 110, 200))
        End If
        If LoginPanel1 IsNot Nothing Then LoginPanel1.Top = Me.ClientSize.Height - LoginPanel1.Height
    End Sub
End Class
