' Station cards (frm_Anag_Mod_Ins): insert, change and delete through the form's own find, clear and
' save, which reach DIR_GEN, and the checks of Controllo_Errori that refuse a card.
Imports System.Reflection

Public Class ParticipantCardTests
    Implements IDisposable

    ' Send_Reg reads FTP_SITE through frm_Send_Ftp's default instance, which keeps the databases of
    ' the test that made it: each test starts and ends without it.
    Public Sub New()
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WDay.My.MyProject.Forms.frm_Send_Ftp = Nothing
    End Sub

    Private Shared Sub Save(ByVal f As frm_Anag_Mod_Ins)
        f.GetType().GetMethod("btn_Salv_02_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, Nothing})
    End Sub

    ' Fresh databases. Each save calls Send_Reg, which writes its file in the program's Ins folder and,
    ' when the contest site answers, sends it to FTP_SITE: here a folder of the test.
    Private Shared Sub Fresh()
        Dim dir As String = TestDb.Fresh()
        Dim ins As String = IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Ins")).FullName
        For Each old As String In IO.Directory.GetFiles(ins, "2AT7*-*.ins")
            IO.File.Delete(old)
        Next
        IO.Directory.CreateDirectory(IO.Path.Combine(dir, "Ins"))
        TestDb.Scalar("Wd.db", "UPDATE OPTION_PROG SET FTP_SITE = 'file://" & dir & "/'")
        Data_Time_Utc()
        X_Lang_V = 0
    End Sub

    ' A card window as the main window's Anagrafiche menu opens it, with the station found.
    Private Shared Function Open(ByVal pref As String, ByVal unit As String) As frm_Anag_Mod_Ins
        Dim f As New frm_Anag_Mod_Ins()
        f.Show()
        f.txt_Pref_I.Text = pref
        f.txt_Club_I.Text = "AT"
        f.txt_Uni_I.Text = unit
        f.btn_Find_M_Click(Nothing, Nothing)
        Return f
    End Function

    ' Types text key by key as the keyboard does: the box's KeyPress handlers see each key, and one
    ' that they turn into Chr(0) is not typed.
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        For Each c As Char In text
            Dim k As New KeyPressEventArgs(c)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {k})
            If Not k.Handled And k.KeyChar <> Chr(0) Then box.AppendText(k.KeyChar)
        Next
    End Sub

    Private Shared Function Card(ByVal col As String) As Object
        Return TestDb.Scalar("Db_Gen.db", "SELECT " & col & " FROM DIR_GEN WHERE CALL = '2AT7'")
    End Function

    <Fact>
    Public Sub A_card_is_inserted_changed_and_deleted_in_DIR_GEN_and_Clear_finds_a_second_one()
        Fresh()
        X_Call_Use = "1AT100" : X_Anno_Use = 2026
        TestDb.Scalar("Db_Gen.db", "INSERT INTO DIR_GEN (CALL,CLUB,PREFIX,UNIT,OPER,M_F,ITA_ESTERO,ANNO_VAL,CQ_ZONE,YEAR_OLD) " &
                      "VALUES ('2AT77','AT',2,77,'LUCA','M','N','2020','14',6)")
        TestDb.Scalar("Wd.db", "INSERT INTO LOG_WD (CALL_COL,COL_ANN,CALL_USER,ANNO_LOG) VALUES ('2AT7','N','1AT100',2026)")
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            Assert.True(X_Insert)
            Assert.False(f.btn_Delet.Enabled)
            f.txt_Oper_I.Text = "ANNA"
            f.txt_Gen_I.Text = "F"
            ' A dot, dash or underscore is taken as the second character of an address.
            Type(f.txt_Ema_1_I, "a.b@c.it")
            Type(f.txt_Ema_2_I, "a.b@c.it")
            Save(f)
        End Using
        Assert.Equal("FRANCE", Card("COUNTRY_RES"))
        Assert.Equal("a.b@c.it", Card("E_MAIL_1"))
        Assert.Equal("Y", Card("ABIL_WD"))
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            Assert.True(X_Modif)
            Assert.Equal("ANNA", f.txt_Oper_I.Text)
            f.txt_Oper_I.Text = "ANNA BIANCHI"
            f.txt_Gen_I.Text = "F"
            Save(f)
            ' Clear empties the card and unlocks the keys: a second station is found and changed.
            f.btn_Clear_I.PerformClick()
            Assert.Equal("", f.txt_Oper_I.Text)
            f.txt_Pref_I.Text = "2"
            f.txt_Club_I.Text = "AT"
            f.txt_Uni_I.Text = "77"
            f.btn_Find_M.PerformClick()
            Assert.Equal("LUCA", f.txt_Oper_I.Text)
            f.txt_Oper_I.Text = "LUCA ROSSI"
            f.txt_Gen_I.Text = "M"
            Save(f)
        End Using
        Assert.Equal("ANNA BIANCHI", Card("OPER"))
        Assert.Equal("LUCA ROSSI", TestDb.Scalar("Db_Gen.db", "SELECT OPER FROM DIR_GEN WHERE CALL = '2AT77'"))
        ' Delete then Save: the row goes and its QSOs in the log in use are cancelled (Allinea_Log).
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            f.btn_Delet.PerformClick()
            Save(f)
        End Using
        Assert.Equal(1L, TestDb.Scalar("Db_Gen.db", "SELECT COUNT(*) FROM DIR_GEN"))
        Assert.Equal("Y|DCA", TestDb.Scalar("Wd.db", "SELECT COL_ANN||'|'||COD_MOD FROM LOG_WD"))
    End Sub

    <Fact>
    Public Sub Controllo_Errori_refuses_no_operator_a_wrong_gender_and_unequal_emails()
        Fresh()
        Dim rm As Resources.ResourceManager = WDay.My.Resources.Resources.ResourceManager
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            Save(f)
            Assert.StartsWith(rm.GetString("String23"), f.lbl_Avvi_I.Text)
            f.txt_Oper_I.Text = "ANNA"
            f.txt_Gen_I.Text = "X"
            Save(f)
            Assert.StartsWith(rm.GetString("String24"), f.lbl_Avvi_I.Text)
            f.txt_Gen_I.Text = "F"
            f.txt_Ema_1_I.Text = "a@b.it"
            Save(f)
            Assert.Equal(rm.GetString("String573"), f.lbl_Avvi_I.Text)
        End Using
        Assert.Equal(0L, TestDb.Scalar("Db_Gen.db", "SELECT COUNT(*) FROM DIR_GEN"))
    End Sub
End Class
