Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the job card: the item lines the price routines fill (HSN, TariffNo, Quantity, Price),
    ''' the saved total settings and the totals.
    ''' </summary>
    Private Sub Job_First_Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        LoginPersonName.Text = UserLoginName
        If De_Item_Main_Generator_DG.Columns.Count = 0 Then
            For Each ColName As String In {"ItemCode", "ItemName", "HSN", "TariffNo", "Quantity", "Unit", "Price", "Amount"}
                De_Item_Main_Generator_DG.Columns.Add(ColName, ColName)
            Next
            De_Item_Main_Generator_DG.Columns("Amount").ReadOnly = True
        End If
        De_Dated.Value = Now
        Show_Other_Setting()
        De_Calculate()
    End Sub

    Private Sub Job_First_Form_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        TabControl1.Location = New Point(1, 1)
        TabControl1.Width = Me.Width - 10
        TabControl1.Height = Me.Height - 25
    End Sub

    Private Sub De_Item_Main_Generator_DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Main_Generator_DG.CellEndEdit
        GRow = e.RowIndex
        De_Calculate()
    End Sub

    ''' <summary>
    ''' Works out each line's amount (quantity x price) and the totals. Total_Main_DG holds the rows
    ''' in Show_Other_Setting's order: 0 Basic, 1 less discount, 2-3 add before tax, 4 Total, 5-9
    ''' Tax1-5, 10 Gross, 11-13 add after tax, 14-15 less after tax, 16 Net; the discount and add/less
    ''' rows take the amounts typed into them. In quantity-tax mode Tax4 is an amount per unit.
    ''' </summary>
    Private Sub De_Calculate()
        Dim Qty, Basic As Double
        Dim Products As Integer = 0
        For Each R As DataGridViewRow In De_Item_Main_Generator_DG.Rows
            If R.IsNewRow Or Not De_Item_Main_Generator_DG.Columns.Contains("Price") Then Continue For
            Dim LineAmt As Double = Math.Round(Val(R.Cells("Quantity").Value & "") * Val(R.Cells("Price").Value & ""), 2)
            If De_Item_Main_Generator_DG.Columns.Contains("Amount") Then R.Cells("Amount").Value = LineAmt
            Qty = Qty + Val(R.Cells("Quantity").Value & "")
            Basic = Basic + LineAmt
            If LineAmt <> 0 Then Products = Products + 1
        Next
        Dim TG As Func(Of Integer, Double) = Function(i) If(Total_Main_DG.Rows.Count > 16, Val(Total_Main_DG.Rows(i).Cells(TG_TotalAmt.Name).Value & ""), 0)
        Dim Disc As Double = TG(1)
        Dim Total As Double = Basic - Disc + TG(2) + TG(3)
        Dim Pct() As Double = {Val(Tax1Percent.Text), Val(Tax2Percent.Text), Val(Tax3Percent.Text), Val(Tax4Percent.Text), Val(Tax5Percent.Text)}
        Dim Tax(4) As Double
        For i = 0 To 4
            Tax(i) = Math.Round(Total * Pct(i) / 100, 2)
        Next
        If Qty_Tax_CheckBox.Checked Then Tax(3) = Math.Round(Qty * Pct(3), 2)
        Dim TotalTax As Double = Tax(0) + Tax(1) + Tax(2) + Tax(3) + Tax(4)
        Dim Gross As Double = Total + TotalTax
        Dim NetExact As Double = Gross + TG(11) + TG(12) + TG(13) - TG(14) - TG(15)
        Dim Net As Double = Math.Round(NetExact, 0)

        If Total_Main_DG.Rows.Count > 16 Then
            Dim Computed() As Integer = {0, 4, 5, 6, 7, 8, 9, 10, 16}
            Dim Values() As Double = {Basic, Total, Tax(0), Tax(1), Tax(2), Tax(3), Tax(4), Gross, Net}
            For i = 0 To Computed.Length - 1
                Total_Main_DG.Rows(Computed(i)).Cells(TG_TotalAmt.Name).Value = Values(i)
            Next
            For i = 0 To 4
                Total_Main_DG.Rows(5 + i).Cells(TG_PerName.Name).Value = Pct(i)
            Next
        End If
        With De_Total_DataGridView4
            If .Rows.Count = 0 Or (.Rows.Count = 1 And .AllowUserToAddRows) Then .Rows.Add()
            With .Rows(0)
                .Cells(De_Tot_Qty.Name).Value = Qty
                .Cells(De_Tot_Basic.Name).Value = Basic
                .Cells(De_Tot_Disc.Name).Value = Disc
                .Cells(De_Tot_Total_Amount.Name).Value = Total
                .Cells(De_Tot_Tax1.Name).Value = Tax(0)
                .Cells(De_Tot_Tax2.Name).Value = Tax(1)
                .Cells(De_Tot_Tax3.Name).Value = Tax(2)
                .Cells(De_Tot_Tax4.Name).Value = Tax(3)
                .Cells(De_Tot_Tax5.Name).Value = Tax(4)
                .Cells(De_Tot_Total_Tax.Name).Value = TotalTax
                .Cells(De_Tot_SumTax1_2_3.Name).Value = Tax(0) + Tax(1) + Tax(2)
                .Cells(De_Tot_SumTax_4_5.Name).Value = Tax(3) + Tax(4)
                .Cells(De_Tot_GrossWithoutTCS.Name).Value = Gross
                .Cells(De_Tot_Rounded.Name).Value = Math.Round(Net - NetExact, 2)
                .Cells(De_Tot_Gross_Total.Name).Value = Net
                .Cells(De_Tot_Products.Name).Value = Products
            End With
        End With
    End Sub

    ''' <summary>
    ''' Stores the total settings under the key Show_Other_Setting reads: one row named after
    ''' Enable_Total_Help_CB with the captions and boxes 01-10, one named after Total_help_CB_11 with
    ''' the enable flag and boxes 11-16 and 022. Way 1 also shows "Saved" and reloads the totals.
    ''' </summary>
    Private Sub Save_Other_Setting(ByVal way As Integer)
        Dim UKEY As String = "Save_Other_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module
        Dim B As Func(Of CheckBox, Integer) = Function(c) If(c.Checked, 1, 0)
        Dim Names1() As String = {"FStr01", "FStr02", "FStr03", "FStr04", "FStr05", "FStr06", "FStr07", "FStr08", "FStr09", "FStr10", "FStr11", "FStr12", "FStr13", "FStr14", "FStr15", "FStr16", "FStr17", "Int01", "Int02", "Int03", "Int04", "Int05", "Dec01", "Dec02", "Dec03", "Dec04", "Dec05", "Transaction_FStr", "UniqueKey", "ClientID"}
        Dim Values1() As Object = {Enable_Total_Help_CB.Name, Total_help_TB_01.Text, Total_help_TB_02.Text, Total_help_TB_03.Text, Total_help_TB_04.Text, Total_help_TB_05.Text, Total_help_TB_06.Text, Total_help_TB_07.Text, Total_help_TB_08.Text, Total_help_TB_09.Text, Total_help_TB_10.Text, Total_help_TB_11.Text, Total_help_TB_13.Text, Total_help_TB_14.Text, Total_help_TB_15.Text, Total_help_TB_16.Text, Total_help_TB_022.Text,
            B(Total_help_CB_01), B(Total_help_CB_02), B(Total_help_CB_03), B(Total_help_CB_04), B(Total_help_CB_05), B(Total_help_CB_06), B(Total_help_CB_07), B(Total_help_CB_08), B(Total_help_CB_09), B(Total_help_CB_10), Current_Master.Text, UKEY, Val(ClientID_Module)}
        Dim Names2() As String = {"FStr01", "Int01", "Int02", "Int03", "Int04", "Int05", "Dec01", "Dec02", "Dec03", "Transaction_FStr", "UniqueKey", "ClientID"}
        Dim Values2() As Object = {Total_help_CB_11.Name, B(Enable_Total_Help_CB), B(Total_help_CB_11), B(Total_help_CB_12), B(Total_help_CB_13), B(Total_help_CB_14), B(Total_help_CB_15), B(Total_help_CB_16), B(Total_help_CB_022), Current_Master.Text, UKEY, Val(ClientID_Module)}
        Param_Execute("Delete from invdm_setting01 Where Uniquekey=@p0", UKEY)
        Param_Insert("invdm_setting01", Names1, Values1)
        Param_Insert("invdm_setting01", Names2, Values2)
        If way = 1 Then
            Show_Other_Setting()
            De_Calculate()
            MsgBox("Setting Saved")
        End If
    End Sub
End Class
