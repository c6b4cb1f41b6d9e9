' Prepares the accounts form each time it loads. Common setup runs first: the form takes Form1's
' icon, login details are applied, several buttons get scaled images read from files under
' ImageFileLocation, some grids copy header and colour styling from the grids on ALLView, and two
' combo boxes are filled with installed font names. The name of the tab selected in TabControl1
' then picks at most one branch, which loads that tab's data, sizes its grids and sets up its
' buttons. A tab name that matches no branch gets only the common setup. Module values such as the
' financial year bounds and DrillNo_Module steer the branches, and DrillNo_Module is cleared once
' it has been used.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Drawing.Text

Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. Every tab-specific step below reads TabControl1.SelectedTab,
    ''' so the intended tab must already be selected before the form is shown, or a different branch
    ''' runs.
    ''' </summary>
    Private Sub Book_Accounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form uses the same icon as Form1.
        Me.Icon = Form1.Icon
        ' LoginDetails runs before any other setup, so whatever it changes on the form is in place
        ' before the images and grids are prepared.
        LoginDetails()
        ALL_Help_TB.Text = ""
        ' ToolMessage holds the text for each tooltip that is set through ToolTip_ALL later in
        ' this handler.
        Dim ToolMessage As String = ""


        ' The form background follows the colour of whichever tab page is selected at load, so the
        ' two match.
        Me.BackColor = TabControl1.SelectedTab.BackColor

        ' Every button image follows the same pattern: load the file, make a resized copy a fixed
        ' margin smaller than the button, dispose the loaded bitmap and keep the copy. Disposing
        ' the original releases the file, because a Bitmap created from a path holds that file
        ' open until it is disposed. For example, a 100 by 50 button gets an 80 by 30 image.
        Dim bm As New Bitmap(ImageFileLocation & "NewButton.png")
        ' New Bitmap(image, width, height) scales the source to exactly those dimensions, so the
        ' picture's aspect ratio follows the button's shape rather than the file's.
        Dim bm1 As New Bitmap(bm, NewButton.Width - 20, NewButton.Height - 20)
        bm.Dispose()
        NewButton.Image = bm1
        With OB_SaveButton
            bm = New Bitmap(ImageFileLocation & "SaveButton.png")
            bm1 = New Bitmap(bm, OB_SaveButton.Width - 20, OB_SaveButton.Height - 20)
            bm.Dispose()
            OB_SaveButton.Image = bm1
        End With

        'Report Setting panel - ChQ Print

        With RP_Jr_ViewButton5
            ' The smaller buttons use margins of 7 in width and 5 in height, so a 40 by 30 button
            ' gets a 33 by 25 image.
            bm = New Bitmap(ImageFileLocation & "GridView.png")
            bm1 = New Bitmap(bm, RP_Jr_ViewButton5.Width - 7, RP_Jr_ViewButton5.Height - 5)
            bm.Dispose()
            RP_Jr_ViewButton5.Image = bm1
            ' Clearing the text leaves only the image showing on the button.
            .Text = ""
        End With

        'Developer setting GOTO button
        Try
            ' Only this button's setup is wrapped in Try with an empty Catch. A missing or
            ' unreadable go.png leaves the button without an image or tooltip, and loading carries
            ' on. The other image loads have no such guard, so an exception from any of them
            ' leaves the Load handler.
            With GoTo_Button
                bm = New Bitmap(ImageFileLocation & "go.png")
                bm1 = New Bitmap(bm, GoTo_Button.Width - 4, GoTo_Button.Height - 4)
                bm.Dispose()
                GoTo_Button.Image = bm1
                .Text = ""
                ToolMessage = "Go To =>"
                ToolTip_ALL.SetToolTip(GoTo_Button, ToolMessage)
            End With
        Catch ex As Exception
        End Try

        'Developer-Tab-1 Ledger
        With ListAccount_DG
            ' The styling is copied from ALLView.ALL_DataGridView1 at this moment. Whatever that
            ' grid has when this form loads is what these grids get; later changes to it are not
            ' followed, because the values are copied once.
            .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
            .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
            .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
            .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
            .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
        End With

        'Developer-Tab-2 ListAccount_DG_Test
        With ListAccount_DG_Test
            .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
            .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
            .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
            .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
            .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
            ' Only this grid also takes its cell background, from Fcolor.
            .DefaultCellStyle.BackColor = Fcolor
        End With

        '==========
        Dim fontsCollection As New InstalledFontCollection
        Dim fontfamilies() As FontFamily
        Dim i As Integer

        ' The installed font families are read once, and every family name goes into both the
        ' print-grid font combo and the general font combo.
        fontfamilies = fontsCollection.Families
        De_Print_M_DG_Font.Items.Clear()
        FontNameComboBox.Items.Clear()
        For Each ff As FontFamily In fontfamilies
            De_Print_M_DG_Font.Items.Add(ff.Name)
            FontNameComboBox.Items.Add(ff.Name)
        Next
        ' Courier is added by name after the installed families, so it is offered even where no
        ' family with that name is installed.
        De_Print_M_DG_Font.Items.Add("Courier")
        FontNameComboBox.Items.Add("Courier")
        ' Setting Sorted after the items are filled sorts all the existing entries, Courier
        ' included, alphabetically.
        De_Print_M_DG_Font.Sorted = True

        FontNameComboBox.Sorted = True
        '=========

        If StrComp(TabControl1.SelectedTab.Name, "TabPage1") = 0 Then
            ' TabPage1 branch. LoadMainAccountData runs before the layout, column and style
            ' settings below are applied.
            LoadMainAccountData()
            'Main datagridview
            Ld_MainDataGridView.Height = Me.Height - 180
            ' The main grid fills the form less fixed margins, with the height set on the line
            ' above. A 1050 by 680 form gives a grid 1000 wide and 500 high.
            Ld_MainDataGridView.Width = Me.Width - 50

            ' Ledger_TabControl is matched to the grid's width only; its height is left as
            ' designed.
            Ledger_TabControl.Width = Ld_MainDataGridView.Width 'Total 2 datagrid
            ' Rows size themselves only from the cells on screen, so the wrapped text in column 0
            ' can make rows taller without measuring rows that are off screen.
            Ld_MainDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            Ld_MainDataGridView.Columns(0).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Ld_MainDataGridView.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

            'Item datagrid
            Ld_Item_Panel.Width = Ld_MainDataGridView.Width / 2 - 20 'Total 2 datagrid
            ' The item panel is just under half the main grid's width (set above) and half its
            ' height. With a 1000 by 500 main grid the panel is 480 by 250, and the item grid
            ' inside it is 470 by 200. The Integer properties take the rounded result of the
            ' floating-point division.
            Ld_Item_Panel.Height = Ld_MainDataGridView.Height / 2
            Ld_Item_DataGridView.Width = Ld_Item_Panel.Width - 10
            Ld_Item_DataGridView.Height = Ld_Item_Panel.Height - 50

            ' The payment grid takes the item grid's width, 470 in the example above.
            DG_PaymentAgainst.Width = Ld_Item_DataGridView.Width

            ' This right-aligns the close button inside the panel with a 10-pixel gap. A 480-wide
            ' panel and a 60-wide button give Left = 410.
            CloseGet_OTButton.Left = Ld_Item_Panel.Width - (CloseGet_OTButton.Width + 10)

            'Ledger print preview
            With PrintReportView
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, PrintReportView.Width - 7, PrintReportView.Height - 5)
                bm.Dispose()
                PrintReportView.Image = bm1
                .Text = ""
            End With

            'Ledgger print
            With Led_Stmt_Print_Btn
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, Led_Stmt_Print_Btn.Width - 7, Led_Stmt_Print_Btn.Height - 5)
                bm.Dispose()
                Led_Stmt_Print_Btn.Image = bm1
                .Text = ""
            End With
            'ledger Print preview
            With Led_Stmt_PV_Btn
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, Led_Stmt_PV_Btn.Width - 7, Led_Stmt_PV_Btn.Height - 5)
                bm.Dispose()
                Led_Stmt_PV_Btn.Image = bm1
                .Text = ""
            End With
            'Ledger grid print
            With Print_FA_Btn
                ' Print_FA_Btn and FA_Xlsx_Button also get images in other branches; only the
                ' branch that runs sets them on a given load.
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, Print_FA_Btn.Width - 7, Print_FA_Btn.Height - 5)
                bm.Dispose()
                Print_FA_Btn.Image = bm1
                .Text = ""
            End With
            'Ledger Setting print
            With Led_Stmt_PrtSetup_Btn
                bm = New Bitmap(ImageFileLocation & "PrintOutSetting.png")
                bm1 = New Bitmap(bm, Led_Stmt_PrtSetup_Btn.Width - 7, Led_Stmt_PrtSetup_Btn.Height - 5)
                bm.Dispose()
                Led_Stmt_PrtSetup_Btn.Image = bm1
                .Text = ""
            End With

            'Ledger FA grid xlsx
            With FA_Xlsx_Button
                bm = New Bitmap(ImageFileLocation & "Excel.png")
                bm1 = New Bitmap(bm, FA_Xlsx_Button.Width - 7, FA_Xlsx_Button.Height - 5)
                bm.Dispose()
                FA_Xlsx_Button.Image = bm1
                .Text = ""
            End With

            'Main datagrid xlsx
            With Ld_XlsxButton2
                bm = New Bitmap(ImageFileLocation & "Excel.png")
                bm1 = New Bitmap(bm, Ld_XlsxButton2.Width - 7, Ld_XlsxButton2.Height - 5)
                bm.Dispose()
                Ld_XlsxButton2.Image = bm1
                .Text = ""
            End With

            'Ledger report grid preview
            With Ledger_Preview_Btn
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, Ledger_Preview_Btn.Width - 7, Ledger_Preview_Btn.Height - 5)
                bm.Dispose()
                Ledger_Preview_Btn.Image = bm1
                .Text = ""
            End With

            'Ledger report grid print
            With Ledge_Print_Btn
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, Ledge_Print_Btn.Width - 7, Ledge_Print_Btn.Height - 5)
                bm.Dispose()
                Ledge_Print_Btn.Image = bm1
                .Text = ""
            End With
            'Ledger report grid print setting
            With Ledger_Print_Setup_Btn
                bm = New Bitmap(ImageFileLocation & "PrintOutSetting.png")
                bm1 = New Bitmap(bm, Ledger_Print_Setup_Btn.Width - 7, Ledger_Print_Setup_Btn.Height - 5)
                bm.Dispose()
                Ledger_Print_Setup_Btn.Image = bm1
                .Text = ""
            End With

            'Main datagrid column View settings
            For l = 0 To Ld_MainDataGridView.Columns.Count - 1
                ' Programmatic sort mode stops a header click from sorting. Rows are reordered
                ' only when code calls Sort.
                Ld_MainDataGridView.Columns(l).SortMode = DataGridViewColumnSortMode.Programmatic
            Next
            ' Each column gets a fraction of half the grid width. The eight fractions add up to
            ' 1.82, so together the columns take 0.91 of the grid width. With a 1000-pixel grid,
            ' column 0 is 1000 / 2 * 0.3 = 150 and column 3 is 90.
            Dim Cellwidth As Integer = Ld_MainDataGridView.Width
            ' Columns are addressed by position 0 to 7, so the grid must have at least eight
            ' columns or these lines throw.
            Ld_MainDataGridView.Columns(0).Width = Cellwidth / 2 * 0.3 'Account Name
            Ld_MainDataGridView.Columns(1).Width = Cellwidth / 2 * 0.2 'Ledger
            Ld_MainDataGridView.Columns(2).Width = Cellwidth / 2 * 0.28 ' Date
            Ld_MainDataGridView.Columns(3).Width = Cellwidth / 2 * 0.18 'Amount
            Ld_MainDataGridView.Columns(4).Width = Cellwidth / 2 * 0.2 'SGST
            Ld_MainDataGridView.Columns(5).Width = Cellwidth / 2 * 0.2 'CGST
            Ld_MainDataGridView.Columns(6).Width = Cellwidth / 2 * 0.28 ' Narration
            Ld_MainDataGridView.Columns(7).Width = Cellwidth / 2 * 0.18 'Total


            'Item Datagrid
            With Ld_Item_DataGridView
                ' The item grid and the payment grid copy the secondary style from
                ' ALL_DataGridView2, while the main grid uses ALL_DataGridView1. Both secondary
                ' grids block row deletion by the user and hide their row headers.
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView2.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView2.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView2.RowHeadersWidth
                .AllowUserToDeleteRows = False
                .RowHeadersVisible = False 'Make invisible headers.
            End With

            'Item Datagrid
            With DG_PaymentAgainst
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView2.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView2.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView2.RowHeadersWidth
                .AllowUserToDeleteRows = False
                .RowHeadersVisible = False 'Make invisible headers.
            End With

            'Main Datagrid
            With Ld_MainDataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
                ' Users cannot delete rows from the main grid directly.
                .AllowUserToDeleteRows = False
            End With

            ' The view option starts as INDIVIDUAL.
            Option_ComboBox1.Text = "INDIVIDUAL"
            LD_FY_Start.Text = Start_Financial_Year_Module
            LD_FY_End.Text = End_Financial_Year_Module
            ' Both date pickers start at the financial year bounds. CDate converts the module
            ' strings using the current culture and throws if a string is not a valid date.
            Ld_ViewDate_From.Value = CDate(Start_Financial_Year_Module)
            Ld_ViewDate_To.Value = CDate(End_Financial_Year_Module)


            ' LD_ViewDate_Change runs after the pickers are set, so it sees the full financial
            ' year range.
            LD_ViewDate_Change()

            ' The help box lists this tab's keyboard shortcuts, one per line.
            ALL_Help_TB.Text = "Press Alt + F1  View Help Window / Ctrl + F1 Close Help Window " & vbCrLf &
                               "Press Ctrl + N for Refresh New Transaction" & vbCrLf &
                               "Press Shift + Space Bar to Select Full Row and Press Delete key to Delete Row of Product Grid list" & vbCrLf &
                               "Press Ctrl + F12 Create Customer " & vbCrLf &
                               "Press Shift + F12 Create Vendor" & vbCrLf &
                               "Press Alt + F12 Create Product" & vbCrLf &
                               "Press Alt + L  for Ledger" & vbCrLf &
                               "Press Ctrl + R Refresh Transaction " & vbCrLf &
                               "Press Ctrl + Del Cancel Transaction " & vbCrLf &
                               "View Transaction Details - Double Click on Ledger List Details Columns " & vbCrLf &
                               "Press F12 for Calculator"

            'View Transaction
            With Ld_ViewButton1
                bm = New Bitmap(ImageFileLocation & "GridView.png")
                bm1 = New Bitmap(bm, Ld_ViewButton1.Width - 7, Ld_ViewButton1.Height - 5)
                bm.Dispose()
                Ld_ViewButton1.Image = bm1
                .Text = ""
            End With
            'Transaction Copy
            With Ld_CopyButton2
                bm = New Bitmap(ImageFileLocation & "copy_icon.png")
                bm1 = New Bitmap(bm, Ld_CopyButton2.Width - 7, Ld_CopyButton2.Height - 5)
                bm.Dispose()
                Ld_CopyButton2.Image = bm1
                .Text = ""
            End With

            ' Columns 3 and 7 hold amounts and get right-aligned headers to line up with them.
            Ld_MainDataGridView.Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            Ld_MainDataGridView.Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ElseIf StrComp(TabControl1.SelectedTab.Name, "TabPage2") = 0 Then

            ' TabPage2 branch. The grid is filled first, then the cursor is put in the
            ' sub-account-head name box.
            FillDatagrid()

            AH_SubAccountHead_Name_TB.Focus()
        ElseIf StrComp(TabControl1.SelectedTab.Name, "TabPage3") = 0 Then 'Account Statement
            ' TabPage3 branch. The tab caption is blanked, the tab control is shown with normal
            ' tab appearance and the login panel is hidden.
            TabPage3.Text = ""
            TabControl1.Appearance = TabAppearance.Normal
            LoginPanel1.Visible = False

            With Copy_FN_Button10
                bm = New Bitmap(ImageFileLocation & "copy_icon.png")
                bm1 = New Bitmap(bm, Copy_FN_Button10.Width - 7, Copy_FN_Button10.Height - 5)
                bm.Dispose()
                Copy_FN_Button10.Image = bm1
                .Text = ""
            End With

            'AL Grid print
            'AL Grid print Preview
            With PrintView_FA_Btn
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, PrintView_FA_Btn.Width - 7, PrintView_FA_Btn.Height - 5)
                bm.Dispose()
                PrintView_FA_Btn.Image = bm1
                .Text = ""

            End With
            With Print_FA_Btn
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, Print_FA_Btn.Width - 7, Print_FA_Btn.Height - 5)
                bm.Dispose()
                Print_FA_Btn.Image = bm1
                .Text = ""
            End With
            With Prt_Setup_FA_Btn
                bm = New Bitmap(ImageFileLocation & "PrintOutSetting.png")
                bm1 = New Bitmap(bm, Prt_Setup_FA_Btn.Width - 7, Prt_Setup_FA_Btn.Height - 5)
                bm.Dispose()
                Prt_Setup_FA_Btn.Image = bm1
                .Text = ""
            End With

            With FA_Xlsx_Button
                bm = New Bitmap(ImageFileLocation & "Excel.png")
                bm1 = New Bitmap(bm, FA_Xlsx_Button.Width - 7, FA_Xlsx_Button.Height - 5)
                bm.Dispose()
                FA_Xlsx_Button.Image = bm1
                .Text = ""
            End With



            ' The profit-and-loss and balance-sheet grids each get three blank rows before any of
            ' the fill or total routines run.
            FA_PL_DataGridView.Rows.Add(3)
            FA_BS_DataGridView.Rows.Add(3)


            ' The data routines run in this order: account IDs, summed general-ledger figures,
            ' then the trial balance. The three total routines follow after all of them.
            FillAccountID()
            FillSumofGeneralLedger_ALL()
            ViewTrialBalance()

            CalculateTotal()
            PandLTotal()
            BLTotal()


            ' The drill-down box is sized from the form. A 1200 by 800 form gives a 600 by 700 box
            ' and a 590 by 640 grid inside it, and the close button sits 30 pixels from the box's
            ' right edge.
            Drill2_GB.Height = Me.Height - 100
            Drill2_GB.Width = Me.Width - 600

            Drill2_DG.Height = Drill2_GB.Height - 60
            Drill2_DG.Width = Drill2_GB.Width - 10
            Drill2_GB_Close_Btn.Left = Drill2_GB.Width - 30

            ' DrillMain_GB is placed 240 pixels from the left and centred vertically. An 800-high
            ' form and a 300-high box put its top at 250. Drill2_GB sits at (240, 20).
            DrillMain_GB.Location = New Point((240), (Me.Height - DrillMain_GB.Height) / 2)
            Drill2_GB.Location = New Point((240), (20))
            ' The main drill box and its tab control take Month_DG's width plus 25 and 15 pixels,
            ' so Month_DG's width must already be set when the form loads.
            DrillMain_GB.Width = Month_DG.Width + 25
            Month_Drill_TabControl.Width = Month_DG.Width + 15
            ' This keeps the close button 30 pixels from the right edge of the resized box.
            DrillMain_GB_Close_Btn.Left = DrillMain_GB.Width - 30

            ' The columns are looked up by their names, so reordering the columns does not change
            ' which headers are right-aligned.
            Month_DG.Columns(MDG_Dr.Name).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            Month_DG.Columns(MDG_Cr.Name).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            Month_DG.Columns(MDG_Balance.Name).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

            ' Bringing these to the front keeps them above any overlapping controls.
            Month_Drill_TabControl.BringToFront()
            DrillMain_GB_Close_Btn.BringToFront()

            ' The label shows TabControl3's selected index, converted from Integer to text.
            FA_Salaction_LB.Text = TabControl3.SelectedIndex
        ElseIf StrComp(TabControl1.SelectedTab.Name, "TabPage4") = 0 Then 'Voucher TAB-4

            ' TabPage4 branch, for voucher and journal entry. These buttons use a 20-pixel margin
            ' on both sides.
            bm = New Bitmap(ImageFileLocation & "ModifyButton.png")
            bm1 = New Bitmap(bm, ModifyButton.Width - 20, ModifyButton.Height - 20)
            bm.Dispose()
            ModifyButton.Image = bm1

            bm = New Bitmap(ImageFileLocation & "SaveButton.png")
            bm1 = New Bitmap(bm, SaveButton.Width - 20, SaveButton.Height - 20)
            bm.Dispose()
            SaveButton.Image = bm1

            With PrintPreviewButton
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, PrintPreviewButton.Width - 20, PrintPreviewButton.Height - 20)
                bm.Dispose()
                PrintPreviewButton.Image = bm1
            End With

            With De_ReportButton
                bm = New Bitmap(ImageFileLocation & "Reports.png")
                bm1 = New Bitmap(bm, De_ReportButton.Width - 20, De_ReportButton.Height - 20)
                bm.Dispose()
                De_ReportButton.Image = bm1
            End With

            With Vr_Print_Setup_Btn
                bm = New Bitmap(ImageFileLocation & "PrintOutSetting.png")
                bm1 = New Bitmap(bm, Vr_Print_Setup_Btn.Width - 20, Vr_Print_Setup_Btn.Height - 20)
                bm.Dispose()
                Vr_Print_Setup_Btn.Image = bm1
            End With

            With PrintButton
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, PrintButton.Width - 20, PrintButton.Height - 20)
                bm.Dispose()
                PrintButton.Image = bm1
            End With

            With NewDocumentButton
                bm = New Bitmap(ImageFileLocation & "NewDocument.png")
                bm1 = New Bitmap(bm, NewDocumentButton.Width - 20, NewDocumentButton.Height - 20)
                bm.Dispose()
                NewDocumentButton.Image = bm1
            End With

            With De_CancelButton
                bm = New Bitmap(ImageFileLocation & "CancelButton.png")
                bm1 = New Bitmap(bm, De_CancelButton.Width - 20, De_CancelButton.Height - 20)
                bm.Dispose()
                De_CancelButton.Image = bm1
            End With
            With De_VideoButton
                bm = New Bitmap(ImageFileLocation & "youTube.png")
                bm1 = New Bitmap(bm, De_VideoButton.Width - 20, De_VideoButton.Height - 20)
                bm.Dispose()
                De_VideoButton.Image = bm1
                ' The video button's tooltip goes through the shared ToolTip_ALL, while the other
                ' buttons use the local tip created below.
                ToolMessage = "Help! YouTube Video"
                ToolTip_ALL.SetToolTip(De_VideoButton, ToolMessage)
            End With
            With Jr_Show_Payment_button
                bm = New Bitmap(ImageFileLocation & "Search3.png")
                ' The search button keeps a narrower horizontal margin of 10 pixels, against 20
                ' vertically.
                bm1 = New Bitmap(bm, Jr_Show_Payment_button.Width - 10, Jr_Show_Payment_button.Height - 20)
                bm.Dispose()
                Jr_Show_Payment_button.Image = bm1

            End With

            'voucher Save setting
            With SaveSettingButton
                bm = New Bitmap(ImageFileLocation & "SaveButtonGreen.png")
                bm1 = New Bitmap(bm, SaveSettingButton.Width - 7, SaveSettingButton.Height - 5)
                bm.Dispose()
                SaveSettingButton.Image = bm1
                .Text = ""
            End With
            'Cheque Print report 
            With ChequePrintPreview_Button
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, ChequePrintPreview_Button.Width - 7, ChequePrintPreview_Button.Height - 5)
                bm.Dispose()
                ChequePrintPreview_Button.Image = bm1
                .Text = ""
            End With
            With CheqPrint_Button
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, CheqPrint_Button.Width - 7, CheqPrint_Button.Height - 5)
                bm.Dispose()
                CheqPrint_Button.Image = bm1
                .Text = ""
            End With
            'Voucher Multiple Cheque Print
            With ClosePanel2Button
                bm = New Bitmap(ImageFileLocation & "redpower.png")
                bm1 = New Bitmap(bm, ClosePanel2Button.Width - 7, ClosePanel2Button.Height - 5)
                bm.Dispose()
                ClosePanel2Button.Image = bm1
                .Text = ""
            End With

            'ToolTip code for form
            Dim tip As New ToolTip()
            ' The delays are in milliseconds. A tip appears after 1 second and stays for 5
            ' seconds, and moving to another control shows its tip after 0.5 seconds. ShowAlways
            ' shows tips even when the form is not the active window.
            tip.AutoPopDelay = 5000
            tip.InitialDelay = 1000
            tip.ReshowDelay = 500
            tip.ShowAlways = True

            tip.SetToolTip(NewButton, "New")
            tip.SetToolTip(ModifyButton, "Modify")
            tip.SetToolTip(SaveButton, "Save")
            tip.SetToolTip(PrintPreviewButton, "Preview")
            tip.SetToolTip(PrintButton, "Print")
            tip.SetToolTip(Jr_Show_Payment_button, "Out-Standing")
            ' The text includes the current master name, for example "New Voucher-Contra".
            tip.SetToolTip(NewDocumentButton, "New " & Current_Master.Text)
            tip.SetToolTip(De_ControlButton, "Setting")
            tip.SetToolTip(De_ReportButton, "Report")
            'Ledger base data
            LoadMainAccountData()

            With Jr_Journal_DataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
                ' The journal and balance grids have their scroll bars turned off.
                .ScrollBars = ScrollBars.None
            End With

            With Balance_DataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView2.EnableHeadersVisualStyles
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.RowHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView2.RowHeadersWidth
                .ScrollBars = ScrollBars.None
                .RowHeadersVisible = False 'Make invisible headers.

            End With


            With Jr_Pay_Main_DataGridView2
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
            End With

            With Jr_Pay_Save_DataGridView2
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
            End With

            '----------Check Cheque Printer and Paper Size Start----------
            For Each printerName As String In PrinterSettings.InstalledPrinters
                'Loop through all the installed printers.
                cboPrinter.Items.Add(printerName)
            Next
            ' Header clicks never sort the journal grid; only code can reorder its rows.
            For l = 0 To Jr_Journal_DataGridView.Columns.Count - 1
                Jr_Journal_DataGridView.Columns(l).SortMode = DataGridViewColumnSortMode.Programmatic
            Next

            'TAB-4
            If Current_Master.Text.Contains("Voucher") Then
                ' When the master name contains Voucher, the type combo is locked to that single
                ' name, and Label9 gets a short code for the exact voucher type. A name that
                ' contains Voucher but matches none of the seven listed falls to the last branch.
                Jr_TypeComboBox.Items.Clear()
                Jr_TypeComboBox.Items.Add(Current_Master.Text)
                Jr_TypeComboBox.Text = Current_Master.Text
                Jr_TypeComboBox.Enabled = False
                ' StrComp returns 0 only when the strings match, so each branch needs the exact
                ' master name.
                If StrComp(Current_Master.Text, "Voucher-Cash-Payment") = 0 Then
                    Label9.Text = "VCAP"
                ElseIf StrComp(Current_Master.Text, "Voucher-Cash-Receipt") = 0 Then
                    Label9.Text = "VCAR"
                ElseIf StrComp(Current_Master.Text, "Voucher-Bank-Payment") = 0 Then
                    Label9.Text = "VBKP"
                ElseIf StrComp(Current_Master.Text, "Voucher-Bank-Receipt") = 0 Then
                    Label9.Text = "VBKR"
                ElseIf StrComp(Current_Master.Text, "Voucher-Bill-Receivable") = 0 Then
                    Label9.Text = "VBLR"
                ElseIf StrComp(Current_Master.Text, "Voucher-Bill-Payable") = 0 Then
                    Label9.Text = "VBLP"
                ElseIf StrComp(Current_Master.Text, "Voucher-Contra") = 0 Then
                    Label9.Text = "VCNT"
                Else
                    Label9.Text = "SMITH"
                End If
                TabPage4.Text = "Voucher"
                ' NewButton is clicked before and after ControlListExecute, so the form is reset
                ' to a new entry again once the control list has been applied.
                NewButton.PerformClick()
                ControlListExecute()
                NewButton.PerformClick()


            Else
                ' Any other master starts a new entry in Journal mode, with ControlList set
                ' directly instead of calling ControlListExecute.
                NewButton.PerformClick()
                Jr_TypeComboBox.Text = "Journal"
                ControlList = 4

            End If
            'TAB-4 End
            If DrillNo_Module <> 0 Then
                ' A non-zero DrillNo_Module opens that existing journal number. Its drill values
                ' are copied into the Trans_ fields, and DrillNo_Module is reset to 0 so that a
                ' later load without a drill request starts fresh.
                JournalNo.Text = DrillNo_Module
                LoadJournalPreviousNO()
                Trans_DrillNo_Unique = DrillNo_Unique
                Trans_DrillNo_Module = DrillNo_Module
                DrillNo_Module = 0
                ' In drill view, New and the control button are disabled, the tooltip and group
                ' caption show the drilled number, and Drill_Timer is started last.
                NewButton.Enabled = False
                De_ControlButton.Enabled = False
                Dim ToolMessage1 As String = "Trail View -> New button - Disabled"
                tip.SetToolTip(NewButton, ToolMessage1)
                MenuGroupBox.Text = " TB View - Control only for this -> " & Trans_DrillNo_Module
                Drill_Timer.Enabled = True

            End If

            ' The account list is rebuilt from ALLView.ListAccount_DG. The loop stops at Count -
            ' 2, so the grid's last row is never read; that row is the empty new row when the grid
            ' allows adding rows.
            JBB_Account_Name.Items.Clear()
            For i = 0 To ALLView.ListAccount_DG.Rows.Count - 2
                ' The empty Then branch skips rows whose Ld_Ledger is Debtor or Creditor; every
                ' other row adds its Ld_Name.
                If StrComp(ALLView.ListAccount_DG.Rows(i).Cells("Ld_Ledger").Value, "Debtor") = 0 Or StrComp(ALLView.ListAccount_DG.Rows(i).Cells("Ld_Ledger").Value, "Creditor") = 0 Then
                Else
                    JBB_Account_Name.Items.Add(ALLView.ListAccount_DG.Rows(i).Cells("Ld_Name").Value) 'Single customer
                End If
            Next

        ElseIf StrComp(TabControl1.SelectedTab.Name, "TabPage5") = 0 Then 'Opening Balance
            ' TabPage5 branch. Account data and opening balances are loaded before the two grids
            ' are styled.
            LoadMainAccountData()

            Get_OpeningBalance()
            With OB_MainDataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
                ' The opening-balance grid has its scroll bars turned off.
                .ScrollBars = ScrollBars.None
            End With

            With Closing_Bal_DataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView2.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView2.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView2.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView2.RowHeadersWidth
            End With
        ElseIf StrComp(TabControl1.SelectedTab.Name, "TabPage7") = 0 Then 'Back Upp
            'Back Up Code Start --------------------------------------------------
            Show_BB_Setting()
            ' TabPage7 branch. Show_BB_Setting runs first, then LoadMainAccountData, and then the
            ' backup grids are styled.
            LoadMainAccountData()
            With BB_DataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
            End With

            'Back Up Code Start --------------------------------------------------
            With BB_Setting_DataGridView
                .EnableHeadersVisualStyles = ALLView.ALL_DataGridView1.EnableHeadersVisualStyles
                .BackgroundColor = ALLView.ALL_DataGridView1.BackgroundColor
                .RowHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.RowHeadersDefaultCellStyle.BackColor
                .ColumnHeadersDefaultCellStyle.BackColor = ALLView.ALL_DataGridView1.ColumnHeadersDefaultCellStyle.BackColor
                .RowHeadersWidth = ALLView.ALL_DataGridView1.RowHeadersWidth
                ' The backup setting columns are made not sortable at all, so header clicks never
                ' reorder them.
                For l = 0 To .Columns.Count - 1
                    .Columns(l).SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End With

            'Developer setting Master control name
            With De_ControlButton
                bm = New Bitmap(ImageFileLocation & "Control.png")
                bm1 = New Bitmap(bm, De_ControlButton.Width - 7, De_ControlButton.Height - 5)
                bm.Dispose()
                De_ControlButton.Image = bm1
                .Text = ""
            End With

            With BB_Copy_Button
                bm = New Bitmap(ImageFileLocation & "copy_icon.png")
                bm1 = New Bitmap(bm, BB_Copy_Button.Width - 7, BB_Copy_Button.Height - 5)
                bm.Dispose()
                BB_Copy_Button.Image = bm1
                .Text = ""
            End With

            'BACKUP XLSX
            With RP_Exp_XLSX
                bm = New Bitmap(ImageFileLocation & "Excel.png")
                bm1 = New Bitmap(bm, RP_Exp_XLSX.Width - 7, RP_Exp_XLSX.Height - 5)
                bm.Dispose()
                RP_Exp_XLSX.Image = bm1
                .Text = ""
            End With

            'BACKUP print preview 
            With BB_PrintView
                bm = New Bitmap(ImageFileLocation & "PreviewButton.png")
                bm1 = New Bitmap(bm, BB_PrintView.Width - 7, BB_PrintView.Height - 5)
                bm.Dispose()
                BB_PrintView.Image = bm1
                .Text = ""
            End With


            'BACKUP Print Setting
            With BB_Prt_Setting
                bm = New Bitmap(ImageFileLocation & "PrintOutSetting.png")
                bm1 = New Bitmap(bm, BB_Prt_Setting.Width - 7, BB_Prt_Setting.Height - 5)
                bm.Dispose()
                BB_Prt_Setting.Image = bm1
                .Text = ""
            End With

            'BACKUP Print 

            With BB_Print_Button
                bm = New Bitmap(ImageFileLocation & "PrintButton.png")
                bm1 = New Bitmap(bm, BB_Print_Button.Width - 7, BB_Print_Button.Height - 5)
                bm.Dispose()
                BB_Print_Button.Image = bm1
                .Text = ""
            End With


            ' FA_Xlsx_Button gets its Excel image here as well, since this branch is the only
            ' setup that runs when TabPage7 is selected.
            With FA_Xlsx_Button
                bm = New Bitmap(ImageFileLocation & "Excel.png")
                bm1 = New Bitmap(bm, FA_Xlsx_Button.Width - 7, FA_Xlsx_Button.Height - 5)
                bm.Dispose()
                FA_Xlsx_Button.Image = bm1
                .Text = ""
            End With

        End If
    End Sub
End Class
