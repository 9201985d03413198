Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Swift_Budget_Tool.Form2
        End Sub
    End Class
End Namespace
