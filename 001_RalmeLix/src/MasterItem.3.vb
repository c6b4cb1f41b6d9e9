' Loads saved settings rows from the dm_setting01 table into the item master form's grids and
' controls. Each method builds a SELECT keyed on Uniquekey, passes the key text through
' MySqlHelper.EscapeString, and runs it with Execute_Querry_With_Error. It then binds the shared
' ALLDG_01_table to a grid, so the query call must finish before that table is read.
' Show_Barcide_Setup walks the bound rows and uses the tag in FStr01 to rebuild the barcode layout
' grid, the barcode option controls and the extra-text grid. Show_StHSN_Item_Setup_DG spreads HSN
' rows into two dropdowns and a tax grid, while Show_HSN_Help only binds a lookup grid.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Partial Public Class MasterItem
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads every settings row stored under this form's barcode key and copies each row into a
    ''' grid or control according to the tag in FStr01.
    ''' </summary>
    Private Sub Show_Barcide_Setup(way As Integer)

        Dim TextLine As String = ""
        Dim TextLine1() As String
        Dim FStr_ As String = ""

        Dim DataBaseName As String = DataBaseName_Module
        Dim ServerTable As String = "dm_setting01"
        Dim WC As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim WC1 As String = " "
        Dim FV As String = "*"
        ' The key joins a fixed prefix, the current master's caption and the client ID with "|-|".
        ' For example, caption Item and client 7 give "BarCode_Setting|-|Item|-|7".
        Dim UniqueString As String = "BarCode_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module

        WC = "SELECT " & FV & "    FROM " & ServerTable & "   Where Uniquekey='" & MySqlHelper.EscapeString(UniqueString) & "'"

        Execute_Querry_With_Error(DataBaseName_Module, WC, 1)
        ' Binding happens right after the query so the grid shows this query's result, not an
        ' earlier one left in ALLDG_01_table.
        PrintSetup_DataGridView_Show.DataSource = ALLDG_01_table

        Dim k_i As Integer = 0
        Dim K_ As String = ""
        Dim CheckSN As Integer = 0
        Dim Check_Item_Address_Sn As Integer = 0
        ' Counts the layout rows copied so far. It also serves as the index of the row just added
        ' to De_PrintSetup_Main_DataGridView1.
        Dim Check_De_PoR_Show As Integer = 0

        Dim Uniquekey_ As String = "Print_De_Itm_Pr_DataGridView_Setting|-|" & Current_Master.Text
        Dim Uniquekey_VC As String = "Print_De_Pr_VC_DataGridView1_Setting|-|" & Current_Master.Text

        Dim Uniquekey_Bar As String = "Barcode_Setting|-|" & Current_Master.Text
        Dim Uniquekey_Bar1 As String = "Barcode_OtherDATA_Setting|-|" & Current_Master.Text

        ' The loop stops one short of Rows.Count, so the grid's final row, the blank new-row entry
        ' when adding rows is allowed, is never read.
        For i = 0 To PrintSetup_DataGridView_Show.Rows.Count - 2

            ' Tags are compared case-sensitively after trimming. Rows carrying the two
            ' print-detail tags are matched and deliberately left untouched.
            If StrComp(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr01").Value), Uniquekey_, vbBinaryCompare) = 0 Then

            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr01").Value), Uniquekey_VC, vbBinaryCompare) = 0 Then

            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr01").Value), Uniquekey_Bar, vbBinaryCompare) = 0 Then

                ' Only the first layout row clears the grid and loads the caption and group box.
                ' If no layout rows exist, the grid keeps whatever rows it already had.
                If Check_De_PoR_Show = 0 Then
                    De_PrintSetup_Main_DataGridView1.Rows.Clear()
                    Setting_Pur_Prod_TB.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStrText").Value)
                    Setting_PurGroupBox1()
                End If

                ' The grid was cleared before the first add, so the newly added row always sits at
                ' index Check_De_PoR_Show.
                De_PrintSetup_Main_DataGridView1.Rows.Add(1)

                With De_PrintSetup_Main_DataGridView1

                    ' Each cell is written only when the stored value is non-blank after trimming,
                    ' so an empty field leaves the new row's default in place.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr02").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Type.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr02").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStrText").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_TextName.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStrText").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr03").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Name.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr03").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr04").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_RsW_Data.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr04").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr05").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr05").Value)
                    ' The postfix is copied as stored, untrimmed and even when blank, so leading
                    ' or trailing spaces in it survive.
                    .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_PostFix.Name).Value = PrintSetup_DataGridView_Show.Rows(i).Cells("FStr06").Value
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr07").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_X.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr07").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr08").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Y.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr08").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr09").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Width.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr09").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr10").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Height.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr10").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr11").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_FontSize.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr11").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr12").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Font.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr12").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr13").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_FontStyle.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr13").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr14").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_FontColor.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr14").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr15").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_BG_Color.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr15").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr16").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Alignment.Name).Value = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr16").Value)
                    ' Image sizes go through Val, which keeps only the leading number. For
                    ' example, "2.5cm" becomes 2.5 and "abc" becomes 0.
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr17").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_WidthImg.Name).Value = Val(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr17").Value)
                    If Len(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr18").Value)) <> 0 Then .Rows(Check_De_PoR_Show).Cells(De_Print_M_DG_Height_img.Name).Value = Val(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr18").Value)

                End With

                Check_De_PoR_Show = Check_De_PoR_Show + 1

            ElseIf StrComp(Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr01").Value), Uniquekey_Bar1, vbBinaryCompare) = 0 Then

                Dim Text As String
                Dim TextLine2() As String
                Dim k As Integer

                ' Strings such as "True" or "False" are converted implicitly to Boolean. A value
                ' that cannot convert raises an exception that is silently caught. Every
                ' assignment after the failing one is then skipped, while earlier ones keep their
                ' new values.
                Try
                    ItemBarcodeRadioButton.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr02").Value)
                    ItemCodeRadioButton.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr03").Value)
                    MSPRadioButton.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr04").Value)
                    MRPRadioButton.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr05").Value)
                    ' Stored fields do not map in order: FStr08 drives SP1, FStr06 drives SP2 and
                    ' FStr07 drives SP3. FStr09 is not read.
                    SP1RadioButton1.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr08").Value)
                    SP2RadioButton2.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr06").Value)
                    SP3RadioButton3.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr07").Value)
                    Bar_P_Width_Inch.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr10").Value)
                    Bar_P_Height_Inch.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr11").Value)
                    Bar_P_Width_MM.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr12").Value)
                    Bar_P_Height_MM.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr13").Value)

                    Bar_Prt_No_Copy_Per_Row.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr14").Value)
                    Bar_Prt_Col_Start.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr15").Value)
                    Bar_Prt_Col_Adjust.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr16").Value)

                    Bar_Prt_Row_Adjust.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr17").Value)

                    bAR_tEXT_aLIGN_ComboBox1.Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr18").Value)

                    BarcodeAutoSize_CheckBox.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr19").Value)
                    ' Val turns the stored width into a number before it becomes text, so "40mm"
                    ' shows as "40" and a blank shows as "0".
                    BarcodeLabelWidth_TB.Text = Val(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr20").Value)
                    PurTran_CB.Text = (PrintSetup_DataGridView_Show.Rows(i).Cells("FStr21").Value)
                    PurchaseCheckBox.Checked = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStr22").Value)

                Catch ex As Exception

                End Try

                ' The extra-text grid is cleared even when the stored text turns out empty, so
                ' stale rows never remain.
                Add_DG.Rows.Clear()

                Text = Trim(PrintSetup_DataGridView_Show.Rows(i).Cells("FStrText").Value)
                ' Records are separated by "+**+" and each holds a number and text separated by
                ' "*==*". For example, "1*==*Price+**+2*==*Size" yields the rows (1, Price) and
                ' (2, Size).
                TextLine2 = Text.Split({"+**+"}, StringSplitOptions.None)
                If Len(Trim(Text)) > 2 Then
                    For k = 0 To TextLine2.Length - 1
                        TextLine = Trim(TextLine2(k))
                        ' Records of two characters or fewer are skipped. Each kept record is
                        ' expected to contain the "*==*" separator so that index 1 exists.
                        If Len(Trim(TextLine)) > 2 Then
                            TextLine1 = TextLine.Split({"*==*"}, StringSplitOptions.None)
                            Add_DG.Rows.Add(1)
                            Add_DG.Rows(k).Cells(AD_No.Name).Value = TextLine1(0)
                            Add_DG.Rows(k).Cells(AD_Text.Name).Value = TextLine1(1)
                        End If
                    Next
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Loads the HSN lookup list for the current client into the help grid with no further
    ''' processing.
    ''' </summary>
    Private Sub Show_HSN_Help()

        Dim DataBaseName As String = DataBaseName_Module
        Dim ServerTable As String = "dm_setting01"
        Dim WC As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim WC1 As String = " "
        ' Aliases rename the generic setting columns, so the help grid's columns appear under
        ' names such as HSN_No and CGST_Per rather than FStr03 or Dec01.
        Dim FV As String = "Int01 as Line_No,FStr03 as HSN_No, FStrText as HSN_Description,Dec01 as CGST_Per,Dec02 as SGST_Per,Dec03 as IGST_Per,FStr04 as _Conditon"
        Dim UniqueString As String = "HSN_Item_Help|-|X_Help|-|" & ClientID_Module

        WC = "SELECT " & FV & "    FROM " & ServerTable & "   Where Uniquekey='" & MySqlHelper.EscapeString(UniqueString) & "'"

        Execute_Querry_With_Error(DataBaseName_Module, WC, 1)
        HSN_Help_DataGridView1.DataSource = ALLDG_01_table

    End Sub

    ''' <summary>
    ''' Fetches the client's HSN setup rows, fills both tariff dropdowns from them, and copies every
    ''' non-automatic row into the editable HSN tax grid.
    ''' </summary>
    Private Sub Show_StHSN_Item_Setup_DG()

        Dim DataBaseName As String = DataBaseName_Module
        Dim ServerTable As String = "dm_setting01"
        Dim WC As String = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Dim ORD As String = "  order by Uniquekey Asc "

        ' Both the Master-Tax key and the Z_Automatic key are matched with OR. Each key is escaped
        ' separately before being quoted.
        Dim UniqueString As String = "Uniquekey= '" & MySqlHelper.EscapeString("HSN_Item_Setup|-|Master-Tax|-|" & ClientID_Module) & "'  or Uniquekey='" & MySqlHelper.EscapeString("HSN_Item_Setup|-|Z_Automatic|-|" & ClientID_Module) & "' "


        Dim FV As String = "*"

        WC = "SELECT " & FV & "    FROM " & ServerTable & "   Where " & UniqueString & ""

        Execute_Querry_With_Error(DataBaseName_Module, WC, 1)
        HSN_DataGridViewPP.DataSource = ALLDG_01_table


        ' Both lists and the grid are emptied first, so calling this again replaces entries
        ' instead of duplicating them.
        TariffNo.Items.Clear()
        HSN2nd_TB.Items.Clear()

        Dim check_Automatic As Integer = 0
        HSN_DataGridView1.Rows.Clear()
        Dim Check_HSN As Integer = 0

        For k = 0 To HSN_DataGridViewPP.RowCount - 2
            ' Every fetched row, including the automatic one, adds its FStrText to both dropdowns.
            TariffNo.Items.Add(HSN_DataGridViewPP.Rows(k).Cells("FStrText").Value)
            HSN2nd_TB.Items.Add(HSN_DataGridViewPP.Rows(k).Cells("FStrText").Value)
            ' The first Z_Automatic row disables HSN_Smart_CheckBox. Nothing here enables it
            ' again, so a state set by an earlier call persists.
            If check_Automatic = 0 And StrComp(HSN_DataGridViewPP.Rows(k).Cells("Uniquekey").Value, "HSN_Item_Setup|-|Z_Automatic|-|" & ClientID_Module & "" & "") = 0 Then
                check_Automatic = 1
                HSN_Smart_CheckBox.Enabled = False

            ElseIf StrComp(HSN_DataGridViewPP.Rows(k).Cells("Uniquekey").Value, "HSN_Item_Setup|-|Z_Automatic|-|" & ClientID_Module & "" & "") = 0 Then

            Else
                With HSN_DataGridView1
                    .Rows.Add(1)
                    ' HSN_DataGridView1 was cleared before the loop, so Check_HSN always equals
                    ' the index of the row just added.
                    .Rows(Check_HSN).Cells(HSN_Code.Name).Value = HSN_DataGridViewPP.Rows(k).Cells("FStr03").Value
                    .Rows(Check_HSN).Cells(HSN_Tax1.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("Dec01").Value)
                    .Rows(Check_HSN).Cells(HSN_Tax2.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("Dec02").Value)
                    .Rows(Check_HSN).Cells(HSN_Tax3.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("Dec03").Value)
                    .Rows(Check_HSN).Cells(HSN_Tax4.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("Dec04").Value)
                    .Rows(Check_HSN).Cells(HSN_Tax5.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("Dec05").Value)
                    ' The reference number is passed through Val, so "12A" becomes 12 and a
                    ' non-numeric value becomes 0.
                    .Rows(Check_HSN).Cells(HSN_RefNo.Name).Value = Val(HSN_DataGridViewPP.Rows(k).Cells("FStr05").Value)

                End With
                Check_HSN = Check_HSN + 1
            End If

        Next

    End Sub


End Class
