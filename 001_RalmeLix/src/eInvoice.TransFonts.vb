Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports PdfSharp.Fonts

''' <summary>
''' PDFsharp 6 finds no fonts by itself off Windows: each family the print layout names
''' (Verdana, Calibri, Arial, Times New Roman, ...) is drawn with the DejaVu fonts of the
''' system (Debian package fonts-dejavu-core) - serif families with DejaVu Serif, fixed-width
''' ones with DejaVu Sans Mono, all others with DejaVu Sans.
''' </summary>
Public Class TransPdfFontResolver
    Implements IFontResolver

    Public Shared FontFolders() As String = {"/usr/share/fonts/truetype/dejavu", "/usr/share/fonts/dejavu", "C:\Windows\Fonts"}

    Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim F As String = LCase(familyName)
        Dim Face As String = "DejaVuSans"
        If F.Contains("times") Or F.Contains("georgia") Or F.Contains("serif") And Not F.Contains("sans") Then Face = "DejaVuSerif"
        If F.Contains("courier") Or F.Contains("consolas") Or F.Contains("mono") Then Face = "DejaVuSansMono"
        Dim Style As String = If(isBold And isItalic, "-BoldOblique", If(isBold, "-Bold", If(isItalic, "-Oblique", "")))
        If Face = "DejaVuSerif" Then Style = Style.Replace("Oblique", "Italic")
        Return New FontResolverInfo(Face & Style)
    End Function

    Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
        For Each D As String In FontFolders
            Dim P As String = IO.Path.Combine(D, faceName & ".ttf")
            If IO.File.Exists(P) Then Return IO.File.ReadAllBytes(P)
        Next
        Return IO.File.ReadAllBytes(IO.Path.Combine(FontFolders(0), "DejaVuSans.ttf"))
    End Function
End Class

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Shared Sub Trans_FontSetup()
        If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New TransPdfFontResolver()
    End Sub

    ''' <summary>The installed font families (and Courier) for the print layout font columns.</summary>
    Private Sub FontName_Created()
        Dim Names As New List(Of String)
        For Each ff As FontFamily In New InstalledFontCollection().Families
            Names.Add(ff.Name)
        Next
        If Not Names.Contains("Courier") Then Names.Add("Courier")
        Names.Sort()
        For Each C As DataGridViewComboBoxColumn In {De_Print_M_DG_Font, De_Itm_Pr_FontName, De_Pr_VC_FontName}
            C.Items.Clear()
            C.Items.AddRange(Names.ToArray)
        Next
        ' The saved layouts name Windows families; keep them choosable.
        For Each C As DataGridViewComboBoxColumn In {De_Print_M_DG_Font, De_Itm_Pr_FontName, De_Pr_VC_FontName}
            For Each N As String In FontNameComboBox.Items
                If Not C.Items.Contains(N) Then C.Items.Add(N)
            Next
        Next
    End Sub

    ''' <summary>Button pictures from ImageFileLocation, scaled to the button, where the file is there.</summary>
    Private Sub ButtonImage()
        For Each P In {New With {.B = NewButton, .F = "NewButton.png"}, New With {.B = SaveButton, .F = "SaveButton.png"}, New With {.B = PrintButton, .F = "PrintButton.png"}, New With {.B = PrintPreviewButton, .F = "PreviewButton.png"}, New With {.B = De_ControlButton, .F = "PrintOutSetting.png"}}
            If Len(ImageFileLocation) > 0 AndAlso IO.File.Exists(ImageFileLocation & P.F) AndAlso P.B.Width > 20 And P.B.Height > 20 Then
                ' Read through a stream: the Windows-style path is mapped for managed file access only.
                Using fs As IO.FileStream = IO.File.OpenRead(ImageFileLocation & P.F), bm As New Bitmap(fs)
                    P.B.Image = New Bitmap(bm, P.B.Width - 20, P.B.Height - 20)
                End Using
            End If
        Next
    End Sub

    ''' <summary>The printers of this machine for the user's printer choice, portrait by default, and a starting print layout.</summary>
    Private Sub PrintSetting()
        cboPrinter_User.Items.Clear()
        For Each P As String In PrinterSettings.InstalledPrinters
            cboPrinter_User.Items.Add(P)
        Next
        If cboPrinter_User.Items.Count > 0 And cboPrinter_User.Text = "" Then cboPrinter_User.SelectedIndex = 0
        If De_Orientation_CB_User.Text = "" Then De_Orientation_CB_User.Text = "Portrait"
        ' A starting layout for a master with none saved (Show_PrintSetup replaces it with the
        ' saved one): company, number, date and party at the top, one line a product, then the
        ' visible totals lines and the amount in words.
        If De_Itm_Pr_DataGridView.Rows.Count <= 1 Then
            For Each C In {New With {.N = "Sl", .D = "AutoSerialNo", .X = 20, .W = 30}, New With {.N = "ItemName", .D = "DATA", .X = 55, .W = 255}, New With {.N = "HSN", .D = "DATA", .X = 315, .W = 70}, New With {.N = "Quantity", .D = "DATA", .X = 390, .W = 60}, New With {.N = "Price", .D = "DATA_Rd_2", .X = 455, .W = 75}, New With {.N = "Gst_Rate", .D = "DATA", .X = 535, .W = 45}, New With {.N = "Total_Amount", .D = "DATA_Rd_2", .X = 585, .W = 110}}
                Dim R As Integer = De_Itm_Pr_DataGridView.Rows.Add()
                DefaultSetupRow_De_Itm_Pr_DataGridView(R)
                With De_Itm_Pr_DataGridView.Rows(R)
                    .Cells(De_Itm_Pr_PrintYesNo.Name).Value = "YES" : .Cells(De_Itm_Pr_MainName.Name).Value = C.N : .Cells(De_Itm_Pr_DataCalculate.Name).Value = C.D
                    .Cells(De_Itm_Pr_DC_01.Name).Value = C.N : .Cells(De_Itm_Pr_X.Name).Value = C.X : .Cells(De_Itm_Pr_W.Name).Value = C.W : .Cells(De_Itm_Pr_H.Name).Value = 18
                    .Cells(De_Itm_Pr_FontName.Name).Value = "Verdana" : .Cells(De_Itm_Pr_Method.Name).Value = "ALL"
                End With
            Next
            ' The print methods M01..M06 each carry their own item start line.
            For Each T As TextBox In {De_ItemPrintStart_TB, De_Pr_M01, De_Pr_M02, De_Pr_M03, De_Pr_M04, De_Pr_M05, De_Pr_M06}
                T.Text = "260"
            Next
            De_ItemPrint_Gap.Text = "20" : De_Corp_PageCutoffRow.Text = "760" : De_PrintSetup_Total_Row_TB.Text = "780"
        End If
        ' The layout types the print draws (eInvoice.16.vb), and "#M-" with each einv_main column.
        For Each T As String In "B2C_Text|Branches|Cgst_Rate|Co_Address_L_1|Co_Address_L_2|Co_Address_L_3|Co_Bank_Account_Number|Co_Bank_Branch_IFSC|Co_Bank_Details|Co_Bank_Type_of_Accounts|Co_Details_TitleHead|Co_GST_No|Co_Name|Doc_Details|Doc_MUL_Details|EINV_AckDt|EINV_AckNo|EINV_EwbValidTill|EInv_EwbDated|EInv_EwbNo|EInv_IRN_No|EInv_Text|Footer_01|Footer_02|Gst_Rate|If Ship_Name Exist - Text|If-IGST-ELSE-CGST|If-IGST-ELSE-SGST|Igst_Rate|Line|Multi_H_Line|Multi_V_Line|Now|OutStanding|Print_Copy|Print_PageNo|Print_Text_Run_Time|Rectangle-BGColor|Retail_IF_Text|Sgst_Rate|Side_Tot_Name|Side_Tot_Value|User_Login|VC_Details|VC_MUL_Details".Split("|"c).Concat({"If-IGST-TEXT-AAAA|ELSE|TEXT-BBBB"}).Concat(De_Main_BEnd_ListBox.Items.Cast(Of Object).Select(Function(x) "#M-" & x.ToString))
            If Not De_Print_M_DG_Type.Items.Contains(T) Then De_Print_M_DG_Type.Items.Add(T)
        Next
        If De_PrintSetup_Main_DataGridView1.Rows.Count <= 1 Then
            For Each M In {New With {.T = "Co_Name", .TN = "", .X = 20, .Y = 20, .W = 600, .S = 14, .F = "Bold", .R = 0}, New With {.T = "Text", .TN = Current_Master.Text.Replace("Transaction-", ""), .X = 500, .Y = 20, .W = 200, .S = 12, .F = "Bold", .R = 0},
                           New With {.T = "Text", .TN = "No:", .X = 20, .Y = 70, .W = 60, .S = 10, .F = "Regular", .R = 0}, New With {.T = "#M-A_No_", .TN = "", .X = 80, .Y = 70, .W = 200, .S = 10, .F = "Bold", .R = 0},
                           New With {.T = "Text", .TN = "Date:", .X = 450, .Y = 70, .W = 60, .S = 10, .F = "Regular", .R = 0}, New With {.T = "#M-Dated", .TN = "", .X = 510, .Y = 70, .W = 150, .S = 10, .F = "Bold", .R = 0},
                           New With {.T = "#M-CV_Name", .TN = "", .X = 20, .Y = 105, .W = 500, .S = 11, .F = "Bold", .R = 0}, New With {.T = "#M-CV_address_200", .TN = "", .X = 20, .Y = 125, .W = 500, .S = 10, .F = "Regular", .R = 0},
                           New With {.T = "#M-CV_gstin", .TN = "", .X = 20, .Y = 185, .W = 300, .S = 10, .F = "Regular", .R = 0},
                           New With {.T = "Text", .TN = "Sl", .X = 20, .Y = 235, .W = 30, .S = 9, .F = "Bold", .R = 0}, New With {.T = "Text", .TN = "Product", .X = 55, .Y = 235, .W = 255, .S = 9, .F = "Bold", .R = 0},
                           New With {.T = "Text", .TN = "HSN", .X = 315, .Y = 235, .W = 70, .S = 9, .F = "Bold", .R = 0}, New With {.T = "Text", .TN = "Qty", .X = 390, .Y = 235, .W = 60, .S = 9, .F = "Bold", .R = 0},
                           New With {.T = "Text", .TN = "Rate", .X = 455, .Y = 235, .W = 75, .S = 9, .F = "Bold", .R = 0}, New With {.T = "Text", .TN = "GST %", .X = 535, .Y = 235, .W = 45, .S = 9, .F = "Bold", .R = 0},
                           New With {.T = "Text", .TN = "Amount", .X = 585, .Y = 235, .W = 110, .S = 9, .F = "Bold", .R = 0},
                           New With {.T = "Side_Tot_Name", .TN = "1", .X = 400, .Y = 790, .W = 180, .S = 10, .F = "Regular", .R = 20}, New With {.T = "Side_Tot_Value", .TN = "1", .X = 585, .Y = 790, .W = 110, .S = 10, .F = "Bold", .R = 20},
                           New With {.T = "#M-Net_Total", .TN = "", .X = 20, .Y = 790, .W = 360, .S = 10, .F = "Italic", .R = 0}}
                Dim R As Integer = De_PrintSetup_Main_DataGridView1.Rows.Add()
                With De_PrintSetup_Main_DataGridView1.Rows(R)
                    .Cells(De_Print_M_DG_Type.Name).Value = M.T : .Cells(De_Print_M_DG_TextName.Name).Value = M.TN : .Cells(De_Print_M_DG_All_Page_LastPage.Name).Value = If(M.T.StartsWith("Side") Or M.T = "#M-Net_Total", "Last Page", "All Pages")
                    .Cells(De_Print_M_DG_RsW_Data.Name).Value = If(M.T = "#M-Net_Total", "Amount in Words", "DATA") : .Cells(De_Print_M_DG_PostFix.Name).Value = If(M.T.StartsWith("Side"), "30", "")
                    .Cells(De_Print_M_DG_X.Name).Value = M.X : .Cells(De_Print_M_DG_Y.Name).Value = M.Y : .Cells(De_Print_M_DG_Width.Name).Value = M.W : .Cells(De_Print_M_DG_Height.Name).Value = If(M.T = "#M-CV_address_200" Or M.T = "#M-Net_Total", 55, 20)
                    .Cells(De_Print_M_DG_FontSize.Name).Value = M.S : .Cells(De_Print_M_DG_Font.Name).Value = "Verdana" : .Cells(De_Print_M_DG_FontStyle.Name).Value = M.F
                    .Cells(De_Print_M_DG_FontColor.Name).Value = "#000000" : .Cells(De_Print_M_DG_BG_Color.Name).Value = "#FFFFFF" : .Cells(De_Print_M_DG_Alignment.Name).Value = If(M.T = "Side_Tot_Value", "Far", "Near")
                    .Cells(De_Print_M_DG_RowAdj.Name).Value = M.R : .Cells(De_Print_M_DG_Method.Name).Value = "ALL"
                End With
            Next
        End If
    End Sub

End Class
