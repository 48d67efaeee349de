''' <summary>
''' Imports a contact log from a text file chosen by the user into the tables behind con_W.
''' btn_Find_Click reads the header lines up to a "LOG" marker into X_Line and cuts each one to the
''' text after its first colon. It then refuses the file if ELENCO_LOG already has a log with the
''' same call, contest type, card, name and year; otherwise it reserves the next log number in
''' X_Log_Num. btn_Imp_Click marks every existing log as not in use, inserts the header as a new
''' ELENCO_LOG row, and inserts each line between "LOG" and "END_LOG" as a LOG_WD row through
''' Carica_Qso. Crea_sSQL builds every statement into the shared sSQL array from the fields X_Line,
''' X_Insert and X_Log_Num, so those must be filled before it is called. The window restores and
''' saves its position in POS_FORM and closes only through btn_Exi_Click.
''' </summary>
Public Class frm_Import_Log
    ''' <summary>
    ''' Each query method opens con_W only when it is closed and closes it after running, so the
    ''' connection does not stay open between the steps of an import.
    ''' </summary>
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Key of this window's row in POS_FORM for both the position read and the position update.
    ''' </summary>
    Dim X_Form_Num As Integer = 15
    Dim X_Esci As Boolean = False
    ''' <summary>
    ''' Set by btn_Log_Click. FormClosed then turns frm_Main.tim_Agg back on and clears the flag.
    ''' </summary>
    Dim X_ESci_1 As Boolean
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    Dim cmd As SqlServerCe.SqlCeCommand
    Dim myDA As SqlServerCe.SqlCeDataAdapter = Nothing
    Dim myDataSet As DataSet = Nothing
    '
    Dim cmd_G As SqlServerCe.SqlCeCommand
    Dim myDA_G As SqlServerCe.SqlCeDataAdapter = Nothing
    Dim myDataSet_G As DataSet = Nothing
    ''' <summary>
    ''' One slot per query number passed to Crea_sSQL. The slot is rebuilt on each call, so it
    ''' always reflects the fields at that moment.
    ''' </summary>
    Dim sSQL(11) As String
    '
    Dim X_Filec As String = ""
    Dim X_Path_Imp As String = ""
    '
    Dim X_Max As Integer = 0
    ''' <summary>
    ''' X_Line holds header lines by position; slots from 2 on are later replaced by their text
    ''' after the colon. X_Dat_Str holds fields of a matching ELENCO_LOG row in fixed slots, filled
    ''' by Legge_Elen_Log.
    ''' </summary>
    Dim X_Line(50) As String
    Dim X_Dat_Str(50) As String
    '
    Dim X_Insert() As String
    '
    Dim X_Log_Num As Integer
    ''' <summary>
    ''' Number of header lines stored by Legge_Int_Log_Imp; it also bounds the colon-cutting loop
    ''' and the progress bar in btn_Find_Click.
    ''' </summary>
    Dim X_N As Integer = 0
    Dim X_New_Imp_Num As Integer
    '
    'FORM
    '
    Private Sub frm_Import_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '
        If X_ESci_1 = True Then
            X_ESci_1 = False
            frm_Main.tim_Agg.Enabled = True
        End If
        '
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
        '
    End Sub
    '
    Private Sub frm_Import_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The window only closes after X_Esci is set, which btn_Exi_Click does (also reached from
        ' F2 and btn_Log). Any other close request, such as the title bar close box, is cancelled.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub
    '
    Private Sub frm_Import_Log_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' With Ctrl held, e.Control And 112 is 112, the code of F1, so Ctrl+F1 opens the
            ' introduction page. Without Ctrl the expression is 0, so plain F1 falls through to
            ' the Keys.F1 case and opens this window's help page. The page name follows X_Lang_V
            ' in both cases.
            Case (e.Control And 112) 'F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ImportaLog.htm", Me)
                Else
                    Apre_CHM("ImportLog.htm", Me)
                End If
            Case Keys.F2
                btn_Exi_Click(sender, e)
            Case Keys.F3
                Exit Sub
            Case Keys.F4
                Exit Sub
            Case Keys.F5
                Exit Sub
            Case Keys.F6
                Exit Sub
            Case Keys.F7
                Exit Sub
            Case Keys.F8
                Exit Sub
            Case Keys.F9
                ' F9 starts the same file search as btn_Find.
                btn_Find_Click(sender, e)
            Case Keys.F10
                Exit Sub
            Case Keys.F11
                Exit Sub
            Case Keys.F12
                Exit Sub
            ' Escape resets the window through btn_Clear_Click. Keys without an action leave the
            ' handler.
            Case Keys.Escape
                btn_Clear_Click(sender, e)
            Case (e.Alt And e.Shift And 68) '+Alt+D
        End Select

    End Sub
    '
    Private Sub frm_Import_Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '
        '
        Legge_Pos()
        '
        X_Agg_Pos_X = Me.Location.X
        ' These are set after Legge_Pos so they hold the restored position, and LocationChanged
        ' keeps them current from then on.
        X_Agg_Pos_Y = Me.Location.Y
        ' Resource names are built as "String" plus a number offset by X_Lang_V, e.g. X_Lang_V = 0
        ' reads String405, String404 and String406.
        lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(405 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(404 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(406 + X_Lang_V)))
        '
        Assegna_Stringhe()
        '
    End Sub
    '
    Private Sub frm_Import_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            ' Same gradient fill as the other windows, here running from yellow at the top to
            ' green at the bottom.
            Dim startColor As Color = Color.Yellow
            Dim stopColor As Color = Color.Green
            Dim g = New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), startColor, stopColor)
            e.Graphics.FillRectangle(g, 0, 0, Me.Width, Me.Height)
            g.Dispose()
        End If
    End Sub
    '
    Private Sub frm_Import_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The gradient is drawn from the current size, so a resize must trigger a full repaint.
        Me.Invalidate()
    End Sub
    '
    Private Sub frm_Import_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Keeps the position fields current so Salva_Pos stores where the window was last moved.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub
    '
    'COMANDI
    '
    Private Sub btn_Exi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exi.Click
        ' X_Esci must be set before Close, otherwise FormClosing cancels the request.
        X_Esci = True
        Me.Close()
    End Sub
    '
    Private Sub btn_Imp_Click(sender As Object, e As EventArgs) Handles btn_Imp.Click
        '
        pgb_Stato.Value = 0
        ' btn_Imp is only enabled by btn_Find_Click after a header was read and not found in
        ' ELENCO_LOG, so X_Line(7) already holds the text after its colon. For example, "12" gives
        ' a maximum of 13. Crea_Log writes the ELENCO_LOG row before any contact line is inserted.
        pgb_Stato.Maximum = CInt(X_Line(7)) + 1
        '
        Crea_Log()
        '
        ' Legge_Dati_Log_Imp pumps events as it reads: until it ends, the buttons that would import
        ' again, clear the window or close it stay off.
        btn_Imp.Enabled = False
        btn_Clear.Enabled = False
        btn_Exi.Enabled = False
        Legge_Dati_Log_Imp()
        ' btn_Find stays off, so after an import a new file can only be chosen once btn_Clear
        ' re-enables it.
        btn_Clear.Enabled = True
        btn_Exi.Enabled = True
        '
        frm_Main.Legge_Log_Uso()
        '
        X_Backup = True
        '
        pgb_Stato.Value = 0
        pgb_Stato.Visible = False
        lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(411 + X_Lang_V)))
        ' btn_Imp is disabled after one run, so the same file cannot be inserted twice from this
        ' window without choosing it again.
        btn_Imp.Enabled = False
        ' btn_Log closes the window with X_ESci_1 set, which turns the main form's timer back on.
        btn_Log.Visible = True
        '
    End Sub
    '
    Private Sub btn_Find_Click(sender As Object, e As EventArgs) Handles btn_Find.Click
        '
        Dim filenamec As String
        Dim X_Len, X_Pos As Integer
        '
        btn_Find.Enabled = False
        btn_Log.Visible = False
        '
        lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(405 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(404 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(406 + X_Lang_V)))
        ofd_Imp.FileName = "*.exp"
        ' The dialog opens in the export folder X_Per_Export with "*.exp" preset as the file name.
        ofd_Imp.InitialDirectory = X_Per_Export
        ' Cancelling the dialog only re-enables btn_Find. Labels and header lines from a previous
        ' choice are left as they are.
        If ofd_Imp.ShowDialog = Windows.Forms.DialogResult.OK Then
            filenamec = ofd_Imp.FileName
            ' Len gives the full path length. Trim turns it into text, and assigning that to the
            ' Integer converts it back.
            X_Pos = Trim(Len(filenamec))
            X_Filec = filenamec.Substring(filenamec.LastIndexOf("\") + 1)
            X_Len = Trim(Len(X_Filec))
            ' Keeps the folder with its trailing backslash. For "C:\Exp\a.exp" (12 chars) with
            ' file "a.exp" (5 chars), the first 7 chars "C:\Exp\" remain. Legge_Int_Log_Imp and
            ' Legge_Dati_Log_Imp rebuild the full path by joining lbl_Imp and lbl_Nome_Log.
            X_Path_Imp = filenamec.Substring(0, X_Pos - X_Len)
            '
            lbl_Imp.Text = X_Path_Imp
            lbl_Nome_Log.Text = X_Filec
            '
            Try
                Legge_Int_Log_Imp()
                '
                pgb_Stato.Maximum = X_N
                pgb_Stato.Visible = True
                Dim i, j, k As Integer
                Dim X_pos1 As Integer
                For i = 2 To X_N - 1
                    X_pos1 = InStr(1, X_Line(i), ":", CompareMethod.Text)
                    k = Trim(Len(X_Line(i))) - X_pos1
                    X_Line(i) = X_Line(i).Substring(X_pos1, k)
                    pgb_Stato.Value = i
                    System.Windows.Forms.Application.DoEvents()
                Next
                '
                j = X_Line(7) - 1
                lbl_Num_Rec.Text = Trim(Str(j))
                '
                X_Err_Num = 0
                X_error = False
                Legge_Elen_Log()
            Catch ex As Exception
                ' A file that is not a log has no header to read: it is refused with the import's message.
                MsgBox("Errore Importazione " & ex.Message)
                btn_Find.Enabled = True
                Exit Sub
            End Try
            '
            If X_error = True Then
                'gia importato
                lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(408 + X_Lang_V)))
                Exit Sub
            End If
            ' The next free log number is only reserved for a file that passed the duplicate
            ' check.
            Conta_Log()
            '
            lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(416 + X_Lang_V)))
            lbl_Num_Log.Text = Trim(Str(X_Log_Num))
            btn_Imp.Enabled = True
            '
        Else
            btn_Find.Enabled = True
        End If
        '
    End Sub
    '
    Private Sub btn_Clear_Click(sender As Object, e As EventArgs) Handles btn_Clear.Click
        '
        btn_Find.Enabled = True
        ' btn_Clear returns the controls to their starting state: search on, import off, labels,
        ' log text and progress bar reset.
        btn_Imp.Enabled = False
        btn_Log.Visible = False
        lbl_Avvi_Imp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(405 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(404 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(406 + X_Lang_V)))
        rtb_Log.Clear()
        lbl_Nome_Log.Text = ""
        lbl_Imp.Text = ""
        lbl_Num_Rec.Text = "0"
        pgb_Stato.Visible = False
        pgb_Stato.Value = 0
    End Sub
    '
    'PROCEDURE
    '
    Private Function Sql_Str(ByVal X_Val As String) As String
        ' Doubles single quotes so text can sit inside a quoted SQL literal, e.g. O'Hara becomes
        ' 'O''Hara'.
        Return Replace(X_Val, "'", "''")
    End Function
    '
    Private Sub Crea_sSQL(X_c As Integer)
        '
        Select Case X_c
            ' Builds the LOG_WD insert for one contact line. The column list and the VALUES follow
            ' the same order, and X_Insert(n) feeds the n-th column except where X_Log_Num takes
            ' the place of field 14.
            Case 0
                '
                sSQL(0) = "INSERT INTO LOG_WD ("
                sSQL(0) = sSQL(0) + "PROG_INV,"
                sSQL(0) = sSQL(0) + "PROG_RIC,"
                sSQL(0) = sSQL(0) + "CALL_COL,"
                sSQL(0) = sSQL(0) + "NOME_OPER,"
                sSQL(0) = sSQL(0) + "GEN_OPE,"
                sSQL(0) = sSQL(0) + "COUNTRY_COL,"
                sSQL(0) = sSQL(0) + "DATA_COL,"
                sSQL(0) = sSQL(0) + "TIME_COL,"
                sSQL(0) = sSQL(0) + "COL_ANN,"
                sSQL(0) = sSQL(0) + "DATA_ANN,"
                sSQL(0) = sSQL(0) + "ANNO_LOG,"
                sSQL(0) = sSQL(0) + "CALL_USER,"
                sSQL(0) = sSQL(0) + "NAME_USER,"
                sSQL(0) = sSQL(0) + "PROV_USER_SIG,"
                '
                sSQL(0) = sSQL(0) + "NUM_LOG,"
                '
                sSQL(0) = sSQL(0) + "DAT_TIM,"
                sSQL(0) = sSQL(0) + "DAT_MOD,"
                sSQL(0) = sSQL(0) + "COD_MOD,"
                sSQL(0) = sSQL(0) + "POINT_COL,"
                sSQL(0) = sSQL(0) + "NU_MOD,"
                sSQL(0) = sSQL(0) + "COLL_FT,"
                sSQL(0) = sSQL(0) + "PREFIX_COL,"
                sSQL(0) = sSQL(0) + "CLUB_COL,"
                sSQL(0) = sSQL(0) + "UNIT_COL,"
                sSQL(0) = sSQL(0) + "LOG_IMP_NUM,"
                sSQL(0) = sSQL(0) + "GEN_USE,"
                sSQL(0) = sSQL(0) + "STROKE,"
                sSQL(0) = sSQL(0) + "PREFIX_STROKE,"
                sSQL(0) = sSQL(0) + "QSO_RST,"
                sSQL(0) = sSQL(0) + "QSO_MODE,"
                sSQL(0) = sSQL(0) + "QSO_BAND,"
                sSQL(0) = sSQL(0) + "CQ_ZONE,"
                sSQL(0) = sSQL(0) + "AT_CONT,"
                sSQL(0) = sSQL(0) + "CONT_DESC,"
                sSQL(0) = sSQL(0) + "AT_NOAT,"
                sSQL(0) = sSQL(0) + "ITU_ZON"
                '
                '
                sSQL(0) = sSQL(0) + ") VALUES ("
                ' Numeric columns go through CInt. A non-numeric field throws, which ends the
                ' import in Legge_Dati_Log_Imp's Catch.
                sSQL(0) = sSQL(0) & CInt(X_Insert(0)) & ","
                sSQL(0) = sSQL(0) & CInt(X_Insert(1)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(2)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(3)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(4)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(5)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(6)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(7)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(8)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(9)) & "',"
                sSQL(0) = sSQL(0) & CInt(X_Insert(10)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(11)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(12)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(13)) & "',"
                ' Field 14 of the contact line is not used. Every contact is tied to the number
                ' given to this import instead.
                sSQL(0) = sSQL(0) & X_Log_Num & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(15)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(16)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(17)) & "',"
                sSQL(0) = sSQL(0) & CInt(X_Insert(18)) & ","
                sSQL(0) = sSQL(0) & CInt(X_Insert(19)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(20)) & "',"
                sSQL(0) = sSQL(0) & CInt(X_Insert(21)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(22)) & "',"
                sSQL(0) = sSQL(0) & CInt(X_Insert(23)) & ","
                sSQL(0) = sSQL(0) & CInt(X_Insert(24)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(25)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(26)) & "',"
                sSQL(0) = sSQL(0) & CInt(X_Insert(27)) & ","
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(28)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(29)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(30)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(31)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(32)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(33)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(34)) & "',"
                sSQL(0) = sSQL(0) + "'" & Sql_Str(X_Insert(35)) & "')"
                '
            Case 1
                '
                sSQL(1) = "DELETE ELENCO_LOG "
                sSQL(1) = sSQL(1) + "WHERE ID_LOG = " & X_Dat_Str(34)
                '
            Case 2
                '
                sSQL(2) = "DELETE LOG_WD "
                sSQL(2) = sSQL(2) + "WHERE CALL_USER = '" & Sql_Str(X_Line(3)) & "' "
                sSQL(2) = sSQL(2) + "AND ANNO_LOG = " & CInt(X_Line(5)) & " "
                sSQL(2) = sSQL(2) + "AND NUM_LOG = " & CInt(X_Dat_Str(1))
                '
            Case 3
                '
            Case 4
                '
                sSQL(4) = "INSERT INTO ELENCO_LOG ("
                sSQL(4) = sSQL(4) + "LOG_NUM,"
                sSQL(4) = sSQL(4) + "CALL_LOG,"
                sSQL(4) = sSQL(4) + "OPER_LOG,"
                sSQL(4) = sSQL(4) + "YEAR_LOG,"
                sSQL(4) = sSQL(4) + "TIPO_CONTEST,"
                sSQL(4) = sSQL(4) + "PROG_LOG,"
                sSQL(4) = sSQL(4) + "CART_LOG,"
                sSQL(4) = sSQL(4) + "AT_NAT_LOG,"
                sSQL(4) = sSQL(4) + "KEY_LOG,"
                sSQL(4) = sSQL(4) + "ABBIN_LOG,"
                sSQL(4) = sSQL(4) + "NUM_ABBIN_LOG,"
                sSQL(4) = sSQL(4) + "LOG_SIN_MUL,"
                sSQL(4) = sSQL(4) + "NAME_LOG,"
                sSQL(4) = sSQL(4) + "LOG_USE,"
                sSQL(4) = sSQL(4) + "LOG_ANNUL,"
                sSQL(4) = sSQL(4) + "LOG_CODE_DT,"
                sSQL(4) = sSQL(4) + "PV_RES_SIG,"
                sSQL(4) = sSQL(4) + "PV_RTX_SIG,"
                sSQL(4) = sSQL(4) + "REG_RES_SIG,"
                sSQL(4) = sSQL(4) + "REG_RTX_SIG,"
                sSQL(4) = sSQL(4) + "COUNTRY_RES,"
                sSQL(4) = sSQL(4) + "COUNTRY_RTX,"
                sSQL(4) = sSQL(4) + "PREFIX_RES,"
                sSQL(4) = sSQL(4) + "PREFIX_RTX,"
                sSQL(4) = sSQL(4) + "LOG_STROKE,"
                sSQL(4) = sSQL(4) + "LOG_WD_YL_HUN,"
                sSQL(4) = sSQL(4) + "ABBIN_KEY,"
                sSQL(4) = sSQL(4) + "SCORE,"
                sSQL(4) = sSQL(4) + "PREF_LOG,"
                sSQL(4) = sSQL(4) + "CLUB_LOG,"
                sSQL(4) = sSQL(4) + "UNIT_LOG,"
                sSQL(4) = sSQL(4) + "TIPO_LOG,"
                '
                sSQL(4) = sSQL(4) + "CALL_M1,"
                sSQL(4) = sSQL(4) + "OPER_M1,"
                sSQL(4) = sSQL(4) + "CALL_M2,"
                sSQL(4) = sSQL(4) + "OPER_M2,"
                sSQL(4) = sSQL(4) + "ITA_EST,"
                sSQL(4) = sSQL(4) + "SEND_LOG,"
                sSQL(4) = sSQL(4) + "NUM_SEND,"
                sSQL(4) = sSQL(4) + "CHL,"
                sSQL(4) = sSQL(4) + "EMAIL"
                '
                sSQL(4) = sSQL(4) + ") VALUES ("
                ' Values come from header lines already cut after their colon in btn_Find_Click.
                ' Indexes up to 46 are read, so the header needs at least 47 lines before "LOG".
                sSQL(4) = sSQL(4) & X_Log_Num & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(3)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(4)) & "',"
                sSQL(4) = sSQL(4) & CInt(X_Line(5)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Line(6)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Line(7)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(8)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(9)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(10)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(11)) & "',"
                sSQL(4) = sSQL(4) & CInt(X_Line(12)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(13)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(14)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(15)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(16)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(17)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(18)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(19)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(20)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(21)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(22)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(23)) & "',"
                sSQL(4) = sSQL(4) & CInt(X_Line(24)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Line(25)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(26)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(27)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(28)) & "',"
                sSQL(4) = sSQL(4) & CInt(X_Line(29)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Line(30)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(31)) & "',"
                sSQL(4) = sSQL(4) + " " & CInt(X_Line(32)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(34)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(38)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(39)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(40)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(41)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(42)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(43)) & "',"
                sSQL(4) = sSQL(4) & CInt(X_Line(44)) & ","
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(45)) & "',"
                sSQL(4) = sSQL(4) + "'" & Sql_Str(X_Line(46)) & "')"
                '
            Case 5
                '
                sSQL(5) = "UPDATE LOG_IN_USE SET "
                sSQL(5) = sSQL(5) + "CALL_USE = '" & Sql_Str(X_Line(4)) & "',"
                sSQL(5) = sSQL(5) + "LOG_NUM = " & X_Log_Num & ","
                sSQL(5) = sSQL(5) + "LOG_YEAR = " & CInt(X_Line(6)) & ","
                sSQL(5) = sSQL(5) + "LOG_PROG = 1,"
                sSQL(5) = sSQL(5) + "LOG_SM = 'S',"
                sSQL(5) = sSQL(5) + "LOG_ABBIN_NUM = 0,"
                sSQL(5) = sSQL(5) + "LOG_ABBIN = 'N',"
                sSQL(5) = sSQL(5) + "LOG_USE = 'Y',"
                sSQL(5) = sSQL(5) + "LOG_MODE_RTX = 'N',"
                sSQL(5) = sSQL(5) + "LOG_OPER_USE = '" & Sql_Str(X_Line(4)) & "',"
                sSQL(5) = sSQL(5) + "LOG_PROV_RTX_USE = '" & Sql_Str(X_Line(19)) & "',"
                sSQL(5) = sSQL(5) + "LOG_TIPO_CLAS = '" & Sql_Str(X_Line(35)) & "',"
                sSQL(5) = sSQL(5) + "PREF_STR_USE = " & CInt(X_Line(30)) & ","
                sSQL(5) = sSQL(5) + "PREF_USE = " & CInt(X_Line(25)) & ","
                sSQL(5) = sSQL(5) + "CLB_USE = '" & Sql_Str(X_Line(31)) & "',"
                sSQL(5) = sSQL(5) + "UNIT_USE = " & CInt(X_Line(32)) & ","
                sSQL(5) = sSQL(5) + "GEN_USE = '" & Sql_Str(X_Line(27)) & "' "
                '
            Case 6
                '
                sSQL(6) = "UPDATE ELENCO_LOG SET LOG_USE = 'N'"

            ' The duplicate check compares five header fields: call, contest type, card, name and
            ' year. These are the same X_Line slots that case 4 stores, so a header differing in
            ' any one of them counts as a new log.
            Case 7
                '
                sSQL(7) = "SELECT * FROM ELENCO_LOG "
                sSQL(7) = sSQL(7) + "WHERE CALL_LOG = '" & Sql_Str(X_Line(3)) & "' "
                sSQL(7) = sSQL(7) + "AND TIPO_CONTEST = " & CInt(X_Line(6)) & " "
                sSQL(7) = sSQL(7) + "AND CART_LOG = '" & Sql_Str(X_Line(8)) & "' "
                sSQL(7) = sSQL(7) + "AND NAME_LOG = '" & Sql_Str(X_Line(14)) & "' "
                sSQL(7) = sSQL(7) + "AND YEAR_LOG = " & CInt(X_Line(5))
                '
            Case 8
                '
                sSQL(8) = "SELECT MAX(LOG_NUM) AS X_Num FROM ELENCO_LOG "
                '
            Case 10
                '
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) + "WHERE NUM_FORM = " & X_Form_Num
                '
            Case 11
                '
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) + "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) + "POS_Y = " & X_Pos_Form_Y & ", "
                sSQL(11) = sSQL(11) + "FORM_NAME = '" & Me.Name & "' "
                sSQL(11) = sSQL(11) + "WHERE NUM_FORM = " & X_Form_Num & " "
                ' The read in case 10 filters only on NUM_FORM, while this update also requires
                ' CONTEST_TIPO = 3. A position row with another CONTEST_TIPO is read but never
                ' updated.
                sSQL(11) = sSQL(11) + "AND CONTEST_TIPO = 3"

                '
        End Select
        '
    End Sub
    '
    Public Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(305 + X_Lang_V)))
        lbl_Tit_Im.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(305 + X_Lang_V)))
        btn_Find.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(407 + X_Lang_V)))
        btn_Exi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        lbl_01.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(418 + X_Lang_V)))
        lbl_02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(417 + X_Lang_V)))

    End Sub
    '
    Private Sub Legge_Pos()
        '
        Crea_sSQL(10) 'POS FORM
        ' Opens con_W only if it is closed. The reader loop below takes the last matching row, and
        ' Location is then set from the fields.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim reader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        ' If several rows match, the last one wins. With no row, the fields keep their last
        ' values, 0,0 on first load.
        While reader.Read()
            X_Form_Pos_X = reader("POS_X").ToString()
            X_Form_Pos_Y = reader("POS_Y").ToString()
        End While
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
        '
    End Sub
    '
    Private Sub Salva_Pos()
        '
        Crea_sSQL(11) 'UPDATE POS_FORM
        ' Writes the position fields last set by LocationChanged, together with this form's Name.
        ' Called from FormClosed before the connections are disposed.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
        '
    End Sub
    '
    Private Sub Legge_Int_Log_Imp()
        '
        Dim X_Num As Integer = 0
        Dim X_filec As String
        Dim X_File As String
        Dim X_Rigal As String
        '
        X_filec = Trim(lbl_Imp.Text) & Trim(lbl_Nome_Log.Text)
        rtb_Log.Clear()
        X_N = 0
        Try
            Using reader As New IO.StreamReader(X_filec)
                Do
                    '
                    X_File = reader.ReadLine()
                    ' Reading stops at the "LOG" marker, so X_N ends as the number of header lines
                    ' before it. X_Line has 51 slots (0 to 50). Any exception, including a header
                    ' longer than that, is swallowed, and X_N keeps the lines read so far.
                    If X_File = "LOG" Then Exit Sub
                    '
                    X_Line(X_N) = X_File
                    X_Num = X_N
                    X_Rigal = Trim(Str(X_N)) & " "
                    ' Each header line is echoed in rtb_Log with its index. For example, the
                    ' fourth line appears as "3 " followed by its text, and that index is the
                    ' X_Line slot Crea_sSQL reads it from.
                    rtb_Log.AppendText(X_Rigal & X_File & System.Environment.NewLine)
                    X_N = X_N + 1
                    System.Windows.Forms.Application.DoEvents()
                    '
                Loop Until X_File Is Nothing
            End Using
        Catch ex As Exception
        End Try
        '
    End Sub
    '
    Private Sub Legge_Dati_Log_Imp()
        '
        Dim X_Num As Integer = 1
        Dim X_filec As String
        Dim X_File As String
        Dim X_Log_Dat As Boolean
        '
        X_filec = Trim(lbl_Imp.Text) & Trim(lbl_Nome_Log.Text)
        pgb_Stato.Maximum = X_Line(7)
        Try
            Using reader As New IO.StreamReader(X_filec)
                Do
                    X_File = reader.ReadLine()
                    ' Only lines strictly between "LOG" and "END_LOG" are inserted. END_LOG clears
                    ' the flag before the insert test, so the marker line itself is never
                    ' inserted.
                    If X_File = "LOG" Then
                        X_Log_Dat = True
                    Else
                        If X_File = "END_LOG" Then
                            X_Log_Dat = False
                        End If
                        If X_Log_Dat = True Then
                            '
                            rtb_Log.AppendText(X_File + System.Environment.NewLine)
                            System.Windows.Forms.Application.DoEvents()
                            ' Each contact line is inserted on its own with its own open and close
                            ' of con_W, with no transaction around the import.
                            Carica_Qso(X_Num, X_File)
                            '
                            System.Threading.Thread.Sleep(300)
                            pgb_Stato.Value = X_Num
                            System.Windows.Forms.Application.DoEvents()
                            '
                        End If
                    End If
                    '
                Loop Until X_File Is Nothing
                '
            End Using
        Catch ex As Exception
            ' An exception on any line ends the reading with a message. Contacts already inserted
            ' before it remain in LOG_WD, and the ELENCO_LOG row written by Crea_Log stays.
            MsgBox("Errore Importazione " & ex.Message)
        End Try
        '
    End Sub
    '
    Private Sub Legge_Elen_Log()
        '
        Crea_sSQL(7) 'ELENCO_LOG
        ' Runs the duplicate query from case 7 on con_W. Its only effects are X_error and the
        ' X_Dat_Str slots.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(7), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim reader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        While reader.Read()
            X_Dat_Str(1) = reader("LOG_NUM").ToString()
            X_Dat_Str(6) = reader("PROG_LOG").ToString()
            X_Dat_Str(7) = reader("CART_LOG").ToString()
            X_Dat_Str(12) = reader("LOG_SIN_MUL").ToString()
            X_Dat_Str(13) = reader("NAME_LOG").ToString()
            X_Dat_Str(14) = reader("LOG_USE").ToString()
            X_Dat_Str(26) = reader("LOG_WD_YL_HUN").ToString()
            X_Dat_Str(28) = reader("SCORE").ToString()
            X_Dat_Str(34) = reader("ID_LOG").ToString()
            ' Any returned row marks the file as already imported. X_Dat_Str keeps the values of
            ' the last matching row.
            X_error = True
        End While
        con_W.Close()
        '
    End Sub
    '
    Private Sub Conta_Log()
        '
        Crea_sSQL(8) 'LOG NUM
        ' Case 8 returns a single row with the highest LOG_NUM in ELENCO_LOG. Assigning its text
        ' to the Integer converts it.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(8), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim reader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        While reader.Read()
            X_Log_Num = reader("X_Num").ToString()
            '
        End While
        con_W.Close()
        ' The new log number is one above the highest existing LOG_NUM, e.g. highest 41 gives 42.
        ' Only rows present when the file was chosen are counted.
        X_Log_Num = X_Log_Num + 1
        '
    End Sub
    '
    Private Sub Conta_Record()
        '
        X_error = False
        Crea_sSQL(3) 'RECORD COUNT
        cmd = New SqlServerCe.SqlCeCommand(sSQL(3), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim reader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        While reader.Read()
            X_Max = reader("X_Conta").ToString()
        End While
        con_W.Close()
        If X_Max < 1 Then
            X_error = True
            lbl_Num_Rec.Text = "0"
            Exit Sub
        End If
        lbl_Num_Rec.Text = Trim(Str(X_Max))
        X_error = False
        '
    End Sub
    '
    Private Sub Crea_Log()
        ' Every ELENCO_LOG row is first set to LOG_USE = 'N' by case 6, which has no WHERE clause.
        ' The header row is then inserted with X_Log_Num. Both statements run on the same open
        ' connection before it is closed.
        Crea_sSQL(6) 'elenco_log
        cmd = New SqlServerCe.SqlCeCommand(sSQL(6), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        Crea_sSQL(4) 'elenco_log
        cmd = New SqlServerCe.SqlCeCommand(sSQL(4), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
        ' lbl_01 and lbl_02 start hidden. They become visible once the log entry, and then at
        ' least one contact, has been written.
        lbl_01.Visible = True
    End Sub
    '
    Private Sub Carica_Qso(X_Sc As Integer, X_lin As String)
        '
        pgb_Stato.Value = X_Sc
        ' Fields in a contact line are separated by ">". Crea_sSQL(0) reads indexes 0 to 35, so a
        ' line needs at least 36 fields.
        X_Insert = Split(X_lin, ">")
        Crea_sSQL(0) 'schede
        ' Every contact reuses the shared cmd and opens and closes con_W on its own.
        cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
        lbl_02.Visible = True
    End Sub

    Private Sub btn_Log_Click(sender As Object, e As EventArgs) Handles btn_Log.Click
        ' Leaves through the same path as btn_Exi, with X_ESci_1 set first so FormClosed turns the
        ' main form's timer back on.
        X_ESci_1 = True
        btn_Exi_Click(sender, e)
    End Sub
End Class
