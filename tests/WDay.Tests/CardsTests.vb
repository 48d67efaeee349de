' The cards, lists, options and help windows of WDay's main window (frm_Ana_U_L, frm_Partecip, frm_Anag,
' frm_Elenco_Country, frm_Modif_Country, frm_New_Opt, frm_Volume, frm_Info_Pc, frm_Indir_Ut, frm_Mini_Help, frm_Avvisi), driven
' through their own handlers on fresh databases with three stations in DIR_GEN.
Imports System.Reflection

''' <summary>
''' Each test gets a freshly made pair of databases, drops the program's default form instances and
''' resets the global flags the forms read, then seeds DIR_GEN with three stations so the cards and
''' lists have known rows. Tests show a form, call its private handlers by reflection through Run
''' (or its public ones directly), and check the labels, grids and database columns those handlers
''' leave. Dispose resets the same instances and flags, so no later test reuses forms connected to
''' an earlier data folder. The country window opened from the list is driven by Country_From_List,
''' which acts on it from a timer tick that fires during the list handler's call.
''' </summary>
Public Class CardsTests
    Implements IDisposable

    ''' <summary>
    ''' Shared so every test and helper reaches the same default instances that the program's own
    ''' code uses.
    ''' </summary>
    Private Shared ReadOnly F As WDay.My.MyProject.MyForms = WDay.My.MyProject.Forms

    Public Sub New()
        ' xUnit builds a new instance of the class for each test, so every test runs this
        ' constructor and starts on its own data folder before any form connects.
        TestDb.Fresh()
        ' Default instances connect where the data was when they were made.
        F.frm_New_Opt = Nothing : F.frm_Main = Nothing : F.frm_Wd_Log = Nothing
        ' These globals are read by the forms when they load, and a previous test may have left
        ' any of them set.
        X_Lang_V = 0 : X_Gradient = False : X_Insert = False : X_Modif = False : X_Country_Vis = False
        ' The participant counts below depend on these three rows: two with prefix 1 and one with
        ' prefix 2, each with its own operator, gender and country.
        TestDb.Scalar("Db_Gen.db", "INSERT INTO DIR_GEN (CALL,CLUB,PREFIX,UNIT,OPER,M_F,PROV_RTX_SIG_WD,COUNTRY_RTX_WD," &
            "ITA_ESTERO,STAZ_ONOR,ABIL_WD,ABIL_SOSPESA) VALUES ('1AT5','AT',1,5,'ANNA','F','RM','ITALY','N','Y','Y','N')," &
            "('2AT7','AT',2,7,'MARIE','F','','FRANCE','Y','N','Y','N'), ('1AT9','AT',1,9,'PAOLO','M','RM','ITALY','N','N','Y','N')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        F.frm_New_Opt = Nothing : F.frm_Main = Nothing : F.frm_Wd_Log = Nothing
        ' X_Anag and X_Modif are set by the card tests, so they go back to their defaults here as
        ' well.
        X_Lang_V = 0 : X_Gradient = False : X_Anag = 0 : X_Modif = False
    End Sub

    ''' <summary>
    ''' The flags find only non-public instance methods, which is why the tests call public handlers
    ''' such as btn_Find_P_Click directly. The sender is Nothing, so this suits only handlers that
    ''' ignore it. An overloaded name would make GetMethod throw an ambiguity error.
    ''' </summary>
    Private Shared Sub Run(ByVal o As Object, ByVal name As String)
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function S(ByVal n As Integer) As String
        ' For example, S(375) reads String375, so an assertion compares with the same resource
        ' text the form loads, without repeating it here.
        Return WDay.My.Resources.Resources.ResourceManager.GetString("String" & n)
    End Function

    Private Shared Function Db(ByVal db_Name As String, ByVal sql As String) As String
        ' Turns the first value of the query into text, so several columns joined with || in SQL
        ' can be compared as one string.
        Return TestDb.Scalar(db_Name, sql).ToString()
    End Function

    <Fact>
    Public Sub The_user_card_and_the_log_owner_card_show_their_station()
        X_first_Call = "1AT5" : X_Call_Use = "IK/2AT7"
        ' With X_Anag 1, the card shows the station of X_first_Call, the first seeded row.
        X_Anag = 1
        Using c As New frm_Ana_U_L()
            c.Show()
            Assert.Equal("ANNA", c.lbl_Oper.Text)
            Assert.Equal("ITALY", c.lbl_coun_Rt.Text)
            Assert.Equal("RM", c.lbl_Pv_T.Text)
            Run(c, "btn_Usit_03_Click")
            ' The exit button disposes the form itself, so the Dispose that Using calls afterwards
            ' runs on a form that is already closed.
            Assert.True(c.IsDisposed)
        End Using
        ' The owner of the log in use is looked up by the call after the slash.
        X_Anag = 2
        ' With X_Anag 2, the call label holds only the part after the slash, while the title joins
        ' resource 375 with the whole call in use.
        Using c As New frm_Ana_U_L()
            c.Show()
            Assert.Equal("2AT7", c.lbl_Call_M1.Text)
            Assert.Equal(S(375) & " IK/2AT7", c.lbl_Tit_I.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_participants_list_filters_finds_a_call_and_hands_it_to_its_card()
        Using p As New frm_Partecip()
            p.Show()
            ' The grid starts with all three seeded stations.
            Assert.Equal(3, p.dgv_Part.Rows.Count)
            ' Checking a radio button filters the grid at once, with no search click, and one
            ' seeded station drops out.
            p.rdb_La.Checked = True
            Assert.Equal(2, p.dgv_Part.Rows.Count)
            p.rdb_all.Checked = True
            Assert.Equal(3, p.dgv_Part.Rows.Count)
            ' Operators beginning with the letters typed.
            Run(p, "lbl_Ope_D_Click")
            p.txt_Ope_P.Text = "MAR"
            p.btn_Find_P_Click(Nothing, EventArgs.Empty)
            Assert.Equal(1, p.dgv_Part.Rows.Count)
            ' The current cell is set as a real double-click would leave it, and the event
            ' arguments name the same cell.
            p.dgv_Part.CurrentCell = p.dgv_Part(0, 0)
            p.GetType().GetMethod("dgv_Part_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {p.dgv_Part, New DataGridViewCellEventArgs(0, 0)})
            Assert.Equal("2AT7", p.lbl_Staz.Text)
            Assert.Equal("N", p.lbl_Onor.Text)
            Assert.Equal("Y", p.lbl_Ie.Text)
            ' Modify is enabled once a station has been loaded into the card fields.
            Assert.True(p.btn_Mod.Enabled)
            Assert.Equal("2 AT 7", p.lbl_Pr.Text & " " & p.lbl_Ca.Text & " " & p.lbl_Un.Text)
            ' Prefix, club and operator together, then prefix, unit and operator: each box filled counts.
            p.txt_Pref.Text = "1" : p.txt_Club.Text = "A" : p.txt_Ope_P.Text = "PA"
            ' Prefix 1, a club starting with A and an operator starting with PA match one of the
            ' two prefix-1 stations.
            p.btn_Find_P_Click(Nothing, EventArgs.Empty)
            Assert.Equal(1, p.dgv_Part.Rows.Count)
            ' The club box is emptied and unit 5 is typed while PA stays. The prefix-1 unit-5
            ' station has a different operator, so no row matches, which shows that the filled
            ' boxes are combined.
            p.txt_Club.Text = "" : p.txt_Uni_L.Text = "5"
            p.btn_Find_P_Click(Nothing, EventArgs.Empty)
            Assert.Equal(0, p.dgv_Part.Rows.Count)
            ' A station an update line brings without M_F is listed too.
            TestDb.Scalar("Db_Gen.db", "INSERT INTO DIR_GEN (CALL,CLUB,PREFIX,UNIT,OPER) VALUES ('3AT4','AT',3,4,'LUIS')")
            ' Clear reloads the whole list, so the row added directly in the database appears even
            ' though its M_F is NULL.
            p.btn_Cle.PerformClick()
            Assert.Equal(4, p.dgv_Part.Rows.Count)
        End Using
    End Sub

    ' As frm_Wd_Log's card button opens it: keys set, the station found, then shown.
    <Fact>
    Public Sub The_card_from_the_log_changes_and_inserts_a_participant_and_refuses_a_short_operator()
        ' X_Modif True lets Save change the station that the search finds.
        X_Anag = 2 : X_Modif = True
        Using a As New frm_Anag()
            a.txt_Pref_I.Text = "2" : a.txt_Club_I.Text = "AT" : a.txt_Uni_I.Text = "7"
            a.btn_Find_M_Click(Nothing, EventArgs.Empty)
            a.Show()
            Assert.Equal("MARIE", a.txt_Oper_I.Text)
            ' A one-letter operator is refused: Save shows warning resource 23 and the database
            ' keeps the old operator.
            a.txt_Oper_I.Text = "M"
            Run(a, "btn_Salv_02_Click")
            Assert.Equal(S(23), a.lbl_Avvi_I.Text)
            Assert.Equal("MARIE", Db("Db_Gen.db", "SELECT OPER FROM DIR_GEN WHERE CALL = '2AT7'"))
            a.txt_Oper_I.Text = "MARIELLE" : a.txt_Gen_I.Text = "F"
            Run(a, "btn_Salv_02_Click")
        End Using
        ' Checked after the Using block, once the form is disposed, so the check reads only what
        ' Save wrote.
        Assert.Equal("MARIELLE F", Db("Db_Gen.db", "SELECT OPER || ' ' || M_F FROM DIR_GEN WHERE CALL = '2AT7'"))
        ' A station not in DIR_GEN is inserted with its operator and provinces; Save after Clear, before a search, stores nothing.
        X_Modif = False
        Using a As New frm_Anag()
            a.txt_Pref_I.Text = "1" : a.txt_Club_I.Text = "AT" : a.txt_Uni_I.Text = "77"
            a.btn_Find_M_Click(Nothing, EventArgs.Empty)
            a.Show()
            Assert.True(X_Insert)
            ' Italy has the single CQ zone 15.
            Assert.Equal(1, a.cmb_Zon.Items.Count)
            a.txt_Oper_I.Text = "D'ANGELO" : a.txt_Gen_I.Text = "M"
            ' The stored row shows the one transmission province copied into the national, Italian
            ' and WD transmission columns, next to the residence province.
            a.cmb_Pvre_I.Text = "RM" : a.cmb_Pvrt_I.Text = "MI"
            Run(a, "btn_Salv_02_Click")
            ' Clear empties the keys, so the Save that follows has no station and adds nothing:
            ' three seeded rows plus the one inserted give the count of 4.
            a.btn_Clear_I.PerformClick()
            a.txt_Oper_I.Text = "PIERO"
            Run(a, "btn_Salv_02_Click")
        End Using
        Assert.Equal("D'ANGELO RM MI MI MI", Db("Db_Gen.db", "SELECT OPER || ' ' || PROV_RES_SIG || ' ' || PROV_RTX_SIG_NAZ || ' ' || PROV_RTX_SIG_IT || ' ' || PROV_RTX_SIG_WD FROM DIR_GEN WHERE CALL = '1AT77'"))
        Assert.Equal("4", Db("Db_Gen.db", "SELECT COUNT(*) FROM DIR_GEN"))
    End Sub

    ' Opens the country window from the list's row of prefix pref by the list's handler (Modif. or the
    ' double-click), runs act on it while it is shown, then leaves it by its exit button.
    Private Shared Sub Country_From_List(ByVal l As frm_Elenco_Country, ByVal pref As Integer, ByVal handler As String, ByVal act As Action(Of frm_Modif_Country))
        ' If no row holds pref, row stays 0 and the first row is opened.
        Dim row As Integer
        For Each r As DataGridViewRow In l.dgv_Coun.Rows
            ' Cell 0 holds the prefix, and if two rows matched, the last one would win.
            If CInt(r.Cells(0).Value) = pref Then row = r.Index
        Next
        l.dgv_Coun.CurrentCell = l.dgv_Coun(0, row)
        Dim err As Exception = Nothing
        ' A Windows Forms timer ticks on this thread, so its tick can only run inside the message
        ' loop that the handler's call pumps.
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                ' The timer is stopped first, so act runs only once even if it
                                ' pumps messages itself.
                                tm.Stop()
                                Try
                                    act(F.frm_Modif_Country)
                                Catch ex As Exception
                                    err = ex
                                End Try
                                ' Exit runs even after a failure, so the window closes and the
                                ' handler's call can return.
                                Run(F.frm_Modif_Country, "btn_Uscit_Click")
                            End Sub
        tm.Start()
        l.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {l.dgv_Coun, New DataGridViewCellEventArgs(0, row)})
        tm.Dispose()
        If err IsNot Nothing Then Throw New Exception("In frm_Modif_Country", err)
    End Sub

    <Fact>
    Public Sub A_country_is_deleted_restored_and_changed()
        Using l As New frm_Elenco_Country()
            l.Show()
            Assert.Equal(S(378), l.Text)
            ' The fresh database holds eleven countries.
            Assert.Equal(11, l.dgv_Coun.RowCount)
            Country_From_List(l, 1, "dgv_Coun_CellDoubleClick",
                Sub(c)
                    Assert.Equal("ITALY", c.lbl_Cou_Name.Text)
                    ' Delete followed by Save writes PREF_DEL 'Y' at once, which is checked while
                    ' the window is still open.
                    Run(c, "btn_Del_Click")
                    Run(c, "btn_Sav_M_Click")
                    Assert.Equal("Y", Db("Db_Gen.db", "SELECT PREF_DEL FROM COUNTRY WHERE PREFIX = 1"))
                    ' Undelete clears the flag again before the new OM prefix is typed and saved.
                    ' The final query shows PREF_DEL back to 'N' and the CQ zone unchanged.
                    Run(c, "btn_Undel_Click")
                    Run(c, "btn_M04_Click")
                    c.txt_OM_Pref.Text = "I IK"
                    Run(c, "btn_Sav_M_Click")
                End Sub)
            ' The zone buttons act only once M has enabled them: CQ zone 2 added and made the default,
            ' ITU zone 7 made the default.
            Country_From_List(l, 20, "btn_Mod_Click",
                Sub(c)
                    Assert.Equal("UNITED STATES", c.lbl_Cou_Name.Text)
                    ' Clear puts back a continent and zones changed after M, and leaves Delete offered.
                    c.btn_M05.PerformClick()
                    c.cmb_Cont_S.SelectedItem = "EU"
                    c.btn_M02.PerformClick()
                    c.cmb_Zon_Cer.SelectedItem = "9"
                    c.btn_Add_Zon.PerformClick()
                    c.btn_Zon_Def.PerformClick()
                    c.btn_M03.PerformClick()
                    c.cmb_Itu.SelectedItem = "9"
                    c.btn_Itu_Ad.PerformClick()
                    c.btn_Itu_D.PerformClick()
                    ' Clear drops the continent and zones picked since the M buttons were pressed.
                    Run(c, "btn_Clear_Click")
                    Assert.Equal("NA NORTH AMERICA", c.cmb_Cont_S.Text & " " & c.lbl_Continent.Text)
                    ' These are the stored values: CQ zones 3,4,5 with default 5, and ITU zones
                    ' 6,7,8 with default 8.
                    Assert.Equal("3,4,5 5 6,7,8 8", c.lbl_Zone.Text & " " & c.lbl_Zon_Def.Text & " " & c.lbl_Itu.Text & " " & c.lbl_Itu_Def.Text)
                    Assert.True(c.btn_Del.Visible)
                    ' In the second pass, CQ zone 2 is added and made the default. ITU zone 7 is
                    ' already listed, so it is only made the default and ITU_ZONE stays 6,7,8.
                    c.btn_M02.PerformClick()
                    c.cmb_Zon_Cer.SelectedItem = "2"
                    c.btn_Add_Zon.PerformClick()
                    c.btn_Zon_Def.PerformClick()
                    c.btn_M03.PerformClick()
                    c.cmb_Itu.SelectedItem = "7"
                    c.btn_Itu_D.PerformClick()
                    Run(c, "btn_Sav_M_Click")
                End Sub)
            ' The grid is read again: row 6 is prefix 20, column 3 its CQ zones.
            Assert.Equal("3,4,5,2", l.dgv_Coun(3, 6).Value.ToString)
        End Using
        Assert.Equal("N I IK 15", Db("Db_Gen.db", "SELECT PREF_DEL || ' ' || OM_PREFIX || ' ' || ZONE_CQ FROM COUNTRY WHERE PREFIX = 1"))
        ' The continent stays NA because Clear undid the EU choice before the save.
        Assert.Equal("3,4,5,2 2 6,7,8 7 NA", Db("Db_Gen.db", "SELECT ZONE_CQ || ' ' || CQ_ZON_DEF || ' ' || ITU_ZONE || ' ' || ITU_DEF || ' ' || CONT_AT FROM COUNTRY WHERE PREFIX = 20"))
    End Sub

    <Fact>
    Public Sub Options_change_language_and_gradient_and_the_main_window_follows()
        ' These are the default instances, the same ones the main window reaches when it reloads
        ' the options.
        Dim o As frm_New_Opt = F.frm_New_Opt
        o.Show()
        o.rdb_Eng.Checked = True
        Run(o, "btn_M01_Click")
        o.cmb_Color.SelectedItem = "Y"
        ' Leaving with unsaved changes only warns.
        Run(o, "btn_Uscit_Click")
        ' With changes pending, Exit shows a second exit button instead of closing the form.
        Assert.True(o.btn_Uscit_1.Visible)
        Assert.False(o.IsDisposed)
        Run(o, "btn_Sav_Click")
        ' Save writes both the language and the gradient choice to OPTION_PROG.
        Assert.Equal("1000 Y", Db("Wd.db", "SELECT LANGUAGE || ' ' || COLOR_FORM FROM OPTION_PROG"))
        Run(o, "btn_Uscit_1_Click")
        ' The globals are cleared so the asserts below prove that Carica_Option reads them back
        ' from the database.
        X_Lang_V = 0 : X_Gradient = False
        Dim m As frm_Main = F.frm_Main
        m.Carica_Option()
        m.Assegna_Stringhe()
        Assert.True(X_Gradient)
        ' Assegna_Stringhe sets the Open button from resource 1303 once the language is reloaded.
        Assert.Equal(S(1303), m.btn_Apri.Text)
    End Sub

    <Fact>
    Public Sub The_volume_level_is_saved()
        Using v As New frm_Volume()
            v.Show()
            ' The level starts at 50, and one press of Increase adds 2, which gives the 52 stored
            ' below.
            Assert.Equal("50", v.lbl_Vol.Text)
            v.btn_Aumen_Click(Nothing, EventArgs.Empty)
            v.btn_Sav_Click(Nothing, EventArgs.Empty)
            ' Save closes the form by itself.
            Assert.True(v.IsDisposed)
        End Using
        Assert.Equal("52", Db("Wd.db", "SELECT VAL_AUDIO FROM OPTION_PROG"))
    End Sub

    <Fact>
    Public Sub Help_and_information_windows_open()
        Using i As New frm_Info_Pc()
            i.Show()
            Assert.StartsWith("Cpu N. = ", i.rtb_Info.Text)
            ' No CHM viewer here: F1 reaches Help.ShowHelp, which does nothing under Mono.
            Apre_CHM("Introduzione.htm", i)
        End Using
        Using u As New frm_Indir_Ut()
            u.Show()
            ' The grid shows two address rows.
            Assert.Equal(2, u.dgv_Ind.Rows.Count)
            u.dgv_Ind.CurrentCell = u.dgv_Ind(0, 1)
            u.GetType().GetMethod("dgv_Ind_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u, {u.dgv_Ind, New DataGridViewCellEventArgs(0, 1)})
            ' Clicking the second grid row shows the same address as the second WEB_ADDRESS_1 row
            ' by WEB_ORD.
            Assert.Equal(Db("Db_Gen.db", "SELECT WEB_ADD_00 FROM WEB_ADDRESS_1 ORDER BY WEB_ORD LIMIT 1 OFFSET 1"), u.lbl_Site.Text)
        End Using
        Using h As New frm_Mini_Help()
            h.Show()
            ' The help grid has one row for each KEY_HELP row.
            Assert.Equal(CInt(TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM KEY_HELP")), h.dgv_Help.Rows.Count)
        End Using
        Using a As New frm_Avvisi()
            a.Show()
            Assert.Equal(S(476), a.lbl_Avv_Avv.Text)
        End Using
    End Sub
End Class
