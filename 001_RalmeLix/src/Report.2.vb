Imports System
Imports System.Data.SqlClient
Imports QRCoder
Imports MySql.Data.MySqlClient
Imports System.IO.Compression
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class Report
    Inherits System.Windows.Forms.Form


#Region " Product Report Prepare ====  INPUT - Transaction"

    Private Sub Transaction_ReportPreparreforProduct()
        Dim Tran_TypeTakeHere As String
        Dim NobofTabletoBeInserted As Integer
        Dim DG_COLUMN As Integer = 0
        Dim DG_Line As Integer = 0

        ' The trimmed module value serves two purposes below: with its "md_transaction_" part
        ' removed it becomes the table name, and in full it qualifies field names. For example,
        ' "md_transaction_sale" gives table "sale" and list entries such as
        ' "md_transaction_sale.Dated".
        Tran_TypeTakeHere = Trim(emd_transaction_main_Module)
        ' These four lists are rebuilt from scratch on every call, so running the preparation
        ' twice does not duplicate entries.
        PRSetting_DG.Rows.Clear()
        PRSetting_LBox.Items.Clear()
        PRSetting_Dated_CB.Items.Clear()

        Third_Option_Main_TB.Items.Clear()

        With PRSetting_DG
            ' The loop runs from 0 to Count - 2, so the source grid's last row is left out. With 5
            ' rows, X takes the values 0 to 3 and four settings rows are added.
            For X As Integer = DG_COLUMN To MDGV0001_DataGridView.Rows.Count - 2
                .Rows.Add(1)
                .Rows(DG_Line).Cells(RPS_TableName.Name).Value = Tran_TypeTakeHere.Replace("md_transaction_", "")
                .Rows(DG_Line).Cells(RPS_FieldName.Name).Value = MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                ' Every field starts at priority 0, and only the user changes it later.
                .Rows(DG_Line).Cells(RPS_Priority.Name).Value = 0
                .Rows(DG_Line).Cells(RPS_DisplayName.Name).Value = MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                .Rows(DG_Line).Cells(RPS_Type.Name).Value = MDGV0001_DataGridView.Rows(X).Cells("Type").Value
                .Rows(DG_Line).DefaultCellStyle.BackColor = Color.LightYellow

                ' The list box gets the same "module.field" string that is stored in the row's
                ' LBoxName cell, so list entries and grid rows line up by position.
                PRSetting_LBox.Items.Add(Tran_TypeTakeHere & "." & MDGV0001_DataGridView.Rows(X).Cells("Field").Value)
                .Rows(DG_Line).Cells(RPS_LBoxName.Name).Value = Tran_TypeTakeHere & "." & MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                Third_Option_Main_TB.Items.Add(.Rows(DG_Line).Cells(RPS_LBoxName.Name).Value)

                ' Only fields whose Type cell equals "date" (StrComp returns 0) are offered in the
                ' date-field combo box.
                If StrComp(.Rows(DG_Line).Cells(RPS_Type.Name).Value, "date") = 0 Then
                    PRSetting_Dated_CB.Items.Add(.Rows(DG_Line).Cells(RPS_LBoxName.Name).Value)
                End If

                ' DG_Line moves in step with X because both start at 0, so row DG_Line is always
                ' the row that was just added.
                DG_Line = DG_Line + 1
            Next
        End With

        ' The transaction-name combo is filled after the field lists, from the main form's menu.
        Report_Transaction_fill()

    End Sub
    '   --------------------------------

    '  ==========================================================================   Code For Filling Transaction Name 
    Private Sub Report_Transaction_fill()
        ' Copies the text of each item in Form1's Transaction drop-down menu, in menu order, into
        ' the combo box. The combo is cleared first, so it mirrors the menu exactly.
        Dim G As Integer = 0
        PRSetting_TranList_CB.Items.Clear()
        With Form1.TransactionToolStripMenuItem.DropDown
            For G = 0 To .Items.Count - 1
                PRSetting_TranList_CB.Items.Add(.Items(G).Text)
            Next
        End With
    End Sub
    '   ========================================================  End of the Transaction Name Filling


    '   ========================================================    PREPARE FOR CALLING Report Reports
    Private Sub ReportPrepareCall()
        ' Builds the report column-layout grid with one row per field of MDGV0001_DataGridView.
        ' Fields with known names get a fixed priority, width, caption and total flag. All other
        ' fields keep priority 0, no width, and their raw name as caption.
        Dim l As Integer
        With RP_Pre_DBNameDataGridView
            .Rows.Clear()
            ' New-row adding is switched on while filling and back off at the end, so the finished
            ' grid has no blank entry row.
            .AllowUserToAddRows = True
            ' Rows.Add(n) adds n rows. The source grid must therefore hold at least two rows,
            ' because a count below one is rejected. With 6 source rows, 5 rows are added and l
            ' runs 0 to 4.
            .Rows.Add(MDGV0001_DataGridView.Rows.Count - 1)
            MMData_ListBox.Items.Clear()
            For l = 0 To MDGV0001_DataGridView.Rows.Count - 2

                .Rows(l).Cells(RP_1_DBName.Name).Value = MDGV0001_DataGridView.Rows(l).Cells("Field").Value
                .Rows(l).Cells(RP_1_ViewName.Name).Value = MDGV0001_DataGridView.Rows(l).Cells("Field").Value
                .Rows(l).Cells(RP_1_Priority.Name).Value = 0
                MMData_ListBox.Items.Add(Trim(.Rows(l).Cells(RP_1_DBName.Name).Value))

                ' Priorities for the known fields rise from 11 to 100, so each gets a distinct
                ' non-zero value above the default 0.
                If StrComp("Dated", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 11
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80

                ElseIf StrComp("No_", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 22
                    .Rows(l).Cells(RP_1_Width.Name).Value = 60
                    ' "No_" is shown under the caption "No". Dated and Name keep their database
                    ' name as caption.
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "No"


                ElseIf StrComp("Name", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 33
                    .Rows(l).Cells(RP_1_Width.Name).Value = 220


                ElseIf StrComp("Total_Amount", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 44
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "Taxable Amt"
                    ' Only the amount and tax fields are flagged "Yes" in the Total column. Dated,
                    ' No_, Name and Tax2_No are not.
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"
                ElseIf StrComp("Tax2_No", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 55
                    .Rows(l).Cells(RP_1_Width.Name).Value = 130
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "GSTIN"

                ElseIf StrComp("Tax1", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 66
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "CGST"
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"

                ElseIf StrComp("Tax2", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 77
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "SGST"
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"

                ElseIf StrComp("Tax3", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 80
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "IGST"
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"


                ElseIf StrComp("Total_Tax", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 88
                    .Rows(l).Cells(RP_1_Width.Name).Value = 80
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "Total Tax"
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"

                ElseIf StrComp("Gross_Total", .Rows(l).Cells(RP_1_DBName.Name).Value.ToString) = 0 Then
                    .Rows(l).Cells(RP_1_Priority.Name).Value = 100
                    .Rows(l).Cells(RP_1_Width.Name).Value = 100
                    .Rows(l).Cells(RP_1_ViewName.Name).Value = "Gross Amount"
                    .Rows(l).Cells(RP_1_Total.Name).Value = "Yes"


                End If

            Next
            ' Switching adding off here stops the user from appending rows that have no matching
            ' source field.
            .AllowUserToAddRows = False
        End With
    End Sub

    ''' <summary>
    ''' Loads either customers (WayNo = 1) or vendors (WayNo = 2) for the current ClientId into
    ''' Cust_DataGridView. It then lists their ID values for selection.
    ''' </summary>
    Private Sub FillCustorVendororDept(ByVal WayNo As Integer)
        Dim dbname As String = DataBaseName_Module
        Dim dbtable As String = "dm_customertabler"
        Dim cmdText As String = "Select * from "
        Dim Filterstring As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim Query1 As String = " order by Customer_Name Asc "
        Dim FieldList As String = "*"
        Dim OrdFieldName As String = "Customer_Name"

        If WayNo = 1 Then

            ' For both choices, Filterstring is replaced by a complete SELECT statement, and
            ' Query1 supplies the matching ORDER BY.
            Filterstring = "SELECT " & FieldList & "    FROM dm_customertable    Where ClientId='" & ClientID_Module & "' "
            Query1 = " order by Customer_Name Asc "
        ElseIf WayNo = 2 Then

            Filterstring = "SELECT " & FieldList & "    FROM dm_vendortable    Where ClientId='" & ClientID_Module & "' "
            Query1 = " order by Vendor_Name Asc "
            OrdFieldName = "Vendor_Name"
        End If

        Execute_Querry_With_Error(DataBaseName_Module, Filterstring & Query1, 1)

        ' The grid is bound to ALLDG_01_table after the query helper runs, so it shows whatever
        ' that helper has loaded into the table.
        Cust_DataGridView.DataSource = ALLDG_01_table
        con.Close()

        ' A grid with no columns means nothing was bound, and the column formatting is skipped.
        If Cust_DataGridView.ColumnCount > 0 Then
            With Cust_DataGridView
                ' These columns are looked up by name, so both the customer and vendor tables must
                ' contain IDNO, Trans01, UniqueKey and ClientId.
                .Columns("IDNO").Visible = False
                .Columns("Trans01").Visible = False
                .Columns("UniqueKey").Visible = False
                .Columns("ClientId").Visible = False
                .Columns(3).Width = 350
            End With
            CV_ListforAll_Tab.Items.Clear()
            ' RowCount - 2 leaves out the last grid row. With 4 rows, the IDs of rows 0 to 2 are
            ' listed.
            For X As Integer = 0 To Cust_DataGridView.RowCount - 2
                CV_ListforAll_Tab.Items.Add(Cust_DataGridView.Rows(X).Cells("ID").Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Chooses a report by the current master caption first and, inside some cases, by the
    ''' report-type combo. Re_Copy_Rpt_LB.Text records which view was produced: 1, 2, 551 or 552.
    ''' </summary>
    Private Sub RP_GridViewButton_Click(sender As Object, e As EventArgs) Handles RP_GridViewButton.Click

        If StrComp("Report | Sales", Current_Master.Text) = 0 Or
                StrComp("Report | Purchase", Current_Master.Text) = 0 Or
                StrComp("Statutory Report", Current_Master.Text) = 0 Then


            If StrComp(RP_Report_Select_ComboBox.Text, "General") = 0 Then
                RP_PrepareForView()
                ' The General view runs in a fixed order: it prepares the grid, queries in mode 1
                ' with the start value, copies the result, and then draws the chart.
                RP_ViewReport_Transaction(RP_StarValue_TextBox.Text, 1)
                CopyToSalaryReport()
                Prepare_Chart()
                RP_ReportMainDataGridView.BringToFront()
                RP_ReportMain_Panel7.Visible = True
                Re_Copy_Rpt_LB.Text = 1

            ElseIf StrComp(RP_Report_Select_ComboBox.Text, "Product_Details") = 0 Then
                ' The product-details query runs only when FillforIteamExecution returns 1. It
                ' uses the query text held in Querry_TextBox with mode 2.
                If FillforIteamExecution() = 1 Then
                    RP_ViewReport_Transaction(Querry_TextBox.Text, 2)
                    RP_2_ReportMainDataGridView.BringToFront()
                    RP_2_ReportMainDataGridView.Visible = True
                    RP_ReportMain_Panel7.Visible = True
                    Re_Copy_Rpt_LB.Text = 2
                Else
                    MsgBox("No Columns To be viewed")
                    Exit Sub
                End If


            ElseIf StrComp(RP_Report_Select_ComboBox.Text, "GST Report") = 0 Then
                ' The GST data is loaded in two passes. Mode 111 is followed by view and
                ' preparation step 1, and mode 222 by step 2.
                RP_ViewReport_Transaction(" * ", 111)
                Show_GST_Main_View(1)
                Prepare_forGSTR1_Report(1)
                RP_ViewReport_Transaction(" * ", 222)
                Show_GST_Main_View(2)
                Prepare_forGSTR2_Report(2)
                ' The tab is selected only if it is still in the TabControl.
                If TabControl1.TabPages.Contains(TabPage3) Then TabControl1.SelectedTab = TabPage3
            End If

        ElseIf StrComp("Report | Products", Current_Master.Text) = 0 Then

            PR_DG_View.Visible = False
            Product_Report_View()
            ChangeDGFontSize()
            Dim L As Integer
            ' Priority row L is matched to view column L by position. Columns whose row has a
            ' non-empty format stop being sortable.
            For L = 0 To PRSetting_Priority_DG.RowCount - 2
                If Len(Trim(PRSetting_Priority_DG.Rows(L).Cells(Pr_Format.Name).Value)) > 0 Then
                    PR_DG_View.Columns(L).SortMode = DataGridViewColumnSortMode.NotSortable
                End If
            Next
            Dim STR_A As String
            Dim P As Integer

            If (HideStockZero_CB.Checked = True) Then
                STR_A = ""
                For P = 0 To PR_DG_View.ColumnCount - 1
                    ' UCase makes the header match case-insensitive. If several columns are titled
                    ' Stock, the last one found is used.
                    If StrComp(UCase(PR_DG_View.Columns(P).HeaderText), "STOCK") = 0 Then
                        STR_A = PR_DG_View.Columns(P).Name

                    End If
                Next
                If Len(STR_A) > 0 Then
                    ' Rows up to RowCount - 3 are checked, so the last two rows are never hidden.
                    ' Val turns empty or non-numeric text into 0, so those rows are hidden too.
                    For L = 0 To PR_DG_View.RowCount - 3
                        If Val(PR_DG_View.Rows(L).Cells(STR_A).Value) = 0 Then
                            PR_DG_View.Rows(L).Visible = False
                        End If
                    Next
                End If
            End If
            ' After the stock filter, every column of the view is made non-sortable.
            For L = 0 To PR_DG_View.ColumnCount - 1
                PR_DG_View.Columns(L).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            PR_DG_View.BringToFront()
            PR_DG_View.Visible = True

        ElseIf StrComp("GST | Report", Current_Master.Text) = 0 Then
            RP_ViewReport_Transaction(" * ", 111)
            Show_GST_Main_View(1)
            Prepare_forGSTR1_Report(1)
            RP_ViewReport_Transaction(" * ", 222)
            Show_GST_Main_View(2)
            Prepare_forGSTR2_Report(2)
            ' The GSTR1 group box is shown only when its grid holds more than one row.
            GSTr1_GroupBox8.Visible = GSTR1_Main_DG.RowCount > 1
            If GSTr1_GroupBox8.Visible Then
                GSTr1_GroupBox8.BringToFront()
                GSTr1_GroupBox8.Visible = True
                GSTR1_Main_DG.Visible = GSTr1_GroupBox8.Visible
            End If

        ElseIf StrComp("Report | Stock", Current_Master.Text) = 0 Then
            Stock_View()

        ElseIf StrComp("Report | Transaction", Current_Master.Text) = 0 Then

            PR_DG_View.Visible = False
            Transaction_Report_View()
            ChangeDGFontSize()


            For L = 0 To PRSetting_Priority_DG.RowCount - 2
                If Len(Trim(PRSetting_Priority_DG.Rows(L).Cells(Pr_Format.Name).Value)) > 0 Then
                    PR_DG_View.Columns(L).SortMode = DataGridViewColumnSortMode.NotSortable
                End If
            Next
            PR_DG_View.Visible = True

        ElseIf StrComp("Payment Reigster | Bill Payable", Current_Master.Text) = 0 Or
                StrComp("Receipt Reigster | Bill Receivable", Current_Master.Text) = 0 Then

            ' 551 is set first and is raised to 552 only when the name check box is ticked and the
            ' code is longer than two characters.
            Re_Copy_Rpt_LB.Text = 551

            If StrComp(RP_Report_Select_ComboBox.Text, "Bill Payable") = 0 Or
                    StrComp(RP_Report_Select_ComboBox.Text, "Bill Receivable") = 0 Then
                Show_RPT_Pay_RegisterEntries()
                If RP_CVName_CheckBox.Checked = True And Len(Trim(RP_CVCode_TextBox.Text)) > 2 Then
                    Re_Copy_Rpt_LB.Text = 552
                Else
                End If
                If StrComp(RP_Report_Select_ComboBox.Text, "Bill Payable") = 0 Then
                    RP_CVName_CheckBox.Text = "Vendor"
                Else
                    RP_CVName_CheckBox.Text = "Customer"
                End If
            Else
                ' Any other report type leaves 551 in place and stops here.
                Exit Sub
            End If
        ElseIf StrComp(RP_Report_Select_ComboBox.Text, "Purchase Vs Payment") = 0 Then
            SP_RP_DataGridView.Visible = False
            RP_Main_Simple_View("*", 111)
            ' Mode 111 loads the data before the outstanding list is built for payables. Sales Vs
            ' Receipt below does the same for receivables.
            FillALLOutstandingList("Bill Payable", 1, 1)
            SP_RP_DataGridView.BringToFront()
            SP_RP_DataGridView.Visible = True
            ProgressBar1.Visible = False

        ElseIf StrComp(RP_Report_Select_ComboBox.Text, "Sales Vs Receipt") = 0 Then
            SP_RP_DataGridView.Visible = False
            RP_Main_Simple_View("*", 111)
            FillALLOutstandingList("Bill Receivable", 1, 1)
            SP_RP_DataGridView.BringToFront()
            SP_RP_DataGridView.Visible = True
            ProgressBar1.Visible = False
        Else
            Exit Sub
        End If

    End Sub

#End Region


#Region "Changed Font Size Function"
    ''' <summary>
    ''' On leaving the box, any size of 6 or less, or non-numeric text, is reset to 10. The font is
    ''' then applied.
    ''' </summary>
    Private Sub FontSizeComboBox_Leave(sender As Object, e As EventArgs) Handles FontSizeComboBox.Leave
        If Val(FontSizeComboBox.Text) > 6 Then
        Else
            ' Setting the text also raises TextChanged, so the font is applied once by that
            ' handler and once more by the line below.
            FontSizeComboBox.Text = 10
        End If
        ChangeDGFontSize()
    End Sub

    Private Sub FontSizeComboBox_TextChanged(sender As Object, e As EventArgs) Handles FontSizeComboBox.TextChanged
        ChangeDGFontSize()
    End Sub

    ''' <summary>
    ''' Applies two independent font settings. One font, built from the size and name boxes, goes to
    ''' CUPR_DG_View and PR_DG_View. A second, built from the CSDG boxes, goes to CUPR_DG_CustView.
    ''' A setting is skipped when its size is 6 or less.
    ''' </summary>
    Private Sub ChangeDGFontSize()
        Try
            If Val(FontSizeComboBox.Text) > 6 Then
                ' One Font object is shared by all columns of both views, not created per column.
                Dim G As New Font(FontNameComboBox.Text, Val(FontSizeComboBox.Text))
                For X As Integer = 0 To CUPR_DG_View.ColumnCount - 1
                    CUPR_DG_View.Columns(X).DefaultCellStyle.Font = G
                Next
                For X As Integer = 0 To PR_DG_View.ColumnCount - 1
                    PR_DG_View.Columns(X).DefaultCellStyle.Font = G
                Next
            End If
            If Val(CSDG_Font_CoBox.Text) > 6 Then
                Dim G As New Font(CSDG_FontName_CoBox.Text, Val(CSDG_Font_CoBox.Text))
                For X As Integer = 0 To CUPR_DG_CustView.ColumnCount - 1
                    CUPR_DG_CustView.Columns(X).DefaultCellStyle.Font = G
                Next

            End If
        Catch ex As Exception
            ' A failure, for example when the font cannot be built from the chosen name and size,
            ' is reported in a message box. The grids then keep their previous fonts.
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub


#End Region


End Class
