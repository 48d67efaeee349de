''' <summary>
''' Shows help topic X_Sc over the given form from the Italian CHM when X_Lang_V is 0, or from the
''' English one otherwise, and does nothing while a local hh process is already running.
''' </summary>
Module mod_New_Help
    Public Sub Apre_CHM(ByVal X_Sc As String, ByVal X_Form As Form)
        Dim X_Control() As Process = Process.GetProcessesByName("hh", My.Computer.Name)
        If X_Control.Length > 0 Then
        Else
            If X_Lang_V = 0 Then
                Help.ShowHelp(X_Form, Application.StartupPath & "/W_Day_It.chm", HelpNavigator.Topic, X_Sc)
            Else
                Help.ShowHelp(X_Form, Application.StartupPath & "/W_Day_En.chm", HelpNavigator.Topic, X_Sc)
            End If
        End If
    End Sub
End Module
