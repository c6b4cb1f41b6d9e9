Imports System.Reflection
Imports System.Windows.Forms
Imports RalmeLix
Imports Xunit

''' <summary>
''' Manufacturing jobs run through Manufacturer's own buttons and grids, the form opened by Form1's
''' menu items, against a database of these tests' own (MariaDB on this machine).
''' </summary>
Public Class ManufacturerTests
    Implements IDisposable

    Private Const Db As String = "mfg_tests"
    Private Shared Prepared As Boolean = False
    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub New()
        If Prepared Then Exit Sub
        ' Form1's start makes the database with every table (the item list the forms read included).
        Start_Test_Database(Db)
        Financial_Year_Module = Now.Year & "-" & (Now.Year + 1)
        Start_Financial_Year_Module = Now.Year & "-01-01" : End_Financial_Year_Module = Now.Year & "-12-31"
        FillRefresh_ProductDG()
        ' The form's button images: the program's Images folder, copied beside the test assembly.
        ImageFileLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images") & IO.Path.DirectorySeparatorChar
        Prepared = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Wait_Stock_Worker()
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf F Is Manufacturer Or TypeOf F Is PrintPreviewDialog Or TypeOf F Is Print_Report_Form Then F.Close()
        Next
        Closer.Stop()
    End Sub

    ''' <summary>Clicks Form1's menu item and returns the Manufacturer it opened in that mode.</summary>
    Private Function Open(ByVal MenuItem As String, ByVal Mode As String) As Manufacturer
        CType(GetType(Form1).GetProperty(MenuItem, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(Form1Main), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of Manufacturer)().Last(Function(F) F.Current_Master.Text = Mode)
    End Function
    Private Shared ReadOnly Form1Main As New Form1

    Private Shared Function Scalar(ByVal Sql As String) As Double
        Return TestSupport.Scalar(Db, Sql)
    End Function

    ''' <summary>Raises a control's event as a key press or a finished cell edit would.</summary>
    Private Shared Sub Raise(ByVal C As Control, ByVal OnEvent As String, ByVal Args As EventArgs)
        C.GetType().GetMethod(OnEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {Args.GetType()}, Nothing).Invoke(C, {Args})
    End Sub

    Private Shared Sub PutRow(ByVal Grid As DataGridView, ByVal Code As String, ByVal Qty As Double, Optional ByVal Stage As Integer = 0)
        Dim R As Integer = Grid.Rows.Add()
        Grid.Rows(R).Cells("ItemCode").Value = Code
        Grid.Rows(R).Cells("ItemName").Value = "Item " & Code
        Grid.Rows(R).Cells("Quantity").Value = Qty
        If Stage > 0 Then Grid.Rows(R).Cells("Process_No").Value = Stage
    End Sub

    <Fact>
    Public Sub Machine_and_employee_are_saved_and_listed()
        Dim F = Open("MachineToolStripMenuItem", "Machine Create")
        Assert.True(F.NPM_GROUPBOX.Visible)
        F.NPM_TB_ID.Text = "MC01" : F.NPM_CB_MachineName.Text = "Lathe" : F.NPM_TB_RatePerHr.Text = "150"
        F.NPM_Btn_Save.PerformClick()
        Assert.Contains("MC01", F.NPM_TB_ID.Items.Cast(Of String))
        Dim E = Open("EmployeeToolStripMenuItem", "Employee Creation")
        E.EMP_ID_Cbx.Text = "E01" : E.Emp_Name_Cbx.Text = "Ravi" : E.Emp_Mobile_No_TB.Text = "9000000001"
        E.Emp_Save_Btn.PerformClick()
        Assert.Contains("Ravi", E.Emp_Name_Cbx.Items.Cast(Of String))
    End Sub

    Private Sub Save_Norm_FG100()
        Dim F = Open("NormsToolStripMenuItem", "Material Norms")
        F.New_RMSS.PerformClick()
        F.RM_CompStkCode_TB.Text = "FG100" : F.RM_CompStkName_TB.Text = "Table" : F.RM_Comp_Qty_TB.Text = "1"
        For Each RM In {("RM1", "2"), ("RM2", "4")}
            F.RM_RMCode_TB.Text = RM.Item1 : F.RM_RMName_TB.Text = "Raw " & RM.Item1 : F.RM_RM_Qty_TB.Text = RM.Item2
            F.Add_RMSS.PerformClick()
        Next
        F.Save_RMSS.PerformClick()
        F.Close()
    End Sub

    <Fact>
    Public Sub Norm_is_saved_and_reloaded_by_its_method()
        Save_Norm_FG100()
        Dim F = Open("NormsToolStripMenuItem", "Material Norms")
        F.RM_CompStkCode_TB.Text = "FG100"
        Raise(F.RM_Method_TB, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("RM1", F.RM_RawMat_DG.Rows(0).Cells("RMSS_Code").Value)
        Assert.Equal(4.0, CDbl(F.RM_RawMat_DG.Rows(1).Cells("RMSS_Qty").Value))
    End Sub

    <Fact>
    Public Sub Norm_resave_the_server_refuses_keeps_the_old_recipe()
        Save_Norm_FG100()
        Dim Count As String = "SELECT COUNT(*) FROM md_manufacturer_normitem WHERE UniqueKey='FG100|M01|-|" & ClientID_Module & "'"
        Assert.Equal(3.0, Scalar(Count))
        Dim F = Open("NormsToolStripMenuItem", "Material Norms")
        F.RM_CompStkCode_TB.Text = "FG100"
        Raise(F.RM_Method_TB, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' A raw material whose unit is longer than the 12 characters its column holds: the insert is refused.
        F.RM_RMCode_TB.Text = "RM3" : F.RM_RMName_TB.Text = "Raw RM3" : F.RM_RM_Qty_TB.Text = "1" : F.RM_RM_UOM_TB.Text = "PACKETS OF TEN"
        F.Add_RMSS.PerformClick()
        F.Save_RMSS.PerformClick()
        Assert.Equal(3.0, Scalar(Count))
        ' With a unit that fits, the same save replaces the recipe.
        F.RM_RM_UOM_TB.Text = "PKT"
        F.Add_RMSS.PerformClick()
        F.Save_RMSS.PerformClick()
        Assert.Equal(4.0, Scalar(Count))
    End Sub

    <Fact>
    Public Sub Norms_conversion_expands_the_recipe_and_moves_stock_of_all_three()
        Save_Norm_FG100()
        ' The raw materials as products with their HSN, saved through the product master (which loads the HSN rates).
        Load_Hsn_Seed(Db)
        For Each P In {("RM1", "3004"), ("RM2", "6109")}
            Form1Main.Product_Create_Open()
            Dim M As MasterItem = Application.OpenForms.OfType(Of MasterItem)().Last()
            M.TextBox8.Text = P.Item1 : M.TextBox5.Text = "Raw " & P.Item1 : M.Field_3_TB.Text = "NOS" : M.TariffNo.Text = P.Item2
            M.Button1.PerformClick()
            M.Close()
        Next
        Dim F = Open("AutomaticConversionToolStripMenuItem", "Norms Conversion")
        Dim Key As String = "Norms Conversion|-|" & Val(F.SJ_No.Text)
        PutRow(F.SJ_Plus_DG, "FG100", 0)
        F.SJ_Plus_DG.Rows(0).Cells("MTD").Value = "M01"
        F.SJ_Plus_DG.CurrentCell = F.SJ_Plus_DG.Rows(0).Cells("Quantity")
        F.SJ_Plus_DG.CurrentCell.Value = 3
        Raise(F.SJ_Plus_DG, "OnCellEndEdit", New DataGridViewCellEventArgs(F.SJ_Plus_DG.CurrentCell.ColumnIndex, 0))
        Assert.Equal(12.0, CDbl(F.SJ_Minus_DG.Rows(1).Cells("Quantity").Value))
        F.Save_DC_Btn.PerformClick()
        Assert.Equal(3.0, Scalar("SELECT SUM(Stock) FROM einv_items WHERE ItemCode='FG100' AND UniqueKey LIKE '%" & Key & "'"))
        Assert.Equal(-6.0, Scalar("SELECT SUM(Stock) FROM einv_items WHERE ItemCode='RM1' AND UniqueKey LIKE '%" & Key & "'"))
        Assert.Equal(-12.0, Scalar("SELECT SUM(Stock) FROM einv_items WHERE ItemCode='RM2' AND UniqueKey LIKE '%" & Key & "'"))
        ' The expanded raw-material lines carry their product's HSN and its rates, as a picked product does.
        Assert.Equal(2.5, Scalar("SELECT Sgst_Rate FROM einv_items WHERE ItemCode='RM2' AND HSN='6109' AND UniqueKey LIKE '%" & Key & "'"))
    End Sub

    <Fact>
    Public Sub Direct_conversion_moves_stock_of_both_items()
        Dim F = Open("DirectConversionToolStripMenuItem", "Direct Conversion")
        Dim Before As Double = F.Get_Total_Stock("DC-B")
        PutRow(F.SJ_Minus_DG, "DC-A", 5)
        PutRow(F.SJ_Plus_DG, "DC-B", 5)
        F.Save_DC_Btn.PerformClick()
        Assert.Equal(-5.0, CDbl(F.Get_Total_Stock("DC-A")))
        Assert.Equal(Before + 5, CDbl(F.Get_Total_Stock("DC-B")))
    End Sub

    <Fact>
    Public Sub Process_machining_books_raw_material_out_and_process_stock_in()
        ' The raw material as a product, whose stock figure the save has recounted.
        Form1Main.Product_Create_Open()
        Dim M As MasterItem = Application.OpenForms.OfType(Of MasterItem)().Last()
        M.TextBox8.Text = "PM-RM" : M.TextBox5.Text = "Item PM-RM" : M.Field_3_TB.Text = "NOS"
        M.Button1.PerformClick()
        M.Close()
        ' Logged in as admin: the only login the form shows its Cancel button to.
        UserLoginName = "admin"
        Dim F = Open("ProcessMachiningToolStripMenuItem", "Process Machining")
        F.Mat_Manipulate_CB.Text = "RM TO PROCESS"
        PutRow(F.SJ_Minus_DG, "PM-RM", 2)
        PutRow(F.SJ_Plus_DG, "PM-X", 2, 1)
        F.Save_DC_Btn.PerformClick()
        Wait_Stock_Worker()
        Assert.Equal(-2.0, Scalar("SELECT SUM(Stock) FROM einv_items WHERE ItemCode='PM-RM'"))
        Assert.Equal(-2.0, Scalar("SELECT Stock FROM dm_itemtable WHERE ItemCode='PM-RM'"))
        Assert.Equal(2.0, Scalar("SELECT SUM(Stock) FROM md_manufacturer_items WHERE ItemCode='PM-X' AND Process_At='Plant-Main' AND Process=1"))
        Assert.Equal(0.0, Scalar("SELECT COUNT(*) FROM md_manufacturer_items WHERE ItemCode='PM-RM'"))
        ' A second entry of 3, cancelled by the admin (answer Yes): the figure is recounted to the first entry's -2.
        F.New_DC_Btn.PerformClick()
        F.Mat_Manipulate_CB.Text = "RM TO PROCESS"
        PutRow(F.SJ_Minus_DG, "PM-RM", 3)
        PutRow(F.SJ_Plus_DG, "PM-X", 3, 1)
        F.Save_DC_Btn.PerformClick()
        Wait_Stock_Worker()
        AnswerYes = True
        Try
            F.Cancel_DC_Btn.PerformClick()
        Finally
            AnswerYes = False
        End Try
        Wait_Stock_Worker()
        Assert.Equal(-2.0, Scalar("SELECT Stock FROM dm_itemtable WHERE ItemCode='PM-RM'"))
    End Sub

    <Fact>
    Public Sub Vendor_outward_then_inward_leaves_no_pending_quantity()
        Dim O = Open("OutwardToolStripMenuItem", "Process Vendor - Outward")
        O.Cust_ID.Text = "V001" : O.De_Name_TB.Text = "Vendor One"
        PutRow(O.SJ_Minus_DG, "VX", 4, 1)
        PutRow(O.SJ_Plus_DG, "VX", 4, 1)
        Dim Slip As String = IO.Path.Combine(App_PrintOut_FileLocation, "ReportHtml.html")
        IO.File.Delete(Slip)
        O.Save_DC_Btn.PerformClick()
        ' No printer installed here: the challan is written for the print-out page.
        Assert.Contains("VX | Item VX", IO.File.ReadAllText(Slip))
        GetType(Manufacturer).GetMethod("GEt_VenderforDATA", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(O, {1, "VX", 1.0})
        Assert.Equal(4.0, CDbl(O.Pending_Material_DG.Rows(0).Cells("Stock").Value))
        Dim I = Open("InwardToolStripMenuItem1", "Process Vendor - Inward")
        I.Cust_ID.Text = "V001" : I.De_Name_TB.Text = "Vendor One"
        ' Received 5 copied to the minus side: more than the 4 pending at the vendor, refused.
        PutRow(I.SJ_Plus_DG, "VX", 5, 1)
        I.CopyToMinus.PerformClick()
        Assert.Equal(0.0, CDbl(I.SJ_Minus_DG.Rows(0).Cells("Quantity").Value))
        I.SJ_Plus_DG.Rows(0).Cells("Quantity").Value = 4
        I.CopyToMinus.PerformClick()
        I.Save_DC_Btn.PerformClick()
        Assert.Equal(0.0, Scalar("SELECT SUM(Stock) FROM md_manufacturer_items WHERE ItemCode='VX' AND Process_At='Vendor'"))
        Assert.Equal(0.0, Scalar("SELECT SUM(Stock) FROM md_manufacturer_items WHERE ItemCode='VX' AND Process_At='Plant-Main'"))
    End Sub

    <Fact>
    Public Sub Process_to_process_with_unequal_quantities_is_not_saved()
        Dim F = Open("ProcessMachiningToolStripMenuItem", "Process Machining")
        PutRow(F.SJ_Minus_DG, "EQ-X", 4, 1)
        PutRow(F.SJ_Plus_DG, "EQ-X", 3, 2)
        F.Save_DC_Btn.PerformClick()
        Assert.Equal(0.0, Scalar("SELECT COUNT(*) FROM md_manufacturer_items WHERE ItemCode='EQ-X'"))
    End Sub

    <Fact>
    Public Sub First_letter_typed_in_the_item_name_box_on_the_last_row_stays()
        Dim F = Open("ProcessMachiningToolStripMenuItem", "Process Machining")
        For Each Side In {(F.SJ_Minus_DG, F.CellMa_Minus), (F.SJ_Plus_DG, F.CellMa_Plus)}
            Side.Item1.CurrentCell = Side.Item1.Rows(Side.Item1.RowCount - 1).Cells("ItemName")
            Side.Item2.Text = "R"
            Assert.Equal("R", Side.Item2.Text)
            Assert.Equal(2, Side.Item1.RowCount)
        Next
    End Sub

    <Fact>
    Public Sub Key_I_on_the_first_norm_row_inserts_a_blank_row_above_it()
        Dim F = Open("NormsToolStripMenuItem", "Material Norms")
        F.New_RMSS.PerformClick()
        F.RM_RMCode_TB.Text = "RM1" : F.RM_RMName_TB.Text = "Raw RM1" : F.RM_RM_Qty_TB.Text = "2"
        F.Add_RMSS.PerformClick()
        F.RM_RawMat_DG.CurrentCell = F.RM_RawMat_DG.Rows(0).Cells("RMSS_Code")
        Raise(F.RM_RawMat_DG, "OnKeyDown", New KeyEventArgs(Keys.I))
        Assert.Null(F.RM_RawMat_DG.Rows(0).Cells("RMSS_Code").Value)
        Assert.Equal("RM1", F.RM_RawMat_DG.Rows(1).Cells("RMSS_Code").Value)
    End Sub

    <Fact>
    Public Sub Plus_or_minus_choice_shows_only_that_side()
        Dim F = Open("DirectConversionToolStripMenuItem", "Direct Conversion")
        F.SelectMinusPlus_Cbx.SelectedItem = "QUANTITY PLUS"
        Assert.False(F.SJ_Minus_GroupBox.Visible)
        Assert.True(F.SJ_Plus_GroupBox.Visible)
    End Sub
End Class
