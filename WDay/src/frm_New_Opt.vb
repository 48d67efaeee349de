''' <summary>
''' Shows, edits and saves the program options kept in the OPTION_PROG table, and fills its prefix
''' list and country name from the COUNTRY table in the second database. On load it restores the
''' window position from POS_FORM, fills the lists, and reads the stored options into X_Old_S, which
''' Assegna_Dati copies into the controls, the shared globals and the working array X_Update_S. Each
''' field is edited by pressing its M button and undone by its C button, while change handlers keep
''' X_Update_S and some globals current as the user types. Saving compares the two arrays, runs one
''' UPDATE and reloads, and the form can close only after an exit path has set X_Esci.
''' </summary>
Public Class frm_New_Opt

    'connessioni
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_PASSWORD")
    ''' <summary>
    ''' con_D is used only to read COUNTRY, for the prefix list and the country name, while con_W
    ''' serves OPTION_PROG and POS_FORM; each query opens its connection only when it is closed.
    ''' </summary>
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_PASSWORD")

    'variabili utilizzate per riposiionare i form in memoria

    Dim X_Esci As Boolean
    ''' <summary>
    ''' X_Form_Pos_X/Y hold the location read by Legge_Pos and then follow every move, and
    ''' X_Pos_Form_X/Y are the values Salva_Pos writes back to POS_FORM.
    ''' </summary>
    Dim X_Pos_X, X_Pos_Y, X_Form_Pos_X, X_Form_Pos_Y, X_Pos_Form_X, X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by both the read (sSQL(10)) and the update
    ''' (sSQL(11)); btn_Vol_M_Click sets it back to 23 after the volume dialog closes.
    ''' </summary>
    Dim X_Form_Num As Integer = 23

    'variabile per creare la sSQL e utilizzarla poi nel database per lettura e scrittura 
    Dim sSQL(19) As String
    'variabile SqlCeCommand per riempire il datareader dei controlli del db
    Dim cmd As SqlServerCe.SqlCeCommand
    'variabile DataAdapter per la sSQL
    Dim myDA As SqlServerCe.SqlCeDataAdapter
    'variabile dataset per la sSQL
    Dim myDataSet As DataSet

    Dim X_Last_chr As String = ""

    'variabili per memorizzare i dati
    Dim X_Update_S(16) As String
    ''' <summary>
    ''' Slots map to columns as 0 LANGUAGE, 1 COLOR_FORM, 2 ABIL_SCORCIATOIE, 3 MULTI_LOG, 4
    ''' UNIT_SSP, 5 PER_BACKUP, 6 PER_EXPORT, 7 PER_LOG, 8 PER_DOW, 9 PREF_PREFIX, 10 PREF_CLUB, 11
    ''' PREF_R, 12 PREF_S, 13 PREF_MOD, 14 PREF_SOUND, 15 PREF_BACK, 16 VAL_AUDIO. X_Old_S holds
    ''' what was last read, and X_Update_S holds what the controls now show.
    ''' </summary>
    Dim X_Old_S(16) As String
    ''' <summary>
    ''' Controllo_Save only ever sets this to True, so each caller resets it to False before the
    ''' comparison.
    ''' </summary>
    Dim X_Upd As Boolean

    ''' <summary>
    ''' Holds slot 16 (VAL_AUDIO). That slot is shown in lbl_S_Val, but it is outside both the
    ''' change check and the UPDATE, which stop at slot 15.
    ''' </summary>
    Dim X_Val_Sound As Integer = 0


#Region "Form"
    '   sub processi form
    Private Sub frm_New_Opt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The position is written first because Salva_Pos needs con_W, which is disposed on the
        ' next lines.
        Salva_Pos()

        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()

    End Sub
    Private Sub frm_New_Opt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Any close attempt is cancelled unless X_Esci was set first, and that includes the
        ' title-bar close box. Only btn_Uscit_Click, when nothing has changed, and
        ' btn_Uscit_1_Click set the flag.
        If Not X_Esci Then e.Cancel = True

    End Sub

    Private Sub frm_New_Opt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            ' e.Control is a Boolean. True becomes -1, and -1 And Keys.F1 gives Keys.F1 (112), so
            ' this case matches F1 only while Ctrl is held. Without Ctrl the expression is 0, so a
            ' plain F1 falls to the next case.
            Case e.Control And Keys.F1

                ' The help page depends on the language offset: 0 opens the first topic, and any
                ' other offset (1000, 2000, 3000) opens the second.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            Case Keys.F1

                If X_Lang_V = 0 Then
                    Apre_CHM("Opzioni.htm", Me)
                Else
                    Apre_CHM("Options.htm", Me)
                End If

            Case Keys.F2

                ' F2 works like the confirm-exit button: it reloads the stored options, which
                ' drops unsaved edits, and then closes.
                btn_Uscit_1_Click(sender, e)

            ' F3 to F12, Escape and the Alt+Shift+D case are caught here and do nothing.
            Case Keys.F3
                Exit Select
            Case Keys.F4
                Exit Select
            Case Keys.F5
                Exit Select
            Case Keys.F6
                Exit Select
            Case Keys.F7
                Exit Select
            Case Keys.F8
                Exit Select
            Case Keys.F9
                Exit Select
            Case Keys.F10
                Exit Select
            Case Keys.F11
                Exit Select
            Case Keys.F12
                Exit Select
            Case Keys.Escape
                Exit Select
            ' As with Ctrl+F1, True And True And Keys.D gives Keys.D (68), so this case matches D
            ' only while both Alt and Shift are held.
            Case e.Alt And e.Shift And Keys.D
                Exit Select
        End Select

    End Sub
    Private Sub frm_New_Opt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'legge la posizione
        Legge_Pos()

        ' The lists, including the prefixes read from COUNTRY, are filled before Carica_Dati
        ' writes the stored values into the combos.
        Carica_Cmb()

        Carica_Dati()

        ' Captions are assigned after Carica_Dati, so they use the X_Lang_V that Assegna_Dati set
        ' from the stored LANGUAGE value.
        Assegna_Stringhe()
        ' Lets the form's KeyDown handler see the function keys before the focused control does.
        Me.KeyPreview = True

        ' Default picture for "no prefix". cmb_Pref_1_SelectedIndexChanged replaces it with the
        ' picture of the chosen prefix.
        pic_Static.Image = My.Resources.Resources.ResourceManager.GetObject("_1")

    End Sub
    Private Sub frm_New_Opt_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        ' The new location goes into the fields Salva_Pos writes on close and into the shared
        ' X_Agg_Pos_X/Y. This also runs when Legge_Pos sets Location, so the saved position is
        ' correct even if the user never moves the window.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

    End Sub

    'sub gradient all'form
    Private Sub frm_New_Opt_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' With gradient on, the whole form is filled top to bottom from light blue to orange. The
        ' brush spans Me.Height, which is why SizeChanged invalidates the form.
        If X_Gradient Then
            Dim myBackBrush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.LightBlue, Color.Orange)
            e.Graphics.FillRectangle(myBackBrush, 0, 0, Me.Width, Me.Height)
            myBackBrush.Dispose()
        Else
            ' With gradient off, the fill uses a fully transparent brush, so the normal background
            ' shows through.
            Dim myBackBrush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Transparent, Color.Transparent)
            e.Graphics.FillRectangle(myBackBrush, 0, 0, Me.Width, Me.Height)
            myBackBrush.Dispose()
        End If

    End Sub
    Private Sub frm_New_Opt_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        ' A repaint is forced on resize because the gradient is stretched to the current height.
        Me.Invalidate()

    End Sub

#End Region

#Region "Pulsante Salva"
    Private Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click

        'controlla se create variazioni x uscire o no dal form
        X_Upd = False
        ' Nothing is written unless at least one of slots 0–15 differs from the values last read.
        Controllo_Save()

        'se la variabile è true procede con i controlli
        If X_Upd = True Then

            'errori e scrittura del file db
            X_error = False
            ' X_error and X_Err_Num are shared flags. Salva_Dati runs only if X_error is still
            ' False after Controllo_Errori.
            X_Err_Num = 0
            Controllo_Errori()

            If X_error = True Then
                Exit Sub
            Else
                Salva_Dati()
                ' X_Backup is a shared flag, raised after every save made from this form.
                X_Backup = True

                ' Salva_Dati has already reloaded, so slot 3 now holds the stored MULTI_LOG value.
                ' "Y" enables the pairing menu items on frm_Main and frm_Wd_Log, and any other
                ' value disables them, the same as Assegna_Dati does.
                If X_Update_S(3) = "Y" Then

                    X_Multilog = True

                    frm_Main.GestioneAbbinamentiToolStripMenuItem.Enabled = True
                    frm_Wd_Log.tsm_Gest_Abb.Enabled = True

                Else

                    frm_Main.GestioneAbbinamentiToolStripMenuItem.Enabled = False
                    frm_Wd_Log.tsm_Gest_Abb.Enabled = False

                    X_Multilog = False

                End If

            End If

        End If

    End Sub
    Sub Salva_Dati()

        ' LANGUAGE and PREF_PREFIX are placed in the statement text through CInt (see Crea_sSQL
        ' case 5), and the other columns are bound as parameters. If(slot, "") passes an empty
        ' string for a slot that was never filled. The UPDATE has no WHERE clause, so every row of
        ' OPTION_PROG gets these values.
        Crea_sSQL(5)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(5), con_W)
        cmd.Parameters.AddWithValue("@COLOR_FORM", If(X_Update_S(1), ""))
        cmd.Parameters.AddWithValue("@MULTI_LOG", If(X_Update_S(3), ""))
        cmd.Parameters.AddWithValue("@ABIL_SCORCIATOIE", If(X_Update_S(2), ""))
        cmd.Parameters.AddWithValue("@UNIT_SSP", If(X_Update_S(4), ""))
        cmd.Parameters.AddWithValue("@PER_BACKUP", If(X_Update_S(5), ""))
        cmd.Parameters.AddWithValue("@PER_EXPORT", If(X_Update_S(6), ""))
        cmd.Parameters.AddWithValue("@PER_LOG", If(X_Update_S(7), ""))
        cmd.Parameters.AddWithValue("@PER_DOW", If(X_Update_S(8), ""))
        cmd.Parameters.AddWithValue("@PREF_CLUB", If(X_Update_S(10), ""))
        cmd.Parameters.AddWithValue("@PREF_R", If(X_Update_S(11), ""))
        cmd.Parameters.AddWithValue("@PREF_S", If(X_Update_S(12), ""))
        cmd.Parameters.AddWithValue("@PREF_MOD", If(X_Update_S(13), ""))
        cmd.Parameters.AddWithValue("@PREF_SOUND", If(X_Update_S(14), ""))
        cmd.Parameters.AddWithValue("@PREF_BACK", If(X_Update_S(15), ""))
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()

        ' Lets pending window messages be handled before the buttons are reset and the data
        ' reloaded.
        Application.DoEvents()

        ' This must run before Carica_Dati. The cancel handlers copy X_Old_S, which still holds
        ' the values from before the save, into the controls and X_Update_S. The reload that
        ' follows then overwrites both with the values just written.
        Azzera_Btn()

        Carica_Dati()

        ' Puts back the base status message, resource 5 plus the language offset.
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))

    End Sub
    Private Sub Azzera_Btn()

        ' Asks each of the fourteen cancel buttons to click, so any field left in edit mode goes
        ' back to locked and white with its M button showing.
        btn_C01.PerformClick()
        btn_C02.PerformClick()
        btn_C03.PerformClick()
        btn_C04.PerformClick()
        btn_C05.PerformClick()
        btn_C06.PerformClick()
        btn_C07.PerformClick()
        btn_C08.PerformClick()
        btn_C09.PerformClick()
        btn_C10.PerformClick()
        btn_C11.PerformClick()
        btn_C12.PerformClick()
        btn_C13.PerformClick()
        btn_C14.PerformClick()

    End Sub

#End Region

#Region "Modifica Dati"
    ''' <summary>
    ''' Each M button unlocks its control, colors it yellow and swaps itself for the matching C
    ''' button. The new value reaches X_Update_S only through that control's change handler.
    ''' </summary>
    Private Sub btn_M01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M01.Click

        cmb_Color.Enabled = True
        cmb_Color.BackColor = Color.Yellow
        btn_M01.Visible = False
        btn_C01.Visible = True
        cmb_Color.Focus()

    End Sub
    Private Sub btn_M02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M02.Click

        cmb_Scor.Enabled = True
        cmb_Scor.BackColor = Color.Yellow
        btn_M02.Visible = False
        btn_C02.Visible = True
        cmb_Scor.Focus()

    End Sub
    Private Sub btn_M03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M03.Click

        cmb_Mult.Enabled = True
        cmb_Mult.BackColor = Color.Yellow
        btn_M03.Visible = False
        btn_C03.Visible = True
        cmb_Mult.Focus()

    End Sub
    Private Sub btn_M04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M04.Click

        cmb_S_Sp.Enabled = True
        cmb_S_Sp.BackColor = Color.Yellow
        btn_M04.Visible = False
        btn_C04.Visible = True
        cmb_S_Sp.Focus()

    End Sub
    Private Sub btn_M05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M05.Click

        txt_Back.BackColor = Color.Yellow
        btn_M05.Visible = False
        btn_C05.Visible = True
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(362 + X_Lang_V)))
        ' The folder browser opens at the current path. Choosing OK stores the trimmed path
        ' straight into slot 5.
        fbd_Back.SelectedPath = Trim(txt_Back.Text)

        If fbd_Back.ShowDialog = Windows.Forms.DialogResult.OK Then
            txt_Back.Text = fbd_Back.SelectedPath
            X_Update_S(5) = Trim(txt_Back.Text)
        Else
            ' Cancelling the dialog is treated like pressing C05: the stored path in X_Old_S(5) is
            ' restored and the status message is reset.
            btn_C05_Click(sender, e)
        End If

        ' Moves focus away from the read-only path box and back to the tab page.
        tbp_2.Focus()

    End Sub
    Private Sub btn_M06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M06.Click

        txt_Export.BackColor = Color.Yellow
        btn_M06.Visible = False
        btn_C06.Visible = True
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(363 + X_Lang_V)))
        ' Same pattern as the backup folder, writing slot 6 (PER_EXPORT).
        fbd_Exp.SelectedPath = Trim(txt_Export.Text)

        If fbd_Exp.ShowDialog = Windows.Forms.DialogResult.OK Then
            txt_Export.Text = fbd_Exp.SelectedPath
            X_Update_S(6) = Trim(txt_Export.Text)
        Else
            btn_C06_Click(sender, e)
        End If

        tbp_2.Focus()

    End Sub
    Private Sub btn_M07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M07.Click

        txt_Log.BackColor = Color.Yellow
        btn_M07.Visible = False
        btn_C07.Visible = True
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(498 + X_Lang_V)))
        ' Same pattern, writing slot 7 (PER_LOG).
        fbd_Log.SelectedPath = Trim(txt_Log.Text)

        If fbd_Log.ShowDialog = Windows.Forms.DialogResult.OK Then
            txt_Log.Text = fbd_Log.SelectedPath
            X_Update_S(7) = Trim(txt_Log.Text)
        Else
            btn_C07_Click(sender, e)
        End If

        tbp_2.Focus()

    End Sub
    Private Sub btn_M08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M08.Click

        txt_Down.BackColor = Color.Yellow
        btn_M08.Visible = False
        btn_C08.Visible = True
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(499 + X_Lang_V)))
        ' The download path reuses the fbd_Log dialog, starting it from txt_Down's current path,
        ' and writes slot 8 (PER_DOW).
        fbd_Log.SelectedPath = Trim(txt_Down.Text)

        If fbd_Log.ShowDialog = Windows.Forms.DialogResult.OK Then
            txt_Down.Text = fbd_Log.SelectedPath
            X_Update_S(8) = Trim(txt_Down.Text)
        Else
            btn_C08_Click(sender, e)
        End If

        tbp_2.Focus()

    End Sub
    Private Sub btn_M09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M09.Click

        cmb_Pref_1.Enabled = True
        cmb_Pref_1.BackColor = Color.Yellow
        btn_M09.Visible = False
        btn_C09.Visible = True
        cmb_Pref_1.Focus()

    End Sub
    Private Sub btn_M10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M10.Click

        ' txt_Cl is unlocked by clearing ReadOnly, not by enabling it, and its TextChanged handler
        ' writes slot 10 on every keystroke.
        txt_Cl.ReadOnly = False
        txt_Cl.BackColor = Color.Yellow
        btn_M10.Visible = False
        btn_C10.Visible = True
        txt_Cl.Focus()

    End Sub
    Private Sub btn_M11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M11.Click

        ' Button numbers do not follow slot numbers: M11/C11 edit cmb_Mode (slot 13), M12/C12 edit
        ' cmb_S (slot 12), and M13/C13 edit cmb_R (slot 11).
        cmb_Mode.Enabled = True
        cmb_Mode.BackColor = Color.Yellow
        btn_M11.Visible = False
        btn_C11.Visible = True
        cmb_Mode.Focus()

    End Sub

    Private Sub btn_M12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M12.Click

        cmb_S.Enabled = True
        cmb_S.BackColor = Color.Yellow
        btn_M12.Visible = False
        btn_C12.Visible = True
        cmb_S.Focus()

    End Sub
    Private Sub btn_M13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M13.Click

        cmb_R.Enabled = True
        cmb_R.BackColor = Color.Yellow
        btn_M13.Visible = False
        btn_C13.Visible = True
        cmb_R.Focus()

    End Sub
    Private Sub btn_M14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_M14.Click

        cmb_Sound.Enabled = True
        cmb_Sound.BackColor = Color.Yellow
        btn_M14.Visible = False
        btn_C14.Visible = True
        cmb_Sound.Focus()

    End Sub

#End Region

#Region "Annulla Variazioni"

    Private Sub btn_C01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C01.Click

        cmb_Color.Enabled = False
        ' Each C handler restores its control and its X_Update_S slot from X_Old_S, then locks the
        ' control and shows the M button again.
        cmb_Color.Text = X_Old_S(1)

        X_Update_S(1) = X_Old_S(1)

        cmb_Color.BackColor = Color.White
        btn_M01.Visible = True
        btn_C01.Visible = False

        ' The gradient flag is recomputed from the restored value, and Refresh repaints at once,
        ' undoing any preview made by cmb_Color_SelectedIndexChanged.
        If X_Update_S(1) = "Y" Then X_Gradient = True _
        Else X_Gradient = False

        Me.Refresh()

    End Sub
    Private Sub btn_C02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C02.Click

        cmb_Scor.Enabled = False
        cmb_Scor.BackColor = Color.White
        cmb_Scor.Text = X_Old_S(2)
        X_Update_S(2) = X_Old_S(2)
        btn_M02.Visible = True
        btn_C02.Visible = False

    End Sub
    Private Sub btn_C03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C03.Click

        cmb_Mult.Enabled = False
        cmb_Mult.BackColor = Color.White
        cmb_Mult.Text = X_Old_S(3)
        X_Update_S(3) = X_Old_S(3)
        btn_M03.Visible = True
        btn_C03.Visible = False

    End Sub
    Private Sub btn_C04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C04.Click

        cmb_S_Sp.Enabled = False
        cmb_S_Sp.BackColor = Color.White
        cmb_S_Sp.Text = X_Old_S(4)
        X_Update_S(4) = X_Old_S(4)
        btn_M04.Visible = True
        btn_C04.Visible = False

    End Sub
    Private Sub btn_C05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C05.Click

        txt_Back.BackColor = Color.White
        txt_Back.Text = X_Old_S(5)
        X_Update_S(5) = X_Old_S(5)
        ' The status line goes back to the base message, replacing the folder hint that the M
        ' button showed.
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M05.Visible = True
        btn_C05.Visible = False
        tbp_2.Focus()

    End Sub
    Private Sub btn_C06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C06.Click

        txt_Export.BackColor = Color.White
        txt_Export.Text = X_Old_S(6)
        X_Update_S(6) = X_Old_S(6)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M06.Visible = True
        btn_C06.Visible = False
        tbp_2.Focus()

    End Sub
    Private Sub btn_C07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C07.Click

        txt_Log.BackColor = Color.White
        txt_Log.Text = X_Old_S(7)
        X_Update_S(7) = X_Old_S(7)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M07.Visible = True
        btn_C07.Visible = False
        tbp_2.Focus()

    End Sub
    Private Sub btn_C08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C08.Click

        txt_Down.BackColor = Color.White
        txt_Down.Text = X_Old_S(8)
        X_Update_S(8) = X_Old_S(8)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M08.Visible = True
        btn_C08.Visible = False
        tbp_2.Focus()

    End Sub
    Private Sub btn_C09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C09.Click

        cmb_Pref_1.Enabled = False
        cmb_Pref_1.BackColor = Color.White
        ' Slot 9 holds the prefix text. The globals changed live by the prefix handler are set
        ' again only when Carica_Dati runs.
        cmb_Pref_1.Text = X_Old_S(9)
        X_Update_S(9) = X_Old_S(9)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M09.Visible = True
        btn_C09.Visible = False

    End Sub
    Private Sub btn_C10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C10.Click

        txt_Cl.ReadOnly = True
        txt_Cl.BackColor = Color.White
        txt_Cl.Text = X_Old_S(10)
        X_Update_S(10) = X_Old_S(10)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M10.Visible = True
        btn_C10.Visible = False

    End Sub
    Private Sub btn_C11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C11.Click

        cmb_Mode.Enabled = False
        cmb_Mode.BackColor = Color.White
        ' C11 belongs to cmb_Mode, so it restores slot 13, not slot 11.
        cmb_Mode.Text = X_Old_S(13)
        X_Update_S(13) = X_Old_S(13)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M11.Visible = True
        btn_C11.Visible = False

    End Sub
    Private Sub btn_C12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C12.Click

        cmb_S.Enabled = False
        cmb_S.BackColor = Color.White
        cmb_S.Text = X_Old_S(12)
        X_Update_S(12) = X_Old_S(12)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M12.Visible = True
        btn_C12.Visible = False

    End Sub
    Private Sub btn_C13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C13.Click

        cmb_R.BackColor = Color.White
        ' C13 belongs to cmb_R, so it restores slot 11 (PREF_R).
        cmb_R.Text = X_Old_S(11)
        cmb_R.Enabled = False
        X_Update_S(11) = X_Old_S(11)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M13.Visible = True
        btn_C13.Visible = False

    End Sub
    Private Sub btn_C14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C14.Click

        cmb_Sound.Enabled = False
        cmb_Sound.BackColor = Color.White
        cmb_Sound.Text = X_Old_S(14)
        X_Update_S(14) = X_Old_S(14)
        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        btn_M14.Visible = True
        btn_C14.Visible = False

    End Sub

#End Region

#Region "cmb"
    Private Sub cmb_Color_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Color.KeyPress

        ' The key is upper-cased first, and only Y or N is kept. Keys.Y and Keys.N are 89 and 78,
        ' the codes of the capital letters, so typing "y" gives 89 and is accepted. The text is
        ' cleared so the letter replaces the old value, and any other key is turned into Chr(0).
        e.KeyChar = Microsoft.VisualBasic.UCase(e.KeyChar)
        Dim KeyAscii As Short = Microsoft.VisualBasic.Asc(e.KeyChar)
        If KeyAscii = (Windows.Forms.Keys.N) Or KeyAscii = (Windows.Forms.Keys.Y) Then
            cmb_Color.Text = ""
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        End If

    End Sub
    Private Sub cmb_Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Color.SelectedIndexChanged

        ' The change takes effect at once: X_Gradient and the repaint show the new background
        ' before anything is saved.
        X_Update_S(1) = Trim(cmb_Color.Text)

        If X_Update_S(1) = "Y" Then X_Gradient = True _
        Else X_Gradient = False
        Me.Refresh()

    End Sub
    Private Sub cmb_Scor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Scor.SelectedIndexChanged

        X_Update_S(2) = Trim(cmb_Scor.Text)

    End Sub
    Private Sub cmb_Mult_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Mult.SelectedIndexChanged

        X_Update_S(3) = Trim(cmb_Mult.Text)

    End Sub
    Private Sub cmb_S_Sp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_S_Sp.SelectedIndexChanged

        X_Update_S(4) = Trim(cmb_S_Sp.Text)

    End Sub
    Private Sub cmb_Sound_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Sound.SelectedIndexChanged

        X_Update_S(14) = Trim(cmb_Sound.Text)
        ' The volume button is available unless sound is set to "N".
        If X_Update_S(14) = "N" Then
            btn_Vol_M.Enabled = False
        Else
            btn_Vol_M.Enabled = True
        End If

    End Sub
    Private Sub cmb_Pref_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Pref_1.SelectedIndexChanged

        ' "0" is the "no prefix" entry that Carica_Cmb put first. It shows the default picture and
        ' no country name.
        If Trim(cmb_Pref_1.Text) = "0" Then
            pic_Static.Image = My.Resources.Resources.ResourceManager.GetObject("_1")
            lbl_Coun_P.Text = ""
        Else
            'creazione della lettura del countri name del display
            Crea_sSQL(4)
            ' sSQL(4) applies CInt to the combo text, so this branch needs a numeric prefix. If
            ' the reader returns several rows, the label keeps the last COUNTRY_NAME.
            cmd = New SqlServerCe.SqlCeCommand(sSQL(4), con_D)

            If con_D.State = ConnectionState.Closed Then con_D.Open()
            Dim myDataR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            While myDataR.Read
                lbl_Coun_P.Text = myDataR("COUNTRY_NAME").ToString
            End While
            con_D.Close()

            ' The picture resource key is "_" followed by the prefix, so prefix 39 loads "_39".
            Dim myS As String = "_" & Trim(cmb_Pref_1.Text)
            pic_Static.Image = My.Resources.Resources.ResourceManager.GetObject(myS)
        End If

        ' The shared X_Pref_Pre changes at once. Slot 9 keeps the untrimmed text, which is what
        ' Controllo_Save compares.
        X_Pref_Pre = cmb_Pref_1.Text
        X_Update_S(9) = cmb_Pref_1.Text

    End Sub
    Private Sub cmb_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Mode.SelectedIndexChanged

        X_Pref_Mod = Trim(cmb_Mode.Text)
        X_Update_S(13) = Trim(cmb_Mode.Text)

    End Sub
    Private Sub cmb_S_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_S.SelectedIndexChanged

        ' Both the R and S handlers rebuild the label from both combos, so the order of changes
        ' does not matter. R "5" with S "9+" gives "5-9+".
        lbl_Rs.Text = cmb_R.Text & "-" & cmb_S.Text
        X_Pref_RS = Trim(lbl_Rs.Text)
        X_Pref_S = Trim(cmb_S.Text)

        X_Update_S(12) = Trim(cmb_S.Text)

    End Sub
    Private Sub cmb_R_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_R.SelectedIndexChanged

        lbl_Rs.Text = cmb_R.Text & "-" & cmb_S.Text
        X_Pref_RS = Trim(lbl_Rs.Text)
        X_Pref_R = Trim(cmb_R.Text)
        X_Update_S(11) = Trim(cmb_R.Text)

    End Sub


#End Region

#Region "rdb"

    Private Sub rdb_Ita_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Ita.CheckedChanged

        ' The language changes at once for the whole program through X_Lang_V, and captions are
        ' reassigned. Slot 0 stores the offset as text ("0", "1000", "2000", "3000"), which
        ' Crea_sSQL turns back into an integer for LANGUAGE.
        If rdb_Ita.Checked = True Then
            X_Lang_V = 0
            Assegna_Stringhe()
            pic_Lang.Image = My.Resources.Resources.ResourceManager.GetObject("_1")
            X_Update_S(0) = "0"
        End If

    End Sub
    Private Sub rdb_Eng_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Eng.CheckedChanged

        If rdb_Eng.Checked = True Then
            X_Lang_V = 1000
            Assegna_Stringhe()
            pic_Lang.Image = My.Resources.Resources.ResourceManager.GetObject("_26")

            X_Update_S(0) = "1000"
        End If

    End Sub
    Private Sub rdb_Fran_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Fran.CheckedChanged

        If rdb_Fran.Checked = True Then
            X_Lang_V = 2000
            Assegna_Stringhe()
            pic_Lang.Image = My.Resources.Resources.ResourceManager.GetObject("_14")

            X_Update_S(0) = "2000"
        End If

    End Sub

    Private Sub rdb_Spa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Spa.CheckedChanged

        If rdb_Spa.Checked = True Then
            X_Lang_V = 3000
            Assegna_Stringhe()
            pic_Lang.Image = My.Resources.Resources.ResourceManager.GetObject("_30")

            X_Update_S(0) = "3000"
        End If

    End Sub

#End Region

#Region "Sub & Function"

    ''' <summary>
    ''' Each case builds statement n into sSQL(n). Cases 1, 2 and 12 leave their slot unchanged.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Select Case X_Sc

            Case 0
                'lettura dei dati da inserire 
                sSQL(0) = "SELECT * FROM OPTION_PROG "
            Case 1

            Case 2

            Case 3
                'assegnazione prefix form select
                sSQL(3) = "SELECT PREFIX FROM COUNTRY WHERE PREF_DEL = 'N' ORDER BY PREFIX"
            Case 4
                ' CInt raises an exception for non-numeric text. Callers take this path only when
                ' the prefix is not "0".
                sSQL(4) = "SELECT * FROM COUNTRY WHERE PREFIX = " & CInt(cmb_Pref_1.Text)
            Case 5


                sSQL(5) = "UPDATE OPTION_PROG SET "
                ' The language offset goes into the statement text, so slot 0 = "1000" produces
                ' "LANGUAGE = 1000,".
                sSQL(5) = sSQL(5) & "LANGUAGE = " & CInt(X_Update_S(0)) & ","
                sSQL(5) = sSQL(5) & "COLOR_FORM = @COLOR_FORM,"
                sSQL(5) = sSQL(5) & "MULTI_LOG = @MULTI_LOG,"
                sSQL(5) = sSQL(5) & "ABIL_SCORCIATOIE = @ABIL_SCORCIATOIE,"
                sSQL(5) = sSQL(5) & "UNIT_SSP = @UNIT_SSP,"
                sSQL(5) = sSQL(5) & "PER_BACKUP = @PER_BACKUP,"
                sSQL(5) = sSQL(5) & "PER_EXPORT = @PER_EXPORT,"
                sSQL(5) = sSQL(5) & "PER_LOG = @PER_LOG,"
                sSQL(5) = sSQL(5) & "PER_DOW = @PER_DOW,"
                ' The prefix is also placed in the text, so slot 9 must hold a numeric string when
                ' saving.
                sSQL(5) = sSQL(5) & "PREF_PREFIX = " & CInt(X_Update_S(9)) & ","
                sSQL(5) = sSQL(5) & "PREF_CLUB = @PREF_CLUB,"
                sSQL(5) = sSQL(5) & "PREF_R = @PREF_R,"
                sSQL(5) = sSQL(5) & "PREF_S = @PREF_S,"
                sSQL(5) = sSQL(5) & "PREF_MOD = @PREF_MOD,"
                sSQL(5) = sSQL(5) & "PREF_SOUND = @PREF_SOUND,"
                sSQL(5) = sSQL(5) & "PREF_BACK = @PREF_BACK"

            Case 6
                ' Writes only the four folder columns, for Save_Perc, leaving the other options
                ' untouched.
                sSQL(6) = "UPDATE OPTION_PROG SET "
                sSQL(6) = sSQL(6) & "PER_BACKUP = @PER_BACKUP,"
                sSQL(6) = sSQL(6) & "PER_EXPORT = @PER_EXPORT,"
                sSQL(6) = sSQL(6) & "PER_LOG = @PER_LOG,"
                sSQL(6) = sSQL(6) & "PER_DOW = @PER_DOW"

            Case 7
                sSQL(7) = "UPDATE OPTION_PROG SET "
                ' Takes the offset from the global X_Lang_V, not from slot 0.
                sSQL(7) = sSQL(7) & "LANGUAGE = " & X_Lang_V

            Case 10
                'lettura dei dati da inserire 
                sSQL(10) = "SELECT * FROM POS_FORM "
                ' With X_Form_Num = 23 this reads "SELECT * FROM POS_FORM WHERE NUM_FORM = 23".
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            Case 11

                ' The update also filters on CONTEST_TIPO = 3, a condition the read in case 10
                ' does not use.
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

            Case 12

        End Select

    End Sub
    Private Sub Assegna_Stringhe()

        ' Resource keys are "String" plus the base number plus the language offset. Str puts a
        ' leading space before a positive number and Trim removes it, so base 211 with offset 1000
        ' gives " 1211" and then "String1211".
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(211 + X_Lang_V)))
        lbl_Tit_Opt.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(211 + X_Lang_V)))

        lbl_Col.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(318 + X_Lang_V)))

        lbl_Scor.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(302 + X_Lang_V)))

        lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))

        lbl_Back.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(369 + X_Lang_V)))
        lbl_Export.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(370 + X_Lang_V)))
        lbl_Log.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(429 + X_Lang_V)))
        lbl_Down.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(430 + X_Lang_V)))

        ' Two resource strings are joined with a space to form the language label.
        lbl_Lang.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(334 + X_Lang_V))) & " " & _
                        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(322 + X_Lang_V)))

        btn_Sav.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))

        rdb_Ita.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(323 + X_Lang_V)))
        rdb_Eng.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(324 + X_Lang_V)))
        rdb_Fran.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(325 + X_Lang_V)))
        rdb_Spa.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(326 + X_Lang_V)))

        tbp_1.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(212 + X_Lang_V)))
        tbp_2.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(490 + X_Lang_V)))


    End Sub

    Sub Carica_Dati()

        Crea_sSQL(0)

        cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)

        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim myDataR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
        ' If OPTION_PROG returns several rows, the last one read wins for every slot.
        While myDataR.Read
            X_Old_S(1) = myDataR("COLOR_FORM").ToString
            X_Old_S(2) = myDataR("ABIL_SCORCIATOIE").ToString
            X_Old_S(3) = myDataR("MULTI_LOG").ToString
            X_Old_S(4) = myDataR("UNIT_SSP").ToString
            X_Old_S(5) = myDataR("PER_BACKUP").ToString
            X_Old_S(6) = myDataR("PER_EXPORT").ToString
            X_Old_S(0) = myDataR("LANGUAGE").ToString
            X_Old_S(7) = myDataR("PER_LOG").ToString
            X_Old_S(8) = myDataR("PER_DOW").ToString
            X_Old_S(9) = myDataR("PREF_PREFIX").ToString
            X_Old_S(10) = myDataR("PREF_CLUB").ToString
            X_Old_S(11) = myDataR("PREF_R").ToString
            X_Old_S(12) = myDataR("PREF_S").ToString
            X_Old_S(13) = myDataR("PREF_MOD").ToString
            X_Old_S(14) = myDataR("PREF_SOUND").ToString
            X_Old_S(15) = myDataR("PREF_BACK").ToString
            X_Old_S(16) = myDataR("VAL_AUDIO").ToString

        End While
        con_W.Close()

        ' Assegna_Dati pushes the freshly read values into the controls, the globals and
        ' X_Update_S.
        Assegna_Dati()

    End Sub
    Private Sub Controllo_Save()

        ' Slot 16 is left out, so a change to the audio value alone does not count as a change.
        For N As Integer = 0 To 15
            If X_Update_S(N) <> X_Old_S(N) Then X_Upd = True
        Next

    End Sub
    Private Sub Controllo_Errori()
    End Sub
    Private Sub Rimpiazza()
    End Sub
    Private Sub Carica_Cmb()

        cmb_Color.Items.Clear()
        ' Each yes/no list has exactly "Y" and "N". cmb_Color's KeyPress handler also limits
        ' typing to those two letters.
        cmb_Color.Items.Add("Y")
        cmb_Color.Items.Add("N")

        cmb_Scor.Items.Clear()
        cmb_Scor.Items.Add("Y")
        cmb_Scor.Items.Add("N")

        cmb_Mult.Items.Clear()
        cmb_Mult.Items.Add("Y")
        cmb_Mult.Items.Add("N")

        cmb_S_Sp.Items.Clear()
        cmb_S_Sp.Items.Add("Y")
        cmb_S_Sp.Items.Add("N")

        cmb_Sound.Items.Clear()
        cmb_Sound.Items.Add("Y")
        cmb_Sound.Items.Add("N")

        cmb_Pref_1.Items.Clear()

        Crea_sSQL(3)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(3), con_D)

        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Dim myDataR As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
        ' "0" goes first as the "no prefix" choice, followed by every COUNTRY prefix with PREF_DEL
        ' = 'N', in ascending order.
        cmb_Pref_1.Items.Add("0")
        While myDataR.Read
            cmb_Pref_1.Items.Add(myDataR("PREFIX").ToString)
        End While

        cmb_Mode.Items.Clear()
        cmb_Mode.Items.Add("USB")
        cmb_Mode.Items.Add("LSB")
        ' " AM" and " FM" carry a leading space in the list. cmb_Mode_SelectedIndexChanged trims
        ' it, so the stored value is "AM" or "FM".
        cmb_Mode.Items.Add(" AM")
        cmb_Mode.Items.Add(" FM")

        cmb_R.Items.Clear()
        cmb_R.Items.Add("5")
        cmb_R.Items.Add("4")
        cmb_R.Items.Add("3")
        cmb_R.Items.Add("2")
        cmb_R.Items.Add("1")

        cmb_S.Items.Clear()
        ' The S list runs from 9 down to 0, then the "9+" steps up to "9+60".
        cmb_S.Items.Add("9")
        cmb_S.Items.Add("8")
        cmb_S.Items.Add("7")
        cmb_S.Items.Add("6")
        cmb_S.Items.Add("5")
        cmb_S.Items.Add("4")
        cmb_S.Items.Add("3")
        cmb_S.Items.Add("2")
        cmb_S.Items.Add("1")
        cmb_S.Items.Add("0")
        cmb_S.Items.Add("9+")
        cmb_S.Items.Add("9+5")
        cmb_S.Items.Add("9+10")
        cmb_S.Items.Add("9+15")
        cmb_S.Items.Add("9+20")
        cmb_S.Items.Add("9+25")
        cmb_S.Items.Add("9+30")
        cmb_S.Items.Add("9+35")
        cmb_S.Items.Add("9+40")
        cmb_S.Items.Add("9+50")
        cmb_S.Items.Add("9+60")

    End Sub
    Private Sub Assegna_Dati()

        cmb_Color.Text = X_Old_S(1)
        ' Each stored flag is copied into its combo and into a shared Boolean, where "Y" means
        ' True and anything else False.
        If X_Old_S(1) = "Y" Then X_Gradient = True _
        Else X_Gradient = False

        cmb_Scor.Text = X_Old_S(2)
        If X_Old_S(2) = "Y" Then X_Scorc = True _
        Else X_Scorc = False

        cmb_Mult.Text = X_Old_S(3)
        ' The multi-log setting also enables or disables the pairing menu items on frm_Main and
        ' frm_Wd_Log.
        If X_Old_S(3) = "Y" Then

            X_Multilog = True

            frm_Main.GestioneAbbinamentiToolStripMenuItem.Enabled = True
            frm_Wd_Log.tsm_Gest_Abb.Enabled = True


        Else

            frm_Main.GestioneAbbinamentiToolStripMenuItem.Enabled = False
            frm_Wd_Log.tsm_Gest_Abb.Enabled = False

            X_Multilog = False

        End If

        cmb_S_Sp.Text = X_Old_S(4)
        If X_Old_S(4) = "Y" Then X_Staz_Sp = True _
        Else X_Staz_Sp = False

        txt_Back.Text = X_Old_S(5)
        txt_Export.Text = X_Old_S(6)

        ' Checking a radio button raises its handler, which sets X_Lang_V and the captions again.
        ' Any value other than the four offsets leaves the radios and the frm_Main language menu
        ' unchanged.
        Select Case CInt(X_Old_S(0))
            Case 0
                rdb_Ita.Checked = True
                X_Lang_V = 0
                frm_Main.Italiano_mst.Checked = True
                frm_Main.Inglese_mst.Checked = False
                frm_Main.Francese_mst.Checked = False
                frm_Main.Spagnolo_mst.Checked = False
            Case 1000
                rdb_Eng.Checked = True
                X_Lang_V = 1000
                frm_Main.Italiano_mst.Checked = False
                frm_Main.Inglese_mst.Checked = True
                frm_Main.Francese_mst.Checked = False
                frm_Main.Spagnolo_mst.Checked = False
            Case 2000
                rdb_Fran.Checked = True
                X_Lang_V = 2000
                frm_Main.Italiano_mst.Checked = False
                frm_Main.Inglese_mst.Checked = False
                frm_Main.Francese_mst.Checked = True
                frm_Main.Spagnolo_mst.Checked = False
            Case 3000
                rdb_Spa.Checked = True
                X_Lang_V = 3000
                frm_Main.Italiano_mst.Checked = False
                frm_Main.Inglese_mst.Checked = False
                frm_Main.Francese_mst.Checked = False
                frm_Main.Spagnolo_mst.Checked = True
        End Select

        txt_Log.Text = X_Old_S(7)
        txt_Down.Text = X_Old_S(8)

        cmb_Pref_1.Text = X_Old_S(9)
        X_Pref_Pre = X_Old_S(9)
        X_Pref_Use = X_Old_S(9)

        ' As in the prefix handler, "0" means no prefix, and any other value looks up the country
        ' name.
        If X_Old_S(9) = "0" Then
            lbl_Coun_P.Text = ""
        Else
            'creazione della lettura del countri name del display
            Crea_sSQL(4)
            cmd = New SqlServerCe.SqlCeCommand(sSQL(4), con_D)

            If con_D.State = ConnectionState.Closed Then con_D.Open()
            Dim myDataR2 As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            While myDataR2.Read
                lbl_Coun_P.Text = myDataR2("COUNTRY_NAME").ToString
            End While
            con_D.Close()


        End If

        txt_Cl.Text = X_Old_S(10)
        X_Pref_Clu = X_Old_S(10)

        cmb_R.Text = X_Old_S(11)
        X_Pref_R = X_Old_S(11)

        cmb_S.Text = X_Old_S(12)
        X_Pref_S = X_Old_S(12)
        ' The shared R-S pair is built from the stored values, so R "5" and S "9" give "5-9".
        X_Pref_RS = X_Old_S(11) & "-" & X_Old_S(12)
        lbl_Rs.Text = cmb_R.Text & "-" & cmb_S.Text

        cmb_Mode.Text = X_Old_S(13)
        X_Pref_Mod = X_Old_S(13)

        cmb_Sound.Text = X_Old_S(14)
        X_Pref_Sou = X_Old_S(14)

        X_Pref_Back = X_Old_S(15)
        ' PREF_BACK "Y" selects automatic backup, and any other value selects manual.
        If X_Old_S(15) = "Y" Then
            rdb_Back_Au.Checked = True
        Else
            rdb_Back_Ma.Checked = True
        End If

        ' This copy runs last because setting the controls above fires handlers, such as
        ' txt_Cl_TextChanged and the radio buttons, that write into X_Update_S. Copying afterwards
        ' makes slots 0–15 match X_Old_S, so Controllo_Save starts with no change.
        For N As Integer = 0 To 15
            X_Update_S(N) = X_Old_S(N)
        Next

        lbl_S_Val.Text = X_Old_S(16)
        ' The text of slot 16 is converted to the Integer field.
        X_Val_Sound = X_Old_S(16)

        ' Repaints so the background matches the X_Gradient just loaded.
        Me.Refresh()

    End Sub
    Sub Save_Perc()

        ' The slots are filled in a different order from Salva_Dati, but each parameter still gets
        ' its matching global: X_Per_Backup goes into slot 8 and then @PER_BACKUP, and X_Per_Dow
        ' goes into slot 5 and then @PER_DOW.
        X_Update_S(5) = X_Per_Dow
        X_Update_S(6) = X_Per_Export
        X_Update_S(7) = X_Per_Log
        X_Update_S(8) = X_Per_Backup

        Crea_sSQL(6)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(6), con_W)
        cmd.Parameters.AddWithValue("@PER_BACKUP", If(X_Update_S(8), ""))
        cmd.Parameters.AddWithValue("@PER_EXPORT", If(X_Update_S(6), ""))
        cmd.Parameters.AddWithValue("@PER_LOG", If(X_Update_S(7), ""))
        cmd.Parameters.AddWithValue("@PER_DOW", If(X_Update_S(5), ""))
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()

        ' The reload makes X_Old_S, X_Update_S and the path boxes match what was just written.
        Carica_Dati()

    End Sub
    Public Sub Salva_Lang()

        Crea_sSQL(7)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(7), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()

        ' The reload runs Assegna_Dati, which sets the radio buttons and frm_Main's language menu
        ' checks from the value just saved.
        Carica_Dati()

    End Sub
    Private Sub Legge_Pos()

        Crea_sSQL(10)

        cmd = New SqlServerCe.SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim myout As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader

        ' The position columns are converted from text into the Integer fields. If no row is
        ' found, the fields keep their earlier values, which start at 0.
        While myout.Read
            X_Form_Pos_X = myout("POS_X").ToString
            X_Form_Pos_Y = myout("POS_Y").ToString
        End While
        con_W.Close()

        ' Setting Location raises LocationChanged, which copies the position into the fields
        ' Salva_Pos writes.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)


    End Sub
    Private Sub Salva_Pos()

        Crea_sSQL(11)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        ' Writes the last position recorded by LocationChanged for this form's row.
        cmd.ExecuteNonQuery()
        con_W.Close()

    End Sub

    Private Sub txt_Cl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cl.KeyPress

        ' After upper-casing, Enter is dropped when the box is empty, Backspace is kept only when
        ' there is text, and A–Z (codes 65–90) pass. Anything else, such as "5" (53) or Enter with
        ' text present, becomes Chr(0).
        e.KeyChar = Microsoft.VisualBasic.UCase(e.KeyChar)
        Dim KeyAscii As Short = Microsoft.VisualBasic.Asc(e.KeyChar)
        If KeyAscii = (Windows.Forms.Keys.Enter) And txt_Cl.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        ElseIf KeyAscii = (Windows.Forms.Keys.Back) And txt_Cl.TextLength > 0 Then
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        End If

    End Sub
    Private Sub txt_Cl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Cl.TextChanged

        X_Pref_Clu = txt_Cl.Text
        ' Every edit updates the shared X_Pref_Clu and slot 10 at once.
        X_Update_S(10) = txt_Cl.Text

    End Sub

#End Region

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click

        X_Upd = False
        Controllo_Save()

        ' If anything has changed, the first press only shows a message and swaps in the
        ' confirm-exit button, with focus on Save. A second press on btn_Uscit_1 leaves without
        ' saving.
        If X_Upd Then

            lbl_Avvis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(491 + X_Lang_V)))

            btn_Uscit.Visible = False
            btn_Uscit_1.Visible = True
            btn_Sav.Focus()

        Else

            X_Esci = True
            Me.Close()

        End If

    End Sub
    Private Sub btn_Uscit_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit_1.Click

        ' The reload discards pending edits and resets the globals that were changed live, such as
        ' X_Gradient, X_Lang_V and the X_Pref_* values, before the form closes.
        Carica_Dati()

        X_Esci = True
        Me.Close()

    End Sub

    Private Sub rdb_Back_Au_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Back_Au.CheckedChanged
        ' The two radio buttons store "Y" for automatic and "N" for manual, both in slot 15 and in
        ' the shared X_Pref_Back.
        If rdb_Back_Au.Checked = True Then
            X_Pref_Back = "Y"
            X_Update_S(15) = "Y"
        End If
    End Sub

    Private Sub rdb_Back_Ma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Back_Ma.CheckedChanged
        If rdb_Back_Ma.Checked = True Then
            X_Pref_Back = "N"
            X_Update_S(15) = "N"
        End If
    End Sub

    Private Sub btn_Vol_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Vol_M.Click
        ' frm_Volume is shown modally. Afterwards this form's location is copied into the shared
        ' X_Agg_Pos_X/Y and X_Form_Num is set back to 23. VAL_AUDIO is not read again here.
        frm_Volume.ShowDialog()

        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        X_Form_Num = 23

    End Sub
End Class
