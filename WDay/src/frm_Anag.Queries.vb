' Builds SQL command text for the frm_Anag form and runs the lookups whose results fill its
' controls. Crea_sSQL writes one slot of the shared sSQL array, chosen by a selector. The text
' comes from form-level fields such as X_Anag, X_Update_S, X_Insert_S and X_Lbl_Call, so callers
' must set those fields before asking for a slot. The Legge_ readers each build their slot and
' load it into the shared cmd. They open con_D only if it is closed, read every row and close
' con_D again, then copy the values into labels or text boxes picked by their X_Sc argument.
' Assegna_Stringhe sets control captions from resource strings, using an offset from X_Lang_V.
Option Explicit On
Partial Public Class frm_Anag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote, so a value such as O'Neil becomes O''Neil and stays inside the
    ''' quoted literal that Crea_sSQL wraps around it. Crea_sSQL applies it to string values only;
    ''' numeric fields are concatenated as they are.
    ''' </summary>
    Private Function Sql_Str(ByVal X_Val As String) As String
        Return Replace(X_Val, "'", "''")
    End Function

    ''' <summary>
    ''' Rewrites only sSQL(X_Sc) and leaves the other slots as they are. The text reads form fields
    ''' at call time, so set them first. Selectors 9 and 19, and any value outside 0 to 19, build
    ''' nothing, so that slot keeps the text it held before.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Select Case X_Sc
            Case 0
                sSQL(0) = "SELECT * FROM PROV_ITA WHERE PROV_SIG = '" & Sql_Str(X_Prov_Cer) & "'"
            Case 1
                ' The trailing space lets the WHERE clauses below append directly. If X_Anag is
                ' not 1, 2 or 3, no WHERE is added and the query returns every DIR_GEN row.
                sSQL(1) = "SELECT * FROM DIR_GEN "
                Select Case X_Anag
                    Case 1
                        sSQL(1) = sSQL(1) & "WHERE CALL = '" & Sql_Str(X_St_Mod_Cer) & "' "
                    Case 2
                        sSQL(1) = sSQL(1) & "WHERE CALL = '" & Sql_Str(X_St_Mod_Cer) & "' "
                    Case 3
                        ' X_Anag 3 filters on X_first_Call, while 1 and 2 filter on X_St_Mod_Cer.
                        sSQL(1) = sSQL(1) & "WHERE CALL = '" & Sql_Str(X_first_Call) & "' "
                End Select
            Case 2
                ' Sets the user name from X_Insert_S(1) and the province from X_Insert_S(4) on the
                ' LOG_AWC row whose CALL_USER equals X_Call_Use.
                sSQL(2) = "UPDATE LOG_AWC SET "
                sSQL(2) = sSQL(2) & "NAME_USER = '" & Sql_Str(X_Insert_S(1)) & "',"
                sSQL(2) = sSQL(2) & "PROV_USER_SIG = '" & Sql_Str(X_Insert_S(4)) & "' "
                sSQL(2) = sSQL(2) & "WHERE CALL_USER = '" & Sql_Str(X_Call_Use) & "'"
            Case 3
                sSQL(3) = "SELECT * FROM PROV_ITA WHERE PROV_SIG = '" & Sql_Str(X_Reg_Cer) & "'"
            Case 4
                sSQL(4) = "SELECT * FROM REG_USER "
            Case 5
                ' X_Anag 1 and 3 always build the same UPDATE keyed by X_Lbl_Call. For 2 the
                ' result depends on the X_Insert and X_Modif flags. Any other value leaves sSQL(5)
                ' unchanged.
                Select Case X_Anag
                    Case 1
                        ' Columns do not map to X_Update_S in order. For example, CAP_RES reads
                        ' index 12 and COUNTRY_RES reads index 6. Indices 8, 9, 11, 17 and 22 are
                        ' not read by this statement.
                        sSQL(5) = "UPDATE DIR_GEN SET "
                        sSQL(5) = sSQL(5) & "OPER = '" & Sql_Str(X_Update_S(0)) & "',"
                        sSQL(5) = sSQL(5) & "M_F = '" & Sql_Str(X_Update_S(1)) & "',"
                        sSQL(5) = sSQL(5) & "PROV_RES_SIG = '" & Sql_Str(X_Update_S(2)) & "',"
                        sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD = '" & Sql_Str(X_Update_S(3)) & "',"
                        sSQL(5) = sSQL(5) & "REG_RES_SIG = '" & Sql_Str(X_Update_S(4)) & "',"
                        sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD = '" & Sql_Str(X_Update_S(5)) & "',"
                        sSQL(5) = sSQL(5) & "CAP_RES = '" & Sql_Str(X_Update_S(12)) & "',"
                        sSQL(5) = sSQL(5) & "CAP_RTX_WD = '" & Sql_Str(X_Update_S(13)) & "',"
                        sSQL(5) = sSQL(5) & "E_MAIL_1 = '" & Sql_Str(X_Update_S(14)) & "',"
                        sSQL(5) = sSQL(5) & "E_MAIL_2 = '" & Sql_Str(X_Update_S(15)) & "',"
                        sSQL(5) = sSQL(5) & "ITA_ESTERO = '" & Sql_Str(X_Update_S(16)) & "',"
                        sSQL(5) = sSQL(5) & "COUNTRY_RES = '" & Sql_Str(X_Update_S(6)) & "',"
                        sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD = '" & Sql_Str(X_Update_S(7)) & "',"
                        sSQL(5) = sSQL(5) & "STAZ_ONOR = '" & Sql_Str(X_Update_S(10)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_NAZ = '" & Sql_Str(X_Update_S(18)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_ITA = '" & Sql_Str(X_Update_S(19)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_WD = '" & Sql_Str(X_Update_S(20)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_AWC = '" & Sql_Str(X_Update_S(21)) & "',"
                        ' The last SET item has no comma, and its trailing space separates it from
                        ' the WHERE clause.
                        sSQL(5) = sSQL(5) & "ANNO_VAL = '" & Sql_Str(X_Update_S(23)) & "' "

                        sSQL(5) = sSQL(5) & "WHERE CALL = '" & Sql_Str(X_Lbl_Call) & "'"
                    Case 2 'INSERIMENTO()
                        ' Both flags are tested independently. If both are True, the UPDATE built
                        ' below replaces this INSERT. If neither is True, sSQL(5) keeps its
                        ' earlier text.
                        If X_Insert Then
                            ' The column list below has 42 names, and the VALUES list has 42
                            ' entries in the same order. Adding or moving a column means changing
                            ' both lists at the same position.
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
                            sSQL(5) = sSQL(5) & "CAP_RTX_ITA,"
                            sSQL(5) = sSQL(5) & "PROV_RTX_SIG_IT,"
                            sSQL(5) = sSQL(5) & "REG_RTX_SIG_IT,"
                            sSQL(5) = sSQL(5) & "COUNTRY_RES,"
                            sSQL(5) = sSQL(5) & "COUNTRY_RTX_IT,"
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

                            sSQL(5) = sSQL(5) & "CAP_RTX_NAZ,"
                            sSQL(5) = sSQL(5) & "PROV_RTX_SIG_NAZ,"
                            sSQL(5) = sSQL(5) & "REG_RTX_SIG_NAZ,"
                            sSQL(5) = sSQL(5) & "COUNTRY_RTX_NAZ,"
                            sSQL(5) = sSQL(5) & "PRIMI_20_NAZ,"
                            sSQL(5) = sSQL(5) & "PRIMI_20_ITA,"
                            sSQL(5) = sSQL(5) & "CAP_RTX_AWC,"
                            sSQL(5) = sSQL(5) & "PROV_RTX_SIG_AWC,"
                            sSQL(5) = sSQL(5) & "REG_RTX_SIG_AWC,"
                            sSQL(5) = sSQL(5) & "COUNTRY_RTX_AWC,"
                            sSQL(5) = sSQL(5) & "ANNO_VAL,"
                            sSQL(5) = sSQL(5) & "CAP_RTX_WD,"
                            sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD,"
                            sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD,"
                            sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD,"


                            sSQL(5) = sSQL(5) & "CQ_ZONE,"
                            sSQL(5) = sSQL(5) & "AT_CONT,"
                            ' The last column has no trailing comma because the closing ") VALUES
                            ' (" follows directly.
                            sSQL(5) = sSQL(5) & "CONT_DESC"

                            sSQL(5) = sSQL(5) & ") VALUES ("
                            ' CALL and CLUB come from X_Insert_S(26) and (27). PREFIX and UNIT on
                            ' the next two lines come from X_Insert_N(0) and (1) and are written
                            ' without quotes, as numeric literals.
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(26)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(27)) & "',"
                            sSQL(5) = sSQL(5) & "" & X_Insert_N(0) & ","
                            sSQL(5) = sSQL(5) & "" & X_Insert_N(1) & ","
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(0)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(1)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(12)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(2)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(4)) & "',"
                            ' CAP_RTX_ITA, PROV_RTX_SIG_IT and REG_RTX_SIG_IT take X_Insert_S(13),
                            ' (3) and (5). The NAZ, AWC and WD column groups further down reuse
                            ' the same three indices.
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                            ' COUNTRY_RES and COUNTRY_RTX_IT both take X_Insert_S(6).
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(6)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(6)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(16)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(18)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(19)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(20)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(21)) & "',"
                            ' ABIL_SOSPESA takes X_Insert_S(22) and AT_NOAT takes X_Insert_S(24).
                            ' Neither appears in the UPDATE branches.
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(22)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(24)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(14)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(15)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(10)) & "',"


                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(6)) & "',"
                            ' PRIMI_20_NAZ and PRIMI_20_ITA are always inserted as the fixed value
                            ' 'N'.
                            sSQL(5) = sSQL(5) & "'N',"
                            sSQL(5) = sSQL(5) & "'N',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(6)) & "',"
                            ' ANNO_VAL comes from X_Insert_N(5), unquoted, whereas the UPDATE
                            ' branches write it quoted from X_Update_S(23).
                            sSQL(5) = sSQL(5) & "" & X_Insert_N(5) & ","
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(13)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(3)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(5)) & "',"
                            ' COUNTRY_RTX_WD takes X_Insert_S(7), while the NAZ and AWC country
                            ' columns above take X_Insert_S(6).
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(7)) & "',"


                            ' CQ_ZONE, AT_CONT and CONT_DESC take X_Insert_S(28) to (30). The last
                            ' value has no comma before the closing parenthesis.
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(28)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(29)) & "',"
                            sSQL(5) = sSQL(5) & "'" & Sql_Str(X_Insert_S(30)) & "'"

                            sSQL(5) = sSQL(5) & ")"
                        End If

                        If X_Modif Then
                            ' This text is identical to the X_Anag 1 and 3 branches. Any change to
                            ' the column set must be repeated in all three places.
                            sSQL(5) = "UPDATE DIR_GEN SET "
                            sSQL(5) = sSQL(5) & "OPER = '" & Sql_Str(X_Update_S(0)) & "',"
                            sSQL(5) = sSQL(5) & "M_F = '" & Sql_Str(X_Update_S(1)) & "',"
                            sSQL(5) = sSQL(5) & "PROV_RES_SIG = '" & Sql_Str(X_Update_S(2)) & "',"
                            sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD = '" & Sql_Str(X_Update_S(3)) & "',"
                            sSQL(5) = sSQL(5) & "REG_RES_SIG = '" & Sql_Str(X_Update_S(4)) & "',"
                            sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD = '" & Sql_Str(X_Update_S(5)) & "',"
                            sSQL(5) = sSQL(5) & "CAP_RES = '" & Sql_Str(X_Update_S(12)) & "',"
                            sSQL(5) = sSQL(5) & "CAP_RTX_WD = '" & Sql_Str(X_Update_S(13)) & "',"
                            sSQL(5) = sSQL(5) & "E_MAIL_1 = '" & Sql_Str(X_Update_S(14)) & "',"
                            sSQL(5) = sSQL(5) & "E_MAIL_2 = '" & Sql_Str(X_Update_S(15)) & "',"
                            sSQL(5) = sSQL(5) & "ITA_ESTERO = '" & Sql_Str(X_Update_S(16)) & "',"
                            sSQL(5) = sSQL(5) & "COUNTRY_RES = '" & Sql_Str(X_Update_S(6)) & "',"
                            sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD = '" & Sql_Str(X_Update_S(7)) & "',"
                            sSQL(5) = sSQL(5) & "STAZ_ONOR = '" & Sql_Str(X_Update_S(10)) & "',"
                            sSQL(5) = sSQL(5) & "ABIL_NAZ = '" & Sql_Str(X_Update_S(18)) & "',"
                            sSQL(5) = sSQL(5) & "ABIL_ITA = '" & Sql_Str(X_Update_S(19)) & "',"
                            sSQL(5) = sSQL(5) & "ABIL_WD = '" & Sql_Str(X_Update_S(20)) & "',"
                            sSQL(5) = sSQL(5) & "ABIL_AWC = '" & Sql_Str(X_Update_S(21)) & "',"
                            sSQL(5) = sSQL(5) & "ANNO_VAL = '" & Sql_Str(X_Update_S(23)) & "' "
                            sSQL(5) = sSQL(5) & "WHERE CALL = '" & Sql_Str(X_Lbl_Call) & "'"
                        End If

                    Case 3
                        sSQL(5) = "UPDATE DIR_GEN SET "
                        sSQL(5) = sSQL(5) & "OPER = '" & Sql_Str(X_Update_S(0)) & "',"
                        sSQL(5) = sSQL(5) & "M_F = '" & Sql_Str(X_Update_S(1)) & "',"
                        sSQL(5) = sSQL(5) & "PROV_RES_SIG = '" & Sql_Str(X_Update_S(2)) & "',"
                        sSQL(5) = sSQL(5) & "PROV_RTX_SIG_WD = '" & Sql_Str(X_Update_S(3)) & "',"
                        sSQL(5) = sSQL(5) & "REG_RES_SIG = '" & Sql_Str(X_Update_S(4)) & "',"
                        sSQL(5) = sSQL(5) & "REG_RTX_SIG_WD = '" & Sql_Str(X_Update_S(5)) & "',"
                        sSQL(5) = sSQL(5) & "CAP_RES = '" & Sql_Str(X_Update_S(12)) & "',"
                        sSQL(5) = sSQL(5) & "CAP_RTX_WD = '" & Sql_Str(X_Update_S(13)) & "',"
                        sSQL(5) = sSQL(5) & "E_MAIL_1 = '" & Sql_Str(X_Update_S(14)) & "',"
                        sSQL(5) = sSQL(5) & "E_MAIL_2 = '" & Sql_Str(X_Update_S(15)) & "',"
                        sSQL(5) = sSQL(5) & "ITA_ESTERO = '" & Sql_Str(X_Update_S(16)) & "',"
                        sSQL(5) = sSQL(5) & "COUNTRY_RES = '" & Sql_Str(X_Update_S(6)) & "',"
                        sSQL(5) = sSQL(5) & "COUNTRY_RTX_WD = '" & Sql_Str(X_Update_S(7)) & "',"
                        sSQL(5) = sSQL(5) & "STAZ_ONOR = '" & Sql_Str(X_Update_S(10)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_NAZ = '" & Sql_Str(X_Update_S(18)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_ITA = '" & Sql_Str(X_Update_S(19)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_WD = '" & Sql_Str(X_Update_S(20)) & "',"
                        sSQL(5) = sSQL(5) & "ABIL_AWC = '" & Sql_Str(X_Update_S(21)) & "',"
                        sSQL(5) = sSQL(5) & "ANNO_VAL = '" & Sql_Str(X_Update_S(23)) & "' "
                        sSQL(5) = sSQL(5) & "WHERE CALL = '" & Sql_Str(X_Lbl_Call) & "'"
                End Select
            Case 6
                sSQL(6) = "SELECT * FROM DIR_GEN "
                ' Reads the call sign straight from the lbl_Call_M3 caption, trimmed, rather than
                ' from a form field.
                sSQL(6) = sSQL(6) & "WHERE CALL = '" & Sql_Str(Trim(lbl_Call_M3.Text)) & "'"
            Case 7
                sSQL(7) = "UPDATE REG_USER SET "
                ' Sets REG_USER.OPER to X_Insert_S(1) for the row whose CALL equals X_Call_Use.
                sSQL(7) = sSQL(7) & "OPER = '" & Sql_Str(X_Insert_S(1)) & "' "
                sSQL(7) = sSQL(7) & "WHERE CALL = '" & Sql_Str(X_Call_Use) & "'"
            Case 8
                sSQL(8) = "UPDATE ELENCO_LOG SET "
                sSQL(8) = sSQL(8) & "OPER_LOG = '" & Sql_Str(X_Insert_S(1)) & "' "
                sSQL(8) = sSQL(8) & "WHERE CALL_LOG = '" & Sql_Str(X_Call_Use) & "' "
                ' X_Anno_Use is appended unquoted as a number. Cases 16 and 18 do the same for
                ' their year columns.
                sSQL(8) = sSQL(8) & "AND YEAR_LOG = " & X_Anno_Use
            Case 9
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                ' X_Form_Num is appended unquoted. The query returns every POS_FORM row with that
                ' number, whatever its CONTEST_TIPO.
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                ' Stores X_Pos_Form_X and X_Pos_Form_Y, but only on the row for X_Form_Num whose
                ' CONTEST_TIPO is 3.
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

            Case 12
                sSQL(12) = "SELECT * FROM PROV_ITA "
                ' Lists every PROV_ITA row except the signs IE and MA, sorted by PROV_SIG.
                sSQL(12) = sSQL(12) & "WHERE PROV_SIG <> 'IE' "
                sSQL(12) = sSQL(12) & "AND PROV_SIG <> 'MA' "
                sSQL(12) = sSQL(12) & "ORDER BY PROV_SIG"
            Case 13
                ' X_Pref_C is compared unquoted as a number. Legge_Country reads this slot.
                sSQL(13) = "SELECT * FROM COUNTRY WHERE PREFIX = " & X_Pref_C
            Case 14
                ' Returns only PREFIX and COUNTRY_NAME, for countries whose PREF_DEL is 'N', in
                ' prefix order.
                sSQL(14) = "SELECT PREFIX,COUNTRY_NAME FROM COUNTRY WHERE PREF_DEL = 'N' ORDER BY PREFIX"
            Case 15
                sSQL(15) = "SELECT * FROM NOMI_OPER "
                ' X_Nome is trimmed before quoting, so leading and trailing spaces typed by the
                ' user do not stop a match. Legge_Nome reads this slot.
                sSQL(15) = sSQL(15) & "WHERE NAME = '" & Sql_Str(Trim(X_Nome)) & "'"


            Case 16
                sSQL(16) = "UPDATE LOG_WD SET "
                ' Writes X_Update_S(0) and X_Update_S(3) to the LOG_WD row matching the trimmed
                ' X_Lbl_Call and the year X_Anno_Use.
                sSQL(16) = sSQL(16) & "NAME_USER = '" & Sql_Str(X_Update_S(0)) & "',"
                sSQL(16) = sSQL(16) & "PROV_USER_SIG = '" & Sql_Str(X_Update_S(3)) & "' "
                sSQL(16) = sSQL(16) & "WHERE CALL_USER = '" & Sql_Str(Trim(X_Lbl_Call)) & "' "
                sSQL(16) = sSQL(16) & "AND ANNO_LOG = " & X_Anno_Use



            Case 17   'SCRITTURA REGISTRO UTENTE WDAY
                sSQL(17) = "UPDATE REG_USER SET "
                sSQL(17) = sSQL(17) & "OPER = '" & Sql_Str(X_Update_S(0)) & "'"


            Case 18 'SCRITTURA ARCHIVIO ELENCO_LOG
                sSQL(18) = "UPDATE ELENCO_LOG SET "
                ' Copies the operator, the province and region signs, and the country from
                ' X_Update_S into the ELENCO_LOG row for the trimmed X_Lbl_Call and X_Anno_Use. It
                ' uses the same indices as the DIR_GEN update.
                sSQL(18) = sSQL(18) & "OPER_LOG = '" & Sql_Str(X_Update_S(0)) & "',"
                sSQL(18) = sSQL(18) & "PV_RES_SIG = '" & Sql_Str(X_Update_S(2)) & "',"
                sSQL(18) = sSQL(18) & "PV_RTX_SIG = '" & Sql_Str(X_Update_S(3)) & "',"
                sSQL(18) = sSQL(18) & "REG_RES_SIG = '" & Sql_Str(X_Update_S(4)) & "',"
                sSQL(18) = sSQL(18) & "REG_RTX_SIG = '" & Sql_Str(X_Update_S(5)) & "',"

                sSQL(18) = sSQL(18) & "COUNTRY_RTX = '" & Sql_Str(X_Update_S(7)) & "' "
                sSQL(18) = sSQL(18) & "WHERE CALL_LOG = '" & Sql_Str(Trim(X_Lbl_Call)) & "' "
                sSQL(18) = sSQL(18) & "AND YEAR_LOG = " & X_Anno_Use
            Case 19

        End Select

    End Sub

    ''' <summary>
    ''' Each resource key is "String" plus a base number plus X_Lang_V. Str returns a positive
    ''' number with a leading space, which Trim removes. For example, base 181 with X_Lang_V = 1
    ''' gives "String182". Controls that share a base show the same text.
    ''' </summary>
    Private Sub Assegna_Stringhe()
        Dim myResources As System.Resources.ResourceManager = My.Resources.ResourceManager
        Me.Text = myResources.GetString("String" & Trim(Str(181 + X_Lang_V)))
        lbl_Call.Text = myResources.GetString("String" & Trim(Str(98 + X_Lang_V)))
        lbl_Op.Text = myResources.GetString("String" & Trim(Str(33 + X_Lang_V)))
        ' lbl_Abi is assigned again further down, and that later text from base 338 is the one
        ' that remains.
        lbl_Abi.Text = myResources.GetString("String" & Trim(Str(201 + X_Lang_V)))
        lbl_Avvi_I.Text = myResources.GetString("String" & Trim(Str(237 + X_Lang_V)))
        lbl_Avv_An.Text = myResources.GetString("String" & Trim(Str(237 + X_Lang_V)))
        lbl_Avv_Mu.Text = myResources.GetString("String" & Trim(Str(237 + X_Lang_V)))
        lbl_Op_Mu.Text = myResources.GetString("String" & Trim(Str(33 + X_Lang_V)))
        ' The word "Country " is fixed text, placed before the resource string for every language.
        lbl_Cr.Text = "Country " & myResources.GetString("String" & Trim(Str(317 + X_Lang_V)))
        lbl_Cr1.Text = "Country " & myResources.GetString("String" & Trim(Str(317 + X_Lang_V)))
        lbl_Cr2.Text = "Country " & myResources.GetString("String" & Trim(Str(317 + X_Lang_V)))
        lbl_Abi.Text = myResources.GetString("String" & Trim(Str(338 + X_Lang_V)))
        lbl_Abi1.Text = myResources.GetString("String" & Trim(Str(338 + X_Lang_V)))
        lbl_Abi2.Text = myResources.GetString("String" & Trim(Str(338 + X_Lang_V)))
        ' The keyboard hint "  Ctrl + O" is appended after the localized caption.
        btn_oper_I.Text = myResources.GetString("String" & Trim(Str(33 + X_Lang_V))) & "  Ctrl + O"

    End Sub

    ''' <summary>
    ''' Looks up CODE_NAME for X_Nome through slot 15 and shows it in the text box picked by X_Sc:
    ''' 1, 2 or 3. With no matching row the text box is set to an empty string. Any other X_Sc runs
    ''' the query but changes no control.
    ''' </summary>
    Private Sub Legge_Nome(ByVal X_Sc As Integer)
        Dim X_Code_Name As String = ""
        Dim readerD As SqlServerCe.SqlCeDataReader
        Crea_sSQL(15)
        ' cmd is the form-level command shared with the other readers, so each call replaces
        ' whatever command it held.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(15), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerD = cmd.ExecuteReader()
        ' Each row overwrites X_Code_Name, so with duplicate names only the last row's CODE_NAME is
        ' kept.
        While readerD.Read()
            X_Code_Name = readerD("CODE_NAME").ToString
        End While
        ' con_D is closed here even if it was already open before the call.
        con_D.Close()
        Select Case X_Sc
            Case 1
                txt_Gen.Text = X_Code_Name
            Case 2
                txt_Gen_I.Text = X_Code_Name
            Case 3
                txt_Gen_U.Text = X_Code_Name
        End Select
    End Sub

    ''' <summary>
    ''' Runs slot 15's sibling, slot 13, for X_Pref_C and keeps the last returned row's country
    ''' name, CQ zone, contest code and description. Each starts as an empty string, so with no row
    ''' the chosen controls are cleared.
    ''' </summary>
    Private Sub Legge_Country(ByVal X_Sc As Integer)
        Dim X_Country As String = ""
        Dim X_Zon As String = ""
        Dim X_Cont As String = ""
        Dim X_Des_Cnt As String = ""
        Dim readerD As SqlServerCe.SqlCeDataReader
        Crea_sSQL(13)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(13), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerD = cmd.ExecuteReader()
        While readerD.Read()
            X_Country = readerD("COUNTRY_NAME").ToString
            X_Zon = readerD("CQ_ZON_DEF").ToString
            X_Cont = readerD("CONT_AT").ToString
            X_Des_Cnt = readerD("DESC_CON").ToString
        End While
        con_D.Close()
        ' X_Sc 1 writes only the country name, into a label chosen by X_Anag. X_Sc 2 fills both
        ' the residence and transmission country labels, plus the contest labels and the zone
        ' combo.
        Select Case X_Sc
            Case 1
                Select Case X_Anag
                    Case 1
                        lbl_Countr_Rtx_U.Text = X_Country
                    Case 2
                        lbl_Coun_Rtx_I.Text = X_Country
                    Case 3
                        lbl_Coun_Rt_Us.Text = X_Country
                End Select
            Case 2
                lbl_Coun_Res_I.Text = X_Country
                lbl_Coun_Rtx_I.Text = X_Country
                lbl_Sig_Con.Text = X_Cont
                lbl_Desc_Con.Text = X_Des_Cnt
                cmb_Zon.Text = X_Zon
        End Select

    End Sub

    Private Sub Legge_Prov_Ita(ByVal X_Sc As Integer)

        Select Case X_Sc
            Case 1

        End Select

    End Sub

    ''' <summary>
    ''' Reads slot 3, which matches PROV_SIG against X_Reg_Cer, and writes REG_SIG into one of six
    ''' labels chosen by X_Sc. Unlike Legge_Nome, a query with no rows leaves the label's earlier
    ''' text in place.
    ''' </summary>
    Private Sub Legge_Region(ByVal X_Sc As Integer)
        Dim readerD As SqlServerCe.SqlCeDataReader

        Crea_sSQL(3)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(3), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        readerD = cmd.ExecuteReader()
        ' Each row overwrites the same label, so if several rows match, the last REG_SIG read is
        ' the one displayed.
        While readerD.Read()
            Select Case X_Sc
                Case 1
                    lbl_Re_Re.Text = readerD("REG_SIG").ToString
                Case 2
                    lbl_Re_Tx.Text = readerD("REG_SIG").ToString
                Case 3
                    lbl_Reg_Re_I.Text = readerD("REG_SIG").ToString
                Case 4
                    lbl_Reg_Rt_I.Text = readerD("REG_SIG").ToString
                Case 5
                    lbl_Reg_Re_Us.Text = readerD("REG_SIG").ToString
                Case 6
                    lbl_Reg_Rt_Us.Text = readerD("REG_SIG").ToString
            End Select
        End While
        con_D.Close()
    End Sub
End Class
