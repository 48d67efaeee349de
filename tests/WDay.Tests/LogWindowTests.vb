' The logging window (frm_Wd_Log) on fresh databases, driven through its own handlers: a QSO typed and saved,
' the checks of find and save, a missing call inserted through frm_Insert_Log, the change and the cancellation
' through frm_Modif_Log, the deletion of the last QSO.
Imports System.Reflection

Public Class LogWindowTests
    Implements IDisposable

    Private Shared ReadOnly F As WDay.My.MyProject.MyForms = WDay.My.MyProject.Forms
    Private ReadOnly W As frm_Wd_Log

    Public Sub New()
        TestDb.Fresh()
        ' Default instances connect where the data was when they were made.
        F.frm_Wd_Log = Nothing : F.frm_Modif_Log = Nothing : F.frm_Situa_Point = Nothing
        F.frm_Situa_Coun = Nothing : F.frm_Situa_Qso = Nothing : F.frm_Insert_Log = Nothing : F.frm_Send_Ftp = Nothing
        ' The log in use, as frm_Main.Legge_Log_Uso leaves it: ELENCO_LOG row 2 of 1AT100, next QSO 1.
        TestDb.Scalar("Wd.db", "INSERT INTO ELENCO_LOG (LOG_NUM,CALL_LOG,YEAR_LOG,TIPO_CONTEST,PROG_LOG,LOG_USE) VALUES (1,'1AT100',2026,3,1,'Y')")
        TestDb.Scalar("Db_Gen.db", "INSERT INTO DIR_GEN (CALL,OPER,M_F,AT_NOAT,CQ_ZONE,ITU_ZON,ABIL_WD,ABIL_SOSPESA) VALUES " &
            "('1AT200','ANNA','F','A','15','28','Y','N'), ('3AT5','HANS','M','A','14','28','Y','Y')")
        X_Lang_V = 0 : X_Call_Use = "1AT100" : X_Name_Use = "MARIO" : X_Anno_Use = 2026 : X_N_Log_Use = 1 : X_Id_Log_Use = 2
        X_Log_Prog = 1 : X_Gen_Use = "HUN" : X_Impos(0) = 400 : X_Multilog = False : X_Log_abb_Key = "N" : X_Fuori_Term = "N"
        X_Pref_Clu = "" : X_Pref_Mod = "USB" : X_Pref_R = "5" : X_Pref_S = "9" : X_Situa_open = False
        X_Date_Contest(1) = "20260308" : X_Date_Contest(2) = "20260308"
        W = F.frm_Wd_Log
        W.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(W, "btn_Uscit_Click", Nothing, EventArgs.Empty)
        ' The close restarts frm_Main's clock, made for it here.
        F.frm_Main = Nothing
    End Sub

    Private Shared Sub Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args As Object())
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, args)
    End Sub

    Private Shared Function S(ByVal n As Integer) As String
        Return WDay.My.Resources.Resources.ResourceManager.GetString("String" & n)
    End Function

    ' Prefix, club and unit typed, then Find (Enter in the unit box).
    Private Sub Find(ByVal pre As String, ByVal club As String, ByVal unit As String)
        Run(W, "btn_Clear_Click", Nothing, EventArgs.Empty)
        W.txt_Pre_N.Text = pre : W.txt_Club.Text = club : W.txt_Unit.Text = unit
        W.btn_Find_Click(Nothing, EventArgs.Empty)
    End Sub

    Private Sub Log_1AT200()
        Find("1", "AT", "200")
        W.txt_Prog_R.Text = "5" : W.cmb_Mode.Text = "LSB" : W.cmb_R.Text = "4" : W.cmb_S.Text = "8"
        Run(W, "btn_Sav_Click", Nothing, EventArgs.Empty)
    End Sub

    ' A click on the grid row, which hands the QSO to frm_Modif_Log and shows Change and Delete.
    Private Sub Pick_Row(ByVal r As Integer)
        W.dgv_Log.CurrentCell = W.dgv_Log(0, r)
        Run(W, "dgv_Log_CellClick", W.dgv_Log, New DataGridViewCellEventArgs(0, r))
    End Sub

    ' Insert on a call missing from DIR_GEN opens frm_Insert_Log with ShowDialog: act fills it, then Save.
    Private Sub Insert(ByVal pre As String, ByVal unit As String, ByVal act As Action(Of frm_Insert_Log))
        Find(pre, "AT", unit)
        Dim err As Exception = Nothing
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                Dim d As frm_Insert_Log = F.frm_Insert_Log
                                ' The click lets events run before the dialog is shown.
                                If Not d.Visible Then Return
                                tm.Stop()
                                Try
                                    act(d)
                                    d.btn_Sav_M.PerformClick()
                                Catch ex As Exception
                                    err = ex
                                End Try
                                If Not d.IsDisposed Then Run(d, "btn_Exi_Click", Nothing, EventArgs.Empty)
                            End Sub
        tm.Start()
        W.btn_Inserim.PerformClick()
        tm.Dispose()
        If err IsNot Nothing Then Throw New Exception("In the dialog", err)
    End Sub

    <Fact>
    Public Sub A_QSO_typed_and_saved_lands_in_LOG_WD_the_grid_and_the_score()
        Log_1AT200()
        Assert.Equal("1|5|1AT200|ANNA|F|ITALY|4-8|LSB|1|AT|200|N|1", TestDb.Scalar("Wd.db", "SELECT PROG_INV||'|'||PROG_RIC||'|'||" &
            "CALL_COL||'|'||NOME_OPER||'|'||GEN_OPE||'|'||COUNTRY_COL||'|'||QSO_RST||'|'||QSO_MODE||'|'||PREFIX_COL||'|'||CLUB_COL||'|'||" &
            "UNIT_COL||'|'||COL_ANN||'|'||(DATA_COL<>'') FROM LOG_WD"))
        Assert.Equal(2L, TestDb.Scalar("Wd.db", "SELECT PROG_LOG FROM ELENCO_LOG WHERE ID_LOG = 2"))
        Assert.Equal(1, W.dgv_Log.RowCount)
        Assert.Equal("2", W.lbl_Prog_I.Text)
        Assert.Equal("7", W.tst_Score.Text)
    End Sub

    <Fact>
    Public Sub Find_and_save_refuse_what_their_checks_catch()
        Find("1", "AT", "")
        Assert.False(W.btn_Sav.Enabled)
        Assert.False(W.lbl_Call_M.Visible)
        Find("999", "AT", "5")
        Assert.Equal(S(18), W.lbl_Avvi.Text)
        Assert.False(W.btn_Sav.Enabled)
        Find("1", "AT", "999")
        Assert.Equal(S(192), W.lbl_Avvi.Text)
        Assert.True(W.btn_Inserim.Visible)
        Assert.False(W.btn_Sav.Enabled)
        Find("3", "AT", "5")
        Assert.Equal(S(586), W.lbl_Avvi.Text)
        Assert.False(W.btn_Sav.Enabled)
        Find("1/", "AT", "200")
        Assert.Equal(S(18), W.lbl_Avvi.Text)
        Assert.False(W.btn_Sav.Enabled)
        Find("1", "AT", "200")
        Run(W, "btn_Sav_Click", Nothing, EventArgs.Empty)
        Assert.Equal(S(104), W.lbl_Avvi.Text)
        Assert.Equal(0L, TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM LOG_WD"))
        Log_1AT200()
        Find("1", "AT", "200")
        Assert.StartsWith(S(245) & " 1-5", W.lbl_Avvi.Text)
        Assert.False(W.btn_Sav.Enabled)
    End Sub

    <Fact>
    Public Sub A_missing_call_inserted_from_the_log_window_lands_in_DIR_GEN_and_is_found()
        ' Save sends the new card as Send_Reg does: its file goes to the program's Ins folder and FTP_SITE.
        Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Ins"))
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "Ins"))
        TestDb.Scalar("Wd.db", "UPDATE OPTION_PROG SET FTP_SITE = 'file://" & dir & "/'")
        Data_Time_Utc()
        ' Living in Rome, transmitting from Milan; the residence box is left once more afterwards.
        Insert("1", "999", Sub(d)
                               d.txt_Oper_I.Text = "LUCA"
                               d.cmb_Pvre.SelectedItem = "RM"
                               d.cmb_Pvrt.SelectedItem = "MI"
                               d.cmb_Pvre.Focus()
                               d.txt_It_E_I.Focus()
                               d.txt_It_E_I.Text = "N"
                           End Sub)
        Assert.True(W.btn_Sav.Enabled)
        ' A zone of the country other than its default.
        Insert("20", "7", Sub(d)
                              d.txt_Oper_I.Text = "PAOLO"
                              d.cmb_Zon.SelectedItem = "3"
                              d.txt_It_E_I.Text = "N"
                          End Sub)
        Assert.Equal("LUCA|M|RM|LAZ|MI|LOM|MI|LOM|MI|LOM|15", TestDb.Scalar("Db_Gen.db", "SELECT OPER||'|'||M_F||'|'||PROV_RES_SIG||'|'||" &
            "REG_RES_SIG||'|'||PROV_RTX_SIG_IT||'|'||REG_RTX_SIG_IT||'|'||PROV_RTX_SIG_NAZ||'|'||REG_RTX_SIG_NAZ||'|'||PROV_RTX_SIG_WD||'|'||" &
            "REG_RTX_SIG_WD||'|'||CQ_ZONE FROM DIR_GEN WHERE CALL = '1AT999'"))
        Assert.Equal("PAOLO|3", TestDb.Scalar("Db_Gen.db", "SELECT OPER||'|'||CQ_ZONE FROM DIR_GEN WHERE CALL = '20AT7'"))
        ' From the change window, a stroke call missing from DIR_GEN goes in under the part after "/".
        W.txt_Prog_R.Text = "5"
        Run(W, "btn_Sav_Click", Nothing, EventArgs.Empty)
        Pick_Row(0) : F.frm_Modif_Log.Show()
        F.frm_Modif_Log.txt_Pre_M.Text = "1/3" : F.frm_Modif_Log.txt_Unit_M.Text = "8"
        Run(F.frm_Modif_Log, "btn_Find_M_Click", Nothing, EventArgs.Empty)
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                If Not F.frm_Insert_Log.Visible Then Return
                                tm.Stop()
                                F.frm_Insert_Log.txt_Oper_I.Text = "HANS" : F.frm_Insert_Log.txt_Gen_M.Text = "M" : F.frm_Insert_Log.txt_It_E_I.Text = "N"
                                F.frm_Insert_Log.btn_Sav_M.PerformClick()
                                If Not F.frm_Insert_Log.IsDisposed Then Run(F.frm_Insert_Log, "btn_Exi_Click", Nothing, EventArgs.Empty)
                            End Sub
        tm.Start()
        F.frm_Modif_Log.btn_Inserim.PerformClick()
        tm.Dispose()
        Assert.Equal("3|AT|8|HANS|A|Y", TestDb.Scalar("Db_Gen.db", "SELECT PREFIX||'|'||CLUB||'|'||UNIT||'|'||OPER||'|'||AT_NOAT||'|'||ABIL_WD FROM DIR_GEN WHERE CALL = '3AT8'"))
        Assert.Equal("1/3", F.frm_Modif_Log.txt_Pre_M.Text)
        Assert.True(F.frm_Modif_Log.btn_Sav_M.Enabled)
    End Sub

    <Fact>
    Public Sub Change_and_cancellation_through_frm_Modif_Log_reach_LOG_WD()
        Log_1AT200()
        Pick_Row(0)
        Assert.True(W.btn_Mod.Visible)
        F.frm_Modif_Log.Show()
        ' A name missing from NOMI_OPER clears the gender: Save refuses, and once the gender is given
        ' the change counts and codes once.
        F.frm_Modif_Log.txt_Prog_Rm.Text = "7" : F.frm_Modif_Log.txt_Ope_M.Text = "LUCIA"
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        F.frm_Modif_Log.txt_Gen_M.Text = "F"
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        Assert.Equal("7|PRG|LSB|1|LUCIA", TestDb.Scalar("Wd.db", "SELECT PROG_RIC||'|'||COD_MOD||'|'||QSO_MODE||'|'||NU_MOD||'|'||NOME_OPER FROM LOG_WD"))
        ' A real change of the mode adds its code.
        Pick_Row(0)
        F.frm_Modif_Log.Show()
        F.frm_Modif_Log.cmb_Mode_M.Text = "USB"
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        Assert.Equal("PRG-MOD|USB|2", TestDb.Scalar("Wd.db", "SELECT COD_MOD||'|'||QSO_MODE||'|'||NU_MOD FROM LOG_WD"))
        Pick_Row(0)
        F.frm_Modif_Log.Show()
        F.frm_Modif_Log.txt_Prog_Rm.Text = "9" : F.frm_Modif_Log.txt_Gen_M.Text = ""
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        F.frm_Modif_Log.txt_Gen_M.Text = "F"
        Run(F.frm_Modif_Log, "btn_Del_M_Click", Nothing, EventArgs.Empty)
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        ' Cancelled, with its data kept; the edit made before Delete, refused once, is neither saved
        ' nor counted.
        Assert.Equal("ANU|Y|1|15|28|7|2", TestDb.Scalar("Wd.db", "SELECT COD_MOD||'|'||COL_ANN||'|'||(DATA_COL<>'')||'|'||CQ_ZONE||'|'||ITU_ZON||'|'||PROG_RIC||'|'||NU_MOD FROM LOG_WD"))
        ' A stroke QSO: a change with no code keeps the "N" marker; a new call keeps the other codes
        ' of its pass; a mode changed alone keeps the stroke prefix.
        Find("2/1", "AT", "200") : W.txt_Prog_R.Text = "6"
        Run(W, "btn_Sav_Click", Nothing, EventArgs.Empty)
        Pick_Row(1) : F.frm_Modif_Log.Show()
        F.frm_Modif_Log.txt_Ope_M.Text = "MARIA"
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        Assert.Equal("N|1", TestDb.Scalar("Wd.db", "SELECT COD_MOD||'|'||NU_MOD FROM LOG_WD WHERE PROG_INV = 2"))
        Pick_Row(1) : F.frm_Modif_Log.Show()
        ' A trailing stroke is refused, then the call typed in full is found.
        F.frm_Modif_Log.txt_Pre_M.Text = "3/"
        Run(F.frm_Modif_Log, "btn_Find_M_Click", Nothing, EventArgs.Empty)
        Assert.Equal(S(18), W.lbl_Avvi.Text)
        F.frm_Modif_Log.txt_Prog_Rm.Text = "8" : F.frm_Modif_Log.txt_Pre_M.Text = "3/1"
        Run(F.frm_Modif_Log, "btn_Find_M_Click", Nothing, EventArgs.Empty)
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        Pick_Row(1) : F.frm_Modif_Log.Show()
        F.frm_Modif_Log.cmb_Mode_M.Text = "LSB"
        Run(F.frm_Modif_Log, "btn_Sav_M_Click", Nothing, EventArgs.Empty)
        Assert.Equal("3/1AT200|3|1|PRG-CAL-MOD|3", TestDb.Scalar("Wd.db", "SELECT CALL_COL||'|'||PREFIX_COL||'|'||PREFIX_STROKE||'|'||" &
            "COD_MOD||'|'||NU_MOD FROM LOG_WD WHERE PROG_INV = 2"))
    End Sub

    <Fact>
    Public Sub Delete_removes_the_last_QSO_and_gives_back_its_number()
        Log_1AT200()
        Pick_Row(0)
        Assert.True(W.btn_Del.Visible)
        Run(W, "btn_Del_Click", Nothing, EventArgs.Empty)
        Run(W, "btn_Sav_Click", Nothing, EventArgs.Empty)
        Assert.Equal(0L, TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM LOG_WD"))
        Assert.Equal(1L, TestDb.Scalar("Wd.db", "SELECT PROG_LOG FROM ELENCO_LOG WHERE ID_LOG = 2"))
        Assert.Equal("1", W.lbl_Prog_I.Text)
    End Sub
End Class
