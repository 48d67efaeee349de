' The start of WDay (frm_Main, frm_Regist), its keys and its exit, on fresh databases made from the shipped SQL.
Imports System.Drawing
Imports System.Reflection

Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' The default form instances of the program under test; setting one to Nothing disposes it, so
    ''' the next access builds a new form.
    ''' </summary>
    Private Shared ReadOnly F As WDay.My.MyProject.MyForms = WDay.My.MyProject.Forms
    ' Controllo_Dir makes its default folders under the Documents of whoever runs the tests.
    Private ReadOnly Docs As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    ''' <summary>
    ''' Recorded as each test's instance is built, before any test code runs, so Dispose deletes the
    ''' JalvaLix folder only when this test created it.
    ''' </summary>
    Private ReadOnly Had_Docs As Boolean = IO.Directory.Exists(IO.Path.Combine(Docs, "JalvaLix"))
    ''' <summary>
    ''' A registered user row, which makes a start skip the registration; combined with other
    ''' statements in one Scalar call, separated by semicolons.
    ''' </summary>
    Private Const Registered As String = "INSERT INTO REG_USER (CALL,OPER,DAT_REG,COD_CONTEST,CLUB,PREFIX,UNIT,EMAIL) " &
        "VALUES ('1AT123','MARIA','08/03/2026',3,'AT',1,123,'m@x.org')"

    Public Sub New()
        ' Each test gets new copies of Wd.db and Db_Gen.db in a new folder, and DataDirectory
        ' points there before any form opens a connection.
        TestDb.Fresh()
        ' Forms the start reaches through their default instances connect where the data was when they were made.
        F.frm_New_Opt = Nothing
        F.frm_Main = Nothing
        ' These shared globals outlive a test, so each one is reset; X_Lang_V = 0 gives the
        ' Italian captions checked in the last test.
        X_first_Call = Nothing : X_First = False : X_Backup = False : X_Lang_V = 0 : X_Code_Abil = 0
        X_Per_Log = "" : X_Per_Backup = "" : X_Per_Export = "" : X_Per_Dow = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clears the log window's default instance as well, so it cannot carry a connection to
        ' this test's folder into the next test.
        F.frm_Wd_Log = Nothing
        If Not Had_Docs AndAlso IO.Directory.Exists(IO.Path.Combine(Docs, "JalvaLix")) Then IO.Directory.Delete(IO.Path.Combine(Docs, "JalvaLix"), True)
    End Sub

    Private Shared Sub Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args As Object())
        ' Calls a non-public instance handler by name; a wrong name makes GetMethod return Nothing
        ' and fails here, while an exception from the handler arrives wrapped in
        ' TargetInvocationException.
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, args)
    End Sub

    Private Shared Function Key(ByVal k As Keys) As KeyEventArgs
        ' The key and its modifiers come as one combined value, e.g. Keys.D Or Keys.Alt Or
        ' Keys.Shift, as KeyDown receives them.
        Return New KeyEventArgs(k)
    End Function

    ' frm_Main's load up to the registration check, as it runs on a new database.
    Private Shared Sub Load_To_Registration(ByVal m As frm_Main)
        ' The folders come first, so Carica_Option finds paths to store; Legge_Pos is private and
        ' goes through Run.
        m.Controllo_Dir()
        m.Carica_Option()
        Run(m, "Legge_Pos")
        m.Legge_First()
    End Sub

    <Fact>
    Public Sub First_start_makes_the_folders_and_asks_for_the_registration()
        Using m As New frm_Main()
            Load_To_Registration(m)
            Assert.True(X_First)
            ' With no saved position on a new database, the window opens at 100,100.
            Assert.Equal(New Point(100, 100), m.Location)
        End Using
        ' Built with a backslash, so this expects Windows separators under Documents.
        Dim X_Logs As String = Docs & "\JalvaLix\W_Day\Logs"
        Assert.Equal(X_Logs, X_Per_Log)
        Assert.Equal(X_Logs, TestDb.Scalar("Wd.db", "SELECT PER_LOG FROM OPTION_PROG"))
        Assert.Equal(Docs & "\JalvaLix\W_Day\Download", TestDb.Scalar("Wd.db", "SELECT PER_DOW FROM OPTION_PROG"))
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Docs, "JalvaLix", "W_Day", "Backup")))
    End Sub

    ' A station whose card is in DIR_GEN, as frm_Anag_Mod_Ins writes it, found and registered in English.
    Private Shared Function Found_In_Regist() As frm_Regist
        ' ABIL_WD is 'Y' and every province is filled, so the search finds the station and enables
        ' registration.
        TestDb.Scalar("Db_Gen.db", "INSERT INTO DIR_GEN (CALL,OPER,M_F,E_MAIL_1,ITA_ESTERO,ABIL_SOSPESA,ABIL_WD,STAZ_ONOR," &
            "PROV_RES_SIG,PROV_RTX_SIG_NAZ,PROV_RTX_SIG_IT) VALUES ('1AT123','MARIA','F','m@x.org','N','N','Y','N','RM','RM','RM')")
        Dim r As New frm_Regist()
        r.Show()
        ' English is chosen before confirming, so the registration stores that language.
        r.rdb_Ing.Checked = True
        Run(r, "btn_Conf_Click", Nothing, EventArgs.Empty)
        r.txt_Pref_R.Text = "1"
        r.txt_Club_R.Text = "AT"
        r.txt_Uni_R.Text = "123"
        Run(r, "btn_Find_R_Click", Nothing, EventArgs.Empty)
        Assert.True(r.btn_Regis.Enabled)
        Return r
    End Function

    <Fact>
    Public Sub Registration_reaches_REG_USER_and_keeps_the_language()
        ' Set as at a first start, so clearing it proves the registration succeeded.
        X_First = True
        Dim r As frm_Regist = Found_In_Regist()
        Run(r, "btn_Regis_Click", Nothing, EventArgs.Empty)
        Assert.True(r.IsDisposed)
        Assert.False(X_First)
        Assert.Equal("MARIA", TestDb.Scalar("Wd.db", "SELECT OPER FROM REG_USER WHERE CALL = '1AT123' AND PREFIX = 1 AND UNIT = 123"))
        ' 1000 is the language value that gives English captions, as X_Lang_V = 1000 does in the
        ' last test.
        Assert.Equal(1000L, TestDb.Scalar("Wd.db", "SELECT LANGUAGE FROM OPTION_PROG"))
        ' A new main window that reads the options back shows the stored language reaches the
        ' captions.
        Using m As New frm_Main()
            m.Carica_Option()
            m.Legge_First()
            m.Assegna_Stringhe()
            Assert.False(X_First)
            Assert.Equal("Open Log", m.btn_Apri.Text)
        End Using
    End Sub

    ' Exit (as End and F2) leaves the registration while the main window is still in its load, whose End then runs.
    <Fact>
    Public Sub Registration_checks_refuse_with_their_message_and_Exit_writes_nothing()
        X_First = True
        Dim r As frm_Regist = Found_In_Regist()
        ' Each check sets its own message in lbl_Avv_R and leaves the form open.
        r.txt_Email_2.Text = "m@x.orgx"
        Run(r, "btn_Regis_Click", Nothing, EventArgs.Empty)
        Assert.Equal("The two e-mails do not match.", r.lbl_Avv_R.Text)
        ' Without a residence province (as for a station abroad) the e-mails are compared all the same.
        r.txt_Pv_Rr.Text = ""
        Run(r, "btn_Regis_Click", Nothing, EventArgs.Empty)
        Assert.False(r.IsDisposed)
        r.txt_Email_2.Text = "m@x.org"
        r.txt_MF_R.Text = ""
        Run(r, "btn_Regis_Click", Nothing, EventArgs.Empty)
        Assert.Equal("Gender missing (M/F).", r.lbl_Avv_R.Text)
        r.txt_MF_R.Text = "F"
        ' Every other field is valid again, so only the prefix is refused.
        r.txt_Pref_R.Text = "401"
        Run(r, "btn_Regis_Click", Nothing, EventArgs.Empty)
        Assert.Equal("Invalid prefix.", r.lbl_Avv_R.Text)
        Assert.True(r.btn_Regis.Enabled)
        Assert.False(r.IsDisposed)
        ' Exit closes the form without touching REG_USER or X_First.
        Run(r, "btn_Exit_Click", Nothing, EventArgs.Empty)
        Assert.True(r.IsDisposed)
        Assert.True(X_First)
        Assert.Equal(0L, TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM REG_USER"))
    End Sub

    <Fact>
    Public Sub Second_start_skips_the_registration_and_opens_where_it_was_left()
        ' NUM_FORM 0 holds the main window's saved position.
        TestDb.Scalar("Wd.db", Registered & "; UPDATE POS_FORM SET POS_X = 220, POS_Y = 160 WHERE NUM_FORM = 0")
        Using m As New frm_Main()
            Load_To_Registration(m)
            Assert.False(X_First)
            Assert.Equal(New Point(220, 160), m.Location)
            ' Centring on show would move it from there.
            Assert.Equal(FormStartPosition.Manual, m.StartPosition)
        End Using
    End Sub

    <Fact>
    Public Sub Main_window_closes_only_by_Exit_and_saves_its_position()
        Dim m As New frm_Main()
        ' Reading Handle creates the window, so Close goes through the closing handler, which
        ' refuses the close and leaves the form undisposed.
        Dim h As IntPtr = m.Handle
        m.Location = New Point(220, 160)
        m.Close()
        Assert.False(m.IsDisposed)
        m.btn_Exi_Click(Nothing, EventArgs.Empty)
        Assert.True(m.IsDisposed)
        ' The Exit handler writes the location back before disposing.
        Assert.Equal("220,160", TestDb.Scalar("Wd.db", "SELECT POS_X || ',' || POS_Y FROM POS_FORM WHERE NUM_FORM = 0"))
    End Sub

    <Fact>
    Public Sub Alt_Shift_D_wipes_the_user_tables_and_exits_without_backup()
        TestDb.Scalar("Wd.db", Registered & "; INSERT INTO ELENCO_LOG (LOG_NUM, CALL_LOG, YEAR_LOG, LOG_USE) VALUES (1, '1AT123', 2026, 'N')")
        ' Set beforehand, to show the wipe clears it and so skips the backup.
        X_Backup = True
        Dim m As New frm_Main()
        Dim h As IntPtr = m.Handle
        Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.D Or Keys.Alt Or Keys.Shift))
        Assert.True(m.IsDisposed)
        Assert.False(X_Backup)
        Assert.Equal(0L, TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM ELENCO_LOG WHERE LOG_NUM > 0"))
        ' A new window that reads the emptied REG_USER falls back to the first start.
        Using n As New frm_Main()
            n.Legge_First()
        End Using
        Assert.True(X_First)
    End Sub

    <Fact>
    Public Sub Alt_Shift_C_rebuilds_the_paths_only_within_five_seconds_of_Ctrl_D()
        ' All four paths point at the temporary folder, and PER_LOG holds a marker, so any rebuild
        ' shows.
        Dim X_Dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        X_Per_Log = X_Dir : X_Per_Backup = X_Dir : X_Per_Export = X_Dir : X_Per_Dow = X_Dir
        TestDb.Scalar("Wd.db", "UPDATE OPTION_PROG SET PER_LOG = 'Old'")
        Using m As New frm_Main()
            ' Alt+Shift+C alone must change nothing.
            Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.C Or Keys.Alt Or Keys.Shift))
            Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.D Or Keys.Control))
            ' The tick ends the window that Ctrl+D opened, so the next Alt+Shift+C is refused
            ' again.
            Run(m, "tim_Azz_Tick", Nothing, EventArgs.Empty)
            Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.C Or Keys.Alt Or Keys.Shift))
            Assert.Equal("Old", TestDb.Scalar("Wd.db", "SELECT PER_LOG FROM OPTION_PROG"))
            ' Ctrl+D with Alt+Shift+C straight after, inside the window, rebuilds the paths under
            ' Documents.
            Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.D Or Keys.Control))
            Run(m, "frm_Main_KeyDown", Nothing, Key(Keys.C Or Keys.Alt Or Keys.Shift))
        End Using
        Assert.Equal(Docs & "\JalvaLix\W_Day\Logs", TestDb.Scalar("Wd.db", "SELECT PER_LOG FROM OPTION_PROG"))
        Assert.Equal(Docs & "\JalvaLix\W_Day\Export", X_Per_Export)
    End Sub

    ' The captions come from the resources in the language chosen; the form reads its own .resx too.
    <Fact>
    Public Sub Main_window_captions_follow_the_language()
        Using m As New frm_Main()
            ' The icon comes from the form's own .resx.
            Assert.NotNull(m.Icon)
            ' With X_Lang_V still 0 from the constructor, the captions are Italian.
            m.Assegna_Stringhe()
            Assert.Equal("Apri Log", m.btn_Apri.Text)
            Assert.Equal("Esci", m.btn_Exi.Text)
            X_Lang_V = 1000
            m.Assegna_Stringhe()
            Assert.Equal("Open Log", m.btn_Apri.Text)
            Assert.Equal("Exit", m.EsciToolStripMenuItem.Text)
            Assert.StartsWith("Woman's Day Contest Ver. ", m.Text)
        End Using
    End Sub
End Class
