Public Class EdgeLicence

    ''' <summary>
    ''' Takes the online ("Callavio") server's host, user and password from _WebLocation, whose
    ''' fields are separated by "=": name=host=user=password=...
    ''' </summary>
    Public Sub CallavioText()
        Dim WebStr() As String = _WebLocation.Split("=")
        If WebStr.Length > 3 Then
            EDGE_ONLINE_host = Trim(WebStr(1))
            EDGE_ONLINE_user = Trim(WebStr(2))
            EDGE_ONLINE_pass = Trim(WebStr(3))
        End If
    End Sub

    Private Sub EdgeLicence_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Way 1 fills the database lists (DB_DGV, DB_Dirctory_DB) of the default instance.
        Show_Database(1)
        ' Module1 writes its results into the default instance; a window opened from Form1 is a
        ' new instance, so it shows what the default instance holds.
        If Me IsNot My.Forms.EdgeLicence Then
            With My.Forms.EdgeLicence
                DB_DGV.DataSource = .DB_DGV.DataSource
                MDGV02.DataSource = .MDGV02.DataSource
                QueryDataGridView.DataSource = .QueryDataGridView.DataSource
                FullDataGridView.DataSource = .FullDataGridView.DataSource
                DB_Dirctory_DB.Items.AddRange(New ArrayList(.DB_Dirctory_DB.Items).ToArray)
                ID_Thread_Sleep_CB.Items.AddRange(New ArrayList(.ID_Thread_Sleep_CB.Items).ToArray)
                QuerryView_TextBox.Text = .QuerryView_TextBox.Text
                ErrorTextbox.Text = .ErrorTextbox.Text
            End With
        End If
        Login_LB.Text = "User : " & UserLoginName & vbNewLine & "Category : " & UserCategory & vbNewLine &
            "Login Time : " & UserLoginTime & vbNewLine & "Database : " & DataBaseName_Module
        Licence_LB.Text = "Software : " & _SoftwareName & vbNewLine & "Licence No : " & _LicenceNo & vbNewLine &
            "Renewal Type : " & _RenewalType & vbNewLine & "Expiry : " & _LicenceExpiry
    End Sub
End Class
