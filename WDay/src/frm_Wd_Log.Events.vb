Imports System.Data.SqlServerCe

''' <summary>
''' Event handlers of the logging window and the helpers they need: the SQL slots, the position in
''' POS_FORM, the strings, the directory lookup and the switch between paired logs.
''' </summary>
Partial Public Class frm_Wd_Log
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values of the statement built last by Crea_sSQL; Carica_Parametri binds them to cmd.
    ''' </summary>
    Dim X_Par As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Filled by Legge_Dir from ABIL_SOSPESA and ABIL_WD. In btn_Find_Click, a "Y" here or an "N"
    ''' in X_Ab_Wd stops the contact from being saved.
    ''' </summary>
    Dim X_Ab_So As String = ""
    Dim X_Ab_Wd As String = ""
    ''' <summary>
    ''' ID_LOG of the paired log that Cambia_Log puts in use.
    ''' </summary>
    Dim X_Log_Sel As Integer

#Region "Eventi Form"

    Private Sub frm_Wd_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The position is saved before con_W is disposed. The windows opened from here close with
        ' it, and the main clock runs again in case the date panel had stopped it.
        Salva_Pos()
        If Form_Stato("frm_Situa_Point") Then frm_Situa_Point.btn_Esc_Click(sender, e)
        If Form_Stato("frm_Situa_Coun") Then frm_Situa_Coun.btn_Esc_Click(sender, e)
        If Form_Stato("frm_Situa_Qso") Then frm_Situa_Qso.btn_Exi_Click(sender, e)
        If Form_Stato("frm_Mini_Help") Then frm_Mini_Help.btn_Chiudi_Click(sender, e)
        ' Cleared together with the situation windows closed above.
        X_Situa_open = False
        frm_Main.tim_Clock.Enabled = True
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Wd_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only btn_Uscit_Click (button, F2 or the File menu) sets X_Esci; a Windows shutdown is let through.
        If X_Esci = False AndAlso e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    Private Sub frm_Wd_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F3, F4 and F9 act only when their button is visible (and, for Save, enabled), so the
        ' keys follow the state that btn_Find_Click and btn_Clear_Click leave. F5 and F6 do
        ' nothing.
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                ' The page of this form comes from PAGINE_HELP through its form number.
                Help_Page(X_Form_Num, 1)
                Apre_CHM(X_Fil_Guid, Me)
            Case Keys.F2
                btn_Uscit_Click(sender, e)
            Case Keys.F3
                If btn_Inserim.Visible = True Then btn_Inserim_Click(sender, e)
            Case Keys.F4
                If btn_Agg.Visible = True Then btn_Agg_Click(sender, e)
            Case Keys.F5
                Exit Select
            Case Keys.F6
                Exit Select
            Case Keys.F7
                tsm_Punti_Click(sender, e)
            Case Keys.F8
                Situazione(sender, e)
            Case Keys.F9
                If btn_Sav.Visible = True And btn_Sav.Enabled = True Then btn_Sav_Click(sender, e)
            Case Keys.F10
                ' F10 to F12 switch to the paired log held in X_Key_F10 to X_Key_F12. A key with
                ' value 0 does nothing in Cambia_Log.
                tsm_Log1_Click(sender, e)
            Case Keys.F11
                tsm_Log2_Click(sender, e)
            Case Keys.F12
                tsm_log3_Click(sender, e)
            Case Keys.Escape
                ' Escape runs Clear and drops the contact being entered.
                btn_Clear_Click(sender, e)
            Case e.Control And e.Shift And Keys.Up
                frm_Volume.btn_Aumen_Click(sender, e)
            Case e.Control And e.Shift And Keys.Down
                frm_Volume.btn_Meno_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' The combos are filled before btn_Clear_Click sets their preferred values, and the grid and
    ''' score before the form is shown.
    ''' </summary>
    Private Sub frm_Wd_Log_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Legge_Pos()
        Assegna_Stringhe()
        ' The title is the translated caption followed by the year in use, with Str's leading
        ' space trimmed.
        lbl_Title.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(42 + X_Lang_V))) & " " & Trim(Str(X_Anno_Use))
        lbl_Log.Text = X_Log_Name_Use
        If X_Internet = True Then
            tst_Internet.Image = My.Resources.Resources.Ok_Int_01
        Else
            tst_Internet.Image = My.Resources.Resources.No_Int_01
        End If
        If X_Fuori_Term = "N" Then
            ' X_Fuori_Term "N" shows the green light, and any other value the red one. The same
            ' value is stored in COLL_FT for each saved contact.
            tss_Ok.Image = CType(My.Resources.ResourceManager.GetObject("Verde_2"), Image)
        Else
            tss_Ok.Image = CType(My.Resources.ResourceManager.GetObject("Rosso_2"), Image)
        End If
        ' Pairing management is offered only when X_Multilog is on. tsm_Gest_Abb_Click checks it
        ' again.
        tsm_Gest_Abb.Enabled = X_Multilog
        Carica_Cmb()
        Controllo_Multilog()
        Show_Data()
        Aggiorna_Situa()
        ' Calls the tick handler once so lbl_Data holds the current UTC date and time before the
        ' timer's first tick. The QSO insert reads its date and time from lbl_Data.
        tim_Clok_Tick(sender, e)
        btn_Clear_Click(sender, e)
    End Sub

    Private Sub frm_Wd_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        ' The dialogs opened from this window read these to open over it, and the key help beside
        ' it.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        X_Mod_Pos_X = Me.Location.X
        X_Mod_Pos_Y = Me.Location.Y
        ' The help window opens at this window's right edge. For example, Left 100 and Width 800
        ' give 900.
        X_Help_Pos_X = Me.Location.X + Me.Width
        X_Help_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Wd_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Using brush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Cyan, Color.Azure)
                ' Drawn only when X_Gradient is on, from top to bottom over the whole client size.
                e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub

    Private Sub frm_Wd_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Repaints at the new size so the gradient fills the whole window.
        Me.Invalidate()
    End Sub

    Private Sub tim_Clok_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Clok.Tick
        ' Data_Time_Utc refreshes X_Dat_Utc and X_Time_Utc. While this timer runs, lbl_Data, and
        ' so the saved QSO time, follows the clock.
        Data_Time_Utc()
        sts_Time.Text = X_Dat_Utc & " " & X_Time_Utc
        lbl_Data.Text = X_Dat_Utc & " " & X_Time_Utc
    End Sub

    ''' <summary>
    ''' One-shot: hides the notice that dgv_Log_CellClick shows for three seconds.
    ''' </summary>
    Private Sub tim_Avv_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Avv_2.Tick
        ' Turning the timer off inside its own tick makes the notice disappear once, after a
        ' single interval.
        tim_Avv_2.Enabled = False
        lbl_Avvi.Visible = False
    End Sub

#End Region

#Region "Pulsanti"

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        ' Set before Close so FormClosing allows it.
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Looks up the call typed in prefix, club and unit. In order: deleted prefix, duplicate in
    ''' this log, own call, then the directory. A call missing from DIR_GEN offers insert (F3) and
    ''' data update (F4); a suspended or not enabled one cannot be saved. On success the call is
    ''' locked behind lbl_Call_M until Clear and the received progressive is asked.
    ''' </summary>
    Public Sub btn_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find.Click
        Dim X_Call As String
        Dim X_Len As Integer

        lbl_Avvi.Visible = False
        ' All three parts are required. Otherwise the caret goes back to the prefix.
        If txt_Pre_N.TextLength = 0 Or txt_Club.TextLength = 0 Or txt_Unit.TextLength = 0 Then
            txt_Pre_N.Focus()
            Exit Sub
        End If
        ' Controllo_Prefix reports a bad prefix through X_Error and a deleted one through
        ' X_Pref_Del.
        Controllo_Prefix()
        If X_Error Then
            txt_Pre_N.Focus()
            Exit Sub
        End If
        If X_Pref_Del = "Y" Then
            lbl_Avvi.Visible = True
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(575 + X_Lang_V))) & "-" & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
            txt_Pre_N.Focus()
            Exit Sub
        End If
        ' Trimmed parts joined with no separator. For example, "12/3", "AT" and "5" give
        ' "12/3AT5", which is what lbl_Call_M shows.
        X_Call = Trim(txt_Pre_N.Text) & Trim(txt_Club.Text) & Trim(txt_Unit.Text)
        X_Dupe = False
        ' Legge_Log reports through X_Error. Here a set flag is taken as a duplicate: X_Dupe is
        ' set and Save stays off.
        Legge_Log()
        If X_Error Then
            X_Dupe = True
            lbl_Avvi.Visible = True
            btn_Sav.Enabled = False
            txt_Pre_N.Focus()
            Exit Sub
        End If
        ' The call is refused when the own call appears anywhere inside it, not only as an exact
        ' match.
        If InStr(X_Call, X_Call_Use) <> 0 Then
            lbl_Avvi.Visible = True
            lbl_Avvi.BackColor = Color.Yellow
            lbl_Avvi.ForeColor = Color.Red
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(102 + X_Lang_V)))
            txt_Pre_N.Focus()
            Exit Sub
        End If
        ' With a stroke the directory key is the part after "/" plus club and unit: "12/3" with
        ' club AT and unit 5 gives "3AT5" and prefix stroke 3.
        If X_Stroke Then
            X_Len = txt_Pre_N.TextLength - X_Rice_pos
            X_Rice_New = txt_Pre_N.Text.Substring(X_Rice_pos, X_Len) & Trim(txt_Club.Text) & Trim(txt_Unit.Text)
            X_Pref_Str = CInt(txt_Pre_N.Text.Substring(X_Rice_pos, X_Len))
        Else
            X_Rice_New = X_Call
            ' Without a stroke, the whole prefix is the stroke prefix. For example, "12" gives 12.
            X_Pref_Str = CInt(txt_Pre_N.Text)
        End If
        ' Looks up X_Rice_New, so a stroke call is searched without its country part.
        Legge_Dir()
        If X_Error Then
            lbl_Avvi.Visible = True
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(192 + X_Lang_V)))
            btn_Mod_Anag.Visible = False
            ' A call missing from the directory can be inserted (F3) or fetched by update (F4),
            ' but not saved.
            btn_Inserim.Visible = True
            btn_Agg.Visible = True
            btn_Sav.Enabled = False
            txt_Pre_N.Focus()
            Exit Sub
        End If
        ' Legge_Dir has just filled lbl_Gen from M_F, so the picture matches the operator found.
        Lady(lbl_Gen.Text)
        If X_Ab_So = "Y" Or X_Ab_Wd = "N" Then
            lbl_Avvi.Visible = True
            lbl_Avvi.BackColor = Color.Yellow
            lbl_Avvi.ForeColor = Color.Red
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(586 + X_Lang_V)))
            btn_Sav.Enabled = False
            txt_Pre_N.Focus()
            Exit Sub
        End If
        Controllo_News()
        ' From here the call is locked: the three boxes are hidden behind lbl_Call_M, and Find
        ' stays off until Clear.
        btn_Find.Enabled = False
        lbl_Call_M.Text = X_Call
        lbl_Call_M.Visible = True
        txt_Pre_N.Visible = False
        txt_Club.Visible = False
        txt_Unit.Visible = False
        btn_Inserim.Visible = False
        btn_Agg.Visible = False
        btn_Mod_Anag.Visible = True
        btn_Sav.Visible = True
        btn_Sav.Enabled = True
        txt_Prog_R.Enabled = True
        txt_Prog_R.Focus()
    End Sub

    ''' <summary>
    ''' Saves the contact found by btn_Find_Click, or, after btn_Del_Click, deletes the last one.
    ''' </summary>
    Private Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click
        lbl_Avvi.Visible = False
        ' X_Annul comes from btn_Del_Click. The delete path skips Controllo_Errori and the
        ' new-contact steps.
        If X_Annul Then
            Salva_Ann_Qso()
            X_Annul = False
        Else
            ' Controllo_Errori sets X_Error and X_Err_Num. Numbers 1 to 4 each pick their message,
            ' and only 1 sends the caret back to the received progressive.
            Controllo_Errori()
            If X_Error Then
                Select Case X_Err_Num
                    Case 1
                        lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(104 + X_Lang_V)))
                        txt_Prog_R.Focus()
                    Case 2
                        lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                    Case 3
                        lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(371 + X_Lang_V)))
                    Case 4
                        lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                End Select
                lbl_Avvi.Visible = True
                Exit Sub
            End If
            ' Refreshes X_Dat_Utc and X_Time_Utc for DAT_MOD and DAT_TIM. The QSO's own date and
            ' time come from lbl_Data, which the date panel may have set differently.
            Data_Time_Utc()
            Salva_Qso()
        End If
        ' Both paths end the same way: the grid, score and situation windows reload and the entry
        ' fields reset.
        X_Backup = True
        Show_Data()
        Aggiorna_Situa()
        btn_Clear_Click(sender, e)
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Resets the edit, delete and duplicate flags, so a half-done operation never carries over
        ' to the next call.
        X_Mod_Log = False
        X_Annul = False
        X_Dupe = False
        lbl_Avvi.Visible = False
        lbl_Avvi.BackColor = Color.White
        lbl_Avvi.ForeColor = Color.Blue
        txt_Pre_N.Text = ""
        ' The club box starts with the preferred club. With "AT", Enter in the prefix box goes
        ' straight to the unit.
        txt_Club.Text = X_Pref_Clu
        txt_Unit.Text = ""
        txt_Pre_N.Visible = True
        txt_Club.Visible = True
        txt_Unit.Visible = True
        lbl_Call_M.Visible = False
        lbl_Call_M.Text = ""
        txt_Prog_R.Text = ""
        txt_Prog_R.Enabled = False
        lbl_Prog_I.Visible = True
        ' Shows X_Log_Prog, the progressive that the next save stores as PROG_INV.
        lbl_Prog_I.Text = Trim(Str(X_Log_Prog))
        lbl_Prog_Mod.Visible = False
        lbl_Prog_Mod.Text = ""
        lbl_Oper_L.Text = ""
        lbl_Gen.Text = ""
        lbl_Coun_L.Text = ""
        lbl_Cq_Z.Text = ""
        lbl_Itu.Text = ""
        lbl_Cq_C.Text = ""
        lbl_Desc_Contin.Text = ""
        lbl_AT_N.Text = ""
        lbl_Id_Qso.Text = ""
        pic_Coll.Image = Nothing
        Lady("")
        tst_New_cou.BackColor = Color.DimGray
        btn_Find.Enabled = True
        btn_Cambia_Data.Enabled = True
        btn_Sav.Visible = True
        btn_Sav.Enabled = False
        btn_Mod.Visible = False
        btn_Del.Visible = False
        btn_Mod_Anag.Visible = False
        btn_Inserim.Visible = False
        btn_Agg.Visible = False
        pan_Time.Visible = False
        ' Mode and report go back to their preferred values, so the combos must be filled first
        ' (Load calls Carica_Cmb earlier).
        cmb_Mode.Text = X_Pref_Mod
        cmb_R.Text = X_Pref_R
        cmb_S.Text = X_Pref_S
        ' Both clocks restart, so a date chosen on the panel applies to one contact only.
        frm_Main.tim_Clock.Enabled = True
        tim_Clok.Enabled = True
        dgv_Log.ClearSelection()
        txt_Pre_N.Focus()
    End Sub

    ''' <summary>
    ''' Opens the QSO picked in the grid; dgv_Log_CellClick has already passed its row to
    ''' frm_Modif_Log.
    ''' </summary>
    Private Sub btn_Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mod.Click
        ' X_Mod_Log is set only when a row was picked and cleared by Clear, so the button acts
        ' only on a picked QSO.
        If X_Mod_Log = False Then Exit Sub
        frm_Modif_Log.ShowDialog()
        Show_Data()
        Aggiorna_Situa()
        btn_Clear_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Only arms the deletion of the last QSO; Save carries it out.
    ''' </summary>
    Private Sub btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del.Click
        X_Annul = True
        ' With Find off, no new search can start while the deletion is armed. Clear disarms it.
        btn_Find.Enabled = False
        lbl_Avvi.Visible = True
        ' lbl_Prog_Mod names the QSO. Crea_sSQL slot 6 deletes the row whose ID_COL is in
        ' lbl_Id_Qso.
        lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V))) & " Qso " & lbl_Prog_Mod.Text & ChrW(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
        btn_Sav.Visible = True
        btn_Sav.Enabled = True
    End Sub

    Private Sub btn_Agg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Agg.Click
        frm_Aggior_Auto.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the date panel and stops both clocks so that lbl_Data keeps the chosen date.
    ''' </summary>
    Private Sub btn_Cambia_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cambia_Data.Click
        ' Works as a toggle. A second press closes the panel and restarts both clocks without
        ' changing the date.
        If pan_Time.Visible = True Then
            frm_Main.tim_Clock.Enabled = True
            tim_Clok.Enabled = True
            pan_Time.Visible = False
        Else
            frm_Main.tim_Clock.Enabled = False
            tim_Clok.Enabled = False
            ' lbl_Data stays blank until btn_Ch_Click fills it.
            lbl_Data.Text = ""
            pan_Time.Visible = True
            cmb_Date.Focus()
        End If
    End Sub

    ''' <summary>
    ''' With a date picked, lbl_Data shows it with the chosen time; otherwise the clocks run again.
    ''' </summary>
    Private Sub btn_Ch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ch.Click
        pan_Time.Visible = False
        ' "Select Date" is the combo's unpicked text. For example, hour 14 and minutes 30 give
        ' "<date> 14:30:00", which the insert splits at the space.
        If cmb_Date.Text <> "Select Date" Then
            lbl_Data.Text = cmb_Date.Text & " " & cmb_Ora.Text & ":" & cmb_Time.Text & ":00"
        Else
            frm_Main.tim_Clock.Enabled = True
            tim_Clok.Enabled = True
        End If
    End Sub

#End Region

#Region "Menu"

    Private Sub tsm_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Esci.Click
        btn_Uscit_Click(sender, e)
    End Sub

    Private Sub tsm_Log1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Log1.Click
        Cambia_Log(X_Key_F10)
    End Sub

    Private Sub tsm_Log2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Log2.Click
        Cambia_Log(X_Key_F11)
    End Sub

    Private Sub tsm_log3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_log3.Click
        Cambia_Log(X_Key_F12)
    End Sub

    Private Sub tsm_Gest_Abb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Gest_Abb.Click
        ' Guards the menu entry too, in case X_Multilog changed after Load.
        If X_Multilog = False Then Exit Sub
        frm_Gest_Mult_Log.ShowDialog()
        ' Reloads the pairings changed in the dialog before Controllo_Multilog shows them.
        frm_Main.Legge_Abbin()
        Controllo_Multilog()
    End Sub

    Private Sub tsm_Punti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Punti.Click
        frm_Situa_Point.Show()
    End Sub

    Private Sub tsm_Count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Count.Click
        frm_Situa_Coun.Show()
    End Sub

    Private Sub tsm_Q_Lady_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Q_Lady.Click
        Apri_Situa_Qso(1)
    End Sub

    Private Sub tsm_Q_Hunt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Q_Hunt.Click
        Apri_Situa_Qso(2)
    End Sub

    Private Sub tsm_Q_Ann_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Q_Ann.Click
        Apri_Situa_Qso(3)
    End Sub

    Private Sub tsm_Option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Option.Click
        frm_New_Opt.ShowDialog()
        ' Options are reloaded and strings reassigned because the dialog may have changed the
        ' language or gradient. Refresh repaints the background.
        frm_Main.Carica_Option()
        Me.Refresh()
        Assegna_Stringhe()
        Controllo_Multilog()
    End Sub

    Private Sub tsm_Audio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Audio.Click
        frm_Volume.ShowDialog()
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        ' X_Back_Man is set only while the manual backup dialog is open.
        X_Back_Man = True
        frm_Backup.ShowDialog()
        X_Back_Man = False
    End Sub

    Private Sub GuidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuidaToolStripMenuItem.Click
        If X_Lang_V = 0 Then
            Apre_CHM("Introduzione.htm", Me)
        Else
            Apre_CHM("Introduction.htm", Me)
        End If
    End Sub

    ''' <summary>
    ''' The key list opens beside this window (X_Help_Pos_X/Y, set in LocationChanged).
    ''' </summary>
    Private Sub tsm_M_Guid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_M_Guid.Click
        frm_Mini_Help.Show()
    End Sub

    Private Sub tsm_Inf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsm_Inf.Click
        frm_Init.ShowDialog()
    End Sub

#End Region

#Region "Campi"

    ''' <summary>
    ''' Digits only, no leading zero; one "/" (or "\") after the first digit marks a stroke. A
    ''' letter moves to the club box, and Enter skips the club box when it already reads "AT".
    ''' </summary>
    Private Sub txt_Pre_N_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pre_N.KeyPress
        ' Upper case first, so one range (65 to 90) catches every letter.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        ' A leading "0" is dropped, so the prefix never starts with zero.
        If e.KeyChar = "0" And txt_Pre_N.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            If txt_Pre_N.TextLength > 0 Then
                If txt_Club.Text = "AT" Then
                    txt_Unit.Focus()
                Else
                    txt_Club.Focus()
                End If
            End If
        ElseIf X_KeyAscii = 8 And txt_Pre_N.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            ' A backslash (92) becomes a slash (47).
            If X_KeyAscii = 92 Then X_KeyAscii = 47
            If X_KeyAscii = 47 Then
                ' A slash is refused as the first character and when X_Stroke already marks one.
                If txt_Pre_N.TextLength = 0 Or X_Stroke = True Then X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii > 64 And X_KeyAscii < 91 Then
                If txt_Pre_N.TextLength > 0 Then
                    txt_Club.Text = Chr(X_KeyAscii)
                    txt_Club.Focus()
                End If
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii > 47 And X_KeyAscii < 58 Then
                e.KeyChar = Chr(X_KeyAscii)
            Else
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            End If
        End If
    End Sub

    Private Sub txt_Pre_N_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Pre_N.KeyDown
        FuncKeysModule(e.KeyCode)
    End Sub

    Private Sub txt_Pre_N_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pre_N.LostFocus
        ' Checks again on leaving the box, so a bad prefix shows before the search.
        Controllo_Prefix()
    End Sub

    ''' <summary>
    ''' Splits off the country prefix (the part before "/"), shows its country and flag image "_"
    ''' plus the prefix, and keeps X_Rice_pos and X_Stroke for btn_Find_Click and btn_Inserim_Click.
    ''' </summary>
    Private Sub txt_Pre_N_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Pre_N.TextChanged
        ' Contr_Zero reports the text in X_Err_Zero and gives the replacement in X_value_Z.
        ' Setting Text raises this handler again, hence the Exit.
        Contr_Zero(txt_Pre_N.Text)
        If X_Err_Zero Then
            X_Err_Zero = False
            txt_Pre_N.Text = X_value_Z
            Exit Sub
        End If
        If InStr(txt_Pre_N.Text, "/") <> 0 Then
            ' InStr is 1-based, so X_Rice_pos is the slash's index plus one, which as a 0-based
            ' Substring start points just past it. For example, "12/3" gives 3, country "12" and
            ' stroke part "3".
            X_Rice_pos = InStr(1, txt_Pre_N.Text, "/", CompareMethod.Text)
            X_Stroke = True
            X_Rice_Cou = txt_Pre_N.Text.Substring(0, X_Rice_pos - 1)
        Else
            X_Rice_pos = 0
            X_Stroke = False
            X_Rice_Cou = txt_Pre_N.Text
        End If
        lbl_Coun_L.Text = ""
        If Len(X_Rice_Cou) > 0 Then
            Legge_Country()
            ' Loads the resource named "_" plus the country prefix. A name with no resource gives
            ' Nothing and no image.
            pic_Coll.Image = My.Resources.Resources.ResourceManager.GetObject("_" & X_Rice_Cou)
        Else
            pic_Coll.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The caret goes to the end, after a letter pushed in from the prefix box.
    ''' </summary>
    Private Sub txt_Club_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club.GotFocus
        txt_Club.SelectionLength = 0
        txt_Club.SelectionStart = txt_Club.TextLength
    End Sub

    Private Sub txt_Club_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Club.KeyDown
        FuncKeysModule(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Letters only; a digit from 1 to 9 after a letter starts the unit box.
    ''' </summary>
    Private Sub txt_Club_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club.KeyPress
        ' Upper case, as in the prefix box.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If X_KeyAscii = 13 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            If txt_Club.TextLength > 0 Then txt_Unit.Focus()
        ElseIf X_KeyAscii = 8 And txt_Club.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 64 And X_KeyAscii < 91 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 48 And X_KeyAscii < 58 And txt_Club.TextLength > 0 Then
            txt_Unit.Text = Chr(X_KeyAscii)
            txt_Unit.Focus()
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    Private Sub txt_Club_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Club.TextChanged
        ' A club of "AT" marks the contact as AT.
        If txt_Club.Text = "AT" Then
            lbl_AT_N.Text = "A"
        Else
            lbl_AT_N.Text = "N"
        End If
    End Sub

    Private Sub txt_Unit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Unit.GotFocus
        txt_Unit.SelectionLength = 0
        txt_Unit.SelectionStart = txt_Unit.TextLength
    End Sub

    Private Sub txt_Unit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Unit.KeyDown
        FuncKeysModule(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Digits only, no leading zero. Enter on a filled box starts the search.
    ''' </summary>
    Private Sub txt_Unit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Unit.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        ' A leading "0" is dropped, as in the prefix box.
        If e.KeyChar = "0" And txt_Unit.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            ' Enter searches only with a unit typed and Find enabled. After a successful find,
            ' Find is off, so Enter does nothing.
            If txt_Unit.TextLength > 0 And btn_Find.Enabled = True Then btn_Find_Click(sender, e)
        ElseIf X_KeyAscii = 8 And txt_Unit.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 47 And X_KeyAscii < 58 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    Private Sub txt_Prog_R_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Prog_R.KeyDown
        FuncKeysModule(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Digits only, no leading zero. Enter moves to Save.
    ''' </summary>
    Private Sub txt_Prog_R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Prog_R.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Prog_R.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            ' Enter only moves the focus to Save. Enter on the focused button then clicks it.
            If txt_Prog_R.TextLength > 0 And btn_Sav.Enabled = True Then btn_Sav.Focus()
        ElseIf X_KeyAscii = 8 And txt_Prog_R.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 47 And X_KeyAscii < 58 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    Private Sub txt_Prog_R_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Prog_R.TextChanged
        ' Same zero check as the prefix box. The replacement re-raises this handler, which then
        ' finds nothing to change.
        Contr_Zero(txt_Prog_R.Text)
        If X_Err_Zero Then
            X_Err_Zero = False
            txt_Prog_R.Text = X_value_Z
        End If
    End Sub

    ''' <summary>
    ''' Typed characters are discarded, so mode and report come only from the lists.
    ''' </summary>
    Private Sub cmb_Mode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Mode.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub cmb_R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_R.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub cmb_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_S.KeyPress
        e.KeyChar = Chr(0)
    End Sub

#End Region

#Region "Procedure"

    ''' <summary>
    ''' Builds statement X_Sc into sSQL(X_Sc) and its values into X_Par; the caller binds them with
    ''' Carica_Parametri after creating cmd. Slots 0, 2, 4, 5, 6, 8, 13 and 14 to 17 use con_W,
    ''' slots 3 and 5 con_D.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        ' Cleared first, so a value from the previous statement is never bound to this one. Slots
        ' 14 and 17 add no values.
        X_Par.Clear()
        Select Case X_Sc
            Case 0  ' Griglia del log in uso: 19 colonne nell'ordine di Show_Data
                sSQL(0) = "SELECT PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,GEN_OPE,COUNTRY_COL,DATA_COL,TIME_COL,"
                sSQL(0) &= "QSO_RST,QSO_MODE,QSO_BAND,CQ_ZONE,ITU_ZON,AT_CONT,CONT_DESC,COL_ANN,DATA_ANN,AT_NOAT,ID_COL "
                sSQL(0) &= "FROM LOG_WD "
                sSQL(0) &= "WHERE CALL_USER = @CALL_USER "
                sSQL(0) &= "AND ANNO_LOG = @ANNO_LOG "
                sSQL(0) &= "AND NUM_LOG = @NUM_LOG "
                sSQL(0) &= "ORDER BY PROG_INV"
                X_Par.Add("@CALL_USER", X_Call_Use)
                X_Par.Add("@ANNO_LOG", X_Anno_Use)
                X_Par.Add("@NUM_LOG", X_N_Log_Use)
            Case 2  ' Salva Qso
                ' Splits at spaces. Index 0 is the date and the last element is the time.
                Dim X_Dt() As String = Split(Trim(lbl_Data.Text), " ")
                sSQL(2) = "INSERT INTO LOG_WD (PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,GEN_OPE,COUNTRY_COL,DATA_COL,TIME_COL,"
                sSQL(2) &= "COL_ANN,DATA_ANN,ANNO_LOG,CALL_USER,NAME_USER,PROV_USER_SIG,NUM_LOG,DAT_TIM,DAT_MOD,COD_MOD,"
                sSQL(2) &= "POINT_COL,NU_MOD,COLL_FT,PREFIX_COL,CLUB_COL,UNIT_COL,LOG_IMP_NUM,GEN_USE,STROKE,PREFIX_STROKE,"
                sSQL(2) &= "QSO_RST,QSO_MODE,QSO_BAND,CQ_ZONE,AT_CONT,CONT_DESC,AT_NOAT,ITU_ZON) VALUES ("
                sSQL(2) &= "@PROG_INV,@PROG_RIC,@CALL_COL,@NOME_OPER,@GEN_OPE,@COUNTRY_COL,@DATA_COL,@TIME_COL,"
                sSQL(2) &= "@COL_ANN,@DATA_ANN,@ANNO_LOG,@CALL_USER,@NAME_USER,@PROV_USER_SIG,@NUM_LOG,@DAT_TIM,@DAT_MOD,@COD_MOD,"
                sSQL(2) &= "@POINT_COL,@NU_MOD,@COLL_FT,@PREFIX_COL,@CLUB_COL,@UNIT_COL,@LOG_IMP_NUM,@GEN_USE,@STROKE,@PREFIX_STROKE,"
                sSQL(2) &= "@QSO_RST,@QSO_MODE,@QSO_BAND,@CQ_ZONE,@AT_CONT,@CONT_DESC,@AT_NOAT,@ITU_ZON)"
                ' The progressive sent, as shown in lbl_Prog_I.
                X_Par.Add("@PROG_INV", X_Log_Prog)
                ' CInt throws on empty or non-numeric text. The key filter admits digits only.
                X_Par.Add("@PROG_RIC", CInt(txt_Prog_R.Text))
                X_Par.Add("@CALL_COL", Trim(txt_Pre_N.Text) & Trim(txt_Club.Text) & Trim(txt_Unit.Text))
                X_Par.Add("@NOME_OPER", Trim(lbl_Oper_L.Text))
                X_Par.Add("@GEN_OPE", Trim(lbl_Gen.Text))
                X_Par.Add("@COUNTRY_COL", Trim(lbl_Coun_L.Text))
                ' lbl_Data holds "dd/MM/yyyy HH:mm:ss", from the clock or from the date panel.
                X_Par.Add("@DATA_COL", X_Dt(0))
                X_Par.Add("@TIME_COL", X_Dt(X_Dt.Length - 1))
                X_Par.Add("@COL_ANN", "N")
                X_Par.Add("@DATA_ANN", "")
                X_Par.Add("@ANNO_LOG", X_Anno_Use)
                X_Par.Add("@CALL_USER", X_Call_Use)
                X_Par.Add("@NAME_USER", X_Name_Use)
                X_Par.Add("@PROV_USER_SIG", X_Prov_Rtx_Use)
                X_Par.Add("@NUM_LOG", X_N_Log_Use)
                X_Par.Add("@DAT_TIM", Trim(X_Time_Utc))
                X_Par.Add("@DAT_MOD", Trim(X_Dat_Utc))
                ' "N" means no change codes yet, as frm_Modif_Log reads it.
                X_Par.Add("@COD_MOD", "N")
                X_Par.Add("@POINT_COL", X_Point_Qso)
                X_Par.Add("@NU_MOD", 0)
                X_Par.Add("@COLL_FT", X_Fuori_Term)
                ' The country part before the slash. For example, "12/3" stores 12, and
                ' PREFIX_STROKE below stores 3.
                X_Par.Add("@PREFIX_COL", CInt(X_Rice_Cou))
                X_Par.Add("@CLUB_COL", Trim(txt_Club.Text))
                X_Par.Add("@UNIT_COL", CInt(txt_Unit.Text))
                X_Par.Add("@LOG_IMP_NUM", 0)
                X_Par.Add("@GEN_USE", X_Gen_Use)
                X_Par.Add("@STROKE", If(X_Stroke, "Y", "N"))
                X_Par.Add("@PREFIX_STROKE", X_Pref_Str)
                ' Reports are joined with a dash. For example, "5" and "9" give "5-9".
                X_Par.Add("@QSO_RST", Trim(cmb_R.Text) & "-" & Trim(cmb_S.Text))
                X_Par.Add("@QSO_MODE", Trim(cmb_Mode.Text))
                X_Par.Add("@QSO_BAND", Trim(lbl_Band.Text))
                X_Par.Add("@CQ_ZONE", Trim(lbl_Cq_Z.Text))
                ' lbl_Cq_C holds DIR_GEN's AT_CONT value, filled by Legge_Dir.
                X_Par.Add("@AT_CONT", Trim(lbl_Cq_C.Text))
                X_Par.Add("@CONT_DESC", Trim(lbl_Desc_Contin.Text))
                X_Par.Add("@AT_NOAT", Trim(lbl_AT_N.Text))
                X_Par.Add("@ITU_ZON", Trim(lbl_Itu.Text))
            Case 3  ' Legge Dir_Gen
                sSQL(3) = "SELECT * FROM DIR_GEN WHERE CALL = @CALL"
                X_Par.Add("@CALL", X_Rice_New)
            Case 4  ' Progressivo del log in uso
                sSQL(4) = "UPDATE ELENCO_LOG SET PROG_LOG = @PROG_LOG WHERE ID_LOG = @ID_LOG"
                X_Par.Add("@PROG_LOG", X_Log_Prog)
                X_Par.Add("@ID_LOG", X_Id_Log_Use)
            Case 5  ' Legge Country
                sSQL(5) = "SELECT * FROM COUNTRY WHERE PREFIX = @PREFIX"
                ' Val, unlike the CInt of slots 2 and 13, turns an empty or non-numeric prefix
                ' into 0 instead of throwing.
                X_Par.Add("@PREFIX", CInt(Val(X_Rice_Cou)))
            Case 6  ' Elimina l'ultimo Qso (btn_Del)
                sSQL(6) = "DELETE FROM LOG_WD WHERE ID_COL = @ID_COL"
                X_Par.Add("@ID_COL", CInt(lbl_Id_Qso.Text))
            Case 8  ' Qso doppi: stesso utente e anno, non annullati
                ' Unlike slot 13, this ignores NUM_LOG, so a call already logged in any log of
                ' this user and year counts as a duplicate.
                sSQL(8) = "SELECT * FROM LOG_WD WHERE CALL_COL = @CALL_COL "
                sSQL(8) &= "AND CALL_USER = @CALL_USER "
                sSQL(8) &= "AND COL_ANN = 'N' "
                sSQL(8) &= "AND ANNO_LOG = @ANNO_LOG"
                X_Par.Add("@CALL_COL", Trim(txt_Pre_N.Text) & Trim(txt_Club.Text) & Trim(txt_Unit.Text))
                X_Par.Add("@CALL_USER", X_Call_Use)
                X_Par.Add("@ANNO_LOG", X_Anno_Use)
            Case 10 ' Legge posizione form
                sSQL(10) = "SELECT * FROM POS_FORM WHERE NUM_FORM = @NUM_FORM"
                X_Par.Add("@NUM_FORM", X_Form_Num)
            Case 11 ' Scrive posizione form
                sSQL(11) = "UPDATE POS_FORM SET POS_X = @POS_X, POS_Y = @POS_Y "
                sSQL(11) &= "WHERE NUM_FORM = @NUM_FORM AND CONTEST_TIPO = 3"
                X_Par.Add("@POS_X", X_Pos_Form_X)
                X_Par.Add("@POS_Y", X_Pos_Form_Y)
                X_Par.Add("@NUM_FORM", X_Form_Num)
            Case 13 ' Qso validi con la stessa country: zero vuol dire country nuova
                sSQL(13) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD WHERE PREFIX_COL = @PREFIX_COL "
                sSQL(13) &= "AND CALL_USER = @CALL_USER "
                sSQL(13) &= "AND ANNO_LOG = @ANNO_LOG "
                sSQL(13) &= "AND NUM_LOG = @NUM_LOG "
                sSQL(13) &= "AND COL_ANN = 'N'"
                X_Par.Add("@PREFIX_COL", CInt(X_Rice_Cou))
                X_Par.Add("@CALL_USER", X_Call_Use)
                X_Par.Add("@ANNO_LOG", X_Anno_Use)
                X_Par.Add("@NUM_LOG", X_N_Log_Use)
            Case 14 ' Nessun log in uso
                ' Must run before slot 15. Together they leave LOG_USE 'Y' only on rows with
                ' ID_LOG X_Log_Sel.
                sSQL(14) = "UPDATE ELENCO_LOG SET LOG_USE = 'N'"
            Case 15 ' Log abbinato in uso
                sSQL(15) = "UPDATE ELENCO_LOG SET LOG_USE = 'Y' WHERE ID_LOG = @ID_LOG"
                X_Par.Add("@ID_LOG", X_Log_Sel)
            Case 17 ' Abbinamenti F10 - F12
                sSQL(17) = "SELECT * FROM ID_ABBIN WHERE TIP_CONT = 3"
        End Select
    End Sub

    Private Sub Carica_Parametri()
        ' Binds to the current cmd, so it must follow the New SqlCeCommand built from the same
        ' slot.
        For Each X_P As KeyValuePair(Of String, Object) In X_Par
            ' Nothing is bound as an empty string, so no parameter is left without a value.
            cmd.Parameters.AddWithValue(X_P.Key, If(X_P.Value, ""))
        Next
    End Sub

    Private Sub Assegna_Stringhe()
        ' Keys follow the pattern used throughout: base number plus X_Lang_V.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(42 + X_Lang_V)))
        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Prg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(297 + X_Lang_V)))
        lbl_Fin.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(62 + X_Lang_V)))
        btn_Sav.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        btn_Clear.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(37 + X_Lang_V)))
        btn_Del.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V)))
        btn_Cambia_Data.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(371 + X_Lang_V)))
        btn_Ch.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(140 + X_Lang_V)))
        tsm_Esci.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        tsm_Gest_Abb.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(298 + X_Lang_V)))
        tsm_Impost.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(379 + X_Lang_V)))
        tsm_Option.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(211 + X_Lang_V)))
        tsm_Uti.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(301 + X_Lang_V)))
        HelpToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(190 + X_Lang_V)))
        ' Header of grid column 3 (operator name), read by Show_Data.
        X_Dgv_Intest(3) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
    End Sub

    Private Sub Legge_Pos()
        Dim Rd As SqlCeDataReader
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        Carica_Parametri()
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Rd = cmd.ExecuteReader
        ' With no POS_FORM row, the coordinates keep their earlier values.
        Do While Rd.Read
            X_Form_Pos_X = CInt(Rd("POS_X").ToString)
            X_Form_Pos_Y = CInt(Rd("POS_Y").ToString)
        Loop
        con_W.Close()
        ' Setting Location raises LocationChanged, which fills the fields Salva_Pos writes.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        ' Writes the X_Pos_Form values that LocationChanged keeps, but only to the row with
        ' CONTEST_TIPO 3.
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        Carica_Parametri()
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Reads X_Rice_New from DIR_GEN. X_Error stays set when the call is not in the directory.
    ''' </summary>
    Private Sub Legge_Dir()
        Dim Rd As SqlCeDataReader
        ' Set before reading and cleared only when a row is read, so "not found" needs no separate
        ' check.
        X_Error = True
        ' Reset so the flags of an earlier call cannot block this one.
        X_Ab_So = ""
        X_Ab_Wd = ""
        Crea_sSQL(3)
        cmd = New SqlCeCommand(sSQL(3), con_D)
        Carica_Parametri()
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Rd = cmd.ExecuteReader
        ' With several rows for one call, the last one read fills the labels.
        Do While Rd.Read
            lbl_Oper_L.Text = Rd("OPER").ToString
            lbl_Gen.Text = Rd("M_F").ToString
            lbl_Cq_C.Text = Rd("AT_CONT").ToString
            lbl_Desc_Contin.Text = Rd("CONT_DESC").ToString
            lbl_Cq_Z.Text = Rd("CQ_ZONE").ToString
            lbl_Itu.Text = Rd("ITU_ZON").ToString
            lbl_AT_N.Text = Rd("AT_NOAT").ToString
            X_Ab_So = Rd("ABIL_SOSPESA").ToString
            X_Ab_Wd = Rd("ABIL_WD").ToString
            X_Error = False
        Loop
        con_D.Close()
    End Sub

    ''' <summary>
    ''' Shows the Lady picture when the operator's gender is "F", and hides it otherwise.
    ''' </summary>
    Public Sub Lady(ByVal X_Gen As String)
        If X_Gen = "F" Then
            pcb_Lady.Image = My.Resources.Resources.AT_Lady_01
            pcb_Lady.Visible = True
        Else
            pcb_Lady.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the score in the status bar and the situation windows that are open.
    ''' </summary>
    Private Sub Aggiorna_Situa()
        ' Score and points are always recomputed through frm_Situa_Point, even when it is not
        ' shown. The other windows reload only when Form_Stato reports them open.
        frm_Situa_Point.Carica_Punti()
        frm_Situa_Point.Calcolo_Score()
        If Form_Stato("frm_Situa_Qso") Then frm_Situa_Qso.Show_Data()
        If Form_Stato("frm_Situa_Coun") Then
            frm_Situa_Coun.Show_Data()
            frm_Situa_Coun.Show_Data_Q()
        End If
    End Sub

    ''' <summary>
    ''' X_V picks the list: 1 Lady, 2 Hunter, 3 cancelled QSOs.
    ''' </summary>
    Private Sub Apri_Situa_Qso(ByVal X_V As Integer)
        ' Set before the window reads it. An open window reloads with Visualizza and Show_Data,
        ' and a closed one loads itself on Show.
        X_Vis = X_V
        If Form_Stato("frm_Situa_Qso") Then
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()
        Else
            frm_Situa_Qso.Show()
        End If
    End Sub

    ''' <summary>
    ''' Puts in use the paired log X_Id (ID_LOG from frm_Main.Legge_Abbin) and reloads the window
    ''' for it. Nothing happens outside multi-log or for a key with no log.
    ''' </summary>
    Private Sub Cambia_Log(ByVal X_Id As Integer)
        If X_Multilog = False Or X_Id = 0 Then Exit Sub
        X_Log_Sel = X_Id
        Crea_sSQL(14)
        cmd = New SqlCeCommand(sSQL(14), con_W)
        ' Both updates share one open connection, which is closed after the second.
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        Crea_sSQL(15)
        cmd = New SqlCeCommand(sSQL(15), con_W)
        Carica_Parametri()
        cmd.ExecuteNonQuery()
        con_W.Close()
        ' Reloads the globals of the log in use, such as X_Log_Name_Use read next.
        frm_Main.Legge_Log_Uso()
        lbl_Log.Text = X_Log_Name_Use
        Controllo_Multilog()
        Show_Data()
        Aggiorna_Situa()
        ' Clear runs last, so the prefix, progressive and flags reflect the log just put in use.
        btn_Clear_Click(Me, EventArgs.Empty)
    End Sub

#End Region

End Class
