Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global._0増やす.form1
        End Sub
    End Class
End Namespace
