Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ONNUMARA.frmLoto
        End Sub
    End Class
End Namespace
