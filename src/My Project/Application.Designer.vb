Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ICU信息化系统.Form1
        End Sub
    End Class
End Namespace
