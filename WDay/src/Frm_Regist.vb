' Registers a station: after a language is chosen, the user types a call sign in three parts
' (prefix, club letters, unit number), which is looked up in the DIR_GEN table of the Db_Gen
' database. A found record fills the form, and a registration that passes the checks inserts one
' REG_USER row into the Wd database and closes the window. Keystrokes are filtered field by field,
' and Enter in the unit box starts the lookup. A missed lookup offers a separate form that creates
' the record and then repeats the lookup. Settings read at load from IMPOSTAZIONI bound the prefix
' and unit numbers, captions and messages come from numbered resource strings offset by the
' current language value, and form-level flags (X_No_Dir, X_New, X_Error, X_Esci) carry state
' between the handlers.
Imports System.Data.SqlServerCe
Public Class frm_Regist

    ''' <summary>
    ''' Connection to the Wd database, used only for the REG_USER insert in btn_Regis_Click, which
    ''' opens it when closed and closes it right after.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Connection to the Db_Gen database, shared by the directory lookup, the country lookup and
    ''' the settings read; each of them opens it when closed and closes it after reading.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    '==========================================
    Dim X_AT_sn As String = "Y"
    Dim X_Esci As Boolean = False
    Dim X_Rice As String = ""

    ''' <summary>
    ''' Query text slots filled by Crea_sSQL, indexed by the number passed to it; slots 5, 7 and 8
    ''' are never filled by it.
    ''' </summary>
    Dim sSQL(8) As String

    ''' <summary>
    ''' Command shared by every query; each method replaces it with a new command bound to its own
    ''' SQL text and connection.
    ''' </summary>
    Dim cmd As SqlCeCommand

    Dim myDA As SqlCeDataAdapter

    Dim myDataSet As DataSet
    '=====================================================

    Dim X_Error As Boolean = False

    ''' <summary>
    ''' Code of the first rule that failed in Controllo_Errori; btn_Regis_Click turns it into a
    ''' message and a field to focus. Both it and X_Error are reset at the start of each
    ''' registration attempt.
    ''' </summary>
    Dim X_Err_Num As Integer = 0

    ''' <summary>
    ''' True after a lookup found no directory record. While set, btn_Find_R_Click skips clearing
    ''' and checking the fields and repeats the lookup with the stored X_Rice, and btn_Regis_Click
    ''' copies the fields into X_Dat_D before checking them.
    ''' </summary>
    Dim X_No_Dir As Boolean = False

    ''' <summary>
    ''' Twenty slots holding the values written out, filled by Assegna_Dati (0 joined call, 1 club,
    ''' 2 prefix, 3 unit, 4 operator, 14 e-mail, among others); the insert reads them, so
    ''' Assegna_Dati must run before Crea_sSQL(2).
    ''' </summary>
    Dim X_Dat_D(19) As String

    ''' <summary>
    ''' Province code placed as a quoted literal in the PROV_ITA query built by Crea_sSQL(4).
    ''' </summary>
    Dim X_Pv_Cer As String = ""

    ''' <summary>
    ''' Copy of the ITA_ESTERO column of the found record; reset to "N" before each fresh lookup.
    ''' </summary>
    Dim X_Ita_Est As String = "N"

    ''' <summary>
    ''' True after the last lookup missed, False after it found a record.
    ''' </summary>
    Dim X_Contr_Ita_Est As Boolean = False

    ''' <summary>
    ''' Snapshot of txt_Onor_Call taken by Assegna_Dati; Controllo_Errori compares it with "N".
    ''' </summary>
    Dim X_Onor_Call As String = ""

    Dim X_AT_yn As String

    ''' <summary>
    ''' UTC date text taken once at load and written as a quoted literal into DAT_REG, so every
    ''' registration made during one opening of the form carries that value.
    ''' </summary>
    Dim X_Date As String

    Dim X_Form_Num As Integer = 26

    ''' <summary>
    ''' Drives the two-stage clear in btn_Clear_R_Click: set True when a language is confirmed or
    ''' after a clear, False after a lookup. A clear while it is True goes back to the language
    ''' panel.
    ''' </summary>
    Dim X_New As Boolean = False

    ''' <summary>
    ''' Last character of whichever e-mail box changed most recently; both e-mail KeyPress filters
    ''' compare a typed separator with it to refuse the same separator twice in a row.
    ''' </summary>
    Dim X_Last_chr As String

    ''' <summary>
    ''' True once the e-mail text holds an "@", so a second one is refused; recomputed at every key
    ''' press and cleared when either e-mail box loses focus.
    ''' </summary>
    Dim X_Control_Ema As Boolean

    ''' <summary>
    ''' Releases both database connections and the form itself once a close has been allowed by
    ''' FormClosing.
    ''' </summary>
    Private Sub frm_Regist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        con_D.Dispose()

        con_W.Dispose()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Every close is cancelled, including the title-bar button, until X_Esci is True. Only a
    ''' completed registration and the exits (End, Exit, F2) set it, just before Me.Close.
    ''' </summary>
    Private Sub frm_Regist_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If X_Esci = False Then

            e.Cancel = True

        Else

        End If

    End Sub

    ''' <summary>
    ''' Function keys call the matching button handlers directly, so the same checks run as for a
    ''' click. F3 and F4 act only while their buttons are visible, and Escape runs the clear.
    ''' </summary>
    Private Sub frm_Regist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            ' e.Control is a Boolean: True And Keys.F1 is -1 And 112, which gives Keys.F1, while
            ' False gives Keys.None (0). So with Ctrl held, F1 matches here first and opens the
            ' first help page; without Ctrl, F1 falls through to the next case.
            Case e.Control And Keys.F1

                ' rdb_Ita sets X_Lang_V to 0; any other language value opens the second page name.
                If X_Lang_V = 0 Then

                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)

                End If

            Case Keys.F1

                If X_Lang_V = 0 Then

                    Apre_CHM("Registrazione.htm", Me)
                Else
                    Apre_CHM("Registration.htm", Me)

                End If

            Case Keys.F2

                btn_Esci_Click(sender, e)

            Case Keys.F3

                If btn_Anag.Visible = True Then

                    btn_Anag_Click(sender, e)

                Else

                End If

            Case Keys.F4

                If btn_Mod_Anag.Visible = True Then

                    btn_Mod_Anag_Click(sender, e)

                Else

                End If

            ' F5 to F8 and F10 to F12 are listed with no action, so these keys do nothing on this
            ' form.
            Case Keys.F5

            Case Keys.F6

            Case Keys.F7

            Case Keys.F8

            Case Keys.F9

                ' F9 acts only while btn_Regis is enabled.
                If btn_Regis.Enabled = True Then

                    btn_Regis_Click(sender, e)

                Else

                End If


            Case Keys.F10

            Case Keys.F11

            Case Keys.F12

            Case Keys.Escape

                btn_Clear_R_Click(sender, e)

            ' (e.Alt And e.Shift) And Keys.D equals Keys.D only while both Alt and Shift are held;
            ' that case has no action.
            Case (e.Alt And e.Shift) And Keys.D

        End Select

    End Sub

    ''' <summary>
    ''' Settings are read before anything can be typed, because the unit checks in
    ''' txt_Uni_R_TextChanged and Controllo_Errori compare against X_Impos.
    ''' </summary>
    Private Sub frm_Regist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window position is copied to the shared position fields here and again on every
        ' move.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y

        Carica_Impostazioni()
        Assegna_Stringhe()

        ' Resource images are named "_" plus a number; the language buttons reuse these four
        ' names, and txt_Pref_R_TextChanged builds the name from the typed prefix.
        pic_It.Image = My.Resources.Resources.ResourceManager.GetObject("_1")
        pic_Fr.Image = My.Resources.Resources.ResourceManager.GetObject("_14")
        pic_En.Image = My.Resources.Resources.ResourceManager.GetObject("_26")
        pic_Sp.Image = My.Resources.Resources.ResourceManager.GetObject("_30")

        pic_Fissa.Image = My.Resources.Resources.ResourceManager.GetObject("_1")

        ' Data_Time_Utc fills X_Dat_Utc, copied here into X_Date for the insert.
        Data_Time_Utc()

        X_Date = X_Dat_Utc

    End Sub

    Private Sub frm_Regist_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y

    End Sub

    ''' <summary>
    ''' Fills the client area with a vertical gradient, lime at the top to yellow at the bottom,
    ''' sized to the current form height; the brush is disposed at the end of each paint.
    ''' </summary>
    Private Sub frm_Regist_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim MyGrfx As System.Drawing.Graphics
        Dim BrushBack As System.Drawing.Drawing2D.LinearGradientBrush

        Dim MyColor1, MyColor2 As System.Drawing.Color

        'create the first color
        MyColor1 = Color.Lime
        'create the second color
        MyColor2 = Color.Yellow
        'define the form graphics
        MyGrfx = e.Graphics
        'create the background brush for the form
        BrushBack = New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), MyColor1, MyColor2)
        'fill the background of the form
        MyGrfx.FillRectangle(BrushBack, 0, 0, Me.Width, Me.Height)

        BrushBack.Dispose()

    End Sub

    Private Sub frm_Regist_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        ' Repaints on resize, so the gradient is rebuilt from the new Me.Height.
        Me.Invalidate()

    End Sub

    ''' <summary>
    ''' Looks up the typed call in DIR_GEN. It either fills the form from the found record and
    ''' enables registration, or takes the not-found path that offers creating the record. Enter in
    ''' the unit box runs it, and so do the record, edit and update buttons after their dialogs
    ''' close.
    ''' </summary>
    Private Sub btn_Find_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find_R.Click

        ' X_Pref_Del comes from the COUNTRY row of the typed prefix (Legge_Country). When it is
        ' "Y", the first search only shows a warning and resets the flag to "N", so the next
        ' search goes ahead.
        If X_Pref_Del = "Y" Then

            X_Pref_Del = "N"

            ' Key example: with X_Lang_V 1000, Str(575 + 1000) gives " 1575", Trim drops the sign
            ' space and the key is "String1575". Every message on this form is picked this way.
            lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(575 + X_Lang_V))) & "-" & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))

            txt_Pref_R.Focus()

            Exit Sub

        Else


        End If

        ' Clearing and the field checks run only on a fresh search; after a miss, X_No_Dir keeps
        ' the earlier X_Rice and the fields as typed.
        If X_No_Dir = False Then

            Dim Contr As Control

            For Each Contr In pan_Avv.Controls

                ' Only controls tagged "X" in pan_Avv are emptied here; btn_Clear_R_Click also
                ' empties those tagged "Y".
                If Contr.Tag = "X" Then

                    Contr.Text = ""

                Else

                End If
            Next

            X_New = False

            ' X_first_Call "0" means no record found; it stays "0" unless the reader below returns
            ' a row.
            X_first_Call = "0"

            X_First_Oper = ""

            X_Ita_Est = "N"

            btn_Regis.Enabled = False

            ' Example: prefix "4", club "AB" and unit "12" give X_Rice "4AB12".
            X_Rice = Trim(txt_Pref_R.Text) & Trim(txt_Club_R.Text) & Trim(txt_Uni_R.Text)

            ' An empty combined call sends focus to the prefix. After that, each part must be
            ' non-empty in turn, and focus goes to the first empty one.
            If Len(X_Rice) = 0 Then

                txt_Pref_R.Focus()

                Exit Sub

            Else


            End If


            If Trim(txt_Pref_R.TextLength) = 0 Then

                txt_Pref_R.Focus()

                Exit Sub

            Else

            End If

            If Trim(txt_Club_R.TextLength) = 0 Then

                txt_Club_R.Focus()

                Exit Sub

            Else

            End If

            If Trim(txt_Uni_R.TextLength) = 0 Then

                txt_Uni_R.Focus()

                Exit Sub

            Else

            End If

        Else

        End If

        ' The call goes in as the @call parameter instead of being joined into the SQL text.
        Call Crea_sSQL(1)

        cmd = New SqlCeCommand(sSQL(1), con_D)

        cmd.Parameters.AddWithValue("@call", X_Rice)

        If con_D.State = ConnectionState.Closed Then

            con_D.Open()

        Else

        End If


        Dim RdrConta As SqlCeDataReader = cmd.ExecuteReader

        ' Each row read overwrites the form fields, so with several rows the last one wins; with
        ' none, the fields keep the values emptied above.
        Do While RdrConta.Read

            X_first_Call = RdrConta("CALL").ToString

            X_First_Oper = RdrConta("OPER").ToString

            lbl_Ope_R.Text = RdrConta("OPER").ToString

            txt_Pv_Rr.Text = RdrConta("PROV_RES_SIG").ToString

            txt_Pv_Tr.Text = RdrConta("PROV_RTX_SIG_NAZ").ToString

            txt_Pv_Tr_it.Text = RdrConta("PROV_RTX_SIG_IT").ToString

            txt_MF_R.Text = RdrConta("M_F").ToString

            txt_Email.Text = RdrConta("E_MAIL_1").ToString

            ' Both e-mail boxes get the same stored address, so the match check in
            ' Controllo_Errori passes unless the user edits one of them.
            txt_Email_2.Text = RdrConta("E_MAIL_1").ToString

            X_Ita_Est = RdrConta("ITA_ESTERO").ToString

            lbl_Abil.Text = RdrConta("ABIL_SOSPESA").ToString

            lbl_Ab_Wd.Text = RdrConta("ABIL_WD").ToString

            txt_Onor_Call.Text = RdrConta("STAZ_ONOR").ToString


        Loop

        con_D.Close()

        ' A record with ABIL_SOSPESA "Y" or ABIL_WD "N" stops here: the warning is shown in red on
        ' yellow, and the register, update, new-record and confirm buttons are disabled.
        If lbl_Abil.Text = "Y" Or lbl_Ab_Wd.Text = "N" Then

            lbl_Avv_R.ForeColor = Color.Red

            lbl_Avv_R.BackColor = Color.Yellow

            lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(586 + X_Lang_V))) & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(587 + X_Lang_V)))

            btn_Regis.Enabled = False

            btn_aggiorn.Enabled = False

            btn_Anag.Enabled = False

            btn_Conf.Enabled = False

            Exit Sub

        Else

        End If

        ' No row found: X_No_Dir is set so the next search or registration works from the typed
        ' fields, and Non_Trovato shows the button that creates the record.
        If X_first_Call = "0" Then

            X_Contr_Ita_Est = True

            X_No_Dir = True

            lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(14 + X_Lang_V))) & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(14 + X_Lang_V)))

            Non_Trovato()

            Exit Sub

        Else

            ' Row found: Assegna_Dati copies the filled form into X_Dat_D, the edit button takes
            ' the place of the create button, and registration is enabled with focus on it.
            X_Contr_Ita_Est = False

            X_No_Dir = False

            Assegna_Dati()

            btn_Anag.Visible = False

            btn_Mod_Anag.Visible = True

            btn_Regis.Enabled = True

            btn_Regis.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Checks the form and inserts one REG_USER row, then closes the form. The button is disabled
    ''' first so a second click or F9 cannot start another insert; a failed check enables it again.
    ''' </summary>
    Private Sub btn_Regis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Regis.Click

        btn_Regis.Enabled = False

        lbl_Avv_R.ForeColor = Color.Blue

        X_Error = False

        X_Err_Num = 0

        ' After a missed lookup the fields were never copied, so they are copied now, before the
        ' checks read them.
        If X_No_Dir = True Then

            Assegna_Dati()

        Else
        End If

        ' Controllo_Errori leaves X_Error and the code of the first failing rule. The Select below
        ' shows that rule's message and moves focus to the field to correct.
        Controllo_Errori()

        If X_Error = True Then

            btn_Regis.Enabled = True

            lbl_Avv_R.ForeColor = Color.Red

            ' Codes 8 and 9 share one message and differ only in the field that gets focus.
            Select Case X_Err_Num

                Case 1

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(24 + X_Lang_V)))

                    txt_MF_R.Focus()

                Case 2

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(19 + X_Lang_V)))
                    txt_Club_R.Focus()

                Case 3

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))

                    txt_Pref_R.Focus()

                Case 4

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(20 + X_Lang_V)))

                    txt_Uni_R.Focus()

                Case 5

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(21 + X_Lang_V)))

                    txt_Uni_R.Focus()

                Case 6

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(22 + X_Lang_V)))

                    txt_Uni_R.Focus()

                Case 7

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V)))

                    lbl_Ope_R.Focus()

                Case 8

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V)))

                    txt_Pv_Rr.Focus()

                Case 9

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V)))

                    txt_Pv_Tr.Focus()

                Case 10

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(25 + X_Lang_V)))

                    txt_Onor_Call.Focus()

                Case 11

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(26 + X_Lang_V)))

                    txt_Onor_Call.Focus()
                Case 12

                    lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(573 + X_Lang_V)))

                    txt_Email.Focus()


            End Select

            Exit Sub

        Else
        End If

        ' With no directory record, the typed call and operator become the shared first call and
        ' operator for this registration.
        If X_first_Call = "0" Then

            Assegna_Dati()

            X_first_Call = X_Dat_D(0)

            X_First_Oper = X_Dat_D(4)

        Else
        End If

        ' Only call, operator, club and e-mail are passed as parameters; the date, contest code 3,
        ' prefix and unit are written into the SQL text by Crea_sSQL(2).
        Call Crea_sSQL(2)

        cmd = New SqlCeCommand(sSQL(2), con_W)

        cmd.Parameters.AddWithValue("@call", X_Dat_D(0))
        cmd.Parameters.AddWithValue("@oper", X_Dat_D(4))
        cmd.Parameters.AddWithValue("@club", X_Dat_D(1))
        cmd.Parameters.AddWithValue("@email", X_Dat_D(14))

        If con_W.State = ConnectionState.Closed Then

            con_W.Open()

        Else
        End If


        cmd.ExecuteNonQuery()

        con_W.Close()

        ' X_Backup is set True here, while both exit buttons set it False before closing.
        X_First = False

        X_No_Dir = False
        X_Backup = True
        X_Esci = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the record-creation form with the three call parts filled in, hiding this form while
    ''' that modal dialog is open.
    ''' </summary>
    Private Sub btn_Anag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Anag.Click

        frm_Anag_Mod_Ins.txt_Pref_I.Text = Trim(Me.txt_Pref_R.Text)

        frm_Anag_Mod_Ins.txt_Club_I.Text = Trim(Me.txt_Club_R.Text)

        frm_Anag_Mod_Ins.txt_Uni_I.Text = Trim(Me.txt_Uni_R.Text)

        Me.lbl_Avv_R.Text = ""

        Me.Visible = False

        ' Shared flags set while the dialog runs; X_Insert and X_Reg_Ins are reset when it
        ' returns, and X_Modif and X_Mod_Esc stay as set.
        X_Insert = True

        X_Modif = False

        X_Reg_Ins = True

        X_Mod_Esc = True

        frm_Anag_Mod_Ins.ShowDialog()

        X_Insert = False

        X_Reg_Ins = False

        Me.Visible = True

        ' The lookup runs again so a record saved in the dialog can be found. X_No_Dir is still
        ' True from the miss, so it reuses X_Rice and does not clear the fields.
        btn_Find_R_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Same steps as btn_Anag_Click, but with X_Modif True and X_Insert False. It leaves the
    ''' message label and X_Mod_Esc untouched, and the lookup afterwards reloads the record's
    ''' values.
    ''' </summary>
    Private Sub btn_Mod_Anag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mod_Anag.Click

        frm_Anag_Mod_Ins.txt_Pref_I.Text = Trim(Me.txt_Pref_R.Text)

        frm_Anag_Mod_Ins.txt_Club_I.Text = Trim(Me.txt_Club_R.Text)

        frm_Anag_Mod_Ins.txt_Uni_I.Text = Trim(Me.txt_Uni_R.Text)

        Me.Visible = False

        X_Insert = False

        X_Modif = True

        X_Reg_Ins = True

        frm_Anag_Mod_Ins.ShowDialog()

        X_Insert = False

        X_Reg_Ins = False

        Me.Visible = True

        btn_Find_R_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Sets the shared contest type to 3 and the position, calls frm_Main.Carica_Web, shows
    ''' frm_Aggior_Auto modally and then repeats the lookup.
    ''' </summary>
    Private Sub btn_aggiorn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aggiorn.Click

        X_Contest_Type = 3

        X_Agg_Pos_X = Me.Location.X

        X_Agg_Pos_Y = Me.Location.Y

        X_Gradient = True
        frm_Main.Carica_Web()

        frm_Aggior_Auto.ShowDialog()

        btn_Find_R_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Two-stage clear. With X_New False (right after a search) it empties the fields tagged "X" or
    ''' "Y" and sets X_New True. With X_New True it sets X_New False and calls itself once; that
    ''' inner call clears the fields and sets X_New back to True. The outer call then hides pan_Avv
    ''' and shows pan_Lang, so a second Escape returns to the language choice.
    ''' </summary>
    Private Sub btn_Clear_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_R.Click

        lbl_Avv_R.ForeColor = Color.Blue
        lbl_Avv_R.BackColor = Color.White
        lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(1 + X_Lang_V)))

        Dim Contr As Control

        For Each Contr In pan_Avv.Controls
            If Contr.Tag = "X" Or Contr.Tag = "Y" Then
                Contr.Text = ""
            Else

            End If
        Next

        If X_New = True Then

            X_New = False

            btn_Clear_R_Click(sender, e)

            pan_Avv.Visible = False

            pan_Lang.Visible = True

        Else

            X_New = True

        End If

        ' Both stages end with the search reset: no stored call, no miss flag, no operator, both
        ' record buttons hidden and registration disabled.
        X_Rice = ""
        X_No_Dir = False

        lbl_Ope_R.Text = ""
        btn_Anag.Visible = False
        btn_Mod_Anag.Visible = False
        btn_Regis.Enabled = False

        lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(1 + X_Lang_V)))
        txt_Pref_R.Focus()

    End Sub

    ''' <summary>
    ''' Calls frm_Main's exit handler first, then sets X_Esci so this form's own close is accepted.
    ''' </summary>
    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        X_Backup = False
        frm_Main.btn_Exi_Click(sender, e)
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each language button sets X_Lang_V to its resource offset (0, 1000, 2000 or 3000), reloads
    ''' the captions, shows the confirmation text and picture and enables btn_Conf. Nothing happens
    ''' when the button is being unchecked.
    ''' </summary>
    Private Sub rdb_Ita_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_Ita.CheckedChanged

        If rdb_Ita.Checked = True Then

            X_Lang_V = 0

            Assegna_Stringhe()

            rtb_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(542 + X_Lang_V)))

            pic_Country.Image = My.Resources.Resources.ResourceManager.GetObject("_1")

            btn_Conf.Enabled = True
            btn_Conf.Focus()

        Else

        End If

    End Sub

    ''' <summary>
    ''' Offset 1000, so the confirmation text key becomes "String1542".
    ''' </summary>
    Private Sub rdb_Ing_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_Ing.CheckedChanged

        If rdb_Ing.Checked = True Then

            X_Lang_V = 1000

            Assegna_Stringhe()

            rtb_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(542 + X_Lang_V)))

            pic_Country.Image = My.Resources.Resources.ResourceManager.GetObject("_26")

            btn_Conf.Enabled = True
            btn_Conf.Focus()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Offset 2000, so the confirmation text key becomes "String2542".
    ''' </summary>
    Private Sub rdb_Fr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Fr.CheckedChanged

        If rdb_Fr.Checked = True Then

            X_Lang_V = 2000

            Assegna_Stringhe()

            rtb_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(542 + X_Lang_V)))

            pic_Country.Image = My.Resources.Resources.ResourceManager.GetObject("_14")

            btn_Conf.Enabled = True
            btn_Conf.Focus()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Offset 3000, so the confirmation text key becomes "String3542"; there is no Else branch, but
    ''' the unchecked case does nothing here either.
    ''' </summary>
    Private Sub rdb_Sp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Sp.CheckedChanged

        If rdb_Sp.Checked = True Then

            X_Lang_V = 3000

            Assegna_Stringhe()

            rtb_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(542 + X_Lang_V)))

            pic_Country.Image = My.Resources.Resources.ResourceManager.GetObject("_30")

            btn_Conf.Enabled = True
            btn_Conf.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Lets only digits into the prefix, and never a leading zero; setting KeyChar to Chr(0) throws
    ''' the key away. Enter moves to the club box only when a prefix exists, Backspace works only on
    ''' a non-empty box, "/" or "\" shows a warning until the next tim_Avv tick, and any other key
    ''' is dropped.
    ''' </summary>
    Private Sub txt_Pref_R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pref_R.KeyPress

        ' Letters are upper-cased first, so the 65 to 90 range below covers both cases.
        e.KeyChar = UCase(e.KeyChar)

        Dim Test_Car As Short = Asc(e.KeyChar)

        If e.KeyChar = "0" And txt_Pref_R.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 13 And txt_Pref_R.TextLength > 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

            txt_Club_R.Focus()

        ElseIf Test_Car = 13 And txt_Pref_R.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 8 And txt_Pref_R.TextLength > 0 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 64 And Test_Car < 91 And txt_Pref_R.TextLength > 0 Then

            Dim Test_1 As String

            Test_1 = Chr(Test_Car)

            Test_Car = 0

            txt_Club_R.Text = Test_1

            txt_Club_R.Focus()

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 47 And Test_Car < 58 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 47 Or Test_Car = 92 Then

            lbl_Avv_R.ForeColor = Color.Red

            lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(13 + X_Lang_V)))

            tim_Avv.Enabled = True

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        Else

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        End If

    End Sub

    ''' <summary>
    ''' Contr_Zero checks the new text, and when it reports X_Err_Zero the box is replaced with
    ''' X_value_Z. Then the pic_Country image named "_" plus the prefix is loaded (prefix 26 loads
    ''' "_26"; a name with no resource yields Nothing and an empty picture), and Legge_Country reads
    ''' the country for the prefix.
    ''' </summary>
    Private Sub txt_Pref_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pref_R.TextChanged


        If txt_Pref_R.TextLength < 1 Then

            Exit Sub

        Else

        End If

        Call Contr_Zero(txt_Pref_R.Text)

        If X_Err_Zero = True Then

            txt_Pref_R.Text = X_value_Z

            X_Err_Zero = False

        Else

        End If


        Dim S_pic As String = ""

        If txt_Pref_R.TextLength > 0 Then

            S_pic = "_" & Trim(txt_Pref_R.Text)

            pic_Country.Image = My.Resources.Resources.ResourceManager.GetObject(S_pic)

        Else


        End If

        Legge_Country()

    End Sub

    ''' <summary>
    ''' The caret goes after the first character, the letter the prefix box hands over, so typing
    ''' continues behind it rather than replacing it.
    ''' </summary>
    Private Sub txt_Club_R_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club_R.GotFocus

        txt_Club_R.SelectionStart = 1

        txt_Club_R.SelectionLength = 0

    End Sub

    ''' <summary>
    ''' Accepts upper-cased letters. A digit 1 to 9 ends the club part: it is moved into the unit
    ''' box, focus follows and the key is dropped here. Zero (code 48) is left out of that range and
    ''' is discarded, just as the unit box refuses a leading zero.
    ''' </summary>
    Private Sub txt_Club_R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club_R.KeyPress

        e.KeyChar = UCase(e.KeyChar)

        Dim Test_Car As Short = Asc(e.KeyChar)

        If Test_Car = 13 And txt_Club_R.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        End If

        ' These Enter checks are separate Ifs. After one has set Test_Car to 0, the chain below
        ' sees 0, and its final Else only discards the key again.
        If Test_Car = 13 And txt_Club_R.TextLength > 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

            txt_Uni_R.Focus()

        End If

        If Test_Car = 8 And txt_Club_R.TextLength > 0 Then

            e.KeyChar = Chr(Test_Car)

        Else

            If Test_Car > 64 And Test_Car < 91 Then

                e.KeyChar = Chr(Test_Car)

            ElseIf Test_Car > 48 And Test_Car < 58 Then

                Dim Test_1 As String

                Test_1 = Chr(Test_Car)

                Test_Car = 0

                txt_Uni_R.Text = Test_1

                txt_Uni_R.Focus()

                e.KeyChar = Chr(Test_Car)

            ElseIf Test_Car = 47 Or Test_Car = 92 Then

                lbl_Avv_R.ForeColor = Color.Red

                lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(13 + X_Lang_V)))

                tim_Avv.Enabled = True

                Test_Car = 0

                e.KeyChar = Chr(Test_Car)

            Else

                Test_Car = 0

                e.KeyChar = Chr(Test_Car)

            End If

        End If

    End Sub

    ''' <summary>
    ''' X_AT_sn picks which unit limit Controllo_Errori applies; it is "Y" only when the trimmed
    ''' club is exactly "AT".
    ''' </summary>
    Private Sub txt_Club_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club_R.TextChanged

        If Trim(txt_Club_R.Text) = "AT" Then
            X_AT_sn = "Y"
        Else
            X_AT_sn = "N"
        End If

    End Sub

    ''' <summary>
    ''' Same caret placement as the club box, after the digit handed over from it.
    ''' </summary>
    Private Sub txt_Uni_R_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Uni_R.GotFocus

        txt_Uni_R.SelectionStart = 1

        txt_Uni_R.SelectionLength = 0

    End Sub
    ''' <summary>
    ''' Not upper-cased, since only digits pass. Enter with text calls btn_Find_R_Click, so Enter
    ''' here is the usual way to start the lookup.
    ''' </summary>
    Private Sub txt_Uni_R_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Uni_R.KeyPress


        Dim Test_Car As Short = Asc(e.KeyChar)

        If e.KeyChar = "0" And txt_Uni_R.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 13 And txt_Uni_R.TextLength > 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

            btn_Find_R_Click(sender, e)

        ElseIf Test_Car = 13 And txt_Uni_R.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 8 And txt_Uni_R.TextLength > 0 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 47 And Test_Car < 58 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 47 Or Test_Car = 92 Then

            lbl_Avv_R.ForeColor = Color.Red

            lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(13 + X_Lang_V)))

            tim_Avv.Enabled = True

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        Else

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        End If

    End Sub

    ''' <summary>
    ''' For club "AT", the unit sets txt_Onor_Call: below X_Impos(2) gives "N", and strictly between
    ''' X_Impos(2) and X_Impos(3) gives "Y". With limits 100 and 200, unit 50 gives "N" and 150
    ''' gives "Y", while exactly 100, or 200 and above, leaves the flag as it was. Any other club
    ''' gives "N".
    ''' </summary>
    Private Sub txt_Uni_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Uni_R.TextChanged

        If txt_Uni_R.TextLength = 0 Then

        Else

            Dim strncall As String

            strncall = Trim(txt_Uni_R.Text)

            Contr_Zero(txt_Uni_R.Text)

            If X_Err_Zero = True Then

                txt_Uni_R.Text = X_value_Z

                X_Err_Zero = False

            Else
            End If

            If txt_Club_R.Text = "AT" Then

                ' CInt needs numeric text; the KeyPress filter admits only digits into this box.
                If CInt(txt_Uni_R.Text) < X_Impos(2) Then

                    txt_Onor_Call.Text = "N"

                End If

                If CInt(txt_Uni_R.Text) > X_Impos(2) And CInt(txt_Uni_R.Text) < X_Impos(3) Then

                    txt_Onor_Call.Text = "Y"

                End If

            Else

                txt_Onor_Call.Text = "N"

            End If

        End If

    End Sub

    Private Sub txt_Onor_Call_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Onor_Call.TextChanged

    End Sub

    Private Sub txt_Pv_Rr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pv_Rr.TextChanged

    End Sub

    Private Sub txt_Pv_Tr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pv_Tr.TextChanged

    End Sub

    Private Sub txt_Pv_Tr_it_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pv_Tr_it.TextChanged

    End Sub

    Private Sub txt_Cou_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cou_R.TextChanged

    End Sub

    Private Sub txt_MF_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_MF_R.TextChanged

    End Sub

    ''' <summary>
    ''' Limits the address to letters, digits, one "@" and the separators "_", "-" and ".". "@" and
    ''' the separators are refused as the first character. A separator is refused when it equals the
    ''' last character of the text, so "." right after a trailing "." is dropped. Enter moves to the
    ''' confirmation box only when text exists.
    ''' </summary>
    Private Sub txt_Email_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Email.KeyPress

        Dim Test_Car As Short = Asc(e.KeyChar)

        ' Recomputed before the checks, because the other box or a focus loss may have changed
        ' X_Control_Ema.
        If InStr(txt_Email.Text, "@") <> 0 Then

            X_Control_Ema = True

        Else

            X_Control_Ema = False

        End If

        If Test_Car = 13 And txt_Email.TextLength > 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

            txt_Email_2.Focus()

        ElseIf Test_Car = 13 And txt_Email.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 8 And txt_Email.TextLength > 0 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 95 And txt_Email.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 95 And txt_Email.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 45 And txt_Email.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 45 And txt_Email.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0
            Else

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 46 And txt_Email.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 46 And txt_Email.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0
            Else

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 64 And txt_Email.TextLength > 0 And X_Control_Ema = False Then

            ' Reached only while no "@" is present. A second "@" skips this branch and the next
            ' one and ends in the final Else, which drops it.
            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 64 And txt_Email.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 64 And Test_Car < 91 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 96 And Test_Car < 123 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 47 And Test_Car < 58 Then

            e.KeyChar = Chr(Test_Car)

        Else

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        End If

    End Sub

    Private Sub txt_Email_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Email.LostFocus

        X_Control_Ema = False

    End Sub

    ''' <summary>
    ''' Keeps X_Last_chr as the final character of the text, so "ab." gives "."; when the box is
    ''' emptied, the previous value stays. An "@" at the end also sets X_Control_Ema.
    ''' </summary>
    Private Sub txt_Email_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Email.TextChanged

        Dim X_Conte As String = txt_Email.Text

        Dim Start As Integer = txt_Email.TextLength - 1

        If txt_Email.TextLength > 0 Then

            X_Last_chr = X_Conte.Substring(Start, 1)

        Else

        End If

        If X_Last_chr = "@" Then

            X_Control_Ema = True

        Else

        End If
    End Sub

    ''' <summary>
    ''' Same filter as txt_Email, applied to the confirmation box, except that Enter here moves
    ''' focus to btn_Regis; X_Last_chr and X_Control_Ema are shared with the first box.
    ''' </summary>
    Private Sub txt_Email_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Email_2.KeyPress

        Dim Test_Car As Short = Asc(e.KeyChar)

        If InStr(txt_Email_2.Text, "@") <> 0 Then

            X_Control_Ema = True

        Else

            X_Control_Ema = False

        End If

        If Test_Car = 13 And txt_Email_2.TextLength > 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

            btn_Regis.Focus()

        ElseIf Test_Car = 13 And txt_Email_2.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 8 And txt_Email_2.TextLength > 0 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 95 And txt_Email_2.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 95 And txt_Email_2.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 45 And txt_Email_2.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 45 And txt_Email_2.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0
            Else

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 46 And txt_Email_2.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 46 And txt_Email_2.TextLength > 0 Then

            If X_Last_chr = Chr(Test_Car) Then

                Test_Car = 0
            Else

            End If

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 64 And txt_Email_2.TextLength > 0 And X_Control_Ema = False Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car = 64 And txt_Email_2.TextLength = 0 Then

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 64 And Test_Car < 91 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 96 And Test_Car < 123 Then

            e.KeyChar = Chr(Test_Car)

        ElseIf Test_Car > 47 And Test_Car < 58 Then

            e.KeyChar = Chr(Test_Car)

        Else

            Test_Car = 0

            e.KeyChar = Chr(Test_Car)

        End If

    End Sub

    Private Sub txt_Email_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Email_2.LostFocus

        X_Control_Ema = False

    End Sub

    ''' <summary>
    ''' Same tracking as txt_Email_TextChanged; both boxes write the single X_Last_chr.
    ''' </summary>
    Private Sub txt_Email_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Email_2.TextChanged

        Dim X_Conte As String = txt_Email_2.Text

        Dim Start As Integer = txt_Email_2.TextLength - 1

        If txt_Email_2.TextLength > 0 Then

            X_Last_chr = X_Conte.Substring(Start, 1)

        Else

        End If

        If X_Last_chr = "@" Then

            X_Control_Ema = True

        Else

        End If

    End Sub

    ''' <summary>
    ''' Builds the SQL text for query X_Sc into sSQL(X_Sc). Cases 1 and 2 use parameters the caller
    ''' must add. Cases 0 and 4 put CInt(txt_Pref_R.Text) into the text, so the prefix must be
    ''' numeric, and cases 3 and 4 quote field text directly. Case 5 builds nothing.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Select Case X_Sc

            Case 0

                sSQL(0) = "SELECT * FROM COUNTRY "

                sSQL(0) += "WHERE PREFIX = " & CInt(txt_Pref_R.Text)

            Case 1

                sSQL(1) = "SELECT * FROM DIR_GEN "

                sSQL(1) += "WHERE CALL = @call"

            ' With prefix "4" and unit "12", the VALUES part ends ",3,@club, 4, 12,@email)":
            ' COD_CONTEST is always 3, and DAT_REG gets X_Date in single quotes.
            Case 2        'WD

                sSQL(2) = "INSERT INTO REG_USER ("


                sSQL(2) += "CALL,"
                sSQL(2) += "OPER,"
                sSQL(2) += "DAT_REG,"
                sSQL(2) += "COD_CONTEST,"
                sSQL(2) += "CLUB,"
                sSQL(2) += "PREFIX,"
                sSQL(2) += "UNIT,"
                sSQL(2) += "EMAIL"


                sSQL(2) += ") VALUES ("
                sSQL(2) += "@call,"
                sSQL(2) += "@oper,"
                sSQL(2) += "'" & X_Date & "',"
                sSQL(2) += 3 & ","
                sSQL(2) += "@club,"
                sSQL(2) += " " & CInt(X_Dat_D(2)) & ","
                sSQL(2) += " " & CInt(X_Dat_D(3)) & ","
                sSQL(2) += "@email)"

            Case 3

                sSQL(3) = "SELECT * FROM NOMI_OPER "
                sSQL(3) += "WHERE NAME = '" & Trim(lbl_Ope_R.Text) & "'"

            Case 4

                sSQL(4) = "SELECT * FROM PROV_ITA "

                sSQL(4) += "WHERE PROV_SIG = '" & X_Pv_Cer & "' "

                sSQL(4) += "AND PREFIX = " & CInt(txt_Pref_R.Text)

            Case 5


            Case 6

                sSQL(6) = "SELECT * FROM IMPOSTAZIONI "

        End Select

    End Sub

    ''' <summary>
    ''' Reloads the captions from the resource strings for the current X_Lang_V. The title adds the
    ''' version as Major.Minor.MinorRevision, then " Build " and the Build number. The language
    ''' prompt (keys 29, 1029, 2029, 3029) and the four language button captions use fixed keys with
    ''' no offset, so they read the same whatever language is active.
    ''' </summary>
    Private Sub Assegna_Stringhe()

        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(32 + X_Lang_V))) & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision & " Build " & My.Application.Info.Version.Build

        lbl_Reg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(32 + X_Lang_V)))

        lbl_Ope.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))

        lbl_Avv_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(1 + X_Lang_V)))

        rtb_Lang.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(29))) & vbLf & vbLf

        rtb_Lang.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(1029))) & vbLf & vbLf)

        rtb_Lang.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(2029))) & vbLf & vbLf)

        rtb_Lang.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(3029))))

        lbl_Find.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(62 + X_Lang_V)))

        btn_Exit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(28 + X_Lang_V)))

        btn_aggiorn.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(36 + X_Lang_V)))

        btn_Clear_R.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(37 + X_Lang_V)))

        btn_Regis.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(44 + X_Lang_V)))

        btn_Anag.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(571 + X_Lang_V)))

        btn_Mod_Anag.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V)))

        rdb_Ing.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(1031)))

        rdb_Ita.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(30)))

        rdb_Fr.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(2325)))

        rdb_Sp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(3326)))

        btn_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(44 + X_Lang_V)))

        lbl_Conf_Ema.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(574 + X_Lang_V)))

        ' Centering runs after the texts are set, since it acts on the text present at that
        ' moment.
        Allinea()

    End Sub

    ''' <summary>
    ''' SelectAll followed by SelectionAlignment centers all text the two rich text boxes hold at
    ''' the time of the call.
    ''' </summary>
    Private Sub Allinea()

        rtb_Lang.SelectAll()

        rtb_Lang.SelectionAlignment = HorizontalAlignment.Center

        rtb_Conf.SelectAll()

        rtb_Conf.SelectionAlignment = HorizontalAlignment.Center

    End Sub

    ''' <summary>
    ''' Reads the COUNTRY row for the typed prefix into txt_Cou_R and X_Pref_Del. The country box is
    ''' emptied first, so an unknown prefix leaves it blank, while X_Pref_Del keeps its earlier
    ''' value when no row matches. The Finally closes con_D even if the query throws.
    ''' </summary>
    Private Sub Legge_Country()

        txt_Cou_R.Text = ""

        Call Crea_sSQL(0)

        cmd = New SqlCeCommand(sSQL(0), con_D)

        If con_D.State = ConnectionState.Closed Then

            con_D.Open()

        Else


        End If


        Try

            Using RdrConta As SqlCeDataReader = cmd.ExecuteReader

                Do While RdrConta.Read

                    txt_Cou_R.Text = RdrConta("COUNTRY_NAME").ToString

                    X_Pref_Del = RdrConta("PREF_DEL").ToString

                Loop

            End Using

        Finally

            con_D.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Reads IMPOSTAZIONI into the shared X_Impos slots 0 to 3 (MAX_PREFIX, MAX_UNI_AT,
    ''' MAX_UNI_ONOR, MAX_UNI_NO_AT). With several rows the last one wins; with none, the slots keep
    ''' their earlier values.
    ''' </summary>
    Private Sub Carica_Impostazioni()

        Call Crea_sSQL(6)

        cmd = New SqlCeCommand(sSQL(6), con_D)

        If con_D.State = ConnectionState.Closed Then

            con_D.Open()

        Else


        End If


        Dim RdrConta As SqlCeDataReader = cmd.ExecuteReader

        Do While RdrConta.Read

            X_Impos(0) = RdrConta("MAX_PREFIX").ToString

            X_Impos(1) = RdrConta("MAX_UNI_AT").ToString

            X_Impos(2) = RdrConta("MAX_UNI_ONOR").ToString

            X_Impos(3) = RdrConta("MAX_UNI_NO_AT").ToString

        Loop

        con_D.Close()

    End Sub


    ''' <summary>
    ''' Copies the typed fields into X_Dat_D and into the shared X_Pref_Use, X_Club_Use and
    ''' X_Unit_Use. Slot 0 is the joined call, in the same form as X_Rice, and slots 5 and 15 both
    ''' hold the txt_Onor_Call text. Prefix and unit go through CInt, so both boxes must hold digits
    ''' when this runs.
    ''' </summary>
    Private Sub Assegna_Dati()

        X_Dat_D(0) = Trim(txt_Pref_R.Text) & Trim(txt_Club_R.Text) & Trim(txt_Uni_R.Text)

        X_Dat_D(1) = Trim(txt_Club_R.Text)

        X_Dat_D(2) = Trim(txt_Pref_R.Text)

        X_Dat_D(3) = Trim(txt_Uni_R.Text)

        X_Dat_D(4) = Trim(lbl_Ope_R.Text)

        X_Dat_D(5) = Trim(txt_Onor_Call.Text)

        X_Dat_D(6) = Trim(txt_MF_R.Text)

        X_Dat_D(7) = Trim(txt_Pv_Rr.Text)

        X_Dat_D(8) = Trim(txt_Pv_Tr.Text)

        X_Dat_D(18) = Trim(txt_Pv_Tr_it.Text)

        X_Dat_D(9) = Trim(txt_Cou_R.Text)

        X_Dat_D(14) = Trim(txt_Email.Text)

        X_Dat_D(15) = Trim(txt_Onor_Call.Text)

        X_Onor_Call = txt_Onor_Call.Text

        X_Pref_Use = CInt(txt_Pref_R.Text)

        X_Club_Use = Trim(txt_Club_R.Text)

        X_Unit_Use = CInt(txt_Uni_R.Text)

    End Sub

    ''' <summary>
    ''' Shows the create-record button, sets the shared X_Anag to 6, shows the not-found message and
    ''' moves focus to the button so Enter opens it.
    ''' </summary>
    Private Sub Non_Trovato()

        btn_Anag.Visible = True

        X_Anag = 6

        lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(192 + X_Lang_V)))

        btn_Anag.Focus()

    End Sub

    ''' <summary>
    ''' Checks the registration rules in a fixed order and stops at the first one that fails,
    ''' leaving X_Error True and its code in X_Err_Num. X_Error becomes False only when every rule
    ''' passes and the two e-mail boxes match. So an empty M_F field is reported before any limit,
    ''' and the prefix limit before the unit limits.
    ''' </summary>
    Private Sub Controllo_Errori()

        X_Error = True

        If txt_MF_R.TextLength = 0 Then

            X_Err_Num = 1

            Exit Sub

        End If

        If txt_Club_R.TextLength > 5 Then

            X_Err_Num = 2

            Exit Sub

        End If


        ' A prefix above MAX_PREFIX (X_Impos(0)) gives code 3.
        If CInt(txt_Pref_R.Text) > X_Impos(0) Then

            X_Err_Num = 3

            Exit Sub

        End If


        ' The unit limit depends on the club: a club other than "AT" may go up to X_Impos(3) (code
        ' 6), while "AT" may go up to X_Impos(2) (code 4). With limits 100 and 200, unit 150
        ' passes for club "AB" but fails with code 4 for "AT".
        If CInt(txt_Uni_R.Text) > X_Impos(3) And X_AT_sn = "N" Then

            X_Err_Num = 6

            Exit Sub

        Else


        End If


        If CInt(txt_Uni_R.Text) > X_Impos(2) And X_AT_sn = "Y" Then

            X_Err_Num = 4

            Exit Sub

        End If


        If CInt(txt_Uni_R.Text) > X_Impos(2) And X_AT_sn = "Y" Then

            If CInt(txt_Uni_R.Text) > X_Impos(2) And CInt(txt_Uni_R.Text) < X_Impos(3) Then

                If txt_Onor_Call.TextLength = 0 Then

                    X_Err_Num = 10

                    Exit Sub

                End If

            End If

            If CInt(txt_Uni_R.Text) > X_Impos(2) And X_Onor_Call = "N" Then

                X_Err_Num = 11

                Exit Sub

            End If

        End If

        ' When X_Code_Abil is not 1, a residence province shorter than two characters is
        ' accepted and the province check below and the e-mail comparison still run.
        If txt_Pv_Rr.TextLength < 2 Then

            If X_Code_Abil <> 1 Then

            Else

                X_Err_Num = 8

                Exit Sub

            End If

        Else

        End If


        If txt_Pv_Tr.TextLength < 2 Then

            If X_Code_Abil <> 1 Then

            Else

                X_Err_Num = 9

                Exit Sub

            End If

        Else

        End If

        ' Exact text comparison, so case and trailing spaces count; on a mismatch X_Error stays
        ' True with code 12.
        If txt_Email.Text <> txt_Email_2.Text Then

            X_Err_Num = 12

        Else

            X_Error = False

        End If

    End Sub

    ''' <summary>
    ''' One-shot timer: the first tick after a warning restores the blue default message and stops
    ''' the timer, so each "/" or "\" warning lasts one timer interval.
    ''' </summary>
    Private Sub tim_Avv_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tim_Avv.Tick

        lbl_Avv_R.ForeColor = Color.Blue

        lbl_Avv_R.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(1 + X_Lang_V)))

        tim_Avv.Enabled = False

    End Sub

    ''' <summary>
    ''' Same steps as btn_Exit_Click; F2 also reaches this handler through KeyDown.
    ''' </summary>
    Private Sub btn_Esci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Esci.Click

        X_Backup = False
        frm_Main.btn_Exi_Click(sender, e)
        X_Esci = True
        Me.Close()

    End Sub

    Private Sub btn_Conf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Conf.Click

        ' With X_New True, the first clear goes straight back to the language panel.
        X_New = True

        ' The chosen language is kept for the next starts, as the main window's language menu does.
        frm_New_Opt.Salva_Lang()

        pan_Lang.Visible = False

        pan_Avv.Visible = True

        txt_Pref_R.Focus()

    End Sub


End Class
