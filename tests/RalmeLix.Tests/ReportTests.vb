Imports Xunit
Imports RalmeLix

''' <summary>
''' The Report form as Form1 opens it (Current_Master set, form shown), run through its buttons on
''' saved invoices of database h7_report_test: two sales (a B2B intra-state and a B2C one), one
''' sale outside the period and one purchase.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    Friend Shared Function OpenReport(Master As String) As Report
        DataBaseName_Module = "h7_report_test"
        ClientID_Module = 10 : CompanyID_Module = 1
        Financial_Year_Module = "2025-2026" : Start_Financial_Year_Module = "2025-04-01"
        QueryShowNoPrompt("mysql", "DROP DATABASE IF EXISTS h7_report_test")
        For Each W In {0, 11, 14, 44, 342, 343}
            UpdateDatabase(W)
        Next
        Dim Ins As String = "INSERT INTO {0} (Dated, Transaction_1, No_, CV_Code, CV_Name, CV_gstin, {1}Total_Amount, Companyid, Financial_Year, Clientid, Uniquekey) VALUES "
        QueryShowNoPrompt(DataBaseName_Module, "INSERT INTO dm_transaction_main (IDNo, Title, Document, UniqueKey, clientID) VALUES (1,'Sales','Sales Invoice','10|-|Sales',10),(2,'Purchase','Purchase Invoice','10|-|Purchase',10)")
        QueryShowNoPrompt(DataBaseName_Module, String.Format(Ins, "einv_main", "Co_state_code, Place_Of_Supply_StateCode, Tax1, Tax2, Tax3, Total_Tax, Net_Total, ") &
            "('2025-05-10','Transaction-Sales',1,'C1','Arun Traders','33AAAAA0000A1Z5','33','33',90,90,0,180,1180,1000,1,'2025-2026',10,'S1')," &
            "('2025-05-12','Transaction-Sales',2,'C2','Cash Buyer','','33','33',45,45,0,90,590,500,1,'2025-2026',10,'S2')," &
            "('2025-03-01','Transaction-Sales',3,'C2','Cash Buyer','','33','33',9,9,0,18,118,100,1,'2024-2025',10,'S3')," &
            "('2025-05-02','Transaction-Purchase',1,'V1','Bala Metals','33BBBBB0000B1Z5','33','33',180,180,0,360,2360,2000,1,'2025-2026',10,'P1')")
        QueryShowNoPrompt(DataBaseName_Module, String.Format(Ins, "einv_items", "ItemCode, ItemName, Hsn_Code, Unit, Quantity, Gst_Rate, Cgst_Amount, Sgst_Amount, Igst_Amount, Total_Item_Value, Stock, ") &
            "('2025-05-10','Transaction-Sales',1,'C1','Arun Traders','33AAAAA0000A1Z5','I1','Bolt','7318','NOS',10,18,90,90,0,1180,-10,1000,1,'2025-2026',10,'S1')," &
            "('2025-05-12','Transaction-Sales',2,'C2','Cash Buyer','','I1','Bolt','7318','NOS',5,18,45,45,0,590,-5,500,1,'2025-2026',10,'S2')," &
            "('2025-05-02','Transaction-Purchase',1,'V1','Bala Metals','33BBBBB0000B1Z5','I1','Bolt','7318','NOS',40,18,180,180,0,2360,40,2000,1,'2025-2026',10,'P1')")
        RalmeLix.My.MyProject.Forms.Form1.TransactionToolStripMenuItem.DropDown.Items.Clear()
        RalmeLix.My.MyProject.Forms.Form1.TransactionToolStripMenuItem.DropDown.Items.Add("Sales")
        RalmeLix.My.MyProject.Forms.Form1.TransactionToolStripMenuItem.DropDown.Items.Add("Purchase")
        Dim F As New Report
        F.Current_Master.Text = Master
        F.Show()
        F.RP_From_DateTimePicker.Value = #4/1/2025#
        F.RP_To_DateTimePicker.Value = #5/31/2025#
        Return F
    End Function

    <Fact>
    Public Sub Sales_Report_Lists_Period_Invoices_With_Totals_Row()
        Dim F As Report = OpenReport("Report | Sales")
        F.RP_GridViewButton.PerformClick()
        Dim G As DataGridView = F.RP_ReportMainDataGridView
        ' Two invoices of the period (the March one is outside), then the orange totals row.
        Assert.Equal("1", G.Rows(0).Cells("No_").Value.ToString)
        Assert.Equal("2", G.Rows(1).Cells("No_").Value.ToString)
        Assert.Equal("1,500.00", G.Rows(2).Cells("Total_Amount").Value)
        Assert.Equal("1,770.00", G.Rows(2).Cells("Net_Total").Value)
        Assert.Equal("May-25", F.MonthListBox.Items(0))
        Assert.Equal(1770.0, F.Chart1.Series(0).Points(0).YValues(0))
        F.Close()
    End Sub

    <Fact>
    Public Sub GSTR1_Puts_B2B_And_B2C_Invoices_In_Their_Sections()
        Dim F As Report = OpenReport("Statutory Report")
        F.RP_Report_Select_ComboBox.Text = "GST Report"
        F.RP_GridViewButton.PerformClick()
        Dim B2B As DataTable = F.b2b_DataGridView.DataSource
        Dim B2CS As DataTable = F.b2cs_DataGridView.DataSource
        Assert.Equal(1, B2B.Rows.Count)
        Assert.Equal("33AAAAA0000A1Z5", B2B.Rows(0)("GSTIN/UIN of Recipient"))
        Assert.Equal("1000.00", B2B.Rows(0)("Taxable Value"))
        Assert.Equal(1, B2CS.Rows.Count)
        Assert.Equal("500.00", B2CS.Rows(0)("Taxable Value"))
        Assert.Equal(0, CType(F.b2cl_DataGridView.DataSource, DataTable).Rows.Count)
        Assert.Equal("15.00", CType(F.hsn_DataGridView.DataSource, DataTable).Rows(0)("Total Quantity"))
        Assert.Equal("2000.00", CType(F.G2_B2B_DG.DataSource, DataTable).Rows(0)("Taxable Value"))
        F.Close()
    End Sub

    <Fact>
    Public Sub Stock_Report_Gives_Inward_Outward_And_Closing()
        Dim F As Report = OpenReport("Report | Stock")
        F.RP_GridViewButton.PerformClick()
        Dim R As DataGridViewRow = F.PR_DG_View.Rows(0)
        Assert.Equal("I1", R.Cells(0).Value)
        Assert.Equal("40.00", R.Cells(3).Value)
        Assert.Equal("15.00", R.Cells(4).Value)
        Assert.Equal("25.00", R.Cells(5).Value)
        F.Close()
    End Sub

    <Fact>
    Public Sub Layout_Saved_Is_Read_Back_By_Its_Name()
        Dim F As Report = OpenReport("Report | Transaction")
        F.RP_SettingButton.PerformClick()
        Dim Row As Integer = F.PRSetting_LBox.FindStringExact("einv_main.CV_gstin")
        F.PRSetting_DG.Rows(Row).Cells("RPS_Priority").Value = 7
        F.PRSetting_DG.Rows(Row).Cells("RPS_DisplayName").Value = "GSTIN"
        F.PRS_Group_CheckedListBox.SetItemChecked(4, True)
        F.PRSetting_Name_CB.Text = "With GSTIN"
        F.Save_PRS_Btn.PerformClick()
        F.Close()

        Dim F2 As Report = OpenReportKeepData("Report | Transaction")
        F2.RP_Report_Select_ComboBox.Text = "With GSTIN"
        Assert.Equal(7, Val(F2.PRSetting_DG.Rows(Row).Cells("RPS_Priority").Value))
        Assert.Equal("GSTIN", F2.PRSetting_DG.Rows(Row).Cells("RPS_DisplayName").Value)
        Assert.True(F2.PRS_Group_CheckedListBox.GetItemChecked(4))
        F2.RP_GridViewButton.PerformClick()
        Assert.Contains(F2.PR_DG_View.Columns.Cast(Of DataGridViewColumn), Function(C) C.HeaderText = "GSTIN")
        F2.Close()
    End Sub

    Friend Shared Function OpenReportKeepData(Master As String) As Report
        Dim F As New Report
        F.Current_Master.Text = Master
        F.Show()
        Return F
    End Function

End Class
