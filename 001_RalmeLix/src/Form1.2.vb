' Lets the user choose the main window's colour scheme. A three-row grid holds the red, green and
' third-channel values for the main background, the text fore colour and the text background, and
' the edit handlers and plus/minus handlers keep each value between 0 and 255.
' MainColorChange_Execute builds Color values from the chosen scheme and copies them onto the
' form, its panels, the TextBox and Label controls directly inside them, and the menu strip. The
' grid values are saved as one dm_setting01 row under a key built from ClientID_Module and
' CompanyID_Module, and Show_Main_Page_BG_Color reads that row back into the same grid positions.
' The grid must hold its three rows in fixed order, as Menu_Refresh_DefaultColor creates them,
' before saving, loading or applying. The same partial class also works out financial-year bounds
' from a date and opens the job creation form.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports System.Drawing.Text
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing

Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' After an edit, the new value is normalised only if it sits in one of the three colour
    ''' columns. Val turns text such as "abc" into 0, "300" is clamped to 255 and "-5" to 0. Because
    ''' this handler does not call MainColorChange_Execute, the new colour is not applied until
    ''' another action applies it.
    ''' </summary>
    Private Sub MenuColor_DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles MenuColor_DG.CellEndEdit
        Dim l_R As Integer
        Dim L_Row As Integer
        l_R = MenuColor_DG.CurrentCell.ColumnIndex 'Header Col Index
        L_Row = MenuColor_DG.CurrentCell.RowIndex 'Row Index

        ' Columns other than the three colour columns, such as the BG_AREA_ label column, are
        ' never converted or clamped.
        If (StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_R.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Yellow.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Green.Name) = 0) Then
            MenuColor_DG.CurrentCell.Value = Val(MenuColor_DG.CurrentCell.Value)
            If MenuColor_DG.CurrentCell.Value < 0 Then
                MenuColor_DG.CurrentCell.Value = 0
            End If
            If MenuColor_DG.CurrentCell.Value > 255 Then
                MenuColor_DG.CurrentCell.Value = 255
            End If
        End If
        Menu_Color_Construct()

    End Sub

    ''' <summary>
    ''' Shows the entered cell's column index, row index, column header and the row's label cell in
    ''' the four info labels.
    ''' </summary>
    Private Sub MenuColor_DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles MenuColor_DG.CellEnter
        MCol_Col_LB.Text = e.ColumnIndex
        MCol_Row_LB.Text = e.RowIndex
        MCol_Col_Name_LB.Text = MenuColor_DG.Columns(e.ColumnIndex).HeaderText
        MCol_RowName_LB.Text = MenuColor_DG.Rows(e.RowIndex).Cells(BG_AREA_.Name).Value
    End Sub

    Private Sub MenuColor_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles MenuColor_DG.KeyDown
    End Sub

    ''' <summary>
    ''' Steps the current colour cell up by the amount in MCol_PlusValue_ComboBox and then applies
    ''' the result at once. For example, 250 plus a step of 10 gives 260, which is clamped to 255.
    ''' The Rows.Count check skips the whole action when the grid has fewer than two rows.
    ''' </summary>
    Private Sub MenuColorPlus_Button_Click(sender As Object, e As EventArgs) Handles MenuColorPlus_Button.Click
        If MenuColor_DG.Rows.Count > 1 Then

            Dim l_R As Integer
            Dim L_Row As Integer

            l_R = MenuColor_DG.CurrentCell.ColumnIndex 'Header Col Index
            L_Row = MenuColor_DG.CurrentCell.RowIndex 'Row Index

            If (StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_R.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Yellow.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Green.Name) = 0) Then
                ' Val treats a blank or non-numeric step as 0, so the cell keeps its value.
                MenuColor_DG.CurrentCell.Value = Val(MenuColor_DG.CurrentCell.Value) + Val(MCol_PlusValue_ComboBox.Text)
                If MenuColor_DG.CurrentCell.Value < 0 Then
                    MenuColor_DG.CurrentCell.Value = 0
                End If
                If MenuColor_DG.CurrentCell.Value > 255 Then
                    MenuColor_DG.CurrentCell.Value = 255
                End If
            End If
            Menu_Color_Construct()
            MainColorChange_Execute()
        End If
    End Sub

    ''' <summary>
    ''' Same as the plus button but subtracts the step. For example, 5 minus a step of 10 gives -5,
    ''' which is clamped to 0 before the colours are applied.
    ''' </summary>
    Private Sub MenuColorMinus_Button_Click(sender As Object, e As EventArgs) Handles MenuColorMinus_Button.Click
        If MenuColor_DG.Rows.Count > 1 Then

            Dim l_R As Integer
            Dim L_Row As Integer

            l_R = MenuColor_DG.CurrentCell.ColumnIndex 'Header Col Index
            L_Row = MenuColor_DG.CurrentCell.RowIndex 'Row Index
            If (StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_R.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Yellow.Name) = 0 Or StrComp(MenuColor_DG.Columns(l_R).Name, BG_AREA_Green.Name) = 0) Then
                MenuColor_DG.CurrentCell.Value = Val(MenuColor_DG.CurrentCell.Value) - Val(MCol_PlusValue_ComboBox.Text)
                If MenuColor_DG.CurrentCell.Value < 0 Then
                    MenuColor_DG.CurrentCell.Value = 0
                End If
                If MenuColor_DG.CurrentCell.Value > 255 Then
                    MenuColor_DG.CurrentCell.Value = 255
                End If
            End If
            Menu_Color_Construct()
            MainColorChange_Execute()
        End If
    End Sub

    ''' <summary>
    ''' On leaving the step box, any value that is not above zero (blank, 0, negative or
    ''' non-numeric) is replaced with 1. A positive fraction such as 0.5 is kept.
    ''' </summary>
    Private Sub MCol_PlusValue_ComboBox_Leave(sender As Object, e As EventArgs) Handles MCol_PlusValue_ComboBox.Leave

        If Val(MCol_PlusValue_ComboBox.Text) > 0 Then
        Else
            MCol_PlusValue_ComboBox.Text = 1

        End If
    End Sub

    Private Sub MCol_PlusValue_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MCol_PlusValue_ComboBox.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Saves the scheme by deleting the existing row for this client and company and inserting a
    ''' new one. Grid row 0 goes to Int01 to Int03, row 1 to Int04, Int05 and Dec01, row 2 to Dec02
    ''' to Dec04, and the checkbox to Dec05. Show_Main_Page_BG_Color reads these back in the same
    ''' positions. Rows 0 to 2 must exist, and their cells must convert to Integer.
    ''' </summary>
    Private Sub SaveDFaultCompanyIDButton2_Click(sender As Object, e As EventArgs) Handles SaveDFaultCompanyIDButton2.Click
        Dim Q4 As String = "" 'Query for Insert
        Dim MQ4 As String = ""
        Dim MQa As String()
        Dim Insert_field As String = ""
        Dim Insert_Value As String = ""
        Dim FCounter4 As Integer = 0

        Dim EOLMarker As String = ""

        ' Identifies the saved setting. For example, ClientID_Module 7 and CompanyID_Module 3 give
        ' "MenuColor_Setup|-|BackGround|-|7|-|3". Both the delete and the later load filter on
        ' this exact string.
        Dim LocalUniquekey As String = "MenuColor_Setup|-|BackGround|-|" & ClientID_Module & "|-|" & CompanyID_Module
        Dim FStr01 As String = "MenuColor_Setup|-|BackGround"
        Dim FStr02 As String = "MenuColor_Setup"
        Dim Int01 As Integer = 0
        Dim Int02 As Integer = 0
        Dim Int03 As Integer = 0
        Dim Int04 As Integer = 0
        Dim Int05 As Integer = 0
        Dim Dec01 As Decimal = 0
        Dim Dec02 As Decimal = 0
        Dim Dec03 As Decimal = 0
        Dim Dec04 As Decimal = 0
        Dim Dec05 As Decimal = 0
        Dim FStr03 As String = ""
        Dim FStr05 As String = "0"
        Dim FStr04 As String = ""
        Dim FStr11 As String = ""

        ' The combo text is escaped because it is placed inside single quotes in the value list.
        FStr03 = MySqlHelper.EscapeString(MainFormColor_ComboBox.Text)
        FStr04 = ""
        FStr05 = ""

        Dim R_Int As Integer = 0 : Dim G_Int As Integer = 0 : Dim Y_Int As Integer = 0
        R_Int = MenuColor_DG.Rows(0).Cells(BG_AREA_R.Name).Value
        G_Int = MenuColor_DG.Rows(0).Cells(BG_AREA_Green.Name).Value
        Y_Int = MenuColor_DG.Rows(0).Cells(BG_AREA_Yellow.Name).Value
        Int01 = R_Int
        Int02 = G_Int
        Int03 = Y_Int

        R_Int = MenuColor_DG.Rows(1).Cells(BG_AREA_R.Name).Value
        G_Int = MenuColor_DG.Rows(1).Cells(BG_AREA_Green.Name).Value
        Y_Int = MenuColor_DG.Rows(1).Cells(BG_AREA_Yellow.Name).Value
        Int04 = R_Int
        Int05 = G_Int
        Dec01 = Y_Int


        R_Int = MenuColor_DG.Rows(2).Cells(BG_AREA_R.Name).Value
        G_Int = MenuColor_DG.Rows(2).Cells(BG_AREA_Green.Name).Value
        Y_Int = MenuColor_DG.Rows(2).Cells(BG_AREA_Yellow.Name).Value
        Dec02 = R_Int
        Dec03 = G_Int
        Dec04 = Y_Int
        If MenuColorFY_CheckBox.Checked = True Then
            Dec05 = 1
        Else
            Dec05 = 0
        End If

        ' Q4 is a list of name|=|'value' pairs separated by |\n|. It is passed through
        ' GetVariableName, and that result is split on |\n|, with part 0 used as the column list
        ' and part 1 as the value tuple. The FStr05 column gets a literal 0, while the FStr05
        ' variable (blank here) goes into FStrText.
        Q4 = " FStr01|=|'" & FStr01 & "'|\n|" _
                 & " FStr02|=|'" & FStr02 & "'|\n|" _
                 & " FStr03|=|'" & FStr03 & "'|\n|" _
                 & " FStr04|=|'" & FStr04 & "'|\n|" _
                 & " FStr05|=|'" & 0 & "'|\n|" _
                 & " FStr11|=|'" & 0 & "'|\n|" _
                 & " FStr12|=|'" & 0 & "'|\n|" _
                 & " FStr13|=|'" & 0 & "'|\n|" _
                 & " FStrText|=|'" & FStr05 & "'|\n|" _
                 & " Int01|=|'" & Int01 & "'|\n|" _
                 & " Int02|=|'" & Int02 & "'|\n|" _
                 & " Int03|=|'" & Int03 & "'|\n|" _
                 & " Int04|=|'" & Int04 & "'|\n|" _
                 & " Int05|=|'" & Int05 & "'|\n|" _
                 & " Dec01|=|'" & Dec01 & "'|\n|" _
                 & " Dec02|=|'" & Dec02 & "'|\n|" _
                 & " Dec03|=|'" & Dec03 & "'|\n|" _
                 & " Dec04|=|'" & Dec04 & "'|\n|" _
                & " Dec05|=|'" & Dec05 & "'|\n|" _
                 & " UniqueKey|=|'" & LocalUniquekey & "'|\n|" _
                & " ClientID|=|'" & ClientID_Module & "'"
        ' FCounter4 is 0 at this point, so the first branch builds the column list and a single
        ' value tuple.
        If FCounter4 = 0 Then
            MQ4 = GetVariableName(Q4)

            MQa = MQ4.Split(New String() {"|\n|"}, StringSplitOptions.None)
            Insert_field = MQa(0) : Insert_Value = "(" & MQa(1) & ")"

            FCounter4 = 1
        Else

            MQ4 = GetVariableName(Q4)
            MQa = MQ4.Split(New String() {"|\n|"}, StringSplitOptions.None)
            Insert_Value = Insert_Value & ",(" & MQa(1) & ")"

        End If
        Dim Ptable As String = "dm_setting01"
        Dim PSql As String = ""
        Dim SFilter As String = "" : SFilter = " Where Uniquekey='" & LocalUniquekey & "'"


        ' Deleting by the same key before inserting leaves at most one saved colour row per client
        ' and company.
        QueryShowErrorMsg(DataBaseName_Module, "Delete  from  " & Ptable & SFilter)

        Dim Insert_Querry_str3 As String = "INSERT INTO " & LCase(Ptable) & " (" & Insert_field & ") VALUES " & Insert_Value & ""

        PSql = Insert_Querry_str3 : QueryShowErrorMsg(DataBaseName_Module, PSql)

        MsgBox(" DATA Saved")
    End Sub

    ''' <summary>
    ''' Loads the saved scheme for the current client and company into the three grid rows and
    ''' applies it. It reads only row 0 of ALLView.ALLDG_01, which Execute_Querry_With_Error fills
    ''' beforehand, and does nothing when that grid has fewer than two rows.
    ''' </summary>
    Public Sub Show_Main_Page_BG_Color()
        Dim PTable As String = "dm_setting01"
        Dim SFilter As String = ""
        Dim Group_By As String = " ", Select_Field As String = "*"


        SFilter = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"

        Dim LocalUniquekey As String = "MenuColor_Setup|-|BackGround|-|" & ClientID_Module & "|-|" & CompanyID_Module


        ' This replaces the earlier company and financial-year filter, so the row is selected only
        ' by the unique key that the save routine writes.
        SFilter = "SELECT " & Select_Field & "    FROM " & PTable & "   Where Uniquekey='" & LocalUniquekey & "'"



        Dim sOrderBy_GroupBy As String = SFilter & Group_By

        Execute_Querry_With_Error(DataBaseName_Module, sOrderBy_GroupBy, 1)
        With ALLView.ALLDG_01
            If .RowCount > 1 Then
                MainFormColor_ComboBox.Text = .Rows(0).Cells("FStr03").Value
                Dim i As Integer = 0
                MenuColor_DG.Rows(i).Cells(BG_AREA_R.Name).Value = Val(.Rows(0).Cells("Int01").Value)
                MenuColor_DG.Rows(i).Cells(BG_AREA_Green.Name).Value = Val(.Rows(0).Cells("Int02").Value)
                MenuColor_DG.Rows(i).Cells(BG_AREA_Yellow.Name).Value = Val(.Rows(0).Cells("Int03").Value)

                i = 1
                MenuColor_DG.Rows(1).Cells(BG_AREA_R.Name).Value = Val(.Rows(0).Cells("Int04").Value)
                MenuColor_DG.Rows(1).Cells(BG_AREA_Green.Name).Value = Val(.Rows(0).Cells("Int05").Value)
                ' The Dec columns are rounded to whole numbers. Math.Round with zero digits rounds
                ' halves to even, so 2.5 becomes 2.
                MenuColor_DG.Rows(1).Cells(BG_AREA_Yellow.Name).Value = Math.Round(Val(.Rows(0).Cells("Dec01").Value), 0)

                i = 2
                MenuColor_DG.Rows(2).Cells(BG_AREA_R.Name).Value = Math.Round(Val(.Rows(0).Cells("Dec02").Value), 0)
                MenuColor_DG.Rows(2).Cells(BG_AREA_Green.Name).Value = Math.Round(Val(.Rows(0).Cells("Dec03").Value), 0)
                MenuColor_DG.Rows(2).Cells(BG_AREA_Yellow.Name).Value = Math.Round(Val(.Rows(0).Cells("Dec04").Value), 0)
                ' Colours are applied only if at least one of the stored main-colour values Int01
                ' to Int03 is non-zero. A saved all-zero main colour leaves the current colours as
                ' they are.
                If (Val(.Rows(0).Cells("Int02").Value) <> 0) Then

                    MainColorChange_Execute()
                ElseIf (Val(.Rows(0).Cells("Int01").Value) <> 0) Then

                    MainColorChange_Execute()
                ElseIf (Val(.Rows(0).Cells("Int03").Value) <> 0) Then

                    MainColorChange_Execute()
                End If

                ' The checkbox is cleared first and ticked only when Dec05 equals exactly 1.
                MenuColorFY_CheckBox.Checked = False
                If (Val(.Rows(0).Cells("Dec05").Value) = 1) Then
                    MenuColorFY_CheckBox.Checked = True
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets the grid to the built-in three-row defaults and applies the current combo choice
    ''' straight away.
    ''' </summary>
    Private Sub MenuColor_Default_Refresh_Button_Click(sender As Object, e As EventArgs) Handles MenuColor_Default_Refresh_Button.Click
        Menu_Refresh_DefaultColor()
        MainColorChange_Execute()
    End Sub
    Private Sub MainFormColor_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MainFormColor_ComboBox.SelectedIndexChanged
        MainColorChange_Execute()
    End Sub
    ''' <summary>
    ''' Picks colours by matching the combo text against "Default-Main", "Default-Alternate" and
    ''' "User Defined". Any other text skips that step, so the current ColorPanel and ASoftware_Name
    ''' colours are simply copied onward again. ColorPanel.BackColor and ASoftware_Name's colours
    ''' then act as the source for every control updated below.
    ''' </summary>
    Private Sub MainColorChange_Execute()

        Dim r1 As Integer, g1 As Integer, b1 As Integer
        If StrComp(MainFormColor_ComboBox.Text, "Default-Main") = 0 Then
            ColorPanel.BackColor = Color.FromArgb(211, 211, 211)
            ASoftware_Name.BackColor = Color.FromArgb(255, 255, 255) : ASoftware_Name.ForeColor = Color.FromArgb(0, 0, 9)
        ElseIf StrComp(MainFormColor_ComboBox.Text, "Default-Alternate") = 0 Then

            ColorPanel.BackColor = Color.FromArgb(30, 180, 230)
            ASoftware_Name.BackColor = Color.FromArgb(255, 255, 255) : ASoftware_Name.ForeColor = Color.FromArgb(26, 40, 91)

        ElseIf (StrComp(MainFormColor_ComboBox.Text, "User Defined") = 0) Then
            ' User Defined works only when the grid has exactly three rows. Row 0 sets the panel
            ' background, row 1 the text fore colour and row 2 the text background. Each row's
            ' BG_AREA_Yellow cell is the third (blue) argument of Color.FromArgb, which throws for
            ' values outside 0 to 255. The clamping in the edit and step handlers keeps values
            ' inside that range.
            If (MenuColor_DG.Rows.Count = 3) Then
                Dim i As Integer = 0
                r1 = MenuColor_DG.Rows(i).Cells(BG_AREA_R.Name).Value : g1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Green.Name).Value : b1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Yellow.Name).Value
                ColorPanel.BackColor = Color.FromArgb(r1, g1, b1)
                i = 1
                r1 = MenuColor_DG.Rows(i).Cells(BG_AREA_R.Name).Value : g1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Green.Name).Value : b1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Yellow.Name).Value
                ASoftware_Name.ForeColor = Color.FromArgb(r1, g1, b1)
                i = 2
                r1 = MenuColor_DG.Rows(i).Cells(BG_AREA_R.Name).Value : g1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Green.Name).Value : b1 = MenuColor_DG.Rows(i).Cells(BG_AREA_Yellow.Name).Value
                ASoftware_Name.BackColor = Color.FromArgb(r1, g1, b1)
            End If
        End If


        ' Only TextBox and Label controls that are direct children of each container get the text
        ' colour; controls nested deeper are not visited.
        For Each C As Object In PC_Panel1.Controls
            If TypeOf (C) Is TextBox Then
                C.ForeColor = ASoftware_Name.ForeColor
            ElseIf TypeOf (C) Is Label Then
                C.ForeColor = ASoftware_Name.ForeColor
            End If
        Next

        For Each C As Object In Controls
            If TypeOf (C) Is TextBox Then
                C.ForeColor = ASoftware_Name.ForeColor
            ElseIf TypeOf (C) Is Label Then
                C.ForeColor = ASoftware_Name.ForeColor
            End If
        Next
        For Each C As Object In ColorPanel.Controls
            If TypeOf (C) Is TextBox Then
                C.ForeColor = ASoftware_Name.ForeColor
            ElseIf TypeOf (C) Is Label Then
                C.ForeColor = ASoftware_Name.ForeColor
            End If
        Next

        For Each C As Object In LoginPanel1.Controls
            If TypeOf (C) Is TextBox Then
                C.ForeColor = ASoftware_Name.ForeColor
            ElseIf TypeOf (C) Is Label Then
                C.ForeColor = ASoftware_Name.ForeColor
            End If
        Next
        ' Background colours are copied from ColorPanel, so all these areas match the chosen main
        ' colour. The scrolling text is always set to black.
        FinancialYearforAll.BackColor = ColorPanel.BackColor
        Me.BackColor = ColorPanel.BackColor
        LoginPanel1.BackColor = ColorPanel.BackColor
        PictureBox1.BackColor = ColorPanel.BackColor
        PC_Panel1.BackColor = ColorPanel.BackColor
        Scroll_Text.ForeColor = Color.Black
        TableLayoutPanel1.BackColor = ColorPanel.BackColor
        MenuStrip.BackColor = TableLayoutPanel1.BackColor
        MenuStrip.ForeColor = ASoftware_Name.ForeColor
    End Sub

    ''' <summary>
    ''' Rebuilds the grid with exactly three rows of default values: main colour (250, 255, 250),
    ''' text fore colour (26, 40, 91) and text background (53, 196, 96). Leaving AllowUserToAddRows
    ''' off means no extra new-row line is added, which the Rows.Count = 3 check in
    ''' MainColorChange_Execute depends on.
    ''' </summary>
    Private Sub Menu_Refresh_DefaultColor()
        MenuColor_DG.AllowUserToAddRows = True : MenuColor_DG.Rows.Clear() : MenuColor_DG.Rows.Add(3)
        MenuColor_DG.Rows(0).Cells(BG_AREA_.Name).Value = "Main Color" : MenuColor_DG.Rows(0).Cells(BG_AREA_R.Name).Value = "250" : MenuColor_DG.Rows(0).Cells(BG_AREA_Green.Name).Value = "255" : MenuColor_DG.Rows(0).Cells(BG_AREA_Yellow.Name).Value = "250"
        MenuColor_DG.Rows(1).Cells(BG_AREA_.Name).Value = "Text Fore Color" : MenuColor_DG.Rows(1).Cells(BG_AREA_R.Name).Value = "26" : MenuColor_DG.Rows(1).Cells(BG_AREA_Green.Name).Value = "40" : MenuColor_DG.Rows(1).Cells(BG_AREA_Yellow.Name).Value = "91"
        MenuColor_DG.Rows(2).Cells(BG_AREA_.Name).Value = "Text BG Color" : MenuColor_DG.Rows(2).Cells(BG_AREA_R.Name).Value = "53" : MenuColor_DG.Rows(2).Cells(BG_AREA_Green.Name).Value = "196" : MenuColor_DG.Rows(2).Cells(BG_AREA_Yellow.Name).Value = "96"
        MenuColor_DG.AllowUserToAddRows = False

        With MenuColor_DG
            Dim Gtext As New DataGridViewTextBoxColumn
            Dim Gimage As New DataGridViewImageColumn
            ' Sorting is turned off because the save, load and apply code addresses the rows by
            ' position (0, 1, 2). A sorted grid would map colours to the wrong areas.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub
    ''' <summary>
    ''' Returns "YYYY-YYYY" and sets Start_Date_Module and End_Date_Module. With StartMonth_Module =
    ''' 4, 15 Feb 2024 gives "2023-2024" (2023-04-01 to 2024-03-31), and 10 May 2024 gives
    ''' "2024-2025". The end date is the day before the start month of the following year.
    ''' </summary>
    Function GetFinancialYear(ByVal TDated As DateTime)
        Dim Temp_FY As Object = ""
        Dim Temp_MDE As DateTime = TDated
        Dim Month1 As Integer = DateAndTime.Month(Temp_MDE)
        Dim Year1 As Integer = DateAndTime.Year(Temp_MDE)
        Dim Date1 As Integer = Temp_MDE.ToString("dd")
        ' Months before the start month belong to the financial year that began in the previous
        ' calendar year. Months from the start month onward belong to the one that begins this
        ' year. With a start month of 1, only the second branch ever runs.
        If (Month1 > 0) And (Month1 < Val(StartMonth_Module)) Then
            Temp_FY = Trim((Str(Year1 - 1))) & "-" & Trim(Str(Year1))
            ' The start date is built as text such as "2023-4-01" and converted through
            ' Temp_DTP.Value. The end date is derived from that value by adding 12 months and
            ' subtracting one day.
            Temp_DTP.Value = (Year1 - 1) & "-" & Val(StartMonth_Module) & "-" & "01"
            Start_Date_Module = Temp_DTP.Value
            Temp_DTP.Value = Temp_DTP.Value.AddMonths(12).AddDays(-1)
            End_Date_Module = Temp_DTP.Value
        End If
        If (Month1 > Val(StartMonth_Module) - 1) And (Month1 < 13) Then
            Temp_FY = Trim((Str(Year1))) & "-" & Trim(Str(Year1 + 1))
            Temp_DTP.Value = Year1 & "-" & Val(StartMonth_Module) & "-" & "01"
            Start_Date_Module = Temp_DTP.Value
            Temp_DTP.Value = Temp_DTP.Value.AddMonths(12).AddDays(-1)
            End_Date_Module = Temp_DTP.Value
        End If
        Return Temp_FY
    End Function

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    ''' <summary>
    ''' Opens the job creation form only when isFormNotOpened_Multi returns True for that title. The
    ''' new instance is kept in ZFmyFormJob_First_Form, TabPage2 to TabPage10 are removed from it,
    ''' and it is shown maximised.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim F4_jOB As New Job_First_Form
        If isFormNotOpened_Multi(F4_jOB, "Job | Creation") Then

            ZFmyFormJob_First_Form = New Job_First_Form
            With ZFmyFormJob_First_Form
                .Text = "Job | Creation"
                .Current_Master.Text = .Text
                .BringToFront() : .WindowState = FormWindowState.Maximized
                .TabControl1.TabPages.Remove(.TabPage2) : .TabControl1.TabPages.Remove(.TabPage3) : .TabControl1.TabPages.Remove(.TabPage4)
                .TabControl1.TabPages.Remove(.TabPage5) : .TabControl1.TabPages.Remove(.TabPage6) : .TabControl1.TabPages.Remove(.TabPage7)
                .TabControl1.TabPages.Remove(.TabPage8) : .TabControl1.TabPages.Remove(.TabPage9) : .TabControl1.TabPages.Remove(.TabPage10)
                .BackColor = Color.Aquamarine
                .Show()
            End With
        End If

    End Sub
End Class
