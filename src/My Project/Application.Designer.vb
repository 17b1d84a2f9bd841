Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.KisCord_Chat_Application.kuladisif
        End Sub
    End Class
End Namespace
