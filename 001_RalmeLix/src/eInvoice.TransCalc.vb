Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>Val of an item cell; 0 when the column is not in the grid.</summary>
    Private Function ItemVal(ByVal R As Integer, ByVal Col As String) As Double
        If De_Item_Main_Generator_DG.Columns.Contains(Col) = False Then Return 0
        Dim v As Object = De_Item_Main_Generator_DG.Rows(R).Cells(Col).Value
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return Val(CStr(v))
    End Function

    Private Sub ItemSet(ByVal R As Integer, ByVal Col As String, ByVal V As Object)
        If De_Item_Main_Generator_DG.Columns.Contains(Col) Then De_Item_Main_Generator_DG.Rows(R).Cells(Col).Value = V
    End Sub

    ''' <summary>Writes a total into the Total_Main_DG line whose position RNo holds.</summary>
    Private Sub TotalLineSet(ByVal RNo As TextBox, ByVal V As Double)
        Dim R As Integer = CInt(Val(RNo.Text))
        If R >= 0 And R < Total_Main_DG.Rows.Count And Len(Trim(RNo.Text)) > 0 Then Total_Main_DG.Rows(R).Cells(TG_TotalAmt.Name).Value = Math.Round(V, 2)
    End Sub

    ''' <summary>The amount typed into a Total_Main_DG line (a charge), 0 when its box is unticked.</summary>
    Private Function TotalLineGet(ByVal RNo As TextBox, ByVal Cb As CheckBox) As Double
        Dim R As Integer = CInt(Val(RNo.Text))
        If Cb.Checked = False Or Len(Trim(RNo.Text)) = 0 Or R < 0 Or R >= Total_Main_DG.Rows.Count Then Return 0
        Return Val(CStr(Total_Main_DG.Rows(R).Cells(TG_TotalAmt.Name).Value))
    End Function

    ''' <summary>
    ''' Inter-state when the party state code differs from the company's, when IGST on
    ''' intra-state is "Y", or for SEZ and export supply. Sets InterStateorLocal_TB to the one text
    ''' the callers test ("Intra State Code" / "Inter State Code"), red when inter-state.
    ''' </summary>
    Private Function Trans_IsInterState() As Boolean
        Dim Party As String = Trim(State_Code.Text)
        Dim Inter As Boolean = (Len(Party) > 0 And Len(Trim(CompanyFromStateCode_Module)) > 0 And Val(Party) <> Val(CompanyFromStateCode_Module))
        If StrComp(Trim(Td_Igst_on_intra.Text), "Y", CompareMethod.Text) = 0 Then Inter = True
        If UCase(Trn_SupplyType_Cbx.Text).StartsWith("SEZ") Or UCase(Trn_SupplyType_Cbx.Text).StartsWith("EXP") Then Inter = True
        InterStateorLocal_TB.Text = If(Inter, "Inter State Code", "Intra State Code")
        InterStateorLocal_TB.ForeColor = If(Inter, Color.Red, Color.Blue)
        Return Inter
    End Function

    ''' <summary>
    ''' Line amounts, the GST split, line totals, the totals row of De_Total_DataGridView4, the
    ''' Total_Main_DG lines, TCS, rounding and the tax summary (TaxRowCalculate).
    ''' A line's GST rate is Gst_Rate, or CGST + SGST, or IGST, and is split into CGST and SGST
    ''' halves intra-state or taken whole as IGST inter-state.
    ''' </summary>
    Private Sub De_Calculate()
        If De_Total_DataGridView4.Rows.Count = 0 Then Exit Sub
        Dim Inter As Boolean = Trans_IsInterState()
        Dim Slot() As Control = {Nothing, Tax1Percent, Tax2Percent, Tax3Percent, Tax4Percent, Tax5Percent}
        Dim Pri() As Control = {Nothing, Tax1_Priority, Tax2_Priority, Tax3_Priority, Tax4_Priority, Tax5_Priority}
        Dim Qty, Basic, Disc, AV, Cg, Sg, Ig, Ce, Sce, NCe, SNCe, Tx(5), Kgs, Mrp, Prod As Double
        For R As Integer = 0 To De_Item_Main_Generator_DG.Rows.Count - 1
            If De_Item_Main_Generator_DG.Rows(R).IsNewRow Then Continue For
            Dim Q As Double = ItemVal(R, "Quantity")
            Dim Amt As Double = Math.Round(Q * ItemVal(R, "Price"), 2)
            If Amt = 0 And Q = 0 Then Continue For
            ItemSet(R, "Total_Amount", Amt)
            Dim D As Double = ItemVal(R, "Dis_Amt")
            If ItemVal(R, "Dis_Percent") <> 0 Then D = Math.Round(Amt * ItemVal(R, "Dis_Percent") / 100, 2) : ItemSet(R, "Dis_Amt", D)
            D = D + ItemVal(R, "Dis_Specific")
            ItemSet(R, "Discount", D)
            Dim Pre As Double = Amt - D + ItemVal(R, "Adjust")
            ItemSet(R, "Pre_Tax_Value", Pre)
            Dim A As Double = Pre + ItemVal(R, "Other_Charge")
            ItemSet(R, "Assessable_Value", A)
            Dim G As Double = ItemVal(R, "Gst_Rate")
            If G = 0 Then G = ItemVal(R, "Cgst_Rate") + ItemVal(R, "Sgst_Rate")
            If G = 0 Then G = ItemVal(R, "Igst_Rate")
            ItemSet(R, "Gst_Rate", G)
            ItemSet(R, "Igst_Rate", If(Inter, G, 0))
            ItemSet(R, "Cgst_Rate", If(Inter, 0, G / 2))
            ItemSet(R, "Sgst_Rate", If(Inter, 0, G / 2))
            Dim LC As Double = If(Inter, 0, Math.Round(A * G / 200, 2))
            Dim LI As Double = If(Inter, Math.Round(A * G / 100, 2), 0)
            Dim LCe As Double = Math.Round(A * ItemVal(R, "Cesrt") / 100, 2)
            Dim LSce As Double = Math.Round(A * ItemVal(R, "Statecesrt") / 100, 2)
            ItemSet(R, "Cgst_Amount", LC) : ItemSet(R, "Sgst_Amount", LC) : ItemSet(R, "Igst_Amount", LI)
            ItemSet(R, "Cess_Amount", LCe) : ItemSet(R, "State_Cess_Amount", LSce)
            Dim LTx As Double = 0
            For T As Integer = 1 To 5
                Dim P As Double = ItemVal(R, "Tax" & T & "_Per")
                ' Without GST the Tax1..Tax5 slots carry the taxes; a line without its own rate
                ' takes the slot's percent.
                If P = 0 And GST_CheckBox.Checked = False Then
                    If Val(Pri(T).Text) <> 0 Then P = Val(Slot(T).Text) : ItemSet(R, "Tax" & T & "_Per", P)
                End If
                Dim V As Double = Math.Round(A * P / 100, 2)
                ItemSet(R, "Tax" & T, V)
                Tx(T) += V : LTx += V
            Next
            Dim LGst As Double = LC * 2 + LI
            Dim LCess As Double = LCe + LSce + ItemVal(R, "Cess_Nonadvol_Amount") + ItemVal(R, "State_Cess_Nonadvol_Amount")
            ItemSet(R, "Total_GST", LGst) : ItemSet(R, "Total_Cess", LCess) : ItemSet(R, "Total_Tax", LGst + LCess + LTx)
            ItemSet(R, "Total_Item_Value", A + LGst + LCess + LTx) : ItemSet(R, "Gross_Amount", A + LGst + LCess + LTx)
            Qty += Q : Basic += Amt : Disc += D : AV += A : Cg += LC : Sg += LC : Ig += LI : Ce += LCe : Sce += LSce
            NCe += ItemVal(R, "Cess_Nonadvol_Amount") : SNCe += ItemVal(R, "State_Cess_Nonadvol_Amount")
            Kgs += ItemVal(R, "Weight") : Mrp += Q * ItemVal(R, "MRP") : Prod += 1
        Next
        ' Charges typed into the totals list: added before tax (Add before Tax, -2), after tax
        ' (Add After Tax, -2) and taken off after tax (LESS After Tax, -2).
        Dim BeforeTax As Double = TotalLineGet(RNo_02, Total_help_CB_02) + TotalLineGet(RNo_03, Total_help_CB_03)
        Dim AfterTax As Double = TotalLineGet(RNo_11, Total_help_CB_11) + TotalLineGet(RNo_12, Total_help_CB_12) - Math.Abs(TotalLineGet(RNo_13, Total_help_CB_13)) - Math.Abs(TotalLineGet(RNo_14, Total_help_CB_14))
        Dim Assess As Double = AV + BeforeTax
        Dim GstT As Double = Cg + Sg + Ig
        Dim CessT As Double = Ce + Sce + NCe + SNCe
        Dim OtherT As Double = Tx(1) + Tx(2) + Tx(3) + Tx(4) + Tx(5)
        Dim Gross As Double = Math.Round(Assess + GstT + CessT + OtherT, 2)
        With De_Total_DataGridView4.Rows(0)
            Dim TcsP As Double = Val(CStr(.Cells(De_Tot_TCS_Percent.Name).Value))
            If TcsP = 0 And TCS_CheckBox.Checked Then TcsP = Val(TCS_Percent_TB.Text)
            Dim Tcs As Double = Math.Round((Gross + AfterTax) * TcsP / 100, 2)
            Dim Net As Double = Math.Round(Gross + AfterTax + Tcs, 2)
            Dim Rounded As Double = If(Gross_With_Decimal_Cbx.Checked, Net, Math.Round(Net, 0, MidpointRounding.AwayFromZero))
            .Cells(De_Tot_Qty.Name).Value = Qty : .Cells(De_Tot_Basic.Name).Value = Math.Round(Basic, 2)
            .Cells(De_Tot_Disc.Name).Value = Math.Round(Disc, 2) : .Cells(De_Tot_Total_Amount.Name).Value = Math.Round(Assess, 2)
            .Cells(De_Tot_Cgst.Name).Value = Math.Round(Cg, 2) : .Cells(De_Tot_Sgst.Name).Value = Math.Round(Sg, 2) : .Cells(De_Tot_Igst.Name).Value = Math.Round(Ig, 2)
            .Cells(De_Tot_Cess.Name).Value = Math.Round(Ce, 2) : .Cells(De_Tot_ACess.Name).Value = Math.Round(Sce, 2) : .Cells(De_Tot_TotalCess.Name).Value = Math.Round(CessT, 2)
            .Cells(De_Tot_Tax1.Name).Value = Tx(1) : .Cells(De_Tot_Tax2.Name).Value = Tx(2) : .Cells(De_Tot_Tax3.Name).Value = Tx(3) : .Cells(De_Tot_Tax4.Name).Value = Tx(4) : .Cells(De_Tot_Tax5.Name).Value = Tx(5)
            .Cells(De_Tot_SumTax1_2_3.Name).Value = Tx(1) + Tx(2) + Tx(3) : .Cells(De_Tot_SumTax_4_5.Name).Value = Tx(4) + Tx(5)
            .Cells(De_Tot_Total_GST_Tax.Name).Value = Math.Round(GstT, 2) : .Cells(De_Tot_Total_Tax.Name).Value = Math.Round(GstT + CessT + OtherT, 2)
            .Cells(De_Tot_GA_Add.Name).Value = Math.Round(AfterTax, 2) : .Cells(De_Tot_GrossWithoutTCS.Name).Value = Math.Round(Gross + AfterTax, 2)
            .Cells(De_Tot_TCS_Percent.Name).Value = TcsP : .Cells(De_Tot_TCS.Name).Value = Tcs
            .Cells(De_Tot_Dec_Gross_Total.Name).Value = Net : .Cells(De_Tot_Rounded.Name).Value = Math.Round(Rounded - Net, 2)
            .Cells(De_Tot_Gross_Total.Name).Value = Rounded : .Cells(De_Tot_Kgs.Name).Value = Kgs : .Cells(De_Tot_MRP.Name).Value = Math.Round(Mrp, 2)
            .Cells(De_Tot_Save.Name).Value = Math.Round(Mrp - Rounded, 2) : .Cells(De_Tot_Products.Name).Value = Prod
            .Cells(De_Tot_Bal.Name).Value = Math.Round(Rounded - Val(CStr(.Cells(De_Tot_Paid.Name).Value)), 2)
            TotalLineSet(RNo_01, Basic) : TotalLineSet(RNo_022, Disc) : TotalLineSet(RNo_04, Assess)
            TotalLineSet(RNo_041, Cg) : TotalLineSet(RNo_042, Sg) : TotalLineSet(RNo_043, Ig) : TotalLineSet(RNo_044, Sce) : TotalLineSet(RNo_045, Ce)
            TotalLineSet(RNo_046, NCe) : TotalLineSet(RNo_047, SNCe)
            TotalLineSet(RNo_05, Tx(1)) : TotalLineSet(RNo_06, Tx(2)) : TotalLineSet(RNo_07, Tx(3)) : TotalLineSet(RNo_08, Tx(4)) : TotalLineSet(RNo_09, Tx(5))
            TotalLineSet(RNo_10, Gross) : TotalLineSet(RNo_101, Tcs) : TotalLineSet(RNo_15, Rounded - Net) : TotalLineSet(RNo_16, Rounded)
            Dim Fx As Double = Val(ExchangeValue_TB.Text)
            TotalLineSet(RNo_031, If(Fx > 0, Net / Fx, 0)) : TotalLineSet(RNo_032, If(Fx > 0, (Rounded - Net) / Fx, 0)) : TotalLineSet(RNo_033, If(Fx > 0, Rounded / Fx, 0))
        End With
        TaxRowCalculate()
    End Sub

    ''' <summary>
    ''' After a reference value is entered (Col is the value column, 3): a date type is shown
    ''' dd/MM/yyyy and kept yyyy-MM-dd in SValue for saving; a number type keeps its Val; other
    ''' text is kept as typed. A "Not Empty" row left blank is coloured.
    ''' </summary>
    Private Sub De_Main_DatagridView_EndEdit(ByVal Col As Integer, ByVal Row As Integer)
        If Row < 0 Or Row >= De_Main_DataGridView.Rows.Count Then Exit Sub
        With De_Main_DataGridView.Rows(Row)
            Dim V As Object = .Cells(DeF_Value.Name).Value
            Dim S As String = If(V Is Nothing OrElse IsDBNull(V), "", CStr(V))
            Dim Ty As String = LCase(CStr(.Cells(Def_Type.Name).Value))
            If Ty.Contains("date") Then
                Dim Dt As Date
                If TypeOf V Is Date Then
                    Dt = CDate(V)
                ElseIf Not Date.TryParseExact(Trim(S), {"dd/MM/yyyy", "d/M/yyyy", "dd-MM-yyyy", "yyyy-MM-dd", "dd.MM.yyyy"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Dt) Then
                    .Cells(Def_SValue.Name).Value = ""
                    Exit Sub
                End If
                .Cells(DeF_Value.Name).Value = Dt.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                .Cells(Def_SValue.Name).Value = Dt.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            ElseIf Ty.Contains("int") Or Ty.Contains("double") Or Ty.Contains("decimal") Then
                .Cells(Def_SValue.Name).Value = CStr(Val(S))
            Else
                .Cells(Def_SValue.Name).Value = S
            End If
            If Val(CStr(.Cells(Def_NotEmpty.Name).Value)) = 1 Then .Cells(DeF_Value.Name).Style.BackColor = If(Len(Trim(S)) = 0, Color.MistyRose, Color.White)
        End With
    End Sub

End Class
