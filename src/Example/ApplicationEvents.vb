' Makes the default FormMain instance the main form when the application starts.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Example.FormMain
        End Sub
    End Class
End Namespace
