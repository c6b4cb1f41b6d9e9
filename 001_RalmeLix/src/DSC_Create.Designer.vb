<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSC_Create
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SupportDocumnet_CBx = New System.Windows.Forms.ComboBox()
        Me.FileName_LB = New System.Windows.Forms.Label()
        Me.FileName_Signed = New System.Windows.Forms.Label()
        Me.DSCID_RTB = New System.Windows.Forms.ComboBox()
        Me.TCL_RTB = New System.Windows.Forms.RichTextBox()
        Me.Authtoken_RTB = New System.Windows.Forms.RichTextBox()
        Me.SignXY_TB = New System.Windows.Forms.TextBox()
        Me.Sign_Btn = New System.Windows.Forms.Button()
        Me.Close_Btn = New System.Windows.Forms.Button()
        Me.Status_LB = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        Me.SupportDocumnet_CBx.Location = New System.Drawing.Point(10, 10)
        Me.SupportDocumnet_CBx.Name = "SupportDocumnet_CBx"
        Me.SupportDocumnet_CBx.Size = New System.Drawing.Size(560, 24)
        '
        Me.FileName_LB.Location = New System.Drawing.Point(10, 40)
        Me.FileName_LB.Name = "FileName_LB"
        Me.FileName_LB.Size = New System.Drawing.Size(560, 20)
        Me.FileName_LB.Text = "FileName_LB"
        '
        Me.FileName_Signed.Location = New System.Drawing.Point(10, 65)
        Me.FileName_Signed.Name = "FileName_Signed"
        Me.FileName_Signed.Size = New System.Drawing.Size(560, 20)
        Me.FileName_Signed.Text = "FileName_Signed"
        '
        Me.DSCID_RTB.Location = New System.Drawing.Point(10, 90)
        Me.DSCID_RTB.Name = "DSCID_RTB"
        Me.DSCID_RTB.Size = New System.Drawing.Size(270, 24)
        '
        Me.SignXY_TB.Location = New System.Drawing.Point(300, 90)
        Me.SignXY_TB.Name = "SignXY_TB"
        Me.SignXY_TB.Size = New System.Drawing.Size(270, 22)
        '
        Me.TCL_RTB.Location = New System.Drawing.Point(10, 120)
        Me.TCL_RTB.Name = "TCL_RTB"
        Me.TCL_RTB.Size = New System.Drawing.Size(270, 60)
        Me.TCL_RTB.Text = ""
        '
        Me.Authtoken_RTB.Location = New System.Drawing.Point(300, 120)
        Me.Authtoken_RTB.Name = "Authtoken_RTB"
        Me.Authtoken_RTB.Size = New System.Drawing.Size(270, 60)
        Me.Authtoken_RTB.Text = ""
        '
        Me.Sign_Btn.Location = New System.Drawing.Point(10, 190)
        Me.Sign_Btn.Name = "Sign_Btn"
        Me.Sign_Btn.Size = New System.Drawing.Size(120, 30)
        Me.Sign_Btn.Text = "Sign"
        '
        Me.Close_Btn.Location = New System.Drawing.Point(140, 190)
        Me.Close_Btn.Name = "Close_Btn"
        Me.Close_Btn.Size = New System.Drawing.Size(120, 30)
        Me.Close_Btn.Text = "Close"
        '
        Me.Status_LB.Location = New System.Drawing.Point(10, 230)
        Me.Status_LB.Name = "Status_LB"
        Me.Status_LB.Size = New System.Drawing.Size(560, 40)
        Me.Status_LB.Text = ""
        '
        Me.ClientSize = New System.Drawing.Size(584, 281)
        Me.Controls.Add(Me.SupportDocumnet_CBx)
        Me.Controls.Add(Me.FileName_LB)
        Me.Controls.Add(Me.FileName_Signed)
        Me.Controls.Add(Me.DSCID_RTB)
        Me.Controls.Add(Me.SignXY_TB)
        Me.Controls.Add(Me.TCL_RTB)
        Me.Controls.Add(Me.Authtoken_RTB)
        Me.Controls.Add(Me.Sign_Btn)
        Me.Controls.Add(Me.Close_Btn)
        Me.Controls.Add(Me.Status_LB)
        Me.Name = "DSC_Create"
        Me.Text = "DSC_Create"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SupportDocumnet_CBx As System.Windows.Forms.ComboBox
    Friend WithEvents FileName_LB As System.Windows.Forms.Label
    Friend WithEvents FileName_Signed As System.Windows.Forms.Label
    Friend WithEvents DSCID_RTB As System.Windows.Forms.ComboBox
    Friend WithEvents TCL_RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents Authtoken_RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents SignXY_TB As System.Windows.Forms.TextBox
    Friend WithEvents Sign_Btn As System.Windows.Forms.Button
    Friend WithEvents Close_Btn As System.Windows.Forms.Button
    Friend WithEvents Status_LB As System.Windows.Forms.Label
End Class
