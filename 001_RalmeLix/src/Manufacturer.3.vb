' Sets up one shared form for several modes, chosen by an exact StrComp match on
' Current_Master.Text. The Load handler loads button images from ImageFileLocation, scaled to each
' button. It also fixes combo values and visibility, and fills the machine, employee and customer
' lists for the modes that use them. The Resize handler sizes the tab control and then the panels,
' grids and group boxes for the same modes. Many child sizes are derived from a parent resized
' just before, so the order of those assignments matters.
Imports System.Data.Common
Imports MySql.Data.MySqlClient

Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    Private Sub Manufacturer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon

        Dim filepath1 As String
        Dim img1 As Bitmap
        ' The GridView image goes onto SJ_Report_Button in every mode; Material Norms mode later
        ' replaces it with Show.png. Each source Bitmap is disposed once a scaled copy exists,
        ' which releases the file the Bitmap constructor keeps locked.
        Dim imgGridView As New Bitmap(ImageFileLocation + "GridView.png")
        ' The Bitmap(Image, width, height) overload scales to the button size minus a margin, e.g.
        ' a 100x40 button gets a 93x35 image.
        Dim bmp As New Bitmap(CType(imgGridView, Image), (SJ_Report_Button.Width - 7), (SJ_Report_Button.Height - 5))
        imgGridView.Dispose()
        SJ_Report_Button.Image = CType(bmp, Image)

        Mat_Status_Btn.Text = ""
        If StrComp("Material Norms", Current_Master.Text) = 0 Then
            ' An exception from any image load in this branch skips the remaining image setup
            ' here, but Load carries on. Image loads in the other branches are not wrapped, so
            ' their exceptions leave Load.
            Try
                With SJ_Report_Button
                    filepath1 = ImageFileLocation + "Show.png"
                    img1 = New Bitmap(filepath1)
                    Dim bmp1 As New Bitmap(CType(img1, Image), (.Width - 5), (.Height - 7))
                    img1.Dispose()
                    .Image = CType(bmp1, Image)
                    .Text = ""
                End With

                filepath1 = ImageFileLocation + "NewButton.png"
                img1 = New Bitmap(filepath1)
                bmp = New Bitmap(CType(img1, Image), (New_RMSS.Width - 20), (New_RMSS.Height - 20))
                img1.Dispose()
                New_RMSS.Image = CType(bmp, Image)

                filepath1 = ImageFileLocation + "SaveButton.png"
                img1 = New Bitmap(filepath1)
                bmp = New Bitmap(CType(img1, Image), (Save_RMSS.Width - 20), (Save_RMSS.Height - 20))
                img1.Dispose()
                Save_RMSS.Image = CType(bmp, Image)

            Catch ex As Exception
            End Try

        ElseIf StrComp("Direct Conversion", Current_Master.Text) = 0 Then
            ' Direct Conversion fixes the conversion type to MANUAL but, unlike the other
            ' conversion modes, leaves the minus/plus selector editable.
            Conversion_Cobx.Text = "MANUAL"
            Conversion_Cobx.Enabled = False

            SelectMinusPlus_Cbx.Enabled = True

            DC_Panel_Save.Dock = DockStyle.Top
        ElseIf StrComp("Norms Conversion", Current_Master.Text) = 0 Then
            Conversion_Cobx.Text = "NORMS-AUTOMATIC"
            Conversion_Cobx.Enabled = False

            SelectMinusPlus_Cbx.Text = "BOTH"
            SelectMinusPlus_Cbx.Enabled = False
            DC_Panel_Save.Dock = DockStyle.Top
        ElseIf StrComp("Process Machining", Current_Master.Text) = 0 Then 'Process

            'Process Master
            filepath1 = ImageFileLocation + "process.png"
            img1 = New Bitmap(filepath1)
            bmp = New Bitmap(CType(img1, Image), (Process_DC_btn.Width - 20), (Process_DC_btn.Height - 20))
            img1.Dispose()
            Process_DC_btn.Image = CType(bmp, Image)


            SerialNo_Label.Text = "Process No"
            Conversion_Cobx.Text = "MANUAL"
            Conversion_Cobx.Enabled = False

            SelectMinusPlus_Cbx.Text = "BOTH"
            SelectMinusPlus_Cbx.Enabled = False
            DC_Panel_Save.Dock = DockStyle.Top

            Mat_Manipulate_CB.Enabled = True
            Transfer_Btn.Visible = True
            Process_DC_btn.Visible = True
            Setting_DC_Btn.Visible = True
            ' The name is uppercased before comparing, so "admin" in any letter case shows the
            ' cancel button.
            If StrComp(UCase(UserLoginName), "ADMIN") = 0 Then
                Cancel_DC_Btn.Visible = True
            End If
            ' Each Fill_ call runs before its matching Show_ call, keeping the pair's order.
            Fill_Machine_Name() : Show_Machine_Lists()
            Fill_Employee_Name() : Show_Employee_Lists()
        ElseIf StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then 'Process

            'Process Master
            filepath1 = ImageFileLocation + "process.png"
            img1 = New Bitmap(filepath1)
            bmp = New Bitmap(CType(img1, Image), (Process_DC_btn.Width - 20), (Process_DC_btn.Height - 20))
            img1.Dispose()
            Process_DC_btn.Image = CType(bmp, Image)


            SerialNo_Label.Text = "Process No"
            Conversion_Cobx.Text = "MANUAL"
            Conversion_Cobx.Enabled = False

            SelectMinusPlus_Cbx.Text = "BOTH"
            SelectMinusPlus_Cbx.Enabled = False
            DC_Panel_Save.Dock = DockStyle.Top

            Mat_Manipulate_CB.Enabled = True
            ' The label only changes if De_RD_Vendor is already checked when the form loads; later
            ' changes to it are not handled here.
            If De_RD_Vendor.Checked = True Then
                Set_Main_LB.Text = "Vendor-Main"
            End If

            Transfer_Btn.Visible = True
            Process_DC_btn.Visible = True
            Setting_DC_Btn.Visible = True
            If StrComp(UCase(UserLoginName), "ADMIN") = 0 Then
                Cancel_DC_Btn.Visible = True
            End If
            Fill_CustomerDATA()
            VC_Main_Panel.Visible = True
            VC_Main_Panel.BringToFront()
            Fill_Machine_Name() : Show_Machine_Lists()
            Fill_Employee_Name() : Show_Employee_Lists()
            ' Only Inward mode shows the buttons that copy rows between the minus and plus grids.
            If StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
                CopyToPlus.Visible = True
                CopyToMinus.Visible = True
            End If
        ElseIf StrComp("Machine Create", Current_Master.Text) = 0 Then
            Fill_Machine_Name() : Show_Machine_Lists()
            Show_Master_GroupBox(NPM_GROUPBOX, 540, 215)
        ElseIf StrComp("Employee Creation", Current_Master.Text) = 0 Then
            Fill_Employee_Name() : Show_Employee_Lists()
            Show_Master_GroupBox(Employee_GroupBox, 560, 210)
        End If
        ' These five modes share the New/Save images. StockJournalSetup then runs before
        ' PerformClick raises New_DC_Btn's Click handler, so the form opens as if New had been
        ' pressed after setup.
        If StrComp("Norms Conversion", Current_Master.Text) = 0 Or StrComp("Direct Conversion", Current_Master.Text) = 0 Or StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then

            filepath1 = ImageFileLocation + "NewButton.png"
            img1 = New Bitmap(filepath1)
            bmp = New Bitmap(CType(img1, Image), (New_DC_Btn.Width - 20), (New_DC_Btn.Height - 20))
            img1.Dispose()
            New_DC_Btn.Image = CType(bmp, Image)

            filepath1 = ImageFileLocation + "SaveButton.png"
            img1 = New Bitmap(filepath1)
            bmp = New Bitmap(CType(img1, Image), (Save_DC_Btn.Width - 20), (Save_DC_Btn.Height - 20))
            img1.Dispose()
            Save_DC_Btn.Image = CType(bmp, Image)


            StockJournalSetup()
            New_DC_Btn.PerformClick()
        End If
        ' Runs in every mode, including a Current_Master.Text that matches no branch.
        Show_RM_SettingSave()
        ' The timer starts only after all mode setup above has finished.
        ChangeTimer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Re-lays out the controls whenever the form size changes, branching on the same
    ''' Current_Master.Text values as Load.
    ''' </summary>
    Private Sub Manufacturer_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        TabControl1.Location = New Point(1, 1)
        TabControl1.Width = Me.Width - 10
        TabControl1.Height = Me.Height - 25

        If StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then

            CustListGroupBox2.Top = 0
            CustListGroupBox2.Height = Me.Height - 25
            ' CInt rounds halves to even. A form 1000 wide gives a 500-wide box at Left 450, which
            ' leaves a 50-pixel right margin.
            CustListGroupBox2.Width = CInt(Me.Width / 2)
            CustListGroupBox2.Left = Me.Width - (CustListGroupBox2.Width + 50)

            Cust_DataGridView.Height = CustListGroupBox2.Height - 25
            Cust_DataGridView.Width = CustListGroupBox2.Width - 25
            Cust_DataGridView.Location = New Point(0, 0)

            ' The main customer grid is placed at exactly the same bounds as Cust_DataGridView, so
            ' the two overlap.
            Cust_DataGridView_Main.Location = Cust_DataGridView.Location
            Cust_DataGridView_Main.Size = Cust_DataGridView.Size
        End If
        If StrComp("Material Norms", Current_Master.Text) = 0 Then
            RawMateralSet_GroupBox.Location = New Point(1, 1)
            RawMateralSet_GroupBox.Width = TabControl1.Width - 20
            RawMateralSet_GroupBox.Height = TabControl1.Height - 40

            ' DCPanel1 copies the group box bounds, so in Material Norms mode both cover the same
            ' area.
            DCPanel1.Location = RawMateralSet_GroupBox.Location
            DCPanel1.Size = RawMateralSet_GroupBox.Size
        ElseIf StrComp("Direct Conversion", Current_Master.Text) = 0 Or StrComp("Norms Conversion", Current_Master.Text) = 0 Or StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
            DCPanel1.Location = New Point(1, 1)
            DCPanel1.Width = TabControl1.Width - 20
            DCPanel1.Height = TabControl1.Height - 40
            Report_Status_Btn.Width = DCPanel1.Width - 5
            ' The height runs from the button's current Top down to the panel's bottom edge.
            Report_Status_Btn.Height = DCPanel1.Height - Report_Status_Btn.Top

            Machine_Panel2.Width = Report_Status_Btn.Width
            Machine_Panel2.Height = 330
            VC_Main_Panel.Size = Machine_Panel2.Size
            VC_Main_Panel.Location = Machine_Panel2.Location

            SJ_Minus_GroupBox.Top = 2
            SJ_Minus_GroupBox.Left = 2
            ' The minus and plus boxes split the width in halves. For a width of 995, 995/2-10 =
            ' 487.5 becomes 488, and the plus box then starts at Left 498.
            SJ_Minus_GroupBox.Width = CInt(Report_Status_Btn.Width / 2 - 10)
            SJ_Minus_GroupBox.Height = Report_Status_Btn.Height - 10

            SJ_Plus_GroupBox.Top = 2
            SJ_Plus_GroupBox.Left = SJ_Minus_GroupBox.Width + 10
            SJ_Plus_GroupBox.Width = SJ_Minus_GroupBox.Width
            SJ_Plus_GroupBox.Height = SJ_Minus_GroupBox.Height

            SJ_Minus_Panel.Height = SJ_Plus_GroupBox.Height - 25
            SJ_Minus_Panel.Width = SJ_Plus_GroupBox.Width - 4

            SJ_Plus_Panel.Size = SJ_Minus_Panel.Size

            SJ_Minus_DG.Location = New Point(0, 0)
            SJ_Plus_DG.Location = New Point(0, 0)


            ' The grid height leaves 25 pixels below it inside the panel, which is where the copy
            ' buttons are placed next.
            SJ_Minus_DG.Height = SJ_Minus_Panel.Height - 25
            SJ_Minus_DG.Width = SJ_Minus_Panel.Width - 3

            SJ_Plus_DG.Size = SJ_Minus_DG.Size
            ' The copy buttons sit 20 pixels below the grids. CopyToPlus is right-aligned to the
            ' minus grid's right edge, and CopyToMinus is aligned near the plus grid's left edge.
            CopyToPlus.Top = (SJ_Minus_DG.Height + 20)
            CopyToPlus.Left = (SJ_Minus_DG.Width - (CopyToPlus.Width - 3))
            CopyToMinus.Top = CopyToPlus.Top
            CopyToMinus.Left = SJ_Plus_DG.Left + 4

            All_ProductGroupBox2.Width = CInt(Me.Width / 3 + 50)
            All_ProductGroupBox2.Height = Report_Status_Btn.Height - 50

            All_ProductGroupBox2.Left = 10
            ALL_ProductDataGridView.Width = All_ProductGroupBox2.Width - 10
            ALL_ProductDataGridView.Height = All_ProductGroupBox2.Height - 30

            All_ProductGroupBox2.Top = Report_Status_Btn.Top

            ' This group box keeps a fixed size and position whatever the form size.
            Pending_Mat_GroupBox.Size = New Point(851, 480)
            Pending_Mat_GroupBox.Location = New Point(16, 225)
        End If

        ' Runs in every mode. Its height comes from RawMateralSet_GroupBox, which is only resized
        ' in Material Norms mode; otherwise the box's current height is used.
        NewDataGridView2.Width = CInt(TabControl1.Width / 3)
        NewDataGridView2.Left = Me.Width - (NewDataGridView2.Width + 20)
        NewDataGridView2.Top = 30
        NewDataGridView2.Height = RawMateralSet_GroupBox.Height - 50

        ' Places the button just above the grid with a 5-pixel gap, e.g. grid Top 30 and button
        ' height 20 give Top 5.
        MaxMin_Btn.Top = NewDataGridView2.Top - (MaxMin_Btn.Height + 5)
        MaxMin_Btn.Left = NewDataGridView2.Left
    End Sub
End Class
