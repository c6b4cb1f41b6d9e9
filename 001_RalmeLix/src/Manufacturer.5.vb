' This partial Manufacturer form saves and reloads production norms, and sets up the two
' stock-journal grids used to enter items. Save_Item_Norms writes one "FM" row from the header
' fields and one "RM" row per raw-material grid row to md_Manufacturer_NormItem, all sharing one
' UniqueKey. It replaces any earlier rows with that key in a single delete-then-insert batch.
' Show_FM_Code lists the saved methods for the typed component code, and choosing one in FM_DG
' calls Show_RMFM_Code, which splits the stored rows back into header fields and grid rows; both
' methods read their query result from ALLDG_01_table after Execute_Querry_With_Error. The
' stock-journal part builds matching columns in SJ_Minus_DG and SJ_Plus_DG and lays a search
' textbox over empty ItemName cells, sharing the form-level dGCol, dGRow, GCol and GRow between
' handlers.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports QRCoder


Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field is written as "Name|=|value|" with "\n|" between fields, and the header and the
    ''' grid rows list the same fields in the same order. The order matters because the column list
    ''' taken from the header is reused for every value tuple in the single INSERT.
    ''' </summary>
    Private Sub Save_Item_Norms()
        Dim Makestring As String = ""
        Dim Get_NewVariablePass_Value As String = ""
        Dim Get_NewVariablePass_Value_breakup() As String
        Dim K_string1 As String = ""
        Dim K_string2 As String = ""
        Dim K_counter As Integer = 0
        Dim Last_ItemCode_Value As String = ""

        ' Example: component code "FG01", method "M01" and ClientID_Module "C1" give UniqueKey1
        ' "FG01|M01" and UniqueKey "FG01|M01|-|C1". UniqueKey1 is stored as Method_ItemCode, and
        ' UniqueKey is the key used for delete, reload and the saved message.
        Dim UniqueKey1 As String = RM_CompStkCode_TB.Text & "|" & RM_Method_TB.Text
        Dim UniqueKey As String = UniqueKey1 & "|-|" & ClientID_Module
        ' "FM" marks the header row for the finished item. The loop switches it to "RM" for
        ' raw-material rows, and Show_FM_Code and Show_RMFM_Code tell the rows apart by this
        ' value.
        Dim FMorRM As String = "FM"
        Dim Method As String = ""
        Dim Method_ItemCode As String = ""
        ' Free_Quantity, No and A_No are never changed below, so each saved row stores '0' for
        ' them.
        Dim Free_Quantity As Integer = 0
        Dim ItemCode As String = RM_CompStkCode_TB.Text
        Dim ItemName As String = RM_CompStkName_TB.Text
        Dim ItemNameLocalLanguage As String = RM_CompStkName2_LB.Text
        Dim TransType As Integer = 0
        Dim ItemBarcodeNo As Integer = 0
        Dim A_No As Integer = 0
        Dim No As Integer = 0
        ' Val reads the leading number and gives 0 for text that does not start with one; for
        ' example "12.5kg" becomes 12.5 and "abc" becomes 0.
        Dim Quantity As Double = Val(RM_Comp_Qty_TB.Text)
        Dim UOM As String = ""

        ' Dated and A_Dated are written as an unquoted NULL, while every text value is passed
        ' through EscapeSqlText before it is placed in quotes.
        Makestring = " Dated|=|NULL|\n| Transaction_1|=|'" & EscapeSqlText(Current_Master.Text) & "'|\n| Transaction_2|=|'" & "'|" _
            &
              "\n| Trans_Type|=|'" & "'|\n| No_|=|'" & No & "'|" _
              &
              "\n| A_No_|=|'" & A_No & "'|" _
              &
              "\n| A_Dated|=|NULL|" _
              &
              "\n| FMorRM|=|'" & EscapeSqlText(FMorRM) & "'|" _
              &
              "\n| Method|=|'" & EscapeSqlText(RM_Method_TB.Text) & "'|" _
              &
              "\n| ItemCode|=|'" & EscapeSqlText(ItemCode) & "'|" _
              &
              "\n| ItemName|=|'" & EscapeSqlText(ItemName) & "'|" _
              &
              "\n| ItemNameLocalLanguage|=|'" & EscapeSqlText(ItemNameLocalLanguage) & "'|" _
              &
              "\n| ItemNameLocalLangEng|=|'" & "'|" _
              &
              "\n| ItemBarcodeNo|=|'" & "'|" _
              &
              "\n| Method_ItemCode|=|'" & EscapeSqlText(UniqueKey1) & "'|" _
              &
              "\n| Quantity|=|'" & Quantity & "'|" _
              &
              "\n| Free_Quantity|=|'" & Free_Quantity & "'|" _
              &
              "\n| UOM|=|'" & EscapeSqlText(UOM) & "'|" _
              &
              "\n| Category|=|'" & "'|" _
              &
              "\n| MasterItemCode|=|'" & EscapeSqlText(RM_CompStkCode_TB.Text) & "'|" _
              &
              "\n| LoginID|=|'" & EscapeSqlText(LoginPersonName.Text) & "'|" _
              &
              "\n| Companyid|=|'" & EscapeSqlText(CompanyID_Module) & "'|" _
              &
              "\n| Financial_Year|=|'" & EscapeSqlText(Financial_Year_Module) & "'|" _
              &
              "\n| UniqueKey|=|'" & EscapeSqlText(UniqueKey) & "'|" _
              &
              "\n| ClientID|=|'" & EscapeSqlText(ClientID_Module) & "'"

        ' GetVariableName's result is split on "|\n|". Part 0 becomes the INSERT column list, and
        ' part 1, wrapped in parentheses, becomes the header's value tuple, which is always the
        ' first tuple inserted.
        Get_NewVariablePass_Value = GetVariableName(Makestring)

        Get_NewVariablePass_Value_breakup = Get_NewVariablePass_Value.Split(New String() {"|\n|"}, StringSplitOptions.None)
        K_string1 = Get_NewVariablePass_Value_breakup(0)
        K_string2 = "(" & Get_NewVariablePass_Value_breakup(1) & ")"
        ' With K_counter already 1, every grid row in the loop takes the Else branch and appends
        ' its tuple after the header's.
        K_counter = 1
        With RM_RawMat_DG
            ' The loop stops one row short of Rows.Count, leaving out the last grid row, which in
            ' a grid that lets users add rows is the blank entry row. With no filled rows, only
            ' the header row is inserted.
            For i As Integer = 0 To .Rows.Count - 2
                ItemCode = .Rows(i).Cells(RMSS_Code.Name).Value
                ItemName = .Rows(i).Cells(RMSS_ItemName.Name).Value
                ItemNameLocalLanguage = .Rows(i).Cells(RMSS_ItemNameLocalLanguage.Name).Value
                Quantity = Val(.Rows(i).Cells(RMSS_Qty.Name).Value)
                UOM = .Rows(i).Cells(RMSS_UOM.Name).Value
                ' Each RM row reuses the header's Method, UniqueKey1, MasterItemCode and
                ' UniqueKey, so one key selects the whole recipe.
                FMorRM = "RM"
                Makestring = " Dated|=|NULL|\n| Transaction_1|=|'" & EscapeSqlText(Current_Master.Text) & "'|\n| Transaction_2|=|'" & "'|" _
                &
                  "\n| Trans_Type|=|'" & "'|\n| No_|=|'" & No & "'|" _
                  &
                  "\n| A_No_|=|'" & A_No & "'|" _
                  &
                  "\n| A_Dated|=|NULL|" _
                  &
                  "\n| FMorRM|=|'" & EscapeSqlText(FMorRM) & "'|" _
                  &
                  "\n| Method|=|'" & EscapeSqlText(RM_Method_TB.Text) & "'|" _
                  &
                  "\n| ItemCode|=|'" & EscapeSqlText(ItemCode) & "'|" _
                  &
                  "\n| ItemName|=|'" & EscapeSqlText(ItemName) & "'|" _
                  &
                  "\n| ItemNameLocalLanguage|=|'" & EscapeSqlText(ItemNameLocalLanguage) & "'|" _
                  &
                  "\n| ItemNameLocalLangEng|=|'" & "'|" _
                  &
                  "\n| ItemBarcodeNo|=|'" & "'|" _
                  &
                  "\n| Method_ItemCode|=|'" & EscapeSqlText(UniqueKey1) & "'|" _
                  &
                  "\n| Quantity|=|'" & Quantity & "'|" _
                  &
                  "\n| Free_Quantity|=|'" & Free_Quantity & "'|" _
                  &
                  "\n| UOM|=|'" & EscapeSqlText(UOM) & "'|" _
                  &
                  "\n| Category|=|'" & "'|" _
                  &
                  "\n| MasterItemCode|=|'" & EscapeSqlText(RM_CompStkCode_TB.Text) & "'|" _
                  &
                  "\n| LoginID|=|'" & EscapeSqlText(LoginPersonName.Text) & "'|" _
                  &
                  "\n| Companyid|=|'" & EscapeSqlText(CompanyID_Module) & "'|" _
                  &
                  "\n| Financial_Year|=|'" & EscapeSqlText(Financial_Year_Module) & "'|" _
                  &
                  "\n| UniqueKey|=|'" & EscapeSqlText(UniqueKey) & "'|" _
                  &
                  "\n| ClientID|=|'" & EscapeSqlText(ClientID_Module) & "'"

                If K_counter = 0 Then
                    Get_NewVariablePass_Value = GetVariableName(Makestring)

                    Get_NewVariablePass_Value_breakup = Get_NewVariablePass_Value.Split(New String() {"|\n|"}, StringSplitOptions.None)
                    K_string1 = Get_NewVariablePass_Value_breakup(0)
                    K_string2 = "(" & Get_NewVariablePass_Value_breakup(1) & ")"
                    K_counter = 1
                Else
                    Get_NewVariablePass_Value = GetVariableName(Makestring)

                    Get_NewVariablePass_Value_breakup = Get_NewVariablePass_Value.Split(New String() {"|\n|"}, StringSplitOptions.None)
                    ' Tuples are joined with commas into one multi-row VALUES list. For example, a
                    ' header and two grid rows give "(h),(r1),(r2)".
                    K_string2 = K_string2 & "," & "(" & Get_NewVariablePass_Value_breakup(1) & ")"

                End If

            Next
        End With
        Dim TableName As String = "md_Manufacturer_NormItem"
        Dim DataBaseName As String = DataBaseName_Module
        ' UniqueKey is escaped here as well, because this WHERE text is built directly rather than
        ' through EscapeSqlText.
        Dim WhereCondition As String = " Where Uniquekey='" & MySqlHelper.EscapeString(UniqueKey) & "'"
        ' Deleting every row with this key before the insert makes a re-save replace the recipe
        ' instead of duplicating its rows. These two statements must stay in this order, in one
        ' transaction: an insert that fails leaves the old recipe and shows no saved message.
        Dim QuerryDelete As String = If(DBforAllNo = 10, "SET XACT_ABORT ON; BEGIN TRANSACTION; ", "START TRANSACTION; ") & "Delete  from  " & TableName & WhereCondition

        ' The column list comes from the header row only, so every grid tuple must carry the same
        ' number of values in the same order.
        Dim QuerryOK As String = "INSERT INTO " & LCase(TableName) & " (" & K_string1 & ") VALUES " & K_string2 & ""

        ' Delete, insert and COMMIT go to the server as one string. The message, which includes
        ' UniqueKey so the user sees which recipe was written, appears only when QueryShowErrorMsg
        ' returns True.
        If QueryShowErrorMsg(DataBaseName, QuerryDelete & "; " & QuerryOK & "; COMMIT") Then MsgBox(" DATA Saved  " & UniqueKey)


    End Sub

    ''' <summary>
    ''' Nothing is turned into "" before escaping, so an empty grid cell whose value is Nothing is
    ''' stored as ''.
    ''' </summary>
    Private Shared Function EscapeSqlText(value As String) As String
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function
    ''' <summary>
    ''' The method list is hidden first and shown again only when the bound grid has a RowCount of 2
    ''' or more. That way, a code with no saved FM rows leaves FM_DG and its label hidden.
    ''' </summary>
    Private Sub Show_FM_Code()
        MethodAvil_Label.Visible = False
        FM_DG.Visible = False

        Dim DataBaseName As String = DataBaseName_Module
        Dim TableName As String = "md_Manufacturer_NormItem"
        ' Only FM rows are selected, so each saved recipe appears once, as its Method and the
        ' UniqueKey that Show_RMFM_Code needs.
        Dim WhereCondition As String = " Where MasterItemCode='" & MySqlHelper.EscapeString(RM_CompStkCode_TB.Text) & "' and FMorRM='FM'"
        Dim InputFields As String = " Method, UniqueKey "

        Dim Query As String = "SELECT " & InputFields & "    FROM " & TableName & WhereCondition


        Execute_Querry_With_Error(DataBaseName_Module, Query, 1)

        FM_DG.DataSource = ALLDG_01_table
        If FM_DG.RowCount >= 2 Then
            MethodAvil_Label.Visible = True
            FM_DG.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This runs on every change to the component code, including each keystroke and each
    ''' assignment made in code, and each run queries the database again.
    ''' </summary>
    Private Sub RM_CompStkCode_TB_TextChanged(sender As Object, e As EventArgs) Handles RM_CompStkCode_TB.TextChanged
        Show_FM_Code()
    End Sub

    Private Sub New_RMSS_Click(sender As Object, e As EventArgs) Handles New_RMSS.Click
        MethodAvil_Label.Visible = False
        FM_DG.Visible = False

        For Each EachControl As Control In RawMateralSet_GroupBox.Controls
            If TypeOf EachControl Is TextBox Then
                EachControl.Text = Nothing
            End If
            If TypeOf EachControl Is ComboBox Then
                EachControl.Text = Nothing
            End If
        Next
        ' Every TextBox and ComboBox directly inside RawMateralSet_GroupBox is blanked first. Then
        ' the method is set to "M01", so a new recipe starts with that method.
        RM_Method_TB.Text = "M01"

        RM_RawMat_DG.Rows.Clear()
    End Sub

    Private Sub FM_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FM_DG.CellContentClick

    End Sub

    Private Sub New_RMSS_DoubleClick(sender As Object, e As EventArgs) Handles New_RMSS.DoubleClick

    End Sub

    Private Sub New_RMSS_KeyDown(sender As Object, e As KeyEventArgs) Handles New_RMSS.KeyDown

    End Sub

    ''' <summary>
    ''' Every row with the given key is loaded into RMFM_DG and then split: RM rows are appended to
    ''' RM_RawMat_DG in query order, and the FM row fills the header controls. Like the save loop,
    ''' this one leaves out the grid's last row.
    ''' </summary>
    Private Sub Show_RMFM_Code(UniquekeyGet As String)
        MethodAvil_Label.Visible = False
        FM_DG.Visible = False

        Dim DataBaseName As String = DataBaseName_Module
        Dim TableName As String = "md_Manufacturer_NormItem"
        Dim WhereCondition As String = " Where Uniquekey='" & MySqlHelper.EscapeString(UniquekeyGet) & "'"
        Dim InputFields As String = " * "


        Dim Query As String = "SELECT " & InputFields & "    FROM " & TableName & WhereCondition


        Execute_Querry_With_Error(DataBaseName_Module, Query, 1)

        RMFM_DG.DataSource = ALLDG_01_table

        Dim RMI_Counter As Integer = 0
        RM_RawMat_DG.Rows.Clear()

        For i As Integer = 0 To RMFM_DG.RowCount - 2

            ' RMI_Counter tracks the next free row in RM_RawMat_DG, because RM and FM rows are
            ' mixed in the query result and i cannot be used as the target index.
            If StrComp(RMFM_DG.Rows(i).Cells("FMorRM").Value, "RM") = 0 Then
                RM_RawMat_DG.Rows.Add(1)
                RM_RawMat_DG.Rows(RMI_Counter).Cells(RMSS_Code.Name).Value = RMFM_DG.Rows(i).Cells("ItemCode").Value
                RM_RawMat_DG.Rows(RMI_Counter).Cells(RMSS_ItemName.Name).Value = RMFM_DG.Rows(i).Cells("ItemName").Value
                RM_RawMat_DG.Rows(RMI_Counter).Cells(RMSS_ItemNameLocalLanguage.Name).Value = RMFM_DG.Rows(i).Cells("ItemNameLocalLanguage").Value
                RM_RawMat_DG.Rows(RMI_Counter).Cells(RMSS_Qty.Name).Value = Val(RMFM_DG.Rows(i).Cells("Quantity").Value)
                RM_RawMat_DG.Rows(RMI_Counter).Cells(RMSS_UOM.Name).Value = RMFM_DG.Rows(i).Cells("UOM").Value
                RMI_Counter = RMI_Counter + 1
            ElseIf StrComp(RMFM_DG.Rows(i).Cells("FMorRM").Value, "FM") = 0 Then
                ' Assigning RM_CompStkCode_TB.Text below fires RM_CompStkCode_TB_TextChanged when
                ' the text differs, so Show_FM_Code runs again during this loop.
                RM_Method_TB.Text = RMFM_DG.Rows(i).Cells("Method").Value
                RM_CompStkCode_TB.Text = RMFM_DG.Rows(i).Cells("ItemCode").Value
                RM_CompStkName_TB.Text = RMFM_DG.Rows(i).Cells("ItemName").Value
                RM_CompStkName2_LB.Text = RMFM_DG.Rows(i).Cells("ItemNameLocalLanguage").Value
                RM_Comp_Qty_TB.Text = Val(RMFM_DG.Rows(i).Cells("Quantity").Value)
            End If

        Next
    End Sub
    Private Sub FM_DG_DoubleClick(sender As Object, e As EventArgs) Handles FM_DG.DoubleClick
        ' The length check skips clicks on rows with no usable key. An empty cell, such as the
        ' entry row, gives Len 0 and loads nothing.
        Dim RowI As Integer = FM_DG.CurrentCell.RowIndex
        Dim UniqueKeyGet As String = FM_DG.Rows(RowI).Cells("UniqueKey").Value
        If Len(UniqueKeyGet) > 5 Then
            Call Show_RMFM_Code(UniqueKeyGet)
        End If

    End Sub

    Private Sub FM_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles FM_DG.KeyDown
        ' Enter loads the selected row the same way a double-click does.
        If e.KeyCode = Keys.Enter Then
            Dim RowI As Integer = FM_DG.CurrentCell.RowIndex
            Dim UniqueKeyGet As String = FM_DG.Rows(RowI).Cells("UniqueKey").Value
            If Len(UniqueKeyGet) > 5 Then
                Call Show_RMFM_Code(UniqueKeyGet)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hiding the grid also hides the button, through NewDataGridView2_VisibleChanged; the button
    ''' is hidden here too.
    ''' </summary>
    Private Sub MaxMin_Btn_Click(sender As Object, e As EventArgs) Handles MaxMin_Btn.Click
        NewDataGridView2.Visible = False
        MaxMin_Btn.Visible = False
    End Sub

    Private Sub NewDataGridView2_VisibleChanged(sender As Object, e As EventArgs) Handles NewDataGridView2.VisibleChanged
        ' The button's visibility always follows the grid's, whichever code shows or hides the
        ' grid.
        MaxMin_Btn.Visible = NewDataGridView2.Visible
    End Sub
#Region "StockJournalSetup"

    ''' <summary>
    ''' Fourteen columns, for Cous values 0 through 13, are added with the same name, header, width,
    ''' alignment and read-only setting to both grids. cellStyleCurrency only holds the alignment
    ''' chosen in each pass. A separate column object is created for each grid, because one
    ''' DataGridViewColumn cannot belong to two grids.
    ''' </summary>
    Public Sub StockJournalSetup()
        SJ_Minus_DG.Columns.Clear()
        SJ_Plus_DG.Columns.Clear()
        Dim dgvCmb As New DataGridViewTextBoxColumn
        Dim cellStyleCurrency As New DataGridViewTextBoxColumn
        Dim Field_name As String = ""
        Dim Head_name As String = ""
        Dim width1 As Integer = 0
        Dim RO_1 As Boolean = True
        Dim Cous As Integer = 0

        Do

            ' Read-only and left alignment are reset on every pass, so only the Quantity column
            ' (Cous 3) ends up editable and right-aligned.
            RO_1 = True
            cellStyleCurrency.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            If Cous = 0 Then
                Field_name = "ItemCode"
                Head_name = "ItemCode"
                width1 = 80
            ElseIf Cous = 1 Then
                Field_name = "ItemName"
                Head_name = "ItemName"
                width1 = 200
            ElseIf Cous = 2 Then
                Field_name = "ItemNameLocalLanguage"
                Head_name = "ItemName 2"
                width1 = 200
            ElseIf Cous = 3 Then
                Field_name = "Quantity"
                Head_name = "Qty"
                width1 = 70
                RO_1 = False
                cellStyleCurrency.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ElseIf Cous = 4 Then
                Field_name = "Unit"
                Head_name = "Unit"
                width1 = 40
            ElseIf Cous = 5 Then
                Field_name = "MTD"
                Head_name = "MTD"
                width1 = 50
            ElseIf Cous = 6 Then
                Field_name = "Process_Name"
                Head_name = "Process"
                width1 = 100
            ElseIf Cous = 7 Then
                Field_name = "Process_No"
                Head_name = "Process No"
                width1 = 80
            ElseIf Cous = 8 Then
                Field_name = "Field2"
                Head_name = "RM/FG"
                width1 = 80
            ElseIf Cous = 9 Then
                Field_name = "HSN"
                Head_name = "HSN"
                width1 = 80
            ElseIf Cous = 10 Then
                Field_name = "Sgst_Rate"
                Head_name = "Sgst_Rate"
                width1 = 50
            ElseIf Cous = 11 Then
                Field_name = "Cgst_Rate"
                Head_name = "Cgst_Rate"
                width1 = 50
            ElseIf Cous = 12 Then
                Field_name = "Igst_Rate"
                Head_name = "Igst_Rate"
                width1 = 50
            ElseIf Cous = 13 Then
                Field_name = "Control_Stock"
                Head_name = "Control_Stock"
                width1 = 30
            End If

            With SJ_Minus_DG
                dgvCmb = New DataGridViewTextBoxColumn
                dgvCmb.Name = Field_name
                dgvCmb.HeaderText = Head_name
                dgvCmb.Width = width1
                dgvCmb.ReadOnly = RO_1
                dgvCmb.DefaultCellStyle.Alignment = cellStyleCurrency.DefaultCellStyle.Alignment
                .Columns.Add(dgvCmb)
            End With

            With SJ_Plus_DG

                dgvCmb = New DataGridViewTextBoxColumn
                dgvCmb.Name = Field_name
                dgvCmb.HeaderText = Head_name
                dgvCmb.Width = width1
                dgvCmb.DefaultCellStyle.Alignment = cellStyleCurrency.DefaultCellStyle.Alignment
                dgvCmb.ReadOnly = RO_1
                .Columns.Add(dgvCmb)
            End With


            Cous = Cous + 1
        Loop Until Cous > 13

        ' In "Norms Conversion" and the three process modes, every column stays visible. In any
        ' other mode, MTD and Process_Name are hidden in both grids, while Process_No and
        ' Control_Stock stay visible.
        If StrComp("Norms Conversion", Current_Master.Text) = 0 Then
        ElseIf StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
        Else

            SJ_Plus_DG.Columns("MTD").Visible = False
            SJ_Minus_DG.Columns("MTD").Visible = False
            SJ_Plus_DG.Columns("Process_Name").Visible = False
            SJ_Minus_DG.Columns("Process_Name").Visible = False
        End If

    End Sub
#End Region


    ''' <summary>
    ''' The matching textbox is laid over the grid's current cell and takes the cell's text. The
    ''' current position is saved in dGCol and dGRow, which the TextChanged handlers later use to
    ''' return to this cell after adding a row.
    ''' </summary>
    Private Sub SameLocation_ALLDG(CellText As String)

        If StrComp(CellText, CellMa_Minus.Name) = 0 Then
            With SJ_Minus_DG
                dGCol = .CurrentCell.ColumnIndex
                dGRow = .CurrentCell.RowIndex
                .CurrentCell = .Item(dGCol, dGRow)
                CellMa_Minus.Text = .Item(dGCol, dGRow).Value
                ' The rectangle is in the grid's client coordinates. The offsets after it move the
                ' textbox 4 px down and 2 px right and make it 3 px narrower, so it sits inside
                ' the cell borders.
                Dim oRectangle As Rectangle = .GetCellDisplayRectangle(.CurrentCell.ColumnIndex, .CurrentCell.RowIndex, False)

                CellMa_Minus.Size = oRectangle.Size
                CellMa_Minus.Location = oRectangle.Location
            End With
            With CellMa_Minus
                .Top = .Top + 4
                .Left = .Left + 2
                .Width = .Width - 3
                .Visible = True
                .Focus()
                .BringToFront()
                ' Existing text is selected whole, so typing replaces it. Otherwise, a
                ' SelectionStart past the end places the caret at the end of the text.
                If Len(.Text) > 0 Then
                    .SelectAll()
                Else
                    .SelectionStart = Len(.Text) + 2
                End If

            End With

        ElseIf StrComp(CellText, CellMa_Plus.Name) = 0 Then


            With SJ_Plus_DG
                dGCol = .CurrentCell.ColumnIndex
                dGRow = .CurrentCell.RowIndex
                .CurrentCell = .Item(dGCol, dGRow)
                CellMa_Plus.Text = .Item(dGCol, dGRow).Value
                Dim oRectangle As Rectangle = .GetCellDisplayRectangle(.CurrentCell.ColumnIndex, .CurrentCell.RowIndex, False)

                CellMa_Plus.Size = oRectangle.Size
                CellMa_Plus.Location = oRectangle.Location
            End With
            With CellMa_Plus
                .Top = .Top + 4
                .Left = .Left + 2
                .Width = .Width - 3
                .Visible = True
                .Focus()
                .BringToFront()
                If Len(.Text) > 0 Then
                    .SelectAll()
                Else
                    .SelectionStart = Len(.Text) + 2
                End If
            End With
        End If
    End Sub

    Private Sub SJ_Minus_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Minus_DG.CellContentClick

    End Sub
    ''' <summary>
    ''' Quantity is turned into a number with Val. In the three process modes, it is also capped by
    ''' the row's Control_Stock; for example, entering 15 against a Control_Stock of 10 shows "Stock
    ''' Available - 10" and sets the cell to 0.
    ''' </summary>
    Private Sub SJ_Minus_DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Minus_DG.CellEndEdit
        GCol = e.ColumnIndex
        GRow = e.RowIndex
        Dim dataGridView = SJ_Minus_DG
        If StrComp(dataGridView.Columns(GCol).Name, "Quantity") = 0 Then

            dataGridView.CurrentCell.Value = Val(dataGridView.CurrentCell.Value)
            If StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
                If Val(dataGridView.CurrentCell.Value) > Val(SJ_Minus_DG.Rows(GRow).Cells("Control_Stock").Value) Then
                    MessageBox.Show("Stock Available - " & Val(SJ_Minus_DG.Rows(GRow).Cells("Control_Stock").Value), "Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    dataGridView.CurrentCell.Value = 0
                End If
            End If

        End If

        ' PageSave is set after any cell edit, not only Quantity edits.
        PageSave = 1


    End Sub
    Private Sub SJ_Minus_DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Minus_DG.CellEnter
        ' Setting this label fires SJ_DG_Selected_LB_TextChanged, which moves All_ProductGroupBox2
        ' to the side that matches this grid.
        SJ_DG_Selected_LB.Text = SJ_Minus_DG.Name

        With SJ_Minus_DG
            Dim ColumnIndex As Integer
            If .Rows.Count > 0 Then


                GCol = e.ColumnIndex
                GRow = e.RowIndex
                ' The overlay opens only on the ItemName column while it is not already visible.
                ' Entering any other column hides both the overlay and the product list.
                If StrComp(.Columns(GCol).Name, "ItemName") = 0 And Not CellMa_Minus.Visible Then
                    ColumnIndex = .CurrentCell.ColumnIndex
                    currentrow = .CurrentCell.RowIndex
                    currentcol = ColumnIndex

                    Dim Locations As Integer = 0

                    ' Only an empty ItemName cell opens the overlay, so a cell that already has a
                    ' name is not reopened for search.
                    If Len(Trim(.CurrentCell.Value)) = 0 Then
                        SameLocation_ALLDG(CellMa_Minus.Name)

                    End If
                Else
                    CellMa_Minus.Visible = False
                    All_ProductGroupBox2.Visible = False
                End If


            End If
        End With
    End Sub


    Private Sub SJ_Minus_DG_Enter(sender As Object, e As EventArgs) Handles SJ_Minus_DG.Enter

    End Sub
    Private Sub SJ_Minus_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles SJ_Minus_DG.KeyDown


    End Sub
    Private Sub CellMa_Minus_Enter(sender As Object, e As EventArgs) Handles CellMa_Minus.Enter

    End Sub
    Private Sub CellMa_Minus_KeyDown(sender As Object, e As KeyEventArgs) Handles CellMa_Minus.KeyDown
        ' The Down arrow moves focus from the search text to the product list.
        If e.KeyCode = Keys.Down Then
            ALL_ProductDataGridView.Focus()

        End If


    End Sub
    Private Sub CellMa_Minus_TextChanged(sender As Object, e As EventArgs) Handles CellMa_Minus.TextChanged
        Dim Copy_Val As String = ""
        With CellMa_Minus
            If Len(.Text) > 0 Then
                ' Typing in the last row first adds a row and puts the current cell back at the
                ' saved position. The text is saved and written back so the typed text survives.
                ' Writing it back fires this handler again, but by then the row is no longer the
                ' last one, so no further row is added.
                If SJ_Minus_DG.CurrentCell.RowIndex = SJ_Minus_DG.RowCount - 1 Then
                    Copy_Val = .Text
                    SJ_Minus_DG.Rows.Add(1)
                    SJ_Minus_DG.CurrentCell = SJ_Minus_DG.Item(dGCol, dGRow)
                    .Text = Copy_Val
                    .SelectionStart = Len(.Text) + 4
                End If

                ' Any non-empty text starts the product search; empty text does nothing.
                LoadItemName_to_ALL(.Text)

            End If
        End With
    End Sub
    Private Sub SJ_DG_Selected_LB_Click(sender As Object, e As EventArgs) Handles SJ_DG_Selected_LB.Click

    End Sub
    Private Sub SJ_DG_Selected_LB_TextChanged(sender As Object, e As EventArgs) Handles SJ_DG_Selected_LB.TextChanged

        ' For the minus grid, the product list is placed against the right edge with a 25 px
        ' margin. For any other source, such as the plus grid or MLS_Item_Name_TB, it sits at left
        ' 10.
        If StrComp(SJ_DG_Selected_LB.Text, SJ_Minus_DG.Name) = 0 Then
            All_ProductGroupBox2.Left = Me.Width - (All_ProductGroupBox2.Width + 25)
        Else
            All_ProductGroupBox2.Left = 10
        End If
    End Sub
    Private Sub MLS_Item_Name_TB_TextChanged(sender As Object, e As EventArgs) Handles MLS_Item_Name_TB.TextChanged
        Dim Copy_Val As String = ""
        Try
            With MLS_Item_Name_TB
                ' The typed text feeds the same product search as the grid overlays, and any
                ' exception thrown during the search is discarded.
                If Len(.Text) > 0 Then

                    LoadItemName_to_ALL(.Text)

                End If
            End With
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MLS_Item_Name_TB_Enter(sender As Object, e As EventArgs) Handles MLS_Item_Name_TB.Enter
        ' Setting the label to this textbox's name places the product list on the left.
        SJ_DG_Selected_LB.Text = MLS_Item_Name_TB.Name

    End Sub

    Private Sub CellMa_Plus_Enter(sender As Object, e As EventArgs) Handles CellMa_Plus.Enter

    End Sub
    Private Sub CellMa_Plus_KeyDown(sender As Object, e As KeyEventArgs) Handles CellMa_Plus.KeyDown
        If e.KeyCode = Keys.Down Then
            ALL_ProductDataGridView.Focus()

        End If
    End Sub

    Private Sub CellMa_Plus_TextChanged(sender As Object, e As EventArgs) Handles CellMa_Plus.TextChanged
        Dim Copy_Val As String = ""
        Try
            With CellMa_Plus
                If Len(.Text) > 0 Then
                    ' This works like CellMa_Minus_TextChanged: it adds a row when typing on the
                    ' last row, returns to dGCol and dGRow, and searches. Here, any exception is
                    ' caught and discarded.
                    If SJ_Plus_DG.CurrentCell.RowIndex = SJ_Plus_DG.RowCount - 1 Then
                        Copy_Val = .Text
                        SJ_Plus_DG.Rows.Add(1)
                        SJ_Plus_DG.CurrentCell = SJ_Plus_DG.Item(dGCol, dGRow)
                        .Text = Copy_Val
                        .SelectionStart = Len(.Text) + 4
                    End If
                    LoadItemName_to_ALL(.Text)

                End If
            End With
        Catch ex As Exception

        End Try


    End Sub
    Private Sub SJ_Plus_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Plus_DG.CellContentClick

    End Sub
    Private Sub SJ_Plus_DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Plus_DG.CellEndEdit
        GCol = e.ColumnIndex
        GRow = e.RowIndex
        Dim dataGridView = SJ_Plus_DG
        ' Quantity is normalised with Val. In "Norms Conversion" mode, Norms_Expand_To_Minus is
        ' then called; unlike the minus grid, there is no stock cap on this side.
        If StrComp(dataGridView.Columns(GCol).Name, "Quantity") = 0 Then

            dataGridView.CurrentCell.Value = Val(dataGridView.CurrentCell.Value)
            If StrComp("Norms Conversion", Current_Master.Text) = 0 Then Norms_Expand_To_Minus()

        End If


        PageSave = 1
    End Sub


    Private Sub SJ_Plus_DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles SJ_Plus_DG.CellEnter
        ' This mirrors SJ_Minus_DG_CellEnter but uses CellMa_Plus. Setting the label here moves
        ' the product list to the left.
        SJ_DG_Selected_LB.Text = SJ_Plus_DG.Name

        With SJ_Plus_DG
            Dim ColumnIndex As Integer
            If .Rows.Count > 0 Then


                GCol = e.ColumnIndex
                GRow = e.RowIndex
                ' As on the minus grid, only an empty ItemName cell with no visible overlay opens
                ' CellMa_Plus, and other columns hide it along with the product list.
                If StrComp(.Columns(GCol).Name, "ItemName") = 0 And Not CellMa_Plus.Visible Then
                    ColumnIndex = .CurrentCell.ColumnIndex
                    currentrow = .CurrentCell.RowIndex
                    currentcol = ColumnIndex

                    Dim Locations As Integer = 0

                    If Len(Trim(.CurrentCell.Value)) = 0 Then
                        SameLocation_ALLDG(CellMa_Plus.Name)

                    End If
                Else
                    CellMa_Plus.Visible = False
                    All_ProductGroupBox2.Visible = False
                End If


            End If
        End With
    End Sub


    Private Sub SJ_Plus_DG_Enter(sender As Object, e As EventArgs) Handles SJ_Plus_DG.Enter
    End Sub

End Class
