' Sets up the dashboard on load, taking Form1's icon and building a title from the financial year
' and company label.
Imports MySql.Data.MySqlClient
Public Class Dashboard

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon

        Me.Text = "Dashboard" & " | " & Financial_Year_Module & " | " & Form1.CompanyName_LB.Text
    End Sub
End Class
