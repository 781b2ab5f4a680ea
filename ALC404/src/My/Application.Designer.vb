Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ALC404.FrmMain
        End Sub

    End Class
End Namespace
