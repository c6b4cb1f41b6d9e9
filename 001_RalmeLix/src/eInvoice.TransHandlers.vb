Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ' ---- export details ----
    ''' <summary>
    ''' The amount in words follows the currency symbol the user picks (the last character of the
    ''' entry). The list's own text set at start-up or by a reopened document leaves the words alone.
    ''' </summary>
    Private Sub CurrencySymbol_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CurrencySymbol_CB.SelectedIndexChanged
        If Not CurrencySymbol_CB.Focused Then Exit Sub
        If Len(Trim(CurrencySymbol_CB.Text)) > 0 Then CurrencySymbol_TB.Text = Trim(CurrencySymbol_CB.Text).Substring(Len(Trim(CurrencySymbol_CB.Text)) - 1)
    End Sub

    ''' <summary>A country picked by name gives its two-letter code and, when none is set, its currency.</summary>
    Private Sub CountryName_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryName_CB.SelectedIndexChanged, CountryName_CB.Leave
        If Len(Trim(CountryName_CB.Text)) = 0 Then Exit Sub
        For Each CI As Globalization.CultureInfo In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures)
            Dim RI As Globalization.RegionInfo
            Try
                RI = New Globalization.RegionInfo(CI.Name)
            Catch ex As ArgumentException
                Continue For
            End Try
            If StrComp(RI.EnglishName, Trim(CountryName_CB.Text), CompareMethod.Text) = 0 Then
                ED_country_code.Text = RI.TwoLetterISORegionName
                If Len(Trim(ED_foreign_currency.Text)) = 0 Then ED_foreign_currency.Text = RI.ISOCurrencySymbol
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>The country code is upper case and the head-panel copy shows the same code.</summary>
    Private Sub ED_country_code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ED_country_code.SelectedIndexChanged, ED_country_code.Leave
        If ED_country_code.Text <> UCase(ED_country_code.Text) Then ED_country_code.Text = UCase(ED_country_code.Text)
        If ED_country_2_code.Text <> ED_country_code.Text Then ED_country_2_code.Text = ED_country_code.Text
    End Sub

    Private Sub ExchangeValue_TB_TextChanged(sender As Object, e As EventArgs) Handles ExchangeValue_TB.TextChanged
        If ExchangeValue_2_TB.Text <> ExchangeValue_TB.Text Then ExchangeValue_2_TB.Text = ExchangeValue_TB.Text
    End Sub

    ''' <summary>A typed shipping-bill date (dd/MM/yyyy) moves the date picker beside it.</summary>
    Private Sub ED_ship_bill_date_TextChanged(sender As Object, e As EventArgs) Handles ED_ship_bill_date.TextChanged
        Dim D As Date
        If Date.TryParseExact(Trim(ED_ship_bill_date.Text), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, D) AndAlso ED_ship_bill_date_DTP.Value.Date <> D Then ED_ship_bill_date_DTP.Value = D
    End Sub

    Private Sub ED_ship_bill_date_KeyDown(sender As Object, e As KeyEventArgs) Handles ED_ship_bill_date.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : Export_Details_GroupBox.SelectNextControl(ED_ship_bill_date, True, True, True, True)
    End Sub

    ' ---- reference fields: F4 or a double click opens the help list of the field ----
    Private Sub De_Main_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Main_DataGridView.KeyDown
        If e.KeyCode = Keys.F4 Then e.Handled = True : Ref_Help_Open()
    End Sub

    Private Sub De_Main_DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_DataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then Ref_Help_Open()
    End Sub

    ''' <summary>Leaving the reference fields for anywhere but their help list hides the list.</summary>
    Private Sub De_Main_DataGridView_Leave(sender As Object, e As EventArgs) Handles De_Main_DataGridView.Leave
        ' Focus reaches the next control only after Leave, so the check waits for it.
        If IsHandleCreated Then BeginInvoke(Sub() If Not Ref_Help_ListBox.Focused Then Ref_Help_ListBox.Visible = False)
    End Sub

    Private Sub Ref_Help_Open()
        If Ref_Help_ListBox.Items.Count = 0 Then Exit Sub
        Ref_Help_ListBox.Visible = True
        Ref_Help_ListBox.BringToFront()
        If Ref_Help_ListBox.SelectedIndex < 0 Then Ref_Help_ListBox.SelectedIndex = 0
        Ref_Help_ListBox.Focus()
    End Sub

    ' ---- pending list: a changed month range lists again ----
    Private Sub PLS_MonthBefore_CoBx_Changed(sender As Object, e As EventArgs) Handles PLS_MonthBefore_CoBx.SelectedIndexChanged, PLS_MonthBefore_CoBx.Leave
        If Other_Reference_GBx.Visible Then Open_PendingList()
    End Sub

    ''' <summary>A true copy is the preview of the document with the signature image printed on it.</summary>
    Private Sub True_Copy_Btn_Click(sender As Object, e As EventArgs) Handles True_Copy_Btn.Click
        PrintSignImage_CB.Checked = True
        PrintView_or_Save(1)
    End Sub

    ''' <summary>Widens the setting window to the whole width of the form, and back.</summary>
    Private Sub WidthIncrease_Button_Click(sender As Object, e As EventArgs) Handles WidthIncrease_Button.Click
        With Setting_TabControl
            If .Tag Is Nothing Then .Tag = New Rectangle(.Location, .Size)
            Dim Was As Rectangle = CType(.Tag, Rectangle)
            If .Width = Was.Width Then
                .SetBounds(0, .Top, Me.ClientSize.Width, .Height)
            Else
                .Bounds = Was
            End If
            .BringToFront()
        End With
    End Sub

    ''' <summary>The background colour chosen under "BackGround Color Change" colours the window.</summary>
    Private Sub FontBGColorComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FontBGColorComboBox.SelectedIndexChanged
        If FontBGColorComboBox.Text.StartsWith("#") Then Me.BackColor = ConvertToRbg(FontBGColorComboBox.Text)
    End Sub

End Class
