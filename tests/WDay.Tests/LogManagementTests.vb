' Log jobs from the main window: create a log (frm_Crea_Log), manage logs (frm_Gestio_Log with
' frm_Log_Modif, frm_Log_Gest, frm_Copy_Log), change the log in use (frm_Log_Modif) and the multi-log
' pairings (frm_Gest_Mult_Log), each through the forms' own handlers on fresh databases.
Imports System.Reflection

''' <summary>
''' Tests the log windows against a fresh data folder. Card seeds DIR_GEN stations, NewLog seeds
''' ELENCO_LOG rows and Qso seeds LOG_WD rows, and Q and LogField read back what the forms wrote.
''' Handlers run through Run with Nothing arguments, and Pick first makes a grid row current by its
''' id column, since click handlers called this way get the row only from CurrentCell. Windows that
''' a handler opens and waits on are driven by WithDialog, whose timer acts on the form's default
''' instance during the opening call.
''' </summary>
Public Class LogManagementTests
    Implements IDisposable

    ' The forms' default instances keep the databases of the test that made them: each test starts
    ' and ends without them.
    Public Sub New()
        ' Dispose is reused here, so a test also starts with no default instances.
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dim f As WDay.My.MyProject.MyForms = WDay.My.MyProject.Forms
        f.frm_Main = Nothing : f.frm_Log_Modif = Nothing : f.frm_Log_Gest = Nothing : f.frm_Copy_Log = Nothing
    End Sub

    Private Shared Sub Run(ByVal f As Object, ByVal name As String)
        ' Unlike the Run of the other test classes, this one also finds public methods. It passes
        ' no arguments to a method without parameters and two Nothings to an event handler.
        Dim m As MethodInfo = f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        m.Invoke(f, If(m.GetParameters().Length = 0, Nothing, {Nothing, Nothing}))
    End Sub

    Private Shared Function S(ByVal n As Integer) As String
        Return WDay.My.Resources.Resources.ResourceManager.GetString("String" & n)
    End Function

    Private Shared Function Q(ByVal sql As String) As Object
        Return TestDb.Scalar("Wd.db", sql)
    End Function

    Private Shared Sub Fresh()
        ' The fresh data folder is also the folder for log files.
        X_Per_Log = TestDb.Fresh()
        Data_Time_Utc()
        X_Lang_V = 0
        ' X_Year_Utc is text, and the year in use follows it so that NewLog and Qso write logs of
        ' this year.
        X_Anno_Use = CInt(X_Year_Utc)
        ' These X_Impos entries are read by the forms and are fixed so that results do not depend
        ' on an earlier test.
        X_Impos(0) = 400 : X_Impos(2) = 1000 : X_Impos(3) = 9999
        X_New_Log = False : X_Stroke = False : X_Pref_Del = "N" : X_Multilog = False
    End Sub

    ' A station card in DIR_GEN, enabled for the WD only.
    Private Shared Sub Card(ByVal pref As Integer, ByVal unit As Integer, ByVal oper As String, ByVal country As String, Optional ByVal sosp As String = "N")
        ' The call is built from prefix, AT and unit, so Card(2, 7, …) gives 2AT7. sosp "Y" sets
        ' ABIL_SOSPESA, marking the station suspended.
        TestDb.Scalar("Db_Gen.db", String.Format("INSERT INTO DIR_GEN (CALL,CLUB,PREFIX,UNIT,OPER,M_F,COUNTRY_RES,COUNTRY_RTX_WD," &
            "ABIL_WD,ABIL_AWC,ABIL_SOSPESA,E_MAIL_1) VALUES ('{0}AT{1}','AT',{0},{1},'{2}','F','{3}','{3}','Y','N','{4}','a@b.it')", pref, unit, oper, country, sosp))
    End Sub

    ' A log of this year for the call, with PROG_LOG 2 (one QSO); returns its ID_LOG.
    Private Shared Function NewLog(ByVal calls As String, ByVal num As Integer, ByVal cart As String, ByVal use As String) As Integer
        ' Only one log is in use at a time: a new in-use log first clears the flag on all the
        ' others.
        If use = "Y" Then Q("UPDATE ELENCO_LOG SET LOG_USE = 'N'")
        Q(String.Format("INSERT INTO ELENCO_LOG (LOG_NUM,CALL_LOG,OPER_LOG,YEAR_LOG,TIPO_CONTEST,PROG_LOG,CART_LOG,KEY_LOG,ABBIN_LOG," &
            "NUM_ABBIN_LOG,LOG_SIN_MUL,NAME_LOG,LOG_USE,LOG_ANNUL,PREFIX_RES,PREFIX_RTX,LOG_WD_YL_HUN,SCORE,PREF_LOG,CLUB_LOG,UNIT_LOG," &
            "TIPO_LOG,NUM_SEND,CHL) VALUES ({0},'{1}','ANNA',{2},3,2,'{3}','N','N',0,'S','{1}_WD_LAD_{3}.log','{4}','N',2,2,'F',0,2,'AT'," &
            "'7','LAD',0,'N')", num, calls, X_Anno_Use, cart, use))
        ' The highest ID_LOG is taken as the row just inserted.
        Return CInt(Q("SELECT MAX(ID_LOG) FROM ELENCO_LOG"))
    End Function

    Private Shared Sub Qso(ByVal calls As String, ByVal num As Integer)
        ' This writes one QSO from 1AT1, not cancelled, in log num of the given call and in the
        ' year in use.
        Q(String.Format("INSERT INTO LOG_WD (CALL_COL,NOME_OPER,COL_ANN,ANNO_LOG,CALL_USER,NUM_LOG) VALUES ('1AT1','LUCA','N',{0},'{1}',{2})", X_Anno_Use, calls, num))
    End Sub

    Private Shared Function LogField(ByVal id As Integer, ByVal col As String) As Object
        ' col is pasted into the SQL as it stands, so an expression such as
        ' KEY_LOG||'|'||NUM_ABBIN_LOG also works.
        Return Q("SELECT " & col & " FROM ELENCO_LOG WHERE ID_LOG = " & id)
    End Function

    ' Makes the grid row whose column col holds id the current one and clicks it.
    Private Shared Sub Pick(ByVal f As Form, ByVal grid As DataGridView, ByVal col As Integer, ByVal id As Integer)
        For Each r As DataGridViewRow In grid.Rows
            ' Cell 1 of the matching row becomes current. If no row matches, the current cell
            ' stays where it was.
            If CInt(r.Cells(col).Value) = id Then grid.CurrentCell = r.Cells(1)
        Next
        Run(f, "dgv_Log_CellClick")
    End Sub

    ' Calls open, which shows a dialog with ShowDialog, and meanwhile runs act on that dialog; the
    ' dialog's exit button then closes it if act has not.
    Private Shared Sub WithDialog(Of T As Form)(ByVal dlg As Func(Of T), ByVal act As Action(Of T), ByVal open As Action)
        Dim err As Exception = Nothing
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                tm.Stop()
                                ' dlg is read at tick time, so it returns the default instance
                                ' that open has just shown.
                                Dim d As T = dlg()
                                Try
                                    act(d)
                                Catch ex As Exception
                                    err = ex
                                End Try
                                ' If act has already closed the dialog, for example by a Save that
                                ' closes it, Exit is skipped; otherwise Exit closes it so open can
                                ' return.
                                If Not d.IsDisposed Then Run(d, "btn_Uscit_Click")
                            End Sub
        tm.Start()
        open()
        tm.Dispose()
        ' A failure inside the tick is thrown again here, after open has returned.
        If err IsNot Nothing Then Throw New Exception("In the dialog", err)
    End Sub

    Private Shared Sub Search(ByVal f As frm_Crea_Log, ByVal pref As String, ByVal unit As String)
        f.txt_Pref.Text = pref
        f.txt_Club.Text = "AT"
        f.txt_Uni_L.Text = unit
        Run(f, "btn_Find_Click")
    End Sub

    <Fact>
    Public Sub Create_log_writes_the_new_log_in_use_and_the_main_window_follows()
        Fresh()
        Card(2, 7, "ANNA", "FRANCE")
        Card(3, 9, "EVA", "GERMANY")
        Using mw As New frm_Main()
            ' With no logs yet, Controllo_Log disables Open.
            mw.Legge_Log_Uso()
            Run(mw, "Controllo_Log")
            Assert.False(mw.btn_Apri.Enabled)
            Using f As New frm_Crea_Log()
                f.Show()
                Search(f, "2", "7")
                ' The name is the call, WD_LAD, N for a normal log and the last two digits of the
                ' UTC year.
                Assert.Equal("2AT7_WD_LAD_N_" & X_Year_Utc.Substring(2) & ".log", f.lbl_na_Log.Text)
                Run(f, "btn_Crea_Click")
            End Using
            ' With no year chosen yet, the current year's logs are counted all the same.
            X_Anno_Use = 0
            Using f As New frm_Crea_Log()
                f.Show()
                Search(f, "3", "9")
                ' Ticking Paper after the search makes a paper log, named with C instead of N.
                f.chb_Cart.Checked = True
                Run(f, "btn_Crea_Click")
            End Using
            ' Paper ticked before the search, normal log taken: the search clears the tick and refuses.
            ' Paper ticked after the search, paper log taken: refused too.
            Using f As New frm_Crea_Log()
                f.Show()
                f.chb_Cart.Checked = True
                Search(f, "2", "7")
                Assert.Equal(S(10), f.lbl_Avvi.Text)
                Assert.False(f.btn_Crea.Enabled)
                Run(f, "btn_Clear_Click")
                Search(f, "3", "9")
                f.chb_Cart.Checked = True
                Assert.Equal(S(10), f.lbl_Avvi.Text)
                Assert.False(f.btn_Crea.Enabled)
            End Using
            Run(mw, "Controllo_Log")
            ' Once logs exist, Controllo_Log enables Open again.
            Assert.True(mw.btn_Apri.Enabled)
        End Using
        ' The second log created took the in-use flag from the first.
        Assert.Equal("N", Q("SELECT LOG_USE FROM ELENCO_LOG WHERE CALL_LOG = '2AT7' AND CART_LOG = 'N'"))
        Assert.Equal("3AT9_WD_LAD_C_" & X_Year_Utc.Substring(2) & ".log", Q("SELECT NAME_LOG FROM ELENCO_LOG WHERE LOG_USE = 'Y' AND CART_LOG = 'C'"))
        ' LOG_NUM counts up, so the second log created is number 2.
        Assert.Equal(2L, Q("SELECT LOG_NUM FROM ELENCO_LOG WHERE CALL_LOG = '3AT9'"))
    End Sub

    <Fact>
    Public Sub Create_log_refuses_a_duplicate_a_bad_unit_a_card_without_country_and_a_suspended_station()
        Fresh()
        Card(2, 7, "ANNA", "FRANCE")
        Card(12, 5, "MARIA", "")
        Card(3, 9, "EVA", "GERMANY", "Y")
        ' 2AT7 already has a log in use this year, so a second normal log is refused with resource
        ' 10.
        NewLog("2AT7", 1, "N", "Y")
        Using f As New frm_Crea_Log()
            f.Show()
            Search(f, "2", "7")
            Assert.Equal(S(10), f.lbl_Avvi.Text)
            Assert.False(f.btn_Crea.Enabled)
            Run(f, "btn_Clear_Click")
            ' Unit 5000 is refused with resource 20.
            Search(f, "2", "5000")
            Assert.Equal(S(20), f.lbl_Avvi.Text)
            Run(f, "btn_Clear_Click")
            Search(f, "12", "5")
            ' The card has an empty country: the search finds it, but Create refuses with resource
            ' 477.
            Run(f, "btn_Crea_Click")
            Assert.StartsWith(S(477), f.lbl_Avvi.Text)
            Run(f, "btn_Clear_Click")
            Search(f, "3", "9")
            ' A suspended station locks the search boxes and gets warning resource 586.
            Assert.True(f.txt_Pref.ReadOnly)
            Assert.StartsWith(S(586), f.lbl_Avvi.Text)
        End Using
        ' None of the refusals added a log row.
        Assert.Equal(2L, Q("SELECT COUNT(*) FROM ELENCO_LOG"))
    End Sub

    <Fact>
    Public Sub Manage_logs_selects_cancels_recovers_and_copies_a_log()
        Fresh()
        Card(12, 5, "MARIA", "ITALY")
        Dim a As Integer = NewLog("2AT7", 1, "N", "Y")
        Dim b As Integer = NewLog("2AT7", 2, "C", "N")
        Qso("2AT7", 1)
        ' Log b is marked as sent once.
        Q("UPDATE ELENCO_LOG SET SEND_LOG = 'Y', NUM_SEND = 1 WHERE ID_LOG = " & b)
        Using g As New frm_Gestio_Log()
            g.Show()
            ' Grid column 17 is compared with ID_LOG.
            Pick(g, g.dgv_Log, 17, b)
            ' A sent log shows orange.
            Assert.Equal(Drawing.Color.Orange, g.lbl_I.BackColor)
            g.btn_Sel_Click(Nothing, Nothing)
            ' Select makes b the log in use, in place of a.
            Assert.Equal("Y", LogField(b, "LOG_USE"))
            Pick(g, g.dgv_Log, 17, a)
            ' btn_Mod_Click opens frm_Log_Modif for this live log. Later, once the log is
            ' cancelled, the same button opens frm_Log_Gest.
            WithDialog(Function() WDay.My.MyProject.Forms.frm_Log_Modif,
                       Sub(m)
                           ' The QSOs counted are those of the log shown, not of the log in use.
                           Assert.Equal("1", m.lbl_Qso.Text)
                           Run(m, "btn_Ann_Click")
                           Run(m, "btn_Sav_Click")
                           ' The cleared form only counts down to its close: Save and Esc do nothing.
                           m.btn_Sav.PerformClick()
                           m.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {New KeyEventArgs(Keys.Escape)})
                       End Sub, Sub() Run(g, "btn_Mod_Click"))
            Assert.Equal("Y", LogField(a, "LOG_ANNUL"))
            ' Cancelling the log also marks its QSOs as cancelled.
            Assert.Equal("Y", Q("SELECT COL_ANN FROM LOG_WD WHERE CALL_USER = '2AT7'"))
            Pick(g, g.dgv_Log, 17, a)
            WithDialog(Function() WDay.My.MyProject.Forms.frm_Log_Gest,
                       Sub(l)
                           l.rdb_Abil.Checked = True
                           Run(l, "btn_Sav_Click")
                       End Sub, Sub() Run(g, "btn_Mod_Click"))
            Assert.Equal("N", LogField(a, "LOG_ANNUL"))
            Assert.Equal("N", Q("SELECT COL_ANN FROM LOG_WD WHERE CALL_USER = '2AT7'"))
            ' Recovering log a also makes it the log in use again.
            Assert.Equal("Y", LogField(a, "LOG_USE"))
            Pick(g, g.dgv_Log, 17, a)
            WithDialog(Function() WDay.My.MyProject.Forms.frm_Copy_Log,
                       Sub(c)
                           Run(c, "btn_Mod_C_Click")
                           c.txt_Pref.Text = "12"
                           c.txt_Club.Text = "AT"
                           c.txt_Uni.Text = "5"
                           Run(c, "btn_Find_Click")
                           Run(c, "btn_Copy_Click")
                       End Sub, Sub() g.btn_Copy.PerformClick())
        End Using
        Assert.Equal("MARIA", Q("SELECT OPER_LOG FROM ELENCO_LOG WHERE CALL_LOG = '12AT5'"))
        ' The copy becomes log 3 for the new call and takes the operator from that call's card.
        Assert.Equal(3L, Q("SELECT NUM_LOG FROM LOG_WD WHERE CALL_USER = '12AT5' AND NAME_USER = 'MARIA'"))
    End Sub

    <Fact>
    Public Sub Copy_log_refuses_a_second_live_log_and_copies_onto_paper_with_the_qsos()
        Fresh()
        Card(12, 5, "MARIA", "ITALY")
        Dim a As Integer = NewLog("2AT7", 1, "N", "Y")
        Qso("2AT7", 1)
        Using c As New frm_Copy_Log()
            c.lbl_Id_C.Text = CStr(a)
            c.Show()
            ' With no other call and no Paper tick, the copy would be a second live log for 2AT7,
            ' so it is refused with resource 408.
            Run(c, "btn_Copy_Click")
            Assert.Equal(S(408), c.lbl_Avvi.Text)
            ' After a call is found, its clear and Modify open the boxes again for another call.
            c.btn_Mod_C.PerformClick()
            c.txt_Pref.Text = "12" : c.txt_Club.Text = "AT" : c.txt_Uni.Text = "5"
            c.btn_Find.PerformClick()
            c.btn_CLea_C.PerformClick()
            c.btn_Mod_C.PerformClick()
            Assert.True(c.txt_Pref.Enabled And c.txt_Club.Enabled And c.txt_Uni.Enabled)
            c.btn_Clear.PerformClick()
            c.chb_Cart.Checked = True
            ' A paper copy for the same call is allowed and becomes log 2.
            Run(c, "btn_Copy_Click")
        End Using
        Assert.Equal(2L, Q("SELECT LOG_NUM FROM ELENCO_LOG WHERE CALL_LOG = '2AT7' AND CART_LOG = 'C'"))
        ' The paper copy's name has _C after the call and C as the paper mark.
        Assert.Equal("2AT7_C_WD_LAD_C_" & Right(X_Year_Utc, 2) & ".log", Q("SELECT NAME_LOG FROM ELENCO_LOG WHERE CART_LOG = 'C'"))
        ' The QSO of log 1 is copied into the new log 2.
        Assert.Equal(1L, Q("SELECT COUNT(*) FROM LOG_WD WHERE CALL_USER = '2AT7' AND NUM_LOG = 2"))
    End Sub

    <Fact>
    Public Sub Deleting_a_cancelled_log_takes_its_qsos_and_leaves_the_others()
        Fresh()
        Dim a As Integer = NewLog("2AT7", 1, "N", "N")
        NewLog("2AT7", 2, "C", "Y")
        ' Only a cancelled log can be deleted, so log a is cancelled first.
        Q("UPDATE ELENCO_LOG SET LOG_ANNUL = 'Y' WHERE ID_LOG = " & a)
        Qso("2AT7", 1)
        Qso("2AT7", 2)
        Using l As New frm_Log_Gest()
            l.lbl_Id_Log.Text = CStr(a)
            l.Show()
            l.rdb_Del.Checked = True
            Run(l, "btn_Sav_Click")
        End Using
        Assert.Equal(0L, Q("SELECT COUNT(*) FROM ELENCO_LOG WHERE ID_LOG = " & a))
        ' Only the QSO of log 2 is left.
        Assert.Equal(2L, Q("SELECT NUM_LOG FROM LOG_WD"))
    End Sub

    <Fact>
    Public Sub Change_the_log_in_use_saves_its_check_flag_even_after_an_earlier_delete()
        Fresh()
        Dim a As Integer = NewLog("2AT7", 1, "N", "Y")
        ' What a delete in an earlier Modifica Log window left in the program's globals.
        X_Delete = True
        Using m As New frm_Log_Modif()
            m.lbl_Id_Log.Text = CStr(a)
            m.Show()
            Assert.False(m.btn_Ann.Enabled)
            m.chb_Check.Checked = True
            Run(m, "btn_Sav_Click")
        End Using
        ' The ticked Check box is stored as CHL 'Y'.
        Assert.Equal("Y", LogField(a, "CHL"))
    End Sub

    <Fact>
    Public Sub Pairings_put_logs_on_F10_F11_F12_and_Del_A_takes_them_off()
        Fresh()
        ' The pairing window is opened with multi-log on.
        X_Multilog = True
        Dim ids() As Integer = {NewLog("2AT7", 1, "N", "Y"), NewLog("2AT7", 2, "C", "N"), NewLog("3AT9", 3, "N", "N")}
        ' A pairing of another year, which this year's pairings neither count, clear nor load.
        Q("UPDATE ELENCO_LOG SET YEAR_LOG = " & (X_Anno_Use - 1) & ", ABBIN_LOG = 'Y', KEY_LOG = 'F10' WHERE LOG_NUM = 0")
        Using p As New frm_Gest_Mult_Log()
            p.Show()
            For k As Integer = 0 To 2
                Pick(p, p.dgv_Log, 12, ids(k))
                ' The handler names are built from k, so btn_F10, btn_F11 and btn_F12 get ids 0, 1
                ' and 2 in turn.
                Run(p, "btn_F1" & k & "_Click")
            Next
            Run(p, "btn_Sav_Click")
            ' Save loads the pairing into the globals X_Key_F10 to X_Key_F12.
            Assert.Equal({ids(0), ids(1), ids(2)}, {X_Key_F10, X_Key_F11, X_Key_F12})
            ' Each paired log stores its key and its NUM_ABBIN_LOG.
            Assert.Equal("F11|2", LogField(ids(1), "KEY_LOG||'|'||NUM_ABBIN_LOG"))
            Run(p, "btn_Del_A_Click")
            Run(p, "btn_Sav_Click")
            ' Del A and Save clear this year's keys, so X_Key_F10 is back to 0.
            Assert.Equal(0, X_Key_F10)
            ' One pairing alone is not saved.
            Pick(p, p.dgv_Log, 12, ids(0))
            Run(p, "btn_F10_Click")
            Run(p, "btn_Sav_Click")
            Assert.Equal(S(461), p.lbl_Avv_M.Text)
        End Using
        ' Only the pairing of the other year is left.
        Assert.Equal(1L, Q("SELECT COUNT(*) FROM ELENCO_LOG WHERE ABBIN_LOG = 'Y'"))
    End Sub
End Class
