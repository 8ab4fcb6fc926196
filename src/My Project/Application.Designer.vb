Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SeltaLor.FrmLogin
        End Sub
    End Class
End Namespace
