Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleans every slot read by Legge_Dir before it is shown. Each pass turns a vowel with a
    ''' trailing apostrophe into the accented letter, so "perche'" becomes "perchè". It then drops
    ''' spaces around an apostrophe, so "Dell' Acqua" becomes "Dell'Acqua". Each Replace handles
    ''' non-overlapping pairs in one pass, so three spaces shrink to two, not to one. Slot 34 is the
    ''' last one that Legge_Dir fills.
    ''' </summary>
    Private Sub Assegna_Old()
        For i = 0 To 34 'ha una riga in più
            X_Old_S(i) = Replace(X_Old_S(i), "i'", "ì")
            X_Old_S(i) = Replace(X_Old_S(i), "e'", "è")
            X_Old_S(i) = Replace(X_Old_S(i), "o'", "ò")
            X_Old_S(i) = Replace(X_Old_S(i), "u'", "ù")
            X_Old_S(i) = Replace(X_Old_S(i), "a'", "à")
            X_Old_S(i) = Replace(X_Old_S(i), "I'", "Ì")
            X_Old_S(i) = Replace(X_Old_S(i), "E'", "È")
            X_Old_S(i) = Replace(X_Old_S(i), "O'", "Ò")
            X_Old_S(i) = Replace(X_Old_S(i), "U'", "Ù")
            X_Old_S(i) = Replace(X_Old_S(i), "À'", "À")
            X_Old_S(i) = Replace(X_Old_S(i), "Ì'", "Ì")
            X_Old_S(i) = Replace(X_Old_S(i), "È'", "È")
            X_Old_S(i) = Replace(X_Old_S(i), "Ò'", "Ò")
            X_Old_S(i) = Replace(X_Old_S(i), "Ù'", "Ù")
            X_Old_S(i) = Replace(X_Old_S(i), " ' ", "'")
            X_Old_S(i) = Replace(X_Old_S(i), "' ", "'")
            X_Old_S(i) = Replace(X_Old_S(i), " '", "'")
            X_Old_S(i) = Replace(X_Old_S(i), "  ", " ")
        Next
        ' Slots follow the column order of Legge_Dir. Slots 8, 9 and 17 (club, prefix, unit) are
        ' not copied, because the locked key boxes already hold them. Slot 27 is never read back
        ' here.
        txt_Oper_I.Text = X_Old_S(0)
        txt_Gen_I.Text = X_Old_S(1)
        cmb_Pvre.Text = X_Old_S(2)
        cmb_Pvrt.Text = X_Old_S(3)
        lbl_Reg_Re_I.Text = X_Old_S(4)
        lbl_Reg_Rt_I.Text = X_Old_S(5)
        lbl_Coun_Res_I.Text = X_Old_S(6)
        lbl_Coun_Rtx_I.Text = X_Old_S(7)

        ' Slots 10, 11 and 16 go to the honorary label, the lbl_Ita label and the Italy/abroad
        ' box; slots 11 and 16 both come from ITA_ESTERO.
        lbl_Onor.Text = X_Old_S(10)
        lbl_Ita.Text = X_Old_S(11)
        txt_Cap_Re_I.Text = X_Old_S(12)
        txt_Cap_Rt_I.Text = X_Old_S(13)
        txt_Ema_1_I.Text = X_Old_S(14)
        txt_Ema_2_I.Text = X_Old_S(15)
        txt_Ita_Est_I.Text = X_Old_S(16)
        lbl_Naz.Text = X_Old_S(18)

        ' lbl_Ita is assigned a second time here, so ABIL_ITA is the value it keeps.
        lbl_Ita.Text = X_Old_S(19)
        lbl_Wd.Text = X_Old_S(20)
        lbl_Awc.Text = X_Old_S(21)
        lbl_As.Text = X_Old_S(22)

        ' The checkbox mirrors ABIL_SOSPESA: only an exact "Y" ticks it, and any other value,
        ' empty included, leaves it clear.
        If X_Old_S(22) = "Y" Then
            Chb_Abil.Checked = True
        Else
            Chb_Abil.Checked = False
        End If
        ' A stored year lands in the combo, so cmb_Anni_SelectedIndexChanged sees the saved value
        ' rather than the current year set for new cards.
        cmb_Anni.Text = X_Old_S(23)
        lbl_At_I.Text = X_Old_S(24)
        cmb_Itu.Text = X_Old_S(25)
        lbl_Anz.Text = X_Old_S(26)

        lbl_Sig_Con.Text = X_Old_S(28)
        lbl_Desc_Con.Text = X_Old_S(29)
        cmb_Zon.Text = X_Old_S(30)

        lbl_Pn.Text = X_Old_S(31)
        lbl_Pi.Text = X_Old_S(32)
        lbl_Pw.Text = X_Old_S(33)
        lbl_Pa.Text = X_Old_S(34)

        ' The integer id from Legge_Dir is shown as text. A new card shows "" instead, because
        ' btn_Find_M_Click sets X_Id_Dir to 0 and blanks the label.
        lbl_Id.Text = X_Id_Dir
    End Sub

    ''' <summary>
    ''' Copies the card into both the insert and the update arrays with the same values, so
    ''' whichever statement Crea_sSQL(5) builds finds the same data. btn_Salv_02_Click calls this
    ''' right before Salva_Mod_Ins. The zone combo fills both slot 27 and slot 30.
    ''' </summary>
    Private Sub Assegna_Modif_Insert()
        X_Insert_S(0) = Trim(txt_Oper_I.Text)
        X_Update_S(0) = Trim(txt_Oper_I.Text)
        X_Insert_S(1) = Trim(txt_Gen_I.Text)
        X_Update_S(1) = Trim(txt_Gen_I.Text)
        X_Insert_S(2) = Trim(cmb_Pvre.Text)
        X_Update_S(2) = Trim(cmb_Pvre.Text)
        X_Insert_S(3) = Trim(cmb_Pvrt.Text)
        X_Update_S(3) = Trim(cmb_Pvrt.Text)
        X_Insert_S(4) = Trim(lbl_Reg_Re_I.Text)
        X_Update_S(4) = Trim(lbl_Reg_Re_I.Text)
        X_Insert_S(5) = Trim(lbl_Reg_Rt_I.Text)
        X_Update_S(5) = Trim(lbl_Reg_Rt_I.Text)
        X_Insert_S(6) = Trim(lbl_Coun_Res_I.Text)
        X_Update_S(6) = Trim(lbl_Coun_Res_I.Text)

        X_Insert_S(7) = Trim(lbl_Coun_Rtx_I.Text)
        X_Update_S(7) = Trim(lbl_Coun_Rtx_I.Text)

        X_Insert_S(10) = Trim(lbl_Onor.Text)
        X_Update_S(10) = Trim(lbl_Onor.Text)
        X_Insert_S(11) = Trim(lbl_Ita.Text)
        X_Update_S(11) = Trim(lbl_Ita.Text)

        X_Insert_S(12) = Trim(txt_Cap_Re_I.Text)
        X_Update_S(12) = Trim(txt_Cap_Re_I.Text)
        X_Insert_S(13) = Trim(txt_Cap_Rt_I.Text)
        X_Update_S(13) = Trim(txt_Cap_Rt_I.Text)
        X_Insert_S(14) = Trim(txt_Ema_1_I.Text)
        X_Update_S(14) = Trim(txt_Ema_1_I.Text)
        X_Insert_S(15) = Trim(txt_Ema_2_I.Text)
        X_Update_S(15) = Trim(txt_Ema_2_I.Text)

        X_Insert_S(16) = Trim(txt_Ita_Est_I.Text)
        X_Update_S(16) = Trim(txt_Ita_Est_I.Text)

        X_Insert_S(18) = Trim(lbl_Naz.Text)
        X_Update_S(18) = Trim(lbl_Naz.Text)

        X_Insert_S(19) = Trim(lbl_Ita.Text)
        X_Update_S(19) = Trim(lbl_Ita.Text)
        X_Insert_S(20) = Trim(lbl_Wd.Text)
        X_Update_S(20) = Trim(lbl_Wd.Text)

        X_Insert_S(21) = Trim(lbl_Awc.Text)
        X_Update_S(21) = Trim(lbl_Awc.Text)

        X_Insert_S(22) = Trim(lbl_As.Text)
        X_Update_S(22) = Trim(lbl_As.Text)

        X_Insert_S(23) = Trim(cmb_Anni.Text)
        X_Update_S(23) = Trim(cmb_Anni.Text)
        X_Insert_S(24) = Trim(lbl_At_I.Text)
        X_Update_S(24) = Trim(lbl_At_I.Text)
        X_Insert_S(25) = Trim(cmb_Itu.Text)
        X_Update_S(25) = Trim(cmb_Itu.Text)
        X_Insert_S(26) = Trim(lbl_Anz.Text)
        X_Update_S(26) = Trim(lbl_Anz.Text)

        X_Insert_S(27) = Trim(cmb_Zon.Text)
        X_Update_S(27) = Trim(cmb_Zon.Text)

        X_Insert_S(28) = Trim(lbl_Sig_Con.Text) 'occhio
        X_Update_S(28) = Trim(lbl_Sig_Con.Text)

        X_Insert_S(29) = Trim(lbl_Desc_Con.Text)
        X_Update_S(29) = Trim(lbl_Desc_Con.Text)

        X_Insert_S(30) = Trim(cmb_Zon.Text)
        X_Update_S(30) = Trim(cmb_Zon.Text)

        ' Applies the same accent and apostrophe rules as Assegna_Old, so saved text matches what
        ' a later search will display. The loop covers 0 to 30, so slots this method does not
        ' assign are passed through Replace as they stand.
        For i = 0 To 30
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
            X_Insert_S(i) = Replace(X_Insert_S(i), "  ", " ")

        Next

        ' Same normalization for the update array. It must stay in step with the loop above, or
        ' inserted and updated rows would differ for the same input.
        For i = 0 To 30
            X_Update_S(i) = Replace(X_Update_S(i), "i'", "ì")
            X_Update_S(i) = Replace(X_Update_S(i), "e'", "è")
            X_Update_S(i) = Replace(X_Update_S(i), "o'", "ò")
            X_Update_S(i) = Replace(X_Update_S(i), "u'", "ù")
            X_Update_S(i) = Replace(X_Update_S(i), "a'", "à")
            X_Update_S(i) = Replace(X_Update_S(i), "I'", "Ì")
            X_Update_S(i) = Replace(X_Update_S(i), "E'", "È")
            X_Update_S(i) = Replace(X_Update_S(i), "O'", "Ò")
            X_Update_S(i) = Replace(X_Update_S(i), "U'", "Ù")
            X_Update_S(i) = Replace(X_Update_S(i), "A'", "À")
            X_Update_S(i) = Replace(X_Update_S(i), " ' ", "'")
            X_Update_S(i) = Replace(X_Update_S(i), "' ", "'")
            X_Update_S(i) = Replace(X_Update_S(i), " '", "'")
            X_Update_S(i) = Replace(X_Update_S(i), "  ", " ")

        Next
    End Sub

    ''' <summary>
    ''' Runs on every change to the operator box. If several rows match, the last CODE_NAME wins; if
    ''' none match, txt_Gen_I is emptied, overwriting what the user typed there.
    ''' </summary>
    Private Sub Legge_Nome()
        Dim myReader As SqlCeDataReader
        Dim X_name As String = ""
        Crea_sSQL(15)
        cmd = New SqlCeCommand(sSQL(15), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        ' con_D is opened only when closed, so a connection left open by an earlier call is
        ' reused. It is closed again after the rows are read.
        myReader = cmd.ExecuteReader()
        While myReader.Read
            X_name = myReader("CODE_NAME").ToString
        End While
        con_D.Close()

        txt_Gen_I.Text = X_name
    End Sub

    ''' <summary>
    ''' With X_Sc = 1 (a new card in btn_Find_M_Click) it fills both the residence and the
    ''' transmission country, the continent, the zone, the ITU zone and the country combo. With 2 it
    ''' sets only the transmission country, and any other value changes nothing. The last row read
    ''' wins, and with no row the names are written as empty strings.
    ''' </summary>
    Private Sub Legge_Country(ByVal X_Sc As Integer)
        Dim myReader As SqlCeDataReader
        Dim X_Name As String = ""
        Dim X_Zon As String = ""
        Dim X_Cont As String = ""
        Dim X_Desc As String = ""
        Dim X_Itu As String = ""
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        myReader = cmd.ExecuteReader()
        While myReader.Read
            X_Name = myReader("COUNTRY_NAME").ToString
            X_Zon = myReader("CQ_ZON_DEF").ToString
            X_Cont = myReader("CONT_AT").ToString
            X_Desc = myReader("DESC_CON").ToString
            X_Itu = myReader("ITU_DEF").ToString
        End While
        con_D.Close()
        Select Case X_Sc
            Case 1
                lbl_Coun_Res_I.Text = X_Name
                lbl_Coun_Rtx_I.Text = X_Name
                lbl_Sig_Con.Text = X_Cont
                lbl_Desc_Con.Text = X_Desc
                cmb_Country_I.Text = txt_Pref_I.Text
                cmb_Zon.Text = X_Zon
                cmb_Itu.Text = X_Itu
            Case 2
                lbl_Coun_Rtx_I.Text = X_Name
        End Select

    End Sub

    Private Sub Conta_AT()
    End Sub

    ''' <summary>
    ''' With X_Sc = 1 the region code goes to both the residence and the transmission label, and
    ''' with 2 only to the transmission one. The labels are written inside the loop, so with no rows
    ''' they keep their previous text, unlike Legge_Country.
    ''' </summary>
    Private Sub Legge_Region(ByVal X_Sc As Integer)
        Crea_sSQL(3)
        cmd = New SqlCeCommand(sSQL(3), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        Dim myReader As SqlCeDataReader
        myReader = cmd.ExecuteReader()
        While myReader.Read
            Select Case X_Sc
                Case 1
                    lbl_Reg_Re_I.Text = myReader("REG_SIG").ToString
                    lbl_Reg_Rt_I.Text = myReader("REG_SIG").ToString
                Case 2
                    lbl_Reg_Rt_I.Text = myReader("REG_SIG").ToString
            End Select

        End While
        con_D.Close()
    End Sub

    ''' <summary>
    ''' Both flags are reset first, so X_error ends True only if at least one DIR_GEN row is read.
    ''' btn_Find_M_Click uses that to choose between change and insert. With no row, X_Old_S keeps
    ''' an earlier search's values, but the insert path never reads them.
    ''' </summary>
    Private Sub Legge_Dir()
        X_Call_Trov = False
        X_error = False
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        Dim myReader As SqlCeDataReader
        myReader = cmd.ExecuteReader()
        While myReader.Read
            X_Old_S(0) = myReader("OPER").ToString
            X_Old_S(1) = myReader("M_F").ToString
            X_Old_S(2) = myReader("PROV_RES_SIG").ToString
            X_Old_S(3) = myReader("PROV_RTX_SIG_WD").ToString
            X_Old_S(4) = myReader("REG_RES_SIG").ToString
            X_Old_S(5) = myReader("REG_RTX_SIG_WD").ToString
            X_Old_S(6) = myReader("COUNTRY_RES").ToString
            X_Old_S(7) = myReader("COUNTRY_RTX_WD").ToString
            X_Old_S(8) = myReader("CLUB").ToString
            X_Old_S(9) = myReader("PREFIX").ToString
            X_Old_S(10) = myReader("STAZ_ONOR").ToString
            X_Old_S(11) = myReader("ITA_ESTERO").ToString
            X_Old_S(12) = myReader("CAP_RES").ToString
            X_Old_S(13) = myReader("CAP_RTX_WD").ToString
            X_Old_S(14) = myReader("E_MAIL_1").ToString
            X_Old_S(15) = myReader("E_MAIL_2").ToString
            X_Old_S(16) = myReader("ITA_ESTERO").ToString
            X_Old_S(17) = myReader("UNIT").ToString
            X_Old_S(18) = myReader("ABIL_NAZ").ToString
            X_Old_S(19) = myReader("ABIL_ITA").ToString
            X_Old_S(20) = myReader("ABIL_WD").ToString
            X_Old_S(21) = myReader("ABIL_AWC").ToString
            X_Old_S(22) = myReader("ABIL_SOSPESA").ToString
            X_Old_S(23) = myReader("ANNO_VAL").ToString
            X_Old_S(24) = myReader("AT_NOAT").ToString
            X_Old_S(25) = myReader("ITU_ZON").ToString
            X_Old_S(26) = myReader("YEAR_OLD").ToString
            X_Old_S(28) = myReader("AT_CONT").ToString
            X_Old_S(29) = myReader("CONT_DESC").ToString
            X_Old_S(30) = myReader("CQ_ZONE").ToString
            X_Old_S(31) = myReader("PREF_RTX_NAZ").ToString
            X_Old_S(32) = myReader("PREF_RTX_ITA").ToString
            X_Old_S(33) = myReader("PREF_RTX_WD").ToString
            X_Old_S(34) = myReader("PREF_RTX_AWC").ToString
            ' CInt needs a numeric ID_DIR. With several rows, the id and every slot come from the
            ' last row read.
            X_Id_Dir = CInt(myReader("ID_DIR").ToString)

            ' CStr(True) stores the text "True".
            X_Call_Cerc = CStr(True)

            X_error = True
        End While
        con_D.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other queries, this one runs on con_W. btn_Salv_02_Click calls it only after a
    ''' delete, and it must run before FormClosed disposes con_W.
    ''' </summary>
    Private Sub Allinea_Log()
        Crea_sSQL(7)
        cmd = New SqlCeCommand(sSQL(7), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' All three branches run sSQL(5); they differ in what follows. Insert and change call Send_Reg
    ''' before closing con_D; delete and insert call Conta_AT. If no flag is set, nothing is
    ''' written.
    ''' </summary>
    Private Sub Salva_Mod_Ins()
        If X_Delet = True Then
            Crea_sSQL(5)
            cmd = New SqlCeCommand(sSQL(5), con_D)
            If con_D.State = ConnectionState.Closed Then
                con_D.Open()
            End If
            cmd.ExecuteNonQuery()
            con_D.Close()
            Conta_AT()
        Else
            If X_Insert = True Then
                Crea_sSQL(5)
                cmd = New SqlCeCommand(sSQL(5), con_D)
                If con_D.State = ConnectionState.Closed Then
                    con_D.Open()
                End If
                cmd.ExecuteNonQuery()
                ' X_Ins_Form is set before Send_Reg. Its first argument joins call, operator and
                ' gender with dashes, so call "I1ABC", operator "ABC" and gender "M" give
                ' "I1ABC-ABC-M". The statement text sSQL(5) is passed as well.
                X_Ins_Form = Me.Name
                Send_Reg(Trim(lbl_Call_M2.Text) + "-" + Trim(txt_Oper_I.Text) + "-" _
                + Trim(txt_Gen_I.Text), Trim(lbl_Call_M2.Text), Trim(txt_Ema_1_I.Text), _
                    Trim(lbl_Coun_Res_I.Text), sSQL(5))
                con_D.Close()
                Conta_AT()
            Else
                If X_Modif = True Then
                    Crea_sSQL(5)
                    cmd = New SqlCeCommand(sSQL(5), con_D)
                    If con_D.State = ConnectionState.Closed Then
                        con_D.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    X_Ins_Form = Me.Name
                    Send_Reg(Trim(lbl_Call_M2.Text) + "-" + Trim(txt_Oper_I.Text) + "-" _
                    + Trim(txt_Gen_I.Text), Trim(lbl_Call_M2.Text), Trim(txt_Ema_1_I.Text), _
                        Trim(lbl_Coun_Res_I.Text), sSQL(5))
                    con_D.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only arms the delete: it shows a three-line warning and sets X_Delet. The row is removed
    ''' only when Save (or F9) runs Salva_Mod_Ins. The button is disabled so the delete cannot be
    ''' armed twice, and Clear resets X_Delet.
    ''' </summary>
    Private Sub btn_Delet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delet.Click
        Dim X_Err As String = Global.WDay.My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(385 + X_Lang_V))) + vbCr
        X_Err = X_Err + Global.WDay.My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(386 + X_Lang_V))) + vbCr
        X_Err += Global.WDay.My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(109 + X_Lang_V)))
        lbl_Avvi_I.Text = X_Err
        X_Delet = True
        btn_Delet.Enabled = False
    End Sub

    ''' <summary>
    ''' Enabled by btn_Salv_02_Click after a save. Clear runs once and the timer then turns itself
    ''' off, so the saved message stays visible for one interval before the card is emptied.
    ''' </summary>
    Private Sub tim_Ritar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Ritar.Tick
        btn_Clear_I_Click(sender, e)
        tim_Ritar.Enabled = False
    End Sub

    Private Sub lbl_Reg_Re_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Reg_Re_I.Click
    End Sub

    ''' <summary>
    ''' X_Prov_Cer takes the residence province before Crea_sSQL(0) builds the query. With no
    ''' province the tooltip is left as it was; with no matching row it is set to an empty string.
    ''' </summary>
    Private Sub lbl_Reg_Re_I_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Reg_Re_I.MouseHover
        X_Prov_Cer = cmb_Pvre.Text
        If X_Prov_Cer = "" Then Exit Sub

        Dim myReader As SqlCeDataReader
        Dim X_Nome_Reg As String = ""
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        myReader = cmd.ExecuteReader()
        While myReader.Read
            X_Nome_Reg = myReader("REG_NAM").ToString
        End While
        con_D.Close()
        toolTip4.SetToolTip(lbl_Reg_Re_I, X_Nome_Reg)
    End Sub

    Private Sub lbl_Reg_Rt_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Reg_Rt_I.Click
    End Sub

    ''' <summary>
    ''' Same lookup as the residence label, but it reads the transmission province and sets
    ''' toolTip5.
    ''' </summary>
    Private Sub lbl_Reg_Rt_I_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Reg_Rt_I.MouseHover
        X_Prov_Cer = cmb_Pvrt.Text
        If X_Prov_Cer = "" Then Exit Sub

        Dim myReader As SqlCeDataReader
        Dim X_Nome_Reg As String = ""
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        myReader = cmd.ExecuteReader()
        While myReader.Read
            X_Nome_Reg = myReader("REG_NAM").ToString
        End While
        con_D.Close()
        toolTip5.SetToolTip(lbl_Reg_Rt_I, X_Nome_Reg)
    End Sub

    Private Sub lbl_As_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_As.Click
    End Sub
End Class
