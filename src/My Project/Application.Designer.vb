Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Root_16.MainMenu
        End Sub
    End Class
End Namespace
