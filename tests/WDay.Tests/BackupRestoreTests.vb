' Backup (frm_Backup) and restore (ATRestore's frm_Restore) round trip, in a fresh program folder
' that is also the working folder, with the links that let the restore's "C:\" reach the root.
Imports System.Reflection

Public Class BackupRestoreTests
    Private Shared Sub Sh(ByVal dir As String, ByVal cmd As String)
        Dim psi As New Diagnostics.ProcessStartInfo("sh", "-c """ & cmd & """")
        psi.UseShellExecute = False
        psi.WorkingDirectory = dir
        Diagnostics.Process.Start(psi).WaitForExit()
    End Sub

    Private Shared Sub Run(ByVal f As Object, ByVal name As String, ByVal ParamArray args As Object())
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    <Fact>
    Public Sub A_restored_backup_brings_back_the_qso_deleted_after_it()
        Dim dir As String = TestDb.Fresh()
        Dim top As String = dir.Split("/"c)(1)
        Dim cwd As String = Environment.CurrentDirectory
        Sh(dir, "ln -s / 'C:' && ln -s /" & top & " 'C:\" & top & "'")
        Environment.CurrentDirectory = dir
        Try
            TestDb.Scalar("Wd.db", "INSERT INTO LOG_WD (CALL_COL, NOME_OPER, NUM_LOG) VALUES ('IK0RT', 'ROUND TRIP', 1)")
            Data_Time_Utc()
            X_Lang_V = 0
            X_Per_Backup = dir
            Using b As New frm_Backup()
                b.GetType().GetField("X_Path", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(b, dir)
                Run(b, "btn_Back_Click", b, EventArgs.Empty)
                ' F2 while the backup runs leaves the form open, as its Exit button is locked.
                Run(b, "frm_Backup_KeyDown", b, New KeyEventArgs(Keys.F2))
                Assert.False(b.IsDisposed)
                Run(b, "Esegui_Backup")
            End Using
            Dim zip As String = IO.Directory.GetFiles(dir, "WD_Bak_*.zip")(0)
            Assert.Contains("Nome File>" & IO.Path.GetFileName(zip), IO.File.ReadAllText(IO.Path.Combine(dir, "Rest.ini")))

            TestDb.Scalar("Wd.db", "DELETE FROM LOG_WD")
            Using r As New AT_Restore.frm_Restore()
                r.lbl_Avv_2.Text = zip
                Run(r, "Estrae_Zip")
            End Using
            Assert.Equal("ROUND TRIP", TestDb.Scalar("Wd.db", "SELECT NOME_OPER FROM LOG_WD WHERE CALL_COL = 'IK0RT'"))
        Finally
            Environment.CurrentDirectory = cwd
            Sh(dir, "rm -f 'C:' 'C:\" & top & "'")
        End Try
    End Sub
End Class
