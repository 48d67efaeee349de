' Filters keystrokes, runs lookups and chains focus for a set of fields on frm_Anag. Each KeyPress
' handler upper-cases where required and turns the key into its code. It then either keeps the key
' or replaces it with Chr(0) to suppress it, and Enter moves focus on only once the field holds
' enough text. Province combos copy their trimmed text into the shared X_Prov_Cer and X_Reg_Cer
' and then call Legge_Region with a per-field number, while hover handlers run the query built by
' Crea_sSQL(0) to show a province name as a tooltip. The two email boxes share X_Last_chr and
' X_Control_Ema, which TextChanged, GotFocus and KeyPress keep updated, to block doubled
' punctuation and a second '@'.
Imports System.Data.SqlServerCe
Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the PROV_NAM for the code in the combo as a tooltip. X_Prov_Cer is assigned before
    ''' Crea_sSQL(0) is called, and an empty code exits before any query runs.
    ''' </summary>
    Private Sub cmb_Pv_Re_MouseHover(sender As Object, e As EventArgs) Handles cmb_Pv_Re.MouseHover
        X_Prov_Cer = cmb_Pv_Re.Text
        If X_Prov_Cer = "" Then Exit Sub
        Dim Rs_Dep As SqlCeDataReader
        Dim X_Desc_Prov As String = ""
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        ' The connection is opened only when it is closed and is left open afterwards; the reader
        ' is closed and the shared cmd disposed before the tooltip is set.
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Rs_Dep = cmd.ExecuteReader()
        ' If several rows come back the last PROV_NAM wins; with no rows the tooltip is set to an
        ' empty string.
        Do While Rs_Dep.Read()
            X_Desc_Prov = Rs_Dep("PROV_NAM").ToString()
        Loop
        Rs_Dep.Close()
        cmd.Dispose()
        toolTip2.SetToolTip(cmb_Pv_Re, X_Desc_Prov)
    End Sub
    ''' <summary>
    ''' A list pick puts the same trimmed text into both X_Prov_Cer and X_Reg_Cer before
    ''' Legge_Region(1), then hands focus to cmb_PV_Rt.
    ''' </summary>
    Private Sub cmb_Pv_Re_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Pv_Re.SelectedIndexChanged
        X_Prov_Cer = Trim(cmb_Pv_Re.Text)
        X_Reg_Cer = Trim(cmb_Pv_Re.Text)
        Legge_Region(1)
        cmb_PV_Rt.Focus()
    End Sub
    ''' <summary>
    ''' Accepts only A–Z, at most two letters, plus backspace on non-empty text. Trim(Len(...))
    ''' turns the length into a string, which VB converts back to a number for the comparisons with
    ''' 2.
    ''' </summary>
    Private Sub cmb_PV_Rt_KeyPress(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyPressEventArgs _
                                    ) Handles cmb_PV_Rt.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        ' Enter on a code shorter than two letters is swallowed and focus stays here.
        If KeyAscii = 13 And Trim(Len(cmb_PV_Rt.Text)) < 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
        ' Enter on a two-letter code stores it in X_Reg_Cer and runs Legge_Region(2) before moving
        ' to txt_Cap_Re. KeyAscii is zeroed, so the key then falls through to the final Else and
        ' stays suppressed.
        If KeyAscii = 13 And Trim(Len(cmb_PV_Rt.Text)) = 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            X_Reg_Cer = cmb_PV_Rt.Text
            Legge_Region(2)
            txt_Cap_Re.Focus()
        End If
        ' Backspace on empty text does not match here, and since 8 is not a letter it ends in the
        ' Else and is suppressed.
        If KeyAscii = 8 And (Trim(Len(cmb_PV_Rt.Text)) <> 0) Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            ' A third letter restarts the code: with 'AB' in the box, typing 'C' clears it and
            ' leaves 'C'.
            If Trim(Len(cmb_PV_Rt.Text)) = 2 Then
                cmb_PV_Rt.Text = ""
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    ''' <summary>
    ''' Same lookup as the hover on cmb_Pv_Re, shown through toolTip3 for this combo.
    ''' </summary>
    Private Sub cmb_PV_Rt_MouseHover(sender As Object, e As EventArgs) Handles cmb_PV_Rt.MouseHover
        X_Prov_Cer = cmb_PV_Rt.Text
        If X_Prov_Cer = "" Then Exit Sub
        Dim Rs_Dep As SqlCeDataReader
        Dim X_Desc_Prov As String = ""
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Rs_Dep = cmd.ExecuteReader()
        Do While Rs_Dep.Read()
            X_Desc_Prov = Rs_Dep("PROV_NAM").ToString()
        Loop
        Rs_Dep.Close()
        cmd.Dispose()
        toolTip3.SetToolTip(cmb_PV_Rt, X_Desc_Prov)
    End Sub
    ''' <summary>
    ''' Unlike the selection handler of cmb_Pv_Re, only X_Reg_Cer is changed here; X_Prov_Cer keeps
    ''' whatever was last stored.
    ''' </summary>
    Private Sub cmb_PV_Rt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_PV_Rt.SelectedIndexChanged
        X_Reg_Cer = Trim(cmb_PV_Rt.Text)
        Legge_Region(2)
        txt_Cap_Re.Focus()
    End Sub
    ''' <summary>
    ''' Accepts digits, A–Z and spaces after the second character. Enter on non-empty text moves to
    ''' txt_Cap_Tx, and Enter on empty text is swallowed.
    ''' </summary>
    Private Sub txt_Cap_Re_KeyPress(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.KeyPressEventArgs _
                                ) Handles txt_Cap_Re.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And txt_Cap_Re.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            txt_Cap_Tx.Focus()
            Exit Sub
        End If
        If KeyAscii = 13 And txt_Cap_Re.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        ' Backspace on empty text matches no branch and is suppressed by the Else.
        If KeyAscii = 8 And txt_Cap_Re.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 32 And txt_Cap_Re.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 32 And txt_Cap_Re.TextLength > 1 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub txt_Cap_Re_TextChanged(sender As Object, e As EventArgs) Handles txt_Cap_Re.TextChanged
    End Sub
    ''' <summary>
    ''' Entering the box with an '@' already present sets the flag. InStr returns the position of
    ''' '@', which counts as True when non-zero.
    ''' </summary>
    Private Sub txt_Email_1_GotFocus(sender As Object, e As EventArgs) Handles txt_Email_1.GotFocus
        If InStr(txt_Email_1.Text, "@") Then
            X_Control_Ema = True
        End If
    End Sub
    Private Sub txt_Email_1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Email_1.KeyPress
        ' X_Control_Ema is recomputed from the current text on every key, so the value left by
        ' GotFocus or TextChanged only lasts until the next key.
        If InStr(txt_Email_1.Text, "@") Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And txt_Email_1.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            txt_Email_2.Focus()
            Exit Sub
        End If
        If KeyAscii = 13 And txt_Email_1.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        ' Lowercase letters are kept, since no UCase is applied to email keys.
        If KeyAscii = 8 And txt_Email_1.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 95 And txt_Email_1.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 95 And txt_Email_1.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 45 And txt_Email_1.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 45 And txt_Email_1.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 46 And txt_Email_1.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 46 And txt_Email_1.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 64 And txt_Email_1.TextLength > 0 And X_Control_Ema = False Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 64 And txt_Email_1.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 96 And KeyAscii < 123 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    ''' <summary>
    ''' Clearing the flag on exit keeps it from carrying over into txt_Email_2, which shares it.
    ''' </summary>
    Private Sub txt_Email_1_LostFocus(sender As Object, e As EventArgs) Handles txt_Email_1.LostFocus
        X_Control_Ema = False
    End Sub
    Private Sub txt_Email_1_TextChanged(sender As Object, e As EventArgs) Handles txt_Email_1.TextChanged
        ' The index of the last character is -1 on empty text, which is why the Substring is
        ' guarded by the length test.
        If txt_Email_1.TextLength > 0 Then
            X_Last_chr = txt_Email_1.Text.Substring(txt_Email_1.TextLength - 1, 1)
        End If
        ' Typing '@' as the last character sets the flag at once, before the next KeyPress
        ' recomputes it from the text.
        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If
    End Sub
    Private Sub txt_Email_2_GotFocus(sender As Object, e As EventArgs) Handles txt_Email_2.GotFocus
        If InStr(txt_Email_2.Text, "@") Then
            X_Control_Ema = True
        End If
    End Sub
    ''' <summary>
    ''' Same rules as txt_Email_1, sharing X_Last_chr and X_Control_Ema; Enter on non-empty text
    ''' moves focus to cmb_Country_Ut.
    ''' </summary>
    Private Sub txt_Email_2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Email_2.KeyPress
        If InStr(txt_Email_2.Text, "@") Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And txt_Email_2.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            cmb_Country_Ut.Focus()
            Exit Sub
        End If
        If KeyAscii = 13 And txt_Email_2.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        If KeyAscii = 8 And txt_Email_2.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 95 And txt_Email_2.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 95 And txt_Email_2.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 45 And txt_Email_2.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 45 And txt_Email_2.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 46 And txt_Email_2.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 46 And txt_Email_2.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 64 And txt_Email_2.TextLength > 0 And X_Control_Ema = False Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 64 And txt_Email_2.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 96 And KeyAscii < 123 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub txt_Email_2_LostFocus(sender As Object, e As EventArgs) Handles txt_Email_2.LostFocus
        X_Control_Ema = False
    End Sub
    ''' <summary>
    ''' Keeps X_Last_chr in step with this box, so the doubled-punctuation checks in its KeyPress
    ''' compare against its own last character.
    ''' </summary>
    Private Sub txt_Email_2_TextChanged(sender As Object, e As EventArgs) Handles txt_Email_2.TextChanged
        If txt_Email_2.TextLength > 0 Then
            X_Last_chr = txt_Email_2.Text.Substring(txt_Email_2.TextLength - 1, 1)
        End If
        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If
    End Sub
    ''' <summary>
    ''' Holds a single letter: after upper-casing, key 78 or 89 replaces the whole text with that
    ''' letter. Enter on empty text passes through unchanged. Enter on filled text moves focus to
    ''' btn_Salv_01 and is then suppressed, as is every other key, backspace included.
    ''' </summary>
    Private Sub txt_Ie_KeyPress(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyPressEventArgs _
                            ) Handles txt_Ie.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 78 Or KeyAscii = 89 Then 'N o S
            Me.txt_Ie.Text = ""
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        ElseIf KeyAscii = 13 And txt_Ie.TextLength = 0 Then
            Exit Sub
        ElseIf KeyAscii = 13 And txt_Ie.TextLength > 0 Then
            Me.btn_Salv_01.Focus()
        End If
        KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub txt_Ie_TextChanged(sender As Object, e As EventArgs) Handles txt_Ie.TextChanged
        ' Every change re-runs Assegna_Abilitazioni with the current texts of five other fields;
        ' the text of txt_Ie itself is not passed.
        Assegna_Abilitazioni(Me.txt_Pref_I.Text, Me.txt_Club_I.Text, Me.txt_Uni_I.Text, Me.txt_Ita_Est_I.Text, Me.lbl_Onor_I.Text)
    End Sub
    ''' <summary>
    ''' Accepts A–Z, backspace and the listed accented capitals. Space, '.' and apostrophe are
    ''' allowed only once there is text and never twice in a row. X_Last_chr is read straight from
    ''' the text before the key, not from TextChanged.
    ''' </summary>
    Private Sub txt_Oper_U_KeyPress(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyPressEventArgs _
                            ) Handles txt_Oper_U.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If txt_Oper_U.TextLength > 0 Then Me.X_Last_chr = txt_Oper_U.Text.Substring(txt_Oper_U.TextLength - 1, 1)
        If KeyAscii = 8 And txt_Oper_U.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 13 And txt_Oper_U.TextLength > 0 Then
            txt_Gen_U.Focus()
        ElseIf KeyAscii = 32 And txt_Oper_U.TextLength > 0 Then
            If Me.X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 46 And txt_Oper_U.TextLength > 0 Then
            If Me.X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 39 And txt_Oper_U.TextLength > 0 Then
            If Me.X_Last_chr = Chr(KeyAscii) Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 200 Or KeyAscii = 201 Then '     ES. È É
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 192 Or KeyAscii = 204 Then '     ES. À Ì
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 210 Or KeyAscii = 217 Then '     ES. Ò Ù
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Every change, each typed key included, copies the text to X_Nome and calls Legge_Nome(3).
    ''' </summary>
    Private Sub txt_Oper_U_TextChanged(sender As Object, e As EventArgs) Handles txt_Oper_U.TextChanged
        X_Nome = txt_Oper_U.Text
        Legge_Nome(3)
    End Sub
    ''' <summary>
    ''' Holds one letter, 70 or 77 after upper-casing, and either one replaces the current text.
    ''' Backspace and Enter pass only when text is present, and Enter does not move focus; any other
    ''' key is suppressed.
    ''' </summary>
    Private Sub txt_Gen_U_KeyPress(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyPressEventArgs _
                            ) Handles txt_Gen_U.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 8 And txt_Gen_U.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        ElseIf KeyAscii = 13 And txt_Gen_U.TextLength > 0 Then
            Exit Sub
        ElseIf KeyAscii = 70 Or KeyAscii = 77 Then '     F o M
            Me.txt_Gen_U.Text = ""
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    ''' <summary>
    ''' With 'F' the tooltip reads Lady and with any other text Hunter; on empty text the previous
    ''' tooltip is kept.
    ''' </summary>
    Private Sub txt_Gen_U_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Gen_U.MouseHover
        If Me.txt_Gen_U.TextLength > 0 Then
            If Me.txt_Gen_U.TextLength > 0 Then
                If Me.txt_Gen_U.Text = "F" Then
                    toolTip1.SetToolTip(txt_Gen_U, "Lady")
                Else
                    toolTip1.SetToolTip(txt_Gen_U, "Hunter")
                End If
            End If
        End If
    End Sub
    Private Sub txt_Gen_U_TextChanged(sender As Object, e As EventArgs) Handles txt_Gen_U.TextChanged
    End Sub
    ''' <summary>
    ''' Same two-letter filter as cmb_PV_Rt, but Enter stores the code in X_Prov_Cer only, calls
    ''' Legge_Region(5) and moves to cmb_Pvrt_U.
    ''' </summary>
    Private Sub cmb_Pvre_U_KeyPress(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyPressEventArgs _
                                    ) Handles cmb_Pvre_U.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And Trim(Len(cmb_Pvre_U.Text)) < 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
        If KeyAscii = 13 And Trim(Len(cmb_Pvre_U.Text)) = 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            X_Prov_Cer = Trim(cmb_Pvre_U.Text)
            Legge_Region(5)
            cmb_Pvrt_U.Focus()
        End If
        If KeyAscii = 8 And (Trim(Len(cmb_Pvre_U.Text)) > 0) Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            If Trim(Len(cmb_Pvre_U.Text)) = 2 Then
                cmb_Pvre_U.Text = ""
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    ''' <summary>
    ''' A list pick stores the trimmed text in both shared fields before Legge_Region(5), while
    ''' typing a code and pressing Enter sets only X_Prov_Cer.
    ''' </summary>
    Private Sub cmb_Pvre_U_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Pvre_U.SelectedIndexChanged
        X_Prov_Cer = Trim(cmb_Pvre_U.Text)
        X_Reg_Cer = Trim(cmb_Pvre_U.Text)
        Legge_Region(5)
        cmb_Pvrt_U.Focus()
    End Sub
    ''' <summary>
    ''' Two-letter filter whose Enter puts the code in X_Prov_Cer, runs Legge_Region(6) and moves
    ''' focus to txt_Ie_Us.
    ''' </summary>
    Private Sub cmb_Pvrt_U_KeyPress(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyPressEventArgs _
                            ) Handles cmb_Pvrt_U.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And Trim(Len(cmb_Pvrt_U.Text)) < 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
        If KeyAscii = 13 And Trim(Len(cmb_Pvrt_U.Text)) = 2 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            X_Prov_Cer = Trim(cmb_Pvrt_U.Text)
            Legge_Region(6)
            txt_Ie_Us.Focus()
        End If
        If KeyAscii = 8 And (Trim(Len(cmb_Pvrt_U.Text)) > 0) Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            If Trim(Len(cmb_Pvrt_U.Text)) = 2 Then
                cmb_Pvrt_U.Text = ""
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the selection handler of cmb_Pvre_U, with Legge_Region(6) and focus on txt_Ie_Us.
    ''' </summary>
    Private Sub cmb_Pvrt_U_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Pvrt_U.SelectedIndexChanged
        X_Prov_Cer = Trim(cmb_Pvrt_U.Text)
        X_Reg_Cer = Trim(cmb_Pvrt_U.Text)
        Legge_Region(6)
        txt_Ie_Us.Focus()
    End Sub
    ''' <summary>
    ''' Same rules as txt_Cap_Re, including refusing a space before the second character; Enter on
    ''' non-empty text moves to txt_Cap_Rt_Us.
    ''' </summary>
    Private Sub txt_Cap_Re_Us_KeyPress(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyPressEventArgs _
                        ) Handles txt_Cap_Re_Us.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii = 13 And txt_Cap_Re_Us.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Me.txt_Cap_Rt_Us.Focus()
            Exit Sub
        End If
        If KeyAscii = 13 And txt_Cap_Re_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        If KeyAscii = 8 And txt_Cap_Re_Us.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 32 And txt_Cap_Re_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii = 32 And txt_Cap_Re_Us.TextLength > 1 Then
            e.KeyChar = Chr(KeyAscii)
        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub txt_Cap_Re_Us_TextChanged(sender As Object, e As EventArgs) Handles txt_Cap_Re_Us.TextChanged
    End Sub
End Class
