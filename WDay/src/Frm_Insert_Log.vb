' Collects the details needed to add the callsign in lbl_Call_Log to the DIR_GEN table: operator
' name, gender, residence and transmission provinces, CQ and ITU zones, and a Y/N flag. It then
' inserts one row. Load derives the eligibility flags, fills the province lists from PROV_ITA, and
' fills the country labels and zone lists from COUNTRY for the prefix in lbl_Pre_I. Typing a name
' looks it up in NOMI_OPER to prefill the gender. Saving runs Controllo_Errori, then
' Assegna_Inserim, then Salva_Inserim (which builds the INSERT through Crea_sSQL), then Send_Reg,
' and finally closes the form. Every query shares con_D, cmd and sSQL, and the form can be closed
' only through btn_Exi_Click.
Imports System.Data.SqlServerCe  'Ce

Public Class frm_Insert_Log

    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;" & "Password=DB_PASSWORD_PLACEHOLDER")
    ''' <summary>
    ''' con_D carries every query in this form. Each query method opens it only when it is closed
    ''' and closes it after its command, so no open connection is expected between events.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;" & "Password=DB_PASSWORD_PLACEHOLDER")  'Ce
    ''' <summary>
    ''' Stays False until btn_Exi_Click, so FormClosing cancels any other close request, including
    ''' the window's close box.
    ''' </summary>
    Dim X_Esci As Boolean
    Dim cmd As SqlCeCommand          'Ce
    Dim myDA As SqlCeDataAdapter     'Ce
    Dim myDataSet As DataSet
    ''' <summary>
    ''' Indexed by the number passed to Crea_sSQL. Only slots 3, 5, 12, 13 and 15 are ever filled.
    ''' After the insert, slot 5 is also handed to Send_Reg.
    ''' </summary>
    Dim sSQL(15) As String
    ''' <summary>
    ''' X_Reg_Cer is the province code Legge_Region searches for. X_Cou_Cer is the prefix text that
    ''' Crea_sSQL(13) converts with CInt, so it must hold a number.
    ''' </summary>
    Dim X_Call_Cerc, X_Prov_Cer, X_Reg_Cer, X_Cou_Cer As String
    Dim X_Nome As String = ""
    ''' <summary>
    ''' Five Y/N flags filled by Assegna_Abilitazioni. Index 0 is shown in lbl_As, and indexes 1 to
    ''' 4 in lbl_Naz, lbl_Ita, lbl_Wd and lbl_Awc.
    ''' </summary>
    Dim X_Abil(4) As String
    Dim X_Pref_C As Integer
    ''' <summary>
    ''' Last character of the operator text before the key being typed. It is used to refuse a
    ''' second space, dot or apostrophe in a row.
    ''' </summary>
    Dim X_Last_chr As String = ""
    ''' <summary>
    ''' Slots 0 to 30 hold the cleaned and quote-doubled field values that Assegna_Inserim prepares
    ''' and Crea_sSQL(5) reads. Several slots feed more than one column.
    ''' </summary>
    Dim X_Insert_S(30) As String
    Dim X_Insert_N(5) As Integer

    Dim toolTip1 As New ToolTip
    Dim toolTip2 As New ToolTip
    Dim toolTip3 As New ToolTip
    Dim toolTip4 As New ToolTip
    Dim toolTip5 As New ToolTip
    Dim X_Form_Num As Integer = 19

    ''' <summary>
    ''' Disposes both connections and then the form itself, so this instance cannot be shown again
    ''' after it closes.
    ''' </summary>
    Private Sub frm_Insert_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Lets the close through only after btn_Exi_Click has set X_Esci. Any other close attempt is
    ''' cancelled.
    ''' </summary>
    Private Sub frm_Insert_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If X_Esci Then Return
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Form-level shortcuts. Most function keys are swallowed by returning early. F2 exits, F9
    ''' saves only while the save button is enabled, and Ctrl+G swaps the gender.
    ''' </summary>
    Private Sub frm_Insert_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case e.Control And Keys.F1
                ' X_Lang_V selects the help page: 0 opens the first page name, any other value the
                ' second.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("NuovoCall.htm", Me)
                Else
                    Apre_CHM("MissingCallsign.htm", Me)
                End If

            Case Keys.F2
                btn_Exi_Click(sender, e)

            Case Keys.F3
                Return

            Case Keys.F4
                Return

            Case Keys.F5
                Return

            Case Keys.F6
                Return

            Case Keys.F7
                Return
            Case Keys.F8
                Return
            Case Keys.F9
                If btn_Sav_M.Enabled = True Then btn_Sav_M_Click(sender, e)


            Case Keys.F10
                Return
            Case Keys.F11
                Return
            Case Keys.F12
                Return
            Case Keys.Escape
                Return

            Case e.Alt And e.Shift And Keys.D
                Return
            Case e.Control And Keys.G
                ' Flips M and F. The operator box is replaced by the default name for the new
                ' gender only if it is empty or still holds the literal default text for the old
                ' gender, so a typed name survives the swap.
                If txt_Gen_M.Text = "M" Then
                    txt_Gen_M.Text = "F"
                    If txt_Oper_I.Text = "Sconosciuto" _
                    Or txt_Oper_I.Text = "" Then
                        txt_Oper_I.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(473 + X_Lang_V)))
                    End If
                Else
                    txt_Gen_M.Text = "M"
                    If txt_Oper_I.Text = "Sconosciuta" _
                    Or txt_Oper_I.Text = "" Then
                        txt_Oper_I.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(384 + X_Lang_V)))
                    End If
                End If
            Case e.Control And e.Shift And Keys.M
                Return

            Case e.Control And e.Shift And Keys.Up
                ' Volume changes are delegated to the buttons on frm_Volume.
                frm_Volume.btn_Aumen_Click(sender, e)

            Case e.Control And e.Shift And Keys.Down
                frm_Volume.btn_Meno_Click(sender, e)

        End Select

    End Sub

    ''' <summary>
    ''' The order of steps matters. X_Cou_Cer must be set before Legge_Country and Carica_Cmb_Zone,
    ''' because both build their query from it through Crea_sSQL(13).
    ''' </summary>
    Private Sub frm_Insert_Log_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Location = New Point(X_Mod_Pos_X, X_Mod_Pos_Y)
        lbl_Year_I.Text = X_Year_Utc
        ' Runs before the province lists are filled, so cmb_Pvre is still empty here and the
        ' prefix "15" with "TI" rule cannot match yet. The flags are recomputed whenever
        ' txt_It_E_I changes.
        Assegna_Abilitazioni(lbl_Pre_I.Text, lbl_C_i.Text, lbl_U_I.Text, txt_It_E_I.Text, lbl_O_I.Text)
        Assegna_Stringhe()
        ' Only these five prefix values enable the province boxes. For any other prefix both boxes
        ' are fixed to ".", which is not empty, so Controllo_Errori keeps it and "." is what gets
        ' saved.
        If lbl_Pre_I.Text = "1" _
        Or lbl_Pre_I.Text = "15" _
        Or lbl_Pre_I.Text = "36" _
        Or lbl_Pre_I.Text = "138" _
        Or lbl_Pre_I.Text = "165" Then
            cmb_Pvre.Enabled = True
            cmb_Pvrt.Enabled = True

        Else
            cmb_Pvre.Enabled = False
            cmb_Pvrt.Enabled = False
            cmb_Pvre.Text = "."
            cmb_Pvrt.Text = "."
        End If
        X_Cou_Cer = Trim(lbl_Pre_I.Text)
        Legge_Country(1)
        ' Pass 2 rewrites only lbl_Coun_Rtx and lbl_Zon_S, using the same COUNTRY query as pass 1.
        Legge_Country(2)
        Carica_Cmb()
        Carica_Cmb_Zone()

        txt_Oper_I.Focus()


    End Sub

    ''' <summary>
    ''' Paints a red-to-orange vertical gradient over the whole form, but only when X_Gradient is
    ''' set.
    ''' </summary>
    Private Sub frm_Insert_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        If X_Gradient = False Then Exit Sub
        Using brush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Red, Color.Orange)
            e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        End Using

    End Sub

    Private Sub frm_Insert_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        ' Forces a repaint so the gradient is redrawn at the new height.
        Me.Invalidate()

    End Sub

    Private Sub txt_Oper_I_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Oper_I.KeyDown
    End Sub 'txt_Oper_I_KeyDown

    ''' <summary>
    ''' Filters the operator name as it is typed. Keys are uppercased first, so lowercase letters
    ''' arrive as capitals. Letters A to Z and the listed accented capitals are accepted. Space, dot
    ''' and apostrophe are accepted only when the box is not empty and the same character is not
    ''' already last. Enter moves focus to the gender box.
    ''' </summary>
    Private Sub txt_Oper_I_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Oper_I.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)
        ' Takes the last character of the whole text, whatever the caret position.
        X_Last_chr = If(txt_Oper_I.TextLength > 0, txt_Oper_I.Text.Substring(txt_Oper_I.TextLength - 1), "")
        ' Backspace passes only when there is text to delete. On an empty box it falls through to
        ' the final rejection.
        If X_Key = Keys.Back And txt_Oper_I.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Keys.Enter Then txt_Gen_M.Focus() : Exit Sub
        ' With the box holding "DE " and another space typed, X_Last_chr is " ", so X_Key becomes
        ' 0. The next line then no longer matches, and the key ends as Chr(0).
        If X_Key = Keys.Space And txt_Oper_I.TextLength > 0 Then If X_Last_chr = Chr(X_Key) Then X_Key = 0
        If X_Key = Keys.Space And txt_Oper_I.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Asc(".") And txt_Oper_I.TextLength > 0 Then If X_Last_chr = Chr(X_Key) Then X_Key = 0
        If X_Key = Asc(".") And txt_Oper_I.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Asc("'") And txt_Oper_I.TextLength > 0 Then If X_Last_chr = Chr(X_Key) Then X_Key = 0
        If X_Key = Asc("'") And txt_Oper_I.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub
        ' A to Z is tested as the range from Asc("A") - 1 exclusive to Asc("Z") + 1 exclusive.
        If (X_Key > Asc("A") - 1) And (X_Key < Asc("Z") + 1) Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Asc("È") Or X_Key = Asc("É") Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Asc("À") Or X_Key = Asc("Ì") Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Asc("Ò") Or X_Key = Asc("Ù") Then e.KeyChar = Chr(X_Key) : Exit Sub
        ' Every key not accepted above is replaced by Chr(0).
        X_Key = 0
        e.KeyChar = Chr(X_Key)

    End Sub 'txt_Oper_I_KeyPress

    Private Sub txt_Oper_I_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Oper_I.LostFocus


    End Sub 'txt_Oper_I_LostFocus

    ''' <summary>
    ''' Every edit repeats the NOMI_OPER lookup, and Legge_Nome overwrites txt_Gen_M with the
    ''' result, blanking it when the name has no match. A gender chosen earlier is therefore lost
    ''' when the name changes.
    ''' </summary>
    Private Sub txt_Oper_I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Oper_I.TextChanged

        X_Nome = txt_Oper_I.Text
        Legge_Nome()

    End Sub 'txt_Oper_I_TextChanged

    ''' <summary>
    ''' Accepts only F or M and clears the box first, so it always holds a single letter. Enter
    ''' moves focus to cmb_Pvre.
    ''' </summary>
    Private Sub txt_Gen_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Gen_M.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)
        If X_Key = Keys.Back And txt_Gen_M.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Keys.Enter Then X_Key = 0 : cmb_Pvre.Focus() : Exit Sub
        If X_Key = Asc("F") Or X_Key = Asc("M") Then
            txt_Gen_M.Text = ""
            e.KeyChar = Chr(X_Key)
            Exit Sub
        End If
        X_Key = 0
        e.KeyChar = Chr(X_Key)

    End Sub 'txt_Gen_M_KeyPress

    ''' <summary>
    ''' "F" shows "Lady", and any other non-empty value shows "Hunter".
    ''' </summary>
    Private Sub txt_Gen_M_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Gen_M.MouseHover
        If txt_Gen_M.TextLength > 0 Then
            If txt_Gen_M.TextLength > 0 Then
                If txt_Gen_M.Text = "F" Then
                    toolTip1.SetToolTip(txt_Gen_M, "Lady")
                Else
                    toolTip1.SetToolTip(txt_Gen_M, "Hunter")
                End If

            End If
        End If
    End Sub

    Private Sub txt_Gen_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Gen_M.TextChanged

    End Sub 'txt_Gen_M_TextChanged

    ''' <summary>
    ''' Every key, letters included, ends as Chr(0), so the zone can only be picked from the list.
    ''' Enter advances to txt_It_E_I only when the text is exactly two characters long: "14" moves
    ''' on, "5" stays put.
    ''' </summary>
    Private Sub cmb_Zon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)
        If X_Key = Keys.Enter And Trim(Len(cmb_Zon.Text)) < 2 Then X_Key = 0 : e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = Keys.Enter And Trim(Len(cmb_Zon.Text)) = 2 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            txt_It_E_I.Focus()
        End If
        X_Key = 0
        e.KeyChar = Chr(X_Key)

    End Sub 'cmb_Zon_KeyPress

    Private Sub cmb_Zon_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmb_Zon.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Accepts only N or Y (character codes 78 and 89). The box is cleared first, so it keeps a
    ''' single letter. Enter with a value moves focus to the save button.
    ''' </summary>
    Private Sub txt_It_E_I_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_It_E_I.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)
        If X_Key = 78 Or X_Key = 89 Then
            txt_It_E_I.Text = ""
            e.KeyChar = Chr(X_Key)
            Exit Sub
        End If
        If X_Key = Keys.Enter And txt_It_E_I.TextLength = 0 Then Exit Sub
        If X_Key = Keys.Enter And txt_It_E_I.TextLength > 0 Then btn_Sav_M.Focus()
        X_Key = 0
        e.KeyChar = Chr(X_Key)

    End Sub 'txt_It_E_I_KeyPress

    ''' <summary>
    ''' Recomputes the eligibility flags whenever the Y/N flag changes, so the labels read by
    ''' Assegna_Inserim match the current value.
    ''' </summary>
    Private Sub txt_It_E_I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_It_E_I.TextChanged

        Assegna_Abilitazioni(lbl_P_I.Text, lbl_C_i.Text, lbl_U_I.Text, txt_It_E_I.Text, lbl_O_I.Text)

    End Sub 'txt_It_E_I_TextChanged

    Private Sub btn_Sav_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav_M.Click

        ' Error 2 (gender not M or F) stops the save and returns focus to the gender box. Error 1
        ' (flag not N or Y) sets frm_Wd_Log.lbl_Avvi to "N", stops the save and returns focus to the flag box.
        Controllo_Errori()
        If X_error = True Then
            If X_Err_Num = 1 Then
                frm_Wd_Log.lbl_Avvi.Text = "N"
                txt_It_E_I.Focus()
                Exit Sub
            End If
            If X_Err_Num = 2 Then
                frm_Wd_Log.lbl_Avvi.Visible = True
                frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(203 + X_Lang_V)))
                txt_Gen_M.Focus()
                Exit Sub
            End If
        End If
        ' Assegna_Inserim must run before Salva_Inserim, because Crea_sSQL(5) builds the INSERT
        ' from the X_Insert_S values it prepares.
        Assegna_Inserim()
        Salva_Inserim()
        X_Backup = True
        ' When X_Mod_New is set, prefix, club and unit are copied back to frm_Modif_Log. When
        ' X_Stroke is set, the prefix is written as lbl_Pre_S, then "/", then lbl_Pre_I.
        If X_Mod_New Then
            If X_Stroke Then
                frm_Modif_Log.txt_Pre_M.Text = lbl_Pre_S.Text & "/" & lbl_Pre_I.Text
                frm_Modif_Log.txt_Club_M.Text = lbl_CLub_I.Text
                frm_Modif_Log.txt_Unit_M.Text = lbl_Uni_I.Text
            Else
                frm_Modif_Log.txt_Pre_M.Text = lbl_Pre_I.Text
                frm_Modif_Log.txt_Club_M.Text = lbl_CLub_I.Text
                frm_Modif_Log.txt_Unit_M.Text = lbl_Uni_I.Text
            End If
        End If
        X_Ins_Form = Me.Name
        ' The first argument joins callsign, operator and gender with dashes, all trimmed. A call
        ' "AB1" with name "NAME" and gender "M" gives "AB1-NAME-M". The last argument is the
        ' INSERT text just executed.
        Send_Reg(Trim(lbl_Call_Log.Text) & "-" & Trim(txt_Oper_I.Text) & "-" & Trim(txt_Gen_M.Text), Trim(lbl_Call_Log.Text), "N", Trim(lbl_Coun_Lm.Text), sSQL(5))
        btn_Exi_Click(sender, e)
    End Sub 'btn_Sav_M_Click

    ''' <summary>
    ''' X_Esci is set before Close so FormClosing lets the close through.
    ''' </summary>
    Private Sub btn_Exi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exi.Click
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the statement for number X_Sc into sSQL(X_Sc). Any number not listed leaves its slot
    ''' unchanged.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 1

            Case 3
                ' Parameterised: Legge_Region binds @PROV_SIG.
                sSQL(3) = "SELECT * FROM PROV_ITA WHERE PROV_SIG = @PROV_SIG"
            Case 5
                ' Lists 44 column names, then appends 44 values in the same order. A column added
                ' to the list needs its value added at the matching position.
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
                sSQL(5) = sSQL(5) & "CONT_DESC,"
                sSQL(5) = sSQL(5) & "ITU_ZON,"
                sSQL(5) = sSQL(5) & "YEAR_OLD"
                sSQL(5) = sSQL(5) & ") VALUES ("
                ' CALL and CLUB are escaped here by doubling quotes. The X_Insert_S values were
                ' already escaped in Assegna_Inserim, so they are appended as they are, to avoid
                ' doubling them twice.
                sSQL(5) = sSQL(5) & "'" & Replace(Trim(lbl_Call_Log.Text), "'", "''") & "',"
                sSQL(5) = sSQL(5) & "'" & Replace(Trim(lbl_CLub_I.Text), "'", "''") & "',"
                ' PREFIX, UNIT and ANNO_VAL go in unquoted through CInt. A label that is not
                ' numeric throws before anything is executed.
                sSQL(5) = sSQL(5) & CStr(CInt(lbl_Pre_I.Text)) & ","
                sSQL(5) = sSQL(5) & CStr(CInt(lbl_Uni_I.Text)) & ","
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(0) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(1) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(12) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(2) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(4) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(13) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(3) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(5) & "',"
                ' COUNTRY_RES and COUNTRY_RTX_IT both take slot 6 (lbl_Coun_Lm). The CAP columns
                ' take slot 12 or 13, which Assegna_Inserim always sets to "N".
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(6) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(6) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(16) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(18) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(19) & "',"
                ' ABIL_NAZ to ABIL_SOSPESA take slots 18 to 22, the five eligibility labels, with
                ' slot 22 being lbl_As. AT_NOAT takes slot 24.
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(20) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(21) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(22) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(24) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(14) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(15) & "',"
                ' STAZ_ONOR comes from lbl_O_I, the same label passed to Assegna_Abilitazioni as
                ' X_o.
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(10) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(13) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(3) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(5) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(6) & "',"
                sSQL(5) = sSQL(5) & "'" & "N" & "',"
                sSQL(5) = sSQL(5) & "'" & "N" & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(13) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(3) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(5) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(6) & "',"
                ' The NAZ, AWC and WD groups repeat the transmission province and region from
                ' slots 3 and 5. PRIMI_20_NAZ and PRIMI_20_ITA are fixed to "N".
                sSQL(5) = sSQL(5) & CStr(CInt(lbl_Year_I.Text)) & ","
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(13) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(3) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(5) & "',"
                sSQL(5) = sSQL(5) & "'" & Replace(Trim(lbl_Coun_Rtx.Text), "'", "''") & "',"
                ' CQ_ZONE takes the zone chosen in cmb_Zon, which Legge_Country presets from CQ_ZON_DEF.
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(30) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(28) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(29) & "',"
                sSQL(5) = sSQL(5) & "'" & X_Insert_S(26) & "',"
                ' YEAR_OLD is always written as the number 1.
                sSQL(5) = sSQL(5) & CStr(1) & " "
                sSQL(5) = sSQL(5) & ")"
            Case 12
                ' Returns every province except the two excluded codes, sorted by code. Carica_Cmb
                ' loads this list into both province boxes.
                sSQL(12) = "SELECT * FROM PROV_ITA "
                sSQL(12) = sSQL(12) & "WHERE PROV_SIG <> 'IE' "
                sSQL(12) = sSQL(12) & "AND PROV_SIG <> 'MA' "
                sSQL(12) = sSQL(12) & "ORDER BY PROV_SIG"
            Case 13
                ' The prefix is inlined as a number: " 15" in X_Cou_Cer gives "... WHERE PREFIX =
                ' 15".
                sSQL(13) = "SELECT * FROM COUNTRY WHERE PREFIX = " & CStr(CInt(X_Cou_Cer))
            Case 15
                sSQL(15) = "SELECT * FROM NOMI_OPER "
                sSQL(15) = sSQL(15) & "WHERE NAME = @NAME"
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Resource keys are "String" followed by a base number plus X_Lang_V, so each language's text
    ''' sits at consecutive keys: base 98 with X_Lang_V = 1 reads "String99". Trim removes the
    ''' leading space that Str puts before positive numbers.
    ''' </summary>
    Private Sub Assegna_Stringhe()
        lbl_Call.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(98 + X_Lang_V)))
        lbl_Op_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Abi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(338 + X_Lang_V))) & " Contest"
        lbl_Anno.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(351 + X_Lang_V)))
        lbl_Contin.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(381 + X_Lang_V)))
        btn_Exi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        btn_Sav_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
    End Sub

    ''' <summary>
    ''' Starts with every flag at N except Wd at Y, then applies the rules in order, so later rules
    ''' override earlier ones. For club "AT": the four listed prefixes, or prefix "15" with cmb_Pvre
    ''' "TI", set Naz and It to Y; X_i "Y" then sets Naz N and It Y; X_o "Y" clears Naz, It, Wd and
    ''' Awc. Index 0 is set to "N" on every path.
    ''' </summary>
    Private Sub Assegna_Abilitazioni(ByVal X_p As String, ByVal X_c As String, ByVal X_u As String, ByVal X_i As String, ByVal X_o As String)
        X_Abil(0) = "N" 'As

        X_Abil(1) = "N" 'Naz
        X_Abil(2) = "N" 'It
        X_Abil(3) = "Y" 'Wd
        X_Abil(4) = "N" 'Awc
        ' Example: club "AT", prefix "36", X_i "Y", X_o "N" gives Naz N, It Y, Wd Y, Awc N.
        If X_c = "AT" Then
            X_Abil(0) = "N" 'As
            X_Abil(2) = "N" 'It
            X_Abil(3) = "Y" 'Wd
            X_Abil(4) = "N" 'Awc
            If X_p = "1" _
            Or X_p = "36" _
            Or X_p = "138" _
            Or X_p = "165" Then X_Abil(1) = "Y" : X_Abil(2) = "Y"

            If X_p = "15" And cmb_Pvre.Text = "TI" Then X_Abil(1) = "Y" : X_Abil(2) = "Y"

            If X_i = "Y" Then X_Abil(1) = "N" : X_Abil(2) = "Y"

            If X_o = "Y" Then
                X_Abil(1) = "N" 'Naz
                X_Abil(2) = "N" 'It
                X_Abil(3) = "N" 'Wd
                X_Abil(4) = "N" 'Awc

            End If

        Else
            ' For any other club, Naz stays N and only It can become Y, either through the listed
            ' prefixes or when X_i is "IE".
            If X_p = "1" _
            Or X_p = "36" _
            Or X_p = "138" _
            Or X_p = "165" Then X_Abil(1) = "N" : X_Abil(2) = "Y"
            If X_i = "IE" Then X_Abil(1) = "N" : X_Abil(2) = "Y"
        End If
        lbl_Naz.Text = X_Abil(1)
        lbl_Ita.Text = X_Abil(2)
        lbl_Wd.Text = X_Abil(3)
        lbl_Awc.Text = X_Abil(4)
        lbl_As.Text = X_Abil(0)

    End Sub

    ''' <summary>
    ''' Same label outputs as Assegna_Abilitazioni, with different rules. For club "AT", It, Wd and
    ''' Awc start as Y, and X_o "Y" leaves only Wd. For other clubs, Wd and Awc are Y and It depends
    ''' on the prefix or on X_i "IE" with X_o "N".
    ''' </summary>
    Private Sub Assegna_Abilitazioni_Old(ByVal X_p As String, ByVal X_c As String, ByVal X_u As String, ByVal X_i As String, ByVal X_o As String)
        X_Abil(0) = "N" 'As
        X_Abil(1) = "N" 'Naz
        X_Abil(2) = "N" 'It
        X_Abil(3) = "N" 'Wd
        X_Abil(4) = "N" 'Awc

        If X_c = "AT" Then
            X_Abil(2) = "Y" 'It
            X_Abil(3) = "Y" 'Wd
            X_Abil(4) = "Y" 'Awc
            If X_p = "1" _
            Or X_p = "36" _
            Or X_p = "138" _
            Or X_p = "165" Then X_Abil(1) = "Y"
            If X_o = "Y" Then
                X_Abil(1) = "N" 'Naz
                X_Abil(2) = "N" 'It
                X_Abil(3) = "Y" 'Wd
                X_Abil(4) = "N" 'Awc

            End If
            If X_i = "IE" And X_o = "N" Then X_Abil(2) = "Y"
            If X_p = "15" And cmb_Pvre.Text = "TI" Then X_Abil(1) = "Y" : X_Abil(2) = "Y"

        Else
            X_Abil(1) = "N" 'Naz
            X_Abil(3) = "Y" 'Wd
            X_Abil(4) = "Y" 'Awc
            If X_p = "1" _
            Or X_p = "36" _
            Or X_p = "138" _
            Or X_p = "165" Then X_Abil(2) = "Y"
            If X_i = "IE" And X_o = "N" Then X_Abil(2) = "Y"
        End If
        lbl_Naz.Text = X_Abil(1)
        lbl_Ita.Text = X_Abil(2)
        lbl_Wd.Text = X_Abil(3)
        lbl_Awc.Text = X_Abil(4)
        lbl_As.Text = X_Abil(0)

    End Sub

    ''' <summary>
    ''' Both province boxes get the same items from one query. Items are appended without clearing,
    ''' so each call adds another full copy of the list.
    ''' </summary>
    Private Sub Carica_Cmb()
        Crea_sSQL(12)
        Dim X_Find As String = ""

        Crea_sSQL(12)
        cmd = New SqlCeCommand(sSQL(12), con_D)  'Ce
        Dim reader As SqlCeDataReader           'Ce
        If con_D.State = ConnectionState.Closed Then con_D.Open()    'Ce
        reader = cmd.ExecuteReader()           'Ce
        While reader.Read()
            X_Find = reader("PROV_SIG").ToString
            cmb_Pvre.Items.Add(X_Find)
            cmb_Pvrt.Items.Add(X_Find)

        End While
        con_D.Close()  'Ce

    End Sub

    ''' <summary>
    ''' Both zone lists are cleared first, then rebuilt from the ZONE_CQ and ITU_ZONE text of the
    ''' last COUNTRY row read for the prefix.
    ''' </summary>
    Private Sub Carica_Cmb_Zone()
        cmb_Zon.Items.Clear()
        cmb_Itu.Items.Clear()
        Dim X_Find As String = ""
        Dim X_Find_2 As String = ""
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)  'Ce
        Dim reader As SqlCeDataReader           'Ce
        If con_D.State = ConnectionState.Closed Then con_D.Open()    'Ce
        reader = cmd.ExecuteReader()           'Ce
        While reader.Read()
            X_Find = reader("ZONE_CQ").ToString
            X_Find_2 = reader("ITU_ZONE").ToString

        End While
        con_D.Close()  'Ce

        ' InStr returns the comma position, and any non-zero value counts as true. "14,15" becomes
        ' the items "14" and "15". A value with no comma becomes a single item, which is empty
        ' when no row matched.
        If InStr(X_Find, ",") Then
            Dim tokens As [String]() = X_Find.Split(New Char() {","c})
            For Each token As [String] In tokens
                cmb_Zon.Items.Add(token.ToString())
            Next
        Else
            cmb_Zon.Items.Add(X_Find)
        End If

        If InStr(X_Find_2, ",") Then
            Dim tokens As [String]() = X_Find_2.Split(New Char() {","c})
            For Each token As [String] In tokens
                cmb_Itu.Items.Add(token.ToString())
            Next
        Else
            cmb_Itu.Items.Add(X_Find_2)
        End If

    End Sub

    ''' <summary>
    ''' Looks the trimmed X_Nome up as a parameter. If several rows match, the last CODE_NAME read
    ''' wins.
    ''' </summary>
    Private Sub Legge_Nome()
        Dim X_Find As String = ""
        Crea_sSQL(15)
        cmd = New SqlCeCommand(sSQL(15), con_D)  'Ce
        cmd.Parameters.AddWithValue("@NAME", Trim(X_Nome))
        Try
            If con_D.State = ConnectionState.Closed Then con_D.Open()    'Ce
            Using reader As SqlCeDataReader = cmd.ExecuteReader()           'Ce
                While reader.Read()
                    X_Find = reader("CODE_NAME").ToString
                End While
            End Using
        Finally
            ' Runs even if the query throws, so the connection is closed and the command disposed
            ' either way.
            con_D.Close()  'Ce
            cmd.Dispose()
        End Try
        ' Always overwrites the gender box. An unknown name leaves it empty, and Controllo_Errori
        ' then stops the save until M or F is entered.
        txt_Gen_M.Text = X_Find
    End Sub

    ''' <summary>
    ''' Reads the COUNTRY row for X_Cou_Cer and keeps the values of the last row read. When no row
    ''' matches, every value stays empty and the labels it sets are blanked.
    ''' </summary>
    Private Sub Legge_Country(ByVal X_Sc As Integer)
        Dim X_Find As String = ""
        Dim X_Find_2 As String = ""
        Dim X_Find_3 As String = ""
        Dim X_Find_4 As String = ""
        Dim X_Find_5 As String = ""
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)  'Ce
        Dim reader As SqlCeDataReader          'Ce
        If con_D.State = ConnectionState.Closed Then con_D.Open()   'Ce
        reader = cmd.ExecuteReader()            'Ce
        While reader.Read()
            X_Find = reader("COUNTRY_NAME").ToString
            X_Find_2 = reader("CQ_ZON_DEF").ToString
            X_Find_3 = reader("ITU_DEF").ToString
            X_Find_4 = reader("CONT_AT").ToString
            X_Find_5 = reader("DESC_CON").ToString
        End While
        con_D.Close()  'Ce

        ' Pass 1 fills the country, continent and zone labels and presets the zone boxes' text
        ' with the default zones. Pass 2 touches only the transmission country and zone label.
        Select Case X_Sc
            Case 1
                lbl_Coun_Lm.Text = X_Find
                lbl_Coun_Rtx.Text = X_Find
                lbl_Cq_C.Text = X_Find_4
                lbl_Desc_Contin.Text = X_Find_5
                cmb_Zon.Text = X_Find_2
                cmb_Itu.Text = X_Find_3
                lbl_Zon_S.Text = X_Find_2

            Case 2
                lbl_Coun_Rtx.Text = X_Find
                lbl_Zon_S.Text = X_Find_2
        End Select


        Return

    End Sub

    ''' <summary>
    ''' Resets X_error and X_Err_Num, then stops at the first failure. Gender is checked before the
    ''' Y/N flag, so error 2 is reported ahead of error 1.
    ''' </summary>
    Private Sub Controllo_Errori()
        X_error = False
        X_Err_Num = 0
        ' Only the exact values "M" or "F" pass.
        If txt_Gen_M.Text = "M" Or txt_Gen_M.Text = "F" Then
            'Ok
        Else
            X_error = True
            X_Err_Num = 2
            Exit Sub
        End If

        If txt_It_E_I.Text = "N" Or txt_It_E_I.Text = "Y" Then

        Else
            X_error = True
            X_Err_Num = 1
            Exit Sub
        End If

        ' An empty province is not an error. It becomes "XX" with region "XSC", so the insert
        ' never stores an empty province.
        If cmb_Pvre.Text = "" Then
            cmb_Pvre.Text = "XX"
            lbl_Reg_Re_I.Text = "XSC"

        End If
        If cmb_Pvrt.Text = "" Then
            cmb_Pvrt.Text = "XX"
            lbl_Reg_Rt_I.Text = "XSC"

        End If

    End Sub

    ''' <summary>
    ''' Copies the form values into X_Insert_S and normalises every slot into text ready for a
    ''' quoted SQL literal.
    ''' </summary>
    Private Sub Assegna_Inserim()
        Dim idx As Integer
        ' An operator name shorter than two characters is replaced by the default name for the
        ' selected gender.
        If txt_Gen_M.Text = "M" And txt_Oper_I.TextLength < 2 Then txt_Oper_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(384 + X_Lang_V)))
        If txt_Gen_M.Text = "F" And txt_Oper_I.TextLength < 2 Then txt_Oper_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(473 + X_Lang_V)))

        X_Insert_S(0) = Trim(txt_Oper_I.Text)
        X_Insert_S(1) = Trim(txt_Gen_M.Text)
        X_Insert_S(2) = Trim(cmb_Pvre.Text)
        X_Insert_S(3) = Trim(cmb_Pvrt.Text)
        X_Insert_S(4) = Trim(lbl_Reg_Re_I.Text)
        X_Insert_S(5) = Trim(lbl_Reg_Rt_I.Text)
        X_Insert_S(6) = Trim(lbl_Coun_Lm.Text)
        X_Insert_S(7) = Trim(lbl_Coun_Rtx.Text)
        X_Insert_S(10) = Trim(lbl_O_I.Text)
        X_Insert_S(12) = "N"
        X_Insert_S(13) = "N"
        X_Insert_S(14) = "N"
        X_Insert_S(15) = "N"
        X_Insert_S(16) = Trim(txt_It_E_I.Text)
        X_Insert_S(18) = Trim(lbl_Naz.Text)
        X_Insert_S(19) = Trim(lbl_Ita.Text)
        X_Insert_S(20) = Trim(lbl_Wd.Text)
        X_Insert_S(21) = Trim(lbl_Awc.Text)
        X_Insert_S(22) = Trim(lbl_As.Text)
        X_Insert_S(23) = Trim(lbl_Year_I.Text)
        X_Insert_S(24) = Trim(lbl_AT_N_M.Text)
        X_Insert_S(26) = Trim(cmb_Itu.Text)
        X_Insert_S(28) = Trim(lbl_Cq_C.Text)
        X_Insert_S(29) = Trim(lbl_Desc_Contin.Text)
        X_Insert_S(30) = Trim(cmb_Zon.Text)

        ' The order inside the loop matters. Letter-plus-apostrophe pairs must become accented
        ' letters before the apostrophes are doubled, or "CITTA'" would turn into "CITTA''"
        ' instead of "CITTÀ".
        For idx = 0 To 30
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "i'", "ì")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "e'", "è")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "o'", "ò")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "u'", "ù")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "a'", "à")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "I'", "Ì")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "E'", "È")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "O'", "Ò")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "U'", "Ù")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "A'", "À")
            ' Spaces around a remaining apostrophe are removed, so "D ' ANGELO" becomes
            ' "D'ANGELO".
            X_Insert_S(idx) = Replace(X_Insert_S(idx), " ' ", "'")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "' ", "'")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), " '", "'")
            ' Doubles each apostrophe for the SQL literal. The double-space pass that follows
            ' works once, non-overlapping, so three spaces become two.
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "'", "''")
            X_Insert_S(idx) = Replace(X_Insert_S(idx), "  ", " ")
        Next idx

    End Sub

    ''' <summary>
    ''' Builds the INSERT from the current X_Insert_S values and executes it on con_D with no
    ''' further checks.
    ''' </summary>
    Private Sub Salva_Inserim()

        Crea_sSQL(5)

        cmd = New SqlCeCommand(sSQL(5), con_D)     'Ce
        If con_D.State = ConnectionState.Closed Then con_D.Open()      'Ce
        cmd.ExecuteNonQuery()
        con_D.Close()                             'Ce
    End Sub

    ''' <summary>
    ''' Looks up the region code for the province in X_Reg_Cer. Pass 1 writes the residence region
    ''' label, and pass 2 writes the transmission region label.
    ''' </summary>
    Sub Legge_Region(ByVal X_Sc As Integer)
        Crea_sSQL(3)
        cmd = New SqlCeCommand(sSQL(3), con_D)  'Ce
        ' A Nothing X_Reg_Cer is bound as an empty string.
        cmd.Parameters.AddWithValue("@PROV_SIG", If(X_Reg_Cer, ""))
        Dim reader As SqlCeDataReader           'Ce
        If con_D.State = ConnectionState.Closed Then con_D.Open()    'Ce
        reader = cmd.ExecuteReader()           'Ce
        ' When no row matches, the loop does not run and the label keeps its previous value.
        While reader.Read()
            Select Case X_Sc
                Case 1
                    lbl_Reg_Re_I.Text = reader("REG_SIG").ToString
                Case 2
                    lbl_Reg_Rt_I.Text = reader("REG_SIG").ToString
            End Select

        End While
        con_D.Close()  'Ce

    End Sub

    Private Sub cmb_Pvre_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cmb_Pvre.KeyDown

    End Sub 'cmb_Pvre_KeyDown

    ''' <summary>
    ''' Enter moves focus to cmb_Pvrt. Each accepted letter first blanks the box, so it holds at
    ''' most the last letter typed, and full codes come from the list.
    ''' </summary>
    Private Sub cmb_Pvre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvre.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)

        If X_Key = Keys.Enter Then X_Key = 0 : cmb_Pvrt.Focus() : Exit Sub
        If X_Key > Asc("A") - 1 And X_Key < Asc("Z") + 1 Then cmb_Pvre.Text = "" : e.KeyChar = Chr(X_Key) : Exit Sub
        X_Key = 0
        e.KeyChar = Chr(X_Key)
    End Sub 'cmb_Pvre_KeyPress

    ''' <summary>
    ''' This repeats the residence region lookup for the province currently in cmb_Pvre.
    ''' </summary>
    Private Sub cmb_Pvre_LostFocus(sender As Object, e As System.EventArgs) Handles cmb_Pvre.LostFocus
        ' Runs even when the box is empty. Unlike SelectedIndexChanged, it does not copy the
        ' province into cmb_Pvrt.
        X_Reg_Cer = cmb_Pvre.Text
        Legge_Region(1)
    End Sub

    ''' <summary>
    ''' An empty selection is ignored. Otherwise the residence region is looked up and the same
    ''' province is proposed as the transmission province.
    ''' </summary>
    Private Sub cmb_Pvre_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Pvre.SelectedIndexChanged

        If cmb_Pvre.Text = "" Then Exit Sub
        X_Reg_Cer = cmb_Pvre.Text 'Legge_Region serve per regione di residenza
        Legge_Region(1)
        cmb_Pvrt.Text = cmb_Pvre.Text
        cmb_Pvrt.Focus()

    End Sub 'cmb_Pvre_SelectedIndexChanged

    Private Sub cmb_Pvrt_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cmb_Pvrt.KeyDown

    End Sub 'cmb_Pvrt_KeyDown

    ''' <summary>
    ''' Every key ends as Chr(0). Enter does something only when the text is exactly two characters:
    ''' it looks up the transmission region and moves focus to txt_It_E_I.
    ''' </summary>
    Private Sub cmb_Pvrt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvrt.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)
        If X_Key = Keys.Enter And Trim(Len(cmb_Pvrt.Text)) < 2 Then X_Key = 0 : e.KeyChar = Chr(X_Key)

        If X_Key = Keys.Enter And Trim(Len(cmb_Pvrt.Text)) = 2 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)
            X_Reg_Cer = cmb_Pvrt.Text 'Legge_Region serve per regione di residenza
            Legge_Region(2)
            txt_It_E_I.Focus()
        End If

        X_Key = 0
        e.KeyChar = Chr(X_Key)
    End Sub 'cmb_Pvrt_KeyPress

    ''' <summary>
    ''' Picking a province from the list runs the same transmission region lookup as Enter, then
    ''' moves focus to txt_It_E_I.
    ''' </summary>
    Private Sub cmb_Pvrt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Pvrt.SelectedIndexChanged

        If cmb_Pvrt.Text = "" Then Exit Sub
        X_Reg_Cer = cmb_Pvrt.Text 'Legge_Region serve per regione di residenza
        Legge_Region(2)
        txt_It_E_I.Focus()

    End Sub 'cmb_Pvrt_SelectedIndexChanged

End Class
