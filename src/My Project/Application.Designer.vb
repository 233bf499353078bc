Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenleLor.Translation
        End Sub
    End Class
End Namespace
