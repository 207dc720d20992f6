Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Homework_Helpers.Main
        End Sub
    End Class
End Namespace
