' Data and software updates read from the contest server stand-in (stubs/ContestServer), which serves a
' temp copy of tests/data/server on a free port, through the update forms' own code.
Imports System.Reflection

Public Class UpdateTests
    Private Shared Function Free_Port() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Free_Port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    ' Starts the stand-in and points the addresses the forms read (frm_Main.Carica_Web) at it.
    Private Shared Function Start_Server(ByVal port As Integer) As Process
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "wday-srv-" & Guid.NewGuid().ToString("N"))
        FileIO.FileSystem.CopyDirectory(IO.Path.Combine(RepoDir, "tests", "data", "server"), dir)
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ContestServer.exe")
        Start_Server = Process.Start(New ProcessStartInfo(exe, """" & dir & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        For i As Integer = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Set_Addresses(port)
    End Function

    Private Shared Sub Set_Addresses(ByVal port As Integer)
        Dim upd As String = "http://127.0.0.1:" & port & "/upd/"
        X_Web_Addr(14) = upd : X_Web_Addr(17) = upd : X_Web_Addr(21) = upd : X_Web_Addr(22) = upd
        X_Web_Addr(23) = "Agg_DbG.dat" : X_Web_Addr(24) = "Agg_DbL.dat"
    End Sub

    ' Puts a file on the stand-in, as the organisers publish one.
    Private Shared Sub Publish(ByVal port As Integer, ByVal path As String, ByVal text As String)
        Dim X_File As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(X_File, text)
        Using c As New Net.WebClient
            c.UploadFile("http://127.0.0.1:" & port & "/" & path, X_File)
        End Using
        IO.File.Delete(X_File)
    End Sub

    Private Shared Sub Click(ByVal f As Form, ByVal handler As String)
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function Db(ByVal sql As String) As String
        Return CStr(TestDb.Scalar("Db_Gen.db", sql))
    End Function

    ' Both status files, then both update files: four requests to one host, so each response must be closed.
    <Fact>
    Public Sub Automatic_update_applies_the_served_files_and_moves_AGG_STATUS_on()
        TestDb.Fresh()
        Dim p As Process = Start_Server(Free_Port())
        Try
            X_Internet = True
            Using f As New frm_Aggior_Auto
                f.Controllo_Aggiorn()
                Assert.True(X_Agg_Disp_D And X_Agg_Disp_L)
                Click(f, "btn_Conf_Click")
            End Using
        Finally
            p.Kill()
        End Try
        Assert.Equal("1|Agg_DbG_1_2026.dat|1|Agg_DbL_1_2026.dat", Db("SELECT group_concat((AGG_NUM_D + AGG_NUM_L) || '|' || FILE_AGG, '|') FROM AGG_STATUS"))
        Assert.Equal("AUSTRIA", Db("SELECT COUNTRY_NAME FROM COUNTRY WHERE PREFIX = 70"))
        Assert.Equal("10", Db("SELECT PU_WD_NEW_COUNTRY FROM GEST_PUNTI"))
    End Sub

    ' Two updates pending on each side: each cycle downloads the file of its own number (1, then 2).
    <Fact>
    Public Sub Automatic_update_applies_each_pending_file_in_turn()
        TestDb.Fresh()
        Dim port As Integer = Free_Port()
        Dim p As Process = Start_Server(port)
        Try
            Publish(port, "upd/Agg_DbG.dat", "2<2026<3<D<Db Gen<Agg_DbG_2_2026.dat<D<Agg_DbG_2_2026.dat" & vbCrLf)
            Publish(port, "upd/Agg_DbG_2_2026.dat", "DB_AGG<2<2026" & vbCrLf & "NO_STR<UPDATE COUNTRY SET COUNTRY_NAME = 'OSTERREICH' WHERE PREFIX = 70" & vbCrLf & "END_AG" & vbCrLf)
            Publish(port, "upd/Agg_DbL.dat", "2026<2<3<L<Db Log<Agg_DbL_2_2026.dat<L<Agg_DbL_2_2026.dat" & vbCrLf)
            Publish(port, "upd/Agg_DbL_2_2026.dat", "DB_AGG<2<2026" & vbCrLf & "NO_STR<UPDATE GEST_PUNTI SET PU_WD_NEW_COUNTRY = PU_WD_NEW_COUNTRY + 1" & vbCrLf & "END_AG" & vbCrLf)
            X_Internet = True
            Using f As New frm_Aggior_Auto
                f.Controllo_Aggiorn()
                Click(f, "btn_Conf_Click")
            End Using
        Finally
            p.Kill()
        End Try
        Assert.Equal("OSTERREICH", Db("SELECT COUNTRY_NAME FROM COUNTRY WHERE PREFIX = 70"))
        Assert.Equal("11", Db("SELECT PU_WD_NEW_COUNTRY FROM GEST_PUNTI"))
    End Sub

    <Fact>
    Public Sub Manual_update_downloads_the_typed_file_and_applies_it()
        X_Per_Dow = TestDb.Fresh()
        Dim p As Process = Start_Server(Free_Port())
        Try
            X_Internet = True
            Using f As New frm_Agg_Man
                f.txt_01.Text = "Agg_Man_Dbg_2026.dat"
                Click(f, "btn_Down_Click")
                Click(f, "btn_Eseg_Click")
            End Using
        Finally
            p.Kill()
        End Try
        Assert.Equal("1|Agg_DbG_1_2026.dat", Db("SELECT AGG_NUM_D || '|' || FILE_AGG FROM AGG_STATUS WHERE TIPO_AGG = 'D'"))
        Assert.Equal("AUSTRIA", Db("SELECT COUNTRY_NAME FROM COUNTRY WHERE PREFIX = 70"))
        ' A line that sets no statement (here an empty one) runs nothing.
        IO.File.WriteAllText(IO.Path.Combine(X_Per_Dow, "Agg_Man_Dbg_2025.dat"), "DB_AGG" & vbCrLf & "NO_STR<UPDATE GEST_PUNTI SET PU_WD_NEW_COUNTRY = PU_WD_NEW_COUNTRY + 1" & vbCrLf & vbCrLf)
        Using f As New frm_Agg_Man
            f.txt_01.Text = "Agg_Man_Dbg_2025.dat"
            Click(f, "btn_Eseg_Click")
        End Using
        Assert.Equal("6", Db("SELECT PU_WD_NEW_COUNTRY FROM GEST_PUNTI"))
    End Sub

    ' Offline (X_Internet False, as Internet_Test leaves it), online with no server answering, or with a served
    ' update whose statement fails: then the window still ends with Exit on (and a failed download leaves Execute off).
    <Fact>
    Public Sub Offline_without_the_server_or_with_a_failing_update_the_database_stays_as_it_was()
        X_Per_Dow = TestDb.Fresh()
        Dim port As Integer = Free_Port()
        Set_Addresses(port)
        X_Internet = False
        Data_Time_Utc()
        Using f As New frm_Agg_Man
            f.Show()
            Assert.False(f.btn_Down.Visible)
            f.txt_01.Text = "Agg_Man_Dbg_2026.dat"
            Click(f, "btn_Down_Click")
            Click(f, "btn_Eseg_Click")
        End Using
        X_Internet = True
        Using f As New frm_Agg_Man
            f.txt_01.Text = "Agg_Man_Dbg_2026.dat"
            Click(f, "btn_Down_Click")
            Assert.False(f.btn_Eseg.Enabled)
        End Using
        X_Agg_Disp_D = False : X_Agg_Disp_L = False
        Using f As New frm_Aggior_Auto
            f.Controllo_Aggiorn()
            Assert.False(X_Agg_Disp_D Or X_Agg_Disp_L)
            Click(f, "btn_Conf_Click")
        End Using
        Dim p As Process = Start_Server(port)
        Try
            Publish(port, "upd/Agg_DbG_1_2026.dat", "DB_AGG<1<2026" & vbCrLf & "NO_STR<UPDATE NO_SUCH_TABLE SET PREFIX = 70" & vbCrLf & "END_AG" & vbCrLf)
            Using f As New frm_Aggior_Auto
                f.Controllo_Aggiorn()
                Click(f, "btn_Conf_Click")
                Assert.True(f.btn_End.Enabled)
            End Using
        Finally
            p.Kill()
        End Try
        Assert.Equal("0|0", Db("SELECT group_concat((AGG_NUM_D + AGG_NUM_L) || FILE_AGG, '|') FROM AGG_STATUS"))
        Assert.Equal("0", Db("SELECT COUNT(*) FROM COUNTRY WHERE PREFIX = 70"))
    End Sub

    ' With no server the check ends quietly (as at the program's start, nothing read yet); then it reads the served version
    ' three times in a row (start, and the clock's two ticks at hh:05:00) and a manual download follows at once.
    ' A release older than the installed one (lower major, higher minor) is not offered.
    <Fact>
    Public Sub Software_check_reads_the_served_version()
        X_Per_Dow = TestDb.Fresh()
        Dim port As Integer = Free_Port()
        Set_Addresses(port)
        Array.Clear(X_Agg_Str, 0, X_Agg_Str.Length)
        X_Ver_New_Soft = ""
        Using f As New frm_Agg_Soft
            f.Controllo_Soft_Vers()
            Assert.Equal("", X_Ver_New_Soft)
            Dim p As Process = Start_Server(port)
            Try
                For i As Integer = 1 To 3
                    X_Ver_New_Soft = ""
                    f.Controllo_Soft_Vers()
                    Assert.Equal("1.1.0.0", X_Ver_New_Soft)
                Next
                X_Internet = True
                Using m As New frm_Agg_Man
                    m.txt_01.Text = "Agg_Man_Dbg_2026.dat"
                    Click(m, "btn_Down_Click")
                End Using
                Publish(port, "old/Setup_agg_Wd.dat", "0.99.99.99" & vbCrLf)
                X_Web_Addr(17) = "http://127.0.0.1:" & port & "/old/"
                X_Agg_Disp_S = True
                f.Controllo_Soft_Vers()
                Assert.Equal("0.99.99.99", X_Ver_New_Soft)
                Assert.False(X_Agg_Disp_S)
            Finally
                p.Kill()
            End Try
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(X_Per_Dow, "Agg_Man_Dbg_2026.dat")))
    End Sub
End Class
