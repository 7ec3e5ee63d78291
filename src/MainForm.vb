''' <summary>
''' Launcher window that starts programs under the application's startup folder, opens settings
''' modally, or closes; starting the game closes it, the updater does not.
''' </summary>
Public Class MainForm
    Private Sub UpdateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBtn.Click
        Try
            ' Literal quotes keep a startup path containing spaces as one program path; errors
            ' show a message and the window stays open.
            Shell("""" & Application.StartupPath & "\Launcher\APBLauncher.exe""", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub SettingsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsBtn.Click
        SettingsForm.ShowDialog()
    End Sub

    Private Sub StartBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartBtn.Click
        ' Only the -nomoviestartup argument differs; both branches close the window even after a
        ' failed launch.
        If NoMovies.Checked Then
            Try
                Shell("""" & Application.StartupPath & "\Binaries\APB.exe"" -language=1033 -nomoviestartup", AppWinStyle.MinimizedFocus)
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
                Me.Close()
            End Try
        Else
            Try
                Shell("""" & Application.StartupPath & "\Binaries\APB.exe"" -language=1033 ", AppWinStyle.MinimizedFocus)
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
                Me.Close()
            End Try
        End If
    End Sub

    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBtn.Click
        Me.Close()
    End Sub
End Class
