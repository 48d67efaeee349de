Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The position is saved before con_W is disposed, because Salva_Pos runs its command on con_W.
    ''' The search may have switched the shared mode flags, so both are cleared for the caller.
    ''' </summary>
    Private Sub frm_Anag_Mod_Ins_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        X_Insert = False
        X_Modif = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closing is cancelled unless X_Esci was set first, so only the exit button (or F2) closes.
    ''' </summary>
    Private Sub frm_Anag_Mod_Ins_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Anag_Mod_Ins_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ElencoPartecipanti.htm", Me)
                Else
                    Apre_CHM("ListofParticipants.htm", Me)
                End If
            Case Keys.F2
                btn_Usit_02_Click(sender, e)
            Case Keys.F9
                btn_Salv_02_Click(sender, e)
            Case Keys.Escape
                btn_Clear_I_Click(sender, e)
            Case Keys.O
                ' Ctrl + O, as the operator button's text says.
                If e.Control Then btn_oper_I_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Callers fill prefix, club and unit before ShowDialog; with all three the card is read here,
    ''' after the combos are loaded. With none (main window) the user types them and presses Find.
    ''' </summary>
    Private Sub frm_Anag_Mod_Ins_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Assegna_Stringhe()
        Legge_Pos()
        Carica_Cmb()
        If txt_Pref_I.TextLength > 0 And txt_Club_I.TextLength > 0 And txt_Uni_I.TextLength > 0 Then
            btn_Find_M_Click(sender, e)
        Else
            lbl_Avvi_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(355 + X_Lang_V)))
        End If
    End Sub

    Private Sub frm_Anag_Mod_Ins_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Anag_Mod_Ins_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Dim c1 As Color = Color.Aqua
            Dim c2 As Color = Color.Yellow
            Dim LGrad As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), c1, c2)
            e.Graphics.FillRectangle(LGrad, 0, 0, Me.Width, Me.Height)
            LGrad.Dispose()
        End If
    End Sub

    Private Sub frm_Anag_Mod_Ins_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Reads the station of prefix, club and unit from DIR_GEN. Found: the card is changed (X_Modif);
    ''' not found: it is inserted (X_Insert). The keys stay locked until Clear.
    ''' </summary>
    Public Sub btn_Find_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find_M.Click
        If txt_Pref_I.TextLength = 0 Then
            Me.ActiveControl = txt_Pref_I
            Exit Sub
        End If
        If txt_Club_I.TextLength = 0 Then
            Me.ActiveControl = txt_Club_I
            Exit Sub
        End If
        If txt_Uni_I.TextLength = 0 Then
            Me.ActiveControl = txt_Uni_I
            Exit Sub
        End If

        lbl_Call_M2.Text = Trim(txt_Pref_I.Text) & Trim(txt_Club_I.Text) & Trim(txt_Uni_I.Text)
        X_St_Cer = lbl_Call_M2.Text
        X_Delet = False
        ' Legge_Dir sets X_error when the call is in DIR_GEN.
        Legge_Dir()
        ' A stored card can be deleted, unless the caller locked the search and Delete (frm_Crea_Log).
        If X_error And btn_Find_M.Enabled Then btn_Delet.Enabled = True

        txt_Pref_I.Enabled = False
        txt_Club_I.Enabled = False
        txt_Uni_I.Enabled = False
        btn_Find_M.Enabled = False
        btn_Salv_02.Enabled = True
        X_Pref_C = CInt(txt_Pref_I.Text)
        Carica_Cmb_Zone()

        If X_error = True Then
            X_Modif = True
            X_Insert = False
            Assegna_Old()
            If lbl_Pw.Text = "" Then lbl_Pw.Text = Trim(txt_Pref_I.Text)
            cmb_Country_I.Text = lbl_Pw.Text
            btn_Abil.Visible = True
        Else
            X_Insert = True
            X_Modif = False
            X_Id_Dir = 0
            lbl_Id.Text = ""
            txt_Ita_Est_I.Text = "N"
            ' Left blank so that Controllo_Errori works out the honorary flag.
            lbl_Onor.Text = ""
            Legge_Country(1)
            Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor.Text)
            cmb_Anni.Text = X_Year_Utc
            lbl_Anz.Text = "0"
            If txt_Club_I.Text = "AT" Then
                lbl_At_I.Text = "A"
            Else
                lbl_At_I.Text = "N"
            End If
        End If
        ' Titles follow the mode just found.
        Assegna_Stringhe()
        Me.ActiveControl = txt_Oper_I
    End Sub

    ''' <summary>
    ''' Empties the card and unlocks the keys for a new search (also Esc, and tim_Ritar after a save).
    ''' </summary>
    Private Sub btn_Clear_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_I.Click
        btn_Salv_02.Enabled = True
        X_Delet = False
        txt_Pref_I.Text = ""
        txt_Club_I.Text = ""
        txt_Uni_I.Text = ""
        txt_Oper_I.Text = ""
        txt_Gen_I.Text = ""
        cmb_Pvre.Text = ""
        cmb_Pvrt.Text = ""
        lbl_Reg_Re_I.Text = ""
        lbl_Reg_Rt_I.Text = ""
        txt_Cap_Re_I.Text = ""
        txt_Cap_Rt_I.Text = ""
        txt_Ita_Est_I.Text = "N"
        txt_Ema_1_I.Text = ""
        txt_Ema_2_I.Text = ""
        cmb_Country_I.Text = ""
        lbl_Coun_Res_I.Text = ""
        lbl_Coun_Rtx_I.Text = ""
        cmb_Zon.Items.Clear()
        cmb_Zon.Text = ""
        cmb_Itu.Items.Clear()
        cmb_Itu.Text = ""
        ' A blank year would reach CInt in cmb_Anni_SelectedIndexChanged; a new card starts at this year.
        cmb_Anni.Text = X_Year_Utc
        lbl_Anz.Text = "0"
        lbl_Onor.Text = ""
        lbl_At_I.Text = ""
        lbl_Sig_Con.Text = ""
        lbl_Desc_Con.Text = ""
        Chb_Abil.Checked = False
        lbl_Naz.Text = ""
        lbl_Ita.Text = ""
        lbl_Wd.Text = ""
        lbl_Awc.Text = ""
        lbl_As.Text = ""
        lbl_Pn.Text = ""
        lbl_Pi.Text = ""
        lbl_Pw.Text = ""
        lbl_Pa.Text = ""
        lbl_Id.Text = ""
        lbl_Call_M2.Text = ""
        X_Control_Ema = False

        txt_Pref_I.Enabled = True
        txt_Club_I.Enabled = True
        txt_Uni_I.Enabled = True
        btn_Find_M.Enabled = True
        btn_Abil.Visible = False
        btn_Delet.Enabled = False
        lbl_Avvi_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(355 + X_Lang_V)))
        Me.ActiveControl = txt_Pref_I
    End Sub

    ''' <summary>
    ''' Checks the card (a delete needs no check), writes it with Salva_Mod_Ins and, after a delete,
    ''' marks the station's contacts in the log in use as cancelled. tim_Ritar then runs Clear.
    ''' </summary>
    Private Sub btn_Salv_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Salv_02.Click
        If lbl_Call_M2.Text = "" Or btn_Salv_02.Enabled = False Then
            Exit Sub
        End If
        If X_Delet = False Then
            Controllo_Errori()
            If X_Err_Num <> 0 Then
                Dim X_Msg As String = ""
                Dim X_Fld As Control = txt_Oper_I
                Select Case X_Err_Num
                    Case 1
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V)))
                    Case 2
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(24 + X_Lang_V)))
                        X_Fld = txt_Gen_I
                    Case 3
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                        X_Fld = txt_Ita_Est_I
                    Case 4
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V)))
                        X_Fld = cmb_Pvre
                    Case 5
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(16 + X_Lang_V)))
                        X_Fld = cmb_Pvrt
                    Case 6
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(477 + X_Lang_V)))
                        X_Fld = cmb_Country_I
                    Case 7
                        X_Msg = Label16.Text
                        X_Fld = cmb_Zon
                    Case 8
                        X_Msg = lbl_Anno.Text
                        X_Fld = cmb_Anni
                    Case 12
                        X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(573 + X_Lang_V)))
                        X_Fld = txt_Ema_2_I
                End Select
                If X_Err_Num < 12 Then
                    X_Msg = X_Msg & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(510 + X_Lang_V)))
                End If
                lbl_Avvi_I.Text = X_Msg
                X_Fld.Focus()
                Exit Sub
            End If
        End If
        Assegna_Modif_Insert()
        Salva_Mod_Ins()
        If X_Delet Then
            Allinea_Log()
        End If
        X_Backup = True
        btn_Salv_02.Enabled = False
        lbl_Avvi_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V)))
        tim_Ritar.Enabled = True
    End Sub

    Private Sub btn_Usit_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_02.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub btn_Abil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Abil.Click
        Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor.Text)
    End Sub

    ''' <summary>
    ''' Fills an unknown operator, in the language in use, once a station has been searched.
    ''' </summary>
    Private Sub btn_oper_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oper_I.Click
        If lbl_Call_M2.Text = "" Then Exit Sub
        Select Case X_Lang_V
            Case 0
                txt_Oper_I.Text = "Sconosciuto"
            Case 1000
                txt_Oper_I.Text = "Unknown"
            Case 2000
                txt_Oper_I.Text = "Inconnu"
            Case 3000
                txt_Oper_I.Text = "Desconocido"
        End Select
        txt_Gen_I.Text = "M"
        txt_Gen_I.Focus()
    End Sub

    ''' <summary>
    ''' Legge_Nome looks X_Nome up in NOMI_OPER and puts its gender code in txt_Gen_I.
    ''' </summary>
    Private Sub txt_Oper_I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Oper_I.TextChanged
        X_Nome = txt_Oper_I.Text
        Legge_Nome()
    End Sub
End Class
