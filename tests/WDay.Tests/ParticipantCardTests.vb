' Station cards (frm_Anag_Mod_Ins): insert and change through the form's own find and save, which
' reach DIR_GEN, and the checks of Controllo_Errori that refuse a card.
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
        For Each old As String In IO.Directory.GetFiles(ins, "2AT7-*.ins")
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

    Private Shared Function Card(ByVal col As String) As Object
        Return TestDb.Scalar("Db_Gen.db", "SELECT " & col & " FROM DIR_GEN WHERE CALL = '2AT7'")
    End Function

    <Fact>
    Public Sub A_card_is_inserted_and_then_changed_in_DIR_GEN()
        Fresh()
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            Assert.True(X_Insert)
            f.txt_Oper_I.Text = "ANNA"
            f.txt_Gen_I.Text = "F"
            Save(f)
        End Using
        Assert.Equal("FRANCE", Card("COUNTRY_RES"))
        Assert.Equal("Y", Card("ABIL_WD"))
        Using f As frm_Anag_Mod_Ins = Open("2", "7")
            Assert.True(X_Modif)
            Assert.Equal("ANNA", f.txt_Oper_I.Text)
            f.txt_Oper_I.Text = "ANNA BIANCHI"
            f.txt_Gen_I.Text = "F"
            Save(f)
        End Using
        Assert.Equal("ANNA BIANCHI", Card("OPER"))
        Assert.Equal(1L, TestDb.Scalar("Db_Gen.db", "SELECT COUNT(*) FROM DIR_GEN"))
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
