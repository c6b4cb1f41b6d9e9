' Gathers assorted event handlers and helpers for the eInvoice form: formula evaluation,
' print-layout setup grids, a test PDF preview, customer lookup by ship name, navigation lists, a
' date cut-off check and the e-way bill / e-invoice panels. Formula evaluation uses
' TempDataGridView1 as a scratch list of tokens: GetValueforFormula fills it,
' ArithmeticwithBracket folds it in place, and ASum reads the single remaining row. The two detail
' list boxes and the branch list write into the current cell of De_PrintSetup_Main_DataGridView1,
' so a cell there must be current before they are used. Dragging of PrintView_Panel and
' Setting_TabControl relies on the allowCoolMove flag and the myCoolPoint grab offset, which both
' controls share.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports System.IO
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the trimmed input when it is exactly one of the six operator characters + - / * \ %,
    ''' and an empty string for anything else, such as "( ", "5" or "++". StrComp with compare mode
    ''' 0 makes the test a binary, case-sensitive match.
    ''' </summary>
    Function Get_if_Symbol(ByVal V0 As String)
        Dim X As Object = ""
        V0 = Trim(V0)
        If StrComp("+", V0, 0) = 0 Or StrComp("-", V0, 0) = 0 Or StrComp("/", V0, 0) = 0 Or StrComp("*", V0, 0) = 0 Or StrComp("\", V0, 0) = 0 Or StrComp("%", V0, 0) = 0 Then
            X = V0
        End If
        Return X
    End Function

    ''' <summary>
    ''' Expects a formula whose tokens are separated by "|", for example "2|+|3|*|4". Each trimmed
    ''' token goes into its own row of column 0 of TempDataGridView1, and ASum then reduces those
    ''' rows to one number, which is rounded to two decimals.
    ''' </summary>
    Function GetValueforFormula(ByVal AAA As String)
        Dim X As Object
        Dim i As Integer
        Dim Y As String = AAA
        Dim z As String() = Y.Split("|")
        ' The scratch grid has to start empty, because the evaluator reads rows by position and
        ' any leftover row from an earlier call would be taken as an operand.
        TempDataGridView1.Rows.Clear()
        i = 0
        For Each Ivalue In z
            TempDataGridView1.Rows.Add(1)
            TempDataGridView1.Item(0, i).Value = Trim(CStr(Ivalue))
            i = i + 1
        Next
        X = ASum()
        ' Math.Round with two digits uses the default to-even midpoint rule, and Val turns a
        ' non-numeric result into 0.
        X = Math.Round(Val(X), 2)
        GetValueforFormula = X
    End Function

    ''' <summary>
    ''' Runs the in-place reduction and then reads whatever is left in row 0 as the result. The
    ''' return value of ArithmeticwithBracket is ignored here.
    ''' </summary>
    Function ASum()
        ArithmeticwithBracket()
        ASum = Val(TempDataGridView1.Item(0, 0).Value)
    End Function

    ''' <summary>
    ''' Each pass looks for the first operand–operator–operand triple, writes Arithmetic(V1, Symbol,
    ''' V3) into the second operand's row, removes the first operand's row and the operator's row,
    ''' and then calls itself again. For "2|+|3|*|4" the first pass stores Arithmetic(2,"+",3) in
    ''' row 2 and removes rows 0 and 1, leaving result, "*", "4". The second pass folds those three
    ''' rows. Bracket rows are skipped, so operands are combined strictly from left to right.
    ''' </summary>
    Function ArithmeticwithBracket()
        Dim V1 As Double
        Dim V3 As Double
        Dim Symbol As String = ""
        Dim Plus As Integer = 0
        Dim V0 As String = "0"
        Dim OprCode As Integer = 0
        Dim STK As Integer = 0
        ArithmeticwithBracket = Val(TempDataGridView1.Item(0, 0).Value)
        ' The loop visits every row except the last one.
        For i As Integer = 0 To TempDataGridView1.Rows.Count - 2
            OprCode = OprCode + 1
            V0 = Trim(TempDataGridView1.Item(0, i).Value)
            If StrComp("(", V0, 0) = 0 Then
                Continue For
            End If
            If StrComp(")", V0, 0) = 0 Then
                Continue For
            End If
            ' An operator is taken only right after a first operand (STK = 1). A leading operator
            ' or a second operator in a row is ignored, so "-|5" evaluates to 5. Tokens that are
            ' neither numbers nor operators are passed over as well.
            If StrComp("+", V0, 0) = 0 Or StrComp("-", V0, 0) = 0 Or StrComp("/", V0, 0) = 0 Or StrComp("*", V0, 0) = 0 Or StrComp("\", V0, 0) = 0 Or StrComp("%", V0, 0) = 0 Then
                If STK = 1 Then
                    Symbol = V0
                    STK = 2
                End If
            Else
                If IsNumeric(V0) Then
                    If STK = 0 Then
                        STK = 1
                        V1 = Val(V0)
                        ' Plus remembers the row of the first operand. Removing that index twice
                        ' deletes the operand and then the operator, which has moved up into the
                        ' same index.
                        Plus = i
                    ElseIf STK = 2 Then
                        STK = 3
                        V3 = Val(V0)
                    End If
                    If STK = 3 Then
                        TempDataGridView1.Item(0, i).Value = (Arithmetic(V1, Symbol, V3))
                        ' After both removals, the folded result shifts up to the first operand's
                        ' old position. After a full reduction it therefore ends up in row 0,
                        ' where ASum reads it.
                        TempDataGridView1.Rows.RemoveAt(Plus)
                        TempDataGridView1.Rows.RemoveAt(Plus)
                        Exit For
                    End If
                End If
            End If
        Next
        ' OprCode counts the rows visited in this pass. The method calls itself again when more
        ' than one row was visited and a triple was folded in this pass.
        If OprCode > 1 And STK = 3 Then
            ArithmeticwithBracket()
        End If
    End Function

    ''' <summary>
    ''' Builds a two-page sample PDF with PDFsharp: page one gets corner-to-corner diagonals, a
    ''' centred ellipse, rectangles, justified and rotated text and an image; page two gets the same
    ''' image. The file is saved, shown in VBrowser inside PrintView_Panel, and the preview and
    ''' print buttons are disabled while the preview is shown.
    ''' </summary>
    Private Sub Print_Support_PDF()
        ' Create a new PDF document
        Dim doc As New PdfDocument()
        doc.Info.Title = "Created with PDFsharp"

        ' Create an empty page
        Dim page As PdfPage = doc.AddPage()
        ' Get an XGraphics object for drawing
        Dim gfx As XGraphics = XGraphics.FromPdfPage(page)

        Dim pen As New XPen(XColor.FromArgb(0, 0, 0))

        gfx.DrawLine(pen, New XPoint(0, 0), New XPoint(page.Width.Point, page.Height.Point))

        gfx.DrawLine(pen, New XPoint(page.Width.Point, 0), New XPoint(0, page.Height.Point))
        ' The ellipse starts at 3/10 of the page width and height and spans 2/5 of each, so it is
        ' centred. On a page 595 points wide it runs from x = 178.5 to x = 416.5.
        gfx.DrawEllipse(pen, 3 * page.Width.Point / 10, 3 * page.Height.Point / 10, 2 * page.Width.Point / 5, 2 * page.Height.Point / 5)

        Dim font As XFont = New XFont("Verdana", 10, XFontStyleEx.Bold)
        Dim ContentWidth As Double

        ' Presentation units are 1/96 inch, so 780 converts to 585 points. Likewise, the width and
        ' height below become 225 and 75 points.
        ContentWidth = XUnit.FromPresentation(780)

        gfx.DrawRectangle(pen, 2, 120, ContentWidth, 30)

        ' Create a XTextFormatter. gfx is an XGraphics object.
        Dim tf As New XTextFormatter(gfx)


        Dim width As Double = XUnit.FromPresentation(300)
        Dim height As Double = XUnit.FromPresentation(100)

        ' Set the alignment of the XTextFormatter.
        tf.Alignment = XParagraphAlignment.Justify

        ' Define a rectangle by a XRect object
        Dim rect1 As New XRect(35, 25, 60, 25)
        gfx.DrawRectangle(XPens.Black, XBrushes.Yellow, rect1)

        Dim rect As New XRect(10, 10, width, height)
        ' Now we draw some strings with our XTextFormatter object.
        tf.DrawString("Hello" & vbCrLf & "World" & "xUnitand Xamarin.", font, XBrushes.Black, rect)

        ' ---------------ANGlE-----------

        gfx.RotateAtTransform(60, New XPoint(120, 550))
        gfx.DrawString("Text Here", font, XBrushes.Black, New XPoint(20, 550))
        ' XGraphics transforms accumulate, so the string drawn after this line is under both
        ' rotations, 240 degrees in total about (120, 550).
        gfx.RotateAtTransform(180, New XPoint(120, 550))

        gfx.DrawString("Hello,rrrr Morgan \r\n ddddd World!", font, XBrushes.Black, 100, 270, XStringFormats.BaseLineRight)

        ' Load the image
        Dim ImFullPath As String

        ImFullPath = Path.GetTempPath

        ImFullPath = ImageFileLocation & "NewButton.png"

        Dim image As XImage = XImage.FromFile(ImFullPath)

        ' The image must stay open while it is drawn and is disposed right afterwards. It is
        ' loaded again from the same path for the second page.
        gfx.DrawImage(image, 60, 37, 40, 19)
        image.Dispose()
        gfx.Dispose()

        ' create a new Page
        page = doc.AddPage()
        gfx = XGraphics.FromPdfPage(page)

        ' Each assignment replaces the previous size, so the second page ends up as PageSize.Post
        ' before it is switched to landscape orientation.
        page.Size = PageSize.A5
        page.Size = PageSize.A4
        page.Size = PageSize.Post

        page.Orientation = PageOrientation.Landscape

        image = XImage.FromFile(ImFullPath)
        gfx.DrawImage(image, 100, 37, 40, 19)
        image.Dispose()
        gfx.Dispose()

        ' A bare file name is saved relative to the process's current directory. GetFullPath below
        ' resolves it against that same directory, so the browser opens the file that was just
        ' written.
        Dim FullPath As String = "HelloWorld.pdf"
        doc.Save(FullPath)
        doc.Dispose()


        VBrowser.Navigate(Path.GetFullPath(FullPath))
        PrintView_Panel.BringToFront()
        Me.PrintPreviewButton.Enabled = False
        Me.PrintButton.Enabled = False
        PrintView_Panel.Visible = True


    End Sub
    Private Sub Print_TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_TabControl.SelectedIndexChanged

    End Sub

    Private Sub Copy_PrintFormatLocal_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Copy_PrintFormatLocal_Button.Click

    End Sub

    Private Sub CloseButton_De_MIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton_De_MIt.Click
        Setting_TabControl.Visible = False
    End Sub

    Private Sub Close_Button_PrintSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button_PrintSetup.Click
        Setting_TabControl.Visible = False
    End Sub

    Private Sub PrintView_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PrintView_Panel.Paint

    End Sub

    Private Sub Setting_TabControl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Setting_TabControl.MouseMove
        ' Moves the tab control by how far the pointer has travelled from the grab point stored in
        ' myCoolPoint. This happens only while the shared allowCoolMove flag is set.
        If allowCoolMove = True Then
            With Setting_TabControl
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub

    Private Sub Setting_TabControl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Setting_TabControl.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub De_Item_Setting_DataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles De_Item_Setting_DataGridView.DataError
        ' Context is a flags value, and its string form lists every set flag. Errors that arise
        ' only while formatting or displaying a cell are therefore silenced, while commit and
        ' parsing errors still throw.
        If e.Context.ToString().Contains("Formatting") Or e.Context.ToString().Contains("Display") Then
            e.ThrowException = False
        End If

    End Sub

    Private Sub De_Itm_Pr_DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles De_Itm_Pr_DataGridView.CellContentClick

    End Sub

    Private Sub De_Itm_Pr_DataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles De_Itm_Pr_DataGridView.CellEndEdit

    End Sub

    Private Sub De_Itm_Pr_DataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles De_Itm_Pr_DataGridView.CellEnter
        PrintView_Close_Btn.PerformClick()
        ' ListVisible_LB stores a state value in its text: 5 while the font-colour column is
        ' entered and 0 for any other column. Entering any cell also closes the print preview
        ' first.
        If StrComp(De_Itm_Pr_DataGridView.Columns(e.ColumnIndex).Name, De_Itm_Pr_FontColor.Name) = 0 Then
            ListVisible_LB.Text = 5
        Else
            ListVisible_LB.Text = 0
        End If
    End Sub

    Private Sub De_Itm_Pr_DataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles De_Itm_Pr_DataGridView.DataError
        If e.Context.ToString().Contains("Formatting") Or e.Context.ToString().Contains("Display") Then
            e.ThrowException = False
        End If
    End Sub

    Private Sub De_Itm_Pr_DataGridView_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De_Itm_Pr_DataGridView.Enter
        De_PrintSetup_DG_Selected_LB.Text = "Product_Grid"
        PrintSetupFormat_DataGridView_Show.Visible = False

    End Sub

    Private Sub De_Itm_Pr_DataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles De_Itm_Pr_DataGridView.KeyDown
        Dim i As Integer
        With De_Itm_Pr_DataGridView
            ' F12 resets the current row to the defaults set in
            ' DefaultSetupRow_De_Itm_Pr_DataGridView.
            If e.KeyCode = Keys.F12 Then
                DefaultSetupRow_De_Itm_Pr_DataGridView(.CurrentCell.RowIndex)
            End If
            If e.KeyCode = Keys.I Then
                i = .CurrentCell.RowIndex
                .Rows.Add(1)
                ' After a row is appended, each row from Count-2 down to max(i,1) copies every
                ' cell from the row above it. The rows from max(i,1)-1 onward move down one place,
                ' and that row then appears twice. With i = 2, row 2 takes row 1's values and row
                ' 3 takes the old row 2's values. With i = 0, row 0 is duplicated into row 1.
                For j As Integer = .Rows.Count - 2 To Math.Max(i, 1) Step -1
                    For k As Integer = 0 To .Columns.Count - 1
                        .Rows(j).Cells(k).Value = .Rows(j - 1).Cells(k).Value
                    Next
                Next
            End If
        End With

    End Sub
    ''' <summary>
    ''' The style and alignment defaults come from item positions 1 and 2 of those combo-box
    ''' columns, so the lists must hold at least two and three items respectively. PrintYesNo starts
    ''' as "No".
    ''' </summary>
    Private Sub DefaultSetupRow_De_Itm_Pr_DataGridView(ByVal i As Integer)
        With De_Itm_Pr_DataGridView
            .Rows(i).Cells(De_Itm_Pr_FontColor.Name).Value = "#000000"
            .Rows(i).Cells(De_Itm_Pr_FontName.Name).Value = "Consolas"
            .Rows(i).Cells(De_Itm_Pr_FontSize.Name).Value = 9
            .Rows(i).Cells(De_Itm_Pr_FontStyle.Name).Value = De_Itm_Pr_FontStyle.Items(1).ToString()
            .Rows(i).Cells(De_Itm_Pr_Alignment.Name).Value = De_Itm_Pr_Alignment.Items(2).ToString()
            .Rows(i).Cells(De_Itm_Pr_DataCalculate.Name).Value = "DATA"
            .Rows(i).Cells(De_Itm_Pr_PrintYesNo.Name).Value = "No"
            .Rows(i).Cells(De_Itm_Pr_X.Name).Value = 5
            .Rows(i).Cells(De_Itm_Pr_W.Name).Value = 100
            .Rows(i).Cells(De_Itm_Pr_H.Name).Value = 35

        End With
    End Sub


    Private Sub Print_DOC_Details_ListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_DOC_Details_ListBox.DoubleClick
        Print_DOC_Details_ListBox_Selection(Print_DOC_Details_ListBox.SelectedIndex)
    End Sub

    Private Sub Print_DOC_Details_ListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Print_DOC_Details_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            Print_DOC_Details_ListBox_Selection(Print_DOC_Details_ListBox.SelectedIndex)
        End If
    End Sub

    Private Sub Print_DOC_Details_ListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_DOC_Details_ListBox.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Writes the chosen list item into the current setup cell. When the row's type column is
    ''' "Doc_MUL_Details" and the cell already has more than one non-blank character, the item is
    ''' appended on a new line, so "Name" then "Addr" gives "Name" CRLF "Addr". Otherwise the item
    ''' replaces the cell. Ival must be a valid item index.
    ''' </summary>
    Private Sub Print_DOC_Details_ListBox_Selection(ByVal Ival As Integer)
        Dim i As Integer
        Dim J As Integer
        i = De_PrintSetup_Main_DataGridView1.CurrentCell.RowIndex
        J = De_PrintSetup_Main_DataGridView1.CurrentCell.ColumnIndex
        If StrComp(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_Type.Name).Value, "Doc_MUL_Details") = 0 Then
            If Len(Trim(De_PrintSetup_Main_DataGridView1.CurrentCell.Value)) > 1 Then

                De_PrintSetup_Main_DataGridView1.CurrentCell.Value = De_PrintSetup_Main_DataGridView1.CurrentCell.Value & vbCrLf & Print_DOC_Details_ListBox.Items(Ival).ToString()
            Else
                De_PrintSetup_Main_DataGridView1.CurrentCell.Value = Print_DOC_Details_ListBox.Items(Ival).ToString()
            End If
        Else
            De_PrintSetup_Main_DataGridView1.CurrentCell.Value = Print_DOC_Details_ListBox.Items(Ival).ToString()
        End If
    End Sub

    Private Sub Branches_List_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Branches_List.SelectedIndexChanged

    End Sub

    Private Sub Branches_List_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Branches_List.DoubleClick
        ' A SelectedIndex of -1 means nothing is chosen. The guard keeps the current cell
        ' unchanged in that case.
        If Branches_List.SelectedIndex >= 0 Then De_PrintSetup_Main_DataGridView1.CurrentCell.Value = Branches_List.Items(Branches_List.SelectedIndex).ToString()
    End Sub
    ''' <summary>
    ''' Finds the first row of ALLView.OtherBranch_DG whose BrName equals the branch shown in
    ''' BranchChange_Cbx and returns that row's AAA column. It returns an empty string when the
    ''' combo box or AAA is blank, or when no row matches. The final grid row is not searched.
    ''' </summary>
    Function Select_Branch_Data(ByVal AAA As String)
        Dim X As Object = ""
        Dim i As Integer
        If Len(BranchChange_Cbx.Text) > 0 And Len(Trim(AAA)) > 0 Then
            For i = 0 To ALLView.OtherBranch_DG.RowCount - 2
                If StrComp(ALLView.OtherBranch_DG.Rows(i).Cells("BrName").Value, BranchChange_Cbx.Text) = 0 Then
                    X = ALLView.OtherBranch_DG.Rows(i).Cells(AAA).Value
                    Exit For
                End If
            Next
        End If
        Return X
    End Function

    Private Sub Print_VC_Details_ListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_VC_Details_ListBox.DoubleClick
        Print_VC_Details_ListBox_Selection(Print_VC_Details_ListBox.SelectedIndex)
    End Sub

    Private Sub Print_VC_Details_ListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Print_VC_Details_ListBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            Print_VC_Details_ListBox_Selection(Print_VC_Details_ListBox.SelectedIndex)
        End If
    End Sub

    Private Sub Print_VC_Details_ListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Print_VC_Details_ListBox.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Same append-or-replace rule as the document list, keyed on the row type "VC_MUL_Details".
    ''' </summary>
    Private Sub Print_VC_Details_ListBox_Selection(ByVal Ival As Integer)
        Dim i As Integer
        Dim J As Integer
        i = De_PrintSetup_Main_DataGridView1.CurrentCell.RowIndex
        J = De_PrintSetup_Main_DataGridView1.CurrentCell.ColumnIndex
        If StrComp(De_PrintSetup_Main_DataGridView1.Rows(i).Cells(De_Print_M_DG_Type.Name).Value, "VC_MUL_Details") = 0 Then
            If Len(Trim(De_PrintSetup_Main_DataGridView1.CurrentCell.Value)) > 1 Then

                De_PrintSetup_Main_DataGridView1.CurrentCell.Value = De_PrintSetup_Main_DataGridView1.CurrentCell.Value & vbCrLf & Print_VC_Details_ListBox.Items(Ival).ToString()
            Else
                De_PrintSetup_Main_DataGridView1.CurrentCell.Value = Print_VC_Details_ListBox.Items(Ival).ToString()
            End If
        Else
            De_PrintSetup_Main_DataGridView1.CurrentCell.Value = Print_VC_Details_ListBox.Items(Ival).ToString()
        End If
    End Sub


    Private Sub Main_Reprt_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Main_Reprt_ToolStripMenuItem.Click
        ' The report title passed on is the current master caption with its "Transaction-" prefix
        ' removed.
        Dim NewStr As String = Current_Master.Text.Replace("Transaction-", "")
        Transaction_Report_Show(1, "Report | Transaction", NewStr)
    End Sub

    Private Sub ProductReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductReportToolStripMenuItem.Click

    End Sub

    Private Sub De_ReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De_ReportButton.Click

        MainReport_ContextMenuStrip.Show(300, 70)
        MainReport_ContextMenuStrip.Show()
    End Sub

    Private Sub HideNullCol_CB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideNullCol_CB.CheckedChanged
        If HideNullCol_CB.Checked = True Then

            For i As Integer = 0 To Transaction_Main_DG.Columns.Count - 1
                ' A column is hidden only when the first row holds the literal text "Null". Other
                ' rows are not checked, so a column with data further down is hidden as well.
                If StrComp(Transaction_Main_DG.Rows(0).Cells(i).Value, "Null") = 0 Then
                    Try
                        Transaction_Main_DG.Columns(i).Visible = False
                    Catch ex As Exception

                    End Try

                End If

            Next
        Else
            ' Unchecking makes every column visible, including any column that was hidden by other
            ' means.
            For i As Integer = 0 To Transaction_Main_DG.Columns.Count - 1
                Transaction_Main_DG.Columns(i).Visible = True
            Next
        End If
    End Sub

    Private Sub PrintSetup_GroupBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetup_GroupBox.Enter
        PrintView_Close_Btn.PerformClick()
    End Sub

    Private Sub DE_VC_TabControl2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DE_VC_TabControl2.SelectedIndexChanged

    End Sub

    Private Sub De_Ship_Name_TB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De_Ship_Name_TB.TextChanged
        ' Searching on each keystroke runs only while ActivateADD01 is 0. The text box can
        ' therefore be filled by other code without starting a lookup.
        If ActivateADD01 = 0 Then
            Cust_NameSelected(De_Ship_Name_TB.Text)
            CustVedorName_AndroidSearch(VCName, De_Ship_Name_TB.Text)
        End If
    End Sub

    Private Sub De_Ship_Name_TB_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles De_Ship_Name_TB.KeyDown
        Dim i As Integer

        If e.KeyCode = Keys.Down Then
            If Search_CVNameAnyPart_CB.Checked = True Then
                Cust_DataGridView_Main.Focus()
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            ' In any-part search mode, Enter always picks the first row of the filtered grid, not
            ' the highlighted row.
            If Search_CVNameAnyPart_CB.Checked = True Then
                If Cust_DataGridView_Main.Rows.Count > 0 Then
                    i = 0
                    Dim NewCat As String = "Main"
                    ' A DBNull category falls back to "Main". The ID and category are then turned
                    ' into a row number by GetCustRowNo, and that row number is what FillData
                    ' expects.
                    If IsDBNull(Cust_DataGridView_Main.Rows(i).Cells("Category").Value) = False Then
                        NewCat = Cust_DataGridView_Main.Rows(i).Cells("Category").Value
                    End If
                    i = GetCustRowNo(CStr(Cust_DataGridView_Main.Rows(i).Cells("ID").Value), NewCat)
                    FillData(i)
                    CustListGroupBox2.Visible = False
                End If
            Else
                ' In the other mode, the current row of Cust_DataGridView is passed to FillData
                ' directly.
                i = Cust_DataGridView.CurrentCell.RowIndex
                FillData(i)
                CustListGroupBox2.Visible = False
            End If
        End If
    End Sub

    Private Sub De_Ship_Name_TB_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De_Ship_Name_TB.Enter
        ' The customer list brought to the front depends on the search mode, so that Enter and
        ' Down in the ship-name box act on the list that is visible.
        HelpViewTakenno = 112
        CustListGroupBox2.BringToFront()
        CustListGroupBox2.Visible = True
        If Search_CVNameAnyPart_CB.Checked = True Then
            Cust_DataGridView_Main.BringToFront()
            CustomerList_Close_Button.BringToFront()
        Else
            Cust_DataGridView.BringToFront()
            CustomerList_Close_Button.BringToFront()
        End If
    End Sub

    Private Sub ShowOtherTotal_Col_CBx_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowOtherTotal_Col_CBx.CheckedChanged
        If ShowOtherTotal_Col_CBx.Checked = True Then
            TG_ADName.Visible = True
            TG_Priority.Visible = True
            TG_DBName.Visible = True
            TG_AcNo.Visible = True
        Else
            TG_ADName.Visible = False
            TG_Priority.Visible = False
            TG_DBName.Visible = False
            TG_AcNo.Visible = False
        End If
    End Sub
    Private Sub Main_02_Tabpage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Main_02_Tabpage.SelectedIndexChanged
    End Sub

    Private Sub Goto_ListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Goto_ListBox.DoubleClick
        If Goto_ListBox.SelectedIndex >= 0 Then
            Form1.SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString())
        End If
    End Sub

    Private Sub Goto_ListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Goto_ListBox.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Goto_ListBox.SelectedIndex >= 0 Then
            Form1.SelectdListedMenu(Goto_ListBox.SelectedIndex, Goto_ListBox.Items(Goto_ListBox.SelectedIndex).ToString())
        End If
    End Sub

    Private Sub GoTo_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoTo_Button.Click
        ' Toggles the go-to list. Showing it also hides the login panel and the print-page view so
        ' they do not cover it.
        If Goto_ListBox.Visible = True Then
            Goto_ListBox.Visible = False
        Else
            LoginPanel1.Visible = False
            Goto_ListBox.Visible = True
            PrintPage_OuterView.Visible = False
            Goto_ListBox.BringToFront()
            Goto_ListBox.Focus()
        End If
    End Sub

    Private Sub De_Dated_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De_Dated.ValueChanged
        DateExpired_Check()
    End Sub
    Private Sub DateExpired_Check()
        Dim J As Integer
        ' DateDiff counts whole days from End_Date_Module to the chosen date. A date two days
        ' after the end date gives 2, which shows the message and closes the form, while the end
        ' date itself gives 0 and is allowed.
        J = DateDiff(DateInterval.Day, End_Date_Module, De_Dated.Value)
        J = DateDiff(DateInterval.Day, End_Date_Module, De_Dated.Value)
        If J > 0 Then

            MsgBox(End_Date_Module & " Date Expired, It will Close EMAS Transacation Application")

            Close()

        End If
    End Sub

    Private Sub B2C_Sub_RTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GSP_TaxNA_NE_None_CBx_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Enable_OpenMa_TB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Enable_OpenMa_TB_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enable_OpenMa_TB.TextChanged
        ' The comparison is upper-cased, so any letter case of the fixed word unlocks the GST
        ' invoice panel. Nothing in this handler locks the panel again.
        If StrComp("HARPER", UCase(Enable_OpenMa_TB.Text)) = 0 Then
            Panel_GST_Inv.Enabled = True
            Panel_GST_Inv.BackColor = Color.Cornsilk
        End If
    End Sub

    Private Sub Convert_to_E_Invoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert_to_E_Invoice.Click
        GST_Invoice_Generate()
    End Sub

    Private Sub ItemFullPage_BTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemFullPage_BTN.Click


    End Sub
    Private Sub EWayorEInv_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EWayorEInv_Btn.Click
        ' When both check boxes are ticked, the e-way bill option wins. When neither is ticked,
        ' only the close button is brought forward.
        If GST_DC_EWay_Bill.Checked = True Then
            EwayInvoice_Panel.Visible = True
            EwayInvoice_Panel.BringToFront()
            DCEway_TabControl.Location = New Point(0, 0)
            DCEway_TabControl.Visible = True

        ElseIf GST_E_Invoice_CB.Checked = True Then
            EwayInvoice_Panel.Visible = True
            EwayInvoice_Panel.BringToFront()
            Other_Details_TabControl.Location = New Point(0, 0)
            Other_Details_TabControl.Visible = True
            EwayBill_Main_DG.Size = New System.Drawing.Point(1255, 236)
            DC_Eway_01_Panel.Size = New System.Drawing.Point(1295, 350)
        End If
        Close_EwayEInv_Btn.BringToFront()
    End Sub

    Private Sub Close_EwayEInv_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_EwayEInv_Btn.Click
        EwayInvoice_Panel.Visible = False
    End Sub

    Private Sub EwayInvoice_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EwayInvoice_Panel.Paint

    End Sub

    Private Sub PrintView_Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrintView_Panel.MouseDown
        allowCoolMove = True
        ' Stores where the pointer grabbed the panel. If it was grabbed at (10,10) and the pointer
        ' moves to (15,12), MouseMove shifts the panel by (+5,+2).
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub PrintView_Panel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrintView_Panel.MouseMove
        If allowCoolMove = True Then
            With PrintView_Panel
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub

    Private Sub PrintView_Panel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrintView_Panel.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Eway_Get_Data_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eway_Get_Data_Btn.Click
        Dim Iget_DAta As Integer
        Iget_DAta = GET_WayBillDATA()
        ' The e-way bill is prepared only when fetching its data returns 1. Any other return value
        ' leaves everything unchanged.
        If Iget_DAta = 1 Then
            MakeReadyEwayBIll()
        End If
    End Sub

End Class
