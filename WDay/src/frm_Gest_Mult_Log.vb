' Lets the user pair up to three logs of the current year, rows of ELENCO_LOG, with the F10, F11
' and F12 keys, filled in that order. Load counts the stored pairings, copies them into the slot
' arrays (index 1 to 3 for F10 to F12) and binds the grid. A grid click keeps the row as a
' candidate and enables the button of the next free key, whose click fills that slot and marks the
' row in the grid. The cancel buttons undo the last slot, Del. A. undoes them all, and Save clears
' the year's pairings and rewrites the filled slots with statements built by Crea_sSQL. The window
' position is read from and written to POS_FORM, and the form closes only through the exit button
' or F2.
Imports System.Data.SqlServerCe

Public Class frm_Gest_Mult_Log
    ''' <summary>
    ''' con_W carries every query and update this form runs (ELENCO_LOG and POS_FORM); the helpers
    ''' open it when it is closed and close it after their statement.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<password>")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<password>")
    ''' <summary>
    ''' Stays False until btn_Uscit_Click sets it; while it is False, FormClosing cancels every
    ''' close request.
    ''' </summary>
    Dim X_Esci As Boolean
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used both to read the position (sSQL(10)) and to write
    ''' it back (sSQL(11)).
    ''' </summary>
    Dim X_Form_Num As Integer = 13
    ''' <summary>
    ''' X_Pos_Form_X/Y are what Salva_Pos writes and X_Form_Pos_X/Y receive what Legge_Pos reads;
    ''' LocationChanged sets both pairs to the current location.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    ''' <summary>
    ''' One statement per Crea_sSQL case, indexes 0 to 12; each case overwrites its own slot, so a
    ''' statement is rebuilt right before use to pick up the current field values.
    ''' </summary>
    Dim sSQL(12) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    ''' <summary>
    ''' Key name for sSQL(5); Assegna_Abbin sets it to F10, F11 and F12 in turn.
    ''' </summary>
    Dim X_Abb_Cerc As String = ""
    ''' <summary>
    ''' Count of filled key slots. It decides which F button a grid click enables (0 gives F10, 1
    ''' gives F11, 2 gives F12) and which statements btn_Sav_Click runs.
    ''' </summary>
    Dim X_Num_Abb As Integer = 0
    Dim X_Log_Nu As Integer
    ''' <summary>
    ''' Call of the row picked in the grid; it is emptied when the picked row is already paired, and
    ''' the F button handlers do nothing while it is empty or unset.
    ''' </summary>
    Dim X_Cal_Abb As String
    Dim X_Key_Abb As String
    Dim X_Abb_Value As Boolean
    Dim X_Del_Abb As Boolean
    ''' <summary>
    ''' False once three slots are filled; set by Abilita_Scelta and checked by dgv_Log_CellClick.
    ''' </summary>
    Dim X_Dgv_Abil As Boolean = True
    ''' <summary>
    ''' Slot arrays indexed 1 to 3 for F10, F11 and F12; together with X_Abb_Num they hold what
    ''' Crea_sSQL cases 2 to 4 write. Index 0 is reset on Load but no statement here reads it.
    ''' </summary>
    Dim X_Lg_Use(3) As Boolean
    Dim X_Id_Log(3) As Integer
    Dim X_Func_Na(3) As String
    Dim X_Key_Val(3) As String
    Dim X_Abb_Call(3) As String
    ''' <summary>
    ''' ID_LOG of the row picked in the grid, copied into the slot when an F button is clicked.
    ''' </summary>
    Dim X_Id_Log_sc As Integer
    '***********************************************************************
    '*                      GESTIONE MULTI LOG                             *
    '***********************************************************************
    Private Sub frm_Gest_Mult_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Salva_Pos runs before the connections are disposed because it needs con_W.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub
    Private Sub frm_Gest_Mult_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Blocks closing from the title bar or system menu; the form can close once
        ' btn_Uscit_Click has set X_Esci.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub
    Private Sub frm_Gest_Mult_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' e.Control is a Boolean combined bitwise with Keys.F1: with Ctrl held, True (-1) And
            ' F1 gives F1, so Ctrl+F1 matches this case first; without Ctrl it gives 0 and plain
            ' F1 falls to the next case.
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("AbbinaLog.htm", Me)
                Else
                    Apre_CHM("MatchingLog.htm", Me)
                End If
            ' F2 leaves through btn_Uscit_Click, the same path as the exit button, and F9 saves
            ' through btn_Sav_Click.
            Case Keys.F2
                btn_Uscit_Click(sender, e)
            ' The other function keys are swallowed; the F10 to F12 keys do not press the slot
            ' buttons.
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
                btn_Sav_Click(sender, e)
            Case Keys.F10
                Return
            Case Keys.F11
                Return
            Case Keys.F12
                Return
            ' Escape reloads the saved pairings through btn_Clear_Click, dropping any unsaved
            ' picks.
            Case Keys.Escape
                btn_Clear_Click(sender, e)
        End Select
    End Sub
    Private Sub frm_Gest_Mult_Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting Location inside Legge_Pos fires LocationChanged, which seeds the fields
        ' Salva_Pos writes at close.
        Legge_Pos()

        Assegna_Stringhe()
        lbl_Use.Text = X_Call_Use + " " + X_Name_Use

        ' Conta_Abbin sets X_Num_Abb to the stored pairing count, and the loop resets every slot
        ' from that index up to 3. With a count of 2, slots 2 and 3 are reset and Assegna_Abbin
        ' refills the rest from the database; with a count above 3 the loop does not run.
        Conta_Abbin()
        For x As Integer = X_Num_Abb To 3
            X_Lg_Use(x) = False
            X_Id_Log(x) = 0
            X_Func_Na(x) = ""
            X_Key_Val(x) = "0"
            X_Abb_Num(x) = 0
            X_Abb_Call(x) = ""
        Next
        ' Order matters: Abilita_Scelta needs X_Num_Abb from Conta_Abbin, and Show_Data runs last
        ' so Colora_Dgv_Log paints the freshly bound rows.
        Assegna_Abbin()
        Abilita_Scelta()
        Show_Data()

    End Sub
    Private Sub frm_Gest_Mult_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        ' Both pairs follow the location, so Salva_Pos writes where the form is when it closes.
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        'PER SALVARE IL CAMBIAMENTO DI POSIZIONE DEL FORM NELL' ELENCO MAIN ED ALLA FINE DEL PROGRAMMA
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub
    Private Sub frm_Gest_Mult_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Paints a vertical cyan-to-yellow gradient over the form when X_Gradient is set; the
        ' brush is disposed after each paint.
        If X_Gradient = True Then
            Dim topColor As Color = Color.Cyan
            Dim bottomColor As Color = Color.Yellow
            Dim customBrush As System.Drawing.Drawing2D.LinearGradientBrush = _
            New System.Drawing.Drawing2D.LinearGradientBrush( _
            New Point(0, 0), _
            New Point(0, Me.Height), _
            topColor, bottomColor)
            e.Graphics.FillRectangle(customBrush, 0, 0, Me.Width, Me.Height)
            customBrush.Dispose()
        End If
    End Sub
    Private Sub frm_Gest_Mult_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a full repaint so the gradient is redrawn for the new height, not only on the
        ' newly exposed strip.
        Me.Invalidate()
    End Sub
    '*****************************************************************************************
    '*                      FUNZIONE SCELTA ABBINAMENTO TASTI CHIAVE                         *
    '*****************************************************************************************
    Private Sub btn_F10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F10.Click

        ' Empty X_Cal_Abb means no pickable row was chosen, so the click is ignored.
        If X_Cal_Abb = "" Then
        Else
            If X_Num_Abb >= 3 Then
                Exit Sub
            End If
            ' Both branches give X_Num_Abb + 1; from 0 the count becomes 1, the F10 slot.
            If X_Num_Abb = 0 Then
                X_Num_Abb = 1
            Else
                X_Num_Abb = X_Num_Abb + 1
            End If
            lbl_N_Ab.Text = Trim(Str(X_Num_Abb))
            btn_F10.Enabled = False
            lbl_Id_F10.Text = Trim(Str(X_Id_Log_sc))
            lbl_F10.Text = X_Num_Abb
            lbl_F_10.Text = X_Cal_Abb
            ' Columns 6, 7 and 8 are ABBIN_LOG, NUM_ABBIN_LOG and KEY_LOG in the order of sSQL(0);
            ' the grid shows the pairing before anything is saved.
            dgv_Log.CurrentRow.Cells(6).Value = "Y"
            dgv_Log.CurrentRow.Cells(7).Value = Trim(Str(X_Num_Abb))
            dgv_Log.CurrentRow.Cells(8).Value = "F10"
            dgv_Log.CurrentRow.Cells(6).Style.BackColor = Color.Cyan
            dgv_Log.ClearSelection()

            ' Slot 1 feeds sSQL(2) at save time. btn_Sav is not touched here, since one pairing
            ' alone is refused at save.
            X_Id_Log(1) = X_Id_Log_sc
            X_Abb_Num(1) = X_Num_Abb
            X_Log_Abb_Nome(1) = X_Cal_Abb
            X_Key_Val(1) = "Y"
            X_Func_Na(1) = "F10"
            X_Abb_Call(1) = X_Cal_Abb
            btn_F10.Visible = False
            btn_Canc_F10.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps as btn_F10_Click for slot 2, which feeds sSQL(3); it also enables Save once two
    ''' slots are filled and locks the F10 cancel button so that only the newest slot can be undone.
    ''' </summary>
    Private Sub btn_F11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F11.Click
        If X_Cal_Abb = "" Then
        Else
            If X_Num_Abb >= 3 Then
                Exit Sub
            End If
            If X_Num_Abb = 0 Then
                X_Num_Abb = 1
            Else
                X_Num_Abb = X_Num_Abb + 1
            End If
            lbl_N_Ab.Text = Trim(Str(X_Num_Abb))
            btn_F11.Enabled = False
            lbl_Id_F11.Text = Trim(Str(X_Id_Log_sc))
            lbl_F11.Text = X_Num_Abb
            lbl_F_11.Text = X_Cal_Abb
            dgv_Log.CurrentRow.Cells(6).Value = "Y"
            dgv_Log.CurrentRow.Cells(7).Value = Trim(Str(X_Num_Abb))
            dgv_Log.CurrentRow.Cells(8).Value = "F11"
            dgv_Log.CurrentRow.Cells(6).Style.BackColor = Color.Cyan
            dgv_Log.ClearSelection()
            X_Id_Log(2) = X_Id_Log_sc
            X_Abb_Num(2) = X_Num_Abb
            X_Log_Abb_Nome(2) = X_Cal_Abb
            X_Key_Val(2) = "Y"
            X_Func_Na(2) = "F11"
            X_Abb_Call(2) = X_Cal_Abb
            If X_Num_Abb > 1 Then
                btn_Sav.Enabled = True
            End If
            btn_F11.Visible = False
            btn_Canc_F11.Visible = True
            btn_Canc_F10.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 3 version, feeding sSQL(4); afterwards X_Num_Abb is 3 and further grid picks are
    ''' refused. It locks the F11 cancel button so that only F12's can be undone.
    ''' </summary>
    Private Sub btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F12.Click
        If X_Cal_Abb = "" Then
        Else
            If X_Num_Abb >= 3 Then
                Exit Sub
            End If
            If X_Num_Abb = 0 Then
                X_Num_Abb = 1
            Else
                X_Num_Abb = X_Num_Abb + 1
            End If
            lbl_N_Ab.Text = Trim(Str(X_Num_Abb))
            btn_F12.Enabled = False
            lbl_Id_F12.Text = Trim(Str(X_Id_Log_sc))
            lbl_F12.Text = X_Num_Abb
            lbl_F_12.Text = X_Cal_Abb

            dgv_Log.CurrentRow.Cells(6).Value = "Y"
            dgv_Log.CurrentRow.Cells(7).Value = Trim(Str(X_Num_Abb))
            dgv_Log.CurrentRow.Cells(8).Value = "F12"
            dgv_Log.CurrentRow.Cells(6).Style.BackColor = Color.Cyan
            dgv_Log.ClearSelection()
            X_Id_Log(3) = X_Id_Log_sc
            X_Abb_Num(3) = X_Num_Abb
            X_Log_Abb_Nome(3) = X_Cal_Abb
            X_Key_Val(3) = "Y"
            X_Func_Na(3) = "F12"
            X_Abb_Call(3) = X_Cal_Abb
            If X_Num_Abb > 2 Then
                btn_Sav.Enabled = True
            End If
            btn_F12.Visible = False
            btn_Canc_F12.Visible = True
            btn_Canc_F11.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds everything from the database: count, button layout, slot labels, the in-use log
    ''' label and the grid, so unsaved picks and a pending Del. A. are dropped.
    ''' </summary>
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        X_Del_Abb = False
        Conta_Abbin()
        Abilita_Scelta()
        ' Re-enables the cancel buttons that the F11 and F12 clicks locked; Abilita_Scelta has
        ' just set which ones are visible.
        btn_Canc_F10.Enabled = True
        btn_Canc_F11.Enabled = True
        X_Abb_Cerc = ""
        lbl_F_10.Text = ""
        lbl_F10.Text = ""
        lbl_F_10.BackColor = Color.White
        lbl_Id_F10.Text = ""
        lbl_F_11.Text = ""
        lbl_F11.Text = ""
        lbl_F_11.BackColor = Color.White
        lbl_Id_F11.Text = ""
        lbl_F_12.Text = ""
        lbl_F12.Text = ""
        lbl_Id_F12.Text = ""
        lbl_F_12.BackColor = Color.White
        ' Emptied first so it stays blank when Legge_Log_Use finds no in-use row.
        lbl_Use.Text = ""
        Legge_Log_Use()
        Assegna_Abbin()

        Show_Data()
    End Sub
    Private Sub btn_Del_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del_A.Click
        ' Changes only the grid and the flag; nothing is written until btn_Sav_Click runs case 0
        ' with X_Del_Abb set.
        X_Num_Abb = 0
        X_Del_Abb = True
        btn_Canc_F10.Visible = False
        btn_F10.Visible = True
        lbl_F_10.Text = ""
        lbl_F10.Text = ""
        lbl_Id_F10.Text = ""
        btn_Canc_F10.Visible = False
        btn_F10.Visible = True
        ' The F buttons stay disabled until the next grid click, which enables F10 because
        ' X_Num_Abb is now 0.
        btn_F10.Enabled = False

        btn_F11.Visible = True
        lbl_F_11.Text = ""
        lbl_F11.Text = ""
        lbl_Id_F11.Text = ""
        btn_Canc_F11.Visible = False
        btn_F11.Visible = True
        btn_F11.Enabled = False

        btn_Canc_F12.Visible = False
        btn_F12.Visible = True
        lbl_F_12.Text = ""
        lbl_F12.Text = ""
        lbl_Id_F12.Text = ""
        btn_Canc_F12.Visible = False
        btn_F10.Visible = True
        btn_F12.Enabled = False
        lbl_F_10.BackColor = Color.White
        lbl_F_11.BackColor = Color.White
        lbl_F_12.BackColor = Color.White

        For Ci_02 As Integer = 0 To dgv_Log.RowCount - 1
            ' Paired rows go back to N, 0, 0; their pairing cell returns to lime when column 9
            ' (LOG_USE) is Y, as Colora_Dgv_Log painted it, and to white otherwise.
            If dgv_Log.Item(6, Ci_02).Value = "Y" Then
                If dgv_Log.Item(9, Ci_02).Value = "Y" Then
                    dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.Lime
                Else
                    dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.White
                End If
                dgv_Log.Rows(Ci_02).Cells(6).Value = "N"
                dgv_Log.Rows(Ci_02).Cells(7).Value = "0"
                dgv_Log.Rows(Ci_02).Cells(8).Value = "0"
            End If
        Next

        lbl_N_Ab.Text = 0
        btn_Del_A.Enabled = False
    End Sub
    Private Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click
        ' Case 2 and 3 first clear every pairing of the year with sSQL(6), then write one UPDATE
        ' per filled slot, so a log dropped from the pairing loses its key. The statements run one
        ' by one with no transaction; if one throws, the ones before it stay written and the
        ' exception leaves this handler. One pairing alone is refused with a message, and zero
        ' pairings write only after Del. A. or the F10 cancel button has set X_Del_Abb.
        Select Case X_Num_Abb
            Case 0
                If X_Del_Abb = True Then
                    'CARICA sSQL(6) MODIFICA ELENCO_LOG
                    Crea_sSQL(6)
                    cmd = New SqlCeCommand(sSQL(6), con_W)
                    If con_W.State = ConnectionState.Closed Then
                        con_W.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    con_W.Close()
                    X_Del_Abb = False
                End If
            Case 1
                ' The message key is a base number plus X_Lang_V, the scheme every resource lookup
                ' on this form uses.
                lbl_Avv_M.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(461 + X_Lang_V)))
                Exit Sub
            Case 2
                'CARICA sSQL(6) MODIFICA ELENCO_LOG
                Crea_sSQL(6)
                cmd = New SqlCeCommand(sSQL(6), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()
                X_Del_Abb = False
                'CARICA sSQL(2) MODIFICA ELENCO_LOG 1
                Crea_sSQL(2)
                ' The slot updates match CALL_LOG, ID_LOG and year, so each one touches only the
                ' row picked into its slot after sSQL(6) has cleared them all.
                cmd = New SqlCeCommand(sSQL(2), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()
                'CARICA sSQL(3) MODIFICA ELENCO_LOG 2
                Crea_sSQL(3)
                cmd = New SqlCeCommand(sSQL(3), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()
            Case 3

                'CARICA sSQL(6) MODIFICA ELENCO_LOG
                Crea_sSQL(6)
                cmd = New SqlCeCommand(sSQL(6), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                ' con_W stays open here, and the state check before sSQL(2) reuses the open
                ' connection.
                cmd.ExecuteNonQuery()
                X_Del_Abb = False
                'CARICA sSQL(2) MODIFICA ELENCO_LOG 1
                Crea_sSQL(2)
                cmd = New SqlCeCommand(sSQL(2), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()
                'CARICA sSQL(3) MODIFICA ELENCO_LOG 2
                Crea_sSQL(3)
                cmd = New SqlCeCommand(sSQL(3), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()
                'CARICA sSQL(4) MODIFICA ELENCO_LOG 3
                Crea_sSQL(4)
                cmd = New SqlCeCommand(sSQL(4), con_W)
                If con_W.State = ConnectionState.Closed Then
                    con_W.Open()
                End If
                cmd.ExecuteNonQuery()
                con_W.Close()

        End Select
        ' The main form re-reads its in-use log and pairings so that it reflects what was just
        ' written.
        frm_Main.Legge_Log_Uso()
        frm_Main.Legge_Abbin()
        lbl_Avv_M.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(413 + X_Lang_V)))
    End Sub
    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        ' Lets FormClosing accept the close that follows.
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub dgv_Log_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellClick
        ' With no rows there is no CurrentRow to read.
        If dgv_Log.RowCount < 1 Then
            Exit Sub
        End If
        'CONTROLLA SE LA RIGA CLICCATA CONCIDE CON IL NUMERO DEL LOG IN USO
        If dgv_Log.CurrentRow.Cells(11).Value.ToString = "Y" Then
            ' Column 11 is LOG_ANNUL in the order of sSQL(0); rows with Y there, painted yellow by
            ' Colora_Dgv_Log, are unselected and cannot be picked.
            dgv_Log.ClearSelection()
            Exit Sub
        End If
        ' Refreshes X_Dgv_Abil from X_Num_Abb, so once three slots are filled the click only
        ' clears the selection.
        Abilita_Scelta()
        If X_Dgv_Abil = False Then
            dgv_Log.ClearSelection()
            Exit Sub
        End If
        'SE SPUNTABILE ABBINAMENTO e.columnIndex ABBINAMENTO=6 KEY=8
        If X_Num_Abb >= 3 Then
            lbl_Avv_M.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(452 + X_Lang_V)))
            btn_F12.Enabled = False
            btn_F10.Enabled = False
            btn_F11.Enabled = False
            Exit Sub
        End If
        ' Column 1 is CALL_LOG and column 12 ID_LOG; both are kept for the F button that fills the
        ' slot.
        X_Cal_Abb = dgv_Log.CurrentRow.Cells(1).Value.ToString 'MEMORIZZA IL CALL DEL LOG DA ABBINARE
        X_Id_Log_sc = CInt(dgv_Log.CurrentRow.Cells(12).Value.ToString) 'MEMORIZZA L'ID_LOG
        X_Key_Abb = dgv_Log.CurrentRow.Cells(8).Value.ToString
        ' An already paired row empties X_Cal_Abb, so an F button still enabled from an earlier
        ' click does nothing.
        If dgv_Log.CurrentRow.Cells(6).Value.ToString = "Y" Then 'CONTROLLA SE IL LOG E' GIA ABBINATO
            X_Abb_Value = True
            X_Cal_Abb = ""
        Else
            ' Only the button of the next free slot is enabled and its label turned cyan; with one
            ' slot filled, F11 is enabled.
            Select Case X_Num_Abb
                Case 0
                    btn_F10.Enabled = True
                    btn_F11.Enabled = False
                    btn_F12.Enabled = False
                    lbl_F_10.BackColor = Color.Cyan
                Case 1
                    btn_F10.Enabled = False
                    btn_F11.Enabled = True
                    btn_F12.Enabled = False
                    lbl_F_11.BackColor = Color.Cyan
                Case 2
                    btn_F12.Enabled = True
                    btn_F10.Enabled = False
                    btn_F11.Enabled = False
                    lbl_F_12.BackColor = Color.Cyan
                Case 3
                    btn_F12.Enabled = False
                    btn_F10.Enabled = False
                    btn_F11.Enabled = False
            End Select
        End If
    End Sub
    Private Sub dgv_Log_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellContentClick
    End Sub


    ''' <summary>
    ''' Builds the statement for one index into sSQL. Values are concatenated as literals, and text
    ''' from the slot arrays has single quotes doubled so a call containing one stays inside its
    ''' string. Every ELENCO_LOG statement except sSQL(8) and sSQL(9) is limited to the year in
    ''' X_Anno_Use.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                ' This column order fixes the grid indexes the handlers use: 6 ABBIN_LOG, 7
                ' NUM_ABBIN_LOG, 8 KEY_LOG, 9 LOG_USE, 11 LOG_ANNUL, 12 ID_LOG.
                sSQL(0) = "SELECT LOG_NUM,CALL_LOG,OPER_LOG,YEAR_LOG,CART_LOG,LOG_SIN_MUL,ABBIN_LOG,"
                sSQL(0) &= "NUM_ABBIN_LOG,KEY_LOG,LOG_USE,TIPO_LOG,LOG_ANNUL,ID_LOG "
                sSQL(0) &= "FROM ELENCO_LOG "
                sSQL(0) &= "WHERE YEAR_LOG = " & X_Anno_Use & " "
                sSQL(0) &= "ORDER BY CALL_LOG"
            Case 1
                ' Returns one row with the single column X_Tot, read by Conta_Abbin.
                sSQL(1) = "SELECT COUNT(*) AS X_Tot FROM ELENCO_LOG WHERE ABBIN_LOG = 'Y' "
                sSQL(1) &= "AND YEAR_LOG = " & X_Anno_Use
            Case 2
                sSQL(2) = "UPDATE ELENCO_LOG SET "
                sSQL(2) &= "ABBIN_LOG = '" & Replace(X_Key_Val(1), "'", "''") & "',"
                sSQL(2) &= "NUM_ABBIN_LOG = " & X_Abb_Num(1) & ","
                sSQL(2) &= "KEY_LOG = '" & Replace(X_Func_Na(1), "'", "''") & "' "
                sSQL(2) &= "WHERE CALL_LOG = '" & Replace(X_Abb_Call(1), "'", "''") & "' "
                sSQL(2) &= "AND ID_LOG = " & X_Id_Log(1) & " "
                sSQL(2) &= "AND YEAR_LOG = " & X_Anno_Use
            Case 3
                sSQL(3) = "UPDATE ELENCO_LOG SET "
                sSQL(3) &= "ABBIN_LOG = '" & Replace(X_Key_Val(2), "'", "''") & "',"
                sSQL(3) &= "NUM_ABBIN_LOG = " & X_Abb_Num(2) & ","
                sSQL(3) &= "KEY_LOG = '" & Replace(X_Func_Na(2), "'", "''") & "' "
                sSQL(3) &= "WHERE CALL_LOG = '" & Replace(X_Abb_Call(2), "'", "''") & "' "
                sSQL(3) &= "AND ID_LOG = " & X_Id_Log(2) & " "
                sSQL(3) &= "AND YEAR_LOG = " & X_Anno_Use
            Case 4
                sSQL(4) = "UPDATE ELENCO_LOG SET "
                sSQL(4) &= "ABBIN_LOG = '" & Replace(X_Key_Val(3), "'", "''") & "',"
                sSQL(4) &= "NUM_ABBIN_LOG = " & X_Abb_Num(3) & ","
                sSQL(4) &= "KEY_LOG = '" & Replace(X_Func_Na(3), "'", "''") & "' "
                sSQL(4) &= "WHERE CALL_LOG = '" & Replace(X_Abb_Call(3), "'", "''") & "' "
                sSQL(4) &= "AND ID_LOG = " & X_Id_Log(3) & " "
                sSQL(4) &= "AND YEAR_LOG = " & X_Anno_Use
            Case 5
                sSQL(5) = "SELECT * FROM ELENCO_LOG WHERE ABBIN_LOG = 'Y' "
                ' X_Abb_Cerc holds F10, F11 or F12 when Assegna_Abbin builds this case.
                sSQL(5) &= "AND KEY_LOG = '" & X_Abb_Cerc & "' "
                sSQL(5) &= "AND YEAR_LOG = " & X_Anno_Use
                'CODICE ABBINATO OK
            Case 6
                ' Clears every pairing of the year, so the slot updates that follow start from no
                ' keys.
                sSQL(6) = "UPDATE ELENCO_LOG SET ABBIN_LOG = 'N', KEY_LOG = 'N', NUM_ABBIN_LOG = 0 "
                sSQL(6) &= "WHERE YEAR_LOG = " & X_Anno_Use
            Case 7
                sSQL(7) = "UPDATE ID_ABBIN SET "
                sSQL(7) &= "ID_F10 = " & X_Abb_Num(1) & ", "
                sSQL(7) &= "ID_F11 = " & X_Abb_Num(2) & ", "
                sSQL(7) &= "ID_F12 = " & X_Abb_Num(3) & " "
                sSQL(7) &= "WHERE TIP_CONT = 3"
            Case 8
                ' Each true flag overwrites sSQL(8), so with several set, the last one checked is
                ' kept: F12 over F11 over F10.
                If X_Lg_Use(1) = True Then
                    sSQL(8) = "UPDATE ELENCO_LOG SET KEY_LOG = 'F10'"
                    sSQL(8) &= "WHERE CALL_LOG = '" & Replace(X_Log_Abb_Nome(1), "'", "''") & "' "
                End If
                If X_Lg_Use(2) = True Then
                    sSQL(8) = "UPDATE ELENCO_LOG SET KEY_LOG = 'F11'"
                    sSQL(8) &= "WHERE CALL_LOG = '" & Replace(X_Log_Abb_Nome(2), "'", "''") & "' "
                End If
                If X_Lg_Use(3) = True Then
                    sSQL(8) = "UPDATE ELENCO_LOG SET KEY_LOG = 'F12'"
                    sSQL(8) &= "WHERE CALL_LOG = '" & Replace(X_Log_Abb_Nome(3), "'", "''") & "' "
                End If
            Case 9
                'SELEZIONA IL LOG IN USO
                sSQL(9) = "SELECT CALL_LOG,OPER_LOG FROM ELENCO_LOG WHERE LOG_USE = 'Y'"
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) &= "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                ' Writes into the POS_FORM row with this form number and CONTEST_TIPO = 3.
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) &= "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) &= "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) &= "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) &= "AND CONTEST_TIPO = 3"
        End Select
    End Sub
    ''' <summary>
    ''' If several rows match, the last one read wins; if none, the position fields keep their
    ''' values (0 on a new form) and the form moves there.
    ''' </summary>
    Private Sub Legge_Pos()
        'SELECT ALL DATA PER INDIVIDUARE POS. FORM
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim myReader As SqlCeDataReader
        myReader = cmd.ExecuteReader()
        While myReader.Read()
            X_Form_Pos_X = CInt(myReader("POS_X").ToString)
            X_Form_Pos_Y = CInt(myReader("POS_Y").ToString)
        End While
        con_W.Close()
        ' Assigning Location raises LocationChanged, which copies the position into X_Pos_Form_X/Y
        ' for Salva_Pos.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    Private Sub Salva_Pos()
        'UPDATE POSIZIONE FORM
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
    ''' <summary>
    ''' Sets the caption, title, labels and Save text from resources for the current language.
    ''' </summary>
    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(273 + X_Lang_V)))
        lbl_Avv_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(274 + X_Lang_V))) + " - " + My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(460 + X_Lang_V)))
        lbl_Title_Ab.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(273 + X_Lang_V)))
        lbl_Abb_D.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(313 + X_Lang_V)))
        lbl_L_Us.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(113 + X_Lang_V)))
        btn_Sav.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
    End Sub
    ''' <summary>
    ''' Shows call and operator of the row with LOG_USE = 'Y'; the last such row read wins, and with
    ''' none the label keeps its text.
    ''' </summary>
    Private Sub Legge_Log_Use()
        Crea_sSQL(9)
        cmd = New SqlCeCommand(sSQL(9), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim myReader As SqlCeDataReader
        myReader = cmd.ExecuteReader()
        While myReader.Read()
            lbl_Use.Text = (myReader("CALL_LOG").ToString) + " " + (myReader("OPER_LOG").ToString)
        End While
        con_W.Close()
    End Sub
    ''' <summary>
    ''' COUNT always returns one row, so X_Num_Abb is set on every call and the label shows the same
    ''' number.
    ''' </summary>
    Private Sub Conta_Abbin()
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim myReader As SqlCeDataReader
        myReader = cmd.ExecuteReader()
        While myReader.Read()
            X_Num_Abb = CInt(myReader("X_Tot").ToString)
        End While
        con_W.Close()
        lbl_N_Ab.Text = Trim(Str(X_Num_Abb))
    End Sub
    ''' <summary>
    ''' Runs sSQL(5) once per key, F10 to F12, and copies each paired row into the labels and slot
    ''' 1, 2 or 3. A key with no row leaves its slot and labels unchanged, and if two rows share a
    ''' key the last one read wins.
    ''' </summary>
    Private Sub Assegna_Abbin()
        For i_01 As Integer = 10 To 12
            X_Abb_Cerc = "F" & Trim(Str(i_01))
            Crea_sSQL(5)
            cmd = New SqlCeCommand(sSQL(5), con_W)
            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If
            Dim myReader As SqlCeDataReader
            myReader = cmd.ExecuteReader()
            Dim X_Cal_Lg As String
            Dim X_Key_Lg As String
            While myReader.Read()
                X_Cal_Lg = (myReader("CALL_LOG").ToString)
                X_Key_Lg = (myReader("KEY_LOG").ToString)

                X_Log_Nu = CInt(myReader("NUM_ABBIN_LOG").ToString)
                Select Case X_Key_Lg
                    Case "F10"
                        lbl_F_10.Text = X_Cal_Lg
                        lbl_Id_F10.Text = (myReader("ID_LOG").ToString)
                        lbl_F10.Text = (myReader("NUM_ABBIN_LOG").ToString)
                        X_Id_Log(1) = CInt(myReader("ID_LOG").ToString)
                        X_Key_Val(1) = (myReader("ABBIN_LOG").ToString)
                        X_Func_Na(1) = X_Key_Lg
                        X_Abb_Num(1) = CInt(myReader("NUM_ABBIN_LOG").ToString)
                        X_Abb_Call(1) = X_Cal_Lg
                        X_Log_Abb_Nome(1) = X_Cal_Lg
                    Case "F11"
                        lbl_F_11.Text = X_Cal_Lg
                        lbl_Id_F11.Text = (myReader("ID_LOG").ToString)
                        lbl_F11.Text = (myReader("NUM_ABBIN_LOG").ToString)
                        X_Id_Log(2) = CInt(myReader("ID_LOG").ToString)
                        X_Key_Val(2) = (myReader("ABBIN_LOG").ToString)
                        X_Func_Na(2) = X_Key_Lg
                        X_Abb_Num(2) = CInt(myReader("NUM_ABBIN_LOG").ToString)
                        X_Abb_Call(2) = X_Cal_Lg
                        X_Log_Abb_Nome(2) = X_Cal_Lg
                    Case "F12"
                        lbl_F_12.Text = X_Cal_Lg
                        lbl_Id_F12.Text = (myReader("ID_LOG").ToString)
                        lbl_F12.Text = (myReader("NUM_ABBIN_LOG").ToString)
                        X_Id_Log(3) = CInt(myReader("ID_LOG").ToString)
                        X_Key_Val(3) = (myReader("ABBIN_LOG").ToString)
                        X_Func_Na(3) = X_Key_Lg
                        X_Abb_Num(3) = CInt(myReader("NUM_ABBIN_LOG").ToString)
                        X_Abb_Call(3) = X_Cal_Lg
                        X_Log_Abb_Nome(3) = X_Cal_Lg
                End Select
            End While
            con_W.Close()
        Next
    End Sub
    ''' <summary>
    ''' Turns X_Num_Abb into the button layout: filled slots show their cancel button, free ones
    ''' their F button. Del. A. is enabled from two slots up, so a single pairing is undone with the
    ''' F10 cancel button; a count above 3 matches no case and keeps the current layout.
    ''' </summary>
    Private Sub Abilita_Scelta()
        If X_Num_Abb < 3 Then
            X_Dgv_Abil = True
        Else
            X_Dgv_Abil = False
        End If
        Select Case X_Num_Abb
            Case 0
                btn_Canc_F10.Visible = False
                btn_F10.Visible = True
                btn_Canc_F11.Visible = False
                btn_F11.Visible = True
                btn_Canc_F12.Visible = False
                btn_F12.Visible = True
                btn_Del_A.Enabled = False
            Case 1
                btn_Canc_F10.Visible = True
                btn_F10.Visible = False
                btn_Canc_F11.Visible = False
                btn_F11.Visible = True
                btn_Canc_F12.Visible = False
                btn_F12.Visible = True
                btn_Del_A.Enabled = False
            Case 2
                btn_Canc_F10.Visible = True
                btn_F10.Visible = False
                btn_Canc_F11.Visible = True
                btn_F11.Visible = False
                btn_Canc_F12.Visible = False
                btn_F12.Visible = True
                btn_Del_A.Enabled = True
            Case 3
                btn_Canc_F10.Visible = True
                btn_F10.Visible = False
                btn_Canc_F11.Visible = True
                btn_F11.Visible = False
                btn_Canc_F12.Visible = True
                btn_F12.Visible = False
                btn_Del_A.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Loads the year's logs into a new DataSet and binds its default view, replacing any values
    ''' changed in the grid.
    ''' </summary>
    Private Sub Show_Data()
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myDA = New SqlCeDataAdapter(cmd)
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")

        dgv_Log.RowTemplate.Height = 20
        dgv_Log.DataSource = myDataSet.Tables("MyTable").DefaultView
        ' Freezing column 2 also freezes the columns before it, keeping number, call and operator
        ' in view while scrolling.
        dgv_Log.Columns(2).Frozen = True
        With dgv_Log
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)
            .Columns(0).HeaderText = "L.n."
            .Columns(0).Width = 35
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).HeaderText = "Call"
            .Columns(1).Width = 70
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(2).HeaderText = "Oper"
            .Columns(2).Width = 100
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(3).HeaderText = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(351 + X_Lang_V)))
            .Columns(3).Width = 40
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).HeaderText = "C.l."
            .Columns(4).Width = 30
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).HeaderText = "S.m."
            .Columns(5).Width = 30
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).HeaderText = "A.l."
            .Columns(6).Width = 30
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).HeaderText = "N.l."
            .Columns(7).Width = 30
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).HeaderText = "K.log"
            .Columns(8).Width = 50
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).HeaderText = "L.u."
            .Columns(9).Width = 30
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).HeaderText = "Class"
            .Columns(10).Width = 40
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(11).HeaderText = "An"
            .Columns(11).Width = 40
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(12).HeaderText = "Id"
            .Columns(12).Width = 40
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With

        con_W.Close()
        ' Clears the selection the grid makes on binding, so no row looks picked.
        If dgv_Log.Rows.Count > 0 Then dgv_Log.ClearSelection()
        Colora_Dgv_Log()
    End Sub
    ''' <summary>
    ''' The order of checks matters: a row that is both in use and LOG_ANNUL ends yellow, and the
    ''' pairing cell is then turned cyan on top of either colour.
    ''' </summary>
    Private Sub Colora_Dgv_Log()
        For Ci_02 As Integer = 0 To dgv_Log.RowCount - 1
            'VERDE LOG IN USO
            If dgv_Log.Item(9, Ci_02).Value = "Y" Then
                dgv_Log.Rows(Ci_02).DefaultCellStyle.BackColor = Color.Lime
            End If
            'GIALLO LOG LIMITATI ANNULLATI
            If dgv_Log.Item(11, Ci_02).Value = "Y" Then
                dgv_Log.Rows(Ci_02).DefaultCellStyle.BackColor = Color.Yellow
            End If
            'AZZURRO LOG ABBINATI
            If dgv_Log.Item(6, Ci_02).Value = "Y" Then
                dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.Cyan
            End If
        Next
    End Sub
    ''' <summary>
    ''' Removes the key given by Xs_C (10, 11 or 12) from the grid rows and sets X_Num_Abb to the
    ''' slots left, so clearing F11 gives 1. X_Num_Abb changes only if a row with that key is found.
    ''' </summary>
    Private Sub Agg_Dgv(ByVal Xs_C As Integer)
        Select Case Xs_C
            Case 10
                For Ci_02 As Integer = 0 To dgv_Log.RowCount - 1
                    If dgv_Log.Item(6, Ci_02).Value = "Y" And dgv_Log.Item(8, Ci_02).Value = "F10" Then
                        dgv_Log.Item(6, Ci_02).Value = "N"
                        dgv_Log.Item(8, Ci_02).Value = "0"
                        dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.White
                        X_Num_Abb = 0
                    End If
                Next
            Case 11
                For Ci_02 As Integer = 0 To dgv_Log.RowCount - 1
                    If dgv_Log.Item(6, Ci_02).Value = "Y" And dgv_Log.Item(8, Ci_02).Value = "F11" Then
                        dgv_Log.Item(6, Ci_02).Value = "N"
                        dgv_Log.Item(8, Ci_02).Value = "0"
                        dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.White
                        X_Num_Abb = 1
                    End If
                Next
            Case 12
                For Ci_02 As Integer = 0 To dgv_Log.RowCount - 1
                    If dgv_Log.Item(6, Ci_02).Value = "Y" And dgv_Log.Item(8, Ci_02).Value = "F12" Then
                        dgv_Log.Item(6, Ci_02).Value = "N"
                        dgv_Log.Item(8, Ci_02).Value = "0"
                        dgv_Log.Rows(Ci_02).Cells(6).Style.BackColor = Color.White
                        X_Num_Abb = 2
                    End If
                Next
        End Select
        lbl_N_Ab.Text = Trim(Str(X_Num_Abb))
    End Sub
    ''' <summary>
    ''' Undoes the F12 slot on screen and in the grid, then gives the cancel right back to F11. The
    ''' slot arrays keep their values; btn_Sav_Click reads only the slots up to X_Num_Abb.
    ''' </summary>
    Private Sub btn_Canc_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Canc_F12.Click
        btn_Canc_F12.Visible = False
        btn_F12.Visible = True
        lbl_F_12.Text = ""
        lbl_F12.Text = ""
        lbl_Id_F12.Text = ""
        btn_Canc_F11.Enabled = True
        Agg_Dgv(12)
        Abilita_Scelta()
    End Sub
    ''' <summary>
    ''' Same for the F11 slot, re-enabling the F10 cancel button.
    ''' </summary>
    Private Sub btn_Canc_F11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Canc_F11.Click
        btn_Canc_F11.Visible = False
        btn_F11.Visible = True
        lbl_F_11.Text = ""
        lbl_F11.Text = ""
        lbl_Id_F11.Text = ""
        btn_Canc_F10.Enabled = True
        Agg_Dgv(11)
        Abilita_Scelta()
    End Sub
    Private Sub btn_Canc_F10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Canc_F10.Click
        btn_Canc_F10.Visible = False
        btn_F10.Visible = True
        lbl_F_10.Text = ""
        lbl_F10.Text = ""
        lbl_Id_F10.Text = ""
        Agg_Dgv(10)
        ' With no slot left, X_Del_Abb makes btn_Sav_Click case 0 write the clearing statement.
        X_Del_Abb = True
        Abilita_Scelta()
    End Sub
End Class
