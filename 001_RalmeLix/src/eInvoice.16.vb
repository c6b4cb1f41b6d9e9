' Renders the form's current document into a PdfSharp PDF, saves it under a month folder and shows
' it in the form's browser panel. An outer loop makes five passes and prints each checked copy
' kind once. An inner loop draws one page per pass. Each page gets the item rows of
' De_Item_Main_Generator_DG, placed and formatted by De_Itm_Pr_DataGridView, then the elements
' listed in De_PrintSetup_Main_DataGridView1. Form-level fields AutoSlNo, PrintPageNo and
' PrintMaxPage carry the next item row and the page numbering from page to page. Whether a page
' ends its copy decides which setup elements appear on it.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports QRCoder
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO.Ports

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Way = 1 lays a rotated "Print View Copy" watermark on every page; any other value draws the
    ''' same pages without it. The method returns nothing. Its results are the saved PDF, the path
    ''' text placed in FileName_LB, SupportDocumnet_CBx and FileName_Signed, and the view panel
    ''' brought forward. It reads the form's grids and text boxes as they stand, so they must be
    ''' filled before it is called.
    ''' </summary>
    Private Sub Print_PDF_Document(Way As Integer)
        ' The title stored in the PDF's document info is "Document of " followed by the screen
        ' title in Current_Master.
        Dim document As PdfDocument = New PdfDocument()
        document.Info.Title = "Document of " & Current_Master.Text
        ' The first page is created up front and is used by the first copy; each later copy and
        ' each overflow page adds its own page further down.
        Dim pdfPage As PdfPage = document.AddPage()
        Dim gfx As XGraphics = XGraphics.FromPdfPage(pdfPage)
        Dim MyPen As XPen = New XPen(XColor.FromArgb(0, 0, 0))

        Dim trg_W As Double = XUnit.FromPresentation(780)
        Dim tf As XTextFormatter = New XTextFormatter(gfx)
        ' Every page added in this method gets A4 size and the orientation from
        ' LandScape2_CheckBox, so all pages of all copies share one shape.
        pdfPage.Size = PageSize.A4
        If LandScape2_CheckBox.Checked = True Then
            pdfPage.Orientation = PageOrientation.Landscape
        Else
            pdfPage.Orientation = PageOrientation.Portrait
        End If
        Dim Pdf_X As Double = XUnit.FromPresentation(300)
        Dim Pdf_Y As Double = XUnit.FromPresentation(300)
        Dim Pdf_W As Double = XUnit.FromPresentation(300)
        Dim Pdf_H As Double = XUnit.FromPresentation(100)
        ' Default font until a grid row names a recognised style. A style text outside the known
        ' list leaves the previous row's font in place, so a font can carry over from one element
        ' to the next.
        Dim arialprn As XFont = New XFont("Verdana", 10, XFontStyleEx.Bold)
        Dim TextRect As XRect = New XRect(10, 10, Pdf_W, Pdf_H)
        Dim ik As Integer = 4
        ' FlagBreak stays 0 here, so the two "Add Iteam+AddedRow" placement rules below add the
        ' same offset as "Add Iteam Row End Value".
        Dim FlagBreak As Integer = 0
        Dim lk As Integer = 0
        Dim j As Integer = 0

        Dim txt_2 As String = "Sample Text"
        Dim SizeFactor As Integer = 0
        j = j + 1
        Dim txt_3 As String = "Draw text in a rectangle by passing a RectF to the DrawString method."
        'Instantiation of true type font.
        Dim drawFont As Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, GraphicsUnit.Point)
        Dim tfrecn As Rectangle
        Dim tfFlags As TextFormatFlags
        Try
            tfrecn = New Rectangle(30, 25, 200, 122)
            tfFlags = TextFormatFlags.TextBoxControl
        Finally
            drawFont.Dispose()
        End Try

        Dim X_pos, Y_pos, Line_1, Line_2 As Integer
        Dim PrintX_Pos, PrintY_Pos, PrintW, PrintH As Integer
        Dim StringMasterDataValue As String
        Dim Fontsize As Integer
        Dim Popup_Font_Style, FontName As String
        Dim Top_BottomDet_Adjust As Integer
        Dim BodyRowAdjust As Integer
        Dim ItemPrint_Flag, FirstCopy_Flag As Integer
        Dim Original_Done, Duplicate_Done, Triplicate_Done, Transporter_Done, Extra_Done As Integer
        Dim j_y, y_Rect_pos, cntitem_head, cntThis_FFTT As Integer
        Dim JK_Y_pos, PrintY_Flag, RowNoAdd_Flag, add_y_pos As Integer
        Dim V_Before_Print, cntthis_post_fix_string As String
        Dim imageFilePath As String
        Dim cntThisPrOpYes As Integer

        Dim Total_tf As Double = Val(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Save.Name).Value)

        'This is the font for the manual drawing of rectangle.
        Dim drawFont_y As New Font("Arial", 25)

        'This is brush is used for drawing the text on control.
        Dim drawBrush As New SolidBrush(Color.Black)

        'This is the brush that is used for filling the rectangle.
        Dim drawBrush_y As New SolidBrush(Color.Black)
        Dim Rect_Brush As New SolidBrush(Color.Blue)
        'This is the pen that is used for drawing rectangle and setting the size.
        Dim drawPen As New Pen(Color.Blue, 1)

        Dim rect_pos_y As New PointF(100, 100)
        Dim drawFormat As New StringFormat()
        drawFormat.FormatFlags = StringFormatFlags.NoClip
        X_pos = 17
        Y_pos = X_pos
        Line_1 = 0
        Line_2 = 23
        PrintX_Pos = 0
        PrintY_Pos = 0
        PrintW = 0
        PrintH = 0
        StringMasterDataValue = ""
        Dim Rect_X_Pos As Single = 500
        Dim Rect_Y_Pos As Single = X_pos + 5
        Dim MyCellCenterStringFormat As New StringFormat
        Dim Rect_W_len As Single = 315
        Dim Rect_H_len As Single = 40
        Dim rect_y As RectangleF = New RectangleF(Rect_X_Pos, Rect_Y_Pos, Rect_W_len, Rect_H_len)
        MyCellCenterStringFormat.Alignment = StringAlignment.Center

        Fontsize = 10
        Popup_Font_Style = "Regular"
        FontName = "Calibri"
        ' Printer setup offsets added to every element's X and Y. Val reads the leading number of
        ' the text and gives 0 for blank or non-numeric text, so an empty box means no shift.
        Dim Left_Adjust As Integer = Val(De_PrintSetup_Left.Text)
        Dim Top_Top_Adjust As Integer = Val(De_PrintSetup_Top.Text)
        drawFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft
        drawFont_y = New Font("Calibri", 10, FontStyle.Regular)

        rect_pos_y = New PointF(785, (4))
        drawFormat.FormatFlags = StringFormatFlags.NoClip

        rect_y = New RectangleF(Rect_X_Pos, Rect_Y_Pos, Rect_W_len, Rect_H_len)

        drawBrush_y = New SolidBrush(Color.White)
        drawFont_y = New Font("Eras Bold ITC", 22, FontStyle.Bold)

        ' Black pen 0.5 wide; it is rebuilt with the configured width before each rectangle or
        ' line is drawn.
        Dim MyPen_y As XPen = New XPen(XColors.Black, 0.5)
        Dim textBrush As New SolidBrush(Color.Blue)
        Dim Rect_y1 As New Rectangle(Rect_X_Pos, Rect_Y_Pos, Rect_W_len, 40)
        Dim Rect_Bg_Color, Rect_Font_Color As String
        Rect_Font_Color = "#000000"
        Rect_Bg_Color = "#FFFFFF"
        Top_BottomDet_Adjust = 0
        Rect_Font_Color = "#000000"
        ' ConvertToRbg is called with a "#RRGGBB" string before ARed, AGreen and ABlue are read
        ' for a brush, so each brush takes the colour of the string converted just before it. Here
        ' both brushes become black.
        ConvertToRbg(Rect_Font_Color)
        Dim tBrush As XBrush = New XSolidBrush(XColor.FromArgb(ARed, AGreen, ABlue))
        ' Rect_tBrush is built only here, and every item cell later in the method is drawn with
        ' it.
        Dim Rect_tBrush As XBrush = New XSolidBrush(XColor.FromArgb(ARed, AGreen, ABlue))

        Rect_Font_Color = "#000000"
        ConvertToRbg(Rect_Font_Color)

        ' Alpha 1 out of 255 makes this border pen and fill brush all but invisible. Each setup
        ' element resets them to alpha 0, and only a "Rectangle_Text" border or a colour column
        ' gives them a visible colour.
        Dim pBrush As XPen = New XPen(XColor.FromArgb(1, 0, 0, 0))
        Dim Cell_Brush As XBrush = New XSolidBrush(XColor.FromArgb(1, 0, 0, 0))

        'Step-1: Do Total Page Escapade
        PrintPageNo = PrintPageNo + 1
        ' PrintPageNo_LB is set here and again at the start of every page, so each
        ' Print_PageNo element prints the number of the page it is on.
        Me.PrintPageNo_LB.Text = PrintPageNo
        Dim V_str1 As String = ""
        Dim Challan_Fr_X_Pos As Integer = X_pos + 100
        BodyRowAdjust = 0
        ' De_Add_Gap_LB holds how many row gaps the next item row takes. It starts at 1 and is put
        ' back to 1 after each row, so a larger value set during a row lasts for that row only.
        De_Add_Gap_LB.Text = 1
        ' ItemPrint_Flag stays 0 in this method, so the item-column loop below runs for every item
        ' row.
        ItemPrint_Flag = 0
        FirstCopy_Flag = 0
        ' One done flag per copy kind. A kind is printed on the first pass that finds its box
        ' checked and its flag still 0.
        Original_Done = 0
        Duplicate_Done = 0
        Triplicate_Done = 0
        Transporter_Done = 0
        Extra_Done = 0
        Dim WaterMark_Font As XFont = New XFont("Verdana", 50, XFontStyleEx.Bold)
        Dim WM_Angle As Integer = -60
        Dim WM_Y As Integer = 250
        Dim WM_X As Integer = -350
        Dim WM_Gap As Integer = 150
        ' Counts passes of the copy loop. The loop stops after the fifth pass, matching the five
        ' copy kinds, so each checked kind gets one pass.
        Dim Copy_Count As Integer = 1

        ' For example, with Original and Triplicate checked, pass 1 prints the original, pass 2
        ' the triplicate, and passes 3 to 5 find nothing left and draw nothing. If no box is
        ' checked, the saved PDF holds only the empty first page.
        Do
            ' BodyRowAdjust doubles as the page-loop signal: 0 means another page must be drawn
            ' for this copy, and 1 means the copy is finished. Starting at 1 means a pass that
            ' finds no copy kind skips the page loop.
            BodyRowAdjust = 1
            HEADITEM_PRINT = 0
            X_pos = Y_pos
            ' The chain takes the first checked kind that is not yet done. It marks that kind,
            ' clears BodyRowAdjust to start the page loop, and puts the kind's caption into
            ' PrintCopy_LB for "Print_Copy" elements.
            If De_Prn_Original.Checked = True And Original_Done = 0 Then
                Original_Done = 1
                BodyRowAdjust = 0
                PrintCopy_LB.Text = De_Prn_Original_TextBox.Text
            ElseIf De_Prn_Duplicate.Checked = True And Duplicate_Done = 0 Then
                Duplicate_Done = 1
                BodyRowAdjust = 0
                PrintCopy_LB.Text = De_Prn_Duplicate_TextBox.Text
            ElseIf De_Prn_Triplicate.Checked = True And Triplicate_Done = 0 Then
                Triplicate_Done = 1
                BodyRowAdjust = 0
                PrintCopy_LB.Text = De_Prn_Triplicate_TextBox.Text
            ElseIf De_Prn_Transporter.Checked = True And Transporter_Done = 0 Then
                Transporter_Done = 1
                BodyRowAdjust = 0
                PrintCopy_LB.Text = De_Prn_Transporter_TextBox.Text
            ElseIf De_Prn_Extra.Checked = True And Extra_Done = 0 Then
                Extra_Done = 1
                BodyRowAdjust = 0
                PrintCopy_LB.Text = De_Prn_Extra_TextBox.Text
            End If
            If BodyRowAdjust = 0 Then
                ' The first copy draws on the page already created at the top; every later copy
                ' starts a fresh page and restarts its numbering and item position.
                If FirstCopy_Flag = 0 Then
                    FirstCopy_Flag = 1
                Else
                    ' Resets for a new copy: page count 1, page number 1, and AutoSlNo 0 so item
                    ' rows start again at the first grid row.
                    PrintMaxPage = 1
                    ' Index of the last item row; the grid's final row is left out here, as in the
                    ' item loop.
                    PrintTotalRow = De_Item_Main_Generator_DG.Rows.Count - 2
                    PrintPageNo = 1
                    AutoSlNo = 0
                    pdfPage = document.AddPage()
                    pdfPage.Size = PageSize.A4
                    If LandScape2_CheckBox.Checked = True Then
                        pdfPage.Orientation = PageOrientation.Landscape
                    Else
                        pdfPage.Orientation = PageOrientation.Portrait
                    End If
                    gfx = XGraphics.FromPdfPage(pdfPage)
                    tf = New XTextFormatter(gfx)
                End If
            End If

            ' One iteration per page of the current copy; the loop ends through the Exit Do
            ' further down once all item rows have fitted.
            Do While BodyRowAdjust = 0
                Me.PrintPageNo_LB.Text = PrintPageNo
                ' The watermark is drawn before anything else on the page, so all later text and
                ' lines paint over it.
                If Way = 1 Then
                    WM_Y = 250
                    ' RotateTransform turns the coordinate frame about the page's top-left origin,
                    ' so the positions below are in the rotated frame: four lines start at X -350
                    ' and Y 250, 400, 550 and 700.
                    gfx.RotateTransform(WM_Angle)
                    gfx.DrawString("Print View Copy", WaterMark_Font, XBrushes.WhiteSmoke, New XPoint(WM_X, WM_Y))
                    WM_Y = WM_Y + WM_Gap
                    gfx.DrawString("Print View Copy", WaterMark_Font, XBrushes.WhiteSmoke, New XPoint(WM_X, WM_Y))
                    WM_Y = WM_Y + WM_Gap
                    gfx.DrawString("Print View Copy", WaterMark_Font, XBrushes.WhiteSmoke, New XPoint(WM_X, WM_Y))
                    WM_Y = WM_Y + WM_Gap
                    gfx.DrawString("Print View Copy", WaterMark_Font, XBrushes.WhiteSmoke, New XPoint(WM_X, WM_Y))
                    WM_Y = WM_Y + WM_Gap
                    ' Rotating back by the same angle restores the unrotated frame before the page
                    ' content is drawn.
                    gfx.RotateTransform(WM_Angle * -1)
                End If

                ' Assumes this page is the last for the copy; the cutoff test below clears it to 0
                ' when rows remain.
                BodyRowAdjust = 1
                ' X_pos serves as the vertical cursor for item rows. It starts at the configured
                ' item start position and grows by the row gap after each item row.
                X_pos = Val(De_ItemPrintStart_TB.Text)

                j_y = 0
                y_Rect_pos = 500
                cntitem_head = 0
                cntThis_FFTT = 0

                ' MaxVal keeps the first item row of this page; the "First Page" rule below tests
                ' it against 0.
                Dim MaxVal As Integer = AutoSlNo

                ' Starts from the row where the previous page stopped (AutoSlNo) and stops at
                ' Count - 2, so the grid's last row is never printed. With 12 grid rows, item rows
                ' 0 to 10 are printed.
                For X_Row As Integer = MaxVal To De_Item_Main_Generator_DG.Rows.Count - 2
                    ' Reset per item row before the column loop; inside it,
                    ' CheckColoumWithRateandQty sets it per column, and a column is drawn only
                    ' when it returns 1.
                    RateQtyAmtUnit = 0
                    If X_Row = 0 And HEADFFTT_COUNT <> 0 Then
                    End If
                    If RateQtyAmtUnit = 1 Or ItemPrint_Flag = 0 Then
                        For j = 0 To De_Itm_Pr_DataGridView.Rows.Count - 2
                            ' Only layout rows whose PrintYesNo cell is "YES" become printed
                            ' columns; the others are passed over.
                            If StrComp("YES", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_PrintYesNo.Name).Value) = 0 Then
                                'page width for Select for print
                                Rect_X_Pos = De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_X.Name).Value + (Left_Adjust)
                                ' Row Y is the item cursor plus the top offset plus the Val of the
                                ' Display cell. Text such as "FFTT" gives Val 0, so a marker in
                                ' that cell adds no shift.
                                Rect_Y_Pos = (X_pos + Top_Top_Adjust) + Val(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Display.Name).Value)
                                Rect_W_len = De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_W.Name).Value
                                Rect_H_len = De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_H.Name).Value

                                ' Both helpers take the item row and the layout row. The first
                                ' gives the 1 or 0 that decides whether the column is drawn for
                                ' this item, and the second returns the column's text.
                                RateQtyAmtUnit = CheckColoumWithRateandQty(X_Row, (j))
                                StringMasterDataValue = GetValueforItemRow(X_Row, (j))

                                rect_y = New RectangleF(Rect_X_Pos, Rect_Y_Pos, Rect_W_len, Rect_H_len)
                                drawBrush_y = New SolidBrush(Color.White)
                                ' Font size and name come from the layout row. Only the five style
                                ' names below build a new font; any other style keeps the previous
                                ' font.
                                Fontsize = Val(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontSize.Name).Value)
                                FontName = De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontName.Name).Value
                                Popup_Font_Style = Trim$(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value)
                                If StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value, "Regular") = 0 Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Regular)
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value, "Bold") = 0 Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Bold)
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value, "Italic") = 0 Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Italic)
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value, "Strikeout") = 0 Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Strikeout)
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontStyle.Name).Value, "Underline") = 0 Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Underline)
                                End If
                                ' An item code starting with "BOLD" forces bold when
                                ' BOLDITEM_CheckBox is checked, whatever style the layout row
                                ' names.
                                If StrComp(Mid(De_Item_Main_Generator_DG.Rows((X_Row)).Cells("ItemCode").Value, 1, 4), "BOLD") = 0 And BOLDITEM_CheckBox.Checked = True Then
                                    arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Bold)
                                End If
                                textBrush = New SolidBrush(ColorTranslator.FromHtml(Rect_Font_Color))
                                drawPen = New Pen(ColorTranslator.FromHtml(Rect_Font_Color))
                                ' The colour read here is kept in Rect_Font_Color; the item text
                                ' itself is drawn with Rect_tBrush.
                                Rect_Font_Color = De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_FontColor.Name).Value

                                Rect_Bg_Color = "#FFFFFF"
                                drawBrush_y = New SolidBrush(ColorTranslator.FromHtml(Rect_Font_Color))
                                drawBrush = New SolidBrush(ColorTranslator.FromHtml(Rect_Bg_Color))
                                Rect_y1 = New Rectangle((Rect_X_Pos), (Rect_Y_Pos), (Rect_W_len), (Rect_H_len))

                                ' XUnit.FromPresentation treats layout numbers as presentation
                                ' units of 1/96 inch, and the result converts to points. X 400
                                ' becomes 300 points, and the A4 width of about 595 points is
                                ' about 793 units.
                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                                MyCellCenterStringFormat.Alignment = StringAlignment.Center
                                ' Justify unless the Alignment cell says Center, Far (right) or
                                ' Near (left).
                                tf.Alignment = XParagraphAlignment.Justify
                                If StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Alignment.Name).Value, "Center") = 0 Then
                                    tf.Alignment = XParagraphAlignment.Center
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Alignment.Name).Value, "Far") = 0 Then
                                    MyCellCenterStringFormat.Alignment = StringAlignment.Far
                                    tf.Alignment = XParagraphAlignment.Right
                                ElseIf StrComp(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Alignment.Name).Value, "Near") = 0 Then
                                    MyCellCenterStringFormat.Alignment = StringAlignment.Near
                                    tf.Alignment = XParagraphAlignment.Left
                                End If
                                ' A column is formatted and drawn only when its text is not blank
                                ' and the column applies to this item; otherwise its text is
                                ' cleared and nothing is drawn.
                                If Len(Trim(StringMasterDataValue)) > 0 And RateQtyAmtUnit = 1 Then
                                    ' The FFTT rule works both ways. For an item whose code starts
                                    ' with "FFTT", only layout columns whose Display cell is
                                    ' "FFTT" print. For any other item those FFTT columns are
                                    ' skipped and all other columns print.
                                    If StrComp(Mid(De_Item_Main_Generator_DG.Rows((X_Row)).Cells("ItemCode").Value, 1, 4), "FFTT") = 0 Then
                                        If StrComp("FFTT", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Display.Name).Value)) = 0 Then
                                            cntThis_FFTT = 1
                                        Else : cntThis_FFTT = 0
                                        End If
                                    Else
                                        If StrComp("FFTT", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_Display.Name).Value)) = 0 Then
                                            cntThis_FFTT = 0
                                        Else : cntThis_FFTT = 1
                                        End If
                                    End If
                                    ' DataCalculate picks the number format. The first match in
                                    ' this chain wins, so an exact name is taken before the looser
                                    ' Contains("IF-IGST-ELSE") test further down.
                                    If cntThis_FFTT = 1 Then
                                        If StrComp("Formula_Rd_2", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' "Standard" gives two decimals with group separators:
                                            ' 1234.5 prints as 1,234.50 under a culture that
                                            ' groups with commas.
                                            StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard")
                                        ElseIf StrComp("DATA_Rd_2", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard")
                                        ElseIf StrComp("IN_#,##0.00", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value)) = 0 Then
                                            ' These two names are trimmed before comparing, so
                                            ' stray spaces still match. With these formats,
                                            ' 1234567.891 prints as 1,234,567.89 or 1,234,568.
                                            StringMasterDataValue = Val(StringMasterDataValue).ToString("#,##0.00")
                                        ElseIf StrComp("IN_#,##0", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value)) = 0 Then
                                            StringMasterDataValue = Val(StringMasterDataValue).ToString("#,##0")
                                        ElseIf StrComp("Formula_Rd_0", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Math.Round without a mode rounds halves to the even
                                            ' neighbour, so 2.5 gives 2 and 3.5 gives 4. The
                                            ' result is stored as whole-number text.
                                            StringMasterDataValue = Math.Round((Val(StringMasterDataValue)))
                                        ElseIf StrComp("DATA_Rd_0", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            StringMasterDataValue = Math.Round((Val(StringMasterDataValue)))
                                        ElseIf StrComp("DATA_Rd-###,###", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value)) = 0 Then
                                            ' Rounded to a whole number, then grouped: 1234567.4
                                            ' prints as 1,234,567.
                                            StringMasterDataValue = Format(Math.Round((Val(StringMasterDataValue))), "#####,###")
                                        ElseIf StrComp("IF-IGST-PER-ELSE-CGST", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Or StrComp("IF-IGST-PER-ELSE-SGST", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Val turns the text back into a plain number string:
                                            ' "9.00" becomes "9".
                                            StringMasterDataValue = Val(StringMasterDataValue)
                                        ElseIf StrComp("IF-IGST-ELSE-SGST", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Or StrComp("IF-IGST-ELSE-CGST", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Two decimals with separators stripped, so 12345.6
                                            ' prints as 12345.60; the next format behaves the same
                                            ' way.
                                            StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")
                                        ElseIf StrComp("DATA_Rd-#####.##", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")
                                        ElseIf StrComp("SMRT_Rd-#####.##", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Above 99999, a money column named in DC_01 (Price,
                                            ' Tax1 to Tax5, Amount, Total_Amount) is rounded to
                                            ' whole units, so 123456.78 prints as 123457. Smaller
                                            ' values and other columns keep two decimals without
                                            ' separators, so 12345.678 prints as 12345.68.
                                            If Val(StringMasterDataValue) > 99999 Then
                                                If StrComp("Price", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Tax1", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Tax2", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Tax3", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Tax4", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Tax5", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Amount", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Or StrComp("Total_Amount", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DC_01.Name).Value)) = 0 Then
                                                    StringMasterDataValue = Math.Round((Val(StringMasterDataValue)))
                                                Else
                                                    StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")
                                                End If
                                            Else
                                                StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")
                                            End If

                                        ElseIf StrComp("DATA_Rd-#####.###", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Three decimals with a leading zero and the culture's
                                            ' default grouping: 0.5 prints as 0.500.
                                            StringMasterDataValue = FormatNumber(Val(StringMasterDataValue), 3, TriState.True, TriState.UseDefault, TriState.UseDefault)
                                        ElseIf StrComp("DATA_Rd-###,###.##", De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value) = 0 Then
                                            ' Rounded to two places, then the "#" digits drop
                                            ' trailing zeros: 1234.567 prints as 1,234.57 and
                                            ' 1234.5 as 1,234.5.
                                            StringMasterDataValue = Format(Math.Round(Val(StringMasterDataValue), 2), "#####,###.##")
                                        ElseIf Convert.ToString(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value).Contains("IF-IGST-ELSE") Then
                                            If Val(StringMasterDataValue) > 99999 Then
                                                StringMasterDataValue = Math.Round((Val(StringMasterDataValue)))
                                            Else
                                                StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard")
                                            End If
                                        Else
                                            ' Text with no recognised format is printed as
                                            ' fetched, apart from the HEAD and "Aligned DATA"
                                            ' handling below.
                                            cntitem_head = 0

                                            ' For an item code starting with "HEAD", the first
                                            ' setup row of type "ITEM-HEAD-FORMAT-NO-PRINT"
                                            ' supplies width, height, font and alignment, copied
                                            ' into the working variables. Its colours are taken
                                            ' too, but only when black-and-white printing is off.
                                            If StrComp(Mid(De_Item_Main_Generator_DG.Rows((X_Row)).Cells("ItemCode").Value, 1, 4), "HEAD") = 0 Then

                                                cntitem_head = 1
                                                For l As Integer = 0 To (De_PrintSetup_Main_DataGridView1.Rows.Count - 2)
                                                    If StrComp("ITEM-HEAD-FORMAT-NO-PRINT", De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then

                                                        Rect_W_len = De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Width.Name).Value
                                                        Rect_H_len = De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Height.Name).Value

                                                        Fontsize = Val(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontSize.Name).Value)
                                                        FontName = De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Font.Name).Value
                                                        Popup_Font_Style = Trim(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value)
                                                        If StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Regular") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, FontStyle.Regular)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Bold") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Bold)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Italic") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Italic)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Strikeout") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Strikeout)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Underline") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Underline)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Regular-Underline") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Underline)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Bold-Underline") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontStyle.Name).Value, "Italic-Underline") = 0 Then
                                                            drawFont_y = New Font(FontName, Fontsize, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
                                                        End If
                                                        If De_Prn_BW_CB.Checked = False Then
                                                            Rect_Font_Color = De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_FontColor.Name).Value
                                                            Rect_Bg_Color = De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_BG_Color.Name).Value
                                                        End If

                                                        drawBrush_y = New SolidBrush(ColorTranslator.FromHtml(Rect_Font_Color))
                                                        drawBrush = New SolidBrush(ColorTranslator.FromHtml(Rect_Bg_Color))
                                                        Rect_y1 = New Rectangle((Rect_X_Pos), (Rect_Y_Pos), (Rect_W_len), (Rect_H_len))

                                                        rect_y = New RectangleF(Rect_X_Pos, Rect_Y_Pos, Rect_W_len, Rect_H_len)
                                                        MyCellCenterStringFormat.Alignment = StringAlignment.Center
                                                        If StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Alignment.Name).Value, "Center") = 0 Then
                                                            tf.Alignment = XParagraphAlignment.Center
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Alignment.Name).Value, "Far") = 0 Then
                                                            tf.Alignment = XParagraphAlignment.Right
                                                        ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(l).Cells(De_Print_M_DG_Alignment.Name).Value, "Near") = 0 Then
                                                            MyCellCenterStringFormat.Alignment = StringAlignment.Near
                                                        End If

                                                        ' Stops at the first matching setup row, so a second
                                                        ' "ITEM-HEAD-FORMAT-NO-PRINT" row is never read.
                                                        Exit For
                                                    End If
                                                Next l

                                                If RateQtyAmtUnit = 0 Then
                                                Else
                                                    If ItemWithRectangle_CheckBox.Checked = True Then

                                                    End If
                                                End If
                                            End If
                                            If cntitem_head = 0 Then

                                                ' "Aligned DATA" text may hold several lines. The
                                                ' loop measures them against the page cutoff and
                                                ' copies lines that would cross it into
                                                ' End_AlignedDataPrint_LB. RowNo_AlignData_LB and
                                                ' RowNo_AlignData_LineStart_LB record the layout row
                                                ' and the line count reached.
                                                If StrComp("Aligned DATA", Trim(De_Itm_Pr_DataGridView.Rows(j).Cells(De_Itm_Pr_DataCalculate.Name).Value)) = 0 Then

                                                    Dim strArr1() As String

                                                    ' Lines are split on carriage return plus line feed,
                                                    ' so a text with only line feeds stays one line.
                                                    strArr1 = Split(StringMasterDataValue, Chr(13) + Chr(10))
                                                    Dim StartRowVar As Integer = (Rect_Y_Pos)
                                                    End_AlignedDataPrint_LB.Text = ""
                                                    RowNo_AlignData_LB.Text = j
                                                    Dim Variable_Line_Count As Integer = 0
                                                    For Each word As String In strArr1
                                                        ' The first line only advances the position by the
                                                        ' item gap and is never treated as overflow.
                                                        If Variable_Line_Count = 0 Then
                                                            Variable_Line_Count = Variable_Line_Count + 1
                                                            StartRowVar = StartRowVar + Val(De_ItemPrint_Gap.Text)
                                                        Else
                                                            If Val(De_Corp_PageCutoffRow.Text) < StartRowVar + 10 Then
                                                                End_AlignedDataPrint_LB.Text = End_AlignedDataPrint_LB.Text + word
                                                                RowNo_AlignData_LineStart_LB.Text = Variable_Line_Count
                                                                End_AlignedDataPrint_TB.Text = StringMasterDataValue
                                                            Else
                                                                rect_y = New RectangleF(Rect_X_Pos, StartRowVar, Rect_W_len, Rect_H_len)
                                                                StartRowVar = StartRowVar + Val(De_ItemPrint_Gap.Text)
                                                                Variable_Line_Count = Variable_Line_Count + 1
                                                            End If
                                                        End If
                                                    Next
                                                Else

                                                End If
                                            End If
                                        End If
                                        ' Draws the whole formatted text into the column box with
                                        ' Rect_tBrush; XTextFormatter wraps it within the box
                                        ' width.
                                        tf.DrawString(StringMasterDataValue, arialprn, Rect_tBrush, TextRect)

                                        If ItemWithRectangle_CheckBox.Checked = True Then

                                        End If
                                    Else
                                        ' Nothing is drawn for a column skipped by the FFTT rule.
                                        If RateQtyAmtUnit = 0 Then StringMasterDataValue = ""
                                        If StrComp(Mid(De_Item_Main_Generator_DG.Rows((X_Row)).Cells("ItemCode").Value, 1, 4), "HEAD") = 0 Then
                                        Else
                                            If RateQtyAmtUnit = 0 Then
                                            Else
                                                If ItemWithRectangle_CheckBox.Checked = True Then

                                                End If
                                            End If
                                        End If
                                    End If
                                Else
                                    ' Blank text or a column that does not apply: the text is
                                    ' cleared and nothing is drawn.
                                    StringMasterDataValue = ""
                                End If

                            End If
                        Next
                        ' The cursor moves down by the gap times the multiplier in De_Add_Gap_LB:
                        ' gap 18 with multiplier 2 moves 36 units.
                        X_pos = X_pos + ((Val(De_Add_Gap_LB.Text)) * (Val(De_ItemPrint_Gap.Text)))
                        De_Add_Gap_LB.Text = 1
                        If RowLine_CB.Checked = True And (X_pos) + 1 < Val(De_Corp_PageCutoffRow.Text) Then
                            Rect_X_Pos = Val(RowLineX_Start_tb.Text) + (Left_Adjust)
                            Rect_Y_Pos = (X_pos) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                            Rect_W_len = Val(RowLineX_End_tb.Text) + (Left_Adjust)
                            Rect_H_len = (X_pos) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                        End If

                    End If
                    ' AutoSlNo counts the item rows printed so far in this copy and is where the
                    ' next page resumes; PrintRow mirrors it.
                    AutoSlNo = AutoSlNo + 1
                    PrintRow = AutoSlNo
                    ' Once the cursor passes the cutoff, the page stops taking rows. If grid rows
                    ' remain past the one just printed, BodyRowAdjust goes back to 0 and another
                    ' page follows. With 12 grid rows (last index 10), crossing after row 6 gives
                    ' AutoSlNo 7, and 10 > 6 starts a page at row 7. Crossing after row 10 gives
                    ' 10 > 10 false, and the copy ends.
                    If Val(De_Corp_PageCutoffRow.Text) < (X_pos) Then

                        If De_Item_Main_Generator_DG.Rows.Count - 2 > PrintRow - 1 Then
                            BodyRowAdjust = 0
                        Else
                            ' When the cutoff is crossed on the final item row, no page is added
                            ' and PrintRow is raised by 10.
                            PrintRow = PrintRow + 10
                        End If

                        Exit For
                    End If
                Next
                ' JK_Y_pos keeps where the item rows ended, for the "Add Iteam" placement rules.
                JK_Y_pos = X_pos
                ' X_pos is reused as the base Y for "EndRowControl" elements, read from the
                ' total-row box.
                X_pos = Val(De_PrintSetup_Total_Row_TB.Text)

                Dim PrintRowStart As Integer = 0
                PrintY_Flag = 0
                RowNoAdd_Flag = 0
                V_Before_Print = ""
                cntthis_post_fix_string = ""
                add_y_pos = 0

                With De_PrintSetup_Main_DataGridView1
                    ' Each setup row is one element. Its page rule decides whether it appears on
                    ' this page, and its type decides what is drawn.
                    For j = PrintRowStart To (De_PrintSetup_Main_DataGridView1.Rows.Count - 2)
                        ' Offsets are reset per element because area offsets and footer shifts are
                        ' added to them below.
                        Top_Top_Adjust = Val(De_PrintSetup_Top.Text)
                        PrintY_Flag = 0            ''Print Flag  1 Then Print Other Flag Print Non Print
                        RowNoAdd_Flag = 0
                        add_y_pos = 0
                        Top_BottomDet_Adjust = 0

                        ' Background types are never drawn by this method.
                        If StrComp("BG_Image", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Or StrComp("BG_Rectangle", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then
                            PrintY_Flag = 0
                        Else
                            ' Last page of the copy: the flag starts at 1, so any element whose
                            ' page rule is not listed below prints.
                            If BodyRowAdjust = 1 Then
                                PrintY_Flag = 1
                                ' On the last page, "Last Page" and "All Pages" print.
                                ' "EndRowControl" variants print with Y counted from the total-row
                                ' base. "First Page" follows the FirstPagePrint field. "Footer"
                                ' and "Footer- Last Page" print shifted by the footer start.
                                ' "Footer-Except Last Page" and "No Print" do not print.
                                If StrComp("Last Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                ElseIf StrComp("Last Page-EndRowControl", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    RowNoAdd_Flag = 1
                                ElseIf StrComp("All Pages-EndRowControl", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    RowNoAdd_Flag = 1
                                ElseIf StrComp("All Pages", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                ElseIf StrComp("First Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = FirstPagePrint
                                ElseIf StrComp("No Print", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 0
                                ElseIf StrComp("Add Iteam Row End Value", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    add_y_pos = JK_Y_pos
                                ElseIf StrComp("Add Iteam+AddedRow End Value", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    add_y_pos = JK_Y_pos + FlagBreak
                                ElseIf StrComp("Add Iteam+AddedRow EV+LessRTL-Point", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    add_y_pos = JK_Y_pos + FlagBreak
                                ElseIf StrComp("Footer", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    Top_BottomDet_Adjust = Val(De_Footer_Start_TB.Text)
                                ElseIf StrComp("Footer-Except Last Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 0
                                ElseIf StrComp("Footer- Last Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    Top_BottomDet_Adjust = Val(De_Footer_Start_TB.Text)
                                End If
                            Else
                                ' A page followed by another page: the flag starts at 0, so only
                                ' the rules listed here can print, and "Last Page" and "Add Iteam"
                                ' rows stay hidden.
                                If StrComp("All Pages", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                ElseIf StrComp("First Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    ' MaxVal 0 means this page began at the first item row, so on
                                    ' a multi-page copy "First Page" elements appear only on its
                                    ' first page.
                                    If MaxVal = 0 Then PrintY_Flag = 1
                                ElseIf StrComp("All Pages-EndRowControl", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    RowNoAdd_Flag = 1
                                ElseIf StrComp("Footer", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    Top_BottomDet_Adjust = Val(De_Footer_Start_TB.Text)
                                ElseIf StrComp("Footer-Except Last Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 1
                                    Top_BottomDet_Adjust = Val(De_Footer_Start_TB.Text)
                                ElseIf StrComp("No Print", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 0
                                    ' "No Print" still sets the footer shift, but the element is
                                    ' not drawn.
                                    Top_BottomDet_Adjust = Val(De_Footer_Start_TB.Text)
                                ElseIf StrComp("Footer- Last Page", Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_All_Page_LastPage.Name).Value)) = 0 Then
                                    PrintY_Flag = 0
                                End If
                            End If
                        End If

                        If PrintY_Flag = 1 Then
                            ' A visible element is kept only when its Method cell is "ALL" or
                            ' equals the method chosen in Method_Cbx.
                            If StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Method.Name).Value, "ALL") = 0 Or StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Method.Name).Value, Method_Cbx.Text) = 0 Then
                            Else
                                PrintY_Flag = 0
                            End If

                        End If

                        If PrintY_Flag = 1 Then

                            ' Each area adds its own vertical offset from the matching box, so a
                            ' whole area can be moved without editing its rows.
                            If StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Header_1") = 0 Then
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Header1_TB.Text))
                            ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Header_2") = 0 Then
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Header2_TB.Text))
                            ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Middle_1") = 0 Then    ''Item Middle Area
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Middle1_TB.Text))
                            ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Middle_2") = 0 Then    ''Item Middle Area
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Middle2_TB.Text))
                            ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Footer_1") = 0 Then
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Footer1_TB.Text))
                            ElseIf StrComp(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Area.Name).Value, "Footer_2") = 0 Then
                                Top_Top_Adjust = Top_Top_Adjust + (Val(Prn_Footer2_TB.Text))
                            End If

                            Popup_Font_Style = Trim(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value)
                            ' Blank values get defaults: a missing or zero font size becomes 10,
                            ' and a blank font name or style becomes "Times New Roman" or
                            ' "Regular". These defaults are written back into the setup grid, so
                            ' the grid itself changes when a document is printed.
                            If Val(.Rows(j).Cells(De_Print_M_DG_FontSize.Name).Value) > 0 Then
                                Fontsize = Val(.Rows(j).Cells(De_Print_M_DG_FontSize.Name).Value)
                            Else : Fontsize = 10
                                .Rows(j).Cells(De_Print_M_DG_FontSize.Name).Value = 10
                            End If
                            If Len(Trim(.Rows(j).Cells(De_Print_M_DG_Font.Name).Value)) = 0 Then
                                FontName = "Times New Roman"
                                .Rows(j).Cells(De_Print_M_DG_Font.Name).Value = FontName
                            Else : FontName = Trim(.Rows(j).Cells(De_Print_M_DG_Font.Name).Value)
                            End If
                            If Len(Trim(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value)) = 0 Then
                                Popup_Font_Style = "Regular"
                                .Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value = Popup_Font_Style
                            Else : Popup_Font_Style = Trim(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value)
                            End If
                            ' Eight style names are recognised here, including the underline
                            ' combinations; any other keeps the previous element's font.
                            If StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Regular") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Regular)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Bold") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Bold)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Italic") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Italic)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Strikeout") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Strikeout)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Underline") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Underline)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Regular-Underline") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Underline)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Bold-Underline") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Bold Or XFontStyleEx.Underline)
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_FontStyle.Name).Value, "Italic-Underline") = 0 Then
                                arialprn = New XFont(FontName, Fontsize, XFontStyleEx.Italic Or XFontStyleEx.Underline)
                            End If
                            tf.Alignment = XParagraphAlignment.Justify
                            If StrComp(.Rows(j).Cells(De_Print_M_DG_Alignment.Name).Value, "Center") = 0 Then
                                tf.Alignment = XParagraphAlignment.Center
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_Alignment.Name).Value, "Far") = 0 Then
                                tf.Alignment = XParagraphAlignment.Right
                            ElseIf StrComp(.Rows(j).Cells(De_Print_M_DG_Alignment.Name).Value, "Near") = 0 Then
                                tf.Alignment = XParagraphAlignment.Left
                            End If
                            ' Each element starts with black text, a fully transparent border pen
                            ' and a fully transparent fill. DrawRectangle therefore shows nothing
                            ' unless a border or colour is set.
                            Rect_Font_Color = "#000000"
                            ConvertToRbg(Rect_Font_Color)
                            tBrush = New XSolidBrush(XColor.FromArgb(ARed, AGreen, ABlue))
                            pBrush = New XPen(XColor.FromArgb(0, 0, 0, 0))
                            Cell_Brush = New XSolidBrush(XColor.FromArgb(0, 0, 0, 0))
                            ' "Rectangle_Text" gives the text box a visible 1-point border in the
                            ' black set just above, before any colour column is read.
                            If StrComp("Rectangle_Text", .Rows(j).Cells(De_Print_M_DG_Rectangle.Name).Value) = 0 Then
                                pBrush = New XPen(XColor.FromArgb(ARed, AGreen, ABlue), 1)
                            End If
                            ' Colours apply only when black-and-white printing is off, and each
                            ' colour only when its cell is exactly 7 characters, as in "#FF0000".
                            ' A colour name such as "Red" leaves black text or a clear background.
                            If De_Prn_BW_CB.Checked = False Then
                                Rect_Font_Color = .Rows(j).Cells(De_Print_M_DG_FontColor.Name).Value
                                Rect_Bg_Color = .Rows(j).Cells(De_Print_M_DG_BG_Color.Name).Value
                                If Len(Rect_Font_Color) = 7 Then
                                    Rect_Font_Color = .Rows(j).Cells(De_Print_M_DG_FontColor.Name).Value
                                    ConvertToRbg(Rect_Font_Color)
                                    tBrush = New XSolidBrush(XColor.FromArgb(ARed, AGreen, ABlue))
                                End If
                                If Len(Rect_Bg_Color) = 7 Then
                                    Rect_Bg_Color = .Rows(j).Cells(De_Print_M_DG_BG_Color.Name).Value
                                    ConvertToRbg(Rect_Bg_Color)
                                    Cell_Brush = New XSolidBrush(XColor.FromArgb(ARed, AGreen, ABlue))
                                End If
                            End If
                            ' Y is the element Y plus the area and top offsets plus any footer
                            ' shift. For EndRowControl elements, Y is counted from the total-row
                            ' base instead and the footer shift is left out: Y 40 with top offset
                            ' 5 and base 600 gives 645.
                            Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                            Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                            If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                            ' The "Add Iteam" offset is added last, on top of either base.
                            Rect_Y_Pos = Rect_Y_Pos + add_y_pos

                            Rect_W_len = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                            Rect_H_len = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                            ' The element's text is its TextName with the PostFix appended; most
                            ' types below rebuild it from the cells.
                            StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)

                            cntthis_post_fix_string = De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value
                            StringMasterDataValue = StringMasterDataValue + cntthis_post_fix_string

                            ' The rectangle, "Now", "Print_Copy" and "Print_PageNo" elements use
                            ' this box as built, as does the first line of the VC and Doc details;
                            ' other types build their own.
                            Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                            Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                            Pdf_W = XUnit.FromPresentation(Rect_W_len)
                            Pdf_H = XUnit.FromPresentation(Rect_H_len)
                            TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                            ' Image types are placed like other elements, with two differences. An
                            ' EndRowControl image is moved down by the flag value itself, one
                            ' unit, and the "Add Iteam" offset is not applied.
                            If StrComp("Image", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Or StrComp("Image_App", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Or StrComp("Image_Sign_App", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then ''That is Important
                                PrintX_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                PrintY_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then PrintY_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                PrintY_Pos = PrintY_Pos + (RowNoAdd_Flag)
                                PrintW = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                                PrintH = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                imageFilePath = ""
                                Try
                                    ' "Image_App" loads from App_ImageFileLocation, and
                                    ' "Image_Sign_App" loads from there only when signature
                                    ' printing is checked. Plain "Image" loads from
                                    ' ImageFileLocation.
                                    If StrComp("Image_App", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then
                                        imageFilePath = App_ImageFileLocation & StringMasterDataValue
                                    ElseIf StrComp("Image_Sign_App", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then
                                        If PrintSignImage_CB.Checked = True Then
                                            imageFilePath = App_ImageFileLocation & StringMasterDataValue
                                        End If
                                    Else
                                        imageFilePath = ImageFileLocation & StringMasterDataValue
                                    End If
                                    ' An empty path, as left for a signature when signature
                                    ' printing is off, is skipped instead of failing.
                                    If Len(imageFilePath) > 3 Then
                                        Dim image = XImage.FromFile(imageFilePath)
                                        Pdf_X = XUnit.FromPresentation(PrintX_Pos)
                                        Pdf_Y = XUnit.FromPresentation(PrintY_Pos)
                                        Pdf_W = XUnit.FromPresentation(PrintW)
                                        Pdf_H = XUnit.FromPresentation(PrintH)
                                        gfx.DrawImage(image, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                        image.Dispose()
                                    End If

                                Catch ex As Exception
                                    ' A missing or unreadable image shows a message naming the
                                    ' file, and the page goes on without it.
                                    MsgBox(StringMasterDataValue & " " & ex.Message)
                                End Try

                            ElseIf StrComp("EInv_QrImage", .Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 And Len(EINV_IRN_RT.Text) > 10 Then
                                ' The e-invoice QR is drawn only when the IRN box holds more than
                                ' 10 characters. Its picture box image is first saved to a fixed
                                ' JPEG in App_ImageFileLocation, then loaded from there as an
                                ' XImage.
                                PrintX_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                PrintY_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then PrintY_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                PrintY_Pos = PrintY_Pos + (RowNoAdd_Flag)
                                PrintW = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                                PrintH = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)

                                Try
                                    Dim cntQrFile As String
                                    cntQrFile = App_ImageFileLocation & "R_EInv_QrImage.jpg"
                                    ' Deleting first means a save that fails leaves no file, so
                                    ' the load below reports it instead of drawing an older QR.
                                    ' Errors in this block are ignored.
                                    System.IO.File.Delete(cntQrFile)
                                    GST_QrCode_Picture.Image.Save(cntQrFile, Imaging.ImageFormat.Jpeg)

                                Catch ex As Exception

                                End Try

                                Try
                                    imageFilePath = App_ImageFileLocation & "R_EInv_QrImage.jpg"
                                    Dim image = XImage.FromFile(imageFilePath)

                                    Pdf_X = XUnit.FromPresentation(PrintX_Pos)
                                    Pdf_Y = XUnit.FromPresentation(PrintY_Pos)
                                    Pdf_W = XUnit.FromPresentation(PrintW)
                                    Pdf_H = XUnit.FromPresentation(PrintH)

                                    gfx.DrawImage(image, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                                    image.Dispose()
                                Catch ex As Exception
                                    MsgBox(StringMasterDataValue & " " & ex.Message)
                                End Try
                            ElseIf StrComp("B2C_QrImage", .Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then
                                ' Same save-and-load steps for the B2C QR picture box, under its
                                ' own file name and with no IRN condition.
                                PrintX_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                PrintY_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then PrintY_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                PrintY_Pos = PrintY_Pos + (RowNoAdd_Flag)
                                PrintW = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                                PrintH = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)

                                Try
                                    Dim cntQrFile As String
                                    cntQrFile = App_ImageFileLocation & "R_B2C_QrImage.jpg"
                                    System.IO.File.Delete(cntQrFile)
                                    QrCode_B2cs.Image.Save(cntQrFile, Imaging.ImageFormat.Jpeg)

                                Catch ex As Exception

                                End Try

                                Try
                                    imageFilePath = App_ImageFileLocation & "R_B2C_QrImage.jpg"
                                    Dim image = XImage.FromFile(imageFilePath)

                                    Pdf_X = XUnit.FromPresentation(PrintX_Pos)
                                    Pdf_Y = XUnit.FromPresentation(PrintY_Pos)
                                    Pdf_W = XUnit.FromPresentation(PrintW)
                                    Pdf_H = XUnit.FromPresentation(PrintH)

                                    gfx.DrawImage(image, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                                    image.Dispose()
                                Catch ex As Exception
                                    MsgBox(StringMasterDataValue & " " & ex.Message)
                                End Try

                            ElseIf StrComp("Rectangle", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Rectangle-BGColor", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ' RowAdj gives the border width when it is above 0 and below 6;
                                ' otherwise 0.5 is used. RowAdj 2 draws a 2-point border, and
                                ' RowAdj 8 falls back to 0.5.
                                Dim rowDetBorder As Double = Val(.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value)
                                If rowDetBorder > 0 And rowDetBorder < 6 Then

                                Else : rowDetBorder = 0.5
                                End If
                                ' The rectangle is filled with Cell_Brush, so a 7-character BG
                                ' colour fills it; otherwise the fill is clear.
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                                MyPen_y = New XPen(XColors.Black, rowDetBorder)
                                gfx.DrawRectangle(MyPen_y, Cell_Brush, TextRect)

                            ElseIf StrComp("Line", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                Dim rowDetBorder As Double = Val(.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value)
                                If rowDetBorder > 0 And rowDetBorder < 6 Then

                                Else : rowDetBorder = 0.5
                                End If

                                ' For lines, Width and Height hold the end point, not a size. X
                                ' 20, Y 300, Width 770 and Height 300 draw a horizontal line from
                                ' (20, 300) to (770, 300), with both ends shifted by the same
                                ' offsets.
                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                Rect_W_len = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value + (Left_Adjust)
                                Rect_H_len = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_H_len = Rect_H_len + add_y_pos

                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)

                                MyPen = New XPen(XColor.FromArgb(0, 0, 0))

                                MyPen_y = New XPen(XColors.Black, rowDetBorder)
                                ' Lines ignore the EndRowControl base but take the "Add Iteam"
                                ' offset on both ends.
                                gfx.DrawLine(MyPen_y, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                            ElseIf StrComp("Multi_V_Line", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Multi_H_Line", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                Dim rowDetBorder As Double = Val(.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value)
                                If rowDetBorder > 0 And rowDetBorder < 6 Then

                                Else : rowDetBorder = 0.5
                                End If

                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                Rect_W_len = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value + (Left_Adjust)
                                Rect_H_len = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_H_len = Rect_H_len + add_y_pos

                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)

                                MyPen = New XPen(XColor.FromArgb(0, 0, 0))
                                MyPen_y = New XPen(XColors.Black, rowDetBorder)
                                gfx.DrawLine(MyPen_y, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)

                                ' De_Addl holds comma-separated positions for extra lines, drawn
                                ' after the main line above.
                                Dim cnthcgt_M As String = Trim(.Rows(j).Cells(De_Addl.Name).Value)
                                Dim cnthstr As String() = cnthcgt_M.Split(",")

                                If StrComp("Multi_V_Line", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                    ' Each value is an X position: a vertical line is drawn there,
                                    ' from the row's Y down to its Height value.
                                    For Each hstr_letter As String In cnthstr
                                        Rect_X_Pos = Val(hstr_letter) + (Left_Adjust)
                                        Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                        Rect_W_len = Val(hstr_letter) + (Left_Adjust)
                                        Rect_H_len = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value + (Top_Top_Adjust) + (Top_BottomDet_Adjust)

                                        Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                        Rect_H_len = Rect_H_len + add_y_pos

                                        Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                        Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                        Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                        Pdf_H = XUnit.FromPresentation(Rect_H_len)

                                        MyPen = New XPen(XColor.FromArgb(0, 0, 0), 0.5)
                                        MyPen_y = New XPen(XColors.Black, rowDetBorder)
                                        ' A blank or zero entry gives 0 and is skipped, so
                                        ' "100,250,,400" draws three lines.
                                        If (Rect_X_Pos - (Left_Adjust)) > 0 Then
                                            gfx.DrawLine(MyPen_y, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                        End If

                                    Next
                                ElseIf StrComp("Multi_H_Line", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' Each value is a Y position: a horizontal line is drawn
                                    ' there, from the row's X to its Width value.
                                    For Each hstr_letter As String In cnthstr
                                        Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                        Rect_Y_Pos = Val(hstr_letter) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                        Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value) + (Left_Adjust)
                                        Rect_H_len = Val(hstr_letter) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                        Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                        Rect_H_len = Rect_H_len + add_y_pos

                                        Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                        Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                        Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                        Pdf_H = XUnit.FromPresentation(Rect_H_len)

                                        MyPen = New XPen(XColor.FromArgb(0, 0, 0))
                                        MyPen_y = New XPen(XColors.Black, rowDetBorder)
                                        ' The test is on the value plus the "Add Iteam" offset, so
                                        ' with a positive offset a zero entry is still drawn.
                                        If (Rect_Y_Pos - ((Top_Top_Adjust) + (Top_BottomDet_Adjust))) > 0 Then
                                            gfx.DrawLine(MyPen_y, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                        End If
                                    Next

                                End If

                            ElseIf StrComp("Sign_Image", De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value) = 0 Then

                                ' The signature from ImageFileLocation is used when signature
                                ' printing is on. Otherwise the customer signature file is used
                                ' when its box is checked and its name is longer than 3
                                ' characters.
                                If PrintSignImage_CB.Checked = True Then

                                    PrintX_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                    PrintY_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                    If RowNoAdd_Flag = 1 Then PrintY_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                    PrintY_Pos = PrintY_Pos + (RowNoAdd_Flag)
                                    PrintW = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                                    PrintH = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                    Try
                                        imageFilePath = ImageFileLocation & StringMasterDataValue
                                        Dim image = XImage.FromFile(imageFilePath)

                                        Pdf_X = XUnit.FromPresentation(PrintX_Pos)
                                        Pdf_Y = XUnit.FromPresentation(PrintY_Pos)
                                        Pdf_W = XUnit.FromPresentation(PrintW)
                                        Pdf_H = XUnit.FromPresentation(PrintH)
                                        gfx.DrawImage(image, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                    Catch ex As Exception
                                        MsgBox(StringMasterDataValue & " " & ex.Message)
                                    End Try
                                ElseIf CustomerImageFileName_CB.Checked = True And Len(Trim(CustomerSignImageFileName)) > 3 Then
                                    PrintX_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                    PrintY_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                    If RowNoAdd_Flag = 1 Then PrintY_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                    PrintY_Pos = PrintY_Pos + (RowNoAdd_Flag)
                                    PrintW = .Rows(j).Cells(De_Print_M_DG_Width.Name).Value
                                    PrintH = .Rows(j).Cells(De_Print_M_DG_Height.Name).Value
                                    StringMasterDataValue = Trim(CustomerSignImageFileName)
                                    Try
                                        imageFilePath = ImageFileLocation & StringMasterDataValue
                                        Dim image = XImage.FromFile(imageFilePath)

                                        Pdf_X = XUnit.FromPresentation(PrintX_Pos)
                                        Pdf_Y = XUnit.FromPresentation(PrintY_Pos)
                                        Pdf_W = XUnit.FromPresentation(PrintW)
                                        Pdf_H = XUnit.FromPresentation(PrintH)
                                        gfx.DrawImage(image, Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                    Catch ex As Exception
                                        MsgBox(StringMasterDataValue & " " & ex.Message)
                                    End Try

                                End If

                            ElseIf StrComp("Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("If Ship_Name Exist - Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Retail_IF_Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EInv_Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("B2C_Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("User_Login", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Print_Text_Run_Time", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ' Always 1, so every text type below is drawn.
                                cntThisPrOpYes = 1
                                If cntThisPrOpYes = 1 Then
                                    Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                    Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                    If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                    Rect_Y_Pos = Rect_Y_Pos + (add_y_pos)
                                    Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                    Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                    cntthis_post_fix_string = De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value
                                    StringMasterDataValue = StringMasterDataValue + cntthis_post_fix_string

                                    ' The text is kept only when the ship address box is not
                                    ' blank.
                                    If StrComp("If Ship_Name Exist - Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                        If Len(Trim(De_Ship_Address.Text)) > 0 Or Len(Trim(De_Ship_Address.Text)) > 0 Then

                                        Else : StringMasterDataValue = ""
                                        End If
                                    ElseIf StrComp("Print_Text_Run_Time", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                        ' Run-time text and the user login replace the row's text
                                        ' and postfix entirely.
                                        StringMasterDataValue = PTRT_TextBox.Text
                                    ElseIf StrComp("User_Login", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                        StringMasterDataValue = UserLoginName
                                    ElseIf StrComp("B2C_Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                        ' B2C text prints only when B2C_Sub_RTB holds more than 20
                                        ' characters, and e-invoice text only when the IRN holds
                                        ' more than 10.
                                        If Len(Trim(B2C_Sub_RTB.Text)) > 20 Then
                                        Else : StringMasterDataValue = ""
                                        End If
                                    ElseIf StrComp("EInv_Text", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                        If Len(Trim(EINV_IRN_RT.Text)) > 10 Then
                                        Else : StringMasterDataValue = ""
                                        End If
                                    End If

                                    Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                    Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                    Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                    Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                    TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                    ' RowAdj above 0 splits the text at each CRLF and draws each
                                    ' non-blank line one RowAdj below the last. Blank lines are
                                    ' skipped without moving: "A", "", "B" at Y 100 with RowAdj 12
                                    ' puts A at 100 and B at 112.
                                    Dim MultEnter As Integer = Val(.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value)

                                    If MultEnter > 0 Then
                                        Dim strArr1() As String
                                        Dim word As String
                                        strArr1 = Split(StringMasterDataValue, Chr(13) + Chr(10))
                                        For Each word In strArr1
                                            StringMasterDataValue = word
                                            If Len(Trim(StringMasterDataValue)) > 0 Then
                                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)
                                                Rect_Y_Pos = Rect_Y_Pos + Val(MultEnter)
                                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                            End If
                                        Next
                                    Else
                                        ' RowAdj 0 draws the whole text once, in a single box.
                                        gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                        tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)
                                    End If

                                End If

                            ElseIf StrComp("Now", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ' TextName holds a .NET date format string for the current time.
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)

                                Dim currentDate = Now.ToString("dd/MM/yyyy hh:mm:ss tt")

                                Try
                                    ' If the format string throws, the default "dd/MM/yyyy
                                    ' hh:mm:ss tt" form is printed.
                                    currentDate = Now.ToString((StringMasterDataValue))
                                Catch ex As Exception

                                End Try
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(CStr(currentDate), arialprn, tBrush, TextRect)

                            ElseIf StrComp("Print_Copy", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Print_PageNo", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                If StrComp("Print_Copy", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' V_Before_Print is empty in this method, so this prints the
                                    ' copy caption from PrintCopy_LB plus the postfix.
                                    StringMasterDataValue = V_Before_Print + Trim(Me.PrintCopy_LB.Text) + cntthis_post_fix_string

                                Else
                                    ' The page number text is TextName, the page number, the
                                    ' postfix, then PrintMaxPage, with underscores turned into
                                    ' spaces. TextName "Page_", postfix "_of_", page 2 and
                                    ' PrintMaxPage 3 print "Page 2 of 3".
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value) + V_Before_Print + Trim(PrintPageNo_LB.Text) + cntthis_post_fix_string + CStr(PrintMaxPage)
                                    StringMasterDataValue = StringMasterDataValue.Replace("_", " ")
                                End If
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                            ElseIf StrComp("Side_Tot_Name", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Side_Tot_Value", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ' Side totals print a range of Total_Main_DG rows, one under
                                ' another.
                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos

                                Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                ' TextName and PostFix hold the first and last positions of the
                                ' range, counted from 1 among visible rows only.
                                Dim V_str1_row As Integer = Val(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                Dim V_str2_row As Integer = Val(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value)
                                Dim TG_Column As String = TG_TotalAmt.Name

                                If StrComp("Side_Tot_Name", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    TG_Column = TG_Name.Name
                                End If
                                Dim v_Col_Index As Integer = 0
                                Dim v_Fl_New_Row As Integer = 0
                                ' Hidden rows are not counted: TextName 2 and PostFix 4 print the
                                ' second to fourth visible rows, whatever their grid indexes.
                                For VD0 As Integer = 0 To Total_Main_DG.Rows.Count - 1
                                    If Total_Main_DG.Rows(VD0).Visible = True Then
                                        v_Col_Index = v_Col_Index + 1
                                        If v_Col_Index >= V_str1_row And v_Col_Index <= V_str2_row Then
                                            ' Side_Tot_Name reads the TG_Name column and
                                            ' Side_Tot_Value the TG_TotalAmt column;
                                            ' Get_Print_Formated formats the value for setup row
                                            ' j.
                                            StringMasterDataValue = Total_Main_DG.Rows(VD0).Cells(TG_Column).Value
                                            StringMasterDataValue = Get_Print_Formated(StringMasterDataValue, j, 1)

                                            Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                            Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                            Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                            Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                            TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                            gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                            tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                                            ' Each printed total moves the box down by RowAdj, so
                                            ' with RowAdj 15 three rows land at Y, Y+15 and Y+30.
                                            Rect_Y_Pos = Rect_Y_Pos + (Val(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value))       ''Y no shift
                                        End If
                                    End If
                                Next

                            ElseIf StrComp("#M-", Mid(Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value), 1, 3)) = 0 Then
                                ' Type "#M-" followed by a field name prints the value
                                ' Get_Main_Data_Value returns for that field.
                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                StringMasterDataValue = Trim(De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)
                                ' Removing "#M-" leaves the field name:
                                ' "#M-value_details_total_sgst_value" asks for
                                ' "value_details_total_sgst_value".
                                StringMasterDataValue = Get_Main_Data_Value(StringMasterDataValue.Replace("#M-", ""), j, 1)

                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                            ElseIf StrComp("Branches", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                ' TextName is passed to Select_Branch_Data, and its result is
                                ' printed.
                                StringMasterDataValue = Select_Branch_Data(StringMasterDataValue)
                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                            ElseIf StrComp("VC_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("VC_MUL_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Doc_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Doc_MUL_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                ' RowAdj is the line step for multi-line details; 0 prints a
                                ' single value.
                                Dim rowDetBorder As Integer = Val(.Rows(j).Cells(De_Print_M_DG_RowAdj.Name).Value)

                                ' The two VC types look up with "VC_Details" and the two Doc types
                                ' with "Doc_Details"; the MUL variants are handled the same way.
                                Dim MyType As String = "Doc_Details"
                                If StrComp(Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value), "VC_Details") = 0 Or StrComp(Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value), "VC_MUL_Details") = 0 Then
                                    MyType = "VC_Details"
                                End If

                                ' RowAdj above 0 treats TextName as a list of field names, one per
                                ' CRLF line.
                                If rowDetBorder > 0 Then
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)

                                    Dim strArr1() As String
                                    Dim word As String
                                    strArr1 = Split(StringMasterDataValue, Chr(13) + Chr(10))
                                    ' Each trimmed field name is looked up through
                                    ' VC_OR_DOC_FIELDDATA_VALUE for setup row j.
                                    For Each word In strArr1
                                        StringMasterDataValue = Trim(word)
                                        StringMasterDataValue = VC_OR_DOC_FIELDDATA_VALUE(MyType, StringMasterDataValue, j)

                                        cntthis_post_fix_string = De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value
                                        gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                        ' Unlike plain text elements, an empty result still takes
                                        ' its line: three field names with RowAdj 14 always use Y,
                                        ' Y+14 and Y+28.
                                        If Len(StringMasterDataValue) > 0 Then tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)
                                        Rect_Y_Pos = Rect_Y_Pos + Val(rowDetBorder)
                                        Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                        Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                        Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                        Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                        TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                    Next
                                Else
                                    ' RowAdj 0 or below treats the whole TextName as one field
                                    ' name.
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                    StringMasterDataValue = VC_OR_DOC_FIELDDATA_VALUE(MyType, StringMasterDataValue, j)

                                    cntthis_post_fix_string = De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value
                                    gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                    tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)
                                End If

                            ElseIf StrComp("Co_Name", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Details_TitleHead", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Address_L_1", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Address_L_2", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Address_L_3", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_GST_No", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Footer_01", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Footer_02", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Bank_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Bank_Account_Number", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Bank_Branch_IFSC", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Co_Bank_Type_of_Accounts", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EInv_IRN_No", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EInv_EwbNo", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EInv_EwbDated", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EINV_EwbValidTill", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EINV_AckNo", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("EINV_AckDt", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("OutStanding", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Gst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Igst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Sgst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("Cgst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                ' Covers company, bank, e-invoice, rate and outstanding fields.
                                ' Most replace TextName with a stored value; a few keep it as a
                                ' label in front.
                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                ' Co_Name prints the company name alone when TextName is blank;
                                ' otherwise it prints TextName, a space and the company name.
                                If StrComp("Co_Name", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    If Len(Trim(StringMasterDataValue)) = 0 Then
                                        StringMasterDataValue = Trim(CompanyName_Module)
                                    Else
                                        StringMasterDataValue = StringMasterDataValue + Chr(32) + Trim(CompanyName_Module)
                                    End If
                                ElseIf StrComp("Co_Details_TitleHead", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(CompanyNameAdd1_Module)
                                ElseIf StrComp("Co_Address_L_1", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(CompanyAddressLine1_Module)
                                ElseIf StrComp("Co_Address_L_2", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(CompanyAddressLine2_Module)
                                ElseIf StrComp("Co_Address_L_3", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(CompanyAddressLine3_Module)
                                ElseIf StrComp("Co_GST_No", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' Co_GST_No is the only type in this group that appends the
                                    ' postfix. Co_Bank_Account_Number keeps TextName as a prefix,
                                    ' and Footer_01 and Footer_02 print TextName as it is.
                                    StringMasterDataValue = StringMasterDataValue + Trim(CompanyAddressGSTNO_Module)

                                    cntthis_post_fix_string = De_PrintSetup_Main_DataGridView1.Rows(j).Cells(De_Print_M_DG_PostFix.Name).Value

                                    StringMasterDataValue = StringMasterDataValue + cntthis_post_fix_string
                                ElseIf StrComp("Footer_01", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ElseIf StrComp("Footer_02", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                ElseIf StrComp("Co_Bank_Details", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(Company_Bank_Details_Module)
                                ElseIf StrComp("Co_Bank_Account_Number", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = StringMasterDataValue + Trim(Company_Bank_Account_Number_Module)
                                ElseIf StrComp("Co_Bank_Branch_IFSC", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(Company_Bank_Branch_IFSC_Module)
                                ElseIf StrComp("Co_Bank_Type_of_Accounts", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(Company_Type_of_Accounts_Module)
                                ElseIf StrComp("EInv_IRN_No", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' The e-invoice boxes may hold the word "null"; it prints as
                                    ' blank.
                                    StringMasterDataValue = Trim(EINV_IRN_RT.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("EInv_EwbNo", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(EINV_EwbNo.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("EInv_EwbDated", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(EINV_EwbDt.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("EINV_EwbValidTill", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(EINV_EwbValidTill.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("EINV_AckNo", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(EINV_AckNo.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("EINV_AckDt", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(EINV_AckDt.Text)
                                    If StrComp("null", StringMasterDataValue) = 0 Then StringMasterDataValue = ""
                                ElseIf StrComp("Cgst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' CGST and SGST rates print only when InterStateorLocal_TB
                                    ' reads exactly "Intra State Code". TextName "CGST" with rate
                                    ' 9 prints "CGST 9%"; a negative rate leaves it blank.
                                    StringMasterDataValue = ""
                                    If StrComp(InterStateorLocal_TB.Text, "Intra State Code") = 0 Then
                                        If Val(TextCommPer1.Text) >= 0 Then
                                            StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                            StringMasterDataValue = StringMasterDataValue & Chr(32) & Val(TextCommPer1.Text) & "%"
                                        End If
                                    End If
                                ElseIf StrComp("Sgst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = ""
                                    If StrComp(InterStateorLocal_TB.Text, "Intra State Code") = 0 Then
                                        If Val(TextCommPer2.Text) >= 0 Then
                                            StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                            StringMasterDataValue = StringMasterDataValue & Chr(32) & Val(TextCommPer2.Text) & "%"
                                        End If
                                    End If

                                ElseIf StrComp("Igst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' The IGST rate prints only when the box reads exactly "Inter
                                    ' State Code".
                                    StringMasterDataValue = ""
                                    If StrComp(InterStateorLocal_TB.Text, "Inter State Code") = 0 Then
                                        If Val(TextCommPer3.Text) >= 0 Then
                                            StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                            StringMasterDataValue = StringMasterDataValue & Chr(32) & Val(TextCommPer3.Text) & "%"
                                        End If
                                    End If
                                ElseIf StrComp("Gst_Rate", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = ""
                                    ' Val of a blank box is 0, so this branch is taken only
                                    ' when CGST or SGST is above 0.
                                    ' Otherwise IGST is used instead. + binds tighter than
                                    ' &, so rates 9 and 9 print as "18%", not "99%".
                                    If Val(TextCommPer1.Text) > 0 Or Val(TextCommPer2.Text) > 0 Then
                                        StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                        StringMasterDataValue = StringMasterDataValue & Chr(32) & Val(TextCommPer1.Text) + Val(TextCommPer2.Text) & "%"
                                    ElseIf Val(TextCommPer3.Text) >= 0 Then
                                        StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                        StringMasterDataValue = StringMasterDataValue & Chr(32) & Val(TextCommPer3.Text) & "%"
                                    End If
                                ElseIf StrComp("OutStanding", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    ' The balance prints without its Dr or Cr mark and is blank
                                    ' when zero: "1500.00 Dr" prints as "1500.00".
                                    If Val(Bal_TextBox.Text.Replace("Dr", "").Replace("Cr", "")) = 0 Then
                                        StringMasterDataValue = ""
                                    Else
                                        StringMasterDataValue = Trim(Bal_TextBox.Text.Replace("Dr", "").Replace("Cr", ""))
                                    End If

                                End If
                                If StrComp("Co_Name", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                Else
                                End If
                                ' Underscores become spaces for every type in this group,
                                ' including stored values.
                                StringMasterDataValue = StringMasterDataValue.Replace("_", " ")
                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                            ElseIf StrComp("If-IGST-ELSE-SGST", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("If-IGST-ELSE-CGST", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Or StrComp("If-IGST-TEXT-AAAA|ELSE|TEXT-BBBB", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                ' These types choose IGST or the CGST/SGST pair from the colour of
                                ' InterStateorLocal_TB, not its text: red means inter-state.
                                Rect_X_Pos = Val(.Rows(j).Cells(De_Print_M_DG_X.Name).Value) + (Left_Adjust)
                                Rect_Y_Pos = Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust) + (Top_BottomDet_Adjust)
                                If RowNoAdd_Flag = 1 Then Rect_Y_Pos = (X_pos + Val(.Rows(j).Cells(De_Print_M_DG_Y.Name).Value) + (Top_Top_Adjust))
                                Rect_Y_Pos = Rect_Y_Pos + add_y_pos
                                Rect_W_len = Val(.Rows(j).Cells(De_Print_M_DG_Width.Name).Value)
                                Rect_H_len = Val(.Rows(j).Cells(De_Print_M_DG_Height.Name).Value)
                                StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                If StrComp("If-IGST-ELSE-SGST", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then

                                    If InterStateorLocal_TB.ForeColor = Color.Red Then     ''"Inter-State Code" 'For IGST Display
                                        StringMasterDataValue = "value_details_total_igst_value"
                                    Else
                                        StringMasterDataValue = "value_details_total_sgst_value"
                                    End If
                                    ' Fetches the chosen total through Get_Main_Data_Value and
                                    ' prints it with two decimals and no separators, so 12345.6
                                    ' prints as 12345.60.
                                    StringMasterDataValue = Get_Main_Data_Value(StringMasterDataValue, j, 1)
                                    StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")

                                ElseIf StrComp("If-IGST-ELSE-CGST", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    If InterStateorLocal_TB.ForeColor = Color.Red Then     ''"Inter-State Code" 'For IGST Display
                                        StringMasterDataValue = "value_details_total_igst_value"
                                    Else
                                        StringMasterDataValue = "value_details_total_cgst_value"
                                    End If
                                    StringMasterDataValue = Get_Main_Data_Value(StringMasterDataValue, j, 1)
                                    StringMasterDataValue = Format(Val(StringMasterDataValue), "Standard").ToString().Replace(",", "")

                                ElseIf StrComp("If-IGST-TEXT-AAAA|ELSE|TEXT-BBBB", Trim(.Rows(j).Cells(De_Print_M_DG_Type.Name).Value)) = 0 Then
                                    StringMasterDataValue = Trim(.Rows(j).Cells(De_Print_M_DG_TextName.Name).Value)
                                    Dim A As String
                                    Dim B As String
                                    A = StringMasterDataValue
                                    B = ""
                                    Dim MyStr1 As String = ""
                                    Dim MyStr2 As String = ""
                                    ' TextName holds two texts around "|ELSE|": "IGST|ELSE|CGST +
                                    ' SGST" prints "IGST" for inter-state and "CGST + SGST"
                                    ' otherwise.
                                    Dim P As String() = A.Split(New String() {"|ELSE|"}, StringSplitOptions.None)

                                    ' Without "|ELSE|" there is no second part, and the error is
                                    ' shown. The inter-state case then prints the whole TextName,
                                    ' and the other case prints blank.
                                    Try
                                        MyStr1 = (P(0))
                                        MyStr2 = (P(1))

                                    Catch ex As Exception
                                        MsgBox(ex.Message)
                                    End Try

                                    If InterStateorLocal_TB.ForeColor = Color.Red Then     ''"Inter-State Code" 'For IGST Display
                                        StringMasterDataValue = MyStr1
                                    Else
                                        StringMasterDataValue = MyStr2
                                    End If
                                End If

                                Pdf_X = XUnit.FromPresentation(Rect_X_Pos)
                                Pdf_Y = XUnit.FromPresentation(Rect_Y_Pos)
                                Pdf_W = XUnit.FromPresentation(Rect_W_len)
                                Pdf_H = XUnit.FromPresentation(Rect_H_len)
                                TextRect = New XRect(Pdf_X, Pdf_Y, Pdf_W, Pdf_H)
                                gfx.DrawRectangle(pBrush, Cell_Brush, TextRect)   ''  Pen   ''Brush as required
                                tf.DrawString(StringMasterDataValue, arialprn, tBrush, TextRect)

                            End If
                        End If

                    Next
                End With
                ' Only the cutoff test clears BodyRowAdjust, so a page where all remaining rows
                ' fit ends the copy here.
                If BodyRowAdjust = 1 Then

                    Exit Do

                End If

                ' A continuation page repeats the A4 size and orientation. AutoSlNo is left as
                ' is, so item rows carry on from where the last page stopped; the page number goes on.
                PrintPageNo = PrintPageNo + 1
                pdfPage = document.AddPage()
                pdfPage.Size = PageSize.A4
                If LandScape2_CheckBox.Checked = True Then
                    pdfPage.Orientation = PageOrientation.Landscape
                Else
                    pdfPage.Orientation = PageOrientation.Portrait
                End If
                gfx = XGraphics.FromPdfPage(pdfPage)
                tf = New XTextFormatter(gfx)

            Loop
            ' The pass count rises even when a pass printed nothing.
            Copy_Count = Copy_Count + 1
        Loop While Copy_Count <= 5

        Dim cntmyFile As String
        Dim cntmyFolder As String

        ' The month folder name is "YM_" followed by the document date as a four-digit year, an
        ' underscore and a two-digit month.
        cntmyFile = "YM_" + De_Dated.Value.ToString("yyyy_MM")
        cntmyFolder = PrintOut_File_Location_TranLocation + "\" + cntmyFile
        ' The month folder is created both for the plain print-out and for the signed copies.
        DKCreateFolder(cntmyFolder)
        ' PrintOut_File_Location_Tran, a form field, is extended with the month folder and then
        ' used in the saved path.
        PrintOut_File_Location_Tran = PrintOut_File_Location_Tran + "\" + cntmyFile
        cntmyFolder = App_PrintOut_FileLocation_DSC + "\" + cntmyFile
        DKCreateFolder(cntmyFolder)

        ' The file name is built from the screen title without "Transaction-", plus the
        ' document number, as Check_print_file_exist looks for it. Backslashes are removed, "/"
        ' becomes "_" and spaces are dropped. "Transaction-Sales Invoice" with number SI/0042
        ' gives "SalesInvoice_SI_0042.pdf", and the signed name ends in "_DSC.pdf".
        Dim BaseFileName As String = (Current_Master.Text.Replace("Transaction-", "")) + "_" + PPTrn_TextBox.Text
        Dim cntthisPDFOutFIleDSC_Name As String = BaseFileName.Replace("\", "").Replace("/", "_").Replace(" ", "") + "_DSC.pdf"
        BaseFileName = "\" + BaseFileName.Replace("\", "").Replace("/", "_").Replace(" ", "") + ".pdf"

        ' The full path is Root_Directory after its text replacements, then "\PrintOut_File", then
        ' the transaction folder with its month folder, then the file name built above.
        BaseFileName = Root_Directory.Replace(":\", ":").Replace("\\RalmeLix AppData", "\RalmeLix AppData") + "\PrintOut_File" + PrintOut_File_Location_Tran + BaseFileName.Replace("\\", "\")
        ' FileName_Signed records where the signed copy belongs, in the month folder under
        ' App_PrintOut_FileLocation_DSC; this method does not write that file.
        FileName_Signed.Text = App_PrintOut_FileLocation_DSC.Replace(":\", ":").Replace("\\RalmeLix AppData", "\RalmeLix AppData") + "\" + cntmyFile + "\" + cntthisPDFOutFIleDSC_Name

        FileName_LB.Text = BaseFileName

        ' Save the document...
        SupportDocumnet_CBx.Text = BaseFileName
        ' Save writes the whole document and replaces any file of the same name. An IO error here
        ' is not caught and reaches the caller.
        document.Save(BaseFileName)
        ' The saved file is opened in VBrowser for viewing.
        VBrowser.Navigate(BaseFileName)

        ' The view panel is brought forward and shown, and the preview and print buttons are
        ' disabled while it is up.
        PrintView_Panel.BringToFront()
        PrintPreviewButton.Enabled = False
        PrintButton.Enabled = False
        PrintButton.Enabled = False
        PrintView_Panel.Visible = True

    End Sub

End Class
