' Fresh databases for a test: Wd.db.sdf and Db_Gen.db.sdf made from the shipped SQL in a new folder,
' which becomes |DataDirectory| for the program's connections.
Public Module TestDb
    Public ReadOnly RepoDir As String = FindRepo()

    Private Function FindRepo() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(d, "WDay"))
            d = IO.Path.GetDirectoryName(d.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Return d
    End Function

    Public Function Fresh() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "wday-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        For Each name As String In {"Wd.db", "Db_Gen.db"}
            Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, name & ".sdf"))
                con.Open()
                Using cmd = con.CreateCommand()
                    cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(RepoDir, "WDay", "src", "Db", name & ".sql"))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

    ' Runs a query on one of the test's databases (Wd.db or Db_Gen.db) and returns the first column of the first row.
    Public Function Scalar(ByVal db As String, ByVal sql As String) As Object
        Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(dir, db & ".sdf"))
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
