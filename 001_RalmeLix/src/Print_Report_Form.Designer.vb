<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Print_Report_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Report_Form))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Ledger_RTB = New System.Windows.Forms.RichTextBox()
        Me.LedgerHtml_Original_RTB = New System.Windows.Forms.RichTextBox()
        Me.Leger_Mid_Row_RTB = New System.Windows.Forms.RichTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Report_Original_RTB = New System.Windows.Forms.RichTextBox()
        Me.PandL_RTD = New System.Windows.Forms.RichTextBox()
        Me.PandL_Mid_Row_RTB = New System.Windows.Forms.RichTextBox()
        Me.PL_BalSheet_RTB = New System.Windows.Forms.RichTextBox()
        Me.PL_BalSheet_Row_RTB = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(861, 357)
        Me.WebBrowser1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(166, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Ledger_RTB
        '
        Me.Ledger_RTB.Location = New System.Drawing.Point(73, 435)
        Me.Ledger_RTB.Name = "Ledger_RTB"
        Me.Ledger_RTB.Size = New System.Drawing.Size(120, 205)
        Me.Ledger_RTB.TabIndex = 17
        Me.Ledger_RTB.Text = resources.GetString("Ledger_RTB.Text")
        Me.Ledger_RTB.Visible = False
        '
        'LedgerHtml_Original_RTB
        '
        Me.LedgerHtml_Original_RTB.Location = New System.Drawing.Point(73, 32)
        Me.LedgerHtml_Original_RTB.Name = "LedgerHtml_Original_RTB"
        Me.LedgerHtml_Original_RTB.Size = New System.Drawing.Size(280, 172)
        Me.LedgerHtml_Original_RTB.TabIndex = 16
        Me.LedgerHtml_Original_RTB.Text = resources.GetString("LedgerHtml_Original_RTB.Text")
        Me.LedgerHtml_Original_RTB.Visible = False
        '
        'Leger_Mid_Row_RTB
        '
        Me.Leger_Mid_Row_RTB.Location = New System.Drawing.Point(73, 224)
        Me.Leger_Mid_Row_RTB.Name = "Leger_Mid_Row_RTB"
        Me.Leger_Mid_Row_RTB.Size = New System.Drawing.Size(148, 205)
        Me.Leger_Mid_Row_RTB.TabIndex = 18
        Me.Leger_Mid_Row_RTB.Text = resources.GetString("Leger_Mid_Row_RTB.Text")
        Me.Leger_Mid_Row_RTB.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(13, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 25)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Navigate to Brower"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Report_Original_RTB
        '
        Me.Report_Original_RTB.Location = New System.Drawing.Point(1025, 48)
        Me.Report_Original_RTB.Name = "Report_Original_RTB"
        Me.Report_Original_RTB.Size = New System.Drawing.Size(254, 507)
        Me.Report_Original_RTB.TabIndex = 28
        Me.Report_Original_RTB.Text = resources.GetString("Report_Original_RTB.Text")
        Me.Report_Original_RTB.Visible = False
        '
        'PandL_RTD
        '
        Me.PandL_RTD.Location = New System.Drawing.Point(642, 380)
        Me.PandL_RTD.Name = "PandL_RTD"
        Me.PandL_RTD.Size = New System.Drawing.Size(254, 223)
        Me.PandL_RTD.TabIndex = 29
        Me.PandL_RTD.Text = resources.GetString("PandL_RTD.Text")
        Me.PandL_RTD.Visible = False
        '
        'PandL_Mid_Row_RTB
        '
        Me.PandL_Mid_Row_RTB.Location = New System.Drawing.Point(713, 446)
        Me.PandL_Mid_Row_RTB.Name = "PandL_Mid_Row_RTB"
        Me.PandL_Mid_Row_RTB.Size = New System.Drawing.Size(148, 109)
        Me.PandL_Mid_Row_RTB.TabIndex = 30
        Me.PandL_Mid_Row_RTB.Text = " <tr>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td>NameofAccount</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td style= ""text-align:" &
    " right;"" >DebitAmount</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td style= ""text-align: right;"" >CreditAmount</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "  </tr>"
        Me.PandL_Mid_Row_RTB.Visible = False
        '
        'PL_BalSheet_RTB
        '
        Me.PL_BalSheet_RTB.Location = New System.Drawing.Point(327, 363)
        Me.PL_BalSheet_RTB.Name = "PL_BalSheet_RTB"
        Me.PL_BalSheet_RTB.Size = New System.Drawing.Size(232, 245)
        Me.PL_BalSheet_RTB.TabIndex = 31
        Me.PL_BalSheet_RTB.Text = resources.GetString("PL_BalSheet_RTB.Text")
        Me.PL_BalSheet_RTB.Visible = False
        '
        'PL_BalSheet_Row_RTB
        '
        Me.PL_BalSheet_Row_RTB.Location = New System.Drawing.Point(357, 446)
        Me.PL_BalSheet_Row_RTB.Name = "PL_BalSheet_Row_RTB"
        Me.PL_BalSheet_Row_RTB.Size = New System.Drawing.Size(148, 109)
        Me.PL_BalSheet_Row_RTB.TabIndex = 32
        Me.PL_BalSheet_Row_RTB.Text = "<tr>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td>NameofAccountDebit</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td style= ""text-align" &
    ": right;"" >DebitAmount</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td>NameofAccountCredit</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "    <td style= ""tex" &
    "t-align: right;"" >CreditAmount</td>" & Global.Microsoft.VisualBasic.ChrW(10) & "  </tr>"
        Me.PL_BalSheet_Row_RTB.Visible = False
        '
        'Print_Report_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 691)
        Me.Controls.Add(Me.PL_BalSheet_Row_RTB)
        Me.Controls.Add(Me.PL_BalSheet_RTB)
        Me.Controls.Add(Me.PandL_Mid_Row_RTB)
        Me.Controls.Add(Me.PandL_RTD)
        Me.Controls.Add(Me.Report_Original_RTB)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Leger_Mid_Row_RTB)
        Me.Controls.Add(Me.Ledger_RTB)
        Me.Controls.Add(Me.LedgerHtml_Original_RTB)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "Print_Report_Form"
        Me.Text = "Print"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents Button1 As Button
    Friend WithEvents Ledger_RTB As RichTextBox
    Friend WithEvents LedgerHtml_Original_RTB As RichTextBox
    Friend WithEvents Leger_Mid_Row_RTB As RichTextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Report_Original_RTB As RichTextBox
    Friend WithEvents PandL_RTD As RichTextBox
    Friend WithEvents PandL_Mid_Row_RTB As RichTextBox
    Friend WithEvents PL_BalSheet_RTB As RichTextBox
    Friend WithEvents PL_BalSheet_Row_RTB As RichTextBox
End Class
