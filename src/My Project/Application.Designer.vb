Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.pelmevex.main
        End Sub
    End Class
End Namespace
