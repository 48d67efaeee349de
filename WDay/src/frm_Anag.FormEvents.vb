' Loads, edits and saves a record for the form in three modes chosen by mod_Variabili.X_Anag, and
' remembers the window position between sessions. Load restores the saved position from con_W,
' fills combos and texts, then for modes 1 and 3 reads the record into X_Old_S through con_D and
' copies it to the controls. Mode 2 only shows the insert panel. Key handlers route F2 and F9 to
' the button handlers, and closing saves the position before both connections are disposed.
Imports System.Data
Imports System.Drawing
Imports System.Data.SqlServerCe
Imports Gen_Lang.Traduci
Imports Ionic.Zip

Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    Private Sub frm_Anag_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Salva_Pos uses con_W, so it has to run before con_W is disposed on the next lines.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Anag_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled unless X_Esci has been set to True first, so the title-bar close
        ' button does nothing on its own.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Anag_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case (e.Control And Keys.F1)
                Apre_CHM("Introduzione.htm", Me)
            Case Keys.F1
                ' X_Vis_Guide is set to 1 before the help page opens, and only for plain F1.
                mod_Variabili.X_Vis_Guide = 1
                Apre_CHM("CallRegistrato.htm", Me)
            ' F9 picks the save routine by mode: 1, 2 and 3 each have their own button handler.
            ' Any other value does nothing.
            Case Keys.F2
                btn_Usit_01_Click(sender, e)
            Case Keys.F9
                Select Case mod_Variabili.X_Anag
                    Case 3
                        btn_Salv_03_Click(sender, e)
                    Case 1
                        btn_Salv_01_Click(sender, e)
                    Case 2
                        btn_Salv_02_Click(sender, e)
                End Select
        End Select
    End Sub

    Private Sub frm_Anag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Strings, saved position and combo contents are loaded before the mode branch, so the
        ' later Assegna_Dati calls find the combos already filled.
        Assegna_Stringhe()
        Legge_Pos()
        Carica_Cmb()
        Select Case mod_Variabili.X_Anag
            Case 1
                ' The resource key is "String" plus a number offset by X_Lang_V. Str puts a
                ' leading space before positive numbers and Trim removes it, so with X_Lang_V = 0
                ' the key is "String354".
                lbl_Tit_P.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(354 + X_Lang_V)))
                lbl_Call_M1.Text = mod_Variabili.X_Call_Use
                pan_Modif.Visible = True
                ' X_St_Mod_Cer takes the trimmed label value before query 1 is built from
                ' Crea_sSQL.
                X_St_Mod_Cer = Trim(lbl_Call_M1.Text)
                Crea_sSQL(1)
                cmd = New SqlCeCommand(sSQL(1), con_D)
                Dim r As SqlCeDataReader
                If con_D.State = ConnectionState.Closed Then
                    con_D.Open()
                End If
                r = cmd.ExecuteReader
                ' Each row overwrites X_Old_S, so the last row read wins. With no rows, X_Old_S
                ' keeps whatever it held before. Slots 25–27 are not filled here, and slots 11 and
                ' 16 both get ITA_ESTERO.
                Do While r.Read
                    X_Old_S(0) = r("OPER").ToString
                    X_Old_S(1) = r("M_F").ToString
                    X_Old_S(2) = r("PROV_RES_SIG").ToString
                    X_Old_S(3) = r("PROV_RTX_SIG_WD").ToString
                    X_Old_S(4) = r("REG_RES_SIG").ToString
                    X_Old_S(5) = r("REG_RTX_SIG_WD").ToString
                    X_Old_S(6) = r("COUNTRY_RES").ToString
                    X_Old_S(7) = r("COUNTRY_RTX_WD").ToString
                    X_Old_S(8) = r("CLUB").ToString
                    X_Old_S(9) = r("PREFIX").ToString
                    X_Old_S(10) = r("STAZ_ONOR").ToString
                    X_Old_S(11) = r("ITA_ESTERO").ToString
                    X_Old_S(12) = r("CAP_RES").ToString
                    X_Old_S(13) = r("CAP_RTX_WD").ToString
                    X_Old_S(14) = r("E_MAIL_1").ToString
                    X_Old_S(15) = r("E_MAIL_2").ToString
                    X_Old_S(16) = r("ITA_ESTERO").ToString
                    X_Old_S(17) = r("UNIT").ToString
                    X_Old_S(18) = r("ABIL_NAZ").ToString
                    X_Old_S(19) = r("ABIL_ITA").ToString
                    X_Old_S(20) = r("ABIL_WD").ToString
                    X_Old_S(21) = r("ABIL_AWC").ToString
                    X_Old_S(22) = r("ABIL_SOSPESA").ToString
                    X_Old_S(23) = r("ANNO_VAL").ToString
                    X_Old_S(24) = r("AT_NOAT").ToString
                    lbl_Pref.Text = r("PREFIX").ToString
                    X_Old_S(28) = r("AT_CONT").ToString
                    X_Old_S(29) = r("CONT_DESC").ToString
                    X_Old_S(30) = r("CQ_ZONE").ToString
                Loop
                con_D.Close()
                ' The two province combos are enabled only for the prefixes 1, 165, 138, 36 and
                ' 15. Any other prefix, including an empty one when no row was read, disables
                ' them.
                If lbl_Pref.Text = "1" Or lbl_Pref.Text = "165" Or lbl_Pref.Text = "138" Or lbl_Pref.Text = "36" Or lbl_Pref.Text = "15" Then
                    cmb_Pv_Re.Enabled = True
                    cmb_PV_Rt.Enabled = True
                Else
                    cmb_Pv_Re.Enabled = False
                    cmb_PV_Rt.Enabled = False
                End If
                Assegna_Dati(1)
                txt_Oper.Focus()
                ' CInt throws if X_Old_S(9) is empty or not numeric. Example: "165" becomes 165.
                X_Pref_C = CInt(X_Old_S(9))
            Case 2
                ' The insert label joins two resource strings with " - ", using the same "String"
                ' plus number key scheme as mode 1.
                lbl_Ins_Mod.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V))) & " - " & My.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))
                lbl_Avvi_I.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(355 + X_Lang_V)))
                ' Mode 2 runs no query and leaves X_Old_S and X_Pref_C untouched.
                pan_Ins.Visible = True
                txt_Pref_I.Focus()
            ' Mode 3 repeats the mode 1 read but starts from X_first_Call and fills the pan_User
            ' controls.
            Case 3
                lbl_Tit_User.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(296 + X_Lang_V)))
                lbl_Call_M3.Text = mod_Variabili.X_first_Call
                X_St_Mod_Cer = Trim(lbl_Call_M3.Text)
                pan_User.Visible = True
                Crea_sSQL(1)
                cmd = New SqlCeCommand(sSQL(1), con_D)
                Dim r As SqlCeDataReader
                If con_D.State = ConnectionState.Closed Then
                    con_D.Open()
                End If
                r = cmd.ExecuteReader
                Do While r.Read
                    X_Old_S(0) = r("OPER").ToString
                    X_Old_S(1) = r("M_F").ToString
                    X_Old_S(2) = r("PROV_RES_SIG").ToString
                    X_Old_S(3) = r("PROV_RTX_SIG_WD").ToString
                    X_Old_S(4) = r("REG_RES_SIG").ToString
                    X_Old_S(5) = r("REG_RTX_SIG_WD").ToString
                    X_Old_S(6) = r("COUNTRY_RES").ToString
                    X_Old_S(7) = r("COUNTRY_RTX_WD").ToString
                    X_Old_S(8) = r("CLUB").ToString
                    X_Old_S(9) = r("PREFIX").ToString
                    X_Old_S(10) = r("STAZ_ONOR").ToString
                    X_Old_S(11) = r("ITA_ESTERO").ToString
                    X_Old_S(12) = r("CAP_RES").ToString
                    X_Old_S(13) = r("CAP_RTX_WD").ToString
                    X_Old_S(14) = r("E_MAIL_1").ToString
                    X_Old_S(15) = r("E_MAIL_2").ToString
                    X_Old_S(16) = r("ITA_ESTERO").ToString
                    X_Old_S(17) = r("UNIT").ToString
                    X_Old_S(18) = r("ABIL_NAZ").ToString
                    X_Old_S(19) = r("ABIL_ITA").ToString
                    X_Old_S(20) = r("ABIL_WD").ToString
                    X_Old_S(21) = r("ABIL_AWC").ToString
                    X_Old_S(22) = r("ABIL_SOSPESA").ToString
                    X_Old_S(23) = r("ANNO_VAL").ToString
                    X_Old_S(24) = r("AT_NOAT").ToString
                    X_Old_S(28) = r("AT_CONT").ToString
                    X_Old_S(29) = r("CONT_DESC").ToString
                    X_Old_S(30) = r("CQ_ZONE").ToString
                    lbl_Pref_Us.Text = r("PREFIX").ToString
                Loop
                con_D.Close()
                If lbl_Pref_Us.Text = "1" Or lbl_Pref_Us.Text = "165" Or lbl_Pref_Us.Text = "138" Or lbl_Pref_Us.Text = "36" Or lbl_Pref_Us.Text = "15" Then
                    cmb_Pvre_U.Enabled = True
                    cmb_Pvrt_U.Enabled = True
                Else
                    cmb_Pvre_U.Enabled = False
                    cmb_Pvrt_U.Enabled = False
                End If
                ' Unlike mode 1, X_Pref_C is set here before Assegna_Dati(3) runs, not after.
                X_Pref_C = CInt(X_Old_S(9))
                Assegna_Dati(3)
                txt_Oper.Focus()
        End Select
        ' These two calls run for every mode, including values of X_Anag outside 1–3.
        Carica_Cmb_Zone()
        Controllo_Colore()
    End Sub

    Private Sub frm_Anag_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' The current location is copied into three pairs of shared variables. This also fires
        ' when Legge_Pos sets Me.Location, so all the pairs then match the restored position.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        mod_Variabili.X_Agg_Pos_X = Me.Location.X
        mod_Variabili.X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Anag_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    Private Sub frm_Anag_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Invalidate forces the whole form to repaint after a resize, since the Paint handler
        ' itself draws nothing.
        Me.Invalidate()
    End Sub

    Private Sub Legge_Pos()
        ' Query 10 runs on con_W, not con_D. The connection is opened only if it is closed, and
        ' closed again afterwards.
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        Dim r As SqlCeDataReader
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        r = cmd.ExecuteReader
        Do While r.Read
            ' CInt throws if POS_X or POS_Y is null or not numeric, because a null column becomes
            ' an empty string here. If there are several rows the last one wins. If there are
            ' none, the previous X_Form_Pos values are used.
            X_Form_Pos_X = CInt(r("POS_X").ToString)
            X_Form_Pos_Y = CInt(r("POS_Y").ToString)
        Loop
        con_W.Close()
        ' Setting Location raises LocationChanged, which updates the other shared position
        ' variables.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        ' Query 11 is run with ExecuteNonQuery, so no result is read back. It is called from
        ' FormClosed while con_W has not yet been disposed.
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
End Class
