' Copies the shared login values into the form's login panel, colours the panel like the selected
' tab, and hides it when ShowLoginPanel_Module is -1.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Private Sub LoginDetails()
        LoginPersonName.Text = UserLoginName
        LoginTime.Text = UserLoginTime
        SystemNo.Text = UserLoginSystemNo
        CategoryLB.Text = UserCategory
        LoginPanel1.BackColor = TabControl1.SelectedTab.BackColor
        LoginPanel1.BringToFront()
        ' Only -1 hides the panel; any other value leaves its visibility as it was.
        If ShowLoginPanel_Module = -1 Then
            LoginPanel1.Visible = False
        End If
    End Sub

    Private Sub Book_Accounts_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub
End Class
