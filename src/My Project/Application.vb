Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Startup opens the default instance of this form as the main window.
            Me.MainForm = Global.InfraUltra_Sound_Generator_2._00.Form1
        End Sub
    End Class
End Namespace
