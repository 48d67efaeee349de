' Edits one stored row of LOG_WD in the log database, picked by the id in lbl_Id_Col, and checks
' it against reference tables in the general database. On load the row is read both into the
' controls and into X_Old_Mod. Edits reach X_New_Mod through change handlers and through
' Assegna_New at save. Save compares the two arrays slot by slot to build a dash-joined trail of
' change codes and a new count, validates the fields, writes an UPDATE, and refreshes the score
' and summary forms. btn_Find_M_Click checks a retyped call before Save is re-enabled, and Delete
' arms a cancel mode that the next Save carries out. Every query goes through the Crea_sSQL, new
' cmd, Carica_Parametri sequence on one of two connections, which are opened when closed and
' closed after use.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO
Public Class frm_Modif_Log
    ''' <summary>
    ''' Log database holding LOG_WD; each read or write opens it when closed and closes it
    ''' afterwards.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<db-password>")
    ''' <summary>
    ''' General database holding COUNTRY, DIR_GEN, CODE_MOD and NOMI_OPER, opened the same way per
    ''' query.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<db-password>")
    Dim X_Esci As Boolean
    ''' <summary>
    ''' Last character of the prefix text, set in txt_Unit_M_TextChanged; the key handlers compare a
    ''' typed separator with it to refuse a repeat.
    ''' </summary>
    Dim X_Last_chr As String
    Dim X_Rice_New As String = ""
    ''' <summary>
    ''' Prefix text before any "/", used as the COUNTRY key and converted with CInt into PREFIX_COL,
    ''' so it must hold digits whenever Crea_sSQL(5) or (6) runs.
    ''' </summary>
    Dim X_Rice_Cou As String
    ''' <summary>
    ''' One-based position of "/" from InStr; for "12/3" it is 3.
    ''' </summary>
    Dim X_Rice_pos As Integer
    ''' <summary>
    ''' Cancel mode, set by btn_Del_M_Click and cleared by btn_Clear_M_Click; btn_Sav_M_Click tests
    ''' it before anything else.
    ''' </summary>
    Dim X_Annul As Boolean
    ''' <summary>
    ''' True when Controllo_Modifiche finds any compared slot changed; btn_Sav_M_Click writes only
    ''' then.
    ''' </summary>
    Dim X_Sav As Boolean = False
    ''' <summary>
    ''' One SQL text per Crea_sSQL case number, stored at that index; slots 0 to 7 and 15 are
    ''' filled.
    ''' </summary>
    Dim sSQL(15) As String
    ''' <summary>
    ''' Named parameters of the statement built last; Crea_sSQL empties it on every call and
    ''' Carica_Parametri copies it onto cmd.
    ''' </summary>
    Dim X_Par As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Shared command object, replaced before each query, so its parameters must be loaded after
    ''' the replacement.
    ''' </summary>
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_AT_sn As String = "Y"
    Dim X_Error As Boolean = False
    Dim X_Pref As String
    Dim X_Club As String
    Dim X_Unit As String
    Dim X_Nome As String
    ''' <summary>
    ''' Stored values by slot, filled in Carica_Dati_M: slots 0 to 16 mirror the edited fields in
    ''' the order of Assegna_New, and slot 20 keeps the stored COD_MOD trail.
    ''' </summary>
    Dim X_Old_Mod(20) As String
    ''' <summary>
    ''' Current values in the same slot layout; Carica_Dati_M copies X_Old_Mod into it, so untouched
    ''' slots compare equal at save.
    ''' </summary>
    Dim X_New_Mod(20) As String
    ''' <summary>
    ''' Count written to NU_MOD; it starts as the stored count and becomes that count plus one when
    ''' a change is found.
    ''' </summary>
    Dim X_Num_Mod As Integer
    Dim X_Form_Num As Integer = 22
    Dim X_Str As Boolean                    ' Stroke X - N
    ''' <summary>
    ''' Number written to PREFIX_STROKE: after a lookup it is the part after "/" or, without a
    ''' stroke, the whole prefix.
    ''' </summary>
    Dim X_Pref_Str As Integer
    ''' <summary>
    ''' Codes read from CODE_MOD in ID_CM order, stored from index 1, so index n holds the n-th row
    ''' and index 0 stays empty.
    ''' </summary>
    Dim X_Cod_Mod(20) As String
    Dim toolTip1 As New ToolTip()
    Dim toolTip2 As New ToolTip()
    Dim toolTip3 As New ToolTip()
    Dim toolTip4 As New ToolTip()
    Dim toolTip5 As New ToolTip()
    ''' <summary>
    ''' Trail written to COD_MOD; Controllo_Modifiche keeps only its last 50 characters.
    ''' </summary>
    Dim X_Mod_Cod As String = ""
    ''' <summary>
    ''' Seconds of the stored TIME_COL, kept so a date or time edit in the combos still saves the
    ''' original seconds.
    ''' </summary>
    Dim X_Sec As String

    ''' <summary>
    ''' Releases both connections and the form itself once the window has closed; btn_Exi_M_Click
    ''' and both Save paths end here.
    ''' </summary>
    Private Sub frm_Modif_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Modif_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub frm_Modif_Log_InputLanguageChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.InputLanguageChangedEventArgs) Handles Me.InputLanguageChanged

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts for the form; F3 and F4 act only while their buttons are visible, F9 runs
    ''' Save, Escape reloads the row through Clear, and F5 to F8 and F10 to F12 are taken with no
    ''' action.
    ''' </summary>
    Private Sub frm_Modif_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1  ' Help Introduzione
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ModificaQso.htm", Me)
                Else
                    Apre_CHM("ChangeQSO.htm", Me)
                End If
            Case Keys.F2                ' ESCI
                btn_Exi_M_Click(sender, e)
            Case Keys.F3
                If btn_Inserim.Visible = True Then
                    btn_Inserim_Click(sender, e)
                End If
            Case Keys.F4
                If btn_Ana.Visible = True Then
                    btn_Ana_Click(sender, e)
                End If
            Case Keys.F5
                Exit Select
            Case Keys.F6
                Exit Select
            Case Keys.F7
                Exit Select
            Case Keys.F8
                Exit Select
            Case Keys.F9
                btn_Sav_M_Click(sender, e)
            Case Keys.F10
                Exit Select
            Case Keys.F11
                Exit Select
            Case Keys.F12
                Exit Select
            Case Keys.Escape
                btn_Clear_M_Click(sender, e)
            Case e.Alt And e.Shift And Keys.D
                btn_Del_M_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Order matters: Carica_Cmb sets default texts such as "USB", "5" and "Select Date", and
    ''' Carica_Dati_M then replaces them with the stored values. The change codes are only needed at
    ''' save, so they load last.
    ''' </summary>
    Private Sub frm_Modif_Log_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = New Point(X_Mod_Pos_X, X_Mod_Pos_Y)
        Assegna_Stringhe()
        Carica_Cmb()
        Carica_Dati_M()
        Carica_Cod_Mod()
    End Sub

    ''' <summary>
    ''' Fills the whole client area with a yellow-to-red vertical gradient when X_Gradient is set;
    ''' SizeChanged invalidates the form so the gradient is repainted at the new size.
    ''' </summary>
    Private Sub frm_Modif_Log_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient Then
            Dim myBrush As LinearGradientBrush = New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Red)
            e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            myBrush.Dispose()
        End If
    End Sub

    Private Sub frm_Modif_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub


    ''' <summary>
    ''' Builds statement X_Sc into sSQL(X_Sc) and gathers its @ parameters in X_Par. Id, prefix and
    ''' numeric fields are joined into the text through CInt, so text in those controls that is not
    ''' a number raises a conversion error before any query runs.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        X_Par.Clear()
        Select Case X_Sc
            Case 0  ' Legge Nm
                ' Reads the edited row by its id.
                sSQL(0) = "SELECT * FROM LOG_WD WHERE ID_COL = " & CInt(lbl_Id_Col.Text)
            Case 1  ' Legge Country File
                ' Zone lists for the prefix shown in lbl_Pref_M, which holds the prefix after a
                ' stroke when there is one.
                sSQL(1) = "SELECT * FROM COUNTRY WHERE PREFIX = " & CInt(lbl_Pref_M.Text)
            Case 2  ' Annulla Record
                ' Marks the row cancelled, stamps the cancel date and sets COD_MOD to the cancel
                ' code.
                sSQL(2) = "UPDATE LOG_WD SET COL_ANN = 'Y', "
                sSQL(2) = sSQL(2) & "DATA_ANN = @DATA_ANN,"
                X_Par.Add("@DATA_ANN", X_Dat_Utc)
                sSQL(2) = sSQL(2) & "COD_MOD = 'ANU',"
                ' Cancellation stores the loaded NU_MOD unchanged, even after a save that
                ' Controllo_Errori refused.
                sSQL(2) = sSQL(2) & "NU_MOD = " & CInt(lbl_Num_Mod.Text) & " "
                sSQL(2) = sSQL(2) & "WHERE ID_COL = " & CInt(lbl_Id_Col.Text)
            Case 3  ' Legge Dir_Gen
                sSQL(3) = "SELECT * FROM DIR_GEN WHERE CALL = @CALL "
                X_Par.Add("@CALL", X_Rice_New)
            Case 4  ' Verifiche Call Doppie
                ' Finds another non-cancelled row of the same user and log year with the same
                ' call; the id test leaves out the row being edited.
                sSQL(4) = "SELECT * FROM LOG_WD WHERE CALL_COL = @CALL_COL "
                X_Par.Add("@CALL_COL", Trim(txt_Pre_M.Text) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text))
                sSQL(4) = sSQL(4) & "AND CALL_USER = @CALL_USER "
                X_Par.Add("@CALL_USER", X_Call_Use)
                sSQL(4) = sSQL(4) & "AND COL_ANN = 'N' "
                sSQL(4) = sSQL(4) & "AND ID_COL <> " & CInt(lbl_Id_Col.Text) & " "
                sSQL(4) = sSQL(4) & "AND ANNO_LOG = " & X_Anno_Use
            Case 5 ' Salvataggio
                ' Rewrites every edited column of the row; COD_MOD and NU_MOD come from
                ' Controllo_Modifiche, so that method must run first.
                sSQL(5) = "UPDATE LOG_WD SET "
                sSQL(5) = sSQL(5) & "PROG_RIC = " & CInt(txt_Prog_Rm.Text) & ","
                sSQL(5) = sSQL(5) & "CALL_COL = @CALL_COL,"
                X_Par.Add("@CALL_COL", Trim(txt_Pre_M.Text) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text))
                sSQL(5) = sSQL(5) & "NOME_OPER = @NOME_OPER,"
                X_Par.Add("@NOME_OPER", Trim(txt_Ope_M.Text))
                sSQL(5) = sSQL(5) & "GEN_OPE = @GEN_OPE,"
                X_Par.Add("@GEN_OPE", Trim(txt_Gen_M.Text))
                sSQL(5) = sSQL(5) & "COUNTRY_COL = @COUNTRY_COL,"
                X_Par.Add("@COUNTRY_COL", Trim(lbl_Coun_Lm.Text))
                sSQL(5) = sSQL(5) & "DATA_COL = @DATA_COL,"
                X_Par.Add("@DATA_COL", Trim(cmb_Date_M.Text))
                sSQL(5) = sSQL(5) & "TIME_COL = @TIME_COL,"
                ' Joins hour, minute and the kept seconds, for example "14", "05" and "37" give
                ' "14:05:37".
                X_Par.Add("@TIME_COL", Trim(cmb_Ora_M.Text) & ":" & Trim(cmb_Time_M.Text) & ":" & X_Sec)
                sSQL(5) = sSQL(5) & "DAT_TIM = @DAT_TIM,"
                X_Par.Add("@DAT_TIM", Trim(X_Time_Utc))
                sSQL(5) = sSQL(5) & "DAT_MOD = @DAT_MOD,"
                X_Par.Add("@DAT_MOD", Trim(X_Dat_Utc))
                sSQL(5) = sSQL(5) & "COD_MOD = @COD_MOD,"
                X_Par.Add("@COD_MOD", X_Mod_Cod)
                sSQL(5) = sSQL(5) & "NU_MOD = " & X_Num_Mod & ","
                sSQL(5) = sSQL(5) & "ITU_ZON = @ITU_ZON,"
                X_Par.Add("@ITU_ZON", Trim(cmb_Itu.Text))
                sSQL(5) = sSQL(5) & "PREFIX_COL = " & CInt(X_Rice_Cou) & ","   ' Prefisso Della Country da Inserire nel Log
                sSQL(5) = sSQL(5) & "CLUB_COL = @CLUB_COL,"
                X_Par.Add("@CLUB_COL", Trim(txt_Club_M.Text))
                sSQL(5) = sSQL(5) & "UNIT_COL = " & CInt(txt_Unit_M.Text) & ","
                sSQL(5) = sSQL(5) & "STROKE = @STROKE,"
                X_Par.Add("@STROKE", Trim(lbl_Str_M.Text))
                ' X_Pref_Str holds the stored PREFIX_STROKE until btn_Find_M_Click sets it anew.
                sSQL(5) = sSQL(5) & "PREFIX_STROKE = " & X_Pref_Str & ","
                sSQL(5) = sSQL(5) & "QSO_RST = @QSO_RST,"
                ' Joins the two report combos, for example "5" and "9" give "5-9".
                X_Par.Add("@QSO_RST", Trim(cmb_Rm.Text) & "-" & Trim(cmb_Sm.Text))
                sSQL(5) = sSQL(5) & "QSO_MODE = @QSO_MODE,"
                X_Par.Add("@QSO_MODE", Trim(cmb_Mode_M.Text))
                sSQL(5) = sSQL(5) & "QSO_BAND = @QSO_BAND,"
                X_Par.Add("@QSO_BAND", Trim(lbl_Band_M.Text))
                sSQL(5) = sSQL(5) & "CQ_ZONE = @CQ_ZONE,"
                X_Par.Add("@CQ_ZONE", Trim(cmb_Zon.Text))
                sSQL(5) = sSQL(5) & "AT_CONT = @AT_CONT,"
                X_Par.Add("@AT_CONT", Trim(lbl_Cq_C.Text))
                sSQL(5) = sSQL(5) & "CONT_DESC = @CONT_DESC,"
                X_Par.Add("@CONT_DESC", Trim(lbl_Desc_Contin.Text))
                sSQL(5) = sSQL(5) & "AT_NOAT = @AT_NOAT "
                X_Par.Add("@AT_NOAT", Trim(lbl_AT_N_M.Text))
                sSQL(5) = sSQL(5) & "WHERE ID_COL = " & CInt(lbl_Id_Col.Text)
            Case 6  ' Legge Country File
                ' Country details for the prefix before any stroke, read after each prefix or unit
                ' change.
                sSQL(6) = "SELECT * FROM COUNTRY WHERE PREFIX = " & CInt(X_Rice_Cou)
            Case 7
                ' All change codes in ID_CM order, loaded into X_Cod_Mod.
                sSQL(7) = "SELECT * FROM CODE_MOD ORDER BY ID_CM"
            Case 15
                sSQL(15) = "SELECT * FROM NOMI_OPER "
                sSQL(15) = sSQL(15) & "WHERE NAME = @NAME"
                X_Par.Add("@NAME", Trim(X_Nome))
        End Select
    End Sub

    ''' <summary>
    ''' Copies X_Par onto the current cmd, turning Nothing values into empty strings. It must run
    ''' after cmd is created for the statement that Crea_sSQL just built.
    ''' </summary>
    Private Sub Carica_Parametri()
        For Each X_P As KeyValuePair(Of String, Object) In X_Par
            cmd.Parameters.AddWithValue(X_P.Key, If(X_P.Value, ""))
        Next
    End Sub

    ''' <summary>
    ''' Resource keys are "String" plus a base number plus X_Lang_V; with base 33 and X_Lang_V 1,
    ''' Str gives " 34", Trim removes the sign space and the key becomes "String34".
    ''' </summary>
    Private Sub Assegna_Stringhe()
        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Prg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(297 + X_Lang_V)))
        btn_Sav_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        btn_Exi_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        btn_Cambia_Data_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(371 + X_Lang_V)))
        btn_Ch_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(140 + X_Lang_V)))
    End Sub

    ''' <summary>
    ''' Compares each stored slot with its current value, maps changed slots to codes from X_Cod_Mod
    ''' and appends them to the stored trail. Prefix, club and unit (slots 9 to 11) share one code,
    ''' as do date and time (12 and 13). A changed slot with no Case still sets X_Sav. Example:
    ''' stored "N", with the progressive and the mode changed, gives X_Cod_Mod(5) and X_Cod_Mod(15)
    ''' joined by a dash.
    ''' </summary>
    Private Sub Controllo_Modifiche()
        X_Sav = False
        ' Codes found in this pass, kept at the index of the first slot of each group so a group
        ' adds its code once.
        Dim X_Cod(20) As String
        ' Starts again from the stored trail, so a save refused by Controllo_Errori adds nothing.
        X_Mod_Cod = X_Old_Mod(20)
        Assegna_New()
        For i = 0 To 20
            If X_Old_Mod(i) <> X_New_Mod(i) Then
                Select Case i
                    Case 0
                        X_Cod(0) = X_Cod_Mod(5)
                    Case 2
                        X_Cod(2) = X_Cod_Mod(9)
                    Case 3
                        X_Cod(3) = X_Cod_Mod(14)
                    Case 4
                        X_Cod(4) = X_Cod_Mod(15)
                    Case 8
                        X_Cod(8) = X_Cod_Mod(16)
                    Case 9, 10, 11
                        X_Cod(9) = X_Cod_Mod(7)
                    Case 12, 13
                        X_Cod(12) = X_Cod_Mod(18)
                    Case 14
                        X_Cod(14) = X_Cod_Mod(13)
                    Case 16
                        X_Cod(16) = X_Cod_Mod(17)
                End Select
                X_Sav = True
            End If
        Next
        ' Drops the "N" marker so the trail does not start with it; a stored trail gets the dash
        ' that joins it to the codes of this pass.
        If X_Mod_Cod = "N" Then
            X_Mod_Cod = ""
        ElseIf X_Mod_Cod <> "" Then
            X_Mod_Cod = X_Mod_Cod & "-"
        End If
        If X_Cod(0) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(0) & "-"
        End If
        If X_Cod(2) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(2) & "-"
        End If
        If X_Cod(3) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(3) & "-"
        End If
        If X_Cod(4) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(4) & "-"
        End If
        If X_Cod(8) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(8) & "-"
        End If
        If X_Cod(12) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(12) & "-"
        End If
        If X_Cod(16) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(16) & "-"
        End If
        If X_Cod(9) <> "" Then
            X_Mod_Cod = X_Mod_Cod & X_Cod(9) & "-"
        End If
        ' Removes the trailing dash: codes "A" and "B" give "A-B-" and then "A-B". With no code at
        ' all the "N" marker stays.
        If Len(X_Mod_Cod) > 0 Then
            X_Mod_Cod = X_Mod_Cod.Substring(0, Len(X_Mod_Cod) - 1)
        Else
            X_Mod_Cod = "N"
        End If
        ' Keeps the last 50 characters: a 58-character trail gives s = 8 and Substring(8, 50).
        If Len(X_Mod_Cod) > 50 Then
            Dim s As Integer = Len(X_Mod_Cod) - 50
            X_Mod_Cod = X_Mod_Cod.Substring(s, Len(X_Mod_Cod) - s)
        End If
        ' One increment over the stored count per save, however many fields changed and however
        ' often Save is pressed.
        If X_Sav = True Then
            X_Num_Mod = CInt(lbl_Num_Mod.Text) + 1
        End If
    End Sub

    ''' <summary>
    ''' Blocks a call already logged in another live row, or one that contains the user's own call.
    ''' It sets X_Err_Num to 1 or 2, sets X_Error, shows the reason on the log window and returns
    ''' focus to the prefix.
    ''' </summary>
    Private Sub Verifica_Call()
        X_Err_Num = 0
        X_Error = False
        Dim reader As SqlCeDataReader
        Dim X_Va_V As String
        Dim X_Pro(1) As String
        X_Va_V = Trim(txt_Pre_M.Text) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text) & "' "
        Crea_sSQL(4)
        cmd = New SqlCeCommand(sSQL(4), con_W)
        Carica_Parametri()
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        reader = cmd.ExecuteReader()
        Dim Prova As String = ""
        ' With several matches the warning shows PROG_INV and PROG_RIC of the last row read.
        While reader.Read
            X_Err_Num = 1
            X_Error = True
            X_Pro(0) = reader("PROG_INV").ToString
            X_Pro(1) = reader("PROG_RIC").ToString
        End While
        con_W.Close()
        If X_Err_Num = 1 Then
            frm_Wd_Log.lbl_Avvi.Visible = True
            frm_Wd_Log.lbl_Avvi.BackColor = Color.Yellow
            frm_Wd_Log.lbl_Avvi.ForeColor = Color.Red
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(245 + X_Lang_V))) & " " & X_Pro(0) & "-" & X_Pro(1) & " " & ChrW(13) & My.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
            txt_Pre_M.Focus()
        Else
            ' InStr returns 0 when X_Call_Use is not found in the typed call, so this branch is
            ' taken when it occurs anywhere in it.
            If InStr(X_Va_V, X_Call_Use) <> 0 Then
                X_Err_Num = 2
                X_Error = True
                frm_Wd_Log.lbl_Avvi.Visible = True
                frm_Wd_Log.lbl_Avvi.BackColor = Color.Yellow
                frm_Wd_Log.lbl_Avvi.ForeColor = Color.Red
                frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(102 + X_Lang_V)))
                txt_Pre_M.Focus()
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the combos; called only from the load handler. The two contest dates are
    ''' eight-character values whose characters 7-8, 5-6 and 1-4 are joined by slashes, in that
    ''' order.
    ''' </summary>
    Private Sub Carica_Cmb()
        Dim X_Data(1) As String
        X_Data(0) = X_Date_Contest(1).Substring(6, 2) & "/" & X_Date_Contest(1).Substring(4, 2) & "/" & X_Date_Contest(1).Substring(0, 4)
        X_Data(1) = X_Date_Contest(2).Substring(6, 2) & "/" & X_Date_Contest(2).Substring(4, 2) & "/" & X_Date_Contest(2).Substring(0, 4)
        cmb_Ora_M.Items.Clear()
        cmb_Time_M.Items.Clear()
        cmb_Date_M.Items.Clear()
        cmb_Date_M.Items.Add(X_Data(0))
        cmb_Date_M.Items.Add(X_Data(1))
        cmb_Date_M.Text = "Select Date"
        cmb_Ora_M.Text = "00"
        cmb_Time_M.Text = "00"
        cmb_Mode_M.Items.Add("USB")
        cmb_Mode_M.Items.Add("LSB")
        cmb_Mode_M.Items.Add("AM")
        cmb_Mode_M.Items.Add("FM")
        cmb_Mode_M.Text = "USB"
        cmb_Rm.Items.Add("5")
        cmb_Rm.Items.Add("4")
        cmb_Rm.Items.Add("3")
        cmb_Rm.Items.Add("2")
        cmb_Rm.Items.Add("1")
        cmb_Rm.Text = "5"
        cmb_Sm.Items.Add("9")
        cmb_Sm.Items.Add("8")
        cmb_Sm.Items.Add("7")
        cmb_Sm.Items.Add("6")
        cmb_Sm.Items.Add("5")
        cmb_Sm.Items.Add("4")
        cmb_Sm.Items.Add("3")
        cmb_Sm.Items.Add("2")
        cmb_Sm.Items.Add("1")
        cmb_Sm.Items.Add("0")
        cmb_Sm.Items.Add("9+")
        cmb_Sm.Items.Add("9+5")
        cmb_Sm.Items.Add("9+10")
        cmb_Sm.Items.Add("9+15")
        cmb_Sm.Items.Add("9+20")
        cmb_Sm.Items.Add("9+25")
        cmb_Sm.Items.Add("9+30")
        cmb_Sm.Items.Add("9+35")
        cmb_Sm.Items.Add("9+40")
        cmb_Sm.Items.Add("9+50")
        cmb_Sm.Items.Add("9+60")
        cmb_Sm.Text = "9"
        Dim Mycount As Integer
        Dim Str1 As String
        Dim Str2 As String
        cmb_Time_M.Items.Clear()
        cmb_Ora_M.Items.Clear()
        ' Hours 0 to 23 and minutes 0 to 59 are padded to two digits: Str(7) gives " 7", Trim
        ' gives "7", and the pad gives "07".
        For Mycount = 0 To 23
            Str1 = Trim(Str(Mycount))
            If Str1.Length = 1 Then
                Str1 = "0" & Str1
            End If
            cmb_Ora_M.Items.Add(Str1)
        Next Mycount
        For Mycount = 0 To 59
            Str2 = Trim(Str(Mycount))
            If Str2.Length = 1 Then
                Str2 = "0" & Str2
            End If
            cmb_Time_M.Items.Add(Str2)
        Next
    End Sub

    ''' <summary>
    ''' Takes the current control values into X_New_Mod using the slot layout of Carica_Dati_M. Slot
    ''' 3 joins the report combos as "5-9", and slot 13 rebuilds the time with X_Sec, so an
    ''' untouched time matches the stored value.
    ''' </summary>
    Private Sub Assegna_New()
        X_New_Mod(0) = txt_Prog_Rm.Text
        X_New_Mod(1) = txt_Ope_M.Text
        X_New_Mod(2) = txt_Gen_M.Text
        X_New_Mod(3) = Trim(cmb_Rm.Text) & "-" & Trim(cmb_Sm.Text)
        X_New_Mod(4) = cmb_Mode_M.Text
        X_New_Mod(5) = lbl_Band_M.Text
        X_New_Mod(6) = lbl_Cq_C.Text
        X_New_Mod(7) = lbl_Desc_Contin.Text
        X_New_Mod(8) = cmb_Zon.Text
        X_New_Mod(9) = txt_Pre_M.Text
        X_New_Mod(10) = txt_Club_M.Text
        X_New_Mod(11) = txt_Unit_M.Text
        X_New_Mod(12) = cmb_Date_M.Text
        X_New_Mod(13) = cmb_Ora_M.Text & ":" & cmb_Time_M.Text & ":" & X_Sec
        X_New_Mod(14) = lbl_Coun_Lm.Text
        X_New_Mod(15) = lbl_AT_N_M.Text
        X_New_Mod(16) = cmb_Itu.Text
    End Sub

    ''' <summary>
    ''' Reads the row into the controls and into X_Old_Mod, then fills the zone lists from COUNTRY.
    ''' Setting the text boxes runs their TextChanged handlers; the prefix change, for example,
    ''' looks up the country and refills the country labels.
    ''' </summary>
    Private Sub Carica_Dati_M()
        Crea_sSQL(0)
        Dim reader As SqlCeDataReader
        Dim Call_St As String ' Solo nominativo
        Dim Ln1 As Integer
        Dim Pre_St As String
        Dim Suf_St As String
        Dim x As Integer
        Dim X_Rec(0) As String
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        reader = cmd.ExecuteReader()
        Call_St = ""
        While reader.Read
            X_Old_Mod(0) = reader("PROG_RIC").ToString
            txt_Prog_Rm.Text = reader("PROG_RIC").ToString
            ' X_Old_Mod(1) is set before the text box, so txt_Ope_M_TextChanged sees equal text
            ' and skips the name lookup.
            X_Old_Mod(1) = reader("NOME_OPER").ToString
            txt_Ope_M.Text = reader("NOME_OPER").ToString
            X_Old_Mod(2) = reader("GEN_OPE").ToString
            txt_Gen_M.Text = reader("GEN_OPE").ToString
            X_Old_Mod(3) = reader("QSO_RST").ToString
            Call_St = reader("QSO_RST").ToString
            X_Old_Mod(4) = reader("QSO_MODE").ToString
            cmb_Mode_M.Text = reader("QSO_MODE").ToString
            X_Old_Mod(5) = reader("QSO_BAND").ToString
            lbl_Band_M.Text = reader("QSO_BAND").ToString
            X_Old_Mod(6) = reader("AT_CONT").ToString
            lbl_Cq_C.Text = reader("AT_CONT").ToString
            X_Old_Mod(7) = reader("CONT_DESC").ToString
            lbl_Desc_Contin.Text = reader("CONT_DESC").ToString
            X_Old_Mod(8) = reader("CQ_ZONE").ToString
            cmb_Zon.Text = reader("CQ_ZONE").ToString
            lbl_Str_M.Text = reader("STROKE").ToString
            ' PREFIX_STROKE must hold a number, or CInt raises here.
            X_Pref_Str = CInt(reader("PREFIX_STROKE").ToString)
            ' A stroke row shows its prefix as "PREFIX_COL/PREFIX_STROKE", such as "12/3", and
            ' lbl_Pref_M takes the part after the stroke for the COUNTRY lookup.
            If reader("STROKE").ToString = "Y" Then
                X_Str = True
                X_Old_Mod(9) = reader("PREFIX_COL").ToString & "/" & reader("PREFIX_STROKE").ToString
                txt_Pre_M.Text = reader("PREFIX_COL").ToString & "/" & reader("PREFIX_STROKE").ToString
                lbl_Pref_M.Text = reader("PREFIX_STROKE").ToString
            Else
                X_Str = False
                X_Old_Mod(9) = reader("PREFIX_COL").ToString
                txt_Pre_M.Text = reader("PREFIX_COL").ToString
                lbl_Pref_M.Text = reader("PREFIX_COL").ToString
            End If
            X_Old_Mod(10) = reader("CLUB_COL").ToString
            txt_Club_M.Text = reader("CLUB_COL").ToString
            X_Old_Mod(11) = reader("UNIT_COL").ToString
            txt_Unit_M.Text = reader("UNIT_COL").ToString
            X_Old_Mod(12) = reader("DATA_COL").ToString
            cmb_Date_M.Text = reader("DATA_COL").ToString
            X_Old_Mod(13) = reader("TIME_COL").ToString
            ' TIME_COL is split by position, so it must have at least eight characters: "14:05:37"
            ' gives hour "14", minute "05" and seconds "37".
            cmb_Ora_M.Text = Trim(X_Old_Mod(13)).Substring(0, 2)
            cmb_Time_M.Text = Trim(X_Old_Mod(13)).Substring(3, 2)
            X_Sec = Trim(X_Old_Mod(13)).Substring(6, 2)
            lbl_Data_M.Text = reader("DATA_COL").ToString & " " & reader("TIME_COL").ToString
            X_Old_Mod(14) = reader("COUNTRY_COL").ToString
            lbl_Coun_Lm.Text = reader("COUNTRY_COL").ToString
            X_Old_Mod(15) = reader("AT_NOAT").ToString
            lbl_AT_N_M.Text = reader("AT_NOAT").ToString
            X_Old_Mod(16) = reader("ITU_ZON").ToString
            cmb_Itu.Text = reader("ITU_ZON").ToString
            lbl_Num_Mod.Text = reader("NU_MOD").ToString
            X_Num_Mod = CInt(reader("NU_MOD").ToString)
            X_Mod_Cod = reader("COD_MOD").ToString
            X_Old_Mod(20) = reader("COD_MOD").ToString
            ' Copies all 21 slots so that slots no handler updates compare equal at save.
            For x = 0 To 20
                X_New_Mod(x) = X_Old_Mod(x)
            Next x
        End While


        con_W.Close()
        ' Splits the stored report after its first two characters: "5-9" gives Ln1 = 1, "5" and
        ' "9", while "5-9+20" gives Ln1 = 4 and "9+20". With no matching row Call_St stays empty
        ' and Substring raises.
        Ln1 = Len(Trim(Call_St)) - 2
        Pre_St = Call_St.Substring(0, 1)
        Suf_St = Call_St.Substring(2, Ln1)
        cmb_Rm.Text = Pre_St
        cmb_Sm.Text = Suf_St
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader = cmd.ExecuteReader()
        Dim Zona As String = ""
        Dim Itu As String = ""
        While reader.Read
            Zona = reader("ZONE_CQ").ToString
            Itu = reader("ITU_ZONE").ToString
        End While
        con_D.Close()
        ' The zone values are comma lists, such as "14,15", which become one item each. When the
        ' CQ value has no comma, cmb_Zon is left with no items and cmb_Itu is neither cleared nor
        ' refilled; the texts set from the row stay.
        cmb_Zon.Items.Clear()
        If InStr(Zona, ",") <> 0 Then
            Dim str As String = Zona
            Dim ch As Char = ","
            Dim result() As String = str.Split(ch)
            For Each s As String In result
                X_Rec(0) = s
                cmb_Zon.Items.Add(X_Rec(0))
            Next s
            cmb_Itu.Items.Clear()
            If InStr(Itu, ",") <> 0 Then
                Dim str_1 As String = Itu
                Dim ch_1 As Char = ","
                Dim result_1() As String = str_1.Split(ch_1)
                For Each s_1 As String In result_1
                    Dim X_ItuC As String = s_1
                    cmb_Itu.Items.Add(X_ItuC)
                Next s_1
            Else
                cmb_Itu.Items.Add(Itu)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the change codes into X_Cod_Mod starting at index 1, matching the fixed indexes used
    ''' in Controllo_Modifiche.
    ''' </summary>
    Private Sub Carica_Cod_Mod()
        Crea_sSQL(7)
        Dim reader As SqlCeDataReader
        cmd = New SqlCeCommand(sSQL(7), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader = cmd.ExecuteReader()
        Dim I As Integer
        I = 1
        While reader.Read()
            X_Cod_Mod(I) = reader("CODE").ToString
            I = I + 1
        End While
        con_D.Close()
    End Sub
    ''' <summary>
    ''' Refreshes the country labels for X_Rice_Cou and sets the shared X_Pref_Del that
    ''' btn_Find_M_Click tests. With no row every value stays as it was; with several rows the last
    ''' one wins.
    ''' </summary>
    Private Sub Legge_Country()
        Crea_sSQL(6)
        Dim reader As SqlCeDataReader
        cmd = New SqlCeCommand(sSQL(6), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader = cmd.ExecuteReader()
        While reader.Read()
            lbl_Coun_Lm.Text = reader("COUNTRY_NAME").ToString
            lbl_Cq_C.Text = reader("CONT_AT").ToString
            lbl_Desc_Contin.Text = reader("DESC_CON").ToString
            X_Pref_Del = reader("PREF_DEL").ToString
        End While
        con_D.Close()
    End Sub

    ''' <summary>
    ''' Looks up X_Rice_New in DIR_GEN and fills operator, gender, continent, zone, enabling and AT
    ''' labels from it.
    ''' </summary>
    Private Sub Legge_Dir()
        ' Starts as an error and is cleared only when a row is read, so X_Error doubles as the
        ' not-found flag for btn_Find_M_Click.
        X_Error = True
        Crea_sSQL(3)
        Dim reader As SqlCeDataReader
        Dim varString As String
        cmd = New SqlCeCommand(sSQL(3), con_D)
        Carica_Parametri()
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader = cmd.ExecuteReader()
        varString = ""
        While reader.Read()
            txt_Ope_M.Text = reader("OPER").ToString
            txt_Gen_M.Text = reader("M_F").ToString
            lbl_Cq_C.Text = reader("AT_CONT").ToString
            lbl_Desc_Contin.Text = (reader("CONT_DESC").ToString)
            cmb_Zon.Text = reader("CQ_ZONE").ToString
            lbl_Ab_So.Text = reader("ABIL_SOSPESA").ToString
            lbl_Ab_Wd.Text = reader("ABIL_WD").ToString
            lbl_AT_N_M.Text = reader("AT_NOAT").ToString
            X_Error = False
        End While
        con_D.Close()
    End Sub


    ''' <summary>
    ''' Writes the UPDATE built by Crea_sSQL(5); X_Mod_Cod and X_Num_Mod must already come from
    ''' Controllo_Modifiche.
    ''' </summary>
    Private Sub Salva_Dati_M()
        Crea_sSQL(5)
        cmd = New SqlCeCommand(sSQL(5), con_W)
        Carica_Parametri()
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Stops at the first rule that fails: an operator shorter than 2 characters gives 1, a gender
    ''' other than "M" or "F" gives 2, and an empty progressive gives 3. A short operator skips the
    ''' other two checks.
    ''' </summary>
    Private Sub Controllo_Errori()
        X_Error = False
        X_Err_Num = 0
        If txt_Ope_M.TextLength < 2 Then
            X_Error = True
            X_Err_Num = 1
        Else
            If txt_Gen_M.Text = "M" Or txt_Gen_M.Text = "F" Then 'OK
            Else
                X_Error = True
                X_Err_Num = 2
                Exit Sub
            End If
            If txt_Prog_Rm.TextLength < 1 Then
                X_Error = True
                X_Err_Num = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up X_Nome in NOMI_OPER and puts CODE_NAME of the last row read into txt_Gen_M; with no
    ''' row the box becomes empty.
    ''' </summary>
    Private Sub Legge_Nome()
        Dim X_Pref_L As String = ""
        Dim reader As SqlCeDataReader
        Crea_sSQL(15)
        cmd = New SqlCeCommand(sSQL(15), con_D)
        Carica_Parametri()
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader = cmd.ExecuteReader()
        While reader.Read()
            X_Pref_L = reader("CODE_NAME").ToString
        End While
        txt_Gen_M.Text = X_Pref_L
    End Sub

    ''' <summary>
    ''' Prefix input, upper-cased first. Digits are allowed but not a leading zero, and "\" becomes
    ''' "/". A letter typed after at least one digit moves to the club box, replacing its text, and
    ''' Enter moves there too. Setting KeyChar to Chr(0) drops the key.
    ''' </summary>
    Private Sub txt_Pre_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pre_M.KeyPress
        Dim X_v_Let As String
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Pre_M.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 8 And txt_Pre_M.TextLength > 0 Then
            If txt_Pre_M.TextLength = 1 Then
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
                txt_Pre_M.Focus()
            Else
                e.KeyChar = Chr(X_KeyAscii)
            End If
        ElseIf X_KeyAscii = 13 And txt_Pre_M.TextLength > 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            txt_Club_M.Focus()
        Else
            If X_KeyAscii = 47 Or X_KeyAscii = 92 Then
                X_KeyAscii = 47
            End If
            If X_KeyAscii = 47 And txt_Pre_M.TextLength = 0 Then
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii = 47 And X_Stroke = False And txt_Pre_M.TextLength > 0 Then
                txt_Pre_M.SelectionStart = txt_Pre_M.TextLength
                If X_Last_chr = Chr(X_KeyAscii) Then
                    X_KeyAscii = 0
                End If
                e.KeyChar = Chr(X_KeyAscii)
            Else
                If X_KeyAscii > 64 And X_KeyAscii < 91 Then
                    If txt_Pre_M.TextLength > 0 Then
                        X_v_Let = Chr(X_KeyAscii)
                        X_KeyAscii = 0
                        e.KeyChar = Chr(X_KeyAscii)
                        txt_Club_M.Text = X_v_Let
                        txt_Club_M.Focus()
                        Exit Sub
                    End If
                End If
                If X_KeyAscii > 47 And X_KeyAscii < 58 Then
                    e.KeyChar = Chr(X_KeyAscii)
                Else
                    X_KeyAscii = 0
                    e.KeyChar = Chr(X_KeyAscii)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the stroke state and the country prefix on every change, then reads the country
    ''' details.
    ''' </summary>
    Private Sub txt_Pre_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Pre_M.TextChanged
        Dim X_Rice_Cou_All As String
        X_Rice_Cou_All = txt_Pre_M.Text
        ' When Contr_Zero flags the text, it is replaced by X_value_Z, which runs this handler
        ' again with the new text.
        Contr_Zero(txt_Pre_M.Text)
        If X_Err_Zero Then
            txt_Pre_M.Text = X_value_Z
            X_Err_Zero = False
        End If
        If InStr(txt_Pre_M.Text, "/") <> 0 Then
            X_Rice_pos = InStr(1, txt_Pre_M.Text, "/", CompareMethod.Text)
            X_Stroke = True
            X_Str = True
            lbl_Str_M.Text = "Y"
            ' "12/3" gives X_Rice_pos 3, X_Po 2 and X_Rice_Cou "12"; lbl_Pref_M is updated only in
            ' the no-stroke branch.
            Dim X_Po As Integer = X_Rice_pos - 1
            X_Rice_Cou = X_Rice_Cou_All.Substring(0, X_Po)
        Else
            X_Rice_Cou = txt_Pre_M.Text
            X_Stroke = False
            X_Str = False
            lbl_Str_M.Text = "N"
            lbl_Pref_M.Text = txt_Pre_M.Text
        End If
        Legge_Country()
    End Sub

    ''' <summary>
    ''' Club input, upper-cased: letters are accepted, and a digit from 1 to 9 typed after at least
    ''' one letter starts the unit box with that digit. Zero and a digit on an empty club are
    ''' dropped.
    ''' </summary>
    Private Sub txt_Club_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club_M.KeyPress
        Dim X_v_num As String
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If X_KeyAscii = 8 And txt_Club_M.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 And txt_Club_M.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
            txt_Unit_M.Focus()
        ElseIf X_KeyAscii > 64 And X_KeyAscii < 91 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 48 And X_KeyAscii < 58 Then
            If txt_Club_M.TextLength > 0 Then
                X_v_num = Chr(X_KeyAscii)
                X_KeyAscii = 0
                txt_Unit_M.Text = X_v_num
                txt_Unit_M.Focus()
                e.KeyChar = Chr(X_KeyAscii)
                Exit Sub
            Else
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            End If
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    ''' <summary>
    ''' Exactly "AT" gives "A", any other club gives "N"; this value is written to AT_NOAT.
    ''' </summary>
    Private Sub txt_Club_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Club_M.TextChanged
        If txt_Club_M.Text = "AT" Then  ' Verifico se Call AT
            lbl_AT_N_M.Text = "A"
        Else
            lbl_AT_N_M.Text = "N"
        End If
    End Sub

    ''' <summary>
    ''' Unit input. The length checks read the prefix box, so Enter runs btn_Find_M_Click whenever
    ''' the prefix holds text. A letter replaces the club text and moves focus there.
    ''' </summary>
    Private Sub txt_Unit_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Unit_M.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Pre_M.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 And txt_Pre_M.TextLength > 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            btn_Find_M_Click(sender, e)
        ElseIf X_KeyAscii = 13 And txt_Pre_M.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 8 And txt_Pre_M.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            If X_KeyAscii = 47 Or X_KeyAscii = 92 Then
                X_KeyAscii = 47
            End If
            If X_KeyAscii = 47 And txt_Pre_M.TextLength = 0 Then
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii = 47 And X_Stroke = False And txt_Pre_M.TextLength > 0 Then
                If X_Last_chr = Chr(X_KeyAscii) Then
                    X_KeyAscii = 0
                End If
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii > 64 And X_KeyAscii < 91 Then
                Dim X_v_Let As String
                X_v_Let = Chr(X_KeyAscii)
                X_KeyAscii = 0
                txt_Club_M.Text = X_v_Let
                txt_Club_M.Focus()
                e.KeyChar = Chr(X_KeyAscii)
            ElseIf X_KeyAscii > 47 And X_KeyAscii < 58 Then
                e.KeyChar = Chr(X_KeyAscii)
            Else
                X_KeyAscii = 0
                e.KeyChar = Chr(X_KeyAscii)
            End If
        End If
    End Sub

    Private Sub txt_Unit_M_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Unit_M.LostFocus

    End Sub

    ''' <summary>
    ''' After a unit change, recomputes X_Last_chr, stroke state and country from the prefix, checks
    ''' the prefix limit, then shows the flag resource named "Flag_" plus the prefix, such as
    ''' "Flag_12".
    ''' </summary>
    Private Sub txt_Unit_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Unit_M.TextChanged
        Dim X_Rice_Cou_All As String
        Dim FlagNme As String
        Dim X_To As Integer
        Dim X_Rice_To As Integer
        If txt_Pre_M.TextLength = 0 Then
            Exit Sub
        End If
        ' A lone "0" prefix is emptied and processing stops.
        If txt_Pre_M.Text = "0" And txt_Pre_M.TextLength < 2 Then
            txt_Pre_M.Text = ""
            Exit Sub
        End If
        Contr_Zero(txt_Unit_M.Text)
        If X_Err_Zero Then
            txt_Unit_M.Text = X_value_Z
            X_Err_Zero = False
        End If
        FlagNme = ""
        X_Rice_Cou_All = txt_Pre_M.Text
        X_To = (txt_Pre_M.TextLength - 1)
        If txt_Pre_M.TextLength > 0 Then
            X_Last_chr = X_Rice_Cou_All.Substring(X_To, 1)
            If InStr(txt_Pre_M.Text, "/") <> 0 Then
                X_Stroke = True
            Else
                X_Stroke = False
            End If
        End If
        If txt_Pre_M.TextLength > 0 Then
            If X_Stroke Then
                X_Rice_pos = InStr(1, txt_Pre_M.Text, "/", CompareMethod.Text)
                X_Rice_To = X_Rice_pos - 1
                X_Rice_Cou = X_Rice_Cou_All.Substring(0, X_Rice_To)
            Else
                X_Rice_Cou = txt_Pre_M.Text
            End If
            Legge_Country()
        Else
            lbl_Coun_Lm.Text = ""
        End If
        ' A prefix above X_Impos(0) shows the message and returns before the flag is changed.
        If CInt(X_Rice_Cou) > X_Impos(0) Then
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
            txt_Pre_M.Focus()
            Exit Sub
        End If
        If txt_Pre_M.TextLength > 0 Then
            X_Last_chr = X_Rice_Cou_All.Substring(X_To, 1)
        End If
        If txt_Pre_M.TextLength = 0 Then
            FlagNme = "Flag_1"
        Else
            FlagNme = "Flag_" & Trim(Str(X_Rice_Cou))
        End If
        frm_Wd_Log.pic_Coll.Image = My.Resources.ResourceManager.GetObject(FlagNme)
    End Sub

    ''' <summary>
    ''' Progressive input: digits only, no leading zero, and Enter moves to the Save button.
    ''' </summary>
    Private Sub txt_Prog_Rm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Prog_Rm.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Prog_Rm.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 And txt_Prog_Rm.TextLength > 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            btn_Sav_M.Focus()
        ElseIf X_KeyAscii = 13 And txt_Prog_Rm.TextLength = 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 8 And txt_Prog_Rm.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 47 And X_KeyAscii < 58 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If

    End Sub

    ''' <summary>
    ''' Keeps slot 0 of X_New_Mod current; Assegna_New sets it again at save.
    ''' </summary>
    Private Sub txt_Prog_Rm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Prog_Rm.TextChanged
        Contr_Zero(txt_Prog_Rm.Text)
        If X_Err_Zero Then
            txt_Prog_Rm.Text = X_value_Z
            X_Err_Zero = False
        End If
        If txt_Prog_Rm.TextLength > 0 Then
            X_New_Mod(0) = txt_Prog_Rm.Text
        End If
    End Sub

    ''' <summary>
    ''' Gender input takes only "F" or "M"; the box is emptied first, so each key replaces the
    ''' previous letter and the field holds one character.
    ''' </summary>
    Private Sub txt_Gen_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Gen_M.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        If X_KeyAscii = 8 And txt_Gen_M.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 And txt_Gen_M.TextLength > 0 Then
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
            btn_Sav_M.Focus()
        ElseIf X_KeyAscii = 70 Or X_KeyAscii = 77 Then
            txt_Gen_M.Text = ""
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    Private Sub txt_Gen_M_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Gen_M.MouseHover
        If txt_Gen_M.TextLength > 0 Then
            If txt_Gen_M.TextLength > 0 Then
                If txt_Gen_M.Text = "F" Then
                    toolTip1.SetToolTip(Me.txt_Gen_M, "Lady")
                Else
                    toolTip1.SetToolTip(Me.txt_Gen_M, "Hunter")
                End If
            End If
        End If

    End Sub

    Private Sub txt_Gen_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Gen_M.TextChanged
        X_New_Mod(2) = txt_Gen_M.Text
    End Sub

    ''' <summary>
    ''' The combos drop every typed key, so values change only by choosing from their lists or from
    ''' code.
    ''' </summary>
    Private Sub cmb_Rm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Rm.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Rm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Rm.SelectedIndexChanged

    End Sub

    Private Sub cmb_Sm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Sm.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Sm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Sm.SelectedIndexChanged

    End Sub

    Private Sub cmb_Mode_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Mode_M.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Mode_M_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Mode_M.SelectedIndexChanged
        X_New_Mod(4) = cmb_Mode_M.Text
    End Sub

    Private Sub cmb_Date_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Date_M.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Date_M_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Date_M.SelectedIndexChanged

    End Sub

    Private Sub cmb_Ora_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Ora_M.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Ora_M_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Ora_M.SelectedIndexChanged

    End Sub

    Private Sub cmb_Time_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Time_M.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Time_M_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Time_M.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Toggles the date panel. While it is open the main clock timer is stopped and Save is
    ''' disabled. Closing it here restores only the label; the combo values stay and are still
    ''' compared at save.
    ''' </summary>
    Private Sub btn_Cambia_Data_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cambia_Data_M.Click
        If pan_Time.Visible = True Then
            frm_Main.tim_Clock.Enabled = True
            pan_Time.Visible = False
            btn_Sav_M.Enabled = True
            lbl_Data_M.Text = X_Old_Mod(12) & " " & X_Old_Mod(13)
        Else
            frm_Main.tim_Clock.Enabled = False
            lbl_Data_M.Text = ""
            pan_Time.Visible = True
            btn_Sav_M.Enabled = False
            cmb_Date_M.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Confirms the panel and re-enables Save. The label shows the chosen date with ":00" seconds,
    ''' and the clock is restarted only when no date was picked.
    ''' </summary>
    Private Sub btn_Ch_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ch_M.Click
        If Trim(lbl_Data_M.Text) = "" Then
            lbl_Data_M.Text = X_Old_Mod(12) & " " & X_Old_Mod(13)
        End If
        pan_Time.Visible = False
        btn_Sav_M.Enabled = True
        If cmb_Date_M.Text <> "Select Date" Then
            lbl_Data_M.Text = cmb_Date_M.Text & " " & cmb_Ora_M.Text & ":" & cmb_Time_M.Text & ":00"
        Else
            frm_Main.tim_Clock.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks a retyped call in order: deleted prefix, duplicate or own call, stroke split, DIR_GEN
    ''' lookup, enabling flags, then not found. Each failure shows a message, disables Save and
    ''' returns. Success shows the call in one label, hides the three input boxes and enables Save.
    ''' </summary>
    Private Sub btn_Find_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find_M.Click
        Dim Call_St As String
        Dim Ln2 As Integer
        frm_Wd_Log.lbl_Avvi.Visible = False
        ' X_Pref_Del comes from the last country read; it is reset so that the next press goes on
        ' unless a new country read sets it again.
        If X_Pref_Del = "Y" Then
            X_Pref_Del = "N"
            frm_Wd_Log.lbl_Avvi.Visible = True
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(575 + X_Lang_V))) & "-" & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
            txt_Pre_M.Focus()
            btn_Sav_M.Enabled = False
            btn_Ana.Enabled = False
            btn_Del_M.Enabled = False
            btn_Find_M.Enabled = False
            Exit Sub
        End If
        btn_Find_M.Enabled = False
        Verifica_Call()
        If X_Error Then
            btn_Sav_M.Enabled = False
            txt_Pre_M.Focus()
            Exit Sub
        End If
        If X_Stroke Then
            Call_St = txt_Pre_M.Text
            ' Length of the part after the stroke: "12/3" has length 4 and X_Rice_pos 3, so Ln2 is
            ' 1, the part is "3" and X_Pref_Str becomes 3.
            Ln2 = txt_Pre_M.TextLength - X_Rice_pos
            ' A trailing stroke such as "12/" leaves no prefix after it and is refused, as in the
            ' log window.
            If Ln2 = 0 Then
                frm_Wd_Log.lbl_Avvi.Visible = True
                frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                btn_Sav_M.Enabled = False
                txt_Pre_M.Focus()
                Exit Sub
            End If
            X_Rice_New = Call_St.Substring(X_Rice_pos, Ln2) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text)
            X_Pref_Str = CInt(Call_St.Substring(X_Rice_pos, Ln2))
        Else
            X_Rice_New = Trim(txt_Pre_M.Text) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text)
            X_Pref_Str = CInt(txt_Pre_M.Text)
        End If
        Legge_Dir()
        ' Checked before the not-found test; when no DIR_GEN row was read, these labels keep their
        ' earlier values.
        If lbl_Ab_So.Text = "Y" Or lbl_Ab_Wd.Text = "N" Then
            frm_Wd_Log.lbl_Avvi.ForeColor = Color.Red
            frm_Wd_Log.lbl_Avvi.BackColor = Color.Yellow
            frm_Wd_Log.lbl_Avvi.Visible = True
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(586 + X_Lang_V)))
            btn_Ana.Enabled = False
            btn_Sav_M.Enabled = False
            btn_Del_M.Enabled = False
            Exit Sub
        End If
        ' Not found: Delete is hidden and Insert shown so the call can be added to the directory.
        If X_Error Then
            frm_Wd_Log.lbl_Avvi.Visible = True
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(192 + X_Lang_V)))
            btn_Del_M.Visible = False
            btn_Inserim.Visible = True
            btn_Sav_M.Enabled = False
            txt_Pre_M.Focus()
            Exit Sub
        End If
        lbl_Call_M.Visible = True
        lbl_Call_M.Text = txt_Pre_M.Text & txt_Club_M.Text & txt_Unit_M.Text
        txt_Pre_M.Visible = False
        txt_Club_M.Visible = False
        txt_Unit_M.Visible = False
        btn_Sav_M.Enabled = True
        txt_Prog_Rm.Focus()
    End Sub

    ''' <summary>
    ''' Save runs in cancel mode or edit mode. In edit mode nothing is written and the form stays
    ''' open when no compared slot changed or validation fails.
    ''' </summary>
    Private Sub btn_Sav_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav_M.Click
        frm_Wd_Log.lbl_Avvi.Visible = False
        ' Cancel mode, armed by btn_Del_M_Click. Closing the form does not leave this handler, so
        ' it exits after the close: the emptied controls must not be saved over the cancelled row.
        If X_Annul Then
            Crea_sSQL(2)
            cmd = New SqlCeCommand(sSQL(2), con_W)
            Carica_Parametri()
            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If
            cmd.ExecuteNonQuery()
            frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
            frm_Wd_Log.lbl_Avvi.Visible = False
            frm_Situa_Point.Carica_Punti()
            frm_Situa_Point.Calcolo_Score()
            frm_Situa_Qso.Show_Data()
            frm_Situa_Coun.Show_Data()
            frm_Situa_Coun.Show_Data_Q()
            Call btn_Exi_M_Click(sender, e)
            Exit Sub
        End If
        ' Must run before Controllo_Errori: it sets X_Sav, X_Mod_Cod and X_Num_Mod, which the
        ' UPDATE uses.
        Controllo_Modifiche()
        If X_Sav Then
            Controllo_Errori()
            If X_Error Then
                Select Case X_Err_Num
                    Case 1
                        frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(198 + X_Lang_V))) 'operatore
                        frm_Wd_Log.lbl_Avvi.Visible = True
                        txt_Ope_M.Focus()
                        Exit Sub
                    Case 2
                        frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(202 + X_Lang_V))) ' Mystero G M F
                        frm_Wd_Log.lbl_Avvi.Visible = True
                        txt_Gen_M.Focus()
                        Exit Sub
                    Case 3
                        frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(104 + X_Lang_V))) '  Programmazione
                        frm_Wd_Log.lbl_Avvi.Visible = True
                        txt_Prog_Rm.Focus()
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select
            End If
            ' After the write the score and summary forms are reloaded and X_Backup is set, then
            ' Clear and Exit close the form.
            Salva_Dati_M()
            frm_Situa_Point.Carica_Punti()
            frm_Situa_Point.Calcolo_Score()
            frm_Situa_Qso.Show_Data()
            frm_Situa_Coun.Show_Data()
            frm_Situa_Coun.Show_Data_Q()
            X_Backup = True
            Call btn_Clear_M_Click(sender, e)
            Call btn_Exi_M_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the stored row, which also resets X_Old_Mod and X_New_Mod. It shows the call boxes
    ''' again, leaves cancel mode and restores the buttons to their edit state.
    ''' </summary>
    Private Sub btn_Clear_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear_M.Click
        btn_Find_M.Enabled = True
        frm_Wd_Log.lbl_Avvi.Visible = False
        Carica_Dati_M()
        lbl_Call_M.Visible = False
        lbl_Call_M.Text = ""
        txt_Pre_M.Visible = True
        txt_Club_M.Visible = True
        txt_Unit_M.Visible = True
        X_Annul = False
        btn_Del_M.Enabled = True
        btn_Ana.Enabled = True
        btn_Ana.Visible = True
        btn_Inserim.Enabled = True
        btn_Inserim.Visible = False
        btn_Del_M.Visible = True
        btn_Sav_M.Enabled = True
        txt_Prog_Rm.Focus()
    End Sub

    ''' <summary>
    ''' Only arms cancel mode and shows the confirmation text; nothing is written until Save, and
    ''' Clear or Escape disarms it.
    ''' </summary>
    Private Sub btn_Del_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del_M.Click
        X_Annul = True
        btn_Find_M.Enabled = False
        frm_Wd_Log.lbl_Avvi.Visible = True
        frm_Wd_Log.lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(238 + X_Lang_V))) & " " & lbl_Prog_Mm.Text & ChrW(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
        btn_Sav_M.Enabled = True
    End Sub

    Private Sub btn_Exi_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exi_M.Click
        Me.Close()
    End Sub

    Private Sub cmb_Zon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_zon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Zon.SelectedIndexChanged
        X_New_Mod(8) = cmb_Zon.Text
    End Sub


    ''' <summary>
    ''' Puts the caret at the end without selecting, so typing appends to the name.
    ''' </summary>
    Private Sub txt_Ope_M_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ope_M.GotFocus
        If txt_Ope_M.TextLength > 0 Then
            txt_Ope_M.SelectionLength = 0
            txt_Ope_M.SelectionStart = txt_Ope_M.TextLength
        End If
    End Sub

    ''' <summary>
    ''' Operator name input, upper-cased. Capital letters and six further character codes are
    ''' accepted. Space, dot and apostrophe are refused as the first character and when equal to
    ''' X_Last_chr. Enter moves focus to the gender box.
    ''' </summary>
    Private Sub txt_Ope_M_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ope_M.KeyPress
        Dim X_KeyAscii As Short
        e.KeyChar = UCase(e.KeyChar)
        X_KeyAscii = Asc(e.KeyChar)
        If X_KeyAscii = 8 And txt_Ope_M.TextLength > 0 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 13 And txt_Ope_M.TextLength > 0 Then
            txt_Gen_M.Focus()
        ElseIf X_KeyAscii = 32 And txt_Ope_M.TextLength > 0 Then
            If X_Last_chr = Chr(X_KeyAscii) Then
                X_KeyAscii = 0
            End If
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 46 And txt_Ope_M.TextLength > 0 Then
            If X_Last_chr = Chr(X_KeyAscii) Then
                X_KeyAscii = 0
            End If
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 39 And txt_Ope_M.TextLength > 0 Then
            If X_Last_chr = Chr(X_KeyAscii) Then
                X_KeyAscii = 0
            End If
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii > 64 And X_KeyAscii < 91 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 200 Or X_KeyAscii = 201 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 192 Or X_KeyAscii = 204 Then
            e.KeyChar = Chr(X_KeyAscii)
        ElseIf X_KeyAscii = 210 Or X_KeyAscii = 217 Then
            e.KeyChar = Chr(X_KeyAscii)
        Else
            X_KeyAscii = 0
            e.KeyChar = Chr(X_KeyAscii)
        End If
    End Sub

    ''' <summary>
    ''' Leaving with fewer than 2 characters fills the box with a resource text; otherwise the name
    ''' lookup refreshes the gender.
    ''' </summary>
    Private Sub txt_Ope_M_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ope_M.LostFocus
        If txt_Ope_M.TextLength < 2 Then
            txt_Ope_M.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(384 + X_Lang_V)))
        Else
            X_Nome = txt_Ope_M.Text
            Legge_Nome()
        End If
    End Sub

    ''' <summary>
    ''' Each change away from the stored name runs the NOMI_OPER lookup, so the gender box follows
    ''' the typed name.
    ''' </summary>
    Private Sub txt_Ope_M_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Ope_M.TextChanged
        If txt_Ope_M.Text <> X_Old_Mod(1) Then
            X_Nome = txt_Ope_M.Text
            Legge_Nome()
            X_New_Mod(1) = txt_Ope_M.Text
        End If
    End Sub

    Private Sub cmb_Itu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Itu.KeyPress
        Dim X_KeyAscii As Short = Asc(e.KeyChar)
        X_KeyAscii = 0
        e.KeyChar = Chr(X_KeyAscii)
    End Sub

    Private Sub cmb_Itu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Itu.SelectedIndexChanged
        X_New_Mod(16) = cmb_Itu.Text
    End Sub

    ''' <summary>
    ''' Passes the call parts to frm_Insert_Log. With a stroke, lbl_Pre_I gets the number after "/"
    ''' and lbl_Pre_S the part before it; without one, both get the whole prefix. X_Mod_New is true
    ''' only while the modal dialog is open. Find then runs again so a newly added directory entry
    ''' is picked up.
    ''' </summary>
    Private Sub btn_Inserim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Inserim.Click
        'Inserim di un nuovo Call Collegato allo stroke
        If X_Stroke Then
            frm_Insert_Log.lbl_Stroke.Text = "Y"
            frm_Insert_Log.lbl_Pre_I.Text = Trim(Str(X_Pref_Str))
            frm_Insert_Log.lbl_Pre_S.Text = X_Rice_Cou
            frm_Insert_Log.lbl_CLub_I.Text = Trim(txt_Club_M.Text)
            frm_Insert_Log.lbl_Uni_I.Text = Trim(txt_Unit_M.Text)
            frm_Insert_Log.lbl_Call_Log.Text = Trim(Str(X_Pref_Str)) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text)
        Else
            frm_Insert_Log.lbl_Stroke.Text = "N"
            frm_Insert_Log.lbl_Pre_S.Text = txt_Pre_M.Text
            frm_Insert_Log.lbl_Pre_I.Text = txt_Pre_M.Text
            frm_Insert_Log.lbl_CLub_I.Text = txt_Club_M.Text
            frm_Insert_Log.lbl_Uni_I.Text = txt_Unit_M.Text
            frm_Insert_Log.lbl_Call_Log.Text = Trim(txt_Pre_M.Text) & Trim(txt_Club_M.Text) & Trim(txt_Unit_M.Text)
        End If
        ' The club gives the contest enablings and the AT flag goes into DIR_GEN.AT_NOAT.
        frm_Insert_Log.lbl_C_i.Text = txt_Club_M.Text
        frm_Insert_Log.lbl_AT_N_M.Text = lbl_AT_N_M.Text
        X_Mod_New = True
        Me.Visible = False
        frm_Insert_Log.ShowDialog()
        frm_Wd_Log.lbl_Avvi.Visible = False
        Me.Visible = True
        X_Mod_New = False
        btn_Find_M_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens frm_Aggior_Auto as a modal dialog; F4 reaches it only while the button is visible.
    ''' </summary>
    Private Sub btn_Ana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ana.Click
        frm_Aggior_Auto.ShowDialog()
    End Sub

End Class
