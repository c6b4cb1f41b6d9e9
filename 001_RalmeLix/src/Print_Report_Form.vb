Public Class Print_Report_Form
    ''' <summary>
    ''' Kept so Button2 opens the same file the browser control shows.
    ''' </summary>
    Dim path As String = ""
    Private Sub Print_Report_Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Raising then dropping TopMost brings the window to the front once without keeping it
        ' above other windows.
        TopMost = True
        TopMost = False
        Me.Icon = Form1.Icon

        ' The caller must set Text to one of these five names before showing the form; any other
        ' title closes it.
        If StrComp(Me.Text, "Ledger") = 0 Then
            Try
                path = App_PrintOut_FileLocation & "\LedgerHtml.html"
                If ServerorClient = ServerClientEnum.Client Then

                    ' Collapses every doubled backslash, so "C:\Out\" & "\LedgerHtml.html" becomes
                    ' "C:\Out\LedgerHtml.html".
                    path = path.Replace("\\", "\")
                End If
                copytoclipboard(path)
                WebBrowser1.Navigate(path)

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()

            End Try
        ElseIf StrComp(Me.Text, "Report") = 0 Then
            Try
                path = App_PrintOut_FileLocation & "\ReportHtml.html"
                If ServerorClient = ServerClientEnum.Client Then
                    path = path.Replace("\\", "\")
                End If
                copytoclipboard(path)
                WebBrowser1.Navigate(path)

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()

            End Try
        ElseIf StrComp(Me.Text, "TrialBalance") = 0 Then
            Try
                path = App_PrintOut_FileLocation & "\TB_Html.html"
                If ServerorClient = ServerClientEnum.Client Then
                    path = path.Replace("\\", "\")
                End If
                copytoclipboard(path)
                WebBrowser1.Navigate(path)

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()

            End Try
        ElseIf StrComp(Me.Text, "ProfitandLoss") = 0 Then
            Try
                path = App_PrintOut_FileLocation & "\ProfitandLoss.html"
                If ServerorClient = ServerClientEnum.Client Then
                    path = path.Replace("\\", "\")
                End If
                copytoclipboard(path)
                WebBrowser1.Navigate(path)

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()

            End Try
        ElseIf StrComp(Me.Text, "BalanceSheet") = 0 Then
            Try
                path = App_PrintOut_FileLocation & "\BalanceSheet.html"
                If ServerorClient = ServerClientEnum.Client Then
                    path = path.Replace("\\", "\")
                End If
                copytoclipboard(path)
                WebBrowser1.Navigate(path)

            Catch ex As Exception
                MsgBox(ex.Message)
                Me.Close()

            End Try
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' "default" hands the URL to the shell's default handler. Any other value is run as the
    ''' browser program, and the default handler is used if that start fails.
    ''' </summary>
    Public Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default")
        If browser = "default" Then

            Process.Start(URL)
        Else
            Try
                Process.Start(browser, URL)
            Catch ex As Exception
                Process.Start(URL)
            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Where the browser control has no print preview (Mono), the page goes to the desktop to print.
        Try
            WebBrowser1.ShowPrintPreviewDialog()
        Catch ex As NotImplementedException
            Button2_Click(sender, e)
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        NavigateWebURL(Chr(34) & path & Chr(34), System.Configuration.ConfigurationManager.AppSettings("Browser") & "")
    End Sub

    Private Sub Print_Report_Form_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Resetting Dock to None and then Fill makes the browser refill the resized client area.
        WebBrowser1.Dock = DockStyle.None
        WebBrowser1.Dock = DockStyle.Fill
    End Sub
End Class
