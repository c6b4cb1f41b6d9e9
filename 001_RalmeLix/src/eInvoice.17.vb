' Formats field values for a printed invoice using per-row settings in
' De_PrintSetup_Main_DataGridView1. Each setup row's RsW_Data cell names a format: amount in
' words, a number pattern, a date pattern or a checkbox tick. Get_Main_Data_Value reads the raw
' value from row 0 of Transaction_Main_DG, while Get_Print_Formated formats a value the caller
' already has. VC_OR_DOC_FIELDDATA_VALUE sends a request either to the customer or vendor grids in
' ALLView or to Get_Main_Data_Value. Temp3_DateTimePicker serves as shared scratch storage for
' every date conversion, and smaller helpers parse hex colours and decide whether an item column
' prints.
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These hold the channels from the most recent ConvertToRbg call and are overwritten on every
    ''' call.
    ''' </summary>
    Dim ARed As Integer
    Dim AGreen As Integer
    Dim ABlue As Integer
    ''' <summary>
    ''' Formats the value passed in using setup row i, without looking anything up. Way only affects
    ''' amount in words: 2 wraps the text as "[ Rupees … Only. ]" and 1 just turns underscores into
    ''' spaces. A result of "Null" or blank text comes back as "".
    ''' </summary>
    Public Function Get_Print_Formated(ByVal C_Image_1 As String, ByVal i As Integer, ByVal Way As Integer) As String
        Get_Print_Formated = ""
        Dim Del_VC_Amt_2 As String
        Del_VC_Amt_2 = C_Image_1
        Dim Index_Num As Integer
        Index_Num = De_Main_BEnd_ListBox.FindStringExact(C_Image_1)
        Dim TextName As String
        TextName = De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_TextName.Name).Value
        Dim POSTFIX As String
        POSTFIX = De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_PostFix.Name).Value
        If IsDBNull(Del_VC_Amt_2) = False Then
            C_Image_1 = Del_VC_Amt_2
            ' Format keys are trimmed and compared case-sensitively, and the first match wins. An
            ' unknown or empty key leaves the text as it was passed in.
            If StrComp("Amount in Words", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                ' A decimal point selects the rupees-and-paise wording. The value is first fixed
                ' to two decimals with commas removed, so "1234.5" becomes "1234.50".
                If C_Image_1.Contains(".") = True Then
                    C_Image_1 = Format(Val(C_Image_1), "Standard").ToString.Replace(",", "")
                    C_Image_1 = Trim(wordinrupeesandpaise(C_Image_1, CurrencySymbol_TB.Text))
                Else
                    C_Image_1 = Trim(wordinrupees(Val(C_Image_1), CurrencySymbol_TB.Text))
                End If
                If Way = 2 Then
                    C_Image_1 = C_Image_1.Replace("_", " ")
                    C_Image_1 = "[ Rupees " & C_Image_1 & " Only. ]"
                ElseIf Way = 1 Then
                    C_Image_1 = C_Image_1.Replace("_", " ")
                End If

            ElseIf StrComp("DATA_Rounded_2", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Val(C_Image_1), "Standard")
            ElseIf StrComp("DATA_Rd-###,###", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                ' The value is rounded to a whole number and then grouped, so 1234567.6 gives
                ' "1,234,568". Zero formats as empty text, which the final check returns as "".
                C_Image_1 = Format(Math.Round(Val(C_Image_1)), "#####,###")
            ElseIf StrComp("DATA_Rd-#####.##", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Val(C_Image_1), "Standard").ToString.Replace(",", "")
            ElseIf StrComp("DATA_Rd-###,###.##", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                ' The value is rounded to two places, but the # placeholders do not force trailing
                ' zeros, so 1234.5 prints as "1,234.5".
                C_Image_1 = Format(Math.Round(Val(C_Image_1), 2), "#####,###.##")
            ElseIf StrComp("IN_#,##0.00", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                ' The IN_ keys use .NET custom formats with current-culture separators, so 1234.5
                ' gives "1,234.50" here and "1,235" under IN_#,##0.
                C_Image_1 = Val(C_Image_1).ToString("#,##0.00")
            ElseIf StrComp("IN_#,##0", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Val(C_Image_1).ToString("#,##0")
            ElseIf StrComp("dd-MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("dd/MM/yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                Try
                    If StrComp(C_Image_1, "Null", vbBinaryCompare) = 0 Or IsDBNull(C_Image_1) Or Len(Trim(C_Image_1)) = 0 Then
                    Else
                        ' CDate parses in the current culture. Assigning a date outside the
                        ' picker's MinDate/MaxDate throws, and the Catch below handles it.
                        Temp3_DateTimePicker.Value = CDate(C_Image_1)
                        Dim ABC3 As String
                        ABC3 = Trim((De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value))
                        C_Image_1 = Temp3_DateTimePicker.Value.ToString(ABC3)
                    End If
                Catch ex As Exception
                    ' Any parse or range failure shows a message box and blanks the value instead
                    ' of stopping the print.
                    MsgBox(ex.Message & " " & "ERRNO_24718")
                    C_Image_1 = ""
                End Try
            End If
        End If
        ' Final normalisation, so callers always receive "" rather than "Null" or whitespace.
        If StrComp(C_Image_1, "Null", vbBinaryCompare) = 0 Or IsDBNull(C_Image_1) Or Len(Trim(C_Image_1)) = 0 Then
            C_Image_1 = ""
        End If
        Get_Print_Formated = C_Image_1
    End Function
    ''' <summary>
    ''' Finds the field name in De_Main_BEnd_ListBox and uses that index as the column index into
    ''' row 0 of Transaction_Main_DG. The list items must therefore sit in the same order as the
    ''' grid columns. With Way 1 the setup row's TextName and PostFix are wrapped around the
    ''' formatted value.
    ''' </summary>
    Public Function Get_Main_Data_Value(ByVal C_Image_1 As String, ByVal i As Integer, ByVal Way As Integer) As String
        Get_Main_Data_Value = ""
        Dim Del_VC_Amt_2 As String
        Del_VC_Amt_2 = C_Image_1
        Dim Index_Num As Integer
        Index_Num = De_Main_BEnd_ListBox.FindStringExact(C_Image_1)
        Dim TextName As String
        TextName = De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_TextName.Name).Value
        Dim POSTFIX As String
        POSTFIX = De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_PostFix.Name).Value
        ' If the name is not in the list, the function returns the "" set above.
        If Index_Num = -1 Then Exit Function
        ' When the cell is DBNull, formatting is skipped, so the field name passed in is what goes
        ' to the final check and is returned.
        If IsDBNull(Transaction_Main_DG.Rows(0).Cells(Index_Num).Value) = False Then
            C_Image_1 = Transaction_Main_DG.Rows(0).Cells(Index_Num).Value
            If StrComp("Amount in Words", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                If C_Image_1.Contains(".") = True Then
                    C_Image_1 = Format(Val(C_Image_1), "Standard").ToString.Replace(",", "")
                    C_Image_1 = Trim(wordinrupeesandpaise(C_Image_1, CurrencySymbol_TB.Text))
                Else
                    C_Image_1 = Trim(wordinrupees(Val(C_Image_1), CurrencySymbol_TB.Text))
                End If
                If Way = 2 Then
                    C_Image_1 = C_Image_1.Replace("_", " ")
                    C_Image_1 = "[ Rupees " & C_Image_1 & " Only. ]"
                ElseIf Way = 1 Then
                    C_Image_1 = C_Image_1.Replace("_", " ")
                End If
            ElseIf StrComp("ChkBoxTick", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                Dim ImageSourceIcon As String
                ImageSourceIcon = C_Image_1
                C_Image_1 = TextName
                C_Image_1 = C_Image_1.Replace("□ " & ImageSourceIcon, "√ " & ImageSourceIcon)
                Way = 2
            ElseIf StrComp("DATA_Rounded_2", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Val(C_Image_1), "Standard")
            ElseIf StrComp("DATA_Rd-###,###", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Math.Round(Val(C_Image_1)), "#####,###")
            ElseIf StrComp("DATA_Rd-#####.##", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Val(C_Image_1), "Standard").ToString.Replace(",", "")
            ElseIf StrComp("DATA_Rd-###,###.##", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Format(Math.Round(Val(C_Image_1), 2), "#####,###.##")
            ElseIf StrComp("IN_#,##0.00", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Val(C_Image_1).ToString("#,##0.00")
            ElseIf StrComp("IN_#,##0", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                C_Image_1 = Val(C_Image_1).ToString("#,##0")
            ElseIf StrComp("dd-MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("dd/MM/yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                Try
                    If StrComp(C_Image_1, "Null", vbBinaryCompare) = 0 Or IsDBNull(C_Image_1) Or Len(Trim(C_Image_1)) = 0 Then
                    Else
                        ' The print's copy of a saved date is dd/MM/yyyy text, read in that pattern whatever the culture.
                        Dim Saved_Date As Date
                        ' Text that does not match dd/MM/yyyy falls back to CDate, which reads it
                        ' in the current culture.
                        If Not Date.TryParseExact(C_Image_1, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Saved_Date) Then Saved_Date = CDate(C_Image_1)
                        Temp3_DateTimePicker.Value = Saved_Date
                        Dim ABC3 As String
                        ABC3 = Trim((De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value))
                        C_Image_1 = Temp3_DateTimePicker.Value.ToString(ABC3)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message & " " & "ERRNO_24718")
                    C_Image_1 = ""
                End Try
            End If
            ' With Way 1 the label and postfix are added, and every underscore becomes a space,
            ' including any inside the value itself.
            If Way = 1 Then
                C_Image_1 = TextName & C_Image_1 & POSTFIX
                C_Image_1 = C_Image_1.Replace("_", " ")
            Else
            End If
        End If
        If StrComp(C_Image_1, "Null", vbBinaryCompare) = 0 Or IsDBNull(C_Image_1) Or Len(Trim(C_Image_1)) = 0 Then
            C_Image_1 = ""
        End If
        Get_Main_Data_Value = C_Image_1
    End Function
    ''' <summary>
    ''' Routes by section title. "VC_Details" reads column JJJ from the customer or vendor master,
    ''' and "Doc_Details" treats JJJ as a transaction field name. Any other title returns "".
    ''' </summary>
    Public Function VC_OR_DOC_FIELDDATA_VALUE(ByVal De_Pr_VC_TitleMainName As String, ByVal JJJ As String, ByVal i As Integer)
        VC_OR_DOC_FIELDDATA_VALUE = ""
        If StrComp("VC_Details", De_Pr_VC_TitleMainName, vbBinaryCompare) = 0 Then
            ' Codes of three characters or fewer are ignored. The first letter, C or V, picks the
            ' customer or vendor tables, and the code's list box index must match its grid row.
            ' Codes with any other first letter return "".
            If Len(Trim(Transaction_Main_DG.Rows(0).Cells("CV_Code").Value)) > 3 Then
                Dim CV_Code As String
                CV_Code = Trim(Transaction_Main_DG.Rows(0).Cells("CV_Code").Value)
                If StrComp("C", Mid(CV_Code, 1, 1), vbBinaryCompare) = 0 Then
                    Dim Index_Num As Integer
                    Index_Num = ALLView.Cust_Code_ListBox.FindStringExact(CV_Code)
                    If Index_Num = -1 Then
                    Else
                        VC_OR_DOC_FIELDDATA_VALUE = CStr(ALLView.Cust_DataGridView.Rows(Index_Num).Cells(JJJ).Value)
                    End If
                ElseIf StrComp("V", Mid(CV_Code, 1, 1), vbBinaryCompare) = 0 Then
                    Dim Index_Num As Integer
                    Index_Num = ALLView.Vend_Code_ListBox.FindStringExact(CV_Code)
                    If Index_Num = -1 Then
                    Else
                        VC_OR_DOC_FIELDDATA_VALUE = CStr(ALLView.Vend_DataGridView.Rows(Index_Num).Cells(JJJ).Value)
                    End If
                End If
            End If
        ElseIf StrComp("Doc_Details", De_Pr_VC_TitleMainName, vbBinaryCompare) = 0 Then
            ' Way 2 fetches the value without the label and postfix.
            VC_OR_DOC_FIELDDATA_VALUE = Get_Main_Data_Value(JJJ, i, 2)
            Dim MainY As String
            MainY = UCase(JJJ)
            Dim HX As String = "DATE"
            ' Field names containing DATE in any letter case get a second date pass.
            If MainY.Contains(HX) = True Then
                If Len(Trim(VC_OR_DOC_FIELDDATA_VALUE)) <> 0 And IsDBNull(VC_OR_DOC_FIELDDATA_VALUE) = False Then
                    If StrComp("dd-MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("dd/MM/yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Or StrComp("MM-yyyy", Trim(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value), vbBinaryCompare) = 0 Then
                        Dim ABC3 As String
                        ABC3 = Trim((De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_RsW_Data.Name).Value))
                        ' The value already came out of Get_Main_Data_Value in this same pattern,
                        ' so it parses back. A mismatch throws from ParseExact, and nothing here
                        ' catches it.
                        Temp3_DateTimePicker.Value = DateTime.ParseExact(VC_OR_DOC_FIELDDATA_VALUE, ABC3, Globalization.CultureInfo.CurrentCulture)
                        VC_OR_DOC_FIELDDATA_VALUE = Temp3_DateTimePicker.Value.ToString(ABC3)
                    Else
                        ' Other date fields are parsed by CDate and printed by CStr in the current
                        ' culture's default date form.
                        Temp3_DateTimePicker.Value = CDate(VC_OR_DOC_FIELDDATA_VALUE)
                        VC_OR_DOC_FIELDDATA_VALUE = CStr(Temp3_DateTimePicker.Value)
                    End If
                End If
            End If
        End If
        If StrComp(VC_OR_DOC_FIELDDATA_VALUE, "Null", vbBinaryCompare) = 0 Or IsDBNull(VC_OR_DOC_FIELDDATA_VALUE) Or Len(Trim(VC_OR_DOC_FIELDDATA_VALUE)) = 0 Then
            VC_OR_DOC_FIELDDATA_VALUE = ""
        End If
    End Function
    Private Sub PrintView_Close_Btn_Click(sender As Object, e As EventArgs) Handles PrintView_Close_Btn.Click
        Dim Output_Dir As String
        ' Swaps the shown PDF for Blank.pdf from PrintOut_File under the current working
        ' directory, then re-enables both print buttons and hides the preview panel.
        Output_Dir = System.Environment.CurrentDirectory.ToString & "\PrintOut_File"
        VBrowser.Navigate(Output_Dir & "\" & "Blank.pdf")
        PrintPreviewButton.Enabled = True
        PrintButton.Enabled = True
        PrintView_Panel.Visible = False
    End Sub
    ''' <summary>
    ''' Accepts "RRGGBB" with or without "#" and reads each pair as hex, so "#FF8000" gives 255,
    ''' 128, 0. A missing or non-hex pair reads as 0 because Val stops at the first invalid
    ''' character.
    ''' </summary>
    Function ConvertToRbg(ByVal HexColor As String) As Color
        HexColor = Replace(HexColor, "#", "")
        ARed = CInt(Val("&H" & Mid(HexColor, 1, 2)))
        AGreen = CInt(Val("&H" & Mid(HexColor, 3, 2)))
        ABlue = CInt(Val("&H" & Mid(HexColor, 5, 2)))
        ConvertToRbg = Color.FromArgb(ARed, AGreen, ABlue)
    End Function
    ''' <summary>
    ''' Returns 1 to print and 0 to skip. SRow is the setup row naming the column, and irow is the
    ''' item row. Only Price, Quantity, Unit, Amount, Total_Amount and Gross_Amount can be skipped,
    ''' and all other columns always return 1.
    ''' </summary>
    Public Function CheckColoumWithRateandQty(ByVal irow As Integer, ByVal SRow As Integer)
        CheckColoumWithRateandQty = 0
        Dim Data_String As String
        Data_String = ""
        Data_String = Trim(De_Itm_Pr_DataGridView.Rows(SRow).Cells(De_Itm_Pr_DC_01.Name).Value)
        Dim Lookup As Integer
        Lookup = 0
        If StrComp(Data_String, "Price", vbBinaryCompare) = 0 Then
            Lookup = 1
        ElseIf StrComp(Data_String, "Quantity", vbBinaryCompare) = 0 Then
            Lookup = 1
        ElseIf StrComp(Data_String, "Unit", vbBinaryCompare) = 0 Then
            Lookup = 1
        ElseIf StrComp(Data_String, "Amount", vbBinaryCompare) = 0 Then
            Lookup = 1
        ElseIf StrComp(Data_String, "Total_Amount", vbBinaryCompare) = 0 Then
            Lookup = 1
        ElseIf StrComp(Data_String, "Gross_Amount", vbBinaryCompare) = 0 Then
            Lookup = 1
        End If

        If Lookup = 1 Then
            ' Val gives 0 for a blank or non-numeric price, so the price-related columns of that
            ' item row are not printed.
            If Val(De_Item_Main_Generator_DG.Rows(irow).Cells("Price").Value) = 0 Then Exit Function
            CheckColoumWithRateandQty = 1
        Else
            CheckColoumWithRateandQty = 1
        End If
    End Function
End Class
