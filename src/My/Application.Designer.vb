Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SetforMail.frmSetMain
        End Sub
    End Class
End Namespace
