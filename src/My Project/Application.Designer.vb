Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GTA_DIC_7.Form5
        End Sub
    End Class
End Namespace
