Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SimpleSender.FrmFlash
        End Sub
    End Class
End Namespace
