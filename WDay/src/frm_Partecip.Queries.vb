' Builds the SQL text this form needs and fills the form's text from localized resources.
' Crea_sSQL writes one statement into the slot of the shared sSQL array that matches its selector,
' and nothing here runs it. The statements list DIR_GEN participants, read and update the saved
' position of a form in POS_FORM, and read AGG_STATUS. The participant search (slot 1) is built
' from the text boxes and from form state: X_Val_Cer picks which fields take part, X_Like_A and
' X_Like_B pick the match style, X_Ma_Mp and X_Ma_Mu give the comparison operators, and X_Select
' with X_Rdb adds an extra condition. Assegna_Stringhe loads captions by resource number, offset
' by the language value X_Lang_V.
Imports System.Data.SqlServerCe
Imports System.Math
Partial Public Class frm_Partecip
    Inherits System.Windows.Forms.Form

    '
    ' Crea caricamento DataGrid
    '
    Private Sub Crea_sSQL(ByVal X_Sc As Int32)
        ' Builds the statement for selector X_Sc and stores it only in sSQL(X_Sc). Selectors 0, 1,
        ' 2, 10, 11 and 12 are handled, and any other value leaves the array unchanged. X_Int_1
        ' holds numeric filter values and X_Str_1 holds text filter values.
        Dim X_Int_1 As Int32
        ' Reused by every text condition, so each step reads it again from its own text box right
        ' before use.
        Dim X_Str_1 As String
        '
        Select Case X_Sc
            '
            Case 0
                '
                sSQL(0) = "SELECT CALL,OPER,M_F,PROV_RTX_SIG_WD,REG_RTX_SIG_WD,COUNTRY_RTX_WD,"
                ' Selector 0 lists every DIR_GEN row with a positive UNIT, sorted by CLUB, then
                ' PREFIX, then UNIT.
                sSQL(0) = sSQL(0) & "ABIL_WD,ABIL_SOSPESA,ITA_ESTERO,STAZ_ONOR,CQ_ZONE,ITU_ZON,AT_CONT,CONT_DESC,YEAR_OLD,"
                sSQL(0) = sSQL(0) & "PREFIX,CLUB,UNIT,ABIL_WD,ABIL_SOSPESA FROM DIR_GEN "
                sSQL(0) = sSQL(0) & "WHERE UNIT > 0 "
                sSQL(0) = sSQL(0) & "ORDER BY CLUB,PREFIX,UNIT"
            ' Selector 1 is the filtered search. It starts from the same column list as selector
            ' 0, adds the conditions chosen by X_Val_Cer and the radio filter, and sorts by PREFIX
            ' first instead of CLUB.
            Case 1
                sSQL(1) = "SELECT CALL,OPER,M_F,PROV_RTX_SIG_WD,REG_RTX_SIG_WD,COUNTRY_RTX_WD,"
                sSQL(1) = sSQL(1) & "ABIL_WD,ABIL_SOSPESA,ITA_ESTERO,STAZ_ONOR,CQ_ZONE,ITU_ZON,AT_CONT,CONT_DESC,YEAR_OLD,"
                sSQL(1) = sSQL(1) & "PREFIX,CLUB,UNIT,ABIL_WD,ABIL_SOSPESA  FROM DIR_GEN "
                ' Each X_Val_Cer value stands for one mix of the PREFIX, CLUB, UNIT and OPER
                ' fields. Values 1 to 15 each open the WHERE clause with their first field, and
                ' each later field is joined with AND.
                Select Case X_Val_Cer
                    Case 1
                        ' Assigning the trimmed text to an Int32 converts it to a number, so only
                        ' digits reach the numeric condition. Text that cannot be read as a number
                        ' makes the assignment fail before anything is added.
                        X_Int_1 = Trim(txt_Pref.Text)
                        ' X_Ma_Mp is written between the column name and the number as the
                        ' comparison operator. For example, with "=" and a prefix of 5 the text
                        ' becomes "WHERE PREFIX =5 ".
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        ' Single quotes are doubled so that a value such as O'NEIL stays inside
                        ' its SQL string literal as 'O''NEIL'.
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        ' The four flag tests cover every pair exactly once. A alone adds a
                        ' leading wildcard, so the value must end the field. B alone adds a
                        ' trailing wildcard, so the value must start it. Both together mean
                        ' "contains", and neither means an exact match. For example, club "ARI"
                        ' with only A set gives "CLUB LIKE '%ARI'".
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB = '" & X_Str_1 & "' "
                        End If
                        ' The UNIT value goes through the same numeric conversion as the prefix,
                        ' and X_Ma_Mu supplies its own operator.
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                        ' The operator name is quoted and matched with the same wildcard rules as
                        ' the club.
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' PREFIX, CLUB and UNIT, with no operator condition.
                    Case 2
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB = '" & X_Str_1 & "' "
                        End If
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                    ' PREFIX and CLUB only.
                    Case 3
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB = '" & X_Str_1 & "' "
                        End If
                    ' PREFIX and OPER only.
                    Case 4
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' PREFIX, UNIT and OPER.
                    Case 5
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' PREFIX, CLUB and OPER.
                    Case 6
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND CLUB = '" & X_Str_1 & "' "
                        End If
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' Without a prefix, the club condition has to open the clause with WHERE. The
                    ' UNIT and OPER conditions that follow join with AND.
                    Case 7
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB = '" & X_Str_1 & "' "
                        End If
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' CLUB and UNIT.
                    Case 8
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB = '" & X_Str_1 & "' "
                        End If
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                    ' CLUB and OPER.
                    Case 9
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB = '" & X_Str_1 & "' "
                        End If
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' UNIT opens the clause, and OPER follows.
                    Case 10
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "WHERE UNIT " & X_Ma_Mu & X_Int_1 & " "
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "AND OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "AND OPER = '" & X_Str_1 & "' "
                        End If
                    ' Prefix alone.
                    Case 11
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                    ' Club alone, opening the clause with WHERE.
                    Case 12
                        X_Str_1 = Replace(Trim(txt_Club.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE CLUB = '" & X_Str_1 & "' "
                        End If
                    ' Unit alone.
                    Case 13
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "WHERE UNIT " & X_Ma_Mu & X_Int_1 & " "
                    ' Operator alone.
                    Case 14
                        X_Str_1 = Replace(Trim(txt_Ope_P.Text), "'", "''")
                        If X_Like_A = True And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE OPER LIKE '%" & X_Str_1 & "' "
                        End If
                        If X_Like_B = True And X_Like_A = False Then
                            sSQL(1) = sSQL(1) & "WHERE OPER LIKE '" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = True And X_Like_B = True Then
                            sSQL(1) = sSQL(1) & "WHERE OPER LIKE '%" & X_Str_1 & "%' "
                        End If
                        If X_Like_A = False And X_Like_B = False Then
                            sSQL(1) = sSQL(1) & "WHERE OPER = '" & X_Str_1 & "' "
                        End If
                    ' PREFIX and UNIT. The operator text is read into X_Str_1 here but is not
                    ' added to the statement.
                    Case 15
                        X_Int_1 = Trim(txt_Pref.Text)
                        sSQL(1) = sSQL(1) & "WHERE PREFIX " & X_Ma_Mp & X_Int_1 & " "
                        X_Int_1 = Trim(txt_Uni_L.Text)
                        sSQL(1) = sSQL(1) & "AND UNIT " & X_Ma_Mu & X_Int_1 & " "
                        X_Str_1 = Trim(txt_Ope_P.Text)
                End Select
                ' When the radio filter is active and a search field has already opened the WHERE
                ' clause, the radio condition is joined with AND. X_Rdb 1 keeps rows with M_F =
                ' 'F', 2 keeps STAZ_ONOR = 'Y', and 3 keeps ITA_ESTERO = 'Y'. Any other X_Rdb
                ' value adds nothing.
                If X_Select = True And X_Val_Cer > 0 Then
                    Select Case X_Rdb
                        Case 1
                            sSQL(1) = sSQL(1) & "AND M_F = 'F' "
                        Case 2
                            sSQL(1) = sSQL(1) & "AND STAZ_ONOR = 'Y' "
                        Case 3
                            sSQL(1) = sSQL(1) & "AND ITA_ESTERO = 'Y' "
                    End Select
                End If
                ' With no search fields chosen (X_Val_Cer = 0), the radio condition has to open
                ' the clause itself, so it uses WHERE with the same three choices.
                If X_Select = True And X_Val_Cer = 0 Then
                    Select Case X_Rdb
                        Case 1
                            sSQL(1) = sSQL(1) & "WHERE M_F = 'F' "
                        Case 2
                            sSQL(1) = sSQL(1) & "WHERE STAZ_ONOR = 'Y' "
                        Case 3
                            sSQL(1) = sSQL(1) & "WHERE ITA_ESTERO = 'Y' "
                    End Select
                End If
                ' This is added with AND in every case, so it needs one of the branches above to
                ' have written WHERE first. The UNIT > 0 rule then holds for all results, as it
                ' does in selector 0.
                sSQL(1) = sSQL(1) & "AND UNIT > 0 "
                ' Results are grouped by prefix first, unlike selectors 0 and 2, which sort by
                ' club first.
                sSQL(1) = sSQL(1) & "ORDER BY PREFIX,CLUB,UNIT "
            ' Selector 2 keeps rows whose PREFIX is above zero and leaves out club 'AT'. It has no
            ' UNIT condition and sorts by CLUB, PREFIX, UNIT.
            Case 2
                sSQL(2) = "SELECT CALL,OPER,M_F,PROV_RTX_SIG_WD,REG_RTX_SIG_WD,COUNTRY_RTX_WD,"
                sSQL(2) = sSQL(2) & "ABIL_WD,ABIL_SOSPESA,ITA_ESTERO,STAZ_ONOR,CQ_ZONE,ITU_ZON,AT_CONT,CONT_DESC,YEAR_OLD,"
                sSQL(2) = sSQL(2) & "PREFIX,CLUB,UNIT,ABIL_WD,ABIL_SOSPESA   FROM DIR_GEN "
                sSQL(2) = sSQL(2) & "WHERE PREFIX > 0 "
                sSQL(2) = sSQL(2) & "AND CLUB <> 'AT' "
                sSQL(2) = sSQL(2) & "ORDER BY CLUB,PREFIX,UNIT"
            ' Reads every column of the POS_FORM row whose NUM_FORM equals X_Form_Num. The number
            ' is written directly into the text, with no quotes.
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            ' Saves the current X and Y position for the same form number. Only rows with
            ' CONTEST_TIPO = 3 are updated, so rows with the same NUM_FORM but another type stay
            ' as they are.
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
            ' Reads the AGG_STATUS rows whose CONTEST_TIPO is 0. It takes no input, so the
            ' statement is identical on every call.
            Case 12
                sSQL(12) = "SELECT * FROM AGG_STATUS WHERE CONTEST_TIPO = 0"
        End Select
    End Sub
    '
    ' Aggiorna form da tabella gen_lang
    '
    Private Sub Assegna_Stringhe()
        ' Resource names are "String" followed by a number. The base number is shifted by X_Lang_V
        ' to reach the entry for the chosen language. Str puts a leading space before non-negative
        ' numbers, and Trim removes it: with X_Lang_V = 0 the key is "String312", not "String
        ' 312". ResourceManager.GetString returns Nothing for a missing key, which leaves the
        ' caption empty. The form caption and lbl_Tit_Par share the same key.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(312 + X_Lang_V)))
        'Label
        lbl_Tit_Par.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(312 + X_Lang_V)))
        ' lbl_Op and lbl_Op1 read the same key, so the two labels always show the same text.
        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Op1.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        '
        'Status Strip
        tst_Sp1.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(314 + X_Lang_V)))
        '
        ' Radio Button
        rdb_all.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(87 + X_Lang_V)))
    End Sub
End Class
