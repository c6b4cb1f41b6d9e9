Public Class LoginForm1

    Private Sub LoginForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UsernameTextBox.Text = UserLoginName
        ' Fills DB_Change_CB with "Default" and the server's own (non-system) databases.
        Show_Database(2)
        DB_Change_CB.SelectedIndex = DB_Change_CB.FindStringExact("Default")
    End Sub

    ''' <summary>
    ''' Sets the login globals: the user, Admin only when the admin password is given, the login
    ''' time, and the database chosen ("Default" keeps DataBaseName_Module).
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If Len(Trim(UsernameTextBox.Text)) = 0 Then
            MsgBox("Enter the user name")
            Exit Sub
        End If
        UserLoginName = Trim(UsernameTextBox.Text)
        User_Pwd_Module = PasswordTextBox.Text
        If StrComp(PasswordTextBox.Text, _AdminPwd) = 0 Then
            UserCategory = "Admin"
        Else
            UserCategory = "User"
        End If
        UserLoginTime = TimeOfDay
        If Len(Trim(DB_Change_CB.Text)) > 0 And StrComp(DB_Change_CB.Text, "Default") <> 0 Then
            DataBaseName_Module = DB_Change_CB.Text
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
