' Stand-in for the contest organisers' web server, which cannot be had here. WDay's online jobs talk
' to it through the addresses of WEB_ADDRESS, ADDRESS_WEB and OPTION_PROG, which point at
' http://127.0.0.1:8765/...:
' - GET (and HEAD) serves the files of a folder: the update status lines and update files read by
'   frm_Aggior_Auto and frm_Agg_Man, the version file and zip of frm_Agg_Soft.
' - POST multipart/form-data, as WebClient.UploadFile sends it (mod_Regist.Send_Reg, frm_Send_Ftp),
'   stores the file at the URL's path inside the same folder (a URL ending in "/" takes the
'   uploaded file's own name), so it can be fetched back like any other file.
' Usage: mono ContestServer.exe [folder] [port]     (defaults: the current folder, 8765)
' It answers on 127.0.0.1 and localhost, one request at a time, and logs each request on the
' console; it runs until it is stopped (Ctrl+C or kill).
Module ContestServer

    Dim X_Root As String

    Function Main(ByVal args() As String) As Integer
        Dim X_Port As Integer = 8765
        X_Root = Directory.GetCurrentDirectory()
        If args.Length > 0 Then X_Root = Path.GetFullPath(args(0))
        If args.Length > 1 Then X_Port = CInt(args(1))
        If Not Directory.Exists(X_Root) Then
            Console.Error.WriteLine("Folder not found: " & X_Root)
            Return 1
        End If

        Dim X_Listener As New HttpListener()
        X_Listener.Prefixes.Add("http://127.0.0.1:" & X_Port & "/")
        X_Listener.Prefixes.Add("http://localhost:" & X_Port & "/")
        X_Listener.Start()
        Console.WriteLine("ContestServer: serving " & X_Root & " on http://127.0.0.1:" & X_Port & "/")

        Do
            Dim X_Ctx As HttpListenerContext = X_Listener.GetContext()
            Try
                Answer(X_Ctx)
            Catch ex As Exception
                Console.WriteLine("  error: " & ex.Message)
                Try
                    X_Ctx.Response.StatusCode = 500
                    X_Ctx.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Function

    Private Sub Answer(ByVal X_Ctx As HttpListenerContext)
        Dim X_Req As HttpListenerRequest = X_Ctx.Request
        Dim X_Resp As HttpListenerResponse = X_Ctx.Response
        Dim X_Url_Path As String = Uri.UnescapeDataString(X_Req.Url.AbsolutePath)
        Dim X_File As String = Path.GetFullPath(Path.Combine(X_Root, X_Url_Path.TrimStart("/"c)))
        Dim X_Body() As Byte = Nothing

        ' A path that leaves the folder is never served nor written.
        If X_File <> X_Root AndAlso Not X_File.StartsWith(X_Root.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar) Then
            X_Resp.StatusCode = 403
        Else
            Select Case X_Req.HttpMethod
                Case "GET", "HEAD"
                    If File.Exists(X_File) Then
                        X_Body = File.ReadAllBytes(X_File)
                        X_Resp.ContentType = "application/octet-stream"
                        X_Resp.ContentLength64 = X_Body.Length
                        If X_Req.HttpMethod = "HEAD" Then X_Body = Nothing
                    Else
                        X_Resp.StatusCode = 404
                    End If
                Case "POST"
                    Dim X_Name As String = ""
                    Dim X_Data() As Byte = Read_Upload(X_Req, X_Name)
                    If X_Data Is Nothing Then
                        X_Resp.StatusCode = 400
                    Else
                        If X_Url_Path.EndsWith("/") Then X_File = Path.Combine(X_File, Path.GetFileName(X_Name))
                        Directory.CreateDirectory(Path.GetDirectoryName(X_File))
                        File.WriteAllBytes(X_File, X_Data)
                        X_Body = Encoding.ASCII.GetBytes("Stored " & X_File.Substring(X_Root.TrimEnd(Path.DirectorySeparatorChar).Length).Replace("\", "/") & " (" & X_Data.Length & " bytes)" & vbCrLf)
                        X_Resp.ContentType = "text/plain"
                        X_Resp.ContentLength64 = X_Body.Length
                    End If
                Case Else
                    X_Resp.StatusCode = 405
            End Select
        End If

        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & X_Req.HttpMethod & " " & X_Url_Path & " " & X_Resp.StatusCode)
        If X_Body IsNot Nothing Then X_Resp.OutputStream.Write(X_Body, 0, X_Body.Length)
        X_Resp.Close()
    End Sub

    ''' <summary>
    ''' Reads the first file part of a multipart/form-data body; X_Name gets the part's file name.
    ''' Returns Nothing when the body is not multipart.
    ''' </summary>
    Private Function Read_Upload(ByVal X_Req As HttpListenerRequest, ByRef X_Name As String) As Byte()
        Dim X_Type As String = "" & X_Req.ContentType
        Dim X_Pos As Integer = X_Type.IndexOf("boundary=", StringComparison.OrdinalIgnoreCase)
        If Not X_Type.StartsWith("multipart/form-data", StringComparison.OrdinalIgnoreCase) OrElse X_Pos < 0 Then Return Nothing
        Dim X_Boundary As String = X_Type.Substring(X_Pos + 9).Split(";"c)(0).Trim().Trim(""""c)

        Dim X_Ms As New MemoryStream()
        X_Req.InputStream.CopyTo(X_Ms)
        Dim X_All() As Byte = X_Ms.ToArray()

        Dim X_Start As Integer = Find(X_All, Encoding.ASCII.GetBytes("--" & X_Boundary), 0)
        If X_Start < 0 Then Return Nothing
        Dim X_Head_End As Integer = Find(X_All, Encoding.ASCII.GetBytes(vbCrLf & vbCrLf), X_Start)
        If X_Head_End < 0 Then Return Nothing
        Dim X_Head As String = Encoding.UTF8.GetString(X_All, X_Start, X_Head_End - X_Start)
        Dim X_Data_Start As Integer = X_Head_End + 4
        Dim X_Data_End As Integer = Find(X_All, Encoding.ASCII.GetBytes(vbCrLf & "--" & X_Boundary), X_Data_Start)
        If X_Data_End < 0 Then Return Nothing

        X_Pos = X_Head.IndexOf("filename=""", StringComparison.OrdinalIgnoreCase)
        If X_Pos >= 0 Then
            X_Name = X_Head.Substring(X_Pos + 10)
            X_Name = X_Name.Substring(0, X_Name.IndexOf(""""c)).Replace("\", "/")
        End If
        Dim X_Data(X_Data_End - X_Data_Start - 1) As Byte
        Array.Copy(X_All, X_Data_Start, X_Data, 0, X_Data.Length)
        Return X_Data
    End Function

    Private Function Find(ByVal X_In() As Byte, ByVal X_What() As Byte, ByVal X_From As Integer) As Integer
        For X_I As Integer = X_From To X_In.Length - X_What.Length
            Dim X_J As Integer = 0
            While X_J < X_What.Length AndAlso X_In(X_I + X_J) = X_What(X_J)
                X_J += 1
            End While
            If X_J = X_What.Length Then Return X_I
        Next
        Return -1
    End Function

End Module
