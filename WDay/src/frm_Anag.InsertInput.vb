Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    ' VARIABILI LOCALI

    ' CONTROLLI SULL'INPUT
    Private Sub btn_oper_I_Click(sender As System.Object, e As System.EventArgs) Handles btn_oper_I.Click

        ' CONTROLLA IL TIPO DI OPERAZIONE INSERITA
        Select Case ( _
                txt_Pref_I.Text = "" Or _
                txt_Club_I.Text = "" Or _
                txt_Uni_I.Text = "") ' MANCA OPERAZIONI

            ' Nothing is set when any of the three fields is empty. Or evaluates all three tests,
            ' which is harmless here because they are plain comparisons.
            Case Is = True : Exit Sub
            Case Else : End Select

            ' IN BASE ALLA LINGUA SCELTA
            Select Case X_Lang_V

                ' Language codes step by 1000. Any other value of X_Lang_V leaves the name and
                ' gender unchanged and moves no focus.
                Case Is = 0 : ' ITALIANO
                    ' Setting Text raises TextChanged, which copies the default word into X_Nome
                    ' and calls Legge_Nome(2), as typing would.
                    txt_Oper_I.Text = "Sconosciuto"
                    ' The default gender is written directly, so the KeyPress filter never sees
                    ' it.
                    txt_Gen_I.Text = "M"
                    txt_Gen_I.Focus()
                Case Is = 1000 : ' INGLESE
                    txt_Oper_I.Text = "Unknown"
                    txt_Gen_I.Text = "M"
                    txt_Gen_I.Focus()
                Case Is = 2000 : ' FRANCESE
                    txt_Oper_I.Text = "Inconnu"
                    txt_Gen_I.Text = "M"
                    txt_Gen_I.Focus()
                Case Is = 3000 : ' SPAGNOLO
                    txt_Oper_I.Text = "Desconocido"
                    txt_Gen_I.Text = "M"
                    txt_Gen_I.Focus()
                Case Is = 4000 : ' TEDESCO
                    txt_Oper_I.Text = "Unbekannt"
                    txt_Gen_I.Text = "M"
                    txt_Gen_I.Focus()
                Case Else : End Select

    End Sub
    Private Sub txt_Oper_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Oper_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)
        ' The key is upper-cased before Asc, so lower-case letters also fall in the 65–90 range
        ' below.
        Dim N_Char As Short = Asc(e.KeyChar)
        If txt_Oper_I.TextLength > 0 Then X_Last_chr = txt_Oper_I.Text.Substring(txt_Oper_I.TextLength - 1, 1)

        ' Select Case True takes the first case that holds, so the order matters. Backspace or
        ' Enter on an empty box matches nothing above Case Else and is dropped.
        Select Case True

            ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Oper_I.TextLength > 0

                e.KeyChar = Chr(N_Char)

                ' PREMUTO ENTER
            Case N_Char = 13 And txt_Oper_I.TextLength > 0
                ' Enter only moves the focus and leaves the key code as 13.
                txt_Gen_I.Focus()

                ' CONTROLLA SPAZIO
            Case N_Char = 32 And txt_Oper_I.TextLength > 0

                ' CONTROLLA CHE IL TASTO SIA STATO GIA' PREMUTO
                Select Case X_Last_chr = Chr(N_Char)
                    ' A space typed right after the character held in X_Last_chr becomes character
                    ' 0 and is not inserted, so it cannot be doubled.
                    Case Is = True : N_Char = 0 : End Select

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO PUNTO
            Case N_Char = 46 And txt_Oper_I.TextLength > 0

                ' CONTROLLA CHE IL TASTO SIA STATO GIA' PREMUTO
                Select Case X_Last_chr = Chr(N_Char)
                    Case Is = True : N_Char = 0 : End Select

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO APICE
            Case N_Char = 39 And txt_Oper_I.TextLength > 0

                ' CONTROLLA CHE IL TASTO SIA STATO GIA' PREMUTO
                Select Case X_Last_chr = Chr(N_Char)
                    Case Is = True : N_Char = 0 : End Select

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE
            Case N_Char > 64 And N_Char < 91 : e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE ACCENTATE
            Case N_Char = 200 Or N_Char = 201 : e.KeyChar = Chr(N_Char)
            ' Asc returns the code in the system ANSI code page, so which accented capitals these
            ' codes admit depends on that page.
            Case N_Char = 192 Or N_Char = 204 : e.KeyChar = Chr(N_Char)
            Case N_Char = 210 Or N_Char = 217 : e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else
                ' Replacing the key with character 0 means nothing is typed. Every key not listed
                ' above is dropped this way.
                N_Char = 0
                e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    Private Sub txt_Oper_I_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Oper_I.TextChanged

        ' FUNZIONE DI INPUT CONTROL PER NOME
        X_Nome = txt_Oper_I.Text ' INTRO LETTERE ALF
        ' Legge_Nome is called on every edit, keystroke or programmatic, with X_Nome already
        ' updated.
        Call Legge_Nome(2)

    End Sub
    Private Sub txt_Gen_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Gen_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)

        ' CONVERTE VARIABILE PER RICONOSCIMENTO TASTO
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Gen_I.TextLength > 0

                e.KeyChar = Chr(N_Char)

                ' PREMUTO ENTER
            Case N_Char = 13 And txt_Gen_I.TextLength > 0
                ' Enter with a value present keeps the focus in this box.
                Exit Sub

                ' CONTROLLO DI M (MALE)
            Case N_Char = 70 Or N_Char = 77
                ' The box is cleared first so it always holds a single letter, and typing F or M
                ' replaces the current one. Any other key, digits included, is dropped.
                txt_Gen_I.Text = ""
                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else
                N_Char = 0
                e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    ''' <summary>
    ''' The tooltip text is only replaced when the box has a value. On an empty box, the previous
    ''' tooltip stays.
    ''' </summary>
    Private Sub txt_Gen_I_MouseHover(sender As Object, e As System.EventArgs) Handles txt_Gen_I.MouseHover

        If txt_Gen_I.TextLength > 0 Then
            If txt_Gen_I.TextLength > 0 Then
                ' CONTROLLO DI GENERE FEMMINILE F LADY
                If txt_Gen_I.Text = "F" Then
                    toolTip1.SetToolTip(txt_Gen_I, "Lady")
                Else
                    ' Any value other than "F" shows this text.
                    toolTip1.SetToolTip(txt_Gen_I, "Hunter")
                End If
            End If
        End If

    End Sub

    Private Sub txt_Gen_I_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Gen_I.TextChanged

    End Sub

    ' COMBO REGIONE
    Private Sub cmb_Pvre_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvre_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)

        ' CONVERTE VARIABILE PER RICONOSCIMENTO TASTO
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER CON CAMPO VUOTO
            Case N_Char = 13 And cmb_Pvre_I.Text = ""
                ' Enter is always swallowed in this combo. With text, focus moves on to the
                ' province combo.
                N_Char = 0 : e.KeyChar = Chr(N_Char)
            Case N_Char = 13 And cmb_Pvre_I.Text <> ""
                N_Char = 0 : e.KeyChar = Chr(N_Char) : cmb_Pvrt_I.Focus()

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And Len(cmb_Pvre_I.Text) > 0
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA IL NOME DELLA REGIONE
            Case N_Char > 64 And N_Char < 91

                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    Private Sub cmb_Pvre_I_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Pvre_I.SelectedIndexChanged
        X_Reg_Cer = cmb_Pvre_I.Text
        ' X_Reg_Cer is set to the selected text immediately before Legge_Region(3) runs.
        Call Legge_Region(3)

    End Sub

    ' PROVINCE
    Private Sub cmb_Pvrt_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvrt_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)

        ' CONVERTE VARIABILE PER RICONOSCIMENTO TASTO
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER CON CAMPO VUOTO
            Case N_Char = 13 And cmb_Pvrt_I.Text = ""
                N_Char = 0 : e.KeyChar = Chr(N_Char)
            Case N_Char = 13 And cmb_Pvrt_I.Text <> ""
                N_Char = 0 : e.KeyChar = Chr(N_Char) : txt_Cap_Re_I.Focus()

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And cmb_Pvrt_I.Text <> ""
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA IL NOME DELLA REGIONE
            Case N_Char > 64 And N_Char < 91

                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    Private Sub cmb_Pvrt_I_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Pvrt_I.SelectedIndexChanged
        X_Reg_Cer = cmb_Pvrt_I.Text
        ' Same pattern as the region combo, using Legge_Region(4) with the province text.
        Call Legge_Region(4)

    End Sub

    ' ZONE
    Private Sub cmb_Zon_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon.KeyPress

    End Sub
    Private Sub cmb_Zon_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Zon.SelectedIndexChanged

    End Sub

    ' CAP
    Private Sub txt_Cap_Re_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Re_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER
            Case N_Char = 13 And txt_Cap_Re_I.TextLength > 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)
                ' Enter with a value is swallowed and moves on to the second postal code. On an
                ' empty box it is swallowed and the focus stays here.
                txt_Cap_Rt_I.Focus()

                ' PREMUTO ENTER SENZA NULLA (ERRORE)
            Case N_Char = 13 And txt_Cap_Re_I.TextLength = 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Cap_Re_I.TextLength > 0
                e.KeyChar = Chr(N_Char)

                ' NUMERI
            Case N_Char > 47 And N_Char < 58

                e.KeyChar = Chr(N_Char)

                ' SPAZIO CON CAMPO VUOTO
            Case N_Char = 32 And txt_Cap_Re_I.TextLength = 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)

            ' A space is accepted only when at least two characters are present. For example, "AB"
            ' followed by a space is kept, while "A" followed by a space falls through to Case
            ' Else and is dropped.
            Case N_Char = 32 And txt_Cap_Re_I.TextLength > 1
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA LE LETTERE PER I PREFISSI
            Case N_Char > 64 And N_Char < 91

                ' The key was upper-cased, so only capital letters reach this box.
                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

        End Select

    End Sub
    Private Sub txt_Cap_Re_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Cap_Re_I.TextChanged

    End Sub
    Private Sub txt_Cap_Rt_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Rt_I.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER
            Case N_Char = 13 And txt_Cap_Rt_I.TextLength > 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)
                txt_Ema_1_I.Focus()

                ' PREMUTO ENTER SENZA NULLA (ERRORE)
            Case N_Char = 13 And txt_Cap_Rt_I.TextLength = 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Cap_Rt_I.TextLength > 0
                e.KeyChar = Chr(N_Char)

                ' NUMERI
            Case N_Char > 47 And N_Char < 58

                e.KeyChar = Chr(N_Char)

                ' SPAZIO CON CAMPO VUOTO
            Case N_Char = 32 And txt_Cap_Rt_I.TextLength = 0

                N_Char = 0
                e.KeyChar = Chr(N_Char)

            ' Same rule as the first postal code: a space needs at least two characters already
            ' typed.
            Case N_Char = 32 And txt_Cap_Rt_I.TextLength > 1
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA LE LETTERE PER I PREFISSI
            Case N_Char > 64 And N_Char < 91

                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

        End Select

    End Sub
    Private Sub txt_Cap_Rt_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Cap_Rt_I.TextChanged

    End Sub

    ' E_MAIL
    Private Sub txt_Ema_1_I_GotFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_1_I.GotFocus

        ' CONTROLLO PER IL CARATTERE @
        ' CONTROLLO CON @ ESISTENTE
        If InStr(txt_Ema_1_I.Text, "@") Then
            X_Control_Ema = True
        End If

    End Sub
    Private Sub txt_Ema_1_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema_1_I.KeyPress

        ' CONTROLLO PER IL CARATTERE @
        If InStr(txt_Ema_1_I.Text, "@") Then
            ' The flag is recomputed on every key, so once the text contains "@" a second one is
            ' rejected. After a deleted "@", it is accepted again.
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If

        ' There is no upper-casing here, so lower-case letters are kept and admitted by the 97–122
        ' case.
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER
            Case N_Char = 13 And txt_Ema_1_I.TextLength > 0

                ' Enter with text is swallowed and moves on to the second e-mail.
                N_Char = 0 : e.KeyChar = Chr(N_Char)
                txt_Ema_2_I.Focus()

                ' PREMUTO ENTER SENZA NULLA (ERRORE)
            Case N_Char = 13 And txt_Ema_1_I.TextLength = 0

                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Ema_1_I.TextLength > 0
                e.KeyChar = Chr(N_Char)

                ' LINE UNDERSCORE
            Case N_Char = 95 And txt_Ema_1_I.TextLength = 0

                N_Char = 0 : e.KeyChar = Chr(N_Char)

            ' An underscore, a minus or a dot is accepted only after a first character, and not
            ' right after the same one.
            Case N_Char = 95 And txt_Ema_1_I.TextLength > 0
                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

            Case N_Char = 45 And txt_Ema_1_I.TextLength = 0

                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' MENO
            Case N_Char = 45 And txt_Ema_1_I.TextLength > 0
                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA IL .
            Case N_Char = 46 And txt_Ema_1_I.TextLength = 0

                N_Char = 0 : e.KeyChar = Chr(N_Char)

            Case N_Char = 46 And txt_Ema_1_I.TextLength > 0

                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

                ' CARATTERE AT (@)
            Case N_Char = 64 And txt_Ema_1_I.TextLength > 0 _
                And X_Control_Ema = False
                ' "@" is accepted only when the text is not empty and does not already contain
                ' one.
                e.KeyChar = Chr(N_Char)

            Case N_Char = 64 And txt_Ema_1_I.TextLength = 0
                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE
            Case N_Char > 64 And N_Char < 91 : e.KeyChar = Chr(N_Char)
            Case N_Char > 96 And N_Char < 123 : e.KeyChar = Chr(N_Char)
            Case N_Char > 47 And N_Char < 58 : e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

        End Select

    End Sub
    ''' <summary>
    ''' This reset keeps the shared flag from carrying over into the other e-mail box.
    ''' </summary>
    Private Sub txt_Ema_1_I_LostFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_1_I.LostFocus

        ' CONTROLLO PER IL CARATTERE @
        X_Control_Ema = False

    End Sub
    Private Sub txt_Ema_1_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Ema_1_I.TextChanged

        If txt_Ema_1_I.TextLength > 0 Then
            ' The guard keeps Substring from being called with a start of -1 on an empty box. When
            ' the text is emptied, X_Last_chr keeps its previous value.
            X_Last_chr = txt_Ema_1_I.Text.Substring(txt_Ema_1_I.TextLength - 1, 1)
        End If

        ' A trailing "@" raises the flag at once, so a second "@" is blocked before the next
        ' KeyPress recomputes it.
        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If

    End Sub

    Private Sub txt_Ema_2_I_GotFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_2_I.GotFocus

        ' CONTROLLO PER IL CARATTERE @
        If InStr(txt_Ema_2_I.Text, "@") Then
            X_Control_Ema = True
        End If

    End Sub
    ''' <summary>
    ''' Same filter as the first e-mail, but here a dot, minus or underscore needs only one
    ''' character before it.
    ''' </summary>
    Private Sub txt_Ema_2_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema_2_I.KeyPress

        ' CONTROLLO PER IL CARATTERE @
        If InStr(txt_Ema_2_I.Text, "@") Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If

        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Ema_2_I.TextLength > 0

                e.KeyChar = Chr(N_Char)
                ' PREMUTO ENTER

            Case N_Char = 13 And txt_Ema_2_I.TextLength > 0

                ' Enter moves on to the country combo without clearing the key code.
                cmb_Country_I.Focus()

                ' CARATTERE AT (@)
            Case N_Char = 64 And txt_Ema_2_I.TextLength > 0 _
                And X_Control_Ema = False
                e.KeyChar = Chr(N_Char)

            Case N_Char = 64 And txt_Ema_2_I.TextLength = 0
                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' CONTROLLA IL .
            Case N_Char = 46 And txt_Ema_2_I.TextLength > 0
                If X_Last_chr = Chr(N_Char) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

            Case N_Char = 46 And txt_Ema_2_I.TextLength = 0
                N_Char = 0 : e.KeyChar = Chr(N_Char)

            Case N_Char = 45 And txt_Ema_2_I.TextLength > 0
                If X_Last_chr = Chr(N_Char) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

            Case N_Char = 45 And txt_Ema_2_I.TextLength = 0
                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' LINE UNDERSCORE
            Case N_Char = 95 And txt_Ema_2_I.TextLength > 0
                If X_Last_chr = Chr(N_Char) Then
                    N_Char = 0
                End If
                e.KeyChar = Chr(N_Char)

            Case N_Char = 95 And txt_Ema_2_I.TextLength = 0
                N_Char = 0 : e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE
            Case N_Char > 64 And N_Char < 91 : e.KeyChar = Chr(N_Char)
            Case N_Char > 96 And N_Char < 123 : e.KeyChar = Chr(N_Char)
            Case N_Char > 47 And N_Char < 58 : e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

        End Select

    End Sub
    Private Sub txt_Ema_2_I_LostFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_2_I.LostFocus

        ' CONTROLLO PER IL CARATTERE @
        X_Control_Ema = False

    End Sub
    Private Sub txt_Ema_2_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Ema_2_I.TextChanged

        If txt_Ema_2_I.TextLength > 0 Then
            X_Last_chr = txt_Ema_2_I.Text.Substring(txt_Ema_2_I.TextLength - 1, 1)
        End If

        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If

    End Sub

    ' NAZIONALITA' ITALIANA
    Private Sub txt_Ita_Est_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ita_Est_I.KeyPress

        ' Only capital N or Y is accepted. Unlike the other boxes the key is not upper-cased, so a
        ' lower-case n or y falls to Case Else and is dropped.
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            Case N_Char = 78 Or N_Char = 89

                ' The box is cleared before the key is inserted, so it holds one letter and a new
                ' N or Y replaces the old one. When a letter was already there, this raises
                ' TextChanged with an empty value, so Assegna_Abilitazioni runs twice: once with
                ' "" and once with the new letter.
                txt_Ita_Est_I.Text = ""
                e.KeyChar = Chr(N_Char)

            Case N_Char = 13 And txt_Ita_Est_I.TextLength = 0

                ' Enter on an empty box leaves the key unchanged and keeps the focus here.
                Exit Sub

                ' PREMUTO ENTER
            Case N_Char = 13 And txt_Ita_Est_I.TextLength > 0
                btn_Salv_02.Focus()
                N_Char = 0
                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

            End Select


    End Sub
    Private Sub txt_Ita_Est_I_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Ita_Est_I.TextChanged

        ' This runs on every change to the box, including the clearing done in the KeyPress
        ' handler, and passes the current text of all five fields.
        Call Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor_I.Text)

    End Sub

    ' CONTROLLI SULL'INPUT
    Private Sub txt_Oper_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Oper.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)
        Dim N_Char As Short = Asc(e.KeyChar)
        If txt_Oper.TextLength > 0 Then X_Last_chr = txt_Oper.Text.Substring(txt_Oper.TextLength - 1, 1)

        Select Case True

            ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Oper.TextLength > 0
                e.KeyChar = Chr(N_Char)

                ' PREMUTO ENTER
            Case N_Char = 13 And txt_Oper.TextLength > 0
                ' Enter moves on to txt_Gen, the gender box of this set of fields.
                txt_Gen.Focus()

                ' CONTROLLA SPAZIO
            Case N_Char = 32 And txt_Oper.TextLength > 0

                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO PUNTO
            Case N_Char = 46 And txt_Oper.TextLength > 0

                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLO APICE
            Case N_Char = 39 And txt_Oper.TextLength > 0

                ' CONTROLLO CHE IL TASTO SIA STATO GIA' PREMUTO
                If (X_Last_chr = Chr(N_Char)) Then
                    N_Char = 0
                End If

                ' RIAVVIA IL TASTO
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE
            Case N_Char > 64 And N_Char < 91 : e.KeyChar = Chr(N_Char)

                ' CONTROLLA LETTERE ACCENTATE
            Case N_Char = 200 Or N_Char = 201 : e.KeyChar = Chr(N_Char)
            Case N_Char = 192 Or N_Char = 204 : e.KeyChar = Chr(N_Char)
            Case N_Char = 210 Or N_Char = 217 : e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else
                N_Char = 0
                e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    Private Sub txt_Oper_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Oper.TextChanged

        ' FUNZIONE DI INPUT CONTROL PER NOME
        X_Nome = txt_Oper.Text      ' INTRO LETTERE ALF
        ' This set of fields calls Legge_Nome(1), while the other name box uses 2.
        Call Legge_Nome(1)

    End Sub
    Private Sub txt_Gen_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Gen.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)

        ' CONVERTE VARIABILE PER RICONOSCIMENTO TASTO
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' CONTROLLO BACK SPACE
            Case N_Char = 8 And txt_Gen.TextLength > 0
                e.KeyChar = Chr(N_Char)

                ' PREMUTO ENTER
            Case N_Char = 13 And txt_Gen.TextLength > 0
                Exit Sub

                ' CONTROLLO DI M (MALE)
            Case N_Char = 70 Or N_Char = 77

                ' The box is cleared so it keeps a single F or M, as in the other gender box.
                txt_Gen.Text = ""
                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else
                N_Char = 0
                e.KeyChar = Chr(N_Char)

            End Select

    End Sub
    Private Sub txt_Gen_MouseHover(sender As Object, e As System.EventArgs) Handles txt_Gen.MouseHover

        If txt_Gen.TextLength > 0 Then

            ' CONTROLLO DI GENERE FEMMINILE F LADY
            If txt_Gen.Text = "F" Then
                toolTip1.SetToolTip(txt_Gen, "Lady")

            Else
                toolTip1.SetToolTip(txt_Gen, "Hunter")

            End If

        End If

    End Sub
    Private Sub txt_Gen_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Gen.TextChanged

    End Sub

    Private Sub cmb_Pv_Re_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pv_Re.KeyPress

        ' TOGLIE MINUSCOLO DA INPUT KEY
        e.KeyChar = UCase(e.KeyChar)

        ' CONVERTE VARIABILE PER RICONOSCIMENTO TASTO
        Dim N_Char As Short = Asc(e.KeyChar)

        Select Case True

            ' PREMUTO ENTER CON CAMPO VUOTO
            Case N_Char = 13 And Trim(Len(cmb_PV_Rt.Text)) < 2

                N_Char = 0
                e.KeyChar = Chr(N_Char)

            ' Trim(Len(...)) turns the length into a string, which VB converts back to a number
            ' for this comparison, so the test is on the length of the province combo. Enter in
            ' the region combo is accepted only when the province combo holds exactly two
            ' characters; with fewer, the key is swallowed by the previous case.
            Case N_Char = 13 And Trim(Len(cmb_PV_Rt.Text)) = 2
                N_Char = 0
                e.KeyChar = Chr(N_Char)
                ' X_Reg_Cer is set to the region text just before the call, so it holds this
                ' combo's value when Legge_Region(1) runs.
                X_Reg_Cer = cmb_Pv_Re.Text
                Call Legge_Region(1)

                cmb_PV_Rt.Focus()

                ' CONTROLLO BACK SPACE
            Case N_Char = 8 And Trim(Len(cmb_Pv_Re.Text)) > 0
                e.KeyChar = Chr(N_Char)

                ' CONTROLLA IL NOME DELLA REGIONE
            Case N_Char > 64 And N_Char < 91

                ' PER MANTENERE LA COERENZA DEL PERCORSO
                If Trim(Len(cmb_PV_Rt.Text)) = 2 Then
                    cmb_PV_Rt.Text = ""

                End If
                ' Any letter typed into the region clears the province combo, so a province must
                ' be chosen again after the region is edited.
                cmb_PV_Rt.Text = ""

                e.KeyChar = Chr(N_Char)

                ' ACCETTA SOLO I CARATTERI DELLE OPERAZIONI POSSIBILI
            Case Else : N_Char = 0 : e.KeyChar = Chr(N_Char)

        End Select

    End Sub

End Class
