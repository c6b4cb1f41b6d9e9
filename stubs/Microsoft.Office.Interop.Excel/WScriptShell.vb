' Stand-in for the Windows Script Host's "WScript.Shell" COM object (not to be had here). RalmeLix
' makes it with CreateObject("WScript.Shell") (Module1.8.vb DKMsgbox) and calls only Popup.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace WScript

    <ProgId("WScript.Shell"), ComVisible(True)>
    Public Class Shell
        ''' <summary>Shows Text under Title with an OK button; after SecondsToWait seconds (0 or less:
        ''' never) it closes by itself. Returns 1 when OK was pressed, -1 when it timed out.</summary>
        Public Function Popup(Text As String, Optional SecondsToWait As Integer = 0, Optional Title As String = "", Optional Type As Integer = 0) As Integer
            Dim result As Integer = -1
            Using f As New Form With {.Text = Title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                      .MinimizeBox = False, .MaximizeBox = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .TopMost = True},
                  msg As New Label With {.Text = Text, .AutoSize = True, .MaximumSize = New System.Drawing.Size(600, 0), .Location = New System.Drawing.Point(12, 12)},
                  ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK},
                  t As New Timer
                f.Controls.Add(msg)
                ok.Location = New System.Drawing.Point(12, msg.PreferredSize.Height + 24)
                f.Controls.Add(ok)
                f.AcceptButton = ok
                If SecondsToWait > 0 Then
                    t.Interval = SecondsToWait * 1000
                    AddHandler t.Tick, Sub() f.Close()
                    t.Start()
                End If
                If f.ShowDialog() = DialogResult.OK Then result = 1
                t.Stop()
            End Using
            Return result
        End Function
    End Class

End Namespace
