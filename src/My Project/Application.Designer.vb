Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Luna_Common_Desktop.MainForm
        End Sub
    End Class
End Namespace
