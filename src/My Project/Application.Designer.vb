Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.My_Game_Launcher.MainForm
        End Sub
    End Class
End Namespace
