Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Sets the default instance of frm_Restore as the form the application shows at
            ' startup.
            Me.MainForm = Global.AT_Restore.frm_Restore
        End Sub
    End Class
End Namespace
