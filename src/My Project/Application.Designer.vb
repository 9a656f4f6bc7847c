Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RandomShaders.RandomShaders
        End Sub
    End Class
End Namespace
