Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MorisonLateral.Form1
        End Sub
    End Class
End Namespace
