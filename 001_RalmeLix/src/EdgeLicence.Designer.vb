<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EdgeLicence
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
        Me.DB_Dirctory_DB = New System.Windows.Forms.ComboBox()
        Me.DB_DGV = New System.Windows.Forms.DataGridView()
        Me.QuerryView_TextBox = New System.Windows.Forms.TextBox()
        Me.MDGV02 = New System.Windows.Forms.DataGridView()
        Me.ErrorTextbox = New System.Windows.Forms.TextBox()
        Me.QueryDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID_Thread_Sleep_CB = New System.Windows.Forms.ComboBox()
        Me.FullDataGridView = New System.Windows.Forms.DataGridView()
        Me.Licence_LB = New System.Windows.Forms.Label()
        Me.Login_LB = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        CType(Me.DB_DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MDGV02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Dock = System.Windows.Forms.DockStyle.Top
        Me.Current_Master.Name = "Current_Master"
        Me.Current_Master.Text = "Current_Master"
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
        Me.TabPage1.Text = "Login-Setup"
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Databases"
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Table Columns"
        '
        'TabPage4
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Query"
        '
        'TabPage5
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Processes"
        '
        'TabPage6
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "TabPage6"
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Tax"
        '
        'TabPage8
        '
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "HSN"
        '
        'TabPage9
        '
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "Client Information"
        '
        'TabPage10
        '
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "Transaction-New Applications"
        '
        'TabPage11
        '
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Text = "Licence Information"
        '
        'TabPage12
        '
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage2.Controls.Add(Me.DB_DGV)
        Me.TabPage2.Controls.Add(Me.DB_Dirctory_DB)
        Me.TabPage3.Controls.Add(Me.MDGV02)
        Me.TabPage3.Controls.Add(Me.QuerryView_TextBox)
        Me.TabPage4.Controls.Add(Me.QueryDataGridView)
        Me.TabPage4.Controls.Add(Me.ErrorTextbox)
        Me.TabPage5.Controls.Add(Me.FullDataGridView)
        Me.TabPage5.Controls.Add(Me.ID_Thread_Sleep_CB)
        Me.TabPage11.Controls.Add(Me.Licence_LB)
        Me.TabPage1.Controls.Add(Me.Login_LB)
        '
        'DB_Dirctory_DB
        '
        Me.DB_Dirctory_DB.Dock = System.Windows.Forms.DockStyle.Top
        Me.DB_Dirctory_DB.Name = "DB_Dirctory_DB"
        '
        'DB_DGV
        '
        Me.DB_DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DB_DGV.Name = "DB_DGV"
        '
        'QuerryView_TextBox
        '
        Me.QuerryView_TextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.QuerryView_TextBox.Multiline = True
        Me.QuerryView_TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.QuerryView_TextBox.Size = New System.Drawing.Size(600, 150)
        Me.QuerryView_TextBox.Name = "QuerryView_TextBox"
        '
        'MDGV02
        '
        Me.MDGV02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MDGV02.Name = "MDGV02"
        '
        'ErrorTextbox
        '
        Me.ErrorTextbox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ErrorTextbox.Multiline = True
        Me.ErrorTextbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ErrorTextbox.Size = New System.Drawing.Size(600, 150)
        Me.ErrorTextbox.Name = "ErrorTextbox"
        '
        'QueryDataGridView
        '
        Me.QueryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QueryDataGridView.Name = "QueryDataGridView"
        '
        'ID_Thread_Sleep_CB
        '
        Me.ID_Thread_Sleep_CB.Dock = System.Windows.Forms.DockStyle.Top
        Me.ID_Thread_Sleep_CB.Name = "ID_Thread_Sleep_CB"
        '
        'FullDataGridView
        '
        Me.FullDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FullDataGridView.Name = "FullDataGridView"
        '
        'Licence_LB
        '
        Me.Licence_LB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Licence_LB.Name = "Licence_LB"
        Me.Licence_LB.Text = ""
        '
        'Login_LB
        '
        Me.Login_LB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Login_LB.Name = "Login_LB"
        Me.Login_LB.Text = ""
        '
        'EdgeLicence
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Current_Master)
        Me.Name = "EdgeLicence"
        Me.Text = "EdgeLicence"
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DB_DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MDGV02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DB_Dirctory_DB As System.Windows.Forms.ComboBox
    Friend WithEvents DB_DGV As System.Windows.Forms.DataGridView
    Friend WithEvents QuerryView_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MDGV02 As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorTextbox As System.Windows.Forms.TextBox
    Friend WithEvents QueryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_Thread_Sleep_CB As System.Windows.Forms.ComboBox
    Friend WithEvents FullDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Licence_LB As System.Windows.Forms.Label
    Friend WithEvents Login_LB As System.Windows.Forms.Label
End Class
