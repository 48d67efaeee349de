' Runs the log-management window: it lists every row of ELENCO_LOG in a grid, shows the clicked
' row's details, and lets the user mark one log as in use, reset a special log's points, or open
' the modify and copy dialogs. Queries are built as text by Crea_sSQL into the shared sSQL array,
' from fields such as X_Id_log and X_Row. The grid click must run first, because it fills X_Row
' and X_Id_log for the actions that follow. After each database change, Show_Data reloads the
' grid. The window's position is read from POS_FORM when it loads and written back when it closes.
Imports System.Data.SqlServerCe

Public Class frm_Gestio_Log

    ''' <summary>
    ''' Connection to the working database, which holds ELENCO_LOG, LOG_WD and POS_FORM. Every
    ''' method opens it only while it is closed and closes it again when done, so the methods can
    ''' share it.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Second connection. In this class it is only disposed when the form closes.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim X_Whidt As Integer
    Dim X_Heigt As Integer
    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer
    ''' <summary>
    ''' Set only by the exit button (or F2). Until it is True, FormClosing cancels every close
    ''' request.
    ''' </summary>
    Dim X_Esci As Boolean
    Dim X_Esci_1 As Boolean
    Dim X_Stroke As Boolean
    Dim X_Last_chr As String

    '---------------------------------------------
    'Dati per aggiornamento fines della form
    Dim X_Form_Num As Integer = 14    'Numero della form
    ''' <summary>
    ''' Computed from the form size during Load.
    ''' </summary>
    Dim X_Form_Width As Integer       'fines
    Dim X_Form_Height As Integer
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer

    ''' <summary>
    ''' Window position loaded from POS_FORM and kept in step by LocationChanged.
    ''' </summary>
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    '----------------------------------------

    '-------------------------------------------------
    'Dichiara la stringa sql per eseguire le query  
    Dim sSQL(15) As String
    ''' <summary>
    ''' Shared command object, replaced before each query. Only one query is prepared at a time.
    ''' </summary>
    Dim cmd As SqlCeCommand
    '------------------------------------------------------------------
    'Dichiara 'adapter e dataset
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    '----------------------------------------------------------
    'Array e variabili 
    Dim X_Id_log As String                          'carica l'id del record
    ''' <summary>
    ''' Fields of the selected log as read by Legge_Log (slots 0 to 34). Slots 35 and 36 are filled
    ''' from grid columns 12 and 13 by Ass_Dgv_dati.
    ''' </summary>
    Dim X_Log_Val(36) As String                     'Carica i valori del log
    ''' <summary>
    ''' The 18 cell values of the last clicked grid row. Index n matches column n of the Show_Data
    ''' query, so for example 2 is CALL_LOG, 10 is LOG_USE, 14 is LOG_ANNUL and 17 is ID_LOG.
    ''' </summary>
    Dim X_Row(17) As String                         'Carica i valori della riga del datagrid
    ''' <summary>
    ''' When True, btn_Sel_Click clears the selection after marking the log instead of refreshing
    ''' the window.
    ''' </summary>
    Dim X_Multi As Boolean = False                  'Variabile per gestire se sono in modalita multilog
    ''' <summary>
    ''' Set by the grid click when the row is annulled. btn_Mod_Click then opens frm_Log_Gest
    ''' instead of frm_Log_Modif, and resets the flag afterwards.
    ''' </summary>
    Dim X_Ann_R_D As Boolean                        'gestisce la modifica del log in annullo
    '---------------------------------------------------------------
    Private Sub frm_Gestio_Log_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Position must be saved before the connections are disposed, because Salva_Pos still uses
        ' con_W.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Dispose()
    End Sub
    '*****************************************************************
    Private Sub frm_Gestio_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Close requests such as the title-bar box are refused unless the exit button set X_Esci
        ' first.
        If Not X_Esci Then
            e.Cancel = True
        End If
    End Sub
    '****************************************************************
    Private Sub frm_Gestio_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Shortcut keys: F1 opens the help topic in the language chosen by X_Lang_V (0 gives the
        ' Italian page), F2 exits, F9 selects the current log and Escape clears the detail panel.
        ' The other function keys do nothing.
        Select Case e.KeyCode
            '------Tasto F1
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If


            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("GestioneLog.htm", Me)
                Else
                    Apre_CHM("LogManagement.htm", Me)
                End If


            Case Keys.F2
                btn_Uscit_Click(sender, e)

            Case Keys.F3
                Exit Select
            Case Keys.F4
                Exit Select

            Case Keys.F5
                Exit Select

            Case Keys.F6
                Exit Select

            Case Keys.F7
                Exit Select

            Case Keys.F8
                Exit Select

            Case Keys.F9
                btn_Sel_Click(sender, e)
            Case Keys.F10
                Exit Select

            Case Keys.F11
                Exit Select

            Case Keys.F12
                Exit Select

            Case Keys.Escape
                btn_Clear_Click(sender, e)
            Case e.Alt And e.Shift And Keys.D

        End Select
    End Sub
    '***************************************************************************************************
    Private Sub frm_Gestio_Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------
        X_Form_Width = 10 + Me.Size.Width
        ' Reading the saved position moves the form, which fires LocationChanged and so updates
        ' the position fields. The grid is then loaded after the captions are set.
        X_Form_Height = 10 + Me.Size.Height
        '----Legge posizione
        Legge_Pos()

        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        '---------------------------------------------
        '-----------------------------------------
        'Assegna frasi stringhe
        Assegna_Stringhe()
        '-------------------------
        Show_Data()
    End Sub
    '**********************************************************
    Private Sub frm_Gestio_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Kept in step on every move so that Salva_Pos writes the latest position when the form
        ' closes.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub
    '********************************************************************************
    Private Sub frm_Gestio_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Paints a vertical gradient, yellow at the top to red at the bottom, over the whole
        ' client area when the X_Gradient option is on.
        If X_Gradient = True Then
            Dim Col1 As Color = System.Drawing.Color.Yellow
            Dim Col2 As Color = System.Drawing.Color.Red
            ' Create System.Drawing.Drawing2D.LinearGradientBrush object
            Dim myBrush As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Height), Col1, Col2)
            ' Overwrite background by using the FillRectangle method of the System.Drawing.Graphics object
            e.Graphics.FillRectangle(myBrush, 0, 0, Width, Height)
            myBrush.Dispose()
        End If

    End Sub
    '*********************************************************************************
    Private Sub frm_Gestio_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is redrawn to the new height rather than only in the
        ' newly exposed strip.
        Me.Invalidate()
    End Sub
    '*****************************************************************************
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)  'Carica le query
        ' Writes the query for code X_Sc into sSQL(X_Sc). Values are taken from the fields at call
        ' time, so X_Id_log, X_Row and lbl_Id_Log must already hold the selected row, and CInt
        ' needs numeric text there. Codes 3 and 6 build nothing. Code 1 clears LOG_USE on every
        ' log, while code 2 sets it on one. Code 11 only updates POS_FORM rows whose CONTEST_TIPO
        ' is 3.
        Select Case X_Sc
            Case 0      'Carica log
                sSQL(0) = "SELECT LOG_NUM,NAME_LOG,CALL_LOG,OPER_LOG,COUNTRY_RTX,YEAR_LOG,PROG_LOG,SCORE,TIPO_LOG,"
                sSQL(0) &= "CART_LOG,LOG_USE,ABBIN_LOG,KEY_LOG,NUM_ABBIN_LOG,"
                sSQL(0) &= "LOG_ANNUL,SEND_LOG,NUM_SEND,ID_LOG FROM ELENCO_LOG ORDER BY LOG_NUM"
            Case 1      'Log non in uso
                sSQL(1) = "UPDATE ELENCO_LOG SET LOG_USE = 'N'"
            Case 2      'aggiorna la variabile log_use a Y
                sSQL(2) = "UPDATE ELENCO_LOG SET LOG_USE = 'Y' WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)
            Case 3
            Case 4      'Legge singolo record
                sSQL(4) = "SELECT * FROM ELENCO_LOG WHERE ID_LOG = " & CInt(X_Id_log)
            Case 5      'Scazzera il punteggio
                sSQL(5) = "UPDATE ELENCO_LOG SET SCORE = 0,PROG_LOG = 1 WHERE ID_LOG = " & CInt(X_Id_log)
            Case 6
            Case 7      'Cancella il log WD dal db
                sSQL(7) = "DELETE LOG_WD WHERE CALL_USER = '1AT0' AND ANNO_LOG = " & CInt(X_Row(5)) & " "
            Case 10      'Legge le Posiziooni degli oggetti
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) &= "WHERE NUM_FORM = " & X_Form_Num
            Case 11      'aggiorna Posizione
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) &= "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) &= "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) &= "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) &= "AND CONTEST_TIPO = 3"
        End Select

    End Sub
    '********************************************************************************
    Private Sub Assegna_Stringhe()
        ' Resource keys are "String" followed by a base number plus the language offset X_Lang_V.
        ' For example, with X_Lang_V = 1 the title uses key String163. Trim removes the leading
        ' space that Str puts before positive numbers.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(162 + X_Lang_V)))
        '----------------------------------------------  Assegna i testi
        lbl_Titol.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(162 + X_Lang_V)))
        btn_Mod.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(214 + X_Lang_V)))
        btn_Copy.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(561 + X_Lang_V)))
        '-------------------------------------------------------------------
        'Aggiorna la barra stato
        '--stato verde
        tss_V_Desc.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(113 + X_Lang_V)))
        '-----stato ciano
        tss_C_Desc.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(313 + X_Lang_V)))
        '-----Stato giallo
        tss_G_Desc.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(462 + X_Lang_V)))
        '------Stato rosa
        tss_P_Desc.Text = "Lady"
        '----------------------------------------------------------
        'Assegna nomi in label
        lbl_01.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(349 + X_Lang_V)))  'Nome log
        lbl_02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(414 + X_Lang_V)))  'Tipo Classifica
        lbl_03.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(463 + X_Lang_V)))
        lbl_In.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(550 + X_Lang_V)))
        lbl_Nu.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(144 + X_Lang_V)))
    End Sub

    '********************************************************************************
    Private Sub Legge_Pos()
        ' When several POS_FORM rows match, the loop keeps the last one. When none match, the
        ' position fields keep their current values, which are 0 when the form first loads.
        Crea_sSQL(10)
        'Legge i dati dal db
        cmd = New SqlCeCommand(sSQL(10), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim rdr As SqlCeDataReader = cmd.ExecuteReader()
        Try
            While rdr.Read()
                X_Form_Pos_X = CInt((rdr("POS_X")).ToString)
                X_Form_Pos_Y = CInt((rdr("POS_Y")).ToString)
            End While
        Finally
            rdr.Close()
            con_W.Close()
        End Try

        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    '*********************************************************************************
    Private Sub Show_Data()
        'Carica i dati
        Crea_sSQL(0)
        ' The adapter fills a fresh DataSet on each call, so a reload discards any earlier table.
        ' The column settings below depend on the 18-column order of the code-0 query.
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myDA = New SqlCeDataAdapter(cmd)
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")
        dgv_Log.RowTemplate.Height = 20
        dgv_Log.DataSource = myDataSet.Tables("MyTable").DefaultView

        '----------------------------------------------------------------------------------
        'Imposta le colonne del datagrid
        With dgv_Log
            ' Freezing column 2 keeps the number, name and call columns in view while the grid
            ' scrolls sideways.
            .Columns(2).Frozen = True
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)

            .Columns(0).HeaderText = "N.l"
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red

            .Columns(1).HeaderText = "Name Log"
            .Columns(1).Width = 150
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue

            .Columns(2).HeaderText = "Call"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).HeaderText = "Operatore"
            .Columns(3).Width = 85
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).HeaderText = "Country"
            .Columns(4).Width = 120
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).HeaderText = "Anno"
            .Columns(5).Width = 80
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).HeaderText = "Prog."
            .Columns(6).Width = 50
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).HeaderText = "Score"
            .Columns(7).Width = 70
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).HeaderText = "Tipo"
            .Columns(8).Width = 60
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).HeaderText = "Ca"
            .Columns(9).Width = 30
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).HeaderText = "Use"
            .Columns(10).Width = 40
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(11).HeaderText = "Abb."
            .Columns(11).Width = 40
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(12).HeaderText = "Key"
            .Columns(12).Width = 50
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Column 13 is hidden but is still read by the grid click into X_Row(13).
            .Columns(13).Visible = False
            .Columns(13).HeaderText = "N.A"
            .Columns(13).Width = 10
            .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(14).HeaderText = "Ann"
            .Columns(14).Width = 30
            .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(15).HeaderText = "Send"
            .Columns(15).Width = 40
            .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(16).HeaderText = "Num"
            .Columns(16).Width = 40
            .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(17).HeaderText = "Id"
            .Columns(17).Width = 40
            .Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With

        con_W.Close()
        'Si riposiziona sull'ultima cella selezionata 
        If dgv_Log.Rows.Count > 0 Then
            ' Moves the current cell to the last row and then clears the highlight, so the grid
            ' shows no selected row until the user clicks one.
            dgv_Log.CurrentCell = dgv_Log.Item(0, dgv_Log.RowCount - 1)
            dgv_Log.CurrentRow.Selected = True
            dgv_Log.ClearSelection()
        End If
        ' Colouring must run after binding, because the row styles are set per bound row.
        Colora_Dgv_Log()
    End Sub
    '****************************************************************************
    Private Sub Colora_Dgv_Log()
        ' The checks run in order, so a log that is both annulled and in use ends up lime, since
        ' the in-use colour is applied second. The abbinato and lady checks colour single cells
        ' (column 11 and the call column) rather than the whole row.
        Dim Cont As Integer
        'Colora celle griglia log
        For Cont = 0 To dgv_Log.RowCount - 1

            If dgv_Log(14, Cont).Value = "Y" Then                   'Colora le righe se il log e annullato
                dgv_Log.Rows(Cont).DefaultCellStyle.BackColor = Color.Yellow
            End If
            If dgv_Log(10, Cont).Value = "Y" Then                   'Colora le righe se il log e in uso
                dgv_Log.Rows(Cont).DefaultCellStyle.BackColor = Color.Lime
            End If
            If dgv_Log(11, Cont).Value = "Y" Then                   'Colora la cella se il log e abbinato
                dgv_Log.Rows(Cont).Cells(11).Style.BackColor = Color.Cyan
            End If
            If dgv_Log(8, Cont).Value = "LAD" Then                   'Colora la cella se il log e lady
                dgv_Log.Rows(Cont).Cells(2).Style.BackColor = Color.HotPink
            End If
        Next Cont

    End Sub
    '*******************************************************************************
    Private Sub Colora_Txt()  'Colora is text box in base al tipo di dato
        ' Types other than LAD and HUN leave the label unchanged.
        Select Case X_Row(8)
            Case "LAD"
                lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(352 + X_Lang_V))) 'Lady
                lbl_Tip_Clas.BackColor = Color.Pink
            Case "HUN"
                lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(353 + X_Lang_V))) 'hunter
                lbl_Tip_Clas.BackColor = Color.White
        End Select
        If X_Row(10) = "Y" Then                 'Colora log in uso
            lbl_Cal.BackColor = Color.Lime
        Else
            lbl_Cal.BackColor = Color.White
        End If
    End Sub
    '**************************************************************************
    Private Sub Legge_Log()
        'Legge il record
        Crea_sSQL(4)    'carica le sql
        '--Gestione degli errori
        X_error = False
        ' Resets the shared X_error flag before reading. Only one row is expected for an ID; if
        ' more are returned, the last one's values remain in X_Log_Val.
        cmd = New SqlCeCommand(sSQL(4), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        '------------------------------------
        Dim rdr As SqlCeDataReader = cmd.ExecuteReader()
        Try
            While rdr.Read()
                X_Log_Val(0) = ((rdr("LOG_NUM")).ToString)
                X_Log_Val(1) = ((rdr("CALL_LOG")).ToString)
                X_Log_Val(2) = ((rdr("OPER_LOG")).ToString)
                X_Log_Val(3) = ((rdr("YEAR_LOG")).ToString)
                X_Log_Val(4) = ((rdr("TIPO_CONTEST")).ToString)
                X_Log_Val(5) = ((rdr("PROG_LOG")).ToString)
                X_Log_Val(6) = ((rdr("CART_LOG")).ToString)
                X_Log_Val(7) = ((rdr("AT_NAT_LOG")).ToString)
                X_Log_Val(8) = ((rdr("KEY_LOG")).ToString)
                X_Log_Val(9) = ((rdr("ABBIN_LOG")).ToString)
                X_Log_Val(10) = ((rdr("LOG_SIN_MUL")).ToString)
                X_Log_Val(11) = ((rdr("NAME_LOG")).ToString)
                X_Log_Val(12) = ((rdr("LOG_USE")).ToString)
                X_Log_Val(13) = ((rdr("LOG_ANNUL")).ToString)
                X_Log_Val(14) = ((rdr("LOG_CODE_DT")).ToString)
                X_Log_Val(15) = ((rdr("PV_RES_SIG")).ToString)
                X_Log_Val(16) = ((rdr("PV_RTX_SIG")).ToString)
                X_Log_Val(17) = ((rdr("REG_RES_SIG")).ToString)
                X_Log_Val(18) = ((rdr("REG_RTX_SIG")).ToString)
                X_Log_Val(19) = ((rdr("COUNTRY_RES")).ToString)
                X_Log_Val(20) = ((rdr("COUNTRY_RTX")).ToString)
                X_Log_Val(21) = ((rdr("PREFIX_RES")).ToString)
                X_Log_Val(22) = ((rdr("PREFIX_RTX")).ToString)
                X_Log_Val(23) = ((rdr("LOG_STROKE")).ToString)
                X_Log_Val(24) = ((rdr("LOG_WD_YL_HUN")).ToString)
                X_Log_Val(25) = ((rdr("ABBIN_KEY")).ToString)
                X_Log_Val(26) = ((rdr("SCORE")).ToString)
                X_Log_Val(27) = ((rdr("PREF_LOG")).ToString)
                X_Log_Val(28) = ((rdr("CLUB_LOG")).ToString)
                X_Log_Val(29) = ((rdr("UNIT_LOG")).ToString)
                X_Log_Val(30) = ((rdr("STA_SP_AWC")).ToString)
                X_Log_Val(31) = ((rdr("TIPO_LOG")).ToString)
                X_Log_Val(32) = ((rdr("ID_LOG")).ToString)
                X_Log_Val(33) = ((rdr("CALL_MAN_SSP")).ToString)
                X_Log_Val(34) = ((rdr("OPER_MAN_SSP")).ToString)
            End While
        Finally
            rdr.Close()
            con_W.Close()
        End Try
    End Sub
    '*********************************************************************************
    Private Sub Salva_Pos()    'Salva Posizione finestra
        ' X_Pos_Form_X and X_Pos_Form_Y come from LocationChanged. If the form never moved after
        ' loading, they hold the position set by Legge_Pos.
        Crea_sSQL(11)    'carica le sql
        'Aggiorna il Record coords file
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
    '***************************************************************************
    Private Sub Assegna_Dati()      'Assegna i dati log per le modifiche
        ' Copies the chosen row into frm_Log_Modif's labels. The QSO count shown is PROG_LOG minus
        ' one; for example, a progressive of 25 gives 24. A card value of "C" ticks the card box,
        ' and X_Old_Val records "C" or "N" so the old state is known.
        frm_Log_Modif.lbl_Anno.Text = X_Row(5)              'Anno
        frm_Log_Modif.lbl_Num_Log.Text = lbl_Num_L.Text     'Numero log
        frm_Log_Modif.lbl_N_Log.Text = lbl_N_Log.Text       'Nome log
        Dim X_Qso As Integer = CInt(X_Row(6)) - 1
        frm_Log_Modif.lbl_Qso.Text = Trim(Str(X_Qso))       'NUm QSO
        frm_Log_Modif.lbl_Call_M.Text = X_Row(2)            'call log
        frm_Log_Modif.lbl_Ope_M.Text = X_Row(3)             'Operatore log
        frm_Log_Modif.lbl_Score_M.Text = X_Row(7)           'Punteggio log
        frm_Log_Modif.lbl_Id_Log.Text = X_Id_log            'ID Log
        frm_Log_Modif.lbl_Cart_M.Text = X_Row(9)            'Carta scelta

        frm_Log_Modif.lbl_OLd.Text = X_Row(9)               'Carta scelta vechhia
        frm_Log_Modif.lbl_Abb_M.Text = X_Row(11)            'Modo abbinaato
        '-------------------------------------------------------------
        'Abilita carta
        If X_Row(9) = "C" Then
            frm_Log_Modif.chb_Cart.Checked = True
            frm_Log_Modif.X_Old_Val = "C"
        Else
            frm_Log_Modif.X_Old_Val = "N"
        End If
        '-------------------------------------------------------------------------------
        frm_Log_Modif.lbl_Prg.Text = X_Row(6)               'Prog. Log
        If X_Row(8) = "LAD" Then
            frm_Log_Modif.lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(352 + X_Lang_V))) 'Lady
        Else
            frm_Log_Modif.lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(353 + X_Lang_V))) 'hunter
        End If

        '-----------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Does nothing until a row has been shown (lbl_N_Log is filled by Ass_Dgv_dati). All logs are
    ''' first set to not in use, then only the chosen ID is set to 'Y', so at most one log is marked
    ''' in use after both updates succeed. The chosen log is then read into X_Log_Val.
    ''' </summary>
    Public Sub btn_Sel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sel.Click
        '-----------------------------------------------------------------------------------
        'Seleziona log da usare
        If lbl_N_Log.Text = "" Then
            Exit Sub
        End If
        'imposta log in uso a non in uso
        Crea_sSQL(1)  'carica le sql
        cmd = New SqlCeCommand(sSQL(1), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        ' Imposta log in uso a 1
        Crea_sSQL(2)  'carica le sql
        cmd = New SqlCeCommand(sSQL(2), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
        Legge_Log()

        '-------------------------------------------------------------------------------
        'gestisce il multilog

        If X_Multi = True Then
            X_Multi = False
            ' Emptying the ID and name keeps a later press from reselecting the same log.
            X_Id_log = ""       'assegna variabile vuota per evitare che selezioni altro log
            X_Multi = False     'Ripristina log multiossesso
            lbl_N_Log.Text = ""
        Else
            'chiude la finestra visualizzo
            frm_Main.Legge_Log_Uso()
            btn_Mod.Enabled = False      'disabilita Modifica
            X_Row(10) = "Y"
            Colora_Txt()        'Cambia colore sfondo label
            X_Backup = True     'Fa il backup file
            Show_Data()
        End If

    End Sub
    '***************************************************************************************
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Empties the detail panel and disables Modify until a new row is clicked, then reloads
        ' the grid from the database.
        lbl_Num_L.Text = ""
        lbl_N_Log.Text = ""
        lbl_Avv.Text = ""
        lbl_Tip_Clas.Text = ""
        lbl_Tip_Clas.BackColor = Color.White
        lbl_Cart.Text = ""
        lbl_Id_Log.Text = ""
        lbl_Cal.Text = ""
        lbl_Cal.BackColor = Color.White
        btn_Mod.Visible = True
        btn_Mod.Enabled = False
        lbl_Avv.Visible = False
        lbl_Avv.Text = ""
        Show_Data()
    End Sub


    ''' <summary>
    ''' Reachable only after clicking the special call's row, which is the only case that shows this
    ''' button. It zeroes that log's score, sets its progressive back to 1, and deletes its LOG_WD
    ''' rows for the year in X_Row(5). The main form then recounts the logs and this grid is
    ''' reloaded.
    ''' </summary>
    Private Sub btn_empty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_empty.Click
        'Scazzera score e prog del log
        Crea_sSQL(5)  'carica le sql
        cmd = New SqlCeCommand(sSQL(5), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        'cancella il record db file punti
        Crea_sSQL(7)
        cmd = New SqlCeCommand(sSQL(7), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()

        con_W.Close()
        btn_empty.Visible = False
        btn_Mod.Visible = True
        btn_Mod.Enabled = False
        'Legge log in uso
        frm_Main.Legge_Log_Uso()
        frm_Main.Conta_Log()
        Show_Data()
    End Sub

    ''' <summary>
    ''' X_Esci must be set before Close, otherwise FormClosing cancels the close.
    ''' </summary>
    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' Needs a non-empty grid and a shown row. An annulled row (X_Ann_R_D) goes to frm_Log_Gest and
    ''' any other row to frm_Log_Modif. This window is hidden while the modal dialog is open, then
    ''' the panel is cleared and the grid reloaded so changes made in the dialog appear.
    ''' </summary>
    Private Sub btn_Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mod.Click
        If dgv_Log.RowCount < 1 Then
            Exit Sub
        End If
        If lbl_Num_L.Text = "" Then
            Exit Sub
        End If
        '-----------------------------------------------------------------
        'Modifica log
        'assegna dati nella form
        If X_Ann_R_D Then
            frm_Log_Gest.lbl_Id_Log.Text = X_Id_log
            frm_Log_Gest.lbl_Cal.Text = X_Row(2)
            frm_Log_Gest.lbl_N_Log.Text = X_Row(1)
            Me.Visible = False
            frm_Log_Gest.ShowDialog()
            Me.Visible = True
            btn_Clear_Click(sender, e)
            X_Ann_R_D = False
            Show_Data()
        Else
            frm_Log_Modif.lbl_Id_Log.Text = X_Id_log
            Me.Visible = False
            frm_Log_Modif.ShowDialog()
            Me.Visible = True
            btn_Clear_Click(sender, e)
            Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked row into X_Row. A database null in a cell becomes an empty string through
    ''' ToString. The row's state then decides the buttons: the special call allows only reset and
    ''' select; an annulled row allows only Modify, which leads to frm_Log_Gest; a log already in
    ''' use cannot be selected or modified.
    ''' </summary>
    Private Sub dgv_Log_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellClick

        If dgv_Log.RowCount < 1 Then
            Exit Sub
        End If
        X_Ann_R_D = False
        lbl_Avv.Visible = False
        lbl_Avv.Text = ""
        'Prende i valori del datagrid log
        For Cont As Integer = 0 To 17
            X_Row(Cont) = dgv_Log.CurrentRow.Cells(Cont).Value.ToString
        Next Cont
        'EVITA CHE VENGA SELEZIONATO IL LOG 1AT0
        If X_Row(2) = "1AT0" Then
            btn_Mod.Enabled = False
            btn_empty.Visible = True
            btn_Mod.Visible = False
            btn_Sel.Enabled = True
            Ass_Dgv_dati()
            Exit Sub
        End If
        btn_Mod.Enabled = True      'abilita Modifica
        btn_Mod.Visible = True      'Visualizza il pulsante modifica
        btn_empty.Visible = False   'disabilita pulsante pulizia punti
        btn_Sel.Enabled = True      'abilita pulsante selezione
        If X_Row(14) = "Y" Then             'Se Log e annullato disabilita modifica
            lbl_Avv.Visible = True
            ' The warning text joins three resource strings, with a carriage return after the
            ' first one.
            lbl_Avv.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(161 + X_Lang_V))) & Chr(13) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(341 + X_Lang_V))) & " " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V)))
            X_Ann_R_D = True
            btn_Mod.Enabled = True
            btn_empty.Enabled = False
            btn_Sel.Enabled = False
            Ass_Dgv_dati()
            Exit Sub
        Else
            btn_Mod.Enabled = True
            btn_empty.Enabled = True
            btn_Sel.Enabled = True
        End If
        '---------------------------------------------------
        'Disabilita Seleziona
        If X_Row(10) = "Y" Then                 'Se Log e in uso disabilita
            btn_Mod.Enabled = False
            btn_Sel.Enabled = False
        Else
            btn_Mod.Enabled = True
            btn_Sel.Enabled = True
        End If


        Select Case X_Row(8)
            Case "LAD"
                lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(352 + X_Lang_V))) 'Lady
                lbl_Tip_Clas.BackColor = Color.Pink
            Case "HUN"
                lbl_Tip_Clas.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(353 + X_Lang_V))) 'hunter
                lbl_Tip_Clas.BackColor = Color.White
        End Select

        'Validazione / Cartaceo
        If X_Row(9) = "N" Then
            lbl_Cart.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(388 + X_Lang_V))) 'Validato
        Else
            lbl_Cart.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(350 + X_Lang_V))) 'Non Validato
        End If
        'Log attualmente in uso
        If X_Row(10) = "Y" Then                 'colora se log e in uso
            lbl_Cal.BackColor = Color.Lime
        Else
            lbl_Cal.BackColor = Color.White
        End If
        'Se log e inviato
        If X_Row(15) = "Y" Then                 'Colora se il log e stato inviato
            lbl_I.BackColor = Color.Orange
        Else
            lbl_I.BackColor = Color.White
        End If
        If X_Row(16) = "Y" Then                 'Colora il numero del log inviato
            ' Sent-count colours: 0 white, 1 lime, 2 orange, 3 red. Any other number leaves the
            ' colour unchanged, and non-numeric text makes CInt throw.
            Select Case CInt(lbl_N.Text)
                Case 0
                    lbl_N.BackColor = Color.White
                Case 1
                    lbl_N.BackColor = Color.Lime
                Case 2
                    lbl_N.BackColor = Color.Orange
                Case 3
                    lbl_N.BackColor = Color.Red

            End Select
        Else            'Colora lo sfondo dela entry
            lbl_N.BackColor = Color.White
        End If
        Ass_Dgv_dati()
    End Sub

    Private Sub dgv_Log_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies X_Row into the detail labels and into X_Id_log. X_Id_log is the ID that later queries
    ''' and the dialogs use.
    ''' </summary>
    Private Sub Ass_Dgv_dati()
        'Assegna i dati prelevati dalla riga 
        lbl_Num_L.Text = X_Row(0)
        lbl_N_Log.Text = X_Row(1)
        lbl_Cal.Text = X_Row(2)
        lbl_Id_Log.Text = X_Row(17)
        X_Id_log = X_Row(17)
        X_Log_Val(35) = X_Row(12)
        X_Log_Val(36) = X_Row(13)
        '----------------------------
        'Stato inviato e numero
        lbl_I.Text = X_Row(15)
        lbl_N.Text = X_Row(16)
        If X_Row(9) = "C" Then
            lbl_Cart.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(350 + X_Lang_V))) 'Non Validata
        Else
            lbl_Cart.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(388 + X_Lang_V))) 'Validata
        End If
        '-----------------------------------------------------------
        'Abbinato
        If X_Row(11) = "Y" Then
            ' An abbinato log shows "A" in the cyan status slot and highlights its description in
            ' red on white.
            tss_Cyain.Text = "A"
            tss_C_Desc.ForeColor = Color.Red
            tss_C_Desc.BackColor = Color.White
        Else
            tss_Cyain.Text = ""
            tss_C_Desc.ForeColor = Color.Black
            tss_C_Desc.BackColor = Color.Transparent
        End If
        '-----------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Refuses an empty grid, a missing selection and an annulled log. The grid is reloaded before
    ''' this window reappears, so a copy made in frm_Copy_Log is listed.
    ''' </summary>
    Private Sub btn_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Copy.Click
        If dgv_Log.RowCount < 1 Then
            Exit Sub
        End If
        If lbl_Num_L.Text = "" Then             ' Check log selecionato
            Exit Sub
        End If
        If X_Row(14) = "Y" Then                ' Check log annullo
            Exit Sub
        End If
        frm_Copy_Log.lbl_Id_C.Text = X_Row(17)
        Me.Visible = False
        frm_Copy_Log.ShowDialog()
        Show_Data()
        Me.Visible = True

    End Sub
End Class
