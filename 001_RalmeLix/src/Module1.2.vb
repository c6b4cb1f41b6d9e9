' Exports a DataGridView to an Excel workbook through COM interop, either as plain values or with
' each cell's background colour and a thin border copied over. Both exporters build a hidden
' workbook, ask for a path with SaveFileNameLocation_Excel, save, and then reopen the file in a
' second, visible Excel instance. They share module state: Desktop_Direcotry marks a cancelled
' dialog, and AttachedFile_Module is read as a flag before it is overwritten with the saved path.
' The module also spells out money amounts in words using lakh and crore grouping, creates
' folders, and routes menu clicks to the transaction screen.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Design
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net.Mail
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Windows.Forms.Design
Imports System.Xml.Serialization
Imports System.Security.Cryptography.RijndaelManaged
Imports QRCoder

Partial Module Module1

    ''' <summary>
    ''' Exports headers and values without formatting: the hidden Excel instance xlApp2 holds the
    ''' workbook while it is filled, and the saved file is then shown in a separate instance p.
    ''' </summary>
    Sub DK_DATAGRIDVIEW_TO_XML_EXCEL(ByVal DWV As DataGridView, FileName As String)
        Dim Filepath2 As String = ""
        Try
            Dim p As Excel.Application = Nothing
            Dim otherBooks As Excel.Workbooks = Nothing
            Dim newBook As Excel.Workbook = Nothing
            Dim xlApp2 As Excel.Application
            Dim xlBook2 As Workbook
            Dim xlSheet2 As Worksheet
            Dim misValue As Object = System.Reflection.Missing.Value
            Dim i As Integer = 0
            Dim j As Integer = 0
            xlApp2 = New Excel.Application
            xlBook2 = xlApp2.Workbooks.Add(misValue)
            xlSheet2 = CType(xlBook2.Sheets("sheet1"), Worksheet)

            '  #>> DATAGRID VIEW CREATED
            Dim RangeBorder As Excel.Range = xlSheet2.Range("A1", "A1")
            RangeBorder = xlSheet2.UsedRange

            ' On a fresh sheet UsedRange is just A1, so Cells(3, 3) relative to it is C3, and only
            ' that one cell gets a continuous border of weight 2.
            Dim cell As Excel.Range = CType(RangeBorder.Cells(3, 3), Excel.Range)
            Dim border As Global.Microsoft.Office.Interop.Excel.Borders = cell.Borders
            border.LineStyle = Global.Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            border.Weight = 2.0

            '- EXCEL COLUMN NAME VARIABLE
            Dim Temp_Letter1_Name As Integer = 0
            Dim Temp_Letter2_Name As Integer = 0
            Dim Temp_Weight As Double = 0
            Dim FinalFilepath As String
            ' The grid's last row is never exported. A grid with fewer than two rows makes this
            ' loop empty, so not even the headers are written.
            For i = 0 To DWV.RowCount - 2
                For j = 0 To DWV.ColumnCount - 1

                    '- COLUMN HEADER
                    If i = 0 Then
                        xlSheet2.Cells(i + 1, j + 1) = DWV.Columns(j).HeaderText

                        '- COLUMN NAME GENRATE
                        If Temp_Letter2_Name = 0 Then
                            xlSheet2.Columns(Chr(65 + Temp_Letter1_Name) + ":" + Chr(65 + Temp_Letter1_Name)).ColumnWidth = Math.Round(DWV.Columns(j).Width / 10, 2)
                        Else
                            xlSheet2.Columns(Chr(65 + (Temp_Letter2_Name - 1)) + Chr(65 + Temp_Letter1_Name) + ":" + Chr(65 + (Temp_Letter2_Name - 1)) + Chr(65 + Temp_Letter1_Name)).ColumnWidth = Math.Round(DWV.Columns(j).Width / 10, 2)
                        End If

                        Temp_Letter1_Name = Temp_Letter1_Name + 1

                        ' After Z, Letter1 goes back to 0 and the first letter moves forward, so
                        ' column 27 becomes AA.
                        If Temp_Letter1_Name = 26 Then
                            Temp_Letter1_Name = 0
                            Temp_Letter2_Name = Temp_Letter2_Name + 1
                        End If
                        '- COLUMN NAME GENRATE
                    End If

                    ' DBNull cells are skipped, which leaves the Excel cell empty.
                    If IsDBNull(DWV(j, i).Value) = False Then
                        If IsNumeric(DWV(j, i).Value) = True Then
                            ' Thousands separators are removed before Val, so "1,234.50" is stored
                            ' as the number 1234.5.
                            xlSheet2.Cells(i + 2, j + 1) = Val(DWV(j, i).Value.ToString.Replace(",", ""))
                        ElseIf IsDate(DWV(j, i).Value) = True Then
                            ' The leading apostrophe makes Excel keep the date exactly as the
                            ' grid's text instead of converting it to a date serial.
                            xlSheet2.Cells(i + 2, j + 1) = "'" & DWV(j, i).Value
                        Else
                            xlSheet2.Cells(i + 2, j + 1) = DWV(j, i).Value
                        End If
                    Else

                    End If
                Next
            Next
            ' When the dialog is not confirmed, the returned value is Desktop_Direcotry itself,
            ' and nothing is saved.
            FinalFilepath = SaveFileNameLocation_Excel(FileName)
            If StrComp(FinalFilepath, Desktop_Direcotry) = 0 Then Exit Sub

            Filepath2 = FinalFilepath
            xlSheet2.SaveAs(FinalFilepath)

            ' A new visible instance opens the saved file for the user, because the building
            ' instance xlApp2 is quit below.
            p = New Excel.Application
            p.Visible = True
            otherBooks = p.Workbooks
            newBook = otherBooks.Open(FinalFilepath, , False)
            xlBook2.Close()

            ' When AttachedFile_Module holds "1" the file is only saved, and the viewer is closed
            ' again. This check has to come before the path is stored into the same variable
            ' below.
            If Val(AttachedFile_Module) = 1 Then
                newBook.Close()
                p.Quit()
            End If
            xlApp2.Quit()

            ' The caller can read the saved path from AttachedFile_Module once this method
            ' returns.
            AttachedFile_Module = FinalFilepath
            releaseObject(xlApp2)
            releaseObject(xlBook2)
            releaseObject(xlSheet2)
        Catch gal As Exception
            MsgBox("GRIDVIEW GENERATE ERROR " & gal.Message & vbNewLine & Filepath2)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the plain export, but also copies each header's and each non-null cell's
    ''' background colour and draws a thin border around each of those cells.
    ''' </summary>
    Sub FORMAT_DATAGRIDVIEW_TO_XML_EXCEL(ByVal DWV As DataGridView, FileName As String)
        Dim Filepath2 As String = ""
        Try
            Dim p As Excel.Application = Nothing
            Dim otherBooks As Excel.Workbooks = Nothing
            Dim newBook As Excel.Workbook = Nothing
            Dim xlApp2 As Excel.Application
            Dim xlBook2 As Workbook
            Dim xlSheet2 As Worksheet
            Dim misValue As Object = System.Reflection.Missing.Value
            Dim i As Integer = 0
            Dim j As Integer = 0
            xlApp2 = New Excel.Application
            xlBook2 = xlApp2.Workbooks.Add(misValue)
            xlSheet2 = CType(xlBook2.Sheets("sheet1"), Worksheet)

            '  #>> DATAGRID VIEW CREATED
            Dim RangeBorder As Excel.Range = xlSheet2.Range("A1", "A1")
            RangeBorder = xlSheet2.UsedRange

            Dim cell As Excel.Range = CType(RangeBorder.Cells(3, 3), Excel.Range)
            Dim border As Global.Microsoft.Office.Interop.Excel.Borders = cell.Borders

            border.LineStyle = Global.Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
            border.Weight = 1.0

            Dim FIRST_COL_ADDRESS As String = ""
            Dim LAST_COL_ADDRESS As String = ""

            '- EXCEL COLUMN NAME VARIABLE
            Dim Temp_Letter1_Name As Integer = 0
            Dim Temp_Letter2_Name As Integer = 0
            Dim Temp_Weight As Double = 0

            Dim HEADER_BACK_COLOR As System.Drawing.Color = Color.Red

            Dim FinalFilepath As String
            For i = 0 To DWV.RowCount - 2
                For j = 0 To DWV.ColumnCount - 1
                    '- COLUMN HEADER
                    If i = 0 Then
                        xlSheet2.Cells(i + 1, j + 1) = DWV.Columns(j).HeaderText

                        '- COLUMN NAME GENRATE
                        If Temp_Letter2_Name = 0 Then
                            xlSheet2.Columns(Chr(65 + Temp_Letter1_Name) + ":" + Chr(65 + Temp_Letter1_Name)).ColumnWidth = Math.Round(DWV.Columns(j).Width / 10, 2)
                        Else
                            xlSheet2.Columns(Chr(65 + (Temp_Letter2_Name - 1)) + Chr(65 + Temp_Letter1_Name) + ":" + Chr(65 + (Temp_Letter2_Name - 1)) + Chr(65 + Temp_Letter1_Name)).ColumnWidth = Math.Round(DWV.Columns(j).Width / 10, 2)
                        End If

                        Temp_Letter1_Name = Temp_Letter1_Name + 1

                        If Temp_Letter1_Name = 26 Then
                            Temp_Letter1_Name = 0
                            Temp_Letter2_Name = Temp_Letter2_Name + 1
                        End If
                        '- COLUMN NAME GENRATE

                        FIRST_COL_ADDRESS = EXCEL_Cell_Address(j + 1, i + 1)
                        LAST_COL_ADDRESS = EXCEL_Cell_Address(j + 1, i + 1)

                        RangeBorder = xlSheet2.Range(FIRST_COL_ADDRESS, LAST_COL_ADDRESS)

                        HEADER_BACK_COLOR = DWV.Columns(j).HeaderCell.Style.BackColor
                        ' Named colours such as Color.Red are kept. Color.Empty from an unset
                        ' style, or a colour built with FromArgb, is not a known colour and
                        ' becomes white.
                        If HEADER_BACK_COLOR.IsKnownColor = False Then
                            HEADER_BACK_COLOR = Color.White
                        End If

                        ' ColorTranslator.ToOle produces the BGR integer that Excel's
                        ' Interior.Color expects.
                        RangeBorder.Interior.Color = ColorTranslator.ToOle(HEADER_BACK_COLOR)

                        cell = CType(RangeBorder.Cells(j + 1, i + 1), Excel.Range)
                        RangeBorder.BorderAround(XlLineStyle.xlContinuous, XlBorderWeight.xlThin, XlColorIndex.xlColorIndexAutomatic, XlColorIndex.xlColorIndexAutomatic)

                    End If

                    ' Background and border are applied only to cells that hold a value, so DBNull
                    ' cells stay blank and without a border.
                    If IsDBNull(DWV(j, i).Value) = False Then
                        If IsNumeric(DWV(j, i).Value) = True Then
                            xlSheet2.Cells(i + 2, j + 1) = Val(DWV(j, i).Value.ToString.Replace(",", ""))
                        ElseIf IsDate(DWV(j, i).Value) = True Then
                            xlSheet2.Cells(i + 2, j + 1) = "'" & DWV(j, i).Value
                        Else
                            xlSheet2.Cells(i + 2, j + 1) = DWV(j, i).Value
                        End If

                        FIRST_COL_ADDRESS = EXCEL_Cell_Address(j + 1, i + 2)
                        LAST_COL_ADDRESS = EXCEL_Cell_Address(j + 1, i + 2)

                        RangeBorder = xlSheet2.Range(FIRST_COL_ADDRESS, LAST_COL_ADDRESS)

                        ' The colour comes from the cell's own Style, not from inherited row or
                        ' column styles.
                        HEADER_BACK_COLOR = DWV(j, i).Style.BackColor

                        cell = CType(RangeBorder.Cells(j + 1, i + 2), Excel.Range)
                        RangeBorder.BorderAround(XlLineStyle.xlContinuous, XlBorderWeight.xlThin, XlColorIndex.xlColorIndexAutomatic, XlColorIndex.xlColorIndexAutomatic)

                        If HEADER_BACK_COLOR.IsKnownColor = False Then
                            HEADER_BACK_COLOR = Color.White
                        End If

                        RangeBorder.Interior.Color = ColorTranslator.ToOle(HEADER_BACK_COLOR)

                    Else

                    End If

                Next
            Next
            FinalFilepath = SaveFileNameLocation_Excel(FileName)
            If StrComp(FinalFilepath, Desktop_Direcotry) = 0 Then Exit Sub
            Filepath2 = FinalFilepath

            xlSheet2.SaveAs(FinalFilepath)

            p = New Excel.Application
            p.Visible = True
            otherBooks = p.Workbooks
            newBook = otherBooks.Open(FinalFilepath, , False)
            xlBook2.Close()

            If Val(AttachedFile_Module) = 1 Then
                newBook.Close()
                p.Quit()
            End If
            xlApp2.Quit()

            AttachedFile_Module = FinalFilepath
            releaseObject(xlApp2)
            releaseObject(xlBook2)
            releaseObject(xlSheet2)
        Catch gal As Exception
            MsgBox("GRIDVIEW GENERATE ERROR " & gal.Message & vbNewLine & Filepath2)
        End Try
    End Sub

    ''' <summary>
    ''' Releases one COM reference so the Excel process can exit, then forces a garbage collection
    ''' in every case, including when the release throws.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            ' The parameter is ByVal, so this assignment clears only the local copy, not the
            ' caller's variable.
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Converts a 1-based column and row into an A1-style address with one or two letters. For
    ''' example, (3, 5) gives "C5", (27, 2) gives "AA2" and (52, 1) gives "AZ1".
    ''' </summary>
    Function EXCEL_Cell_Address(ByVal Colv As Integer, ByVal Rowv As Integer) As Object
        EXCEL_Cell_Address = ""

        Dim CVALUE As Decimal
        Dim remvalue As Integer

        ' The division is floating-point, so column 52 gives 51 / 26 ≈ 1.96. A value below 1 means
        ' the column needs only a single letter (columns 1 to 26).
        CVALUE = (CDec((Colv - 1) / 26))
        remvalue = (Colv Mod 26)

        Dim NewCellAddress As String = ""

        If CVALUE < 1 Then
            ' A remainder of 0 means the column is a multiple of 26, so its last letter is Z.
            If remvalue = 0 Then
                NewCellAddress = "Z" & Rowv
            Else
                NewCellAddress = Chr(remvalue + 64) & Rowv
            End If
        ElseIf CVALUE >= 1 And CVALUE < 677 Then
            ' Flooring the quotient gives the first letter. Column 53 gives 52 / 26 = 2, so "B",
            ' and remainder 1 gives "A", making "BA".
            CVALUE = Math.Floor(CVALUE)
            If remvalue = 0 Then
                NewCellAddress = Chr(CVALUE + 64) & "Z" & Rowv
            Else
                NewCellAddress = Chr(CVALUE + 64) & Chr(remvalue + 64) & Rowv
            End If
        Else
            ' A quotient of 677 or more returns an empty address.
            NewCellAddress = ""
        End If

        EXCEL_Cell_Address = NewCellAddress
        Return EXCEL_Cell_Address
    End Function

    ''' <summary>
    ''' Returns Desktop_Direcotry unless the user confirms the dialog, so callers compare against
    ''' that value to detect a cancel.
    ''' </summary>
    Function SaveFileNameLocation_Excel(ByVal FileName As String) As Object
        SaveFileNameLocation_Excel = Desktop_Direcotry
        Dim SFD As New SaveFileDialog
        SFD.FileName = FileName
        SFD.InitialDirectory = Desktop_Direcotry
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        SFD.RestoreDirectory = True
        SFD.Filter = "Excel files (*.xlsx)|*.xlsx"
        If SFD.ShowDialog = DialogResult.OK Then
            SaveFileNameLocation_Excel = SFD.FileName
        End If
        Return SaveFileNameLocation_Excel
    End Function

    ''' <summary>
    ''' Splits the amount at the decimal point and spells the whole part with its currency word,
    ''' then spells the fraction's digits as a whole number with the sub-unit word. For example,
    ''' "12.50" with "$" gives Twelve Dollars Fifty Cents.
    ''' </summary>
    Public Function wordinrupeesandpaise(ByVal Numrupee As String, currencym As String) As String
        wordinrupeesandpaise = ""
        Dim x As String
        x = Numrupee
        Dim words() As String
        Dim length As Integer

        ' Only the first two parts are used. The fraction is read as an integer, so "12.5" spells
        ' its fraction as Five.
        words = x.Split("."c)
        Dim word As String

        length = 0
        For Each word In words
            If length = 0 Then
                wordinrupeesandpaise = wordinrupees(word, currencym)
            ElseIf length = 1 Then
                If StrComp(currencym, "$") = 0 Or StrComp(currencym, "€") = 0 Then
                    wordinrupeesandpaise = " " & wordinrupeesandpaise & wordinrupees(word, "") & "Cents "
                ElseIf StrComp(currencym, "£") = 0 Then
                    wordinrupeesandpaise = " " & wordinrupeesandpaise & wordinrupees(word, "") & "Pennys "
                ElseIf StrComp(currencym, "¥") = 0 Then
                    wordinrupeesandpaise = " " & wordinrupeesandpaise & wordinrupees(word, "") & "Sens  "
                Else
                    ' For any other currency string, "Paise" is placed before the fraction's words
                    ' rather than after them.
                    wordinrupeesandpaise = " " & wordinrupeesandpaise & "Paise" & wordinrupees(word, "")
                End If
            End If
            length = length + 1
        Next
        Return wordinrupeesandpaise
    End Function

    ''' <summary>
    ''' Spells the integer part of the number from its most significant digit down, using Indian
    ''' grouping: units, hundreds, thousands, lakhs, crores. For example, 125000 gives One Lakh(S),
    ''' then Twenty Five Thousand.
    ''' </summary>
    Public Function wordinrupees(ByVal Numrupee As String, currencym As String) As String
        wordinrupees = ""
        Dim Orig, OneOne, OneTen, Hundred As String
        Dim H, NumLen, x As Double
        Dim Rupee As Double = Int(Numrupee)
        ' These are fixed-width lookup strings, 5 characters per entry in OneOne and about 10 in
        ' the others; Mid extracts an entry and Trim removes the padding.
        OneOne = "One  Two  ThreeFour Five Six  SevenEightNine Ten"
        OneTen = "Ten       Eleven    Twelve    Thirteen  Fourteen  Fifteen   Sixteen   Seventeen Eighteen  Nineteen  "
        Hundred = "             Twenty    Thirty    Forty     Fifty     Sixty    Seventy   Eighty    Ninety      "
        Orig = "                    Hundred   Thousand  Thousand  Lakh(S)   Lakhs     Crore(S)  Crores    "
        ' NumLen is the count of digits still to be spelled, and it also selects which group label
        ' applies.
        NumLen = Len(Trim(Str(Rupee)))

        Dim L1 As Double = 0
        H = 1
        While (NumLen >= 1)
            Dim Quotient As Double
            ' Lengths 2, 5, 7 and 9 start a two-digit group (tens, ten-thousands, ten-lakhs,
            ' ten-crores), so two digits are read together.
            If (NumLen = 5 Or NumLen = 7 Or NumLen = 9 Or NumLen = 2) Then
                x = Int(Rupee \ (10 ^ (NumLen - 2)))
                ' Values from 10 to 19 use the teen words. For example, x = 15 takes Mid(OneTen,
                ' 51, 10), which is "Fifteen".
                If (x < 20 And x <> 0 And x > 9) Then
                    wordinrupees = wordinrupees & " " & Trim(Mid(OneTen, (x - 10) * 10 + 1, 10))
                Else
                    L1 = Int(x \ 10)
                    If Not L1 = 0 Then
                        ' The offset lands a few spaces before each word. For example, L1 = 2
                        ' takes Mid(Hundred, 10, 10), which trims to "Twenty".
                        wordinrupees = wordinrupees & " " & Trim(Mid(Hundred, (L1 - 1) * 10, 10))
                    End If
                    Quotient = (x \ 10)
                    L1 = x - (Quotient * 10)
                    If Not L1 = 0 Then
                        wordinrupees = wordinrupees & " " & Trim(Mid(OneOne, (L1 - 1) * 5 + 1, 5))
                    End If
                End If
                If Not (x = 0) Then
                    ' NumLen 5 reads offset 39, which is "Thousand", 7 reads "Lakhs" and 9 reads
                    ' "Crores". NumLen 2 reads only blanks, so the tens position adds no label.
                    wordinrupees = wordinrupees & " " & Trim(Mid(Orig, (NumLen - 1) * 10 - 1, 10))
                End If
                NumLen = NumLen - 2
                ' The two spelled digits are removed from Rupee. Because NumLen still drops by 2,
                ' a zero group that follows, as in 105000, keeps its correct position.
                Quotient = Rupee \ (10 ^ (NumLen))
                Rupee -= Quotient * (10 ^ (NumLen))
            Else
                ' All other lengths take a single digit. The label offset (NumLen - 1) * 10 gives
                ' "Hundred" at 3, "Thousand" at 4, "Lakh(S)" at 6 and "Crore(S)" at 8.
                x = Int(Rupee \ 10 ^ (NumLen - 1))
                If Not x = 0 Then
                    wordinrupees = wordinrupees & " " & Trim(Mid(OneOne, (x - 1) * 5 + 1, 5))
                    If Not (NumLen - 1) = 0 Then
                        wordinrupees = wordinrupees & " " & Trim(Mid(Orig, (NumLen - 1) * 10, 10))
                    End If
                End If
                NumLen = NumLen - 1
                Quotient = (Rupee \ (10 ^ (NumLen)))
                Rupee = Rupee - Quotient * (10 ^ (NumLen))
            End If
        End While
        ' Zero spells as " Zero " and gets no currency word.
        If (wordinrupees = "") Then
            wordinrupees = " Zero "
        Else
            If StrComp(currencym, "$") = 0 Then
                wordinrupees = " " & wordinrupees & " Dollars "
            ElseIf StrComp(currencym, "€") = 0 Then
                wordinrupees = " " & wordinrupees & " Euro "
            ElseIf StrComp(currencym, "£") = 0 Then
                wordinrupees = " " & wordinrupees & " Pounds "
            ElseIf StrComp(currencym, "¥") = 0 Then
                wordinrupees = " " & wordinrupees & " Yens "
            Else
                wordinrupees = " " & wordinrupees & " "
            End If
        End If
        Return wordinrupees
    End Function

    ''' <summary>
    ''' CreateDirectory also creates any missing parent folders along the path.
    ''' </summary>
    Sub DKCreateFolder(ByVal YourPath As String)
        If Not System.IO.Directory.Exists(YourPath) Then
            System.IO.Directory.CreateDirectory(YourPath)
        End If
    End Sub

    ''' <summary>
    ''' Passes the sender's ToString text on as the menu choice.
    ''' </summary>
    Public Sub windowNewMenu_Inv_Click(sender As Object, e As EventArgs)
        MenuStripCall_Inventory_Main(sender.ToString())
    End Sub

    Public Sub MenuStripCall_Inventory_Main(ByVal StringValue As String)
    End Sub

    Public Sub windowNewMenu_Click(sender As Object, e As EventArgs)
        MenuStripCall_Transaction_Main(sender.ToString())
    End Sub

    ''' <summary>
    ''' The title is stored before MainSelectShow(1) runs, so it is already set during that call.
    ''' </summary>
    Public Sub MenuStripCall_Transaction_Main(ByVal StringValue As String)
        Transaction_Title_Module = StringValue
        MainSelectShow(1)
    End Sub

End Module
