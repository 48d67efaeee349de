''' <summary>
''' Writes a registration record to a uniquely named .ins file in the application's Ins folder and
''' uploads it with WebClient, but only when the internet test passes. Send_Reg sets the shared file
''' path and name that Invio_Ftp then reads, so the upload depends on Send_Reg having set them
''' first. The file name and contents use the shared UTC time fields, so Data_Time_Utc must have run
''' beforehand.
''' </summary>
Module mod_Regist


    Private X_New_Ins As String
    Dim X_Log As String = ""
    Public Sub Send_Reg(ByVal X_Sc As String, ByVal X_Ca As String, ByVal X_Em As String, ByVal X_Co As String, ByVal X_Sq As String)
        Dim X_sw As System.IO.StreamWriter = Nothing
        Dim X_on_Line As String
        Dim X_St As String
        ' Time stamp suffix: an X_Time_Utc of "14:07:03" becomes "-140703", so call X_Sc gives a
        ' file name such as X_Sc-140703.ins.
        X_St = "-" & Replace(X_Time_Utc, ":", "", 1, -1, CompareMethod.Binary)
        If X_Insert Then
            ' Single quotes in the call are doubled so the quoted value stays one literal inside
            ' this statement line.
            X_on_Line = "NO_STR<DELETE DIR_GEN WHERE CALL = '" & Replace(X_Ca, "'", "''", 1, -1, CompareMethod.Binary) & "'"
        Else
            X_on_Line = ""
        End If
        X_Sq = "NO_STR<" & X_Sq
        X_Log = Application.StartupPath & "\Ins\" & X_Sc & X_St & ".ins"
        X_New_Ins = X_Sc & X_St
        Internet_Test()
        If X_Internet Then
            Try
                X_sw = System.IO.File.CreateText(X_Log)
                X_sw.WriteLine("Form      :  " & X_Ins_Form)
                X_sw.WriteLine("First Call:  " & X_first_Call)
                X_sw.WriteLine("Log Use   :  " & X_Call_Use)
                X_sw.WriteLine("Nuovo Call:  " & X_Sc)
                X_sw.WriteLine("Email     :  " & X_Em)
                X_sw.WriteLine("Country   :  " & X_Co)
                X_sw.WriteLine("Data      :  " & X_Dat_Utc)
                X_sw.WriteLine("Time      :  " & X_Time_Utc)
                X_sw.WriteLine(X_on_Line)
                X_sw.WriteLine(X_Sq)
                X_sw.Close()
            Catch ex As Exception
                If X_sw IsNot Nothing Then
                    Try
                        X_sw.Close()
                    Catch
                    End Try
                End If
                MsgBox("Errore Ins")
                Exit Sub
            End Try
            Invio_Ftp()

        End If
    End Sub
    Private Sub Invio_Ftp()
        frm_Send_Ftp.Carica_Percorsi()
        Dim X_Dest_Ins As String = X_Info_Dat(2) & "Ins/" & X_New_Ins & ".ins"
        Try
            Dim X_Uploader As New Net.WebClient
            X_Uploader.Credentials = New Net.NetworkCredential(X_Info_Dat(0), X_Info_Dat(1))
            X_Uploader.UploadFile(X_Dest_Ins, X_Log)
        Catch ex As Exception
            MsgBox(ex.Message & " Invio Ins")
        End Try
    End Sub
End Module
