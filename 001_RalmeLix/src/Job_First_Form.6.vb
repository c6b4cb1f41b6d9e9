' Loads the saved settings rows for the current master and client from the invdm_setting01 table,
' copies their values onto the form's total-caption text boxes and check boxes, and then rebuilds
' Total_Main_DG with one row per total option. Data moves from the query into
' OtherMainSetting_DataGridView through the shared ALLDG_01_table, from its cells into local
' variables, from those into form controls, and from the controls into the rows of Total_Main_DG.
' The grid rebuild reads the control state that the loading loop has just set, so the two phases
' must run in that order. The lookup key starts with the same text as the name of the
' Save_Other_Setting routine, which the save button calls with argument 1.
Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in two phases. First, each stored row whose FStr01 equals the Name of one of two check
    ''' boxes (Enable_Total_Help_CB or Total_help_CB_11) sets one group of controls. Second,
    ''' Total_Main_DG is rebuilt from those controls. Rows that match neither name are passed over.
    ''' If several rows match the same name, the last one read wins, because each match overwrites
    ''' the same controls.
    ''' </summary>
    Private Sub Show_Other_Setting()

        Dim DataBaseName As String
        Dim CommandText As String
        Dim Table_Name As String
        Dim Criteria As String
        Dim Condition As String
        Dim Selection_Field As String
        Dim UKEY As String
        DataBaseName = DataBaseName_Module
        Table_Name = "invdm_setting01"
        Criteria = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Condition = " "
        Selection_Field = " * "
        ' The key joins a fixed prefix, the current master's text and the client id, with "|-|"
        ' between them. Settings are therefore looked up separately for each master and client.
        ' For example, a master text of "Sales" and a client id of 7 give
        ' "Save_Other_Setting|-|Sales|-|7".
        UKEY = "Save_Other_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module
        ' The key is passed through MySqlHelper.EscapeString before it is placed inside the quoted
        ' literal, so a quote in the master text does not end the string early.
        CommandText = "SELECT " & Selection_Field & "    FROM " & Table_Name & "   Where Uniquekey='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(UKEY) & "'"
        ' The third argument, 1, is passed as given. The grid below is filled from the shared
        ' ALLDG_01_table after this call returns.
        Call Execute_Querry_With_Error(DataBaseName_Module, CommandText, 1)

        ' Binding the grid to the table lets the loop read each stored column by name through the
        ' grid cells.
        OtherMainSetting_DataGridView.DataSource = ALLDG_01_table

        Dim FStr01 As String = ""
        Dim FStr02 As String = ""
        Dim FStr03 As String = ""
        Dim FStr04 As String = ""
        Dim FStr05 As String = ""
        Dim FStr06 As String = ""
        Dim FStr07 As String = ""
        Dim FStr08 As String = ""
        Dim FStr09 As String = ""
        Dim FStr10 As String = ""
        Dim FStr11 As String = ""
        Dim FStr12 As String = ""
        Dim FStr13 As String = ""
        Dim FStr14 As String = ""
        Dim FStr15 As String = ""
        Dim FStr16 As String = ""
        Dim FStr17 As String = ""
        Dim FStr18 As String = ""
        Dim FStr19 As String = ""
        Dim FStr20 As String = ""
        Dim FStr21 As String = ""
        Dim FStr22 As String = ""
        Dim FStr23 As String = ""
        Dim FStr24 As String = ""
        Dim FStr25 As String = ""
        Dim FStr26 As String = ""
        Dim FStr27 As String = ""
        Dim FStr28 As String = ""
        Dim FStr29 As String = ""
        Dim FStr30 As String = ""

        Dim SLNo01 As String = ""
        Dim SLNo02 As String = ""

        Dim FStrText As String = ""
        Dim Transaction_FStr As String = ""


        ' Both the Int and Dec groups are Integer, so Val's Double result is rounded on
        ' assignment. A cell of "1" gives 1 and checks a box. "0" or text with no leading digits
        ' gives 0 and leaves it unchecked.
        Dim Int01 As Integer = 0
        Dim Int02 As Integer = 0
        Dim Int03 As Integer = 0
        Dim Int04 As Integer = 0
        Dim Int05 As Integer = 0

        Dim Dec01 As Integer = 0
        Dim Dec02 As Integer = 0
        Dim Dec03 As Integer = 0
        Dim Dec04 As Integer = 0
        Dim Dec05 As Integer = 0


        Dim RowIndex As Integer
        With OtherMainSetting_DataGridView


            RowIndex = 0
            ' The loop stops one row short of the grid's last row, which is the grid's blank
            ' new-record row when adding rows is allowed. With zero or one row the body never
            ' runs, and the controls keep whatever state they had before.
            For RowIndex = 0 To .Rows.Count - 2

                ' The thirty FStr columns carry caption text. FStr01 alone is used as the tag that
                ' names the control group a row belongs to.
                FStr01 = .Rows(RowIndex).Cells("FStr01").Value
                FStr02 = .Rows(RowIndex).Cells("FStr02").Value
                FStr03 = .Rows(RowIndex).Cells("FStr03").Value
                FStr04 = .Rows(RowIndex).Cells("FStr04").Value
                FStr05 = .Rows(RowIndex).Cells("FStr05").Value
                FStr06 = .Rows(RowIndex).Cells("FStr06").Value
                FStr07 = .Rows(RowIndex).Cells("FStr07").Value
                FStr08 = .Rows(RowIndex).Cells("FStr08").Value
                FStr09 = .Rows(RowIndex).Cells("FStr09").Value
                FStr10 = .Rows(RowIndex).Cells("FStr10").Value
                FStr11 = .Rows(RowIndex).Cells("FStr11").Value
                FStr12 = .Rows(RowIndex).Cells("FStr12").Value
                FStr13 = .Rows(RowIndex).Cells("FStr13").Value
                FStr14 = .Rows(RowIndex).Cells("FStr14").Value
                FStr15 = .Rows(RowIndex).Cells("FStr15").Value
                FStr16 = .Rows(RowIndex).Cells("FStr16").Value
                FStr17 = .Rows(RowIndex).Cells("FStr17").Value
                FStr18 = .Rows(RowIndex).Cells("FStr18").Value
                FStr19 = .Rows(RowIndex).Cells("FStr19").Value
                FStr20 = .Rows(RowIndex).Cells("FStr20").Value
                FStr21 = .Rows(RowIndex).Cells("FStr21").Value
                FStr22 = .Rows(RowIndex).Cells("FStr22").Value
                FStr23 = .Rows(RowIndex).Cells("FStr23").Value
                FStr24 = .Rows(RowIndex).Cells("FStr24").Value
                FStr25 = .Rows(RowIndex).Cells("FStr25").Value
                FStr26 = .Rows(RowIndex).Cells("FStr26").Value
                FStr27 = .Rows(RowIndex).Cells("FStr27").Value
                FStr28 = .Rows(RowIndex).Cells("FStr28").Value
                FStr29 = .Rows(RowIndex).Cells("FStr29").Value
                FStr30 = .Rows(RowIndex).Cells("FStr30").Value

                ' These values, and FStrText and Transaction_FStr below, are read but not used by
                ' the rest of this routine.
                SLNo01 = .Rows(RowIndex).Cells("SLNo1").Value
                SLNo02 = .Rows(RowIndex).Cells("SLNo2").Value

                FStrText = .Rows(RowIndex).Cells("FStrText").Value
                Transaction_FStr = .Rows(RowIndex).Cells("Transaction_FStr").Value

                ' The five Int columns and five Dec columns act as on/off flags for the check
                ' boxes. Only a value equal to 1 turns a box on.
                Int01 = Val(.Rows(RowIndex).Cells("Int01").Value)
                Int02 = Val(.Rows(RowIndex).Cells("Int02").Value)
                Int03 = Val(.Rows(RowIndex).Cells("Int03").Value)
                Int04 = Val(.Rows(RowIndex).Cells("Int04").Value)
                Int05 = Val(.Rows(RowIndex).Cells("Int05").Value)

                Dec01 = Val(.Rows(RowIndex).Cells("Dec01").Value)
                Dec02 = Val(.Rows(RowIndex).Cells("Dec02").Value)
                Dec03 = Val(.Rows(RowIndex).Cells("Dec03").Value)
                Dec04 = Val(.Rows(RowIndex).Cells("Dec04").Value)
                Dec05 = Val(.Rows(RowIndex).Cells("Dec05").Value)

                ' StrComp with vbBinaryCompare is case-sensitive. The stored tag must match the
                ' control's Name exactly, apart from surrounding spaces on the Name side.
                If StrComp(Trim(Enable_Total_Help_CB.Name), FStr01, vbBinaryCompare) = 0 Then
                    ' The caption mapping is not one to one. FStr02 through FStr12 go to text
                    ' boxes 01 through 11, FStr13 through FStr16 go to boxes 13 through 16, and
                    ' FStr17 goes to box 022. Box 12 is not set here.
                    Total_help_TB_01.Text = FStr02
                    Total_help_TB_02.Text = FStr03
                    Total_help_TB_03.Text = FStr04
                    Total_help_TB_04.Text = FStr05
                    Total_help_TB_05.Text = FStr06
                    Total_help_TB_06.Text = FStr07
                    Total_help_TB_07.Text = FStr08
                    Total_help_TB_08.Text = FStr09
                    Total_help_TB_09.Text = FStr10
                    Total_help_TB_10.Text = FStr11
                    Total_help_TB_11.Text = FStr12
                    Total_help_TB_13.Text = FStr13
                    Total_help_TB_14.Text = FStr14
                    Total_help_TB_15.Text = FStr15
                    Total_help_TB_16.Text = FStr16
                    Total_help_TB_022.Text = FStr17


                    ' All ten boxes are cleared first, so a flag that is not 1 leaves its box
                    ' unchecked rather than keeping an earlier state.
                    Total_help_CB_01.Checked = False
                    Total_help_CB_02.Checked = False
                    Total_help_CB_03.Checked = False
                    Total_help_CB_04.Checked = False
                    Total_help_CB_05.Checked = False
                    Total_help_CB_06.Checked = False
                    Total_help_CB_07.Checked = False
                    Total_help_CB_08.Checked = False
                    Total_help_CB_09.Checked = False
                    Total_help_CB_10.Checked = False
                    ' Int01 through Int05 drive check boxes 01 through 05.
                    If Int01 = 1 Then
                        Total_help_CB_01.Checked = True
                    End If
                    If Int02 = 1 Then
                        Total_help_CB_02.Checked = True
                    End If
                    If Int03 = 1 Then
                        Total_help_CB_03.Checked = True
                    End If
                    If Int04 = 1 Then
                        Total_help_CB_04.Checked = True
                    End If
                    If Int05 = 1 Then
                        Total_help_CB_05.Checked = True
                    End If
                    ' Dec01 through Dec05 drive check boxes 06 through 10. For example, a Dec03
                    ' cell of "1" checks box 08.
                    If Dec01 = 1 Then
                        Total_help_CB_06.Checked = True
                    End If
                    If Dec02 = 1 Then
                        Total_help_CB_07.Checked = True
                    End If
                    If Dec03 = 1 Then
                        Total_help_CB_08.Checked = True
                    End If
                    If Dec04 = 1 Then
                        Total_help_CB_09.Checked = True
                    End If
                    If Dec05 = 1 Then
                        Total_help_CB_10.Checked = True
                    End If

                ElseIf StrComp(Trim(Total_help_CB_11.Name), FStr01, vbBinaryCompare) = 0 Then
                    ' In this group the flags are shifted. Int01 drives the master
                    ' Enable_Total_Help_CB, Int02 through Int05 drive boxes 11 through 14, and
                    ' Dec01 through Dec03 drive boxes 15, 16 and 022. Dec04 and Dec05 are not
                    ' used.
                    Enable_Total_Help_CB.Checked = False

                    ' The boxes are reset before the flags are applied, for the same reason as in
                    ' the first group.
                    Total_help_CB_11.Checked = False
                    Total_help_CB_12.Checked = False
                    Total_help_CB_13.Checked = False
                    Total_help_CB_14.Checked = False
                    Total_help_CB_15.Checked = False
                    Total_help_CB_16.Checked = False
                    Total_help_CB_022.Checked = False

                    If Int01 = 1 Then
                        Enable_Total_Help_CB.Checked = True
                    End If
                    If Int02 = 1 Then
                        Total_help_CB_11.Checked = True
                    End If
                    If Int03 = 1 Then
                        Total_help_CB_12.Checked = True
                    End If
                    If Int04 = 1 Then
                        Total_help_CB_13.Checked = True
                    End If
                    If Int05 = 1 Then
                        Total_help_CB_14.Checked = True
                    End If
                    If Dec01 = 1 Then
                        Total_help_CB_15.Checked = True
                    End If
                    If Dec02 = 1 Then
                        Total_help_CB_16.Checked = True
                    End If
                    If Dec03 = 1 Then
                        Total_help_CB_022.Checked = True
                    End If

                End If
            Next

        End With

        ' RowIndex is reused here as the index of the row just added, counting up from 0 after the
        ' clear.
        RowIndex = 0
        With Total_Main_DG
            ' Clearing first means each call rebuilds the grid from scratch instead of appending
            ' to it. The result is always 17 rows in a fixed order: box 01, box 022, then boxes 02
            ' through 16.
            .Rows.Clear()
            ' Only one row is added at a time. Because the grid was cleared and RowIndex counts up
            ' in step, the added row's index equals RowIndex.
            .Rows.Add(1)
            ' Cells are addressed through each column object's Name, so the lookup stays correct
            ' if the column is renamed in the designer. TG_ADName always keeps the check box
            ' caption, while TG_Name may be replaced by user text below.
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_01.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_01.Text
            If Total_help_CB_01.Checked Then
                ' The custom caption replaces TG_Name only when the text box is not blank after
                ' trimming. The untrimmed text is what gets stored. For example, "  Freight " is
                ' kept with its spaces, while "   " leaves the check box caption in place.
                If Len(Trim(Total_help_TB_01.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_01.Text
                End If
            Else
                ' An unchecked option still gets its row, only hidden. This keeps the 17-row
                ' layout and each option's position fixed, whatever is enabled.
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            ' Option 022 is placed second, directly after option 01, rather than after option 16.
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_022.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_022.Text
            If Total_help_CB_022.Checked Then
                If Len(Trim(Total_help_TB_022.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_022.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_02.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_02.Text
            If Total_help_CB_02.Checked Then
                If Len(Trim(Total_help_TB_02.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_02.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_03.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_03.Text
            If Total_help_CB_03.Checked Then
                If Len(Trim(Total_help_TB_03.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_03.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_04.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_04.Text
            If Total_help_CB_04.Checked Then
                If Len(Trim(Total_help_TB_04.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_04.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_05.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_05.Text
            If Total_help_CB_05.Checked Then
                If Len(Trim(Total_help_TB_05.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_05.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_06.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_06.Text
            If Total_help_CB_06.Checked Then
                If Len(Trim(Total_help_TB_06.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_06.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_07.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_07.Text
            If Total_help_CB_07.Checked Then
                If Len(Trim(Total_help_TB_07.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_07.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_08.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_08.Text
            If Total_help_CB_08.Checked Then
                If Len(Trim(Total_help_TB_08.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_08.Text
                End If
            Else
                .Rows(RowIndex).Visible = False

            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_09.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_09.Text
            If Total_help_CB_09.Checked Then
                If Len(Trim(Total_help_TB_09.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_09.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_10.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_10.Text
            If Total_help_CB_10.Checked Then
                If Len(Trim(Total_help_TB_10.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_10.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            ' Options 11 through 16 read check boxes whose states come from the second settings
            ' group. Their captions, however, come from the first group, except text box 12, which
            ' this routine does not load.
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_11.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_11.Text
            If Total_help_CB_11.Checked Then
                If Len(Trim(Total_help_TB_11.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_11.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_12.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_12.Text
            If Total_help_CB_12.Checked Then
                If Len(Trim(Total_help_TB_12.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_12.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_13.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_13.Text
            If Total_help_CB_13.Checked Then
                If Len(Trim(Total_help_TB_13.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_13.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_14.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_14.Text
            If Total_help_CB_14.Checked Then
                If Len(Trim(Total_help_TB_14.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_14.Text

                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_15.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_15.Text
            If Total_help_CB_15.Checked Then
                If Len(Trim(Total_help_TB_15.Text)) > 0 Then

                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_15.Text
                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
            RowIndex = RowIndex + 1
            .Rows.Add(1)
            ' Last of the 17 rows. Any option added later needs its own add, fill and hide step
            ' here.
            .Rows(RowIndex).Cells(TG_ADName.Name).Value = Total_help_CB_16.Text
            .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_CB_16.Text
            If Total_help_CB_16.Checked Then
                If Len(Trim(Total_help_TB_16.Text)) > 0 Then
                    .Rows(RowIndex).Cells(TG_Name.Name).Value = Total_help_TB_16.Text

                End If
            Else
                .Rows(RowIndex).Visible = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Clicking the save button calls Save_Other_Setting with argument 1. That routine's behaviour
    ''' is defined elsewhere in the class.
    ''' </summary>
    Private Sub Save_Button_OtherMainSetting_Click(sender As Object, e As EventArgs) Handles Save_Button_OtherMainSetting.Click
        Save_Other_Setting(1)

    End Sub


End Class
