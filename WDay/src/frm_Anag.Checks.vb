Imports System.Data.SqlServerCe

Partial Public Class frm_Anag
    Inherits Form

    ''' <summary>
    ''' Computes five Y/N flags into X_Abil from prefix X_p, club X_c, the txt_Ita_Est_I value X_i
    ''' and honorary value X_o, then copies them to the label set chosen by X_Anag. The later checks
    ''' override the earlier ones. Example: club "AT", prefix "1", X_o "N", X_i "IE" gives
    ''' N,Y,Y,Y,Y. The same values with X_o "Y" give N,N,N,Y,N. Index 0 is never set to "Y" in this
    ''' method, so every lbl_As_* label it writes gets "N".
    ''' </summary>
    Private Sub Assegna_Abilitazioni(ByVal X_p As String, ByVal X_c As String, ByVal X_u As String, ByVal X_i As String, ByVal X_o As String)
        Dim i As Integer
        ' Resets all five flags first, so no value from the previous call carries over into this
        ' one.
        For i = 0 To 4
            X_Abil(i) = "N"
        Next
        If X_c = "AT" Then
            X_Abil(2) = "Y"
            X_Abil(3) = "Y"
            X_Abil(4) = "Y"
            ' Prefix "15" is not in this list. It can get flag 1 only through the province check
            ' further down.
            If X_p = "1" Or X_p = "36" Or X_p = "138" Or X_p = "165" Then
                X_Abil(1) = "Y"
            End If
            ' An honorary "Y" overrides the prefix result and leaves only flag 3 on.
            If X_o = "Y" Then
                X_Abil(1) = "N"
                X_Abil(2) = "N"
                X_Abil(3) = "Y"
                X_Abil(4) = "N"
            End If
            ' This check needs X_o to be "N", so it never undoes the honorary block above. It
            ' re-enables flag 2 for an "IE" value.
            If X_i = "IE" And X_o = "N" Then
                X_Abil(2) = "Y"
            End If
            ' This check runs last, so prefix "15" with province "TI" turns flags 1 and 2 on even
            ' after the honorary block. It reads the insert panel's cmb_Pvre_I whatever X_Anag is.
            If X_p = "15" And cmb_Pvre_I.Text = "TI" Then
                X_Abil(1) = "Y"
                X_Abil(2) = "Y"
            End If
        Else
            ' For a club other than "AT", flag 1 is always "N" and flags 3 and 4 are always "Y".
            ' Only flag 2 depends on the prefix or on the "IE" value. X_o matters here only as
            ' part of the "IE" test.
            X_Abil(1) = "N"
            X_Abil(3) = "Y"
            X_Abil(4) = "Y"
            If X_p = "1" Or X_p = "36" Or X_p = "138" Or X_p = "165" Then
                X_Abil(2) = "Y"
            End If
            If X_i = "IE" And X_o = "N" Then
                X_Abil(2) = "Y"
            End If
        End If
        ' X_Anag picks the panel whose labels receive the flags: 0 writes the _U labels, 1 the _M
        ' labels and 2 the _I labels. Any other value leaves every label untouched.
        Select Case X_Anag
            Case 0 ' Forward
                lbl_Naz_U.Text = X_Abil(1)
                lbl_Ita_U.Text = X_Abil(2)
                lbl_Wd_U.Text = X_Abil(3)
                lbl_Awc_U.Text = X_Abil(4)
                lbl_As_U.Text = X_Abil(0)
            Case 1 ' Modifiche
                lbl_Naz_M.Text = X_Abil(1)
                lbl_Ita_M.Text = X_Abil(2)
                lbl_Wd_M.Text = X_Abil(3)
                lbl_Aw_M.Text = X_Abil(4)
                lbl_As_M.Text = X_Abil(0)
            Case 2 ' Inserimento
                lbl_Naz_I.Text = X_Abil(1)
                lbl_Ita_I.Text = X_Abil(2)
                lbl_Wd_I.Text = X_Abil(3)
                lbl_Awc_I.Text = X_Abil(4)
                lbl_As_I.Text = X_Abil(0)
        End Select
    End Sub
    ''' <summary>
    ''' X_Gradient True gives each of the three panels its own colour, and False makes all three
    ''' transparent.
    ''' </summary>
    Private Sub Controllo_Colore()
        If X_Gradient = True Then
            pan_Modif.BackColor = Color.Yellow
            pan_Ins.BackColor = Color.Aqua
            pan_User.BackColor = Color.PaleGreen
        Else
            pan_Modif.BackColor = Color.Transparent
            pan_Ins.BackColor = Color.Transparent
            pan_User.BackColor = Color.Transparent
        End If
    End Sub
    ''' <summary>
    ''' Sets X_Mod_New to True when any of nine fields differs from the X_Old_S snapshot. The fields
    ''' are checked in the order of X_Old_S positions 0, 1, 2, 3, 12, 13, 14, 15 and then 7, and the
    ''' nesting stops at the first difference. These positions match the ones Assegna_Mod_Ins uses
    ''' for the same controls.
    ''' </summary>
    Private Sub Controllo_Salva(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 1 ' Forward
                ' The control text is trimmed before the comparison: a snapshot of "ABC" and a
                ' field holding "ABC " count as equal, and the check moves on.
                If X_Old_S(0) <> Trim(txt_Oper.Text) Then
                    X_Mod_New = True
                Else
                    X_Mod_New = False
                    If X_Old_S(1) <> Trim(txt_Gen.Text) Then
                        X_Mod_New = True
                    Else
                        X_Mod_New = False
                        If X_Old_S(2) <> Trim(cmb_Pv_Re.Text) Then
                            X_Mod_New = True
                        Else
                            X_Mod_New = False
                            If X_Old_S(3) <> Trim(cmb_PV_Rt.Text) Then
                                X_Mod_New = True
                            Else
                                X_Mod_New = False
                                If X_Old_S(12) <> Trim(txt_Cap_Re.Text) Then
                                    X_Mod_New = True
                                Else
                                    X_Mod_New = False
                                    If X_Old_S(13) <> Trim(txt_Cap_Tx.Text) Then
                                        X_Mod_New = True
                                    Else
                                        X_Mod_New = False
                                        If X_Old_S(14) <> Trim(txt_Email_1.Text) Then
                                            X_Mod_New = True
                                        Else
                                            X_Mod_New = False
                                            If X_Old_S(15) <> Trim(txt_Email_2.Text) Then
                                                X_Mod_New = True
                                            Else
                                                X_Mod_New = False
                                                ' The country label is compared without Trim, unlike
                                                ' the fields before it, so a trailing space on
                                                ' either side counts as a change.
                                                If X_Old_S(7) <> lbl_Countr_Rtx_U.Text Then
                                                    X_Mod_New = True
                                                Else
                                                    X_Mod_New = False
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' The insert case assigns nothing, so X_Mod_New keeps whatever value it had before
            ' this call.
            Case 2 ' Inserimento
            Case 3 ' Modifiche
                ' Same chain as the Forward case, but over the user-panel controls, with
                ' lbl_Coun_Rt_Us as the untrimmed last field.
                If X_Old_S(0) <> Trim(txt_Oper_U.Text) Then
                    X_Mod_New = True
                Else
                    X_Mod_New = False
                    If X_Old_S(1) <> Trim(txt_Gen_U.Text) Then
                        X_Mod_New = True
                    Else
                        X_Mod_New = False
                        If X_Old_S(2) <> Trim(cmb_Pvre_U.Text) Then
                            X_Mod_New = True
                        Else
                            X_Mod_New = False
                            If X_Old_S(3) <> Trim(cmb_Pvrt_U.Text) Then
                                X_Mod_New = True
                            Else
                                X_Mod_New = False
                                If X_Old_S(12) <> Trim(txt_Cap_Re_Us.Text) Then
                                    X_Mod_New = True
                                Else
                                    X_Mod_New = False
                                    If X_Old_S(13) <> Trim(txt_Cap_Rt_Us.Text) Then
                                        X_Mod_New = True
                                    Else
                                        X_Mod_New = False
                                        If X_Old_S(14) <> Trim(txt_Ema1_Us.Text) Then
                                            X_Mod_New = True
                                        Else
                                            X_Mod_New = False
                                            If X_Old_S(15) <> Trim(txt_Ema2_Us.Text) Then
                                                X_Mod_New = True
                                            Else
                                                X_Mod_New = False
                                                If X_Old_S(7) <> lbl_Coun_Rt_Us.Text Then
                                                    X_Mod_New = True
                                                Else
                                                    X_Mod_New = False
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub 'Controllo modifiche campo a campo per segnalarle con campo di modifica Nuova
    ''' <summary>
    ''' Clears X_Err_Num and X_error, then records only the first failed check: 1 for an operator
    ''' shorter than two characters, 2 for a gender other than "M" or "F", 3 for an Ie value other
    ''' than "N" or "Y". The insert case checks length only. Any other X_Sc leaves no error.
    ''' </summary>
    Private Sub Controllo_Errori(ByVal X_Sc As Integer)
        X_Err_Num = 0
        X_error = False
        Select Case X_Sc
            Case 1
                ' TextLength counts spaces, so " A" has length 2 and passes this check.
                If txt_Oper.TextLength < 2 Then
                    X_Err_Num = 1
                    X_error = True
                Else
                    ' The comparison is exact and case-sensitive: "m" fails with code 2.
                    If txt_Gen.Text <> "M" And txt_Gen.Text <> "F" Then
                        X_Err_Num = 2
                        X_error = True
                    Else
                        If txt_Ie.Text <> "N" And txt_Ie.Text <> "Y" Then
                            X_Err_Num = 3
                            X_error = True
                        End If
                    End If
                End If
            Case 2
                If txt_Oper_I.TextLength < 2 Then
                    X_Err_Num = 1
                    X_error = True
                End If
            Case 3
                If txt_Oper_U.TextLength < 2 Then
                    X_Err_Num = 1
                    X_error = True
                Else
                    If txt_Gen_U.Text <> "M" And txt_Gen_U.Text <> "F" Then
                        X_Err_Num = 2
                        X_error = True
                    Else
                        If txt_Ie_Us.Text <> "N" And txt_Ie_Us.Text <> "Y" Then
                            X_Err_Num = 3
                            X_error = True
                        End If
                    End If
                End If
        End Select
    End Sub 'Controllo della correttezza campi fondamentali ai fini della scrittura su DB
    Private Sub Allinea_Db(ByVal X_Sc As Integer)   ' Allinea_DB esemplifica la aggiornametno del DB con le ultime informazioni modificate.
        Select Case X_Sc
            Case 1                                  ' - L'approccio con X_Lbl_Call serve a segnalare in toto le X_Lbl_Call...
                ' X_Lbl_Call is set from this panel's call label before any statement is built or
                ' run.
                X_Lbl_Call = Trim(lbl_Call_M1.Text) ' - Idem per sSQL che contine le righe di codice SQL da scrivere sul DB.
                Esegue_sSQL(17)                     ' Aggiorna Anagrafica -- Va eseguita per l'update dopo avere caricato la griglia

                ' Esegue_sSQL rebuilds each statement through Crea_sSQL when it is called, so
                ' statements 16 and 18 are built after these frm_Main calls have run, while
                ' statement 17 is built before them.
                frm_Main.Legge_First()
                frm_Main.Assegna_Stringhe()
                Esegue_sSQL(16)
                Esegue_sSQL(18)

                frm_Main.Legge_Log_Uso()

            Case 2
                ' The insert case only records the call and runs no statement.
                X_Lbl_Call = Trim(lbl_Call_M2.Text)
            Case 3
                X_Lbl_Call = Trim(lbl_Call_M3.Text)
                Esegue_sSQL(17)                     ' Aggiorna Anagrafica -- Va eseguita per l'update dopo avere caricato la griglia

                frm_Main.Legge_First()
                frm_Main.Assegna_Stringhe()
                Esegue_sSQL(16)
                Esegue_sSQL(18)

                ' Unlike the Forward case, Legge_First runs a second time here, after statement
                ' 18.
                frm_Main.Legge_First()
                frm_Main.Legge_Log_Uso()

        End Select
    End Sub
    ' Runs statement X_Sc of Crea_sSQL on con_W, which is closed again even when the statement fails.
    Private Sub Esegue_sSQL(ByVal X_Sc As Integer)
        ' The SQL text is regenerated on every call, so it reflects the field values at the moment
        ' of execution.
        Crea_sSQL(X_Sc)
        cmd = New SqlCeCommand(sSQL(X_Sc), con_W)
        Try
            ' The connection is opened inside the Try, so a failure to open still disposes the
            ' command and closes the connection.
            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If
            ' The affected-row count is discarded. An exception from the statement reaches the
            ' caller after the Finally block has cleaned up.
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            con_W.Close()
        End Try
    End Sub
    Private Sub Assegna_Modifiche(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 1 ' Forward
            Case 2 ' Inserimento
            Case 3 ' Modifiche
        End Select
    End Sub 'Preparazione modifiche da apportare alle TAB...
    Private Sub Assegna_Inserimento()
    End Sub 'Preparazione inserimeno riga alle TAB
    ''' <summary>
    ''' Copies trimmed control values into fixed positions of X_Update_S or X_Insert_S, with an
    ''' integer pair in X_Insert_N for the insert case. The Forward case fills positions 0-30. The
    ''' Modifiche case fills only 0-25 and leaves 26-30 as they were. The insert case fills
    ''' whichever arrays X_Insert and X_Modif select, and fills both when both flags are True.
    ''' </summary>
    Private Sub Assegna_Mod_Ins(ByVal X_Sc As Integer)
        ' Qui si stanno preparando le modifiche/inserimento dati sulle TAB......
        Dim i As Integer
        Dim j As Integer
        Select Case X_Sc
            Case 1 ' Forward
                X_Update_S(0) = Trim(txt_Oper.Text)
                X_Update_S(1) = Trim(txt_Gen.Text)
                X_Update_S(2) = Trim(cmb_Pv_Re.Text)
                X_Update_S(3) = Trim(cmb_PV_Rt.Text)
                X_Update_S(4) = Trim(lbl_Re_Re.Text)
                X_Update_S(5) = Trim(lbl_Re_Tx.Text)
                X_Update_S(6) = Trim(lbl_Countr_Re.Text)
                X_Update_S(7) = Trim(lbl_Countr_Rtx_U.Text)
                ' Positions 8, 9, 11, 17, 25, 26 and 27 are written as empty strings in this case.
                X_Update_S(8) = ""
                X_Update_S(9) = ""
                X_Update_S(10) = Trim(lbl_Onor.Text)
                X_Update_S(11) = ""
                X_Update_S(12) = Trim(txt_Cap_Re.Text)
                X_Update_S(13) = Trim(txt_Cap_Tx.Text)
                X_Update_S(14) = Trim(txt_Email_1.Text)
                X_Update_S(15) = Trim(txt_Email_2.Text)
                X_Update_S(16) = Trim(txt_Ie.Text)
                X_Update_S(17) = "" '                  "N. Ita Est"  val non esistente così non tolgo niente
                ' The flag positions read the _M labels, which Assegna_Abilitazioni fills when
                ' X_Anag is 1. The year comes from the insert panel's label.
                X_Update_S(18) = Trim(lbl_Naz_M.Text)
                X_Update_S(19) = Trim(lbl_Ita_M.Text)
                X_Update_S(20) = Trim(lbl_Wd_M.Text)
                X_Update_S(21) = Trim(lbl_Aw_M.Text)
                X_Update_S(22) = Trim(lbl_As_M.Text)
                X_Update_S(23) = Trim(lbl_Year_I.Text)
                X_Update_S(24) = Trim(lbl_AT.Text)
                X_Update_S(25) = "" '                                 Codice Associazione
                X_Update_S(26) = "" '                                 Codice Sigla
                X_Update_S(27) = "" '                                 Descrizione TAB Associazione
                X_Update_S(28) = Trim(lbl_Sig_Con.Text)
                X_Update_S(29) = Trim(lbl_Desc_Con.Text)
                X_Update_S(30) = Trim(lbl_Desc_Con.Text)
            Case 2 ' Inserimento
                ' Caricamento del vettore X_Insert_S della posizione minima in funzione alle richieste del campo 'AT'
                If X_Insert = True Then
                    ' All 31 slots are cleared first, so nothing from an earlier insert remains in
                    ' the positions assigned below.
                    For i = 0 To 30
                        X_Insert_S(i) = ""
                    Next
                    X_Insert_S(00) = Trim(txt_Oper_I.Text)
                    X_Insert_S(01) = Trim(txt_Gen_I.Text)
                    X_Insert_S(02) = Trim(cmb_Pvre_I.Text)
                    X_Insert_S(03) = Trim(cmb_Pvrt_I.Text)
                    X_Insert_S(04) = Trim(lbl_Reg_Re_I.Text)
                    X_Insert_S(05) = Trim(lbl_Reg_Rt_I.Text)
                    X_Insert_S(06) = Trim(lbl_Coun_Res_I.Text)
                    X_Insert_S(07) = Trim(lbl_Coun_Rtx_I.Text)
                    X_Insert_S(08) = ""
                    X_Insert_S(09) = ""
                    X_Insert_S(10) = Trim(lbl_Onor_I.Text)
                    X_Insert_S(11) = ""
                    X_Insert_S(12) = Trim(txt_Cap_Re_I.Text)
                    X_Insert_S(13) = Trim(txt_Cap_Rt_I.Text)
                    X_Insert_S(14) = Trim(txt_Ema_1_I.Text)
                    X_Insert_S(15) = Trim(txt_Ema_2_I.Text)
                    X_Insert_S(16) = Trim(txt_Ita_Est_I.Text)
                    X_Insert_S(17) = "" '                  "N. Ita Est"  val non esistente così non tolgo niente
                    X_Insert_S(18) = Trim(lbl_Naz_I.Text)
                    X_Insert_S(19) = Trim(lbl_Ita_I.Text)
                    X_Insert_S(20) = Trim(lbl_Wd_I.Text)
                    X_Insert_S(21) = Trim(lbl_Awc_I.Text)
                    X_Insert_S(22) = Trim(lbl_As_I.Text)
                    X_Insert_S(23) = Trim(lbl_Year_I.Text)
                    X_Insert_S(24) = Trim(lbl_At_I.Text)
                    X_Insert_S(25) = "" '                                 Codice Associazione
                    ' The code is the plain concatenation of the three trimmed fields: prefix
                    ' "165", club "AT" and unit "12" give "165AT12".
                    X_Insert_S(26) = Trim(txt_Pref_I.Text) & Trim(txt_Club_I.Text) & Trim(txt_Uni_I.Text) '                        Codice Sigla
                    X_Insert_S(27) = Trim(txt_Club_I.Text) '                               Descrizione TAB Associazione
                    X_Insert_S(28) = Trim(lbl_Sig_Con.Text)
                    X_Insert_S(29) = Trim(lbl_Desc_Con.Text)
                    X_Insert_S(30) = Trim(cmb_Zon.Text)

                    'Qui caricherò il vettore X_Insert_N con i dati numerici dei campi "Pref. N° UNI"
                    X_Insert_N(0) = CInt(Trim(txt_Pref_I.Text))
                    ' CInt throws on empty or non-numeric text, so the prefix and unit fields must
                    ' both hold a number before this case runs.
                    X_Insert_N(1) = CInt(Trim(txt_Uni_I.Text))
                    ' The cleanup applies to X_Insert_S only. The vowel-plus-apostrophe pairs are
                    ' replaced before the apostrophe spacing, so "E' vero" becomes "È vero" and
                    ' not "E'vero".
                    For j = 0 To 30
                        X_Insert_S(j) = Replace(X_Insert_S(j), "i'", "ì")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "e'", "è")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "o'", "ò")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "u'", "ù")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "a'", "à")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "I'", "Ì")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "E'", "È")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "O'", "Ò")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "U'", "Ù")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "A'", "À")
                        ' After the accents, spaces around a remaining apostrophe are removed: "l'
                        ' acqua" becomes "l'acqua".
                        X_Insert_S(j) = Replace(X_Insert_S(j), " ' ", "'")
                        X_Insert_S(j) = Replace(X_Insert_S(j), "' ", "'")
                        X_Insert_S(j) = Replace(X_Insert_S(j), " '", "'")
                        ' This is a single pass over non-overlapping pairs, so a run of four
                        ' spaces becomes two and a run of three becomes two, not one.
                        X_Insert_S(j) = Replace(X_Insert_S(j), "  ", " ")
                    Next
                End If
                ' Caricamento del vettore X_Update_S della posizione minima in funzione alle richieste del campo 'AT'
                If X_Modif = True Then
                    ' This block fills positions 0-25 from the same insert-panel controls without
                    ' the accent cleanup. It runs independently of the X_Insert block above.
                    X_Update_S(00) = Trim(txt_Oper_I.Text)
                    X_Update_S(01) = Trim(txt_Gen_I.Text)
                    X_Update_S(02) = Trim(cmb_Pvre_I.Text)
                    X_Update_S(03) = Trim(cmb_Pvrt_I.Text)
                    X_Update_S(04) = Trim(lbl_Reg_Re_I.Text)
                    X_Update_S(05) = Trim(lbl_Reg_Rt_I.Text)
                    X_Update_S(06) = Trim(lbl_Coun_Res_I.Text)
                    X_Update_S(07) = Trim(lbl_Coun_Rtx_I.Text)
                    X_Update_S(08) = ""
                    X_Update_S(09) = ""
                    X_Update_S(10) = Trim(lbl_Onor_I.Text)
                    X_Update_S(11) = ""
                    X_Update_S(12) = Trim(txt_Cap_Re_I.Text)
                    X_Update_S(13) = Trim(txt_Cap_Rt_I.Text)
                    X_Update_S(14) = Trim(txt_Ema_1_I.Text)
                    X_Update_S(15) = Trim(txt_Ema_2_I.Text)
                    X_Update_S(16) = Trim(txt_Ita_Est_I.Text)
                    X_Update_S(17) = "" '                  "N. Ita Est"  val non esistente così non tolgo niente
                    X_Update_S(18) = Trim(lbl_Naz_I.Text)
                    X_Update_S(19) = Trim(lbl_Ita_I.Text)
                    X_Update_S(20) = Trim(lbl_Wd_I.Text)
                    X_Update_S(21) = Trim(lbl_Awc_I.Text)
                    X_Update_S(22) = Trim(lbl_As_I.Text)
                    X_Update_S(23) = Trim(lbl_Year_I.Text)
                    X_Update_S(24) = Trim(lbl_At_I.Text)
                    X_Update_S(25) = "" '                                 Codice Associazione
                End If
            Case 3 ' Modifiche
                ' Only positions 0-25 are assigned, so 26-30 keep the values from an earlier call.
                X_Update_S(00) = Trim(txt_Oper_U.Text)
                X_Update_S(01) = Trim(txt_Gen_U.Text)
                X_Update_S(02) = Trim(cmb_Pvre_U.Text)
                X_Update_S(03) = Trim(cmb_Pvrt_U.Text)
                X_Update_S(04) = Trim(lbl_Reg_Re_Us.Text)
                X_Update_S(05) = Trim(lbl_Reg_Rt_Us.Text)
                X_Update_S(06) = Trim(lbl_Coun_Re_Us.Text)
                X_Update_S(07) = Trim(lbl_Coun_Rt_Us.Text)
                X_Update_S(08) = "" '                                         Cod Reg Onor
                X_Update_S(09) = ""
                X_Update_S(10) = Trim(lbl_onor_Us.Text)
                X_Update_S(11) = ""
                X_Update_S(12) = Trim(txt_Cap_Re_Us.Text)
                X_Update_S(13) = Trim(txt_Cap_Rt_Us.Text)
                X_Update_S(14) = Trim(txt_Ema1_Us.Text)
                X_Update_S(15) = Trim(txt_Ema2_Us.Text)
                X_Update_S(16) = Trim(txt_Ie_Us.Text)
                X_Update_S(17) = "" '                 "N. Ita Est"  val non esistente così non tolgo niente
                X_Update_S(18) = Trim(lbl_Naz_U.Text)
                X_Update_S(19) = Trim(lbl_Ita_U.Text)
                X_Update_S(20) = Trim(lbl_Wd_U.Text)
                X_Update_S(21) = Trim(lbl_Awc_U.Text)
                X_Update_S(22) = Trim(lbl_As_U.Text)
                X_Update_S(23) = Trim(lbl_Year_U.Text)
                X_Update_S(24) = Trim(lbl_AT_U.Text)
                X_Update_S(25) = ""

        End Select
    End Sub
End Class
