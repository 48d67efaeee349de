''' <summary>
''' Sets the shared X_Internet flag to True only when a network is available and a ping to the
''' contest host succeeds; any exception leaves it False.
''' </summary>
Module mod_Test_Int
    Public Sub Internet_Test()
        Try
            If My.Computer.Network.IsAvailable Then
                If My.Computer.Network.Ping("www.contestnet.example") Then
                    X_Internet = True
                Else
                    X_Internet = False
                End If

            Else
                X_Internet = False
            End If
        Catch ex As Exception
            X_Internet = False
        End Try
    End Sub
End Module
