<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MasterCustomerVendor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Current_Master = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.ID_TB_LB = New System.Windows.Forms.Label()
        Me.ID_TB = New System.Windows.Forms.TextBox()
        Me.Name_TB_LB = New System.Windows.Forms.Label()
        Me.Name_TB = New System.Windows.Forms.TextBox()
        Me.GSTIN_TB_LB = New System.Windows.Forms.Label()
        Me.GSTIN_TB = New System.Windows.Forms.TextBox()
        Me.Address_TB_LB = New System.Windows.Forms.Label()
        Me.Address_TB = New System.Windows.Forms.TextBox()
        Me.City_TB_LB = New System.Windows.Forms.Label()
        Me.City_TB = New System.Windows.Forms.TextBox()
        Me.Zip_Code_TB_LB = New System.Windows.Forms.Label()
        Me.Zip_Code_TB = New System.Windows.Forms.TextBox()
        Me.StateTB_LB = New System.Windows.Forms.Label()
        Me.StateTB = New System.Windows.Forms.ComboBox()
        Me.State_Code_LB = New System.Windows.Forms.Label()
        Me.State_Code = New System.Windows.Forms.ComboBox()
        Me.CountryTB_LB = New System.Windows.Forms.Label()
        Me.CountryTB = New System.Windows.Forms.ComboBox()
        Me.Curency_LB = New System.Windows.Forms.Label()
        Me.Curency = New System.Windows.Forms.ComboBox()
        Me.Category_CB_LB = New System.Windows.Forms.Label()
        Me.Category_CB = New System.Windows.Forms.ComboBox()
        Me.Mobile_No_TB_LB = New System.Windows.Forms.Label()
        Me.Mobile_No_TB = New System.Windows.Forms.TextBox()
        Me.eMail_ID_TB_LB = New System.Windows.Forms.Label()
        Me.eMail_ID_TB = New System.Windows.Forms.TextBox()
        Me.Shipping_Address_TB_LB = New System.Windows.Forms.Label()
        Me.Shipping_Address_TB = New System.Windows.Forms.TextBox()
        Me.New_Button = New System.Windows.Forms.Button()
        Me.Save_Button = New System.Windows.Forms.Button()
        Me.CV_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CV_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Dock = System.Windows.Forms.DockStyle.Top
        Me.Current_Master.Name = "Current_Master"
        Me.Current_Master.Text = "Master-Customer"
        '
        'TabControl1
        
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage9, Me.TabPage10, Me.TabPage11, Me.TabPage12})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "TabPage3"
        '
        'TabPage4
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TabPage4"
        '
        'TabPage5
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "TabPage5"
        '
        'TabPage6
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "TabPage6"
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "TabPage7"
        '
        'TabPage8
        '
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "TabPage8"
        '
        'TabPage9
        '
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "TabPage9"
        '
        'TabPage10
        '
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "TabPage10"
        '
        'TabPage11
        '
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Text = "TabPage11"
        '
        'TabPage12
        '
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "TabPage12"
        '
        'ID_TB_LB
        '
        Me.ID_TB_LB.Location = New System.Drawing.Point(10, 15)
        Me.ID_TB_LB.Name = "ID_TB_LB"
        Me.ID_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.ID_TB_LB.Text = "ID"
        '
        'ID_TB
        '
        Me.ID_TB.Location = New System.Drawing.Point(125, 15)
        Me.ID_TB.Name = "ID_TB"
        Me.ID_TB.Size = New System.Drawing.Size(330, 22)
        '
        'Name_TB_LB
        '
        Me.Name_TB_LB.Location = New System.Drawing.Point(10, 47)
        Me.Name_TB_LB.Name = "Name_TB_LB"
        Me.Name_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Name_TB_LB.Text = "Name"
        '
        'Name_TB
        '
        Me.Name_TB.Location = New System.Drawing.Point(125, 47)
        Me.Name_TB.Name = "Name_TB"
        Me.Name_TB.Size = New System.Drawing.Size(330, 22)
        '
        'GSTIN_TB_LB
        '
        Me.GSTIN_TB_LB.Location = New System.Drawing.Point(10, 79)
        Me.GSTIN_TB_LB.Name = "GSTIN_TB_LB"
        Me.GSTIN_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.GSTIN_TB_LB.Text = "GSTIN"
        '
        'GSTIN_TB
        '
        Me.GSTIN_TB.Location = New System.Drawing.Point(125, 79)
        Me.GSTIN_TB.Name = "GSTIN_TB"
        Me.GSTIN_TB.Size = New System.Drawing.Size(330, 22)
        '
        'Address_TB_LB
        '
        Me.Address_TB_LB.Location = New System.Drawing.Point(10, 111)
        Me.Address_TB_LB.Name = "Address_TB_LB"
        Me.Address_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Address_TB_LB.Text = "Address"
        '
        'Address_TB
        '
        Me.Address_TB.Location = New System.Drawing.Point(125, 111)
        Me.Address_TB.Name = "Address_TB"
        Me.Address_TB.Size = New System.Drawing.Size(330, 22)
        '
        'City_TB_LB
        '
        Me.City_TB_LB.Location = New System.Drawing.Point(10, 143)
        Me.City_TB_LB.Name = "City_TB_LB"
        Me.City_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.City_TB_LB.Text = "City"
        '
        'City_TB
        '
        Me.City_TB.Location = New System.Drawing.Point(125, 143)
        Me.City_TB.Name = "City_TB"
        Me.City_TB.Size = New System.Drawing.Size(330, 22)
        '
        'Zip_Code_TB_LB
        '
        Me.Zip_Code_TB_LB.Location = New System.Drawing.Point(10, 175)
        Me.Zip_Code_TB_LB.Name = "Zip_Code_TB_LB"
        Me.Zip_Code_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Zip_Code_TB_LB.Text = "Pin Code"
        '
        'Zip_Code_TB
        '
        Me.Zip_Code_TB.Location = New System.Drawing.Point(125, 175)
        Me.Zip_Code_TB.Name = "Zip_Code_TB"
        Me.Zip_Code_TB.Size = New System.Drawing.Size(330, 22)
        '
        'StateTB_LB
        '
        Me.StateTB_LB.Location = New System.Drawing.Point(10, 207)
        Me.StateTB_LB.Name = "StateTB_LB"
        Me.StateTB_LB.Size = New System.Drawing.Size(110, 22)
        Me.StateTB_LB.Text = "State"
        '
        'StateTB
        '
        Me.StateTB.Location = New System.Drawing.Point(125, 207)
        Me.StateTB.Name = "StateTB"
        Me.StateTB.Size = New System.Drawing.Size(330, 22)
        '
        'State_Code_LB
        '
        Me.State_Code_LB.Location = New System.Drawing.Point(10, 239)
        Me.State_Code_LB.Name = "State_Code_LB"
        Me.State_Code_LB.Size = New System.Drawing.Size(110, 22)
        Me.State_Code_LB.Text = "State Code"
        '
        'State_Code
        '
        Me.State_Code.Location = New System.Drawing.Point(125, 239)
        Me.State_Code.Name = "State_Code"
        Me.State_Code.Size = New System.Drawing.Size(330, 22)
        '
        'CountryTB_LB
        '
        Me.CountryTB_LB.Location = New System.Drawing.Point(10, 271)
        Me.CountryTB_LB.Name = "CountryTB_LB"
        Me.CountryTB_LB.Size = New System.Drawing.Size(110, 22)
        Me.CountryTB_LB.Text = "Country"
        '
        'CountryTB
        '
        Me.CountryTB.Location = New System.Drawing.Point(125, 271)
        Me.CountryTB.Name = "CountryTB"
        Me.CountryTB.Size = New System.Drawing.Size(330, 22)
        '
        'Curency_LB
        '
        Me.Curency_LB.Location = New System.Drawing.Point(10, 303)
        Me.Curency_LB.Name = "Curency_LB"
        Me.Curency_LB.Size = New System.Drawing.Size(110, 22)
        Me.Curency_LB.Text = "Currency"
        '
        'Curency
        '
        Me.Curency.Location = New System.Drawing.Point(125, 303)
        Me.Curency.Name = "Curency"
        Me.Curency.Size = New System.Drawing.Size(330, 22)
        '
        'Category_CB_LB
        '
        Me.Category_CB_LB.Location = New System.Drawing.Point(10, 335)
        Me.Category_CB_LB.Name = "Category_CB_LB"
        Me.Category_CB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Category_CB_LB.Text = "Category"
        '
        'Category_CB
        '
        Me.Category_CB.Location = New System.Drawing.Point(125, 335)
        Me.Category_CB.Name = "Category_CB"
        Me.Category_CB.Size = New System.Drawing.Size(330, 22)
        '
        'Mobile_No_TB_LB
        '
        Me.Mobile_No_TB_LB.Location = New System.Drawing.Point(10, 367)
        Me.Mobile_No_TB_LB.Name = "Mobile_No_TB_LB"
        Me.Mobile_No_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Mobile_No_TB_LB.Text = "Mobile No"
        '
        'Mobile_No_TB
        '
        Me.Mobile_No_TB.Location = New System.Drawing.Point(125, 367)
        Me.Mobile_No_TB.Name = "Mobile_No_TB"
        Me.Mobile_No_TB.Size = New System.Drawing.Size(330, 22)
        '
        'eMail_ID_TB_LB
        '
        Me.eMail_ID_TB_LB.Location = New System.Drawing.Point(10, 399)
        Me.eMail_ID_TB_LB.Name = "eMail_ID_TB_LB"
        Me.eMail_ID_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.eMail_ID_TB_LB.Text = "eMail ID"
        '
        'eMail_ID_TB
        '
        Me.eMail_ID_TB.Location = New System.Drawing.Point(125, 399)
        Me.eMail_ID_TB.Name = "eMail_ID_TB"
        Me.eMail_ID_TB.Size = New System.Drawing.Size(330, 22)
        '
        'Shipping_Address_TB_LB
        '
        Me.Shipping_Address_TB_LB.Location = New System.Drawing.Point(10, 431)
        Me.Shipping_Address_TB_LB.Name = "Shipping_Address_TB_LB"
        Me.Shipping_Address_TB_LB.Size = New System.Drawing.Size(110, 22)
        Me.Shipping_Address_TB_LB.Text = "Shipping Address"
        '
        'Shipping_Address_TB
        '
        Me.Shipping_Address_TB.Location = New System.Drawing.Point(125, 431)
        Me.Shipping_Address_TB.Name = "Shipping_Address_TB"
        Me.Shipping_Address_TB.Size = New System.Drawing.Size(330, 22)
        Me.Address_TB.Multiline = True
        Me.ID_TB.ReadOnly = True
        Me.Category_CB.Items.AddRange(New Object() {"Main"})
        Me.CountryTB.Sorted = True
        '
        'New_Button
        '
        Me.New_Button.Location = New System.Drawing.Point(125, 473)
        Me.New_Button.Name = "New_Button"
        Me.New_Button.Size = New System.Drawing.Size(100, 28)
        Me.New_Button.Text = "New"
        '
        'Save_Button
        '
        Me.Save_Button.Location = New System.Drawing.Point(235, 473)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(100, 28)
        Me.Save_Button.Text = "Save"
        '
        'CV_DataGridView
        '
        Me.CV_DataGridView.AllowUserToAddRows = False
        Me.CV_DataGridView.AllowUserToDeleteRows = False
        Me.CV_DataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CV_DataGridView.Location = New System.Drawing.Point(470, 15)
        Me.CV_DataGridView.Name = "CV_DataGridView"
        Me.CV_DataGridView.ReadOnly = True
        Me.CV_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CV_DataGridView.Size = New System.Drawing.Size(500, 420)
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ID_TB_LB, Me.ID_TB, Me.Name_TB_LB, Me.Name_TB, Me.GSTIN_TB_LB, Me.GSTIN_TB, Me.Address_TB_LB, Me.Address_TB, Me.City_TB_LB, Me.City_TB, Me.Zip_Code_TB_LB, Me.Zip_Code_TB, Me.StateTB_LB, Me.StateTB, Me.State_Code_LB, Me.State_Code, Me.CountryTB_LB, Me.CountryTB, Me.Curency_LB, Me.Curency, Me.Category_CB_LB, Me.Category_CB, Me.Mobile_No_TB_LB, Me.Mobile_No_TB, Me.eMail_ID_TB_LB, Me.eMail_ID_TB, Me.Shipping_Address_TB_LB, Me.Shipping_Address_TB, Me.New_Button, Me.Save_Button, Me.CV_DataGridView})
        '
        'MasterCustomerVendor
        '
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Current_Master)
        Me.Name = "MasterCustomerVendor"
        Me.Text = "MasterCustomerVendor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CV_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Current_Master As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents ID_TB_LB As System.Windows.Forms.Label
    Friend WithEvents ID_TB As System.Windows.Forms.TextBox
    Friend WithEvents Name_TB_LB As System.Windows.Forms.Label
    Friend WithEvents Name_TB As System.Windows.Forms.TextBox
    Friend WithEvents GSTIN_TB_LB As System.Windows.Forms.Label
    Friend WithEvents GSTIN_TB As System.Windows.Forms.TextBox
    Friend WithEvents Address_TB_LB As System.Windows.Forms.Label
    Friend WithEvents Address_TB As System.Windows.Forms.TextBox
    Friend WithEvents City_TB_LB As System.Windows.Forms.Label
    Friend WithEvents City_TB As System.Windows.Forms.TextBox
    Friend WithEvents Zip_Code_TB_LB As System.Windows.Forms.Label
    Friend WithEvents Zip_Code_TB As System.Windows.Forms.TextBox
    Friend WithEvents StateTB_LB As System.Windows.Forms.Label
    Friend WithEvents StateTB As System.Windows.Forms.ComboBox
    Friend WithEvents State_Code_LB As System.Windows.Forms.Label
    Friend WithEvents State_Code As System.Windows.Forms.ComboBox
    Friend WithEvents CountryTB_LB As System.Windows.Forms.Label
    Friend WithEvents CountryTB As System.Windows.Forms.ComboBox
    Friend WithEvents Curency_LB As System.Windows.Forms.Label
    Friend WithEvents Curency As System.Windows.Forms.ComboBox
    Friend WithEvents Category_CB_LB As System.Windows.Forms.Label
    Friend WithEvents Category_CB As System.Windows.Forms.ComboBox
    Friend WithEvents Mobile_No_TB_LB As System.Windows.Forms.Label
    Friend WithEvents Mobile_No_TB As System.Windows.Forms.TextBox
    Friend WithEvents eMail_ID_TB_LB As System.Windows.Forms.Label
    Friend WithEvents eMail_ID_TB As System.Windows.Forms.TextBox
    Friend WithEvents Shipping_Address_TB_LB As System.Windows.Forms.Label
    Friend WithEvents Shipping_Address_TB As System.Windows.Forms.TextBox
    Friend WithEvents New_Button As System.Windows.Forms.Button
    Friend WithEvents Save_Button As System.Windows.Forms.Button
    Friend WithEvents CV_DataGridView As System.Windows.Forms.DataGridView
End Class
