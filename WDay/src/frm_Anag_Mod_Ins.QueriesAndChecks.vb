' Loads, validates and saves one DIR_GEN directory record on SQL Server Compact, and loads and
' stores the form's screen position. Crea_sSQL(n) writes the SQL text into slot n of the shared
' sSQL array, using form controls and shared fields as they are at call time. Each caller then
' runs that slot through the shared cmd, on con_W (position) or con_D (lookup lists), opening the
' connection only if it is closed and closing it afterwards. Controllo_Errori reports the first
' failed input check through X_Err_Num and X_error. Assegna_Abilitazioni writes Y/N flags into
' labels that Crea_sSQL(2) later reads.
Imports System.Data.SqlServerCe

Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    Private Sub Legge_Pos()
        ' Slot 10 selects the POS_FORM row whose NUM_FORM equals X_Form_Num, so X_Form_Num must be
        ' set before this runs.
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        Dim pos As New Point
        ' An already open connection is reused, but it is still closed after the read.
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim rPos As SqlCeDataReader = cmd.ExecuteReader
        Do While rPos.Read
            ' If several rows match, the last row's values win; if none match, X_Form_Pos_X and
            ' X_Form_Pos_Y keep their earlier values and Location is set from those.
            X_Form_Pos_X = rPos("POS_X").ToString
            X_Form_Pos_Y = rPos("POS_Y").ToString
        Loop
        con_W.Close()
        Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    Private Sub Salva_Pos()
        ' Only an UPDATE is built, so if no POS_FORM row has this NUM_FORM with CONTEST_TIPO 3,
        ' nothing is stored.
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
    ''' <summary>
    ''' Each index writes only its own slot of sSQL; an index with no Case, such as 4 or 8, leaves
    ''' that slot's previous text in place.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                ' Cases 0 and 3 build the same PROV_ITA lookup and differ only in the value they
                ' search for: X_Prov_Cer here, X_Reg_Cer in case 3.
                sSQL(0) = "SELECT * FROM PROV_ITA WHERE PROV_SIG = '" & Sql_Str(X_Prov_Cer) & "'"
            Case 1
                sSQL(1) = "SELECT * FROM DIR_GEN "
                sSQL(1) = sSQL(1) & "WHERE CALL = '" & Sql_Str(X_St_Cer) & "' "
            Case 2
                ' Reads lbl_Naz and lbl_Ita, so Assegna_Abilitazioni must run first for these
                ' columns to take its flags.
                sSQL(2) = "UPDATE DIR_GEN SET  ABIL_WD = 'Y',ABIL_SOSPESA = 'N',"
                sSQL(2) = sSQL(2) & "ABIL_NAZ = '" & Sql_Str(Trim(lbl_Naz.Text)) & "',"
                sSQL(2) = sSQL(2) & "ABIL_ITA = '" & Sql_Str(Trim(lbl_Ita.Text)) & "' "
                sSQL(2) = sSQL(2) & "WHERE CALL = '" & Sql_Str(X_St_Cer) & "' "
            Case 3
                sSQL(3) = "SELECT * FROM PROV_ITA WHERE PROV_SIG = '" & Sql_Str(X_Reg_Cer) & "'"
            Case 5
                ' Delete wins: Exit Select skips the update and insert branches even if their
                ' flags are also set.
                If X_Delet Then
                    sSQL(5) = "DELETE DIR_GEN WHERE ID_DIR = " & X_Id_Dir
                    Exit Select
                End If
                If X_Modif Then
                    sSQL(5) = "UPDATE DIR_GEN SET "
                    ' The indices into X_Update_S are not in column order; for example CAP_RES
                    ' takes index 12, while PROV_RES_SIG takes index 2.
                    sSQL(5) = sSQL(5) & "OPER = '" & Sql_Str(X_Update_S(0)) & "',"
                    sSQL(5) = sSQL(5) & "M_F = '" & Sql_Str(X_Update_S(1)) & "',"
                    sSQL(5) = sSQL(5) & "CAP_RES = '" & Sql_Str(X_Update_S(12)) & "',"
                    sSQL(5) = sSQL(5) & "PROV_RES_SIG = '" & Sql_Str(X_Update_S(2)) & "',"
                    sSQL(5) = sSQL(5) & "REG_RES_SIG = '" & Sql_Str(X_Update_S(4)) & "',"
                    sSQL(5) = sSQL(5) & "COUNTRY_RES = '" & Sql_Str(X_Update_S(6)) & "',"
                    sSQL(5) = sSQL(5) & "CAP_RTX_WD = '" & Sql_Str(X_Update_S(13)) & "',"
                    sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD = '" & Sql_Str(X_Update_S(3)) & "',"
                    sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD = '" & Sql_Str(X_Update_S(5)) & "',"
                    sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD = '" & Sql_Str(X_Update_S(7)) & "',"
                    sSQL(5) = sSQL(5) & "ITA_ESTERO = '" & Sql_Str(X_Update_S(16)) & "',"
                    sSQL(5) = sSQL(5) & "ABIL_NAZ = '" & Sql_Str(X_Update_S(18)) & "',"
                    sSQL(5) = sSQL(5) & "ABIL_ITA = '" & Sql_Str(X_Update_S(19)) & "',"
                    sSQL(5) = sSQL(5) & "ABIL_WD = '" & Sql_Str(X_Update_S(20)) & "',"
                    sSQL(5) = sSQL(5) & "ABIL_AWC = '" & Sql_Str(X_Update_S(21)) & "',"
                    sSQL(5) = sSQL(5) & "ABIL_SOSPESA = '" & Sql_Str(X_Update_S(22)) & "',"
                    sSQL(5) = sSQL(5) & "AT_NOAT = '" & Sql_Str(X_Update_S(24)) & "',"
                    sSQL(5) = sSQL(5) & "E_MAIL_1 = '" & Sql_Str(X_Update_S(14)) & "',"
                    sSQL(5) = sSQL(5) & "E_MAIL_2 = '" & Sql_Str(X_Update_S(15)) & "',"
                    sSQL(5) = sSQL(5) & "STAZ_ONOR = '" & Sql_Str(X_Update_S(10)) & "',"
                    sSQL(5) = sSQL(5) & "ITU_ZON = '" & Sql_Str(X_Update_S(25)) & "',"
                    ' CInt throws InvalidCastException if X_Update_S(26) is not numeric, so the
                    ' statement is never built.
                    sSQL(5) = sSQL(5) & "YEAR_OLD = " & CInt(X_Update_S(26)) & ","
                    sSQL(5) = sSQL(5) & "ANNO_VAL = '" & Sql_Str(X_Update_S(23)) & "',"
                    sSQL(5) = sSQL(5) & "CQ_ZONE = '" & Sql_Str(X_Update_S(30)) & "',"
                    sSQL(5) = sSQL(5) & "AT_CONT = '" & Sql_Str(X_Update_S(28)) & "',"
                    sSQL(5) = sSQL(5) & "CONT_DESC = '" & Sql_Str(X_Update_S(29)) & "' "
                    sSQL(5) = sSQL(5) & "WHERE ID_DIR = " & X_Id_Dir
                End If
                ' If X_Modif and X_Insert are both True, this INSERT replaces the UPDATE just
                ' built. If none of the three flags is set, slot 5 keeps its old text.
                If X_Insert Then
                    sSQL(5) = "INSERT INTO DIR_GEN ("
                    sSQL(5) = sSQL(5) & "CALL,"
                    sSQL(5) = sSQL(5) & "CLUB,"
                    sSQL(5) = sSQL(5) & "PREFIX,"
                    sSQL(5) = sSQL(5) & "UNIT,"
                    sSQL(5) = sSQL(5) & "OPER,"
                    sSQL(5) = sSQL(5) & "M_F,"
                    sSQL(5) = sSQL(5) & "CAP_RES,"
                    sSQL(5) = sSQL(5) & "PROV_RES_SIG,"
                    sSQL(5) = sSQL(5) & "REG_RES_SIG,"
                    sSQL(5) = sSQL(5) & "COUNTRY_RES,"
                    sSQL(5) = sSQL(5) & "CAP_RTX_NAZ,"
                    sSQL(5) = sSQL(5) & "PROV_RTX_SIG_NAZ,"
                    sSQL(5) = sSQL(5) & "REG_RTX_SIG_NAZ,"
                    sSQL(5) = sSQL(5) & "COUNTRY_RTX_NAZ,"
                    sSQL(5) = sSQL(5) & "CAP_RTX_ITA,"
                    sSQL(5) = sSQL(5) & "PROV_RTX_SIG_IT,"
                    sSQL(5) = sSQL(5) & "REG_RTX_SIG_IT,"
                    sSQL(5) = sSQL(5) & "COUNTRY_RTX_IT,"
                    sSQL(5) = sSQL(5) & "CAP_RTX_WD,"
                    sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD,"
                    sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD,"
                    sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD,"
                    sSQL(5) = sSQL(5) & "CAP_RTX_AWC,"
                    sSQL(5) = sSQL(5) & "PROV_RTX_SIG_AWC,"
                    sSQL(5) = sSQL(5) & "REG_RTX_SIG_AWC,"
                    sSQL(5) = sSQL(5) & "COUNTRY_RTX_AWC,"
                    sSQL(5) = sSQL(5) & "ITA_ESTERO,"
                    sSQL(5) = sSQL(5) & "ABIL_NAZ,"
                    sSQL(5) = sSQL(5) & "ABIL_ITA,"
                    sSQL(5) = sSQL(5) & "ABIL_WD,"
                    sSQL(5) = sSQL(5) & "ABIL_AWC,"
                    sSQL(5) = sSQL(5) & "ABIL_SOSPESA,"
                    sSQL(5) = sSQL(5) & "AT_NOAT,"
                    sSQL(5) = sSQL(5) & "E_MAIL_1,"
                    sSQL(5) = sSQL(5) & "E_MAIL_2,"
                    sSQL(5) = sSQL(5) & "STAZ_ONOR,"
                    sSQL(5) = sSQL(5) & "PRIMI_20_NAZ,"
                    sSQL(5) = sSQL(5) & "PRIMI_20_ITA,"
                    sSQL(5) = sSQL(5) & "ANNO_VAL,"
                    sSQL(5) = sSQL(5) & "CQ_ZONE,"
                    sSQL(5) = sSQL(5) & "AT_CONT,"
                    sSQL(5) = sSQL(5) & "CONT_DESC,"
                    sSQL(5) = sSQL(5) & "PREF_RTX_NAZ,"
                    sSQL(5) = sSQL(5) & "PREF_RTX_ITA,"
                    sSQL(5) = sSQL(5) & "PREF_RTX_WD,"
                    sSQL(5) = sSQL(5) & "PREF_RTX_AWC,"
                    sSQL(5) = sSQL(5) & "ITU_ZON,"
                    sSQL(5) = sSQL(5) & "YEAR_OLD"
                    sSQL(5) = sSQL(5) & ") VALUES ("
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(Trim(lbl_Call_M2.Text)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(Trim(txt_Club_I.Text)) & "',"
                    ' Prefix and unit go in as bare integers; non-numeric text in either box makes
                    ' CInt throw.
                    sSQL(5) = sSQL(5) & CInt(txt_Pref_I.Text) & ","
                    sSQL(5) = sSQL(5) & CInt(txt_Uni_I.Text) & ","
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(0)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(1)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(12)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(2)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(4)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(6)) & "',"
                    ' The same four values, X_Insert_S indices 13, 3, 5 and 7, fill each of the
                    ' NAZ, IT, WD and AWC column groups in turn.
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(7)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(7)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(7)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(7)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(16)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(18)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(19)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(20)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(21)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(22)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(24)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(14)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(15)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(10)) & "',"
                    ' PRIMI_20_NAZ and PRIMI_20_ITA always start as 'N' on insert.
                    sSQL(5) = sSQL(5) & "'N',"
                    sSQL(5) = sSQL(5) & "'N',"
                    ' ANNO_VAL is written here as an integer literal, so X_Insert_S(23) must hold
                    ' digits.
                    sSQL(5) = sSQL(5) & CInt(X_Insert_S(23)) & ","
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(30)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(28)) & "',"
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(29)) & "',"
                    ' All four PREF_RTX columns take the prefix typed in txt_Pref_I.
                    sSQL(5) = sSQL(5) & CInt(txt_Pref_I.Text) & ","
                    sSQL(5) = sSQL(5) & CInt(txt_Pref_I.Text) & ","
                    sSQL(5) = sSQL(5) & CInt(txt_Pref_I.Text) & ","
                    sSQL(5) = sSQL(5) & CInt(txt_Pref_I.Text) & ","
                    sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(25)) & "',"
                    sSQL(5) = sSQL(5) & CInt(X_Insert_S(26)) & ")"
                End If
            Case 6
                ' Counts DIR_GEN rows sharing the typed prefix under the alias X_AT; CInt again
                ' requires numeric text.
                sSQL(6) = "SELECT COUNT(*) AS X_AT FROM DIR_GEN WHERE PREFIX = " & CInt(txt_Pref_I.Text)
            Case 7
                ' Marks the LOG_WD rows for the callsign shown in lbl_Call_M2 that belong to the
                ' current user and log year.
                sSQL(7) = "UPDATE LOG_WD  SET COL_ANN = 'Y', "
                sSQL(7) = sSQL(7) & "DATA_ANN = '" & X_Dat_Utc & "',"
                sSQL(7) = sSQL(7) & "COD_MOD = 'DCA' "
                sSQL(7) = sSQL(7) & "WHERE CALL_COL = '" & Sql_Str(Trim(lbl_Call_M2.Text)) & "' "
                sSQL(7) = sSQL(7) & "AND CALL_USER = '" & X_Call_Use & "' "
                sSQL(7) = sSQL(7) & "AND ANNO_LOG =" & X_Anno_Use
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                ' The coordinates are placed in the text unquoted, so they must already be
                ' numeric.
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & ", "
                sSQL(11) = sSQL(11) & "FORM_NAME = '" & Me.Name & "' "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
            Case 12
                sSQL(12) = "SELECT * FROM PROV_ITA "
                ' The province list leaves out the codes IE and MA and is sorted by code.
                sSQL(12) = sSQL(12) & "WHERE PROV_SIG <> 'IE' "
                sSQL(12) = sSQL(12) & "AND PROV_SIG <> 'MA' "
                sSQL(12) = sSQL(12) & "ORDER BY PROV_SIG"
            Case 13
                sSQL(13) = "SELECT * FROM COUNTRY WHERE PREFIX = " & X_Pref_C
            Case 14
                ' Only countries with PREF_DEL = 'N' are listed, in prefix order.
                sSQL(14) = "SELECT PREFIX,COUNTRY_NAME FROM COUNTRY WHERE PREF_DEL = 'N' ORDER BY PREFIX"
            Case 15
                sSQL(15) = "SELECT * FROM NOMI_OPER "
                sSQL(15) = sSQL(15) & "WHERE NAME = '" & Sql_Str(Trim(X_Nome)) & "'"
        End Select
    End Sub
    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal: it's becomes
    ''' it''s. Nothing becomes an empty string, so the quotes around it still pair up.
    ''' </summary>
    Private Function Sql_Str(ByVal X_Val As String) As String
        If X_Val Is Nothing Then
            Return ""
        End If
        Return X_Val.Replace("'", "''")
    End Function
    Private Sub Carica_Cmb()
        Crea_sSQL(12)
        Dim X_Pref As String = ""
        Dim rEle As SqlCeDataReader
        Dim rSta As SqlCeDataReader
        Dim Anno As Integer
        Crea_sSQL(12)
        cmd = New SqlCeCommand(sSQL(12), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        rEle = cmd.ExecuteReader
        Do While rEle.Read
            X_Pref = rEle("PROV_SIG").ToString
            ' Both province combos get the same list, one item per PROV_SIG row.
            cmb_Pvre.Items.Add(X_Pref)
            cmb_Pvrt.Items.Add(X_Pref)
        Loop
        con_D.Close()
        ' The country combo starts with a three-space entry, placed before the prefixes.
        X_Pref = "   "
        cmb_Country_I.Items.Add(X_Pref)
        Crea_sSQL(14)
        cmd = New SqlCeCommand(sSQL(14), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        rSta = cmd.ExecuteReader
        Do While rSta.Read
            X_Pref = rSta("PREFIX").ToString
            cmb_Country_I.Items.Add(X_Pref)
        Loop
        con_D.Close()
        ' Only the years combo is cleared; the province and country combos are appended to, so a
        ' second call adds every item again.
        cmb_Anni.Items.Clear()
        Anno = X_Year_Utc
        ' Lists years downward from X_Year_Utc to 1978 inclusive, which is X_Year_Utc − 1977
        ' entries; if X_Year_Utc is below 1978, the list stays empty.
        Do While Anno >= 1978
            ' Str puts a leading space before a non-negative number, and Trim removes it.
            cmb_Anni.Items.Add(Trim(Str(Anno)))
            Anno = Anno - 1
        Loop
    End Sub
    Private Sub Carica_Cmb_Zone()
        ' Fills the CQ and ITU zone combos from the COUNTRY row whose PREFIX equals X_Pref_C,
        ' which must be set before the call.
        Dim rSta As SqlCeDataReader
        Dim X_Zone() As String
        Dim X_Zona As String
        Dim X_Cq As String = ""
        Dim X_It As String = ""
        Dim X_Itu() As String
        Dim X_Itu_Z As String
        cmb_Zon.Items.Clear()
        cmb_Itu.Items.Clear()
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        rSta = cmd.ExecuteReader
        ' Only the last matching row's zone strings are kept; with no match both stay empty and
        ' each combo gets one empty item.
        Do While rSta.Read
            X_Cq = rSta("ZONE_CQ").ToString
            X_It = rSta("ITU_ZONE").ToString
        Loop
        con_D.Close()
        ' InStr returns the comma's position, and any non-zero value counts as True. For "14,15"
        ' the combo gets "14" and "15". Split does not trim, so "14, 15" gives " 15".
        If InStr(X_Cq, ",") Then
            X_Zone = X_Cq.Split(",")
            For Each X_Zona In X_Zone
                cmb_Zon.Items.Add(X_Zona)
            Next
        Else
            cmb_Zon.Items.Add(X_Cq)
        End If
        If InStr(X_It, ",") Then
            X_Itu = X_It.Split(",")
            For Each X_Itu_Z In X_Itu
                cmb_Itu.Items.Add(X_Itu_Z)
            Next
        Else
            cmb_Itu.Items.Add(X_It)
        End If
    End Sub
    Private Sub Controllo_Mod_Ins()
    End Sub
    Private Sub Controllo_Errori()
        ' Resets the result first. The checks then run in a fixed order, and the first failure
        ' sets its code and returns, so only one error is reported at a time.
        X_Err_Num = 0
        X_error = False
        If txt_Oper_I.TextLength < 2 Then
            X_Err_Num = 1
            X_error = True
            Exit Sub
        End If
        ' The comparison is case sensitive, so a lowercase m or f fails with code 2.
        If txt_Gen_I.Text <> "M" And txt_Gen_I.Text <> "F" Then
            X_Err_Num = 2
            X_error = True
            Exit Sub
        End If
        If txt_Ita_Est_I.Text <> "N" And txt_Ita_Est_I.Text <> "Y" Then
            X_Err_Num = 3
            X_error = True
            Exit Sub
        End If
        If txt_Oper_I.TextLength < 2 Then
            X_Err_Num = 1
            X_error = True
            Exit Sub
        End If
        ' CInt throws on empty or non-numeric prefix text instead of returning an error code.
        Dim X_Pref As Integer = CInt(txt_Pref_I.Text)
        ' For these five prefixes both province combos must have a selection (codes 4 and 5);
        ' other prefixes skip both checks.
        If X_Pref = 1 Or X_Pref = 15 Or X_Pref = 36 Or X_Pref = 138 Or X_Pref = 165 Then
            If cmb_Pvre.Text = "" Then
                X_error = True
                X_Err_Num = 4
                Exit Sub
            End If
            If cmb_Pvrt.Text = "" Then
                X_error = True
                X_Err_Num = 5
                Exit Sub
            End If
        End If
        If cmb_Country_I.Text = "" Then
            X_error = True
            X_Err_Num = 6
            Exit Sub
        End If
        If cmb_Zon.Text = "" Then
            X_error = True
            X_Err_Num = 7
            Exit Sub
        End If
        If cmb_Anni.Text = "" Then
            X_error = True
            X_Err_Num = 8
            Exit Sub
        End If
        ' Different e-mail fields set code 12 and stop the checks, but X_error stays False, and
        ' the honorary-station step below does not run.
        If txt_Ema_1_I.Text <> txt_Ema_2_I.Text Then
            X_Err_Num = 12
            Exit Sub
        End If
        ' Only an empty lbl_Onor is derived. It defaults to N and becomes Y for club AT with a
        ' unit from 2001 to 2999; for example unit 2500 gives Y and unit 3000 gives N.
        If lbl_Onor.Text = "" Then
            lbl_Onor.Text = "N"
            If txt_Club_I.Text = "AT" Then
                If CInt(txt_Uni_I.Text) > 2000 And CInt(txt_Uni_I.Text) < 3000 Then
                    lbl_Onor.Text = "Y"
                    Exit Sub
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets five Y/N flags from the prefix, club, ita_estero and staz_onor values and copies them
    ''' to labels. Prefixes are compared as text, so "036" does not match "36".
    ''' </summary>
    Private Sub Assegna_Abilitazioni(ByVal X_p As String, ByVal X_c As String, ByVal X_u As String, ByVal X_i As String, ByVal X_o As String)
        'X_p = prefisso
        'X_c = club
        'X_u = unit
        'X_i = ita_estero
        'X_o = staz_onor
        X_Abil(0) = "N"
        ' Defaults are N for slots 0, 1, 2 and 4, and Y for slot 3, which is the WD flag.
        X_Abil(1) = "N"
        X_Abil(2) = "N"
        X_Abil(3) = "Y"
        X_Abil(4) = "N"
        If X_c = "AT" Then
            X_Abil(0) = "N"
            X_Abil(2) = "N"
            X_Abil(3) = "Y"
            X_Abil(4) = "N"
            ' For club AT these prefixes turn on both the national and Italian flags (slots 1 and
            ' 2).
            If X_p = "1" Or X_p = "36" Or X_p = "138" Or X_p = "165" Then
                X_Abil(1) = "Y"
                X_Abil(2) = "Y"
            End If
            ' Prefix 15 gets the same flags only when the residence province combo reads TI.
            If X_p = "15" And cmb_Pvre.Text = "TI" Then
                X_Abil(1) = "Y"
                X_Abil(2) = "Y"
            End If
            ' Later checks override earlier ones. With club AT, prefix 36 and X_i = Y, slot 1 is
            ' turned off again, giving slots 1–3 = N, Y, Y.
            If X_i = "Y" Then
                X_Abil(1) = "N"
                X_Abil(2) = "Y"
            End If
            ' An honorary station ends with slots 1 to 4 all N, whatever was set above; slot 0 is
            ' already N.
            If X_o = "Y" Then
                X_Abil(1) = "N"
                X_Abil(2) = "N"
                X_Abil(3) = "N"
                X_Abil(4) = "N"
            End If
        Else
            ' Outside club AT these prefixes get only the Italian flag, and so does X_i = "IE".
            If X_p = "1" Or X_p = "36" Or X_p = "138" Or X_p = "165" Then
                X_Abil(1) = "N"
                X_Abil(2) = "Y"
            End If
            If X_i = "IE" Then
                X_Abil(1) = "N"
                X_Abil(2) = "Y"
            End If
        End If
        ' The labels hold the result: lbl_Naz is slot 1, lbl_Ita is slot 2, lbl_Wd is slot 3,
        ' lbl_Awc is slot 4 and lbl_As is slot 0.
        lbl_Naz.Text = X_Abil(1)
        lbl_Ita.Text = X_Abil(2)
        lbl_Wd.Text = X_Abil(3)
        lbl_Awc.Text = X_Abil(4)
        lbl_As.Text = X_Abil(0)
    End Sub
End Class
