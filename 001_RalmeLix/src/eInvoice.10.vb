' Loads a saved print layout for the current master from the invdm_setting01 table and spreads it
' across the form's print-setup controls. One query fetches every settings row stored under a
' single unique key built from the master text and the client id, and the result is bound to
' PrintSetup_DataGridView_Show. The `way` argument picks which layout-name suffix the rows must
' carry: the master itself, a transaction name from De_OnlineSetup_ComboBox1, or the print format
' in De_PrintFormat. A single pass over the fetched rows then sends each row, by the tag in its
' FStr01 column, to one of three layout grids or to the page-wide option controls.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Net.Dns
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

#Region " Sub Programs"


    ''' <summary>
    ''' Rebuilds the print-setup grids and option controls from stored settings rows. `way` 2, 3 and
    ''' 33 look for "Transaction-" plus the combo text, 4 looks for the De_PrintFormat text, and any
    ''' other value looks for Current_Master.Text. A grid is cleared only when at least one row
    ''' carries its tag, so a layout with no rows of a kind leaves that grid as it was.
    ''' </summary>
    Private Sub Show_PrintSetup(ByVal way As Integer)
        Dim SetDataBase As String = DataBaseName_Module
        ' Name of the settings table the SELECT reads from. DataBaseName_Module, not SetDataBase,
        ' is what gets passed to the query call.
        Dim SetSlave As String = "invdm_setting01"

        Dim QueryMain As String
        Dim QueryWhere As String
        Dim QuerrySlect As String

        QueryMain = " "
        QueryWhere = " "
        QuerrySlect = " * "

        ' The stored key combines a fixed prefix, the master text and the client id, joined by
        ' "|-|". For master "Sales" and client "C1" it is "Print_01_Setting|-|Sales|-|C1". It uses
        ' Current_Master.Text for every `way`, so transaction and print-format layouts are read
        ' from the master's rows and told apart only by FStr01 below.
        Dim QueryWhereUniqueKey As String = "Print_01_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module

        ' The key goes through MySqlHelper.EscapeString before it is placed between single quotes,
        ' so a quote in the master text is escaped and does not end the literal. Every column is
        ' selected because the loop below reads FStr01 to FStr30 and FStrText by name.
        QueryMain = "SELECT " & QuerrySlect & "    FROM " & SetSlave & "   Where Uniquekey =" & "'" & MySqlHelper.EscapeString(QueryWhereUniqueKey) & "'"


        ' The mode argument 1 is handed on unchanged to Execute_Querry_With_Error. The next line
        ' then binds ALLDG_01_table, so this method expects that table to hold the query's result
        ' once the call returns.
        Execute_Querry_With_Error(DataBaseName_Module, QueryMain, 1)
        ' Binding the table to this grid makes its rows the source the loop walks. Each later read
        ' goes through the grid's cells and not through the table directly.
        PrintSetup_DataGridView_Show.DataSource = ALLDG_01_table


        Dim numericUpDown1_Value As Integer = 0

        Dim Debug_Text As String = ""

        ' Each counter counts the rows already written into its target grid. It also gives the
        ' index of the row just added, because that grid was emptied when its first matching row
        ' appeared.
        Dim PrintSetup_Retail_SETTING_Count As Integer = 0
        Dim PrintSetup_VC_SETTING_Count As Integer = 0
        Dim PrintSetup_Main_SETTING_Count As Integer = 0

        ' Default FStr01 tags for the four kinds of settings row: item-column layout, VC entries,
        ' main print elements and page-wide options. Each one ends with the master text, and the
        ' branch below can swap that suffix.
        Dim Print_De_Itm_Pr_DataGridView_Setting As String = "Print_De_Itm_Pr_DataGridView_Setting|-|" & Current_Master.Text
        Dim Print_De_Pr_VC_DataGridView1_Setting As String = "Print_De_Pr_VC_DataGridView1_Setting|-|" & Current_Master.Text
        Dim Print_De_PrintSetup_Main_DataGridView1_Setting As String = "Print_De_PrintSetup_Main_DataGridView1_Setting|-|" & Current_Master.Text
        Dim Print_OtherDATA_Setting As String = "Print_OtherDATA_Setting|-|" & Current_Master.Text

        ' Modes 2, 3 and 33 are handled the same way. Each of the four tags gets "Transaction-"
        ' plus the selected online-setup name. With "Retail" selected, the item tag becomes
        ' "Print_De_Itm_Pr_DataGridView_Setting|-|Transaction-Retail".
        If way = 2 Or way = 3 Or way = 33 Then
            Print_De_Itm_Pr_DataGridView_Setting = "Print_De_Itm_Pr_DataGridView_Setting|-|" & "Transaction-" & De_OnlineSetup_ComboBox1.Text & ""
            Print_De_Pr_VC_DataGridView1_Setting = "Print_De_Pr_VC_DataGridView1_Setting|-|" & "Transaction-" & De_OnlineSetup_ComboBox1.Text & ""
            Print_De_PrintSetup_Main_DataGridView1_Setting = "Print_De_PrintSetup_Main_DataGridView1_Setting|-|" & "Transaction-" & De_OnlineSetup_ComboBox1.Text & ""
            Print_OtherDATA_Setting = "Print_OtherDATA_Setting|-|" & "Transaction-" & De_OnlineSetup_ComboBox1.Text & ""
        ElseIf way = 4 Then
            ' Mode 4 builds the tags from the print-format text as it stands before the loop. If
            ' an options row later writes De_PrintFormat, that does not change the tags already in
            ' use for this pass.
            With De_PrintFormat

                Print_De_Itm_Pr_DataGridView_Setting = "Print_De_Itm_Pr_DataGridView_Setting|-|" & .Text & ""
                Print_De_Pr_VC_DataGridView1_Setting = "Print_De_Pr_VC_DataGridView1_Setting|-|" & .Text & ""
                Print_De_PrintSetup_Main_DataGridView1_Setting = "Print_De_PrintSetup_Main_DataGridView1_Setting|-|" & .Text & ""
                Print_OtherDATA_Setting = "Print_OtherDATA_Setting|-|" & .Text & ""
            End With


        End If

        ' The upper bound Rows.Count - 2 leaves the grid's final row unread. With 5 grid rows,
        ' indices 0 to 3 are visited. Rows whose FStr01 matches none of the four tags are skipped.
        For ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount As Integer = 0 To PrintSetup_DataGridView_Show.Rows.Count - 2

            ' FStr01 is trimmed and compared with the whole tag. StrComp with no compare argument
            ' follows the project's Option Compare setting, so that setting decides whether case
            ' matters here.
            If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr01").Value), Print_De_Itm_Pr_DataGridView_Setting) = 0 Then

                ' The item grid is cleared only on the first matching row. Later matches append to
                ' it, so rows keep the order in which the query returned them.
                If PrintSetup_Retail_SETTING_Count = 0 Then
                    De_Itm_Pr_DataGridView.Rows.Clear()
                End If

                ' Adds one row. Its index equals PrintSetup_Retail_SETTING_Count, because the grid
                ' was emptied before the first add.
                De_Itm_Pr_DataGridView.Rows.Add(1)

                With De_Itm_Pr_DataGridView
                    ' Each setting is copied trimmed, and only when its trimmed text is not empty.
                    ' A blank stored field leaves the new row's cell at its default instead of
                    ' writing an empty string. For the item layout, FStr02 to FStr14 fill name,
                    ' print flag, calculation, priority, display, X, W, H and font or alignment
                    ' columns in that order.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_MainName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_PrintYesNo.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DataCalculate.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Priority.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Display.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_X.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_W.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_H.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_FontSize.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_FontName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_FontStyle.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_FontColor.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Alignment.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)
                    ' The pre-text and the four Mid values (FStr18, 21, 24, 27) are copied as
                    ' stored, without Trim or a blank check. Leading or trailing spaces in them
                    ' survive, and a blank value overwrites the cell.
                    .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_PreText.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value
                    ' From FStr16 onward the fields come in threes per slot: a DC value, an ADC
                    ' value, then an untrimmed Mid text. That gives slots 01 to 04, and slot 05
                    ' has only its DC field.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DC_01.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr17").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_ADC_01.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr17").Value)
                    .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Mid_01.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr18").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr19").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DC_02.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr19").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_ADC_02.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value)
                    .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Mid_02.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr21").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr22").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DC_03.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr22").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr23").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_ADC_03.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr23").Value)
                    .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Mid_03.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr24").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr25").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DC_04.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr25").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr26").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_ADC_04.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr26").Value)
                    .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Mid_04.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr27").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr28").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_DC_05.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr28").Value)
                    ' Post-text and method are skipped when they trim to empty. When they are
                    ' written, the untrimmed stored text is used, so surrounding spaces are kept.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr29").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_PostText.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr29").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr30").Value)) <> 0 Then .Rows(PrintSetup_Retail_SETTING_Count).Cells(De_Itm_Pr_Method.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr30").Value

                End With


                ' Moves the index to the next item-layout row. It stays tied to the number of rows
                ' added since the clear.
                PrintSetup_Retail_SETTING_Count = PrintSetup_Retail_SETTING_Count + 1

            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr01").Value), Print_De_Pr_VC_DataGridView1_Setting) = 0 Then

                ' The first VC row clears both the VC grid and the VC details list. That keeps the
                ' list in step with the rows rebuilt below.
                If PrintSetup_VC_SETTING_Count = 0 Then
                    De_Pr_VC_DataGridView1.Rows.Clear()
                    Print_VC_Details_ListBox.Items.Clear()
                End If

                De_Pr_VC_DataGridView1.Rows.Add(1)

                With De_Pr_VC_DataGridView1
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_TitleMain.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)
                    ' The title is copied untrimmed and even when blank, unlike the main title in
                    ' FStr02.
                    .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_Title.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value

                    ' The database-name field also controls whether an entry goes into
                    ' Print_VC_Details_ListBox. A blank FStr04 skips both the cell and the list.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)) <> 0 Then

                        .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_DBName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)

                        ' The check is a case-sensitive comparison of the row's main title,
                        ' written just above from FStr02, against "VC_Details". If FStr02 was
                        ' blank the cell holds no title and the row never reaches the list.
                        If StrComp("VC_Details", .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_TitleMain.Name).Value, vbBinaryCompare) = 0 Then
                            If Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value).ToString.Contains("|Value|_") = True Then

                                ' The list receives the field with every "|Value|_" removed. A
                                ' stored "|Value|_Total" is listed as "Total", while the grid cell
                                ' keeps the full "|Value|_Total".
                                Print_VC_Details_ListBox.Items.Add(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value).ToString.Replace("|Value|_", ""))

                            End If
                        Else

                            If Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value).ToString.Contains("|Value|_") = True Then


                            End If
                        End If


                    End If

                    ' Field numbers depend on the section. In VC rows FStr05 to FStr16 hold X, Y,
                    ' W, H, font size, font name, font color, font style, back color, alignment,
                    ' print flag and area. This differs from the item layout, where FStr05 was
                    ' priority.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_X.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_Y.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_W.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_H.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_FontSize.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_FontName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_FontColor.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_FontStyle.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_BackColor.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_Alignment.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_PrintorNo.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)) <> 0 Then .Rows(PrintSetup_VC_SETTING_Count).Cells(De_Pr_VC_Area.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)


                End With

                ' Moves the VC grid index on for the next VC row.
                PrintSetup_VC_SETTING_Count = PrintSetup_VC_SETTING_Count + 1

            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr01").Value), Print_De_PrintSetup_Main_DataGridView1_Setting) = 0 Then

                ' The main print-element grid is cleared only when the first main row is met, and
                ' later main rows append.
                If PrintSetup_Main_SETTING_Count = 0 Then
                    De_PrintSetup_Main_DataGridView1.Rows.Clear()
                End If

                Dim DataCheck As String = ""

                De_PrintSetup_Main_DataGridView1.Rows.Add(1)

                With De_PrintSetup_Main_DataGridView1
                    ' Main rows also use the FStrText column, which here fills the text-name cell.
                    ' FStrText does something else in the options row below.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Type.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStrText").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_TextName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStrText").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Name.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_RsW_Data.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)

                    ' The postfix is copied exactly as stored, with no Trim and no blank check, so
                    ' a blank stored value empties the cell.
                    .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_PostFix.Name).Value = PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value
                    ' FStr07 to FStr21 supply position, size, font, colors, alignment, row
                    ' adjustment, additional data, area, method and rectangle. Each is written
                    ' only when its trimmed text is not empty.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_X.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Y.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Width.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)

                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Height.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_FontSize.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Font.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_FontStyle.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_FontColor.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_BG_Color.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Alignment.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)

                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr17").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_RowAdj.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr17").Value)

                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr18").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Addl.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr18").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr19").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Area.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr19").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Method.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value)

                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr21").Value)) <> 0 Then .Rows(PrintSetup_Main_SETTING_Count).Cells(De_Print_M_DG_Rectangle.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr21").Value)

                End With


                ' Moves the main grid index on. As with the other grids, it always equals the
                ' number of main rows added since the clear.
                PrintSetup_Main_SETTING_Count = PrintSetup_Main_SETTING_Count + 1


            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr01").Value), Print_OtherDATA_Setting) = 0 Then


                ' The options row writes to form controls directly, not to a grid, so when several
                ' options rows match, the last one read wins. A checkbox's Checked is set from the
                ' trimmed text, which VB converts to Boolean, so "True" or "False" is expected
                ' there.
                De_PrintSetup_RetailCheckBox.Checked = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr02").Value)
                De_Pr_Space01.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr03").Value)
                De_ItemPrintStart_TB.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr04").Value)
                De_ItemPrint_Gap.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr05").Value)
                De_Corp_PageCutoffRow.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr06").Value)
                De_PrintSetup_Total_Row_TB.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr07").Value)
                ColorListView_CheckBox.Checked = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr08").Value)
                ' The print-format box is filled from the saved options. In mode 4 its previous
                ' value already chose the tags for this pass.
                De_PrintFormat.Text = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr09").Value)
                ' Val reads the leading number of the text and stops at the first character it
                ' cannot use. A stored "12mm" becomes 12 and an empty field becomes 0, so these
                ' boxes always get numeric text.
                De_PrintSetup_Left.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr10").Value)
                De_PrintSetup_Top.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr11").Value)
                ' FStr13 is read before FStr12. The footer start is set even if the FStr12
                ' conversion that follows fails.
                De_Footer_Start_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr13").Value)
                Try
                    ' This is the only conversion inside Try. If FStr12 cannot be converted to
                    ' Boolean, the exception is swallowed and the checkbox keeps its previous
                    ' state.
                    De_AdjBG_CheckBox.Checked = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr12").Value)
                Catch ex As Exception

                End Try

                ' FStr14 to FStr19 supply header, middle and footer values as numbers through Val.
                Prn_Header1_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr14").Value)
                Prn_Header2_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr15").Value)
                Prn_Middle1_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr16").Value)
                Prn_Middle2_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr17").Value)
                Prn_Footer1_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr18").Value)
                Prn_Footer2_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr19").Value)
                ' The inner gap is written only when the stored number is positive. A stored 0 or
                ' blank leaves De_ItemPrint_IGap as it was.
                If Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value) > 0 Then De_ItemPrint_IGap.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr20").Value)

                ' Both checkboxes are first reset to False, then set to True only when the stored
                ' text matches "True". Any other value, including "false" or a blank, ends up
                ' unchecked instead of leaving the old state.
                ItemWithRectangle_CheckBox.Checked = False
                SecondPageItemStart_CheckBox.Checked = False

                If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr21").Value), "True") = 0 Then ItemWithRectangle_CheckBox.Checked = True
                If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr22").Value), "True") = 0 Then SecondPageItemStart_CheckBox.Checked = True
                ' The second-page start is applied only above 20. A stored 15 leaves
                ' SecondPageStarton_TB unchanged, and a stored 25 sets it to "25".
                If Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr23").Value) > 20 Then SecondPageStarton_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr23").Value)
                LastPageSeperate_CheckBox.Checked = False
                If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr24").Value), "True") = 0 Then LastPageSeperate_CheckBox.Checked = True

                ' Same reset-then-set pattern for the row-line flag. The two following boxes take
                ' the line's X start and end through Val.
                RowLine_CB.Checked = False
                If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr25").Value), "True") = 0 Then RowLine_CB.Checked = True
                RowLineX_Start_tb.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr26").Value)
                RowLineX_End_tb.Text = Val(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr27").Value)

                ' The landscape flag follows the same pattern, based on FStr28.
                LandScape2_CheckBox.Checked = False
                If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStr28").Value), "True") = 0 Then LandScape2_CheckBox.Checked = True

                ' In the options row, FStrText holds name/value pairs. Pairs are separated by
                ' "-|-" and each name is joined to its value by "=|=".
                Dim Array11_String As String = Trim(PrintSetup_DataGridView_Show.Rows(ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount).Cells("FStrText").Value)
                ' StringSplitOptions.None keeps empty pieces, so a trailing "-|-" adds an empty
                ' entry, which matches no control name.
                Dim Array11_String2() As String = Array11_String.Split(New String() {"-|-"}, StringSplitOptions.None)
                Dim Array11_String22() As String
                Dim sub_ch_value As String = ""
                For Each val11 As String In Array11_String2
                    ' Splitting one pair gives the control name in element 0 and its value in
                    ' element 1.
                    Array11_String22 = val11.Split(New String() {"=|="}, StringSplitOptions.None)
                    sub_ch_value = Array11_String22(0)
                    ' The name is matched against the Name of the six controls De_Pr_M01 to
                    ' De_Pr_M06, and names that match none are ignored. For
                    ' "De_Pr_M01=|=12.5-|-De_Pr_M03=|=4", De_Pr_M01 gets "12.5" and De_Pr_M03 gets
                    ' "4", while the others keep their text.
                    Select Case sub_ch_value
                        Case De_Pr_M01.Name
                            De_Pr_M01.Text = Val(Array11_String22(1))
                        Case De_Pr_M02.Name
                            De_Pr_M02.Text = Val(Array11_String22(1))
                        Case De_Pr_M03.Name
                            De_Pr_M03.Text = Val(Array11_String22(1))
                        Case De_Pr_M04.Name
                            De_Pr_M04.Text = Val(Array11_String22(1))
                        Case De_Pr_M05.Name
                            De_Pr_M05.Text = Val(Array11_String22(1))
                        Case De_Pr_M06.Name
                            De_Pr_M06.Text = Val(Array11_String22(1))

                    End Select
                Next val11

            End If


        Next ScreenRow_01_NEW_GET_RECORD_Retail_SettingCount

    End Sub


#End Region

End Class
