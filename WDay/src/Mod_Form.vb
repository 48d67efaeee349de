''' <summary>
''' Returns True when any form currently open in the application has a Name equal to X_frm_Name,
''' otherwise False.
''' </summary>
Module mod_Form

#Region "Verifica se la form è già Aperta"
    Public Function Form_Stato(X_frm_Name As String) As Boolean


        Dim X_mioform As Form
        ' controllo se il form esiste
        For Each X_mioform In System.Windows.Forms.Application.OpenForms
            If X_mioform.Name = X_frm_Name Then
                Return True
            End If
        Next
        Return False

    End Function
#End Region

End Module
