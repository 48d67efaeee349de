''' <summary>
''' Removes one leading "0" from the input, stores the rest in X_value_Z and sets X_Err_Zero when a
''' zero was removed: "05" gives "5", "007" gives "07", and "5" is unchanged.
''' </summary>
Module mod_Zero
    Public X_value_Z As String
    Public X_Err_Zero As Boolean = False
    Public Sub Contr_Zero(ByVal X_Zero As String)
        X_Err_Zero = False
        If X_Zero = "0" Then
            X_value_Z = Mid(X_Zero, 2, Len(X_Zero) - 1)
            X_Err_Zero = True
        ElseIf Len(X_Zero) > 1 Then
            If Mid(X_Zero, 1, 1) = "0" Then
                X_value_Z = Mid(X_Zero, 2, Len(X_Zero) - 1)
                X_Err_Zero = True
            Else
                X_value_Z = X_Zero
            End If
        Else
            X_value_Z = X_Zero
        End If
    End Sub
End Module
