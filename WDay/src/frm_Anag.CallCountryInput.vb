' Validates keystrokes for the postal code, e-mail, Y/N flag, prefix/club/unit and country fields
' of the frm_Anag form, and moves focus along a fixed chain of fields when Enter is pressed. Each
' KeyPress handler upper-cases the key where needed, then accepts it by writing it back to
' e.KeyChar or rejects it by replacing it with Chr(0). The e-mail handlers share X_Control_Ema and
' X_Last_chr: TextChanged records the last character, GotFocus/LostFocus set and clear the '@'
' flag, and KeyPress reads both. Prefix and country handlers store a number in X_Pref_C before
' calling Legge_Country, and the region labels look up a name from con_D for their tooltip.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe
Imports VB = Microsoft.VisualBasic

Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    Private Sub txt_Cap_Rt_Us_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Rt_Us.KeyPress
        ' Upper-casing first means a typed 'a' arrives as 65 and is accepted by the A-Z branch;
        ' the chain below allows digits, capitals, Backspace on non-empty text and a space only
        ' after two characters, so "AB" + space is kept while "A" + space falls to Else and is
        ' dropped.
        e.KeyChar = UCase(e.KeyChar)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Enter is always swallowed; it only moves focus on to the first e-mail box when something
        ' has been typed.
        If KeyAscii = 13 And txt_Cap_Rt_Us.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            txt_Ema1_Us.Focus()

        ElseIf KeyAscii = 13 And txt_Cap_Rt_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 8 And txt_Cap_Rt_Us.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 32 And txt_Cap_Rt_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 32 And txt_Cap_Rt_Us.TextLength > 1 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)

        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        End If
    End Sub
    Private Sub txt_Cap_Rt_Us_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cap_Rt_Us.TextChanged
    End Sub

    Private Sub txt_Ema1_Us_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema1_Us.GotFocus
        If InStr(txt_Ema1_Us.Text, "@") <> 0 Then
            X_Control_Ema = True
        End If
    End Sub
    Private Sub txt_Ema1_Us_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema1_Us.KeyPress
        ' The '@' flag is recomputed from the current text on every key, so an '@' deleted since
        ' focus arrived re-enables typing one.
        If InStr(txt_Ema1_Us.Text, "@") <> 0 Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 13 And txt_Ema1_Us.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            txt_Ema_2_I.Focus()

        ElseIf KeyAscii = 13 And txt_Ema1_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 8 And txt_Ema1_Us.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 95 And txt_Ema1_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 95 And txt_Ema1_Us.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 45 And txt_Ema1_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 45 And txt_Ema1_Us.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 46 And txt_Ema1_Us.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 46 And txt_Ema1_Us.TextLength > 0 Then
            If X_Last_chr = Chr(KeyAscii) Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 64 And txt_Ema1_Us.TextLength > 0 And X_Control_Ema = False Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 64 And txt_Ema1_Us.TextLength = 0 Then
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
    ''' Clearing the flag here lets the next e-mail box start unflagged; its GotFocus sets it again
    ''' if that box already holds an '@'.
    ''' </summary>
    Private Sub txt_Ema1_Us_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema1_Us.LostFocus
        X_Control_Ema = False
    End Sub
    Private Sub txt_Ema1_Us_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema1_Us.TextChanged
        ' X_Last_chr keeps the last character for the KeyPress repeat checks; when the text is
        ' emptied the previous value is left in place.
        If txt_Ema1_Us.TextLength > 0 Then
            X_Last_chr = txt_Ema1_Us.Text.Substring(txt_Ema1_Us.TextLength - 1, 1)
        End If
        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If
    End Sub

    Private Sub txt_Ema2_Us_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema2_Us.GotFocus
        If InStr(txt_Ema2_Us.Text, "@") <> 0 Then
            X_Control_Ema = True
        End If
    End Sub
    Private Sub txt_Ema2_Us_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema2_Us.KeyPress

    End Sub
    Private Sub txt_Ema2_Us_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema2_Us.LostFocus
        X_Control_Ema = False
    End Sub
    Private Sub txt_Ema2_Us_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ema2_Us.TextChanged
        If txt_Ema2_Us.TextLength > 0 Then
            X_Last_chr = txt_Ema2_Us.Text.Substring(txt_Ema2_Us.TextLength - 1, 1)
        End If
        If X_Last_chr = "@" Then
            X_Control_Ema = True
        End If
    End Sub

    ''' <summary>
    ''' Only N or Y (78/89 after upper-casing) is accepted, and the box is emptied first so it
    ''' always holds a single letter; any other key is suppressed.
    ''' </summary>
    Private Sub txt_Ie_Us_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ie_Us.KeyPress
        e.KeyChar = UCase(e.KeyChar)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 78 Or KeyAscii = 89 Then
            txt_Ie_Us.Text = ""

            e.KeyChar = Chr(KeyAscii)

        Else

            ' Enter on an empty box leaves before the suppression below, so the keystroke passes
            ' through unchanged.
            If KeyAscii = 13 And txt_Ie_Us.TextLength = 0 Then
                Exit Sub
            End If

            If KeyAscii = 13 And txt_Ie_Us.TextLength > 0 Then
                btn_Salv_03.Focus()
            End If

            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub txt_Ie_Us_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ie_Us.TextChanged
        ' Every change of the flag passes the current prefix, club, unit, txt_Ita_Est_I text and
        ' lbl_Onor_I caption to Assegna_Abilitazioni.
        Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor_I.Text)
    End Sub

    Private Sub lbl_Re_Re_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Re_Re.MouseHover
        ' The province combo text is stored in X_Prov_Cer ahead of Crea_sSQL(0); an empty combo
        ' leaves the tooltip as it was.
        X_Prov_Cer = cmb_Pv_Re.Text

        Dim readerD As SqlCeDataReader = Nothing
        Dim X_Desc_Prov As String

        If X_Prov_Cer = "" Then
            Exit Sub
        End If

        X_Desc_Prov = ""

        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)

        ' The shared connection is opened only when closed, and the Finally block closes reader,
        ' command and connection even if the read throws.
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        Try
            readerD = cmd.ExecuteReader()

            ' Each row overwrites X_Desc_Prov, so the tooltip shows REG_NAM from the last row, or
            ' an empty string when nothing matches.
            While readerD.Read()
                X_Desc_Prov = readerD("REG_NAM").ToString
            End While
        Finally
            If readerD IsNot Nothing Then readerD.Close()
            cmd.Dispose()
            con_D.Close()
        End Try

        toolTip4.SetToolTip(Me.lbl_Re_Re, X_Desc_Prov)

    End Sub

    Private Sub lbl_Re_Tx_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Re_Tx.MouseHover
        ' Same lookup as the residence label, driven by cmb_PV_Rt and shown in toolTip5.
        X_Prov_Cer = cmb_PV_Rt.Text

        Dim readerD As SqlCeDataReader = Nothing
        Dim X_Desc_Prov As String

        If X_Prov_Cer = "" Then
            Exit Sub
        End If

        X_Desc_Prov = ""

        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        Try
            readerD = cmd.ExecuteReader()

            While readerD.Read()
                X_Desc_Prov = readerD("REG_NAM").ToString
            End While
        Finally
            If readerD IsNot Nothing Then readerD.Close()
            cmd.Dispose()
            con_D.Close()
        End Try

        toolTip5.SetToolTip(Me.lbl_Re_Tx, X_Desc_Prov)

    End Sub

    Private Sub txt_Pref_I_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pref_I.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' A leading zero is refused, so a prefix never starts with 0.
        If e.KeyChar = "0" And txt_Pref_I.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        Else
            If KeyAscii = 13 And txt_Pref_I.TextLength > 0 Then
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)

                ' Enter skips the club box when it already reads "AT" and goes straight to the
                ' unit box.
                If txt_Club_I.Text = "AT" Then
                    txt_Uni_I.Focus()
                Else
                    txt_Club_I.Focus()
                End If

            ElseIf KeyAscii = 13 And txt_Pref_I.TextLength = 0 Then
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)

            ElseIf KeyAscii = 8 And txt_Pref_I.TextLength > 0 Then
                e.KeyChar = Chr(KeyAscii)

            ElseIf KeyAscii > 64 And KeyAscii < 91 Then
                Dim X_Clu_Pref As String
                X_Clu_Pref = Chr(KeyAscii)
                KeyAscii = 0
                txt_Club_I.Text = X_Clu_Pref
                txt_Club_I.Focus()
                e.KeyChar = Chr(KeyAscii)

            ElseIf KeyAscii > 47 And KeyAscii < 58 Then
                e.KeyChar = Chr(KeyAscii)

            Else
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)

            End If
        End If
    End Sub
    Private Sub txt_Pref_I_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Pref_I.TextChanged
        ' The two province combos are enabled only when the text exactly equals one of these
        ' listed prefixes.
        If txt_Pref_I.Text = "1" Or txt_Pref_I.Text = "165" Or txt_Pref_I.Text = "138" Or txt_Pref_I.Text = "36" Or txt_Pref_I.Text = "15" Then
            cmb_Pvre_I.Enabled = True
            cmb_Pvrt_I.Enabled = True
        Else
            cmb_Pvre_I.Enabled = False
            cmb_Pvrt_I.Enabled = False
        End If

        ' X_Pref_C must be set before Legge_Country(2) and Carica_Cmb_Zone run; an empty box only
        ' clears the country label.
        If txt_Pref_I.TextLength > 0 Then

            X_Pref_C = CInt(txt_Pref_I.Text)
            Legge_Country(2)
            Carica_Cmb_Zone()

        Else
            lbl_Coun_Res_I.Text = ""

        End If

    End Sub

    Private Sub txt_Club_I_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club_I.GotFocus
        ' Places the caret after the first character so a letter carried over from the prefix box
        ' is followed, not overwritten.
        txt_Club_I.SelectionStart() = 1
        txt_Club_I.SelectionLength = 0
    End Sub
    Private Sub txt_Club_I_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club_I.KeyPress
        e.KeyChar = UCase(e.KeyChar)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' These two Ifs are separate from the chain below; because both set KeyAscii to 0, an
        ' Enter then falls to the final Else and stays suppressed.
        If KeyAscii = 13 And txt_Club_I.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        End If

        If KeyAscii = 13 And txt_Club_I.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

            txt_Uni_I.Focus()

        End If

        If KeyAscii = 8 And txt_Club_I.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 48 And KeyAscii < 58 Then
            Dim X_Uni_Pref As String
            X_Uni_Pref = Chr(KeyAscii)
            KeyAscii = 0
            ' Focus moves before the text is set; txt_Uni_I_TextChanged then puts the caret after
            ' the carried digit.
            txt_Uni_I.Focus()
            txt_Uni_I.Text = X_Uni_Pref
            e.KeyChar = Chr(KeyAscii)

        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        End If
    End Sub
    Private Sub txt_Club_I_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club_I.TextChanged
    End Sub

    Private Sub txt_Uni_I_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Uni_I.KeyPress
        e.KeyChar = UCase(e.KeyChar)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If e.KeyChar = "0" And txt_Uni_I.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        Else
            If KeyAscii = 13 And txt_Uni_I.TextLength > 0 Then
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)
                ' Enter on a non-empty unit number runs the search by calling btn_Find_M_Click
                ' directly, passing this key event as its arguments.
                btn_Find_M_Click(sender, e)

            ElseIf KeyAscii = 13 And txt_Uni_I.TextLength = 0 Then
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)

            ElseIf KeyAscii = 8 And txt_Uni_I.TextLength > 0 Then
                e.KeyChar = Chr(KeyAscii)

            ElseIf KeyAscii > 47 And KeyAscii < 58 Then
                e.KeyChar = Chr(KeyAscii)

            Else
                KeyAscii = 0
                e.KeyChar = Chr(KeyAscii)

            End If
        End If
    End Sub
    Private Sub txt_Uni_I_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Uni_I.TextChanged
        ' Keeps the caret at the end so digits carried in from the club box are appended to, not
        ' overwritten.
        txt_Uni_I.SelectionLength = 0
        txt_Uni_I.SelectionStart = txt_Uni_I.TextLength
    End Sub

    Private Sub cmb_Country_I_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Country_I.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Every key except Enter on an empty combo is suppressed, so the value can change only by
        ' choosing from the list; Enter on an empty combo moves focus on.
        If KeyAscii = 13 And Trim(Len(cmb_Country_I.Text)) = 0 Then
            txt_Ita_Est_I.Focus()
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub cmb_Country_I_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Country_I.SelectedIndexChanged
        ' A blank selection clears the country label; otherwise the text, taken as a numeric
        ' prefix, goes into X_Pref_C before Legge_Country(1) reads it.
        If Trim(cmb_Country_I.Text) = "" Then
            lbl_Coun_Rtx_I.Text = ""
            Exit Sub
        End If

        X_Pref_C = CInt(cmb_Country_I.Text)

        Legge_Country(1)
    End Sub

    Private Sub cmb_Country_Ut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Country_Ut.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Same rule as cmb_Country_I: typing is suppressed, and Enter on an empty combo moves
        ' focus to txt_Ie.
        If KeyAscii = 13 And Trim(Len(cmb_Country_Ut.Text)) = 0 Then
            txt_Ie.Focus()
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub cmb_Country_Ut_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Country_Ut.SelectedIndexChanged
        ' Unlike cmb_Country_I, a blank selection here leaves every label untouched.
        If Trim(cmb_Country_Ut.Text) = "" Then
            Exit Sub
        End If

        X_Pref_C = CInt(cmb_Country_Ut.Text)

        Legge_Country(1)
    End Sub

    Private Sub cmb_Country_F_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Country_F.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Enter on an empty combo moves focus to the Y/N flag box txt_Ie_Us; all other keys are
        ' suppressed.
        If KeyAscii = 13 And Trim(Len(cmb_Country_F.Text)) = 0 Then
            txt_Ie_Us.Focus()
        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        End If
    End Sub
    Private Sub cmb_Country_F_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Country_F.SelectedIndexChanged
        If Trim(cmb_Country_F.Text) = "" Then
            Exit Sub
        End If

        ' The selected prefix goes into X_Pref_C before Legge_Country(1) reads it.
        X_Pref_C = CInt(cmb_Country_F.Text)

        Legge_Country(1)
    End Sub

    Private Sub txt_Cap_Tx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Tx.KeyPress
        e.KeyChar = UCase(e.KeyChar)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Same postal-code rules as txt_Cap_Rt_Us: capitals and digits, a space only after two
        ' characters, and Enter moving on to txt_Email_1 only when something has been typed.
        If KeyAscii = 13 And txt_Cap_Tx.TextLength > 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
            txt_Email_1.Focus()

        ElseIf KeyAscii = 13 And txt_Cap_Tx.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 8 And txt_Cap_Tx.TextLength > 0 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 47 And KeyAscii < 58 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 32 And txt_Cap_Tx.TextLength = 0 Then
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii = 32 And txt_Cap_Tx.TextLength > 1 Then
            e.KeyChar = Chr(KeyAscii)

        ElseIf KeyAscii > 64 And KeyAscii < 91 Then
            e.KeyChar = Chr(KeyAscii)

        Else
            KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)

        End If
    End Sub
    Private Sub txt_Cap_Tx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cap_Tx.TextChanged
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim N As Integer
        Dim sSQL As String
        Dim i, u, s, x As Integer

        For i = 1 To 351
            N = i
        Next i

        For x = 1 To 3
            Select Case x
                Case 1
                    sSQL = "UPDATE DIR_GEN SET CQ_ZONE = '15' WHERE PREFIX = 1"
                Case 2
                    sSQL = "UPDATE DIR_GEN SET AT_CONT = 'EU' WHERE PREFIX = 1"
                Case 3
                    sSQL = "UPDATE DIR_GEN SET CONT_DESC = 'EUROPE' WHERE PREFIX = 1"
            End Select
        Next x

    End Sub

    Private Sub cmb_Zon_U_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Zon_U.SelectedIndexChanged
    End Sub

End Class
