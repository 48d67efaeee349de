Imports System.Data.SqlServerCe

Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies between the shared X_Old_S array and one of the form's three panels, chosen by X_Sc.
    ''' Cases 1 to 3 copy from X_Old_S into the controls, and case 4 copies the insert panel into
    ''' X_Insert_S/X_Insert_N. Any other X_Sc does nothing. The X_Old_S indices are those filled by
    ''' Legge_Dir and by the load code, so the two index sets must be changed together.
    ''' </summary>
    Private Sub Assegna_Dati(ByVal X_Sc As Integer)

        Select Case X_Sc
            ' Modify panel. Index 16 carries ITA_ESTERO, the same column as index 11, so txt_Ie
            ' shows that flag. Indices 8, 11 and 17 are not shown on this panel.
            Case 1
                ' Assegna Dati a schermata Modifiche
                txt_Oper.Text = X_Old_S(0)
                txt_Gen.Text = X_Old_S(1)
                cmb_Pv_Re.Text = X_Old_S(2)
                cmb_PV_Rt.Text = X_Old_S(3)
                lbl_Re_Re.Text = X_Old_S(4)
                lbl_Re_Tx.Text = X_Old_S(5)
                txt_Cap_Re.Text = X_Old_S(12)
                txt_Cap_Tx.Text = X_Old_S(13)
                txt_Email_1.Text = X_Old_S(14)
                txt_Email_2.Text = X_Old_S(15)
                txt_Ie.Text = X_Old_S(16)
                lbl_Onor.Text = X_Old_S(10)
                lbl_Countr_Re.Text = X_Old_S(6)
                lbl_Countr_Rtx_U.Text = X_Old_S(7)
                lbl_Naz_M.Text = X_Old_S(18)
                lbl_Ita_M.Text = X_Old_S(19)
                lbl_Wd_M.Text = X_Old_S(20)
                lbl_Aw_M.Text = X_Old_S(21)
                lbl_As_M.Text = X_Old_S(22)
                lbl_Year.Text = X_Old_S(23)
                lbl_AT.Text = X_Old_S(24)
                lbl_Sig_Con_I.Text = X_Old_S(28)
                lbl_Desc_Con_I.Text = X_Old_S(29)
                cmb_Zon_I.Text = X_Old_S(30)
                cmb_Country_Ut.Text = X_Old_S(9)
                Exit Sub
            Case 2
                ' X_Modif and X_Insert are set as a pair by btn_Find_M_Click. If both were ever
                ' True, the clearing block below would run last and win.
                If X_Modif Then
                    ' Assegna Dati alla mod inserimento
                    txt_Oper_I.Text = X_Old_S(0)
                    txt_Gen_I.Text = X_Old_S(1)
                    cmb_Pvre_I.Text = X_Old_S(2)
                    cmb_Pvrt_I.Text = X_Old_S(3)
                    lbl_Reg_Re_I.Text = X_Old_S(4)
                    lbl_Reg_Rt_I.Text = X_Old_S(5)
                    txt_Cap_Re_I.Text = X_Old_S(12)
                    txt_Cap_Rt_I.Text = X_Old_S(13)
                    txt_Ema_1_I.Text = X_Old_S(14)
                    txt_Ema_2_I.Text = X_Old_S(15)
                    txt_Ita_Est_I.Text = X_Old_S(16)
                    lbl_Onor_I.Text = X_Old_S(10)
                    lbl_Coun_Res_I.Text = X_Old_S(6)
                    lbl_Coun_Rtx_I.Text = X_Old_S(7)
                    lbl_Naz_I.Text = X_Old_S(18)
                    lbl_Ita_I.Text = X_Old_S(19)
                    lbl_Wd_I.Text = X_Old_S(20)
                    lbl_Awc_I.Text = X_Old_S(21)
                    lbl_As_I.Text = X_Old_S(22)
                    lbl_Year_I.Text = X_Old_S(23)
                    lbl_At_I.Text = X_Old_S(24)
                    lbl_Sig_Con.Text = X_Old_S(28)
                    lbl_Desc_Con.Text = X_Old_S(29)
                    cmb_Zon.Text = X_Old_S(30)
                    cmb_Country_I.Text = X_Old_S(9)

                End If
                ' New-station defaults: every field is blank except the honour flag, which starts
                ' at "N", and the validity year, which starts at X_Year_Utc.
                If X_Insert Then
                    ' Clear alla mod inserimento
                    txt_Oper_I.Text = ""
                    txt_Gen_I.Text = ""
                    cmb_Pvre_I.Text = ""
                    cmb_Pvrt_I.Text = ""
                    lbl_Reg_Re_I.Text = ""
                    lbl_Reg_Rt_I.Text = ""
                    txt_Cap_Re_I.Text = ""
                    txt_Cap_Rt_I.Text = ""
                    txt_Ema_1_I.Text = ""
                    txt_Ema_2_I.Text = ""
                    txt_Ita_Est_I.Text = ""
                    lbl_Onor_I.Text = "N"
                    lbl_Coun_Res_I.Text = ""
                    lbl_Coun_Rtx_I.Text = ""
                    lbl_Naz_I.Text = ""
                    lbl_Ita_I.Text = ""
                    lbl_Wd_I.Text = ""
                    lbl_Awc_I.Text = ""
                    lbl_As_I.Text = ""
                    lbl_Year_I.Text = X_Year_Utc
                    lbl_At_I.Text = ""
                    cmb_Country_I.Text = ""
                    lbl_Sig_Con.Text = ""
                    lbl_Desc_Con.Text = ""
                    cmb_Zon.Text = ""


                End If
                Exit Sub
            ' User panel; it uses the same index mapping as case 1.
            Case 3
                ' Assegna Dati a schermata Upload
                txt_Oper_U.Text = X_Old_S(0)
                txt_Gen_U.Text = X_Old_S(1)
                cmb_Pvre_U.Text = X_Old_S(2)
                cmb_Pvrt_U.Text = X_Old_S(3)
                lbl_Reg_Re_Us.Text = X_Old_S(4)
                lbl_Reg_Rt_Us.Text = X_Old_S(5)
                txt_Cap_Re_Us.Text = X_Old_S(12)
                txt_Cap_Rt_Us.Text = X_Old_S(13)
                txt_Ema1_Us.Text = X_Old_S(14)
                txt_Ema2_Us.Text = X_Old_S(15)
                txt_Ie_Us.Text = X_Old_S(16)
                lbl_onor_Us.Text = X_Old_S(10)
                lbl_Coun_Re_Us.Text = X_Old_S(6)
                lbl_Coun_Rt_Us.Text = X_Old_S(7)
                lbl_Naz_U.Text = X_Old_S(18)
                lbl_Ita_U.Text = X_Old_S(19)
                lbl_Wd_U.Text = X_Old_S(20)
                lbl_Awc_U.Text = X_Old_S(21)
                lbl_As_U.Text = X_Old_S(22)
                lbl_Year_U.Text = X_Old_S(23)
                lbl_AT_U.Text = X_Old_S(24)
                lbl_Sig_Con_U.Text = X_Old_S(28)
                lbl_Desc_Con_U.Text = X_Old_S(29)
                cmb_Zon_U.Text = X_Old_S(30)
                cmb_Country_F.Text = X_Old_S(9)
                Exit Sub

            ' Index 0 is the full call built from prefix, club and unit, the same concatenation
            ' btn_Find_M_Click puts in lbl_Call_M2. The three parts are also stored separately in
            ' index 1 and in X_Insert_N(0) and X_Insert_N(1). Slots 16 to 19 and 21 come from
            ' X_Abil, not from the panel.
            Case 4
                X_Insert_S(0) = Trim(txt_Pref_I.Text) & Trim(txt_Club_I.Text) & Trim(txt_Uni_I.Text)
                X_Insert_S(1) = Trim(txt_Club_I.Text)
                X_Insert_N(0) = Trim(txt_Pref_I.Text)
                X_Insert_N(1) = Trim(txt_Uni_I.Text)
                X_Insert_S(2) = Trim(txt_Oper_I.Text)
                X_Insert_S(3) = Trim(txt_Gen_I.Text)
                X_Insert_S(15) = Trim(txt_Cap_Re_I.Text)
                X_Insert_S(4) = Trim(cmb_Pvre_I.Text)
                X_Insert_S(5) = Trim(lbl_Reg_Re_I.Text)
                X_Insert_S(6) = Trim(lbl_Coun_Res_I.Text)
                X_Insert_S(11) = Trim(txt_Ita_Est_I.Text)
                X_Insert_S(16) = X_Abil(1)
                X_Insert_S(17) = X_Abil(2)
                X_Insert_S(18) = X_Abil(3)
                X_Insert_S(19) = X_Abil(4)
                X_Insert_S(21) = X_Abil(0)      'Abil sospens
                X_Insert_S(20) = Trim(lbl_At_I.Text)
                X_Insert_S(13) = Trim(txt_Ema_1_I.Text)
                X_Insert_S(14) = Trim(txt_Ema_2_I.Text)
                X_Insert_S(10) = Trim(lbl_Onor_I.Text)
                X_Insert_S(12) = Trim(txt_Cap_Rt_I.Text)
                X_Insert_S(7) = Trim(cmb_Pvrt_I.Text)
                X_Insert_S(8) = Trim(lbl_Reg_Rt_I.Text)
                X_Insert_S(28) = Trim(lbl_Sig_Con.Text)
                X_Insert_S(29) = Trim(lbl_Desc_Con.Text)
                X_Insert_S(30) = Trim(cmb_Zon.Text)
                X_Insert_N(5) = X_Year_Utc

                ' Normalises every string slot from 0 to 30 for use in SQL text. "Nicolo' D'
                ' Amico" first becomes "Nicolò D' Amico". It then becomes "Nicolò D'Amico" and
                ' finally "Nicolò D''Amico". The accent and spacing steps must run before the
                ' apostrophe doubling; if the doubling ran first, the later steps would find "''"
                ' instead of a single apostrophe.
                For i As Integer = 0 To 30
                    X_Insert_S(i) = Replace(X_Insert_S(i), "i'", "ì")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "e'", "è")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "o'", "ò")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "u'", "ù")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "a'", "à")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "I'", "Ì")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "E'", "È")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "O'", "Ò")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "U'", "Ù")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "A'", "À")
                    X_Insert_S(i) = Replace(X_Insert_S(i), " ' ", "'")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "' ", "'")
                    X_Insert_S(i) = Replace(X_Insert_S(i), " '", "'")
                    X_Insert_S(i) = Replace(X_Insert_S(i), "'", "''")
                    ' A single pass that replaces non-overlapping pairs of spaces, so three spaces
                    ' become two rather than one.
                    X_Insert_S(i) = Replace(X_Insert_S(i), "  ", " ")
                Next

                Exit Sub

        End Select

    End Sub
    ''' <summary>
    ''' Saves with SQL statement 5 for panels 1 to 3; the statement text comes from Crea_SSQL, which
    ''' reads the shared state. Case 4 does nothing.
    ''' </summary>
    Private Sub Salva_Dati(ByVal X_Sc As Integer)

        Select Case X_Sc
            Case 1, 2, 3
                ' Salva dati per schermata modifiche...
                Crea_SSQL(5)
                ' Salve modifiche
                cmd = New SqlCeCommand(sSQL(5), con_D)
                ' con_D is opened only when closed, so a connection left open elsewhere is reused.
                ' It is always closed afterwards unless ExecuteNonQuery throws.
                If con_D.State = ConnectionState.Closed Then
                    con_D.Open()
                End If
                cmd.ExecuteNonQuery()
                con_D.Close()
                Exit Select
            Case 4

        End Select

    End Sub
    ''' <summary>
    ''' Runs statement 4 on con_W. The loop body is empty, so rows are read and discarded and no
    ''' form state changes.
    ''' </summary>
    Private Sub Legge_User()
        Crea_sSQL(4)

        cmd = New SqlCeCommand(sSQL(4), con_W)
        Dim readerD As SqlCeDataReader
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        readerD = cmd.ExecuteReader

        While readerD.Read

        End While
        readerD.Close()
        con_W.Close()

    End Sub
    ''' <summary>
    ''' Loads the station selected by statement 1 into X_Old_S. X_error starts True and is cleared
    ''' only when at least one row is read. After the call, True therefore means "no such station",
    ''' and btn_Find_M_Click relies on this to choose insert or modify.
    ''' </summary>
    Private Sub Legge_Dir()
        X_error = True


        ' Leggo dir di lavoro per riempire Schermata
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        Dim readerD As SqlCeDataReader = Nothing
        Try
            If con_D.State = ConnectionState.Closed Then
                con_D.Open()
            End If
            readerD = cmd.ExecuteReader

            ' If several rows match, each overwrites the previous one, so the last row read wins.
            While readerD.Read
                X_Old_S(0) = readerD("OPER").ToString
                X_Old_S(1) = readerD("M_F").ToString
                X_Old_S(2) = readerD("PROV_RES_SIG").ToString
                X_Old_S(3) = readerD("PROV_RTX_SIG_WD").ToString
                X_Old_S(4) = readerD("REG_RES_SIG").ToString
                X_Old_S(5) = readerD("REG_RTX_SIG_WD").ToString
                X_Old_S(6) = readerD("COUNTRY_RES").ToString
                X_Old_S(7) = readerD("COUNTRY_RTX_WD").ToString
                X_Old_S(8) = readerD("CLUB").ToString
                X_Old_S(9) = readerD("PREFIX").ToString
                X_Old_S(10) = readerD("STAZ_ONOR").ToString
                X_Old_S(11) = readerD("ITA_ESTERO").ToString
                X_Old_S(12) = readerD("CAP_RES").ToString
                X_Old_S(13) = readerD("CAP_RTX_WD").ToString
                X_Old_S(14) = readerD("E_MAIL_1").ToString
                X_Old_S(15) = readerD("E_MAIL_2").ToString
                X_Old_S(16) = readerD("ITA_ESTERO").ToString
                X_Old_S(17) = readerD("UNIT").ToString
                X_Old_S(18) = readerD("ABIL_NAZ").ToString
                X_Old_S(19) = readerD("ABIL_ITA").ToString
                X_Old_S(20) = readerD("ABIL_WD").ToString
                X_Old_S(21) = readerD("ABIL_AWC").ToString
                X_Old_S(22) = readerD("ABIL_SOSPESA").ToString
                X_Old_S(23) = readerD("ANNO_VAL").ToString
                X_Old_S(24) = readerD("AT_NOAT").ToString
                X_Old_S(28) = readerD("AT_CONT").ToString
                X_Old_S(29) = readerD("CONT_DESC").ToString
                X_Old_S(30) = readerD("CQ_ZONE").ToString

                X_error = False
            End While
        Finally
            ' Finally closes the reader and con_D even when the query or a column lookup throws.
            ' X_error then stays True.
            If readerD IsNot Nothing Then readerD.Close()
            con_D.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Fills the province combos of all three panels with statement 12 and the country combos with
    ''' statement 14. Items are appended without clearing, so running this twice would list each
    ''' entry twice.
    ''' </summary>
    Private Sub Carica_Cmb()
        ' Carica Cmb_Provincia e Cmb_Countryes
        Crea_sSQL(12)

        Dim readerProv, readerCountry As SqlCeDataReader
        Dim Pref As String
        Pref = ""


        ' Crea_sSQL(12) has already run above; building it again here gives the same statement
        ' index.
        Crea_sSQL(12)
        cmd = New SqlCeCommand(sSQL(12), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerProv = cmd.ExecuteReader

        ' Each province code goes into the residence and station combos of the modify, insert and
        ' user panels, six combos in all.
        While readerProv.Read
            Pref = readerProv("PROV_SIG").ToString
            cmb_Pv_Re.Items.Add(Pref)
            cmb_PV_Rt.Items.Add(Pref)
            cmb_Pvre_I.Items.Add(Pref)
            cmb_Pvrt_I.Items.Add(Pref)
            cmb_Pvre_U.Items.Add(Pref)
            cmb_Pvrt_U.Items.Add(Pref)

        End While
        con_D.Close()

        ' A three-space entry is added first to each country combo, ahead of the PREFIX values
        ' read from the database.
        Pref = "   "
        cmb_Country_I.Items.Add(Pref)
        cmb_Country_Ut.Items.Add(Pref)
        cmb_Country_F.Items.Add(Pref)


        Crea_sSQL(14)
        cmd = New SqlCeCommand(sSQL(14), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerCountry = cmd.ExecuteReader

        While readerCountry.Read
            Pref = readerCountry("PREFIX").ToString
            cmb_Country_I.Items.Add(Pref)
            cmb_Country_Ut.Items.Add(Pref)
            cmb_Country_F.Items.Add(Pref)
        End While
        con_D.Close()

    End Sub
    ''' <summary>
    ''' Rebuilds the zone combos of all three panels from a single comma-separated ZONE_CQ value.
    ''' The combos are cleared first, so repeated calls do not duplicate entries.
    ''' </summary>
    Private Sub Carica_Cmb_Zone()
        cmb_Zon.Items.Clear()
        cmb_Zon_I.Items.Clear()
        cmb_Zon_U.Items.Clear()

        Dim readerD As SqlCeDataReader
        Dim Zon As String
        Zon = ""

        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerD = cmd.ExecuteReader

        ' Only the ZONE_CQ of the last row read is kept.
        While readerD.Read
            Zon = readerD("ZONE_CQ").ToString
        End While
        con_D.Close()

        ' With no row or an empty value, the combos stay empty. "14,15,16" gives three items; "14,
        ' 15" gives "14" and " 15", because the pieces are not trimmed.
        If Zon <> "" Then
            For Each elemento As String In Zon.Split(","c)
                cmb_Zon.Items.Add(elemento)
                cmb_Zon_I.Items.Add(elemento)
                cmb_Zon_U.Items.Add(elemento)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Recomputes permissions from the insert panel's key fields. The honour flag passed in is the
    ''' modify-panel label lbl_Onor, which btn_Find_M_Click sets to "N" for a new station.
    ''' </summary>
    Private Sub btn_Abil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Abil.Click
        Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor.Text)
    End Sub

    ''' <summary>
    ''' Saves the modify panel and closes the form. The steps continue only when Controllo_Salva(1)
    ''' leaves X_Mod_New True.
    ''' </summary>
    Private Sub btn_Salv_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Salv_01.Click
        Controllo_Salva(1)
        If Not (X_Mod_New) Then
            Exit Sub
        End If
        ' Controllo_Errori reports through X_error and X_Err_Num. Each message key is a base
        ' number plus the language offset X_Lang_V. Error 1 selects the operator text so it can be
        ' retyped at once; errors 2 and 3 share message 202. An error number with no Case here
        ' falls through, and the save goes ahead.
        Controllo_Errori(1)
        If X_error = True Then
            Select Case X_Err_Num

                Case 1
                    lbl_Avv_An.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V)))
                    txt_Oper.SelectionStart = 0
                    txt_Oper.SelectionLength = txt_Oper.Text.Length
                    txt_Oper.Focus()
                    Exit Sub
                Case 2
                    lbl_Avv_An.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                    Exit Sub
                Case 3
                    lbl_Avv_An.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                    Exit Sub

            End Select
        End If
        ' X_Lbl_Call must be set before Assegna_Mod_Ins, Salva_Dati and Allinea_Db run. Closing
        ' goes through btn_Usit_01_Click so that X_Esci is set and FormClosing lets the form
        ' close.
        X_Lbl_Call = Trim(lbl_Call_M1.Text)
        Assegna_Mod_Ins(1)
        Salva_Dati(1)
        Allinea_Db(1)
        X_Backup = True
        X_Mod_New = False
        btn_Usit_01_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the insert/modify panel without closing the form.
    ''' </summary>
    Private Sub btn_Salv_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Salv_02.Click
        ' After Clear no station has been searched yet: there is nothing to save.
        If lbl_Call_M2.Text = "" Then
            Exit Sub
        End If
        ' The test is the reverse of buttons 1 and 3: here the save stops when X_Mod_New is True.
        Controllo_Salva(2)
        If X_Mod_New Then
            Exit Sub
        End If
        Controllo_Errori(2)
        If X_error = True Then
            ' Only error 1 gets a message; any other error number ends the handler without saving
            ' and without feedback.
            Select Case X_Err_Num
                Case 1
                    lbl_Avvi_I.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V)))
                    txt_Oper_I.SelectionStart = 0
                    txt_Oper_I.SelectionLength = txt_Oper_I.Text.Length
                    txt_Oper_I.Focus()

            End Select
        Else
            X_Lbl_Call = Trim(lbl_Call_M2.Text)
            Assegna_Mod_Ins(2)
            ' Runs statement 5 directly instead of calling Salva_Dati, and does not call
            ' Allinea_Db.
            Crea_SSQL(5)
            cmd = New SqlCeCommand(sSQL(5), con_D)
            If con_D.State = ConnectionState.Closed Then con_D.Open()
            cmd.ExecuteNonQuery()
            con_D.Close()

            ' Uses the default instance of frm_Wd_Log: it hides that form's btn_Agg button and
            ' shows its btn_Sav button.
            frm_Wd_Log.btn_Agg.Visible = False
            frm_Wd_Log.btn_Sav.Visible = True
            X_Backup = True
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as btn_Salv_01_Click, for the user panel. Unlike button 1, it leaves X_Mod_New
    ''' unchanged before closing.
    ''' </summary>
    Private Sub btn_Salv_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Salv_03.Click
        Controllo_Salva(3)
        If Not (X_Mod_New) Then
            Exit Sub
        End If
        Controllo_Errori(3)
        If X_error = True Then
            Select Case X_Err_Num
                Case 1
                    lbl_Avv_Mu.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(23 + X_Lang_V)))
                    txt_Oper_U.SelectionStart = 0
                    txt_Oper_U.SelectionLength = txt_Oper_U.Text.Length
                    txt_Oper_U.Focus()
                    Exit Sub
                Case 2
                    lbl_Avv_Mu.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                    Exit Sub
                Case 3
                    lbl_Avv_Mu.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V)))
                    Exit Sub

            End Select
        End If
        X_Lbl_Call = Trim(lbl_Call_M3.Text)
        Assegna_Mod_Ins(3)
        Salva_Dati(3)
        Allinea_Db(3)
        X_Backup = True
        btn_Usit_03_Click(sender, e)

    End Sub


    ''' <summary>
    ''' Each exit button must set X_Esci before Close; otherwise FormClosing cancels the close.
    ''' </summary>
    Private Sub btn_Usit_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_01.Click
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub btn_Usit_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_02.Click
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub btn_Usit_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_03.Click
        X_Esci = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' In insert mode, resets the key fields and unlocks them for a new search. Emptying
    ''' lbl_Call_M2 also makes btn_Salv_02_Click return at once until a new search.
    ''' </summary>
    Private Sub btn_Clear_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_I.Click

        If X_Insert Then
            txt_Pref_I.Text = ""
            txt_Club_I.Text = ""
            txt_Uni_I.Text = ""
            txt_Oper_I.Text = ""
            txt_Gen_I.Text = ""
            cmb_Pvre_I.Text = ""
            cmb_Pvrt_I.Text = ""
            lbl_Reg_Re_I.Text = ""
            lbl_Reg_Rt_I.Text = ""
            txt_Cap_Re_I.Text = ""
            txt_Cap_Rt_I.Text = ""
            ' The Italy/abroad flag restarts at "N", matching what btn_Find_M_Click sets for a new
            ' station.
            txt_Ita_Est_I.Text = "N"
            txt_Ema_1_I.Text = ""
            txt_Ema_2_I.Text = ""

            lbl_Call_M2.Text = ""
            lbl_Avvi_I.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(355 + X_Lang_V)))
            lbl_Ins_Mod.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V))) & " - " & My.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))
            X_Control_Ema = False
            txt_Pref_I.Enabled = True
            txt_Club_I.Enabled = True
            txt_Uni_I.Enabled = True
            btn_Find_M.Enabled = True
            btn_Abil.Visible = False

            txt_Pref_I.Focus()


        End If

        ' In modify mode, nothing is blanked: the panel is reloaded from X_Old_S, which discards
        ' unsaved edits. Focus goes to the modify panel's txt_Oper.
        If X_Modif Then
            Assegna_Dati(2)
            txt_Oper.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Restores the user panel to the values last read into X_Old_S.
    ''' </summary>
    Private Sub btn_Clear_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_U.Click
        Assegna_Dati(3)
        txt_Oper.Focus()
    End Sub
    ''' <summary>
    ''' Restores the modify panel to the values last read into X_Old_S.
    ''' </summary>
    Private Sub btn_Clear_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_M.Click

        Assegna_Dati(1)
        txt_Oper.Focus()
    End Sub

    ''' <summary>
    ''' Looks up the station typed into the insert panel and switches the panel into insert or
    ''' modify mode depending on whether it exists.
    ''' </summary>
    Public Sub btn_Find_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find_M.Click


        ' All three key parts are required. Focus goes to the first empty box, in the order
        ' prefix, club, unit.
        If txt_Pref_I.TextLength = 0 Or txt_Club_I.TextLength = 0 Or _
            txt_Uni_I.TextLength = 0 Then
            If txt_Pref_I.TextLength = 0 Then
                txt_Pref_I.Focus()
                Exit Sub
            End If
            If txt_Club_I.TextLength = 0 Then
                txt_Club_I.Focus()
                Exit Sub
            End If
            If txt_Uni_I.TextLength = 0 Then
                txt_Uni_I.Focus()
                Exit Sub
            End If

        End If

        '   Controllo Onorificenza
        If CInt(txt_Uni_I.Text) > (X_Impos(1) - 1) And CInt(txt_Uni_I.Text) < X_Impos(2) Then
            ' The honour flag is "S" when the unit number lies from X_Impos(1) through X_Impos(2)
            ' - 1. With 900 and 1000, the unit 900 gives "S", 999 gives "S" and 1000 gives "N". A
            ' non-numeric unit makes CInt throw.
            lbl_Onor_I.Text = "S"
        Else
            lbl_Onor_I.Text = "N"
        End If
        btn_Find_M.Enabled = False
        ' The call is prefix, club and unit trimmed and joined: "1", "AB", "905" gives "1AB905".
        ' X_St_Mod_Cer is set before Legge_Dir, just as the load code sets it before building
        ' statement 1.
        lbl_Call_M2.Text = Trim(txt_Pref_I.Text) & Trim(txt_Club_I.Text) & Trim(txt_Uni_I.Text)
        X_St_Mod_Cer = Trim(txt_Pref_I.Text) & Trim(txt_Club_I.Text) & Trim(txt_Uni_I.Text)

        ' Cerca Se Modifica o Inserisce nuova stazione
        ' Risultato nella variabile l'accesso della stazione nella dir!
        Legge_Dir()


        ' The key boxes stay locked after the search; only btn_Clear_I_Click unlocks them again.
        txt_Pref_I.Enabled = False
        txt_Club_I.Enabled = False
        txt_Uni_I.Enabled = False

        ' X_error from Legge_Dir is still True, so no row matched and a new station is prepared.
        If X_error = True Then
            ' Inserisce Nuova.....
            X_Insert = True
            X_Modif = False
            txt_Ita_Est_I.Text = "N"
            lbl_Onor.Text = "N"

            lbl_Ins_Mod.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))
            Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor_I.Text)

            ' Inizializza Dati anno Val
            lbl_Year_I.Text = X_Year_Utc
            ' The AT value is "A" only when the club text is exactly "AT"; the comparison is
            ' case-sensitive and does not trim.
            If txt_Club_I.Text = "AT" Then
                lbl_At_I.Text = "A"
            Else
                lbl_At_I.Text = "N"
            End If
        Else
            ' Modifca Stazione....
            X_Insert = False
            X_Modif = True
            lbl_Ins_Mod.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V)))
            Assegna_Dati(2)
            btn_Abil.Visible = True
        End If


    End Sub



End Class
