' Builds one new log record for a station typed as prefix, club and unit. Key filters and
' TextChanged handlers clean each part, split a prefix that holds a "/" and look up its country;
' the search button then checks limits, finds the station in the directory database (con_D) and
' checks for a duplicate log in the working database (con_W). After that it fills the station
' labels and composes the log file name. Create re-checks the labels, marks every existing log
' unused and inserts the new row, then refreshes the main form and closes. The check routines hand
' results back through the shared X_Error and X_Err_Num fields, and every query is first built
' into its sSQL slot by Crea_sSQL.
Imports System.Data.SqlServerCe

Public Class frm_Crea_Log
    ''' <summary>
    ''' Working database: form positions and the ELENCO_LOG list that the count, duplicate check and
    ''' insert use.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Directory database: DIR_GEN station records and the COUNTRY table read by prefix.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' X_Pos_Form_X/Y hold the last location seen by LocationChanged and are what Salva_Pos writes;
    ''' X_Form_Pos_X/Y hold what Legge_Pos read back.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    ''' <summary>
    ''' FormClosing refuses to close while this is False, so only btn_Esci_Click, which sets it, can
    ''' close the form.
    ''' </summary>
    Dim X_Esci As Boolean = False
    ''' <summary>
    ''' X_Rice_S is the station key built by btn_Find_Click. It is used for the duplicate count and
    ''' the insert, and its copy X_Ricerca_Call keys the directory lookup and the email update.
    ''' </summary>
    Dim X_Rice As String = ""
    Dim X_Rice_S As String = ""
    Dim X_Ricerca_Call As String = ""
    ''' <summary>
    ''' One SQL text per case number of Crea_sSQL; slot n is only valid right after Crea_sSQL(n) has
    ''' run, because the text embeds current field values.
    ''' </summary>
    Dim sSQL(15) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_AT_sn As String
    ''' <summary>
    ''' Result channel of Control_Abil, Control_Log, Controllo_Prefix, Controllo_Unit and
    ''' Controllo_Errori; callers read X_Err_Num only when X_Error is True.
    ''' </summary>
    Dim X_Error As Boolean = False
    Dim X_No_Dir As Boolean = False
    ''' <summary>
    ''' Directory row copied by Legge_Dir, addressed by fixed slot numbers (for example 4 operator,
    ''' 5 M_F, 12 and 13 the two checks of Control_Abil, 18 email).
    ''' </summary>
    Dim X_Dat_D(23) As String
    Dim X_Last_chr As String
    ''' <summary>
    ''' Row key of this form in POS_FORM, for both reading and saving the position.
    ''' </summary>
    Dim X_Form_Num As Integer = 10
    ''' <summary>
    ''' Next log number from Conta_Log; the insert writes it into LOG_NUM.
    ''' </summary>
    Dim X_Log_Num As Double = 0
    Dim X_Letter As String
    Dim X_Tasto As String
    Dim X_Err_Num As Integer = 0
    ''' <summary>
    ''' Slots 0, 1 and 2 hold the prefix text as typed (including any "/"), the club and the unit;
    ''' Nome_Log joins them into the log file name.
    ''' </summary>
    Dim X_Lb(5) As String
    Dim X_Log_Tipo As String
    ''' <summary>
    ''' "C" when the checkbox is ticked, else "N"; it enters the duplicate query, the file name and
    ''' CART_LOG.
    ''' </summary>
    Dim X_Log_Cart As String = "N"
    ''' <summary>
    ''' Message saved on entering the checkbox so that leaving it can put it back.
    ''' </summary>
    Dim X_Old_Avvi As String = ""
    ''' <summary>
    ''' Set by Legge_Dir when the directory row has no email; Crea_Log then writes the typed address
    ''' back and clears it.
    ''' </summary>
    Dim X_Save_Mail As Boolean = False

    ''' <summary>
    ''' Saves the location before releasing both connections, since Salva_Pos still needs con_W
    ''' open-able.
    ''' </summary>
    Private Sub frm_Crea_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Cancelling here turns the title-bar close into a no-op; the F2 key and the exit button go
    ''' through btn_Esci_Click instead.
    ''' </summary>
    Private Sub frm_Crea_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Crea_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            ' Function keys call the button handlers directly, so F2, F3, F4, F9 and Escape behave
            ' exactly as exit, insert, update, create and clear; the other listed keys do nothing.
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("NuovoLoghtml.htm", Me)
                Else
                    Apre_CHM("NewLog.htm", Me)
                End If
            Case Keys.F2
                btn_Esci_Click(sender, e)
            Case Keys.F3
                btn_Ins_An_Click(sender, e)
            Case Keys.F4
                btn_Agg_Click(sender, e)
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
                btn_Crea_Click(sender, e)
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
            Case Keys.Escape
                btn_Clear_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' X_Anno_Use must get its default before Conta_Log, because the count query embeds it;
    ''' Legge_Pos runs first so the form appears where it was last saved.
    ''' </summary>
    Private Sub frm_Crea_Log_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Legge_Pos()
        Assegna_Stringhe()
        lbl_Year.Text = X_Year_Utc
        If X_Anno_Use = 0 Then
            X_Anno_Use = CInt(X_Year_Utc)
        End If
        Conta_Log()
        pcb_1.Image = My.Resources.ResourceManager.GetObject("_1")
        pcb_2.Image = My.Resources.ResourceManager.GetObject("_1")
        ' Writing txt_Pref.Text fires txt_Pref_TextChanged, which splits the prefix, runs the
        ' prefix check and looks up the country before the user types anything.
        If X_New_Log = True Then
            txt_Pref.Text = X_Pref_Use
            txt_Club.Text = X_Club_Use
            txt_Uni_L.Text = X_Unit_Use
        End If

    End Sub

    ''' <summary>
    ''' Keeps the fields that Salva_Pos writes in step with every move, and also publishes the
    ''' location through X_Agg_Pos_X/Y.
    ''' </summary>
    Private Sub frm_Crea_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    ''' <summary>
    ''' Vertical lime-to-yellow fill over the whole form, drawn only when X_Gradient is set.
    ''' </summary>
    Private Sub frm_Crea_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Dim c1 As Color = Color.Lime
            Dim c2 As Color = Color.Yellow
            Using LGrad As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), c1, c2)
                e.Graphics.FillRectangle(LGrad, 0, 0, Me.Width, Me.Height)
            End Using
        End If

    End Sub

    ''' <summary>
    ''' The gradient end point depends on Me.Height, so a resize must repaint the whole form.
    ''' </summary>
    Private Sub frm_Crea_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Opens frm_Aggior_Auto modally; this form waits until it closes.
    ''' </summary>
    Private Sub btn_Agg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Agg.Click
        frm_Aggior_Auto.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edits the found station in frm_Anag_Mod_Ins with its call parts locked read-only. Its search
    ''' is run before showing so the dialog opens with the record loaded, and the locks are lifted
    ''' afterwards because the same default instance is reused elsewhere.
    ''' </summary>
    Private Sub btn_Modif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Modif.Click
        Me.Visible = False
        X_Modif = True
        X_Mod_Esc = True
        frm_Anag_Mod_Ins.txt_Pref_I.Text = txt_Pref.Text
        frm_Anag_Mod_Ins.txt_Club_I.Text = txt_Club.Text
        frm_Anag_Mod_Ins.txt_Uni_I.Text = txt_Uni_L.Text
        frm_Anag_Mod_Ins.btn_Delet.Enabled = False
        frm_Anag_Mod_Ins.txt_Pref_I.ReadOnly = True
        frm_Anag_Mod_Ins.txt_Club_I.ReadOnly = True
        frm_Anag_Mod_Ins.txt_Uni_I.ReadOnly = True
        frm_Anag_Mod_Ins.btn_Find_M.Enabled = False
        frm_Anag_Mod_Ins.btn_Find_M_Click(sender, e)
        frm_Anag_Mod_Ins.ShowDialog()
        frm_Anag_Mod_Ins.txt_Pref_I.ReadOnly = False
        frm_Anag_Mod_Ins.txt_Club_I.ReadOnly = False
        frm_Anag_Mod_Ins.txt_Uni_I.ReadOnly = False
        frm_Anag_Mod_Ins.btn_Find_M.Enabled = True
        ' The search then reloads the station as edited.
        btn_Find_Click(sender, e)
        Me.Visible = True
        X_Modif = False
        X_Mod_Esc = False

    End Sub

    ''' <summary>
    ''' Same flow as btn_Modif_Click for a station missing from the directory, but sets X_Insert and
    ''' disables the call boxes instead of making them read-only. The closing btn_Find_Click then
    ''' finds the newly added row.
    ''' </summary>
    Private Sub btn_Ins_An_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ins_An.Click
        Me.Visible = False
        X_Modif = False
        X_Insert = True
        X_Mod_Esc = True
        frm_Anag_Mod_Ins.txt_Pref_I.Text = txt_Pref.Text
        frm_Anag_Mod_Ins.txt_Club_I.Text = txt_Club.Text
        frm_Anag_Mod_Ins.txt_Uni_I.Text = txt_Uni_L.Text
        frm_Anag_Mod_Ins.btn_Delet.Enabled = False
        frm_Anag_Mod_Ins.txt_Pref_I.Enabled = False
        frm_Anag_Mod_Ins.txt_Club_I.Enabled = False
        frm_Anag_Mod_Ins.txt_Uni_I.Enabled = False
        frm_Anag_Mod_Ins.btn_Find_M.Enabled = False
        frm_Anag_Mod_Ins.btn_Find_M_Click(sender, e)
        frm_Anag_Mod_Ins.ShowDialog()
        frm_Anag_Mod_Ins.txt_Pref_I.Enabled = True
        frm_Anag_Mod_Ins.txt_Club_I.Enabled = True
        frm_Anag_Mod_Ins.txt_Uni_I.Enabled = True
        frm_Anag_Mod_Ins.btn_Find_M.Enabled = True
        btn_Find_Click(sender, e)
        Me.Visible = True
        X_Insert = False
        X_Mod_Esc = False

    End Sub

    ''' <summary>
    ''' Create re-validates the labels the search filled. On error only lbl_Avvi changes: the first
    ''' line is the message for that error number, the second the common resource 510.
    ''' </summary>
    Private Sub btn_Crea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crea.Click
        Control_Abil()
        Controllo_Errori()
        If X_Error = True Then
            Select Case X_Err_Num
                Case Is = 1

                Case Is = 2
                    ' Key example: with X_Err_Num 2 and X_Lang_V 1 the two keys are "String24" and
                    ' "String511".
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 3
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 4
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 5
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(477 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 6
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(477 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 7
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(203 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 8
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(17 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                Case Is = 9
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(7 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
            End Select

        Else
            ' Success path order matters: the rows are written first, frm_Main then rereads the
            ' log in use, the form is cleared, and btn_Esci_Click sets X_Esci so the close is not
            ' cancelled.
            Crea_Log()
            X_New_Log = False
            X_Backup = True
            frm_Main.Legge_Log_Uso()
            btn_Clear_Click(sender, e)
            btn_Esci_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Undoes both the lock placed by a failed Control_Abil and the lock placed by a successful
    ''' search. Clearing txt_Pref also fires its TextChanged, which blanks the country labels.
    ''' </summary>
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        chb_Cart.Enabled = True
        txt_Ema_1.ReadOnly = False
        txt_Ema_2.ReadOnly = False
        txt_Pref.ReadOnly = False
        txt_Club.ReadOnly = False
        txt_Uni_L.ReadOnly = False
        txt_Pref.Text = ""
        txt_Club.Text = ""
        txt_Uni_L.Text = ""
        txt_Pref.Enabled = True
        txt_Club.Enabled = True
        txt_Uni_L.Enabled = True
        btn_Find.Enabled = True
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(209 + X_Lang_V))) + Chr(13)
        lbl_Avvi.Text = lbl_Avvi.Text + My.Resources.ResourceManager.GetString("String" & Trim(Str(222 + X_Lang_V)))
        lbl_Avvi.BackColor = Color.White
        lbl_Avvi.ForeColor = Color.Blue
        lbl_Ope.Text = ""
        lbl_Pre.Text = ""
        lbl_Pre_S.Text = ""
        lbl_Pv_Res.Text = ""
        lbl_Pv_Rtx.Text = ""
        lbl_Cou_Res.Text = ""
        lbl_Cou_Rtx.Text = ""
        lbl_MF.Text = ""
        lbl_Cat.Text = ""
        lbl_na_Log.Text = ""
        ' Recounted because a log may have been created since the form opened.
        Conta_Log()
        pcb_2.Image = My.Resources.ResourceManager.GetObject("_1")
        txt_Pref.Focus()
    End Sub

    Private Sub btn_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Esci.Click
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Search for the typed station. The checks run in order: country flag, the three parts
    ''' present, prefix limit, unit limit, directory row, Control_Abil, duplicate log. The first
    ''' failure writes its message and stops.
    ''' </summary>
    Private Sub btn_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find.Click
        ' X_Pref_Del is set by Legge_Country from the COUNTRY row. "Y" blocks this one search and
        ' is reset, so a second press goes on unless the prefix is retyped.
        If X_Pref_Del = "Y" Then
            X_Pref_Del = "N"
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(575 + X_Lang_V))) & "-" & My.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
            txt_Pref.Focus()

        Else

            btn_Ins_An.Visible = False
            lbl_Avvi.ForeColor = Color.Blue
            ' All three empty is treated as nothing typed yet: focus only, no message.
            If (txt_Pref.TextLength = 0) And (txt_Club.TextLength = 0) And (txt_Uni_L.TextLength = 0) Then
                txt_Pref.Focus()
            Else
                ' The first empty part gets the message and the focus, checked prefix, club, unit.
                If txt_Pref.TextLength = 0 Then
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(6 + X_Lang_V)))
                    txt_Pref.Focus()
                Else
                    If txt_Club.TextLength = 0 Then
                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(7 + X_Lang_V)))
                        txt_Club.Focus()
                    Else
                        If txt_Uni_L.TextLength = 0 Then
                            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(8 + X_Lang_V)))
                            txt_Uni_L.Focus()
                        Else

                            Controllo_Prefix()
                            If X_Error = True Then
                                If (X_Err_Num = 1) Or (X_Err_Num = 2) Then
                                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                                Else
                                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(509 + X_Lang_V)))
                                End If
                                txt_Pref.Focus()
                            Else
                                ' Controllo_Unit converts the unit with CInt, which the check
                                ' above makes safe to reach only with a non-empty unit.
                                Controllo_Unit()
                                If X_Error = True Then
                                    If X_Err_Num = 1 Then
                                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(20 + X_Lang_V)))
                                        txt_Uni_L.Focus()
                                        Exit Sub
                                    ElseIf X_Err_Num = 2 Then
                                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(22 + X_Lang_V)))
                                        txt_Uni_L.Focus()
                                        Exit Sub
                                    End If

                                End If
                                ' With a stroke the key uses only the part after "/". For "12/34",
                                ' InStr gives 3, Substring(3, 5 - 3) gives "34", and club "AT"
                                ' with unit "5" make "34AT5". Without a stroke the key would be
                                ' "12AT5"-style from the whole prefix.
                                Dim X_Pos_Stroke As Integer = 0
                                If X_Stroke = True Then
                                    X_Pos_Stroke = InStr(1, txt_Pref.Text, "/", vbTextCompare)
                                    X_Rice_S = txt_Pref.Text.Substring(X_Pos_Stroke, txt_Pref.TextLength - X_Pos_Stroke) _
                                        & Trim(txt_Club.Text) & Trim(txt_Uni_L.Text)
                                Else
                                    X_Rice_S = Trim(txt_Pref.Text) & Trim(txt_Club.Text) & Trim(txt_Uni_L.Text)
                                End If

                                X_Rice = X_Rice_S
                                X_Ricerca_Call = X_Rice

                                ' Legge_Dir sets X_No_Dir and fills X_Dat_D; with no row the
                                ' station can only be added (btn_Ins_An) or updated, not created.
                                Legge_Dir()
                                If X_No_Dir = True Then
                                    lbl_Avvi.ForeColor = Color.Red
                                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(14 + X_Lang_V)))
                                    btn_Ins_An.Visible = True
                                    btn_Modif.Visible = False
                                    btn_Agg.Visible = True
                                Else
                                    ' A failing Control_Abil locks every input and action; only
                                    ' Clear (button or Escape) unlocks them, and X_Err_Num is
                                    ' reset so the stale code is not read later.
                                    Control_Abil()
                                    If X_Error = True Then
                                        btn_Agg.Enabled = False
                                        btn_Modif.Enabled = False
                                        btn_Crea.Enabled = False
                                        btn_Ins_An.Enabled = False
                                        btn_Find.Enabled = False
                                        chb_Cart.Enabled = False
                                        txt_Ema_1.ReadOnly = True
                                        txt_Ema_2.ReadOnly = True
                                        txt_Pref.ReadOnly = True
                                        txt_Club.ReadOnly = True
                                        txt_Uni_L.ReadOnly = True
                                        Select Case X_Err_Num
                                            Case Is = 1
                                                X_Err_Num = 0
                                                lbl_Avvi.BackColor = Color.Yellow
                                                lbl_Avvi.ForeColor = Color.Red
                                                lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(586 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(587 + X_Lang_V)))
                                                btn_Clear.Focus()
                                                Exit Sub

                                            Case Is = 2
                                                X_Err_Num = 0
                                                lbl_Avvi.BackColor = Color.Yellow
                                                lbl_Avvi.ForeColor = Color.Red
                                                lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(586 + X_Lang_V))) + Chr(13) + My.Resources.ResourceManager.GetString("String" & Trim(Str(587 + X_Lang_V)))
                                                btn_Clear.Focus()
                                                Exit Sub
                                        End Select

                                    End If
                                    ' Duplicate check for the same call, year and current checkbox
                                    ' flag; a duplicate leaves the call fields editable so another
                                    ' station can be tried.
                                    Control_Log()
                                    If X_Error = True Then
                                        lbl_Avvi.BackColor = Color.Yellow
                                        lbl_Avvi.ForeColor = Color.Red
                                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(10 + X_Lang_V)))
                                    Else
                                        ' Locking the call boxes and the search button marks the
                                        ' search as done; chb_Cart_CheckedChanged reads
                                        ' btn_Find.Enabled to decide whether Create may be
                                        ' re-enabled.
                                        btn_Find.Enabled = False
                                        txt_Pref.Enabled = False
                                        txt_Club.Enabled = False
                                        txt_Uni_L.Enabled = False
                                        Assegna_Dati_New_Log()
                                        Nome_Log()
                                        ' Appends to whatever text lbl_Avvi already holds instead
                                        ' of replacing it.
                                        lbl_Avvi.Text = lbl_Avvi.Text & Chr(13) & My.Resources.ResourceManager.GetString("String" & Trim(Str(60 + X_Lang_V)))
                                        btn_Modif.Visible = True
                                        btn_Crea.Enabled = True
                                        ' This raises chb_Cart_CheckedChanged only if the box was
                                        ' checked. That handler repeats the duplicate check and
                                        ' the naming for flag "N", and disables create on a duplicate.
                                        chb_Cart.Checked = False
                                    End If

                                End If

                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters prefix keys; setting KeyChar to Chr(0) swallows the key. Digits are kept but not as
    ''' the first character, Enter moves on, and backspace is kept. One "/" is allowed, not first,
    ''' with "\" typed as "/". A letter after at least one character is moved into the club box as
    ''' its new text, so typing "12A" leaves "12" here and "A" in the club.
    ''' </summary>
    Private Sub txt_Pref_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pref.KeyPress
        Dim X_CharCode As Short
        e.KeyChar = UCase(e.KeyChar)
        X_CharCode = Asc(e.KeyChar)
        Dim X_Carattere As String
        If (e.KeyChar = "0") And (txt_Pref.TextLength = 0) Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
        ElseIf X_CharCode = 13 And txt_Pref.TextLength > 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
            ' With club already "AT", Enter skips straight to the unit.
            If txt_Club.Text = "AT" Then
                txt_Uni_L.Focus()
            Else
                txt_Club.Focus()
            End If
        ElseIf X_CharCode = 13 And txt_Pref.TextLength = 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
        ElseIf X_CharCode = 8 And txt_Pref.TextLength > 0 Then
            e.KeyChar = Chr(X_CharCode)
        Else
            If X_CharCode = 47 Or X_CharCode = 92 Then X_CharCode = 47
            If X_CharCode = 47 And txt_Pref.TextLength = 0 Then
                X_CharCode = 0
                e.KeyChar = Chr(X_CharCode)
            ElseIf X_CharCode = 47 And X_Stroke = False And txt_Pref.TextLength > 0 Then
                If X_Last_chr = Chr(X_CharCode) Then
                    X_CharCode = 0
                End If
                e.KeyChar = Chr(X_CharCode)
            Else

                If (X_CharCode > 64) And (X_CharCode < 91) And (txt_Pref.TextLength > 0) Then
                    X_Carattere = Chr(X_CharCode)
                    X_CharCode = 0
                    txt_Club.Text = X_Carattere
                    txt_Club.Focus()
                    e.KeyChar = Chr(X_CharCode)
                Else
                    If (X_CharCode > 47) And (X_CharCode < 58) Then
                        e.KeyChar = Chr(X_CharCode)

                    Else
                        X_CharCode = 0
                        e.KeyChar = Chr(X_CharCode)
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Recomputes everything derived from the prefix on each change. Replacing the text after
    ''' Contr_Zero fires this handler again with the new value, and the rest of this pass then works
    ''' on the replaced text too.
    ''' </summary>
    Private Sub txt_Pref_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pref.TextChanged
        If txt_Pref.TextLength = 0 Then
            lbl_Cou_Res.Text = ""
            lbl_Cou_Rtx.Text = ""
        Else
            Contr_Zero(txt_Pref.Text)
            If X_Err_Zero = True Then
                txt_Pref.Text = X_value_Z
                X_Err_Zero = False

            End If

            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
            ' A lone "0" is wiped, which re-enters this handler with an empty box and clears the
            ' country labels.
            If txt_Pref.Text = "0" And txt_Pref.TextLength < 2 Then
                txt_Pref.Text = ""
            Else

                Dim X_Pos_Stroke As Integer = 0
                Dim X_Val_Tmp As String = txt_Pref.Text
                Dim X_Val_Start As Integer = txt_Pref.TextLength - 1
                Dim X_Val_Last As Integer = txt_Pref.TextLength
                'Stroke attivato
                If txt_Pref.TextLength > 0 Then

                    ' Split at the "/": for "12/34", X_Fin_1 is 2 so X_Pref_Use and lbl_Pre_S
                    ' become "12", and X_Fin_2 is 5 - 3 = 2 so lbl_Pre becomes "34". A trailing
                    ' slash as in "12/" leaves lbl_Pre empty, which Controllo_Prefix reports as
                    ' error 1.
                    If InStr(txt_Pref.Text, "/", CompareMethod.Binary) Then
                        X_Stroke = True
                        X_Pos_Stroke = InStr(1, txt_Pref.Text, "/", vbTextCompare)

                        Dim X_Fin_1 As Integer = X_Pos_Stroke - 1
                        X_Lb(0) = txt_Pref.Text
                        X_Pref_Use = X_Val_Tmp.Substring(0, X_Fin_1)
                        Dim X_Fin_2 As Integer = X_Val_Last - X_Pos_Stroke
                        lbl_Pre_S.Text = X_Pref_Use
                        lbl_Pre.Text = X_Val_Tmp.Substring(X_Pos_Stroke, X_Fin_2)
                    Else
                        X_Stroke = False
                        X_Pref_Use = Trim(txt_Pref.Text)
                        lbl_Pre.Text = Trim(txt_Pref.Text)
                        lbl_Pre_S.Text = Trim(txt_Pref.Text)
                        X_Lb(0) = X_Pref_Use
                    End If
                    ' Last typed character, kept for the slash rule in txt_Pref_KeyPress.
                    X_Last_chr = X_Val_Tmp.Substring(X_Val_Start, 1)
                End If

                Dim X_Num_Indi As String = ""
                If txt_Pref.TextLength > 0 Then
                    X_Last_chr = X_Val_Tmp.Substring(X_Val_Start, 1)
                End If
                ' On a failed prefix check the country is not read, so the labels keep any earlier
                ' country.
                Controllo_Prefix()
                If X_Error = True Then
                    If X_Err_Num = 1 Or X_Err_Num = 2 Then
                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                    Else
                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(509 + X_Lang_V)))
                    End If
                    txt_Pref.Focus()
                Else

                    If txt_Pref.TextLength > 0 Then
                        Legge_Country()
                    Else
                        lbl_Cou_Res.Text = ""
                    End If
                    ' The picture resource name is "_" plus the prefix value, e.g. prefix 12 gives
                    ' "_12"; prefix 0 falls back to "_1", the same image set at load.
                    If X_Pref_Use = 0 Then
                        X_Num_Indi = "_1"
                    Else
                        X_Num_Indi = "_" & Trim(Str(X_Pref_Use))
                    End If
                    pcb_2.Image = My.Resources.ResourceManager.GetObject(X_Num_Indi)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Puts the caret after the first character, since txt_Pref_KeyPress may have just placed a
    ''' letter here before moving focus.
    ''' </summary>
    Private Sub txt_Club_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club.GotFocus
        txt_Club.SelectionStart = 1
        txt_Club.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Club keys: letters are kept and Enter moves to the unit. Digits 1 to 9 jump to the unit box
    ''' and become its whole text; "0" and every other key are dropped.
    ''' </summary>
    Private Sub txt_Club_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club.KeyPress
        Dim X_CharCode As Short
        e.KeyChar = UCase(e.KeyChar)
        X_CharCode = Asc(e.KeyChar)
        If X_CharCode = 13 And txt_Club.TextLength = 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
        End If
        If X_CharCode = 13 And txt_Club.TextLength > 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
            txt_Uni_L.Focus()
        End If
        ' After Enter, X_CharCode is already 0, so this chain only writes Chr(0) again.
        If X_CharCode = 8 And txt_Club.TextLength > 0 Then
            e.KeyChar = Chr(X_CharCode)

        Else
            If (X_CharCode > 64) And (X_CharCode < 91) Then
                e.KeyChar = Chr(X_CharCode)
            Else
                If (X_CharCode > 48) And (X_CharCode < 58) Then
                    Dim X_Carattere As String = Chr(X_CharCode)
                    X_CharCode = 0
                    txt_Uni_L.Focus()
                    txt_Uni_L.Text = X_Carattere
                    e.KeyChar = Chr(X_CharCode)
                Else
                    X_CharCode = 0
                    e.KeyChar = Chr(X_CharCode)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Kept for the log file name built by Nome_Log.
    ''' </summary>
    Private Sub txt_Club_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club.TextChanged
        X_Lb(1) = txt_Club.Text

    End Sub

    ''' <summary>
    ''' Unit keys: digits only, no leading zero. Enter with text runs the full search, so the
    ''' prefix, club, unit, Enter sequence needs no mouse.
    ''' </summary>
    Private Sub txt_Uni_L_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Uni_L.KeyPress
        Dim X_CharCode As Short
        e.KeyChar = UCase(e.KeyChar)
        X_CharCode = Asc(e.KeyChar)
        If (e.KeyChar = "0") And (txt_Uni_L.TextLength = 0) Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
        ElseIf X_CharCode = 13 And txt_Uni_L.TextLength > 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)
            btn_Find_Click(sender, e)
        ElseIf X_CharCode = 13 And txt_Uni_L.TextLength = 0 Then
            X_CharCode = 0
            e.KeyChar = Chr(X_CharCode)

        ElseIf X_CharCode = 8 And txt_Uni_L.TextLength > 0 Then
            e.KeyChar = Chr(X_CharCode)

        Else
            If (X_CharCode > 47) And (X_CharCode < 58) Then
                e.KeyChar = Chr(X_CharCode)
            Else
                X_CharCode = 0
                e.KeyChar = Chr(X_CharCode)
            End If
        End If

    End Sub

    ''' <summary>
    ''' X_Lb(2) may be stored before Contr_Zero rewrites the text, but the rewrite fires this
    ''' handler again and stores the final value.
    ''' </summary>
    Private Sub txt_Uni_L_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Uni_L.TextChanged
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        X_Lb(2) = txt_Uni_L.Text
        Contr_Zero(txt_Uni_L.Text)
        If X_Err_Zero = True Then
            txt_Uni_L.Text = X_value_Z
            X_Err_Zero = False
        End If
        ' Setting Text moves the caret to the start, so it is pushed back to the end for continued
        ' typing.
        txt_Uni_L.SelectionStart = txt_Uni_L.TextLength
        txt_Uni_L.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Toggling the flag changes the duplicate query and the file name, so with all three parts
    ''' present both are redone. Create comes back only when btn_Find is disabled, i.e. a search
    ''' already succeeded, and goes off on a duplicate.
    ''' </summary>
    Private Sub chb_Cart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Cart.CheckedChanged
        ' Clears the warning colour of an earlier duplicate so the new result is shown fresh.
        If lbl_Avvi.BackColor = Color.Yellow Then
            lbl_Avvi.BackColor = Color.White
        End If

        If chb_Cart.Checked = True Then
            X_Log_Cart = "C"
            X_Log_Cart_Use = True
            chb_Cart.BackColor = Color.Red
            lbl_Chb.BackColor = Color.Red
        Else
            X_Log_Cart = "N"
            X_Log_Cart_Use = False
            chb_Cart.BackColor = Color.White
            lbl_Chb.BackColor = Color.White
        End If
        If txt_Pref.TextLength = 0 Then
            txt_Pref.Focus()
        Else
            If txt_Club.TextLength = 0 Then
                txt_Club.Focus()
            Else
                If txt_Uni_L.TextLength = 0 Then
                    txt_Uni_L.Focus()
                Else

                    Control_Log()
                    If X_Error = True Then
                        lbl_Avvi.BackColor = Color.Yellow
                        lbl_Avvi.ForeColor = Color.Red
                        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(10 + X_Lang_V)))
                        btn_Crea.Enabled = False
                    Else
                        Nome_Log()
                        If btn_Find.Enabled = False Then btn_Crea.Enabled = True
                        btn_Crea.Focus()
                    End If

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Swaps in a hint while the pointer is over the checkbox; MouseLeave restores the saved
    ''' message.
    ''' </summary>
    Private Sub chb_Cart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Cart.MouseEnter
        X_Old_Avvi = lbl_Avvi.Text
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(348 + X_Lang_V)))
    End Sub

    Private Sub chb_Cart_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_Cart.MouseLeave
        lbl_Avvi.Text = X_Old_Avvi
    End Sub

    ''' <summary>
    ''' Writes only the slot of the case given; cases 8 and 12 leave their slot untouched. Values
    ''' taken from fields are read at call time, so the field must be set before calling; the call
    ''' text and other free text go in as @ parameters that the caller adds.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case Is = 0 ' Cerca Call in DIR
                sSQL(0) = "SELECT * FROM DIR_GEN WHERE CALL = @CALL"

            ' Counts live logs of contest type 3 for this call, year and checkbox flag, with
            ' LOG_ANNUL 'N' and LOG_SIN_MUL 'S'; the same fixed values are what case 4 writes.
            Case Is = 1
                sSQL(1) = "SELECT COUNT(*) AS  X_Conta FROM ELENCO_LOG "
                sSQL(1) = sSQL(1) & "WHERE CALL_LOG = @CALL_LOG "
                sSQL(1) = sSQL(1) & "AND TIPO_CONTEST = 3 "
                sSQL(1) = sSQL(1) & "AND YEAR_LOG = " & X_Anno_Use & " "
                sSQL(1) = sSQL(1) & "AND LOG_ANNUL = 'N' "
                sSQL(1) = sSQL(1) & "AND LOG_SIN_MUL = 'S' "
                sSQL(1) = sSQL(1) & "AND CART_LOG = '" & X_Log_Cart & "'"

            ' MAX ignores LOG_NUM 0 rows; with no matching rows it returns NULL, which Conta_Log
            ' turns into number 1.
            Case Is = 2 ' Legge Contatore LOG
                sSQL(2) = "SELECT MAX(LOG_NUM) AS  X_Conta FROM ELENCO_LOG "
                sSQL(2) = sSQL(2) & "WHERE TIPO_CONTEST =  " & X_Contest_Type & " "
                sSQL(2) = sSQL(2) & "AND YEAR_LOG = " & X_Anno_Use & " "
                sSQL(2) = sSQL(2) & "AND LOG_NUM <> 0"

            Case Is = 3
                sSQL(3) = "SELECT * FROM COUNTRY WHERE PREFIX = " & X_Pref_Use

            ' Column and value lists must stay in step, 36 each. LOG_USE is written 'Y' after case
            ' 6 has cleared every row, and LOG_CODE_DT is X_Dat_Ucod and X_Time_Ucod joined.
            Case Is = 4 'Insert New Log 
                sSQL(4) = "INSERT INTO ELENCO_LOG ("
                sSQL(4) = sSQL(4) & "LOG_NUM,"
                sSQL(4) = sSQL(4) & "CALL_LOG,"
                sSQL(4) = sSQL(4) & "OPER_LOG,"
                sSQL(4) = sSQL(4) & "YEAR_LOG,"
                sSQL(4) = sSQL(4) & "TIPO_CONTEST,"
                sSQL(4) = sSQL(4) & "PROG_LOG,"
                sSQL(4) = sSQL(4) & "CART_LOG,"
                sSQL(4) = sSQL(4) & "AT_NAT_LOG,"
                sSQL(4) = sSQL(4) & "KEY_LOG,"
                sSQL(4) = sSQL(4) & "ABBIN_LOG,"
                sSQL(4) = sSQL(4) & "NUM_ABBIN_LOG,"
                sSQL(4) = sSQL(4) & "LOG_SIN_MUL,"
                sSQL(4) = sSQL(4) & "NAME_LOG,"
                sSQL(4) = sSQL(4) & "LOG_USE,"
                sSQL(4) = sSQL(4) & "LOG_ANNUL,"
                sSQL(4) = sSQL(4) & "LOG_CODE_DT,"
                sSQL(4) = sSQL(4) & "PV_RES_SIG,"
                sSQL(4) = sSQL(4) & "PV_RTX_SIG,"
                sSQL(4) = sSQL(4) & "REG_RES_SIG,"
                sSQL(4) = sSQL(4) & "REG_RTX_SIG,"
                sSQL(4) = sSQL(4) & "COUNTRY_RES,"
                sSQL(4) = sSQL(4) & "COUNTRY_RTX,"
                sSQL(4) = sSQL(4) & "PREFIX_RES,"
                sSQL(4) = sSQL(4) & "PREFIX_RTX,"
                sSQL(4) = sSQL(4) & "LOG_STROKE,"
                sSQL(4) = sSQL(4) & "LOG_WD_YL_HUN,"
                sSQL(4) = sSQL(4) & "ABBIN_KEY,"
                sSQL(4) = sSQL(4) & "SCORE,"
                sSQL(4) = sSQL(4) & "PREF_LOG,"
                sSQL(4) = sSQL(4) & "CLUB_LOG,"
                sSQL(4) = sSQL(4) & "UNIT_LOG,"
                sSQL(4) = sSQL(4) & "TIPO_LOG,"
                sSQL(4) = sSQL(4) & "SEND_LOG,"
                sSQL(4) = sSQL(4) & "NUM_SEND,"
                sSQL(4) = sSQL(4) & "CHL,"
                sSQL(4) = sSQL(4) & "EMAIL"
                sSQL(4) = sSQL(4) & ") VALUES ("
                sSQL(4) = sSQL(4) & X_Log_Num & ","
                sSQL(4) = sSQL(4) & "@CALL_LOG,"
                sSQL(4) = sSQL(4) & "@OPER_LOG,"
                sSQL(4) = sSQL(4) & X_Anno_Use & ","
                sSQL(4) = sSQL(4) & 3 & ","
                sSQL(4) = sSQL(4) & 1 & ","
                sSQL(4) = sSQL(4) & "'" & X_Log_Cart & "',"
                sSQL(4) = sSQL(4) & "'" & X_AT_sn & "',"
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & 0 & ","
                sSQL(4) = sSQL(4) & "'S',"
                sSQL(4) = sSQL(4) & "@NAME_LOG,"
                sSQL(4) = sSQL(4) & "'Y',"
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & "'" & X_Dat_Ucod & X_Time_Ucod & "',"
                sSQL(4) = sSQL(4) & "@PV_RES_SIG,"
                sSQL(4) = sSQL(4) & "@PV_RTX_SIG,"
                sSQL(4) = sSQL(4) & "@REG_RES_SIG,"
                sSQL(4) = sSQL(4) & "@REG_RTX_SIG,"
                sSQL(4) = sSQL(4) & "@COUNTRY_RES,"
                sSQL(4) = sSQL(4) & "@COUNTRY_RTX,"
                ' With a stroke PREFIX_RES takes the part after "/" and PREFIX_RTX the part
                ' before, so "12/34" gives 34 and 12; without one both are the typed prefix, and
                ' LOG_STROKE records which case applied.
                If X_Stroke = True Then
                    sSQL(4) = sSQL(4) & CInt(lbl_Pre.Text) & ","
                    sSQL(4) = sSQL(4) & CInt(lbl_Pre_S.Text) & ","
                    sSQL(4) = sSQL(4) & "'Y',"
                Else
                    sSQL(4) = sSQL(4) & CInt(txt_Pref.Text) & ","
                    sSQL(4) = sSQL(4) & X_Pref_Use & ","
                    sSQL(4) = sSQL(4) & "'N',"
                End If
                sSQL(4) = sSQL(4) & "@LOG_WD_YL_HUN,"
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & 0 & ","
                ' PREF_LOG is X_Pref_Use, which with a stroke is the part before the "/".
                sSQL(4) = sSQL(4) & X_Pref_Use & ","
                sSQL(4) = sSQL(4) & "@CLUB_LOG,"
                sSQL(4) = sSQL(4) & "@UNIT_LOG,"
                sSQL(4) = sSQL(4) & "'" & X_Log_Tipo & "',"
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & 0 & ","
                sSQL(4) = sSQL(4) & "'N',"
                sSQL(4) = sSQL(4) & "@EMAIL)"

            Case Is = 5 'Update E-mail in DIR
                sSQL(5) = "UPDATE DIR_GEN SET E_MAIL_1 = @E_MAIL_1 WHERE CALL = @CALL"

            ' No WHERE clause, so every row in ELENCO_LOG gets LOG_USE 'N'.
            Case Is = 6 'Update Old Log - LOG_USE = "N"
                sSQL(6) = "UPDATE ELENCO_LOG SET LOG_USE = 'N'"

            Case Is = 7 'INSERT New Record Multi
                sSQL(7) = "INSERT INTO OPER_MULTI ("
                sSQL(7) = sSQL(7) & "NUM_LOG,"
                sSQL(7) = sSQL(7) & "ANNO_LOG,"
                sSQL(7) = sSQL(7) & "TYPE_LOG,"
                sSQL(7) = sSQL(7) & "CALL_LOG,"
                sSQL(7) = sSQL(7) & "OPER_LOG,"
                sSQL(7) = sSQL(7) & "CALL_M1,"
                sSQL(7) = sSQL(7) & "OPER_M1,"
                sSQL(7) = sSQL(7) & "MF_M1,"
                sSQL(7) = sSQL(7) & "PROV_RES_M1,"
                sSQL(7) = sSQL(7) & "COUNTRY_RES_M1,"
                sSQL(7) = sSQL(7) & "CALL_M2,"
                sSQL(7) = sSQL(7) & "OPER_M2,"
                sSQL(7) = sSQL(7) & "MF_M2,"
                sSQL(7) = sSQL(7) & "PROV_RES_M2,"
                sSQL(7) = sSQL(7) & "COUNTRY_M2"
                sSQL(7) = sSQL(7) & ") VALUES ("
                sSQL(7) = sSQL(7) & X_Log_Num & ","
                sSQL(7) = sSQL(7) & X_Anno_Use & ","
                sSQL(7) = sSQL(7) & X_Contest_Type & ","
                sSQL(7) = sSQL(7) & "'" & X_Rice_S & "',"
                sSQL(7) = sSQL(7) & "'" & Trim(lbl_Ope.Text) & "',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N',"
                sSQL(7) = sSQL(7) & "'N')"

            Case Is = 8

            Case Is = 9
                sSQL(9) = "SELECT * FROM SCORCIATOIE WHERE LETTERA = '" & X_Letter & "' "
                sSQL(9) = sSQL(9) & "AND TYPE_CONTEST = 4 "
                sSQL(9) = sSQL(9) & "AND TASTO = '" & X_Tasto & "'"

            ' Reads and updates key on X_Form_Num; the update also requires CONTEST_TIPO 3.
            Case Is = 10 'Cerca Record per POS
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            Case Is = 11 ' Aggiorna POS
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

            Case Is = 12

            Case Is = 13
                sSQL(13) = "SELECT * FROM COUNTRY WHERE PREFIX = '" & Trim(X_Pref_Use) & "'"
            ' Numeric comparison of PREFIX with X_Pref_Use, used by Legge_Country.
            Case Is = 15
                sSQL(15) = "SELECT * FROM COUNTRY WHERE PREFIX = " & X_Pref_Use

        End Select
    End Sub

    ''' <summary>
    ''' Text for the current language is taken from resource "String" plus base number plus
    ''' X_Lang_V, e.g. base 220 with X_Lang_V 1 reads "String221".
    ''' </summary>
    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(220 + X_Lang_V)))
        lbl_Titolo.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(220 + X_Lang_V)))
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(209 + X_Lang_V))) + Chr(13)
        lbl_Avvi.Text = lbl_Avvi.Text + My.Resources.ResourceManager.GetString("String" & Trim(Str(222 + X_Lang_V)))
        lbl_Log_Name.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(349 + X_Lang_V)))
        lbl_Anno.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(351 + X_Lang_V)))
        lbl_Oper_New.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Categ.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(439 + X_Lang_V)))
        chb_Cart.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(350 + X_Lang_V)))
        btn_Crea.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))

    End Sub

    ''' <summary>
    ''' Without a POS_FORM row the loop never runs and the form goes to the last values of
    ''' X_Form_Pos_X/Y, 0 and 0 on a first open.
    ''' </summary>
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        Dim X_Read_1 As SqlCeDataReader
        Dim X_Max_Num As String
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        X_Read_1 = cmd.ExecuteReader
        X_Max_Num = ""
        While X_Read_1.Read
            X_Form_Pos_X = ((X_Read_1.Item("POS_X")).ToString)
            X_Form_Pos_Y = ((X_Read_1.Item("POS_Y")).ToString)
        End While
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    ''' <summary>
    ''' Writes the last location recorded by LocationChanged; with no matching row the update
    ''' changes nothing.
    ''' </summary>
    Private Sub Salva_Pos()

        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Next number is the highest non-zero LOG_NUM for this contest type and year plus one, e.g. 41
    ''' gives 42. An empty table gives a NULL that reads as "" and leaves 1. Str puts a leading
    ''' space before positive numbers in the label.
    ''' </summary>
    Private Sub Conta_Log()
        X_Log_Num = 0
        Crea_sSQL(2)
        cmd = New SqlCeCommand(sSQL(2), con_W)
        Dim X_Read_1 As SqlCeDataReader
        Dim X_Max_Log As String
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        X_Read_1 = cmd.ExecuteReader
        X_Max_Log = 0
        While X_Read_1.Read
            X_Max_Log = ((X_Read_1.Item("X_Conta")).ToString)
            If X_Max_Log <> "" Then
                X_Log_Num = Val(((X_Read_1.Item("X_Conta")).ToString))
            End If
        End While
        con_W.Close()
        If X_Log_Num < 1 Then
            X_Log_Num = 1
        Else
            X_Log_Num = X_Log_Num + 1
        End If
        lbl_Log_Num.Text = Str(X_Log_Num)
    End Sub

    ''' <summary>
    ''' Only the last matching COUNTRY row counts. With no row, both country labels and X_Pref_Del
    ''' keep their previous values.
    ''' </summary>
    Private Sub Legge_Country()
        Crea_sSQL(15)
        cmd = New SqlCeCommand(sSQL(15), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        Dim X_Read_1 As SqlCeDataReader = cmd.ExecuteReader
        While X_Read_1.Read
            lbl_Cou_Rtx.Text = ((X_Read_1.Item("COUNTRY_NAME")).ToString)
            lbl_Cou_Res.Text = ((X_Read_1.Item("COUNTRY_NAME")).ToString)
            X_Pref_Del = ((X_Read_1.Item("PREF_DEL")).ToString)

        End While
        con_D.Close()
    End Sub

    ''' <summary>
    ''' X_No_Dir stays True unless a row is read. A missing station leaves X_Dat_D holding the
    ''' previous station's values, which Control_Abil then reads.
    ''' </summary>
    Private Sub Legge_Dir()
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        cmd.Parameters.AddWithValue("@CALL", X_Ricerca_Call)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        Dim X_Read_1 As SqlCeDataReader = cmd.ExecuteReader
        X_No_Dir = True
        While X_Read_1.Read
            X_Dat_D(0) = ((X_Read_1.Item("CALL")).ToString)
            X_Dat_D(1) = ((X_Read_1.Item("CLUB")).ToString)
            X_Dat_D(2) = ((X_Read_1.Item("PREFIX")).ToString)
            X_Dat_D(3) = ((X_Read_1.Item("UNIT")).ToString)
            X_Dat_D(4) = ((X_Read_1.Item("OPER")).ToString)
            X_Dat_D(5) = ((X_Read_1.Item("M_F")).ToString)
            X_Dat_D(22) = ((X_Read_1.Item("PROV_RTX_SIG_WD")).ToString)
            X_Dat_D(6) = ((X_Read_1.Item("PROV_RES_SIG")).ToString)
            X_Dat_D(15) = ((X_Read_1.Item("REG_RTX_SIG_WD")).ToString)
            X_Dat_D(9) = ((X_Read_1.Item("REG_RES_SIG")).ToString)
            X_Dat_D(10) = ((X_Read_1.Item("PROV_RES_SIG")).ToString)
            X_Dat_D(12) = ((X_Read_1.Item("ABIL_SOSPESA")).ToString)
            X_Dat_D(13) = ((X_Read_1.Item("ABIL_WD")).ToString)
            X_Dat_D(16) = ((X_Read_1.Item("COUNTRY_RES")).ToString)
            X_Dat_D(17) = ((X_Read_1.Item("COUNTRY_RTX_WD")).ToString)
            X_Dat_D(18) = ((X_Read_1.Item("E_MAIL_1")).ToString)
            X_Dat_D(14) = ((X_Read_1.Item("ANNO_VAL")).ToString)
            X_Dat_D(20) = ((X_Read_1.Item("ABIL_SOSPESA")).ToString)
            X_Dat_D(21) = ((X_Read_1.Item("AT_NOAT")).ToString)
            X_Dat_D(23) = ((X_Read_1.Item("ITA_ESTERO")).ToString)

            X_No_Dir = False
        End While
        con_D.Close()
        ' An empty directory email lets Crea_Log store the one typed on the form.
        If X_Dat_D(18) = "" Then
            X_Save_Mail = True
        Else
            X_Save_Mail = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the directory row into the labels that Controllo_Errori checks and Crea_Log inserts;
    ''' both email boxes start with the directory address.
    ''' </summary>
    Private Sub Assegna_Dati_New_Log()
        lbl_Ope.Text = X_Dat_D(4)
        lbl_Pv_Res.Text = X_Dat_D(6)
        lbl_Pv_Rtx.Text = X_Dat_D(22)
        lbl_Cou_Res.Text = X_Dat_D(17)
        lbl_MF.Text = X_Dat_D(5)
        lbl_Reg_Res.Text = X_Dat_D(9)
        lbl_Reg_Rtx.Text = X_Dat_D(15)
        lbl_Cou_Res.Text = X_Dat_D(16)
        txt_Ema_1.Text = X_Dat_D(18)
        txt_Ema_2.Text = X_Dat_D(18)
    End Sub

    ''' <summary>
    ''' Category from lbl_MF: "F" gives LADY, anything else HUNTER; the file name uses the first
    ''' three letters.
    ''' </summary>
    Private Sub Nome_Log()
        If lbl_MF.Text = "F" Then
            X_Log_Tipo = "LADY"
        Else
            X_Log_Tipo = "HUNTER"
        End If
        If X_Log_Tipo = "" Then
            Exit Sub
        Else
            lbl_Cat.Text = X_Log_Tipo
            X_Log_Tipo = X_Log_Tipo.Substring(0, 3)
            Dim X_Anno_2 As String = ""
            ' Str of a four-digit year "abcd" is " abcd", so Substring(3, 2) gives the last two
            ' digits "cd".
            X_Anno_2 = Str(X_Year_Utc)
            X_Anno_2 = X_Anno_2.Substring(3, 2)
            ' Example: prefix "12", club "AT", unit "5", lbl_MF "F", flag "N" give
            ' "12AT5_WD_LAD_N_cd.log".
            lbl_na_Log.Text = X_Lb(0) & X_Lb(1) & X_Lb(2) & "_WD_" & X_Log_Tipo & "_" & X_Log_Cart & "_" & X_Anno_2 & ".log"
        End If
    End Sub

    ''' <summary>
    ''' Error 1 when X_Dat_D(12) (ABIL_SOSPESA) is "Y", else error 2 when X_Dat_D(13) (ABIL_WD) is
    ''' "N"; the first test wins. X_Err_Num is left unchanged on success.
    ''' </summary>
    Private Sub Control_Abil()
        X_Error = False
        If X_Dat_D(12) = "Y" Then
            X_Err_Num = 1
            X_Error = True
            Exit Sub
        ElseIf X_Dat_D(13) = "N" Then
            X_Err_Num = 2
            X_Error = True
            Exit Sub
        Else

        End If

    End Sub

    ''' <summary>
    ''' X_Error is True when at least one matching log already exists; X_Err_Num is not touched.
    ''' </summary>
    Private Sub Control_Log()
        Crea_sSQL(1)
        X_Error = False
        Dim X_Read_1 As SqlCeDataReader
        Dim X_Min_Log As Integer = 0
        cmd = New SqlCeCommand(sSQL(1), con_W)
        cmd.Parameters.AddWithValue("@CALL_LOG", X_Rice_S)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        X_Read_1 = cmd.ExecuteReader
        While X_Read_1.Read
            X_Min_Log = CInt((X_Read_1.Item("X_Conta")).ToString)
        End While
        con_W.Close()
        If X_Min_Log > 0 Then
            X_Error = True
        End If
    End Sub

    Private Sub Controllo_Prefix()
        ' X_Err_Num is only written on failure, so after a pass it still holds an older code.
        X_Error = False
        If X_Stroke = True Then
            ' With a stroke, equal parts give error 3, nothing after "/" gives error 1, and only the
            ' part before "/" is compared with X_Impos(0) (error 1). Without a stroke, the prefix is
            ' compared with the same limit (error 2). Callers show one message for 1 and 2 and
            ' another for 3.
            If lbl_Pre_S.Text = lbl_Pre.Text Then
                X_Error = True
                X_Err_Num = 3


            ElseIf lbl_Pre.Text = "" Then
                X_Error = True
                X_Err_Num = 1
            Else

                If CInt(lbl_Pre_S.Text) > X_Impos(0) Then
                    X_Error = True
                    X_Err_Num = 1
                End If
            End If
        Else
            If CInt(lbl_Pre.Text) > X_Impos(0) Then
                X_Error = True
                X_Err_Num = 2
            End If
        End If
    End Sub

    ''' <summary>
    ''' A club of exactly "AT" is held to limit X_Impos(2) (error 1), any other club to X_Impos(3)
    ''' (error 2); both results are reset first.
    ''' </summary>
    Private Sub Controllo_Unit()
        X_Err_Num = 0
        X_Error = False
        If CInt(txt_Uni_L.Text) > X_Impos(2) And txt_Club.Text = "AT" Then
            X_Err_Num = 1
            X_Error = True

        Else
            If CInt(txt_Uni_L.Text) > X_Impos(3) And txt_Club.Text <> "AT" Then
                X_Err_Num = 2
                X_Error = True

            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Codes in order of testing: 1 no category, 2 operator shorter than two characters, 3 and 4
    ''' missing province labels, 5 and 6 missing country labels, 7 no M/F, 8 club over five
    ''' characters, 9 empty club. The first failure is the one reported.
    ''' </summary>
    Private Sub Controllo_Errori()
        X_Error = False
        X_Error = False
        If lbl_Cat.Text = "" Then
            X_Err_Num = 1
            X_Error = True
            Exit Sub
        End If
        If Len(lbl_Ope.Text) < 2 Then
            ' Manca Nome Operatoore
            X_Error = True
            X_Err_Num = 2
        Else

            ' Converts lbl_Pre, the part after "/" when there is a stroke; only for prefixes 1,
            ' 36, 138 and 165 are both province labels required.
            Dim X_Val_Pre As Integer = lbl_Pre.Text
            If X_Val_Pre = 1 Or X_Val_Pre = 36 Or X_Val_Pre = 138 Or X_Val_Pre = 165 Then
                If lbl_Pv_Res.Text = "" Then
                    X_Error = True
                    X_Err_Num = 3
                    Exit Sub
                End If
                If lbl_Pv_Rtx.Text = "" Then
                    X_Error = True
                    X_Err_Num = 4
                    Exit Sub
                End If
            End If
            If lbl_Cou_Res.Text = "" Then
                X_Error = True
                X_Err_Num = 5
            Else
                If lbl_Cou_Rtx.Text = "" Then
                    X_Error = True
                    X_Err_Num = 6
                Else
                    If lbl_MF.Text = "" Then
                        X_Error = True
                        X_Err_Num = 7
                        Exit Sub
                    Else
                        If txt_Club.TextLength > 5 Then
                            X_Error = True
                            X_Err_Num = 8
                        Else
                            If txt_Club.TextLength < 1 Then
                                X_Error = True
                                X_Err_Num = 9
                            Else

                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears LOG_USE on every row, then inserts the new log marked in use, on the same open
    ''' connection. The email is then written to the directory under the searched call, only when
    ''' the directory had none and the typed address is longer than five characters.
    ''' </summary>
    Private Sub Crea_Log()
        Crea_sSQL(6)
        cmd = New SqlCeCommand(sSQL(6), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()

        Crea_sSQL(4)
        cmd = New SqlCeCommand(sSQL(4), con_W)
        cmd.Parameters.AddWithValue("@CALL_LOG", X_Rice_S)
        cmd.Parameters.AddWithValue("@OPER_LOG", Trim(lbl_Ope.Text))
        cmd.Parameters.AddWithValue("@NAME_LOG", Trim(lbl_na_Log.Text))
        cmd.Parameters.AddWithValue("@PV_RES_SIG", Trim(lbl_Pv_Res.Text))
        cmd.Parameters.AddWithValue("@PV_RTX_SIG", Trim(lbl_Pv_Rtx.Text))
        cmd.Parameters.AddWithValue("@REG_RES_SIG", Trim(lbl_Reg_Res.Text))
        cmd.Parameters.AddWithValue("@REG_RTX_SIG", Trim(lbl_Reg_Rtx.Text))
        cmd.Parameters.AddWithValue("@COUNTRY_RES", Trim(lbl_Cou_Res.Text))
        cmd.Parameters.AddWithValue("@COUNTRY_RTX", Trim(lbl_Cou_Rtx.Text))
        cmd.Parameters.AddWithValue("@LOG_WD_YL_HUN", lbl_MF.Text)
        cmd.Parameters.AddWithValue("@CLUB_LOG", Trim(txt_Club.Text))
        cmd.Parameters.AddWithValue("@UNIT_LOG", Trim(txt_Uni_L.Text))
        cmd.Parameters.AddWithValue("@EMAIL", Trim(txt_Ema_1.Text))
        ' The connection is normally still open from the update above, so this only reopens it if
        ' it was closed in between.
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()

        If X_Save_Mail = True And txt_Ema_1.TextLength > 5 Then
            Crea_sSQL(5)
            cmd = New SqlCeCommand(sSQL(5), con_D)
            cmd.Parameters.AddWithValue("@E_MAIL_1", Trim(txt_Ema_1.Text))
            cmd.Parameters.AddWithValue("@CALL", X_Ricerca_Call)
            If con_D.State = ConnectionState.Closed Then
                con_D.Open()
            End If
            cmd.ExecuteNonQuery()
            con_D.Close()
            X_Save_Mail = False
        End If

    End Sub



End Class
