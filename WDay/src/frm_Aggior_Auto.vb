Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Net
Imports System.Text
''' <summary>
''' Form that compares the update numbers stored in the local AGG_STATUS table with those published
''' in two remote control files. On confirmation it downloads each pending update script and runs
''' its statements against the general database.
''' </summary>
Public Class frm_Aggior_Auto
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Connection to the general database. Every query and update in this form runs on it, opened
    ''' on demand when closed and closed again after each step.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim X_Form_Num As Integer = 1
    ''' <summary>
    ''' Close gate: FormClosing cancels any close while this is False, so the form can only close
    ''' after btn_End_Click sets it.
    ''' </summary>
    Dim X_Esci As Boolean
    ''' <summary>
    ''' Statement slots indexed by the scenario number passed to Crea_sSQL; each command reads
    ''' sSQL(n) right after Crea_sSQL(n) fills it.
    ''' </summary>
    Dim sSQL(12) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_New As Integer = 0
    Dim X_Key_Val As String = ""
    ''' <summary>
    ''' Slot 0 holds the first line of the remote Db Gen control file and slot 1 that of the Db Log
    ''' control file; Controllo_Aggiorn splits both on "&lt;".
    ''' </summary>
    Dim X_Agg_Str(4) As String
    ''' <summary>
    ''' Remote update numbers that Allinea_Aggiorn writes into AGG_NUM_D and AGG_NUM_L.
    ''' </summary>
    Dim X_Num_Agg_D As Integer = 0
    Dim X_Num_Agg_L As Integer = 0
    Dim X_Agg_Att_D As Integer = 0
    Dim X_Agg_Att_L As Integer = 0
    ''' <summary>
    ''' File name templates from field 7 of each control line; Carica_Aggiorn swaps the update
    ''' number inside them to get each script's name.
    ''' </summary>
    Dim X_File_Agg_D As String
    Dim X_File_Agg_L As String
    Dim X_Agg_Es As String                                  'Contine il nome file dell' aggiornamento in esecuzione) -string
    Dim X_String_Act As String                              'Contine il comando utilizzato per estrapolare le stringhe fisse. - string
    ''' <summary>
    ''' Only slots 1 (insert prefix) and 2 (delete prefix) are filled, by Carica_Stringhe.
    ''' </summary>
    Dim X_Str_Init_DbG(2) As String                         'Contine le stringhe permanenti del database - string
    Dim X_Str_Init_DbL(2) As String                         'Contine le stringhe permanenti del database - string
    Dim X_Cod_Cond(5) As String                             'Contine il codice territoriale dall' aggiornamento in esecuzione. (Nel file DbGen) -string
    Dim X_Risp As String
    Dim X_Agg_Tipe_D As String
    Dim X_Agg_Tipe_L As String
    ''' <summary>
    ''' Seconds left in the auto-close countdown; tim_Close_Tick lowers it by one per tick and
    ''' closes the form at zero.
    ''' </summary>
    Dim X_Clos As Integer = 10
    Dim X_Agg_Disp_D_es As Boolean
    Dim X_Agg_Disp_L_es As Boolean
    Dim X_Ciclo_L As Integer = 0                            'Contine il ciclo od istanza dell' aggiornamento in via di installazione. (Nel file DbLog) -numeric
    Dim X_Ciclo_D As Integer = 0                            'Contine il ciclo od istanza dell' aggiornamento in via di installazione. (Nel file DbGen) -numeric
    Dim X_Error As Boolean
    ''' <summary>
    ''' Columns of the local AGG_STATUS row of type D, in the order AGG_NUM_D, DAT_AGG_COD,
    ''' AGG_YEAR, AGG_CONT, CONTEST_TIPO, TIPO_AGG, FILE_AGG; X_Agg_L holds the type L row with
    ''' AGG_NUM_L first.
    ''' </summary>
    Dim X_Agg_D(6) As String
    Dim X_Agg_L(6) As String
    ''' <summary>
    ''' Releases both database connections once the form has actually closed.
    ''' </summary>
    Private Sub frm_Auto_Agg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Blocks every close request, including the title bar button, until X_Esci is set; only
    ''' btn_End_Click sets it.
    ''' </summary>
    Private Sub frm_Auto_Agg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: F1 opens a help topic chosen by X_Lang_V (0 picks the first name), F2
    ''' acts as the exit button, F9 confirms, and Ctrl+Shift+Up/Down forward to the volume form.
    ''' Select Case runs only the first matching Case, and the empty cases do nothing.
    ''' </summary>
    Private Sub frm_Auto_Agg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("DatabaseAutomatico.htm", Me)
                Else
                    Apre_CHM("AutomaticDatabaseUpdates.htm", Me)
                End If
            Case Keys.F2
                btn_End_Click(sender, e)
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
                ' Mirrors the button state, so F9 cannot start a second update run while one is
                ' active or after the run has ended.
                If btn_Conf.Enabled = True Then
                    btn_Conf_Click(sender, e)
                End If

            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
            Case Keys.Escape
            Case e.Alt And e.Shift And Keys.D

            Case e.Control And e.Shift And Keys.M

            Case e.Control And e.Shift And Keys.Up
                frm_Volume.btn_Aumen_Click(sender, e)
            Case e.Control And e.Shift And Keys.Down
                frm_Volume.btn_Meno_Click(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Startup sequence: refresh the UTC time, set captions, test connectivity and, only when
    ''' online, compare local and remote update numbers. Offline it shows a message and arms the
    ''' auto-close delay without offering Confirm.
    ''' </summary>
    Private Sub frm_Auto_Agg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)
        rtb_Text.SelectionAlignment = HorizontalAlignment.Center
        rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
        ' Both pending flags start False, so btn_Conf_Click applies nothing unless
        ' Controllo_Aggiorn finds newer updates.
        X_Agg_Disp_D = False
        X_Agg_Disp_L = False
        ' pgb_Status is the per-line progress bar driven by Aggiorna_Tabelle; a range of 0 to 100
        ' covers the 1 to 99 cycle used there.
        pgb_Status.Maximum = 100
        pgb_Status.Value = 1
        '-----------------------------------------------------------------------------------
        Data_Time_Utc()
        Assegna_Stringhe()
        Internet_Test()                                         ' Controlla la connesione.
        If X_Internet = True Then                                   ' Se la connesione i OK si procede con il controllo.
            Controllo_Aggiorn()

            '-----------------------------------------------------------------------------------

        Else                                                    ' Se non ci sono errori si procede altrimenti si esce
                ' Resource keys are built as "String" plus a number offset by X_Lang_V. Str puts a
                ' leading space before positive numbers and Trim removes it, so with X_Lang_V = 0
                ' the key is "String131".
                rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(131 + X_Lang_V)))    'File_err
                tim_Rit.Enabled = True
                btn_Conf.Enabled = False
                Exit Sub
        End If
    End Sub


    Private Sub frm_Auto_Agg_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub
    ''' <summary>
    ''' Draws a vertical yellow-to-red gradient over the whole form when X_Gradient is set.
    ''' </summary>
    Private Sub frm_Auto_Agg_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Dim Gradient_Color_Start As Color = Color.Yellow
            Dim Gradient_Color_End As Color = Color.Red
            Using Gradient_Background As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Gradient_Color_Start, Gradient_Color_End)
                e.Graphics.FillRectangle(Gradient_Background, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub
    Private Sub frm_Auto_Agg_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Repaints on resize so the gradient is recomputed for the new height.
        Me.Invalidate()
    End Sub
    Private Sub btn_End_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' The gate must be set before Close, otherwise FormClosing would cancel the close.
        X_Esci = True
        Me.Close()
    End Sub
    '-----------------------------------------------Tramite questo pulsante si eseguono gli aggiornamenti--------------------------
    Private Sub btn_Conf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Conf.Click
        ' Both buttons are disabled for the run; the DoEvents calls inside the update loop let the
        ' UI process input, so this keeps the user from closing or restarting midway.
        btn_End.Enabled = False
        btn_Conf.Enabled = False
        pgb_Status.Visible = True
        Try
            Dim X_Agg_Max_D As Integer
            Dim X_Agg_Max_L As Integer
            Dim X_Agg_Min_D As Integer
            Dim X_Agg_Min_L As Integer
            Dim X_My_Ciclo_D As Integer
            Dim X_My_Ciclo_L As Integer
            If X_Agg_Disp_D = True Then
                rtb_Text.Text = ""
                ' The insert and delete prefixes must be loaded before any script runs, since
                ' Aggiorna_Tabelle prepends them to INS_01 and DEL_01 lines.
                Carica_Stringhe(1)
                X_Agg_Min_D = X_Agg_D(0)
                X_Agg_Max_D = X_Agg_Value_D(0)
                ' Loops from the local number to the remote one and skips the first value, which
                ' equals the local number. Each newer update is applied once in ascending order:
                ' local 3 and remote 5 run Carica_Aggiorn for 4 and then 5.
                For X_My_Ciclo_D = X_Agg_Min_D To X_Agg_Max_D
                    If X_My_Ciclo_D > CInt(X_Agg_D(0)) Then
                        Carica_Aggiorn(0, X_My_Ciclo_D)
                    End If
                Next
            End If
            If X_Agg_Disp_L = True Then
                rtb_Text_L.Text = ""

                Carica_Stringhe(2)
                X_Agg_Min_L = X_Agg_L(0)
                ' For the log database the remote number comes from field 1 of its control line,
                ' not field 0.
                X_Agg_Max_L = X_Agg_Value_L(1)
                For X_My_Ciclo_L = X_Agg_Min_L To X_Agg_Max_L
                    If X_My_Ciclo_L > CInt(X_Agg_L(0)) Then
                        Carica_Aggiorn(1, X_My_Ciclo_L)
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure during download or SQL ends the whole run. The connection is closed, the
            ' error text is appended, and later updates in the loop are not attempted.
            con_D.Close()
            rtb_Text.AppendText(ex.Message & Chr(10))
        End Try
        ' Whether the run succeeded or failed, it ends in the same closing state, and tim_Rit
        ' starts the delay before the auto-close countdown.
        pgb_Status.Visible = False
        Impost_Close()
        btn_End.Enabled = True
        tim_Rit.Enabled = True
    End Sub

    '-------------------------------Ritardo prima della chiusura automatica--------------------------------------------------------
    Private Sub tim_Rit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Rit.Tick
        ' One-shot delay: starts the countdown timer and shows its label, then disables itself so
        ' it fires only once per arming.
        tim_Close.Enabled = True
        lbl_Clos.Visible = True
        tim_Rit.Enabled = False
    End Sub

    '-------------------------------Messaggio informativo sulla chiusura automatica------------------------------------------------
    Private Sub tim_Close_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Close.Tick
        ' X_Clos starts at 10, so the first tick shows 9 and the tenth tick reaches 0 and closes
        ' through btn_End_Click, which sets the close gate. prb_Agg, whose Maximum Impost_Close
        ' sets to 10, drains along with the count.
        X_Clos = X_Clos - 1
        If X_Clos < 10 Then
            lbl_Clos.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(420 + X_Lang_V))) & " " & Str(X_Clos)
            prb_Agg.Value = X_Clos
        End If
        If X_Clos = 0 Then
            tim_Close.Enabled = False
            btn_End_Click(sender, e)
        End If
    End Sub
    '------------------------ROUTINE DI CONTROLLO EVENTI-------INIZIO---------------------
    '-----Barra dello stato di avanzamento------
    Private Sub tim_Prb_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Prb.Tick
        ' Wraps the bar value back to 0 after it passes 99, giving a repeating sweep.
        If prb_Agg.Value > 99 Then
            prb_Agg.Value = 0
        Else
            prb_Agg.Value = prb_Agg.Value + 1
        End If
    End Sub
    '------------------------ROUTINE DI CONTROLLO EVENTI-------FINE----------------------
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        ' Builds the SQL text for a scenario into sSQL at the same index. Callers must first set
        ' the fields it concatenates: X_Num_Agg_D/L, X_Agg_Value_D and X_String_Act.
        Select Case X_Sc
            Case 1      'Legge l'ultimo aggiornamento presente.
                ' Scenario 1 also defaults the working year to the current UTC year when none is
                ' set.
                If X_Anno_Use = 0 Then
                    X_Anno_Use = X_Year_Utc
                End If
                sSQL(1) = "SELECT * FROM AGG_STATUS WHERE TIPO_AGG = 'D' "
            Case 2      'Legge ultimo aggiornamento presente dal file AGGIORN
                sSQL(2) = "SELECT * FROM AGG_STATUS WHERE TIPO_AGG = 'L' "
            Case 3      'Aggiorna AGG_STATUS con l'ultimo aggiornamento effettuato.
                sSQL(3) = "UPDATE AGG_STATUS SET "
                ' Numbers are concatenated directly into the text, while the date code and file
                ' name go through parameters that Allinea_Aggiorn supplies.
                sSQL(3) = sSQL(3) & "AGG_NUM_D = " & X_Num_Agg_D & ","
                sSQL(3) = sSQL(3) & "AGG_CONT = 'Y',"
                ' CInt requires field 1 of the Db Gen control line to be numeric; otherwise
                ' building the statement throws.
                sSQL(3) = sSQL(3) & "AGG_YEAR = " & CInt(X_Agg_Value_D(1)) & ", "
                sSQL(3) = sSQL(3) & "DAT_AGG_COD = @DAT_AGG_COD, "
                sSQL(3) = sSQL(3) & "FILE_AGG = @FILE_AGG "    ' Deve essere contenuto nel file di controllo.
                sSQL(3) = sSQL(3) & "WHERE CONTEST_TIPO = 3 "                 '.............'E' il contenitore dell' aggiornamento (Principale).
                sSQL(3) = sSQL(3) & "AND TIPO_AGG = 'D'"
            Case 5      'Legge la prossima stringa fissa da caricare.
                sSQL(5) = "SELECT * FROM AGGIORN_STRING "
                ' X_String_Act is placed inside quotes as is; Carica_Stringhe sets it to one of
                ' four fixed codes before each call.
                sSQL(5) = sSQL(5) & "WHERE ACTION = '" & X_String_Act & "' "
                sSQL(5) = sSQL(5) & "AND TIPO_CONTEST = 3"
            Case 6      'Aggiorna AGG_STATUS con l'ultimo aggiornamento effettuato.
                sSQL(6) = "UPDATE AGG_STATUS SET "
                sSQL(6) = sSQL(6) & "AGG_NUM_L = " & X_Num_Agg_L & ","
                sSQL(6) = sSQL(6) & "AGG_CONT = 'Y',"
                ' The log row also takes its year from the Db Gen control line, so
                ' Controllo_Aggiorn must have parsed that line first.
                sSQL(6) = sSQL(6) & "AGG_YEAR = " & CInt(X_Agg_Value_D(1)) & ", "
                sSQL(6) = sSQL(6) & "FILE_AGG = @FILE_AGG "
                sSQL(6) = sSQL(6) & "WHERE CONTEST_TIPO = 3 "
                sSQL(6) = sSQL(6) & "AND TIPO_AGG = 'L'"
        End Select
    End Sub
    '----------------------------Assegna_Stringhe = Assegna le stringhe nella lingua prevista.
    Private Sub Assegna_Stringhe()
        ' Captions come from resources offset by X_Lang_V, using the same key scheme as the rest
        ' of the form.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(145 + X_Lang_V)))          'Aggiornamento automatico
        lbl_Tit_Agg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(145 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(306 + X_Lang_V)))     'Controllo file
        btn_Conf.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(253 + X_Lang_V)))    'Confermi
        btn_End.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))       'Esci
    End Sub
    '-----------------------------Controlla eventuali aggiornamenti presenti
    Public Sub Controllo_Aggiorn()
        Dim X_My_Ciclo_D As Integer = 0 'Contine il dato inerente i cicli o istanze rimaste da eseguire. (D.B. GENERALE)
        Dim X_My_Ciclo_L As Integer = 0 'Contine il dato inerente i cicli o istanze rimaste da eseguire. (D.B. LOG)
        Dim X_Max_Ciclo_D As Integer
        Dim X_Max_Ciclo_L As Integer
        ' Raises the working year to the current UTC year, then reads the local status, fetches
        ' both remote control lines and decides which databases have pending updates. On any fetch
        ' failure it stops early and arms the auto-close.
        If X_Anno_Use < X_Year_Utc Then
            X_Anno_Use = X_Year_Utc
        End If
        '------------------------------------------ Legge il file per verificare l'ultimo aggiornamento disponibile ---------
        Carica_Dati_File() '<-- Carica i campi fondamentali per l'approntamento 
        ' Each fetch resets X_Error, so the flag is checked right after each call; the Db Log file
        ' is only fetched when the Db Gen fetch succeeded.
        Leggo_File_Dbgen()
        If X_Error = True Then
            rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(511 + X_Lang_V))) & " Db Gen " & Chr(10))
            Impost_Close()
            tim_Rit.Enabled = True
            btn_End.Enabled = True
            Return
        Else
            Leggo_File_Dblog()
            If X_Error = True Then
                rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(511 + X_Lang_V))) & " Db Log" & Chr(10))
                Impost_Close()
                tim_Rit.Enabled = True
                btn_End.Enabled = True
                Return
            Else
                ' Control lines are "<"-separated, and index 7 must exist in both. A line with
                ' fewer than eight fields raises IndexOutOfRangeException here, which no handler
                ' in this method catches.
                X_Agg_Value_D = Split(X_Agg_Str(0), "<")
                Dim X_Container_D As Integer
                X_Container_D = UBound(X_Agg_Value_D)
                X_File_Agg_D = X_Agg_Value_D(7)                                         ' Nome del file che punta all' aggiornamento.
                X_Agg_Tipe_D = X_Agg_Value_D(6)
                X_Agg_Value_L = Split(X_Agg_Str(1), "<")
                Dim X_Container_L As Integer
                X_Container_L = UBound(X_Agg_Value_L)
                X_File_Agg_L = X_Agg_Value_L(7)                                         ' Nome del file che punta all' aggiornamento.
                X_Agg_Tipe_L = X_Agg_Value_L(6)
                ' The pending count is remote minus local: local 3 and remote 5 give X_Max_Ciclo_D
                ' = 2. An equal or lower remote number clears the flag.
                If CInt(X_Agg_D(0)) < CInt(X_Agg_Value_D(0)) Then                                      ' Aggiornamento in remoto maggiore di quello presente.
                    ' Kept as the target number that Allinea_Aggiorn writes to AGG_NUM_D once the
                    ' run applies updates.
                    X_Num_Agg_D = X_Agg_Value_D(0)
                    X_Max_Ciclo_D = CInt(X_Agg_Value_D(0)) - CInt(X_Agg_D(0))                        'Determina il numero di aggiornamenti ancora da eseguire.
                    X_Ciclo_D = X_Agg_D(0)                                               'Inizializza l'ultimo aggiornamento effettuato.
                    X_Agg_Disp_D = True
                Else
                    X_Agg_Disp_D = False
                    X_Ciclo_D = 0
                End If
                If CInt(X_Agg_L(0)) < CInt(X_Agg_Value_L(1)) Then                                      ' Aggiornamento in remoto maggiore di quello presente.
                    X_Num_Agg_L = X_Agg_Value_L(1)
                    X_Max_Ciclo_L = CInt(X_Agg_Value_L(1)) - CInt(X_Agg_L(0))                       'Determina il numero di aggiornamenti ancora da eseguire.
                    X_Ciclo_L = X_Agg_L(0)                                               'Inizializza l'ultimo aggiornamento effettuato.
                    X_Agg_Disp_L = True
                Else
                    X_Agg_Disp_L = False
                    X_Ciclo_L = 0
                End If
                If X_Agg_Disp_D = True Then                                                   ' Visualizza l'ultimo aggiornamento effettuato.
                    rtb_Text.SelectionAlignment = HorizontalAlignment.Center
                    rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(512 + X_Lang_V))) & Chr(10)
                    rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(513 + X_Lang_V))) & Str(X_Max_Ciclo_D) & Chr(10))
                    rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(497 + X_Lang_V))) & Chr(10))
                    ' Exit stays disabled while updates are pending, leaving Confirm as the next
                    ' step.
                    btn_End.Enabled = False
                Else
                    rtb_Text.SelectionAlignment = HorizontalAlignment.Center
                    rtb_Text.Text = "Db Gen. - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(152 + X_Lang_V)))
                End If
                If X_Agg_Disp_L = True Then                                                   ' Visualizza l'ultimo aggiornamento effettuato.
                    rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
                    rtb_Text_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(514 + X_Lang_V))) & Chr(10)
                    rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(513 + X_Lang_V))) & Str(X_Max_Ciclo_L) & Chr(10))
                    rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(497 + X_Lang_V))) & Chr(10))
                    btn_End.Enabled = False
                Else
                    rtb_Text_L.Text = "Db Log - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(152 + X_Lang_V)))
                    rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
                End If
                ' With nothing pending on either side, the form moves straight to its closing
                ' state.
                If X_Agg_Disp_D = False And X_Agg_Disp_L = False Then
                    Impost_Close()
                    Return
                End If
            End If
        End If
    End Sub
    '----------------------------------------------Blocca il tasto Conferma e riattiva il tasto per uscire----------
    Private Sub Impost_Close()
        ' Common end state: fills prb_Agg to 10 so tim_Close_Tick can count it down, starts the
        ' delay timer, and leaves only Exit usable.
        prb_Agg.Maximum = 10
        prb_Agg.Value = 10
        prb_Agg.Visible = True
        tim_Rit.Enabled = True
        btn_End.Enabled = True
        btn_Conf.Enabled = False
    End Sub

    '-------------------------------------------------------Legge il file Db Generale-----------------
    Private Sub Leggo_File_Dbgen()
        ' Downloads the Db Gen control file from a URL made of two X_Web_Addr entries and keeps
        ' only its first line. Any error, network or HTTP, sets X_Error and shows a not-found
        ' message; an empty response leaves the slot Nothing without an error.
        Dim X_File_Nome As String
        X_Error = False
        X_File_Nome = X_Web_Addr(21) & X_Web_Addr(23)
        Try
            Dim sFile As WebRequest = WebRequest.Create(X_File_Nome)
            Using myResponse As WebResponse = sFile.GetResponse()
                Dim MyStream As IO.Stream = myResponse.GetResponseStream
                Using sr As New IO.StreamReader(MyStream)

                    X_Agg_Str(0) = sr.ReadLine
                End Using
            End Using
        Catch ex As Exception
            rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(252 + X_Lang_V))) & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(253 + X_Lang_V)))     'Requested file not found.  Errore.
            X_Error = True
        End Try
    End Sub
    '-------------------------------------------------------Legge il file Db log-----------------
    Private Sub Leggo_File_Dblog()
        ' Same as Leggo_File_Dbgen for the Db Log control file, storing its first line in
        ' X_Agg_Str(1). The base address X_Web_Addr(22) is also where Aggiorna_Tabelle fetches the
        ' log update scripts.
        Dim X_File_Nome As String
        X_Error = False

        X_File_Nome = X_Web_Addr(22) & X_Web_Addr(24)
        Try
            Dim sFile As WebRequest = WebRequest.Create(X_File_Nome)
            Using myResponse As WebResponse = sFile.GetResponse()
                Dim MyStream As IO.Stream = myResponse.GetResponseStream
                Using sr As New IO.StreamReader(MyStream)

                    X_Agg_Str(1) = sr.ReadLine
                End Using
            End Using
        Catch ex As Exception
            rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(252 + X_Lang_V))) & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(253 + X_Lang_V)))     'Requested file not found.  Errore.
            X_Error = True
        End Try
    End Sub
    '------------------------Carica i valori del file di aggiornamento
    Private Sub Carica_Dati_File()                                                                     ' Carica il file in questione nell area di memoria interna
        ' Reads the local AGG_STATUS rows for types D and L into X_Agg_D and X_Agg_L. If several
        ' rows match, the last one read wins; if none match, the arrays keep their previous
        ' contents.
        Dim X_Id As Integer
        Dim X_Controls As Integer                   ' Verifica che sia presente e corretto il numero della versione del Db. 
        Dim X_First_pass As Integer                 ' Forza l'eventuale aggiornamento iniziale, se necessario.
        Dim reader_D As SqlCeDataReader
        Dim reader_L As SqlCeDataReader
        Dim X_Val_Test As Integer
        Data_Time_Utc()


        '--------------------------------------------------------------------
        X_First_pass = 0
        X_Controls = 0
        Crea_sSQL(1)                                                    ' Legge l'ultimo aggiornamento presente nel Db D.G.
        cmd = New SqlCeCommand(sSQL(1), con_D)
        ' Both queries run on con_D, which is opened only when closed and closed after each reader
        ' so later methods can open it again.
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader_D = cmd.ExecuteReader()
        Do While reader_D.Read()
            X_Agg_D(0) = reader_D("AGG_NUM_D").ToString()
            X_Agg_D(1) = reader_D("DAT_AGG_COD").ToString()
            X_Agg_D(2) = reader_D("AGG_YEAR").ToString()
            X_Agg_D(3) = reader_D("AGG_CONT").ToString()
            X_Agg_D(4) = reader_D("CONTEST_TIPO").ToString()
            X_Agg_D(5) = reader_D("TIPO_AGG").ToString()
            X_Agg_D(6) = reader_D("FILE_AGG").ToString()
        Loop
        reader_D.Close()
        con_D.Close()
        '-------------------------------------------------------------------------------------
        Crea_sSQL(2)                                                    ' Legge l'ultimo aggiornamento presente nel file AGGIORN.DAT (Db. L)
        cmd = New SqlCeCommand(sSQL(2), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        reader_L = cmd.ExecuteReader()
        Do While reader_L.Read()
            X_Agg_L(0) = reader_L("AGG_NUM_L").ToString()
            X_Agg_L(1) = reader_L("DAT_AGG_COD").ToString()
            X_Agg_L(2) = reader_L("AGG_YEAR").ToString()
            X_Agg_L(3) = reader_L("AGG_CONT").ToString()
            X_Agg_L(4) = reader_L("CONTEST_TIPO").ToString()
            X_Agg_L(5) = reader_L("TIPO_AGG").ToString()
            X_Agg_L(6) = reader_L("FILE_AGG").ToString()
        Loop
        reader_L.Close()
        con_D.Close()
    End Sub

    '--------------------PEr il momento è la prima volta che einstalliamo il software- Per cui sarà da verificare se 
    '---------------------c'è una diponibilità di aggiornamento "Principale", in questo caso verrà esaurito quello
    '---------------------prima di iniziare gli aggiornamenti Secondari.

    Private Sub Carica_Aggiorn(ByVal X_Sc As Integer, ByVal X_Num As Integer)
        Dim X_Tipe As String
        Dim FileStream_D As IO.FileStream       'Uso IO per questa variabile, non usare Microsoft.
        Dim StreamReader_D As IO.StreamReader
        Dim X_Line_D As String             'Memorizza la riga dal file D.B.. 
        Dim X_Command As String
        Dim X_File_Dbnew As String
        Dim X_Ciclo_ As Integer
        Dim X_End_Ciclo_ As Integer
        ' Turns update number X_Num into a script name and applies it by replacing the remote
        ' number inside the template. Example: template "A_5_B" with remote 5 and X_Num 4 gives
        ' "A_4_B". If the template lacks "_5_", the name is unchanged, so every iteration fetches
        ' the same file.
        If X_Internet = True Then
            Data_Time_Utc()
            X_Tipe = "" 'Inizializza la variabile
            Select Case X_Sc
                Case 0      ' Primario D.B. GENERALE
                    X_Ciclo_ = X_Num
                    ' The underscores around the number keep, for example, "_5_" from matching the
                    ' 5 inside "_15_".
                    X_Tipe = Replace(X_File_Agg_D, "_" & X_Agg_Value_D(0) & "_", "_" & Trim(Str(X_Ciclo_)) & "_")
                    X_Agg_Es = X_Tipe
                    Aggiorna_Tabelle(0, X_Tipe)
                    X_Tipe = ""
                Case 1      'Secondario D.B. LOG
                    X_End_Ciclo_ = X_Num
                    X_Tipe = Replace(X_File_Agg_L, "_" & X_Agg_Value_L(1) & "_", "_" & Trim(Str(X_End_Ciclo_)) & "_")
                    X_Agg_Es = X_Tipe
                    Aggiorna_Tabelle(1, X_Tipe)      'Legge il file, legge le inserzioni, aggiorna il D.D. 
                    '-----Prepara il tutto per un successivo utilizzo.
                    X_Tipe = ""
            End Select

        Else
            ' When offline nothing is downloaded, and the countdown starts directly rather than
            ' through tim_Rit.
            rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(474 + X_Lang_V)))
            btn_End.Enabled = True
            tim_Close.Enabled = True
            Return
        End If
        '------------------------------------------------------------------------------------------------------
    End Sub

    Private Sub Aggiorna_Tabelle(ByVal X_Sc As Integer, ByVal X_St As String)
        Dim myStr_Varie() As String
        Dim X_Val_ As String
        Dim X_Str As String
        Dim X_Str_L As String
        Dim sSQL_All_D As String
        Dim sSQL_All_L As String
        Dim X_Count_D As Integer = 0
        Dim X_Count_L As Integer = 0
        Dim X_Id_N As Integer = 1
        Dim X_Url As String
        X_Url = ""

        X_Str = X_St
        ReDim myStr_Varie(1)
        Dim X_Container As Integer
        Dim X_Ciclo As Integer
        Dim X_Commando As String
        Dim X_Commando_l As String

        ' Downloads one update script and executes it line by line on con_D. Each line is
        ' "<"-separated with an action code in field 0: the insert and delete codes prepend the
        ' prefix loaded by Carica_Stringhe to field 1, NO_STR runs field 1 as a complete
        ' statement, and END_AG runs nothing.
        Select Case X_Sc
            Case 0
                rtb_Text.SelectionAlignment = HorizontalAlignment.Center
                rtb_Text.AppendText(X_Agg_Es & "  In Esecuzione" & Chr(10))
                Application.DoEvents()
                X_Url = X_Web_Addr(14) & X_Str
                Dim sfile As HttpWebRequest = WebRequest.Create(X_Url)
                Using myResponse As HttpWebResponse = sfile.GetResponse()
                    Dim str As StreamReader = New StreamReader(myResponse.GetResponseStream)
                    Dim X_Testo As String
                    ' The first line of the script is read and discarded before the loop; the
                    ' loop's own ReadLine then fetches the next one.
                    X_Testo = str.ReadLine
                    X_Commando = ""
                    While Not X_Testo Is Nothing
                        X_Testo = str.ReadLine()
                        If Not X_Testo Is Nothing Then
                            myStr_Varie = Split(X_Testo, "<", )
                            X_Container = UBound(myStr_Varie)
                            For X_Ciclo = 0 To X_Container
                                myStr_Varie(X_Ciclo) = Trim(myStr_Varie(X_Ciclo))
                            Next
                        End If
                        ' When ReadLine returns Nothing at the end, myStr_Varie still holds the
                        ' previous line, so the last pass reuses that line's code. A final END_AG
                        ' line therefore adds no statement.
                        X_Val_ = myStr_Varie(0)
                        Select Case X_Val_
                            Case "INS_01"               'Inserisce una nuova stringa.
                                X_Commando = X_Str_Init_DbG(1) & myStr_Varie(1)
                            Case "DEL_01"               'Cancella una vecchia stringa.
                                X_Commando = X_Str_Init_DbG(2) & myStr_Varie(1)
                            Case "NO_STR"               'Nessuna azione per la stringa.
                                X_Commando = myStr_Varie(1)
                            Case "END_AG"               'Fine dell' aggiornamento.
                                X_Commando = ""
                        End Select
                        ' Each statement is echoed to the text box before running, so on failure
                        ' the last line shown is the one that threw into btn_Conf_Click's handler.
                        If Len(X_Commando) > 0 Then
                            rtb_Text.AppendText(X_Commando & Environment.NewLine)
                            Application.DoEvents()
                            cmd = New SqlCeCommand(X_Commando, con_D)
                            If con_D.State = ConnectionState.Closed Then
                                con_D.Open()
                            End If
                            cmd.ExecuteNonQuery()
                            X_Commando = ""
                        End If
                        con_D.Close()
                        ' Progress cycles from 1 to 99 and restarts, since the script length is
                        ' not known in advance.
                        pgb_Status.Value = X_Id_N
                        X_Id_N = X_Id_N + 1
                        If X_Id_N = 100 Then
                            X_Id_N = 1
                        End If
                        Application.DoEvents()
                    End While
                    Application.DoEvents()
                End Using  '<--Libera le risorse che possono essere utilizzate da altri programmi.
                ' Records the run in AGG_STATUS with the remote target number. Because this clears
                ' X_Agg_Disp_D, only the first script applied in a run writes the row.
                Allinea_Aggiorn(1)
                rtb_Text.SelectionAlignment = HorizontalAlignment.Center
                rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(149 + X_Lang_V))) & Chr(10))       'Aggiornam.
                rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(148 + X_Lang_V))) & Chr(10))       'Riuscito!
                rtb_Text.AppendText(X_Agg_Es & " " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(147 + X_Lang_V))) & Chr(10)) 'Effettuato con successo!
                Application.DoEvents()
            Case 1      'Secondaria DB. Event/Log
                rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
                rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(145 + X_Lang_V))) & Chr(10))    'Aggiornamento
                rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(263 + X_Lang_V))) & Chr(10))    'D.B. Eventi on Line
                Application.DoEvents()
                X_Url = X_Web_Addr(22) & X_Str
                Dim sfile As HttpWebRequest = WebRequest.Create(X_Url)
                Using myResponse As HttpWebResponse = sfile.GetResponse()
                    Dim str As StreamReader = New StreamReader(myResponse.GetResponseStream)
                    Dim X_Testo As String
                    X_Testo = str.ReadLine
                    X_Commando_l = ""
                    While Not X_Testo Is Nothing
                        X_Testo = str.ReadLine()
                        If Not X_Testo Is Nothing Then
                            myStr_Varie = Split(X_Testo, "<", )
                            X_Container = UBound(myStr_Varie)
                            For X_Ciclo = 0 To X_Container
                                myStr_Varie(X_Ciclo) = Trim(myStr_Varie(X_Ciclo))
                            Next
                        End If
                        X_Val_ = myStr_Varie(0)
                        Select Case X_Val_
                            Case "INS_02"               'Inserisce una nuova stringa.
                                X_Commando_l = X_Str_Init_DbL(1) & myStr_Varie(1)
                            Case "DEL_02"               'Cancella una vecchia stringa.
                                X_Commando_l = X_Str_Init_DbL(2) & myStr_Varie(1)
                            Case "NO_STR"               'Nessuna azione per la stringa.
                                X_Commando_l = myStr_Varie(1)
                            Case "END_AG"               'Fine dell' aggiornamento.
                                X_Commando_l = ""
                        End Select
                        ' Unlike the Db Gen branch, the connection here is closed only after a
                        ' statement has run.
                        If Len(X_Commando_l) > 0 Then
                            rtb_Text_L.AppendText(X_Commando_l & Environment.NewLine)
                            Application.DoEvents()
                            cmd = New SqlCeCommand(X_Commando_l, con_D)
                            If con_D.State = ConnectionState.Closed Then
                                con_D.Open()
                            End If
                            cmd.ExecuteNonQuery()
                            X_Commando_l = ""
                            con_D.Close()
                        End If

                        pgb_Status.Value = X_Id_N
                        X_Id_N = X_Id_N + 1
                        If X_Id_N = 100 Then
                            X_Id_N = 1
                        End If
                        Application.DoEvents()
                    End While
                    Application.DoEvents()
                End Using
                ' Same status write for the log row; it also clears X_Agg_Disp_L, so only the
                ' first log script of a run writes it.
                Allinea_Aggiorn(2)
                rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
                ' Text is replaced here, which clears the listing of executed log statements,
                ' whereas the Db Gen box keeps its listing.
                rtb_Text_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(149 + X_Lang_V))) & Chr(10)      'Aggiornam.
                rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(148 + X_Lang_V))) & Chr(10))      'Riuscito!
                rtb_Text_L.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Microsoft.VisualBasic.Str(147 + X_Lang_V))))                 'Effettuato con successo!
                Application.DoEvents()
        End Select
    End Sub
    Private Sub Allinea_Aggiorn(ByVal X_Sc As Integer)
        ' Writes the status row for D or L, guarded by the pending flag, and clears that flag so
        ' repeated calls in the same run do nothing.
        Select Case X_Sc
            Case 1      ' Allinea la Tabella AGG_STATUS D.B. GENERAL.
                If X_Agg_Disp_D = True Then
                    Crea_sSQL(3)
                    cmd = New SqlCeCommand(sSQL(3), con_D)
                    ' Concatenating with an empty string always gives the parameter a String, even
                    ' when X_Dat_Ucod is Nothing.
                    cmd.Parameters.AddWithValue("@DAT_AGG_COD", "" & X_Dat_Ucod)
                    ' FILE_AGG takes field 5 of the control line, not the file name template in
                    ' field 7.
                    cmd.Parameters.AddWithValue("@FILE_AGG", X_Agg_Value_D(5))
                    If con_D.State = ConnectionState.Closed Then
                        con_D.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    X_Agg_Disp_D = False
                    con_D.Close()
                End If
            Case 2      ' Allinea la Tabella AGG_STATUS D.B. LOG.
                If X_Agg_Disp_L = True Then
                    Crea_sSQL(6)
                    cmd = New SqlCeCommand(sSQL(6), con_D)
                    cmd.Parameters.AddWithValue("@FILE_AGG", X_Agg_Value_L(5))
                    If con_D.State = ConnectionState.Closed Then
                        con_D.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    X_Agg_Disp_L = False
                    con_D.Close()
                End If
        End Select
    End Sub
    Private Sub Carica_Stringhe(ByVal X_sc As Integer)
        Dim X_Id As Integer
        Dim reader As SqlCeDataReader
        Dim X_Ciclo As Integer
        ' Loads the fixed statement prefixes from AGGIORN_STRING. Case 1 stores INS_01 and DEL_01
        ' into X_Str_Init_DbG slots 1 and 2; case 2 stores INS_02 and DEL_02 into X_Str_Init_DbL.
        ' X_String_Act must be set before Crea_sSQL(5) because the query embeds it.
        Select Case X_sc
            Case 1
                For X_Id = 1 To 2
                    ' Cleared first so a code with no row gives an empty prefix. The log case does
                    ' not clear, so there a missing row keeps the earlier value.
                    X_Str_Init_DbG(X_Id) = ""
                    Select Case X_Id
                        Case 1
                            X_String_Act = "INS_01"                 'Inserisce una nuova stringa.
                        Case 2
                            X_String_Act = "DEL_01"                 'Cancella una vecchia stringa.
                    End Select
                    '-------------------------------------------------------------------------
                    Crea_sSQL(5)                                           ' String
                    cmd = New SqlCeCommand(sSQL(5), con_D)
                    If con_D.State = ConnectionState.Closed Then
                        con_D.Open()
                    End If
                    '-------------------------------------------------------------------------
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        ' If several rows match, the last one read is kept.
                        X_Str_Init_DbG(X_Id) = reader("STRING_DATA").ToString()
                    End While
                    reader.Close()
                Next
                ' The connection stays open across both queries and is closed once both prefixes
                ' are loaded.
                con_D.Close()
            Case 2
                For X_Ciclo = 1 To 2
                    Select Case X_Ciclo
                        Case 1
                            X_String_Act = "INS_02"                 'Inserisce una nuova stringa.
                        Case 2
                            X_String_Act = "DEL_02"                 'Cancella una vecchia stringa.
                    End Select
                    '-------------------------------------------------------------------------
                    Crea_sSQL(5)                                           ' Legge la stringa fissa dell'azione corrente.
                    cmd = New SqlCeCommand(sSQL(5), con_D)
                    If con_D.State = ConnectionState.Closed Then
                        con_D.Open()
                    End If
                    '-------------------------------------------------------------------------
                    Dim reader_L As SqlCeDataReader
                    reader_L = cmd.ExecuteReader()
                    While reader_L.Read
                        X_Str_Init_DbL(X_Ciclo) = reader_L("STRING_DATA").ToString()
                    End While
                    reader_L.Close()
                Next
                con_D.Close()


        End Select
    End Sub

    Private Sub rtb_Text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtb_Text.TextChanged
        ' Moves the caret to the end and scrolls, so the newest appended line stays visible during
        ' the run; the alignment is reapplied for text added next.
        Dim X_Lungh As Integer
        X_Lungh = rtb_Text.TextLength
        rtb_Text.SelectionStart = X_Lungh
        rtb_Text.SelectionAlignment = HorizontalAlignment.Center
        rtb_Text.ScrollToCaret()
    End Sub
    Private Sub rtb_Text_L_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtb_Text_L.TextChanged
        ' Same auto-scroll and alignment for the log text box.
        Dim X_Lungh As Integer
        X_Lungh = rtb_Text_L.TextLength
        rtb_Text_L.SelectionStart = X_Lungh
        rtb_Text_L.SelectionAlignment = HorizontalAlignment.Center
        rtb_Text_L.ScrollToCaret()
    End Sub
End Class
