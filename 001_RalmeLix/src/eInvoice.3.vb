' Sets up and lays out the form: the Load handler copies lookup lists (states, countries,
' currencies, databases, goto entries) from other open forms, runs a long chain of settings and
' data loaders, optionally opens a record passed in through DrillNo_Module, and finishes by
' resolving the access token in GST_CheckMa. The Resize handler recomputes sizes and positions of
' panels, grids and tab controls from the form's current width and height. Load and Resize both
' call Adjust_Site_Total_and_Item_Tab, so the item and total tabs split the space below the header
' tabs the same way. Module-level values such as Access_Token_Module, DrillNo_Module and
' Today_Licence_Checked carry state between this form and the rest of the program.
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Friend WithEvents DeF_Display As DataGridViewTextBoxColumn
    Friend WithEvents DeF_Value As DataGridViewTextBoxColumn
    Friend WithEvents Def_SValue As DataGridViewTextBoxColumn
    Friend WithEvents Def_Type As DataGridViewTextBoxColumn
    Friend WithEvents Def_DefaultValue As DataGridViewTextBoxColumn
    Friend WithEvents Def_HelpCell As DataGridViewTextBoxColumn
    Friend WithEvents Def_NotEmpty As DataGridViewTextBoxColumn
    Friend WithEvents Previous_Line_Data_DG As DataGridView
    Friend WithEvents Previous_Line_Data_Group As GroupBox
    Friend WithEvents Previous_Line_FieldData_List As ListBox
    Friend WithEvents BranchChange_Cbx As ComboBox
    Friend WithEvents Label90 As Label
    Friend WithEvents Branches_List As ListBox
    Friend WithEvents Label91 As Label
    Friend WithEvents irnEwcancel_Label As Label
    Friend WithEvents Irn_EwayBill_Cancel As TextBox
    Friend WithEvents AppLocation_Cbx As CheckBox

    ''' <summary>
    ''' Ctrl+O loads the pending list and then brings the other-reference group box to the front,
    ''' and Ctrl+R shows the product-versus-customer group box. Modifiers must equal Control
    ''' exactly, so Ctrl+Shift+O or Ctrl+Alt+R match neither branch.
    ''' </summary>
    Private Sub eInvoice_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim s As Boolean = False
        If e.KeyCode = Keys.O And e.Modifiers = Keys.Control Then
            Open_PendingList()
            Other_Reference_GBx.BringToFront()
            Other_Reference_GBx.Visible = True

        ElseIf e.KeyCode = Keys.R And e.Modifiers = Keys.Control Then
            ProductVsCustomer_GB.BringToFront()
            ProductVsCustomer_GB.Visible = True
        End If
    End Sub

    Private Sub eInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ItemFullPage_BTN.Text = ""
        Me.Icon = Form1.Icon
        ' The "Transaction-" prefix is stripped from Current_Master and the rest is matched
        ' exactly in the menu list. FindStringExact gives -1 on no match, which falls back to
        ' Transaction_Title_Module. A found index is reused on Document_Usage_Lbx, so the two
        ' lists must stay in the same order.
        Dim index As Integer = ALLView.Transaction_Menu_Lbx.FindStringExact(Current_Master.Text.Replace("Transaction-", ""))
        If index = -1 Then
            App_Document_ComboBox.Text = Transaction_Title_Module
        Else
            App_Document_ComboBox.Text = ALLView.Document_Usage_Lbx.Items.Item(index).ToString
        End If
        ' The total tab starts at zero width, so it takes no room unless Enable_Total_Help_CB is
        ' checked further down, which widens it to 250.
        Total_TabControl.Width = 0
        FontName_Created()
        Show_Other_Setting()
        If De_RD_Vendor.Checked = True Then
            Set_Main_LB.Text = "Vendor-Main"
        End If
        Copy_State_and_Statecode_from_AllView()
        Fill_CustomerDATA()
        ShowHelpSetting(1)
        For Each itm As Object In ALLView.Cust_DB_ListBox.Items
            ST_DBName.Items.Add(itm)
        Next
        Show_md_transaction_items_Columns()
        Show_De_Item_Setting()
        Show_De_Item_Main_Generator()
        Show_De_MasterItem_Setup_DG()
        LoadMainItemData()
        ShowDe_Main_BEnd_DatabaseNewSave()
        Show_TotalSetup()
        Show_De_Total_DataGridView4()
        ButtonImage()
        Show_SaveTaxSetting()
        TaxLabel_Change.Text = "Change"
        PrintSetting()
        Show_PrintSetup(1)
        PPSHOW_SAVED()
        GotoListAddItems()
        Show_DSC_Setting()
        ' The name check runs only when DSC_Index is not -1.
        If DSC_Index <> -1 Then
            DSC_Name_Available()
        End If
        NewButtonExecute(1)
        DateExpired_Check()
        Dim myArr As ArrayList
        ' Each copy is appended with AddRange without clearing the target first. The same
        ' country-code array fills both country-code combos.
        myArr = New ArrayList(MasterCustomerVendor.CountryTB.Items)
        CountryName_CB.Items.AddRange(myArr.ToArray)
        Dim myArr2 As ArrayList
        myArr2 = New ArrayList(ALLView.CountryCode.Items)
        ED_country_code.Items.AddRange(myArr2.ToArray)
        ED_country_2_code.Items.AddRange(myArr2.ToArray)
        Dim myArr3 As ArrayList
        myArr3 = New ArrayList(MasterCustomerVendor.Curency.Items)
        ED_foreign_currency.Items.AddRange(myArr3.ToArray)
        TabControl1.Visible = True
        HeadCenter_Panel.Visible = True
        TabControl_Name.Visible = True
        Item_TabControl.Visible = True
        Head_NO_Panel.Visible = True
        MFooter_Panel.Visible = True
        LoginPanel1.Visible = True
        ChangeTimer1.Enabled = True
        ' The licence menu is clicked at most once per day here, and only when ServerorClient is 1
        ' and the renewal timer is running. Today_Licence_Checked holds 100 while the click runs
        ' and is then set to 1, so later loads skip this block.
        If ServerorClient = 1 And Today_Licence_Checked = 0 And Form1.RenewalTimer.Enabled = True Then
            Today_Licence_Checked = 100
            Form1.LicenceInformationToolStripMenuItem.PerformClick()
            Today_Licence_Checked = 1
        End If
        ' Only the checked case does anything, giving the total tab a width of 250 before the
        ' item/total split is computed on the next call.
        If Enable_Total_Help_CB.Checked = False Then
        Else
            Total_TabControl.Width = 250
            Total_TabControl.Visible = True
        End If
        Adjust_Site_Total_and_Item_Tab()
        ' A nonzero DrillNo_Module opens that record: the number goes into De_No and is loaded
        ' through the leave routine. The values are kept in the Trans_ fields, and DrillNo_Module
        ' is reset to 0 so the next opening of the form does not reopen it. New, control and
        ' auto-next-number are disabled so the form stays on this one record.
        If DrillNo_Module <> 0 Then
            De_No.Text = DrillNo_Module
            De_No_Leave_ExecuteMa()
            Trans_DrillNo_Unique = DrillNo_Unique
            Trans_DrillNo_Module = DrillNo_Module
            DrillNo_Module = 0
            NewButton.Enabled = False
            De_ControlButton.Enabled = False
            De_Auto_NextNo_Save_CB.Checked = False
            De_Auto_NextNo_CheckBox.Enabled = False
            MenuGroupBox.Text = " TB View - Control only for this -> " & Trans_DrillNo_Module
            Drill_Timer.Enabled = True
        End If
        GST_CheckMa()
        Previous_Inv_DG.Dock = DockStyle.Fill
        Prev_Close_Btn.BringToFront()
        SELECT_STATEORSTATECODE = 1
        ' Walks the total grid's columns. The TCS percent column is left as it is, the gross total
        ' column gets an orange first-row cell and is also not made read-only, and every other
        ' column becomes read-only. Rows(0) requires the grid to already hold at least one row.
        For i As Integer = 0 To De_Total_DataGridView4.Columns.Count - 1

            If StrComp(De_Total_DataGridView4.Columns(i).Name, De_Tot_TCS_Percent.Name) = 0 Then
                Continue For
            ElseIf StrComp(De_Total_DataGridView4.Columns(i).Name, De_Tot_Gross_Total.Name) = 0 Then
                De_Total_DataGridView4.Rows(0).Cells(i).Style.BackColor = Color.Orange
            Else
                De_Total_DataGridView4.Columns(i).ReadOnly = True
            End If
        Next

    End Sub
    ''' <summary>
    ''' Runs only when either GST checkbox is ticked. In production mode, a trimmed
    ''' Master_Production_Static_ text longer than 15 characters is taken as the token. Otherwise
    ''' credentials are loaded with (1,1). If the text is still 15 characters or fewer,
    ''' Load_Master_GSP_DATA is read, its result is saved when longer than 3 characters, and (2,1)
    ''' is loaded. The length test is then repeated. If every step still yields 15 characters or
    ''' fewer, the token fields keep their previous values.
    ''' </summary>
    Private Sub GST_CheckMa()
        If GST_E_Invoice_CB.Checked = True Or GST_DC_EWay_Bill.Checked = True Then
            If GSP_Production_Enable_Cbx.Checked Then
                If Len(Trim(ALLView.Master_Production_Static_.Text)) > 15 Then

                    Access_Token_Module = Trim(ALLView.Master_Production_Static_.Text)
                    EW_access_token.Text = Access_Token_Module
                    AT_EwayIrn_LB.Text = Access_Token_Module
                Else
                    Load_GSP_Master_Credential(1, 1)
                    If Len(Trim(ALLView.Master_Production_Static_.Text)) > 15 Then
                    Else
                        Dim cpuname As String = CStr(Load_Master_GSP_DATA())
                        If Len(cpuname) > 3 Then
                            Save_Master_Credincial_Data(0)
                        End If
                        Load_GSP_Master_Credential(2, 1)
                    End If
                    If Len(Trim(ALLView.Master_Production_Static_.Text)) > 15 Then
                        Access_Token_Module = Trim(ALLView.Master_Production_Static_.Text)
                        EW_access_token.Text = Access_Token_Module
                        AT_EwayIrn_LB.Text = Access_Token_Module
                    End If
                End If
            Else
                ' Outside production mode, credentials are loaded with (2,2) and the token is
                ' cleared in the module variable and both display fields.
                Load_GSP_Master_Credential(2, 2)
                Access_Token_Module = ""
                EW_access_token.Text = Access_Token_Module
                AT_EwayIrn_LB.Text = Access_Token_Module
            End If
        End If
    End Sub
    ''' <summary>
    ''' All four combos are cleared first, so repeated calls do not duplicate entries. The name and
    ''' code lists are read by the same index, so State_Code_ListBox needs at least as many items as
    ''' State_Name_ListBox. Codes are trimmed, but names are copied as they are.
    ''' </summary>
    Private Sub Copy_State_and_Statecode_from_AllView()
        StateTB.Items.Clear()
        State_Code.Items.Clear()
        De_Ship_State_CBx.Items.Clear()
        De_Ship_StateCode_Cbx.Items.Clear()
        For i As Integer = 0 To ALLView.State_Name_ListBox.Items.Count - 1
            StateTB.Items.Add(ALLView.State_Name_ListBox.Items(i).ToString)
            State_Code.Items.Add(Trim(ALLView.State_Code_ListBox.Items(i).ToString))
            De_Ship_State_CBx.Items.Add(ALLView.State_Name_ListBox.Items(i).ToString)
            De_Ship_StateCode_Cbx.Items.Add(Trim(ALLView.State_Code_ListBox.Items(i).ToString))

        Next
    End Sub
    ''' <summary>
    ''' When Form1's goto list is hidden, Form1 is asked to fill it before its items are copied as
    ''' strings. The local list starts hidden behind the goto button, which sits 20 px from the
    ''' right edge and 4 px from the top, and the 200-px-wide list drops just below the button.
    ''' </summary>
    Private Sub GotoListAddItems()
        Goto_ListBox.Items.Clear()
        If Form1.Goto_ListBox.Visible = False Then
            Form1.ADDIteminGotListbox()
        End If
        For i As Integer = 0 To Form1.Goto_ListBox.Items.Count - 1
            Goto_ListBox.Items.Add(Form1.Goto_ListBox.Items(i).ToString)
        Next
        Goto_ListBox.Visible = False
        GoTo_Button.Visible = True
        With GoTo_Button
            .BringToFront()
            .Left = Width - (.Width + 20)
            .Top = 4
        End With
        With Goto_ListBox
            .Size = New Point(200, Me.Height - 150)
            .BringToFront()
            .Left = Me.Width - (.Width + 25)
            .Top = GoTo_Button.Top + GoTo_Button.Height + 1
        End With
    End Sub

    ''' <summary>
    ''' The detailed layout inside the If runs only while the tab named "TabPage1" is selected,
    ''' while everything after End If runs on every resize.
    ''' </summary>
    Private Sub eInvoice_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        TabControl1.Location = New Point(0, 0)
        TabControl1.Width = Me.Width - 3
        TabControl1.Height = Me.Height - 3
        TabControl1.Location = New Point(0, 0)

        If StrComp(TabControl1.SelectedTab.Name, "TabPage1") = 0 Then
            TabControl_Name.Width = TabControl1.Width - 20
            TabControl_Name.Left = 0
            TabControl_Name.Height = 255

            CustListGroupBox2.Top = 0
            CustListGroupBox2.Height = Me.Height - 25
            ' The customer list takes half the form width and sits 50 px in from the right. For
            ' example, a form width of 1200 gives width 600 and left 550. The product list then
            ' reuses the same location and size.
            CustListGroupBox2.Width = CInt(Me.Width / 2)
            CustListGroupBox2.Left = Me.Width - (CustListGroupBox2.Width + 50)
            Cust_DataGridView.Height = CustListGroupBox2.Height - 25
            Cust_DataGridView.Width = CustListGroupBox2.Width - 25
            Cust_DataGridView.Location = New Point(0, 0)
            Cust_DataGridView_Main.Location = Cust_DataGridView.Location
            Cust_DataGridView_Main.Size = Cust_DataGridView.Size

            ProductGroupBox2.Location = CustListGroupBox2.Location
            ProductGroupBox2.Size = CustListGroupBox2.Size
            De_ProductDataGridView.Location = New Point(0, 0)
            De_ProductDataGridView.Size = Cust_DataGridView_Main.Size

            Setting_TabControl.Location = New Point(50, 20)
            Setting_TabControl.Width = TabControl1.Width - 75
            Setting_TabControl.Height = TabControl1.Height - 100
            PrintSetup_GroupBox.Width = Setting_TabControl.Width
            PrintSetup_GroupBox.Height = Setting_TabControl.Height - 25

            Print_TabControl.Width = Setting_TabControl.Width - 20
            Print_TabControl.Height = PrintSetup_GroupBox.Height - 100
            De_Itm_Pr_DataGridView.Width = Print_TabControl.Width - 25
            De_Itm_Pr_DataGridView.Height = Print_TabControl.Height - 60
            De_PrintSetup_Main_DataGridView1.Size = De_Itm_Pr_DataGridView.Size


            DeItem_Set_Panel3.Width = Setting_TabControl.Width - 50
            DeItem_Set_Panel3.Height = Setting_TabControl.Height - 20
            De_Item_Setting_DataGridView.Width = DeItem_Set_Panel3.Width - 25
            De_Item_Setting_DataGridView.Height = DeItem_Set_Panel3.Height - 40
            MasterProductPanel1.Size = DeItem_Set_Panel3.Size
            De_MasterItem_Setup_DG.Size = De_Item_Setting_DataGridView.Size
            DemmGroupBox2.Size = DeItem_Set_Panel3.Size
            De_Main_BEnd_DataGridView.Size = De_Item_Setting_DataGridView.Size
            De_Item_Setting_DataGridView.BringToFront()
            Adjust_Site_Total_and_Item_Tab()
            MFooter_Panel.Width = TabControl_Name.Width
            MFooter_Panel.Top = Item_TabControl.Top + Item_TabControl.Height - 5
            MFooter_Panel.Left = 0
            MFooter_Panel.BringToFront()
            DE_VC_TabControl2.Width = TabControl_Name.Width - 30
            With De_MainGroupBox2
                .Left = 710
                .Top = 0
                .Height = DE_VC_TabControl2.Height - 75
                ' Width is W minus two thirds of W, about one third of the tab control. For
                ' example, W = 900 gives 900 - 600 = 300.
                .Width = CInt(DE_VC_TabControl2.Width - ((DE_VC_TabControl2.Width / 3) * 2))
            End With
            With De_Main_DataGridView
                .BringToFront()
                .Height = De_MainGroupBox2.Height - 2
                .Location = New Point(0, 0)
                .RowHeadersVisible = False
                .ColumnHeadersVisible = False
                .Width = De_MainGroupBox2.Width - 2
                ' Columns 2 and 3 split the grid 1:2 less 21 px. For example, width 298 gives
                ' column 2 CInt(99.33) = 99 and column 3 99*2 - 21 = 177. The grid must have at
                ' least four columns.
                .Columns(2).Width = CInt(.Width / 3)
                .Columns(3).Width = .Columns(2).Width * 2 - 21
                .ScrollBars = ScrollBars.Vertical
            End With
            ' The print view takes 66% of the form width and starts 50 px before the one-third
            ' point of the tab control.
            PrintView_Panel.Width = CInt(Me.Width * 0.66)
            PrintView_Panel.Height = Me.Height - 35
            PrintView_Panel.Top = TabControl1.Top
            PrintView_Panel.Left = CInt(TabControl1.Width * 0.33 - 50)
            VBrowser.Width = PrintView_Panel.Width - 20
            VBrowser.Height = PrintView_Panel.Height - 5

            Ref_Help_ListBox.Left = De_MainGroupBox2.Left + De_MainGroupBox2.Width + 5
            Ref_Help_ListBox.Top = De_MainGroupBox2.Top
            Ref_Help_ListBox.Height = De_MainGroupBox2.Height - 5

            ' The help list fills the space right of the main group box but never drops below 200
            ' px. It can therefore run past the tab control's edge when that space is narrow.
            Ref_Help_ListBox.Width = DE_VC_TabControl2.Width - (De_MainGroupBox2.Left + De_MainGroupBox2.Width + 25)
            If Ref_Help_ListBox.Width < 200 Then
                Ref_Help_ListBox.Width = 200
            End If

            ProductVsCustomer_GB.Width = Me.Width - (200)
            ProductVsCustomer_GB.Height = Me.Height - (400)
            ProductVsCustomer_GB.Top = 200
            ' Centred horizontally with 100 px trimmed from each side. For example, width 1200
            ' gives panel width 1000 and left 100.
            ProductVsCustomer_GB.Left = CInt((Me.Width - ProductVsCustomer_GB.Width) / 2)
            PV_Panel.Height = ProductVsCustomer_GB.Height - 30
            PV_Panel.Width = ProductVsCustomer_GB.Width - 50
            Pvc_DG.Dock = DockStyle.Fill


            ' The previous-line panel is 350 px wide, pinned 50 px from the right, and runs nearly
            ' the full form height.
            With Previous_Line_Data_Group
                .Width = 350
                .Top = 20
                .Height = Me.Height - 25
                .Left = Me.Width - (.Width + 50)
            End With
        End If
        MenuGroupBox.Width = Me.Width
        LoginPanel1.Left = Me.Width - (LoginPanel1.Width + 30)

        ' From here on the layout is applied whatever tab is selected.
        De_Total_DataGridView4.Width = Me.Width - 10
        De_Total_DataGridView4.BringToFront()
        LoginPanel1.BorderStyle = BorderStyle.None
        LoginPanel1.Top = Me.Height - (LoginPanel1.Height + 70)
        LoginPanel1.BackColor = Color.Transparent
        LoginPanel1.BringToFront()
        PrintPage_OuterView.Width = 214
        PrintPage_OuterView.Height = 160
        PrintPage_OuterView.Left = TabControl1.Width - (PrintPage_OuterView.Width + 25)
        PrintPage_OuterView.Top = MenuGroupBox.Top + MenuGroupBox.Height + 5
        True_Copy_Btn.Left = Me.Width - 125
        ' The check button is placed 15 px to the left of the true-copy button, so the true-copy
        ' button must be positioned first.
        EInv_CheckMain.Left = True_Copy_Btn.Left - (EInv_CheckMain.Width + 15)
        ' This repeats the placement from GotoListAddItems so the button and list follow the right
        ' edge on every resize.
        With GoTo_Button
            .BringToFront()
            .Left = Me.Width - (.Width + 20)
            .Top = 4
        End With
        With Goto_ListBox
            .Size = New Point(200, Me.Height - 150)
            .BringToFront()
            .Left = Me.Width - (.Width + 25)
            .Top = GoTo_Button.Top + GoTo_Button.Height + 1
        End With
        Other_Reference_GBx.Width = TabControl1.Width - 100
        Other_Reference_GBx.Height = TabControl1.Height - 300
        SO_TabControl.Width = Other_Reference_GBx.Width - 20
        SO_TabControl.Height = Other_Reference_GBx.Height - 40
        PL_DG.Width = SO_TabControl.Width - 10
        PL_DG.Height = SO_TabControl.Height - 35

        MFooter_Panel.BringToFront()

        ' The panel is centred with 150 px less width and 250 px less height than the form. For
        ' example, 1200x800 gives 1050x550 at left 75, top 125.
        EwayInvoice_Panel.Size = New Point(Me.Width - 150, Me.Height - 250)
        EwayInvoice_Panel.Left = CInt((Me.Width - EwayInvoice_Panel.Width) / 2)
        EwayInvoice_Panel.Top = CInt((Me.Height - EwayInvoice_Panel.Height) / 2)
        Other_Details_TabControl.Dock = DockStyle.Fill

        EWayBILL_TabControl.Dock = DockStyle.Fill
        Einv_Irn_Group.Dock = DockStyle.Fill
        Ewb_Inv_Group.Dock = DockStyle.Fill
        Close_EwayEInv_Btn.BringToFront()

        ' The group box width follows the generator grid less 50. Its X position is then
        ' overridden to 25 after the location is copied from the grid.
        Prev_Inv_List_GroupBox1.Width = De_Item_Main_Generator_DG.Width - 50
        Prev_Inv_List_GroupBox1.Height = 285

        Prev_Inv_List_GroupBox1.Location = De_Item_Main_Generator_DG.Location
        Prev_Inv_List_GroupBox1.Left = 25

        DeTotal_SetupPanel1.Dock = DockStyle.Fill
        DeTotal_SetupDataGridView.Height = Setting_TabControl.Height - 50
        DeTotal_SetupDataGridView.BringToFront()
    End Sub

    ''' <summary>
    ''' When the total tab is enabled, the item tab leaves room for it plus 7 px. Otherwise only 7
    ''' px is left. The total tab then sits 3 px to the right of the item tab with the same top and
    ''' height. For example, header width 1180 with a 250-px total tab gives an item width of 923
    ''' and a total left of 926.
    ''' </summary>
    Private Sub Adjust_Site_Total_and_Item_Tab()
        Total_Main_DG.Dock = DockStyle.Fill
        If Enable_Total_Help_CB.Checked = True Then
            Item_TabControl.Width = TabControl_Name.Width - (Total_TabControl.Width + 7)
        Else
            Item_TabControl.Width = TabControl_Name.Width - 7
        End If

        Item_TabControl.Top = TabControl_Name.Top + TabControl_Name.Height + 2
        ' The item tab height is the form height minus the header tabs, the menu group box and a
        ' further 165 px.
        Item_TabControl.Height = Me.Height - (TabControl_Name.Height + MenuGroupBox.Height + 165)
        Item_TabControl.BringToFront()
        Total_TabControl.Top = Item_TabControl.Top
        Total_TabControl.Left = Item_TabControl.Width + 3
        Total_TabControl.Height = Item_TabControl.Height

        De_Item_Main_Generator_Panel.Left = 0
        De_Item_Main_Generator_Panel.Top = 0
        De_Item_Main_Generator_Panel.Dock = DockStyle.Fill
        De_Item_Main_Generator_Panel.BackColor = Color.Black
        De_Item_Main_Generator_DG.Dock = DockStyle.Fill
        ' The previous-invoice box is sized from the generator grid after the grid is docked to
        ' fill its panel, and it shares that grid's location.
        Prev_Inv_List_GroupBox1.Width = De_Item_Main_Generator_DG.Width - 50
        Prev_Inv_List_GroupBox1.Height = 285

        Prev_Inv_List_GroupBox1.Location = De_Item_Main_Generator_DG.Location
    End Sub


End Class
