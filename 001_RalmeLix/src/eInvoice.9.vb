' Part of the eInvoice form that loads the saved tax setup for the tax method chosen in
' TaxMethod_CB and spreads it over the form. Show_SaveTaxSetting queries invdm_setting01 by a
' composite Uniquekey and binds the result to TaxSettingDataGridView. It then walks those rows and
' uses the name in each row's FStr06 to pick one group of tax controls to fill and one row of
' Total_Main_DG to receive an account number. Total_Main_DG rows are found through
' Total_Main_ListBox, so the list box items must line up one-to-one with the grid rows. A button
' handler on the same form passes the print setup save to Save_PrintSetup.
Imports EwayBill
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Math
Imports QRCoder
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Globalization.CultureInfo


Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Sub Show_SaveTaxSetting()
        Dim MasterTable As String = ""

        MasterTable = ""
        Dim DbName As String = DataBaseName_Module
        Dim Table_Name As String = " invdm_setting01 "

        Dim SQL_Querry As String = "Select * from " + Table_Name
        Dim SQL_Print_Querry As String = SQL_Querry + " Wher CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" + Financial_Year_Module + "'"
        Dim Condition As String = " "
        Dim Fields_Selected As String = " * "
        ' Uniquekey is 'Tax_Main_Setting|-|' + method + '|-|' + client id. Backslashes and single
        ' quotes in the method are doubled so the text survives inside the quoted SQL literal;
        ' e.g. method GST's and client 7 give Tax_Main_Setting|-|GST''s|-|7.
        Dim Keyword = "Tax_Main_Setting|-|" + Replace(Replace(TaxMethod_CB.Text, "\", "\\"), "'", "''") + "|-|" & ClientID_Module
        ' This query replaces the one built two lines above, so rows are filtered only by
        ' Uniquekey and not by company or financial year.
        SQL_Print_Querry = "SELECT " + Fields_Selected + "    FROM " + Table_Name + "   Where Uniquekey='" + Keyword + "'"
        Execute_Querry_With_Error(DataBaseName_Module, SQL_Print_Querry, 1)
        ' Binds whatever ALLDG_01_table holds once the query call returns. The loop below reads
        ' this grid's cells by column name, so the table must carry FStr03 to FStr06, Int01 to
        ' Int05 and Dec01 to Dec05.
        Me.TaxSettingDataGridView.DataSource = ALLDG_01_table

        Dim Value1 As String = ""
        Dim Value2 As String = ""
        Dim Value3 As String = ""
        ' Value4 starts as TaxName_01's text, but each loop pass overwrites it with the row's
        ' FStr06 before it is compared.
        Dim Value4 As String = TaxName_01.Text
        Dim Value5 As String = ""
        Dim Value6 As String = ""
        Dim Value7 As String = ""
        Dim Value8 As String = ""
        Dim Val01 As Integer = 0
        Dim Val02 As Integer = 0
        Dim Val03 As Integer = 0
        Dim Val04 As Integer = 0
        Dim Val05 As Integer = 0
        Dim DecVal01 As Double = 0
        Dim DecVal02 As Integer = 0
        Dim DecVal03 As Integer = 0
        Dim DecVal04 As Integer = 0
        Dim DecVal05 As Integer = 0
        Dim VV As Integer = 0

        ' FindStringExact returns the list index of the help combo's text, and that index is used
        ' directly as the Total_Main_DG row index. If the text is not in the list box the result
        ' is -1, and indexing Rows with it throws.
        VV = Total_Main_ListBox.FindStringExact(Total_help_CB_101.Text)
        ' These two total rows get fixed account numbers before the loop. No branch below writes
        ' to them, so the settings table cannot change them.
        Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = "11750"

        VV = Total_Main_ListBox.FindStringExact(Total_help_CB_15.Text)
        Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = "32105"
        ' The loop stops one short of the last grid row, so that row is never read; with zero or
        ' one rows the body does not run. Rows are applied in grid order, so when two rows carry
        ' the same key the later one wins.
        For I = 0 To TaxSettingDataGridView.Rows.Count - 2
            Value1 = Trim(TaxSettingDataGridView.Rows(I).Cells("FStr03").Value)
            Value2 = Trim(TaxSettingDataGridView.Rows(I).Cells("FStr04").Value)
            Value3 = Trim(TaxSettingDataGridView.Rows(I).Cells("FStr05").Value)
            Value4 = Trim(TaxSettingDataGridView.Rows(I).Cells("FStr06").Value)
            ' Val returns a Double, and storing it in an Integer rounds to the nearest whole
            ' number with halves going to the even number, so 2.5 becomes 2 and 3.5 becomes 4.
            Val01 = Val(TaxSettingDataGridView.Rows(I).Cells("Int01").Value)
            Val02 = Val(TaxSettingDataGridView.Rows(I).Cells("Int02").Value)
            Val03 = Val(TaxSettingDataGridView.Rows(I).Cells("Int03").Value)
            Val04 = Val(TaxSettingDataGridView.Rows(I).Cells("Int04").Value)
            Val05 = Val(TaxSettingDataGridView.Rows(I).Cells("Int05").Value)
            DecVal01 = Val(TaxSettingDataGridView.Rows(I).Cells("Dec01").Value)
            DecVal02 = Val(TaxSettingDataGridView.Rows(I).Cells("Dec02").Value)
            DecVal03 = Val(TaxSettingDataGridView.Rows(I).Cells("Dec03").Value)
            DecVal04 = Val(TaxSettingDataGridView.Rows(I).Cells("Dec04").Value)
            DecVal05 = Val(TaxSettingDataGridView.Rows(I).Cells("Dec05").Value)



            ' StrComp with vbBinaryCompare is case-sensitive, so FStr06 must match the key
            ' exactly; e.g. cgst_amount selects no branch. Each tax branch puts FStr03 in the
            ' combo, FStr04 in the variable box, Dec01 as the percent, Int01 as the account number
            ' and Int02 as the priority.
            If StrComp("Cgst_Amount", Trim(Value4), vbBinaryCompare) = 0 Then
                Tax01ComboBox.Text = Value1
                Tax01_Variable.Text = Value2
                Tax01Percent.Text = DecVal01
                Tax01CB.Text = Val01
                Tax01_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_041.Text)
                ' The same Int01 account number goes to the totals row for this tax, so the tax
                ' controls and the totals grid stay in step.
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Sgst_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax02ComboBox.Text = Value1
                Tax02_Variable.Text = Value2
                Tax02Percent.Text = DecVal01
                Tax02CB.Text = Val01
                Tax02_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_042.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Igst_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax03ComboBox.Text = Value1
                Tax03_Variable.Text = Value2
                Tax03Percent.Text = DecVal01
                Tax03CB.Text = Val01
                Tax03_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_043.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Cess_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax04ComboBox.Text = Value1
                Tax04_Variable.Text = Value2
                Tax04Percent.Text = DecVal01
                Tax04CB.Text = Val01
                Tax04_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_044.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("State_Cess_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax05ComboBox.Text = Value1
                Tax05_Variable.Text = Value2
                Tax05Percent.Text = DecVal01
                Tax05CB.Text = Val01
                Tax05_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_045.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01


            ElseIf StrComp("Cess_Nonadvol_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax06ComboBox.Text = Value1
                Tax06_Variable.Text = Value2
                Tax06Percent.Text = DecVal01
                Tax06CB.Text = Val01
                Tax06_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_046.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("State_Cess_Nonadvol_Amount", Value4, vbBinaryCompare) = 0 Then
                Tax07ComboBox.Text = Value1
                Tax07_Variable.Text = Value2
                Tax07Percent.Text = DecVal01
                Tax07CB.Text = Val01
                Tax07_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_047.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Tax1", Value4, vbBinaryCompare) = 0 Then
                Tax1ComboBox.Text = Value1
                Tax1_Variable.Text = Value2
                Tax1Percent.Text = DecVal01
                Tax1CB.Text = Val01
                Tax1_Priority.Text = Val02
                ' Both options are cleared first, so a row with neither flag set leaves neither
                ' checked. Int04 is applied after Int03, so with both at 1 the fixed option is set
                ' last.
                ST_GST_Variable_RB.Checked = False
                ST_GST_Fixed_RB.Checked = False
                If Val03 = 1 Then
                    ST_GST_Variable_RB.Checked = True
                End If
                If Val04 = 1 Then
                    ST_GST_Fixed_RB.Checked = True
                End If
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_05.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Tax2", Value4, vbBinaryCompare) = 0 Then
                Tax2ComboBox.Text = Value1
                Tax2_Variable.Text = Value2
                Tax2Percent.Text = DecVal01
                Tax2CB.Text = Val01
                Tax2_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_06.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Tax3", Value4, vbBinaryCompare) = 0 Then
                Tax3ComboBox.Text = Value1
                Tax3_Variable.Text = Value2
                Tax3Percent.Text = DecVal01
                Tax3CB.Text = Val01
                Tax3_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_07.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Tax4", Value4, vbBinaryCompare) = 0 Then
                Tax4ComboBox.Text = Value1
                Tax4_Variable.Text = Value2
                Tax4Percent.Text = DecVal01
                Tax4CB.Text = Val01
                Tax4_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_08.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp(If(De_RD_Vendor.Checked, "Purchase", "Sales"), Value4, vbBinaryCompare) = 0 Then
                ' The sales or purchase account of the document's total before tax (its party side).
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_04.Text)
                ' The key this branch answers to depends on De_RD_Vendor at the time of the call:
                ' Purchase when it is checked, Sales otherwise. A row carrying the other key
                ' matches no branch and is skipped.
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            ElseIf StrComp("Tax5", Value4, vbBinaryCompare) = 0 Then
                ' Tax5 is tested after the Sales/Purchase branch, but since the keys differ, that
                ' order does not change which branch a row takes.
                Tax5ComboBox.Text = Value1
                Tax5_Variable.Text = Value2
                Tax5Percent.Text = DecVal01
                Tax5CB.Text = Val01
                Tax5_Priority.Text = Val02
                VV = Total_Main_ListBox.FindStringExact(Total_help_CB_09.Text)
                Total_Main_DG.Rows(VV).Cells(TG_AcNo.Name).Value = Val01

            End If
        Next I
    End Sub


    ''' <summary>
    ''' The click does nothing itself beyond calling Save_PrintSetup with argument 1.
    ''' </summary>
    Private Sub Save_Button_PrintSetup_Click(sender As Object, e As EventArgs) Handles Save_Button_PrintSetup.Click
        Save_PrintSetup(1)
    End Sub
End Class
