Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Sets the default instance of frm_Main as the form the application shows at startup.
            Me.MainForm = Global.WDay.frm_Main
        End Sub
    End Class
End Namespace
