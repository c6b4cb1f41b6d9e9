Imports System.Xml
Imports System.IO
Imports Newtonsoft.Json
Imports QRCoder

Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports EwayBill
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its name, this copies the grid into an XML file rather than an Excel workbook: every
    ''' cell becomes a string in a new DataTable, and the destination path is chosen from three
    ''' checkboxes before DataTable.WriteXml writes the file and a message box shows the path.
    ''' </summary>
    Private Sub DATAGRIDVIEW_TO_EXCEL(ByVal DGV As DataGridView)
        Dim DT_for_Excel_Export As New DataTable
        Dim DT_ROW_No As Integer
        Dim DT_Column_No As Integer
        Dim NewRow_for_Excel_Export As DataRow
        Dim ALLDG_dataset As DataSet
        For DT_Column_No = 0 To DGV.ColumnCount - 1
            ' Each DataTable column takes the grid column's Name, so two grid columns with the
            ' same Name would make Columns.Add throw a DuplicateNameException.
            DT_for_Excel_Export.Columns.Add(DGV.Columns(DT_Column_No).Name.ToString)
        Next
        ' Rows.Count includes the grid's new-row placeholder when that row is shown; its cells
        ' hold Nothing, so it is written as a row of empty strings.
        For DT_ROW_No = 0 To DGV.Rows.Count - 1
            NewRow_for_Excel_Export = DT_for_Excel_Export.NewRow
            For DT_Column_No = 0 To DGV.ColumnCount - 1
                ' Both DBNull and Nothing become an empty string, so every exported column holds
                ' text and nulls cannot be told apart from empty values.
                If Not IsDBNull(DGV.Rows(DT_ROW_No).Cells(DT_Column_No).Value) Then
                    If DGV.Rows(DT_ROW_No).Cells(DT_Column_No).Value Is Nothing Then
                        NewRow_for_Excel_Export(DT_for_Excel_Export.Columns(DT_Column_No).ColumnName.ToString) = ""
                    Else
                        NewRow_for_Excel_Export(DT_for_Excel_Export.Columns(DT_Column_No).ColumnName.ToString) = DGV.Rows(DT_ROW_No).Cells(DT_Column_No).Value.ToString
                    End If
                Else
                    NewRow_for_Excel_Export(DT_for_Excel_Export.Columns(DT_Column_No).ColumnName.ToString) = ""
                End If
            Next
            DT_for_Excel_Export.Rows.Add(NewRow_for_Excel_Export)
        Next
        DT_for_Excel_Export.AcceptChanges()
        ALLDG_dataset = New DataSet
        ' Adding the table to a DataSet gives an unnamed table a default name, which
        ' DataTable.WriteXml needs before it can serialize the table.
        ALLDG_dataset.Tables.Add(DT_for_Excel_Export)
        Dim FILE_NAME_WITH_CUSTNAME As String
        FILE_NAME_WITH_CUSTNAME = ""
        ' For example, with Current_Master showing "Transaction-Sales" and database "abc", the
        ' file becomes "Transaction-Sales#abc.xml"; unchecked, it is "Transaction-Sales.xml".
        If WithCustName_CB.Checked = True Then
            FILE_NAME_WITH_CUSTNAME = "#" & DataBaseName_Module
        End If
        Dim xmlFile As String = Root_Directory & "\" & Current_Master.Text & FILE_NAME_WITH_CUSTNAME & ".xml"
        ' When unchecked, the file goes to the process working directory rather than
        ' Root_Directory.
        If AppLocation_Cbx.Checked = False Then
            xmlFile = System.Environment.CurrentDirectory.ToString & "\" & Current_Master.Text & FILE_NAME_WITH_CUSTNAME & ".xml"
        End If
        ' Printer mode replaces both earlier paths; spaces are stripped from the typed name, so
        ' "my fmt" gives "PrintFormat_myfmt.xml", and a cancelled prompt gives "PrintFormat_.xml".
        If De_Save_Printer_TextFile_CheckBox.Checked = True Then
            Dim FILE_NAME As String = "PrintFormat_"
            FILE_NAME = InputBox("Enter the File Name :PrintFormat_", "Save File Name", "")
            FILE_NAME = FILE_NAME.Replace(" ", "")

            xmlFile = System.Environment.CurrentDirectory.ToString & "\PrintFormat_" & FILE_NAME & ".xml"
        End If

        ' An existing file at this path is overwritten.
        DT_for_Excel_Export.WriteXml(xmlFile)
        MsgBox(xmlFile)
    End Sub

    ''' <summary>
    ''' Reads the invdm_setting01 rows for the current form and client and exports them through
    ''' DATAGRIDVIEW_TO_EXCEL, so saved settings can be kept as a file.
    ''' </summary>
    Private Sub De_Save_as_Text_File_Save()

        Dim Database_Menu_Master As String = DataBaseName_Module
        Dim Table_Menu_Master As String = " invdm_setting01 "
        Dim Parameter_Menu_Master As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim Sub_Condition_Menu_Master As String = " "
        Dim FeildtoShow_Menu_Master As String
        FeildtoShow_Menu_Master = " * "
        Dim SubParameter_Menu_Master As String
        Dim RecordExistYesNo As String

        ' Each key has the form "Kind|-|form text|-|ClientID"; only the form text is passed
        ' through SqlText.
        SubParameter_Menu_Master = " Uniquekey='Save_Other_Setting|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='SALES_OR_PURCHASE|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='Print_01_Setting|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='Item_Setting|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='MasterItem_Setting|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "

        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='" & Trans_md_transaction_main_Form & "|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        SubParameter_Menu_Master = SubParameter_Menu_Master & " or Uniquekey='TRANPREPOSTNO|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        ' In printer mode the seven-key filter is replaced, so only the Print_01_Setting row is
        ' selected.
        If De_Save_Printer_TextFile_CheckBox.Checked = True Then
            SubParameter_Menu_Master = "  Uniquekey='Print_01_Setting|-|" & SqlText(Current_Master.Text) & "|-|" & ClientID_Module & "' "
        End If
        Parameter_Menu_Master = "SELECT " & FeildtoShow_Menu_Master & "    FROM " & Table_Menu_Master & "   Where " & SubParameter_Menu_Master
        Execute_Querry_With_Error(DataBaseName_Module, Parameter_Menu_Master & Sub_Condition_Menu_Master, 1)
        ' The export reads from the grid, so the query result must be bound here before
        ' DATAGRIDVIEW_TO_EXCEL runs.
        All_Set_DataGridView.DataSource = ALLDG_01_table
        DATAGRIDVIEW_TO_EXCEL(All_Set_DataGridView)
    End Sub
    ''' <summary>
    ''' Builds one settings row that records whether the current form works as a sales or purchase
    ''' document, then replaces any stored row with the same Uniquekey by deleting it and inserting
    ''' the new one.
    ''' </summary>
    Private Sub SaveforSALESORPPURCHASE()
        Dim QRY As String = ""
        Dim SaveQRY As String = ""
        Dim hh() As String
        Dim field As String = ""
        Dim value As String = ""
        Dim LastId As Integer = 0
        Dim AutoPrimaryKey As String = ""
        Dim Uniquekey As String = "SALES_OR_PURCHASE|-|" & Current_Master.Text & "|-|" & ClientID_Module

        ' Unlike Uniquekey, this key leaves out the form text; it is stored in FStr01, while the
        ' UniqueKey column holds the full key.
        Dim Uniquekey_Notclient As String = "SALES_OR_PURCHASE|-|" & ClientID_Module
        Dim FORM_NAME As String = "SALES_OR_PURCHASE"
        Dim CompName As String = ""
        Dim FormName As String = ""
        Dim HeadName As String = ""
        Dim HeadName2 As String = ""
        Dim HeadName3 As String = ""
        Dim HeadName4 As String = ""

        Dim HeadStatus As Integer = 0
        Dim HeadStatOther As Integer = 0
        Dim HeadStatus_bank As Integer = 0
        Dim HeadStatus_cash As Integer = 0

        CompName = Current_Master.Text
        FormName = ""

        ' For example, "Transaction-Sales" gives HeadName "Sales".
        HeadName = Current_Master.Text.Replace("Transaction-", "")
        HeadName2 = ""
        HeadName3 = ""
        HeadName4 = ""

        ' Val gives 0 for non-numeric text; this value is kept unless ledger posting is Yes and
        ' one of the four party and direction combinations below matches.
        HeadStatus = Val(Lang_Row_No_TextBox.Text)
        HeadStatOther = 0
        HeadStatus_bank = 0
        HeadStatus_cash = 0
        ' here tran preprinte starts  
        If (De_RD_Customer.Checked = True And De_Document_Out_RadioButton.Checked = True And De_LedgerPosting_Yes_RadioButton.Checked = True) Then
            ' HeadStatus is 1 for outgoing documents and 2 for incoming ones, so customer/out is
            ' Tax-Sales and vendor/out is Return-Purchase.
            HeadStatus = 1
            FormName = "Tax-Sales"
        ElseIf (De_RD_Customer.Checked = True And De_Document_In_RadioButton.Checked = True And De_LedgerPosting_Yes_RadioButton.Checked = True) Then
            HeadStatus = 2
            FormName = "Return-Sales"
        ElseIf (De_RD_Vendor.Checked = True And De_Document_Out_RadioButton.Checked = True And De_LedgerPosting_Yes_RadioButton.Checked = True) Then
            HeadStatus = 1
            FormName = "Return-Purchase"
        ElseIf (De_RD_Vendor.Checked = True And De_Document_In_RadioButton.Checked = True And De_LedgerPosting_Yes_RadioButton.Checked = True) Then
            HeadStatus = 2
            FormName = "Tax-Purchase"
        End If
        ' here tran preprinte ends 


        QRY = " FStr01|=|'" & SqlText(Uniquekey_Notclient) & "'|\n|" &
               " FStr02|=|'" & FORM_NAME & "'|\n|" &
               " FStr03|=|'" & SqlText(CompName) & "'|\n|" &
               " FStr04|=|'" & FormName & "'|\n|" &
               " FStr05|=|'" & SqlText(HeadName) & "'|\n|" &
               " FStr06|=|'" & HeadName2 & "'|\n|" &
               " Int01|=|'" & HeadStatus & "'|\n|" &
               " Int02|=|'" & HeadStatOther & "'|\n|" &
               " Int03|=|'" & HeadStatus_bank & "'|\n|" &
               " Int04|=|'" & HeadStatus_cash & "'|\n|" &
               " UniqueKey|=|'" & SqlText(Uniquekey) & "'|\n|" &
               " ClientID|=|'" & ClientID_Module & "'"

        ' QRY holds "column|=|value" pairs joined by "|\n|"; the result is split on the same
        ' separator, and the code expects the column list in part 0 and the value list in part 1,
        ' so fewer than two parts makes hh(1) throw.
        value = GetVariableName(QRY)
        hh = value.Split(New String() {"|\n|"}, StringSplitOptions.None)
        field = hh(0)
        value = "(" & hh(1) & ")"

        Dim CompTable As String = "invdm_setting01"
        Dim CompDBname = DataBaseName_Module
        Dim CompWhrCond As String = " Where Uniquekey='" & SqlText(Uniquekey) & "'"

        ' Deleting first keeps at most one row per Uniquekey from this path, so saving again
        ' replaces the row instead of adding a duplicate.
        QueryShowErrorMsg(CompDBname, "Delete  from  " & CompTable & CompWhrCond)
        Dim SQlQuerycomp As String

        SQlQuerycomp = "INSERT INTO " & LCase(CompTable) & " (" & field & ") VALUES " & value & ""

        QueryShowErrorMsg(CompDBname, SQlQuerycomp)
        MsgBox(" Saved  send one " & Uniquekey)
        Exit Sub
    End Sub

    Private Sub Save_Button_OtherMainSetting_Click(sender As Object, e As EventArgs) Handles Save_Button_OtherMainSetting.Click
        SaveMainSetting()
    End Sub

    ''' <summary>
    ''' The order matters: both settings saves run before the export, so the exported file includes
    ''' the rows just written, among them the SALES_OR_PURCHASE row.
    ''' </summary>
    Private Sub SaveMainSetting()
        Save_Other_Setting(1)
        SaveforSALESORPPURCHASE()
        If De_Save_as_Text_CheckBox1.Checked = True Then
            De_Save_as_Text_File_Save()

        ElseIf De_Save_Printer_TextFile_CheckBox.Checked = True Then
            De_Save_as_Text_File_Save()
        End If
    End Sub
End Class
