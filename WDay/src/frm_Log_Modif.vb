' Lets the user delete, annul, empty or edit one log whose ID is held in lbl_Id_Log. The log's row
' in ELENCO_LOG and its lines in LOG_WD live in the database opened through con_W. On load the
' form restores its saved position, fills its captions from numbered resource strings, and copies
' the log's row and its line count into labels. The Delete, Annul and Empty buttons only choose a
' mode through the X_Delete, X_Ann_Log and X_Vuota_Log flags, and the check boxes and btn_Cont set
' X_Mod_Log. Nothing is written until btn_Sav_Click runs the statements for the chosen mode, which
' Crea_sSQL builds from the current label texts.
Imports System.Data.SqlServerCe
Imports System.IO

Public Class frm_Log_Modif
    ''' <summary>
    ''' Every query in this form goes through con_W. Each step opens it only if it is closed and
    ''' closes it again afterwards.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim X_Esci As Boolean
    Dim X_Last_chr As String
    ''' <summary>
    ''' Row key in POS_FORM that Legge_Pos reads and Salva_Pos updates for this form.
    ''' </summary>
    Dim X_Form_Num As Integer = 20
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    ''' <summary>
    ''' Slot n holds the statement that Crea_sSQL(n) builds, so callers always call Crea_sSQL before
    ''' reading the matching slot.
    ''' </summary>
    Dim sSQL(15) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_AT_sn As String = "Y"

    Dim X_Error As Boolean = False
    Dim toolTip1 As New ToolTip
    ''' <summary>
    ''' The window position is written back to POS_FORM here, after FormClosing has let the close go
    ''' ahead.
    ''' </summary>
    Private Sub frm_Log_Modif_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Log_Modif_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused unless btn_Uscit_Click set X_Esci first. The exit button, F2 and the
        ' end of the tim_Pul countdown all go through that handler.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Log_Modif_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' True converts to -1 and False to 0, so this expression is Keys.F1 only while Control
            ' is held and Keys.None otherwise. This case therefore catches only Ctrl+F1, and a
            ' plain F1 falls through to the next case.
            Case Keys.F1 And (e.Control = True)
                ' X_Lang_V = 0 picks the first help page name, and any other value picks the
                ' second.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ModificaLog.htm", Me)
                Else
                    Apre_CHM("EditLog.htm", Me)
                End If
            Case Keys.F2
                btn_Uscit_Click(sender, e)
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
                ' F9 and Escape act only when their buttons are enabled, so the keys follow the
                ' same state as the mouse.
                If btn_Sav.Enabled Then
                    btn_Sav_Click(sender, e)
                End If
            Case Keys.F10
                Exit Sub
            Case Keys.F11
                Exit Sub
            Case Keys.F12
                Exit Sub
            Case Keys.Escape
                If btn_Clear.Enabled Then
                    btn_Clear_Click(sender, e)
                End If

            Case Keys.D And (e.Alt And e.Shift = True)


        End Select

    End Sub


    ''' <summary>
    ''' The order of these calls matters. Legge_Pos moves the window, which raises LocationChanged.
    ''' Assegna_Stringhe sets the default captions. Assegna_Old then fills the data labels and may
    ''' rewrite lbl_Avv_Lm's neighbours.
    ''' </summary>
    Private Sub frm_Log_Modif_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        Legge_Pos()
        Assegna_Stringhe()
        Assegna_Old()
    End Sub

    Private Sub frm_Log_Modif_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' These fields are updated on every move, so Salva_Pos on close stores the last position,
        ' including the one Legge_Pos set.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub


    Private Sub frm_Log_Modif_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient Then
            Dim G1 As Color = Color.Gray
            Dim G2 As Color = Color.Yellow
            ' The brush runs vertically from (0,0) to the form's height, so the colour changes top
            ' to bottom and stays the same across each row.
            Dim blend As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), G1, G2)
            e.Graphics.FillRectangle(blend, 0, 0, Me.Width, Me.Height)
            blend.Dispose()
        End If
    End Sub

    Private Sub frm_Log_Modif_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is redrawn at the new size.
        Me.Invalidate()
    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del.Click
        ' When ABBIN_LOG is "Y", a message is shown and no mode flag is set, so a later save
        ' cannot delete this log.
        If lbl_Abb_M.Text = "Y" Then
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(464 + X_Lang_V)))
        Else
            ' Choosing Delete switches off the other two mode buttons and clears their flags, so
            ' only one of Delete, Annul and Empty is pending at a time.
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
            btn_Ann.Enabled = False
            btn_Del.Enabled = False
            btn_Empty.Enabled = False
            X_Vuota_Log = False
            X_Delete = True
            X_Ann_Log = False
            lbl_Tit_Mod_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V))) & " Log"
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(213 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
        End If
    End Sub

    Private Sub btn_Ann_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ann.Click
        ' Annulling is blocked under the same ABBIN_LOG "Y" rule as deleting.
        If lbl_Abb_M.Text = "Y" Then
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(465 + X_Lang_V)))
        Else
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
            btn_Ann.Enabled = False
            btn_Del.Enabled = False
            btn_Empty.Enabled = False
            X_Vuota_Log = False
            X_Delete = False
            X_Ann_Log = True
            lbl_Tit_Mod_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(156 + X_Lang_V))) & " Log"
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(232 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
        End If
        


    End Sub

    ''' <summary>
    ''' Emptying is not checked against ABBIN_LOG, unlike Delete and Annul.
    ''' </summary>
    Private Sub btn_Empty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Empty.Click
        btn_Ann.Enabled = False
        btn_Del.Enabled = False
        btn_Empty.Enabled = False
        X_Vuota_Log = True
        X_Delete = False
        X_Ann_Log = False
        lbl_Tit_Mod_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(415 + X_Lang_V))) & " Log"
        lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(423 + X_Lang_V))) & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
    End Sub

    ''' <summary>
    ''' Re-enables the mode buttons and reloads the stored values through Assegna_Old, replacing any
    ''' label edits. The mode flags keep their values.
    ''' </summary>
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        btn_Ann.Enabled = True
        btn_Del.Enabled = True
        btn_Empty.Enabled = True
        btn_Cont.Enabled = True
        lbl_Tit_Mod_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
        lbl_Cart_M.Text = lbl_OLd.Text
        Dim X_Campo As String = lbl_N_Log.Text
        Assegna_Old()
    End Sub


    ''' <summary>
    ''' btn_Sav_Click checks the flags in this order: Delete, then Annul, then Empty, then the edit.
    ''' If a check box set X_Mod_Log before Delete was chosen, only the delete runs.
    ''' </summary>
    Private Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click
        btn_Sav.Enabled = False
        If X_Delete Then
            ' The ELENCO_LOG row is removed by ID, and the LOG_WD lines are removed by call, year
            ' and log number. Both statements read labels that Clear_Form later empties, so they
            ' must be built first.
            Crea_sSQL(5)
            cmd = New SqlCeCommand(sSQL(5), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            Crea_sSQL(6)
            cmd = New SqlCeCommand(sSQL(6), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            con_W.Close()
            lbl_Avv_Lm.Text = lbl_Avv_Lm.Text & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V)))
            ' Starts the countdown in tim_Pul_Tick, which closes the form when it reaches zero.
            tim_Pul.Enabled = True
            ' Elimina_File builds the file name from lbl_N_Log, so it has to run before Clear_Form
            ' blanks that label.
            Elimina_File()
            Clear_Form()
            X_Backup = True
            btn_Sav.Enabled = False
        ElseIf X_Ann_Log Then
            ' Annulling keeps the rows and marks them 'Y' in LOG_ANNUL and COL_ANN. The log's file
            ' is still deleted.
            Crea_sSQL(7)
            cmd = New SqlCeCommand(sSQL(7), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            Crea_sSQL(8)
            cmd = New SqlCeCommand(sSQL(8), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            con_W.Close()
            lbl_Avv_Lm.Text = lbl_Avv_Lm.Text & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V)))
            tim_Pul.Enabled = True
            Elimina_File()
            X_Backup = True
            Clear_Form()
            btn_Sav.Enabled = False
        ElseIf X_Vuota_Log Then
            ' Emptying resets PROG_LOG to 1 and SCORE to 0 and deletes the LOG_WD lines, but keeps
            ' the ELENCO_LOG row. The form stays open, and its labels are reloaded from the
            ' database.
            Crea_sSQL(9)
            cmd = New SqlCeCommand(sSQL(9), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            Crea_sSQL(6)
            cmd = New SqlCeCommand(sSQL(6), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()

            con_W.Close()
            lbl_Avv_Lm.Text = lbl_Avv_Lm.Text & vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V)))
            Elimina_File()
            lbl_Qso.Text = "0"
            lbl_Score_M.Text = "0"
            X_Backup = True
            ' btn_Clear_Click already calls Assegna_Old, so the second call reloads the same row
            ' again. lbl_Qso then shows the new count, which is zero after the delete.
            btn_Clear_Click(sender, e)
            Assegna_Old()
            btn_Sav.Enabled = True
        ElseIf X_Mod_Log Then

            ' X_Mod_Log is set by btn_Cont_Click and the two check boxes. The statement writes name,
            ' paper flag, send counter and CHL as they stand in the labels.
            Crea_sSQL(12)
            cmd = New SqlCeCommand(sSQL(12), con_W)
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()
            con_W.Close()
            X_Backup = True
            lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(413 + X_Lang_V)))
            tim_Pul.Enabled = True
            btn_Sav.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only reachable when NUM_SEND is "2" (see Assegna_Old). It resets the send counter to "0" and
    ''' marks the log as edited, so the next save writes "0" to NUM_SEND.
    ''' </summary>
    Private Sub btn_Cont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Cont.Click
        btn_Cont.Enabled = False
        lbl_Send_V.Text = "0"
        X_Mod_Log = True
    End Sub


#Region "Routine"
    ''' <summary>
    ''' Only builds text into sSQL(X_Sc) and touches no database. Cases that call CInt on a label
    ''' throw if that label is empty or not numeric, for example after Clear_Form has emptied
    ''' lbl_Id_Log.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                sSQL(0) = "SELECT * FROM ELENCO_LOG "
                sSQL(0) = sSQL(0) & "WHERE ID_LOG = " & CInt(lbl_Id_Log.Text) & " "
            Case 1
            Case 2

            Case 3
                ' Text values are trimmed and each single quote is doubled before being placed
                ' between quotes. For example, O'K becomes 'O''K'.
                sSQL(3) = sSQL(3) & "AND CALL_USER = '" & Replace(Trim(lbl_Call_M.Text), "'", "''") & "' "
                sSQL(3) = sSQL(3) & "AND ANNO_LOG = " & CInt(Trim(lbl_Anno.Text))
            Case 4
                sSQL(4) = sSQL(4) & "TIPO_LOG = '" & Replace(Trim(lbl_Prg.Text), "'", "''") & "' "
                sSQL(4) = sSQL(4) & "NAME_LOG = '"
                sSQL(4) = sSQL(4) & "WHERE ID_LOG = " & CInt(Trim(lbl_Id_Log.Text)) & " "
                sSQL(4) = sSQL(4) & "AND LOG_NUM = " & CInt(lbl_Num_Log.Text) & " "
                sSQL(4) = sSQL(4) & "AND YEAR_LOG = " & CInt(lbl_Anno.Text) & " "

            Case 5 'eliminazione Log
                sSQL(5) = "DELETE ELENCO_LOG WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)

            Case 6
                sSQL(6) = "DELETE LOG_WD "
                sSQL(6) = sSQL(6) & "WHERE CALL_USER = '" & Replace(Trim(lbl_Call_M.Text), "'", "''") & "' "
                sSQL(6) = sSQL(6) & "AND ANNO_LOG = " & CInt(lbl_Anno.Text) & " "
                sSQL(6) = sSQL(6) & "AND NUM_LOG = " & CInt(lbl_Num_Log.Text)

            Case 7 'Annullamento Log
                sSQL(7) = "UPDATE ELENCO_LOG SET LOG_ANNUL = 'Y' WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)

            Case 8
                sSQL(8) = "UPDATE LOG_WD SET COL_ANN = 'Y' "
                sSQL(8) = sSQL(8) & "WHERE CALL_USER = '" & Replace(Trim(lbl_Call_M.Text), "'", "''") & "' "
                sSQL(8) = sSQL(8) & "AND ANNO_LOG = " & CInt(lbl_Anno.Text) & " "
                sSQL(8) = sSQL(8) & "AND NUM_LOG = " & CInt(lbl_Num_Log.Text)

            Case 9 'Vuota il Log
                ' PROG_LOG goes back to 1 rather than 0.
                sSQL(9) = "UPDATE ELENCO_LOG SET PROG_LOG = 1,"
                sSQL(9) = sSQL(9) & "SCORE = 0 "
                sSQL(9) = sSQL(9) & "WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)

            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            ' The read in case 10 filters only on NUM_FORM, but this update also requires
            ' CONTEST_TIPO = 3. If no row matches both, the update changes nothing and the
            ' position is not kept.
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

            Case 12 'Salva modifiche
                ' NUM_SEND is written as a quoted string taken from lbl_Send_V.
                sSQL(12) = "UPDATE ELENCO_LOG SET NAME_LOG = '" & Replace(Trim(lbl_N_Log.Text), "'", "''") & "',"
                sSQL(12) = sSQL(12) & "CART_LOG = '" & Replace(Trim(lbl_Cart_M.Text), "'", "''") & "',"
                sSQL(12) = sSQL(12) & "NUM_SEND = '" & Replace(Trim(lbl_Send_V.Text), "'", "''") & "',"
                sSQL(12) = sSQL(12) & "CHL = '" & Replace(Trim(lbl_Chl.Text), "'", "''") & "' "
                sSQL(12) = sSQL(12) & "WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)
            Case 13
                ' Counts rows not cancelled for the log shown in the call, number and year labels.
                sSQL(13) = "SELECT COUNT (*) AS X_Tot FROM LOG_WD WHERE CALL_USER = '" & Replace(Trim(lbl_Call_M.Text), "'", "''") & "' "
                sSQL(13) = sSQL(13) & "AND COL_ANN = 'N' "
                ' No space separates this number from the next AND, so the statement relies on the
                ' digits ending the token.
                sSQL(13) = sSQL(13) & "AND NUM_LOG = " & CInt(lbl_Num_Log.Text)
                sSQL(13) = sSQL(13) & "AND ANNO_LOG = " & CInt(lbl_Anno.Text)


        End Select
    End Sub

    ''' <summary>
    ''' Each key is "String" followed by a base number plus X_Lang_V. Str puts a leading space
    ''' before positive numbers and Trim removes it, so base 208 with X_Lang_V = 1 looks up
    ''' "String209".
    ''' </summary>
    Private Sub Assegna_Stringhe()

        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        chb_Cart.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(350 + X_Lang_V)))
        lbl_Tit_Mod_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        lbl_01.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(349 + X_Lang_V)))
        lbl_02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(351 + X_Lang_V)))
        lbl_03.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(414 + X_Lang_V)))
        lbl_04.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_05.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(297 + X_Lang_V)))
        lbl_06.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(313 + X_Lang_V)))
        lbl_07.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(556 + X_Lang_V)))
        lbl_08.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(68 + X_Lang_V)))
        lbl_Azz.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(554 + X_Lang_V)))
        btn_Sav.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        btn_Empty.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(415 + X_Lang_V)))
        btn_Del.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(28 + X_Lang_V)))
        btn_Ann.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(156 + X_Lang_V)))
        btn_Cont.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(555 + X_Lang_V)))

        ' The hint is three resource strings joined with vbLf.
        lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V))) & _
            vbLf & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(460 + X_Lang_V))) & _
            vbLf & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(557 + X_Lang_V)))

    End Sub

    ''' <summary>
    ''' Loads the row whose ID_LOG equals lbl_Id_Log, then counts its lines that are not annulled.
    ''' If no row matches, the labels keep their earlier values.
    ''' </summary>
    Private Sub Assegna_Old()
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim rdr As SqlCeDataReader = cmd.ExecuteReader()
        While rdr.Read

            lbl_N_Log.Text = rdr("NAME_LOG").ToString
            lbl_Score_M.Text = rdr("SCORE").ToString
            lbl_Num_Log.Text = rdr("LOG_NUM").ToString
            lbl_Call_M.Text = rdr("CALL_LOG").ToString
            lbl_Ope_M.Text = rdr("OPER_LOG").ToString
            lbl_Send_V.Text = rdr("NUM_SEND").ToString
            lbl_Tip_Clas.Text = rdr("TIPO_LOG").ToString
            ' Only the exact code "HUN" shows as Hunter; any other TIPO_LOG value, including
            ' empty, shows as Lady.
            If lbl_Tip_Clas.Text = "HUN" Then
                lbl_Tip_Clas.Text = "Hunter"
            Else
                lbl_Tip_Clas.Text = "Lady"
            End If
            lbl_Anno.Text = rdr("YEAR_LOG").ToString
            lbl_Prg.Text = rdr("PROG_LOG").ToString
            lbl_Abb_M.Text = rdr("ABBIN_LOG").ToString
            lbl_Cart_M.Text = rdr("CART_LOG").ToString
            ' Setting Checked raises chb_Cart_CheckedChanged when the state changes, which sets
            ' X_Mod_Log. Loading a paper log with the box unchecked therefore already marks the
            ' form as edited. chb_Cart is never unchecked here.
            If lbl_Cart_M.Text = "C" Then
                chb_Cart.Checked = True
            End If
            lbl_Chl.Text = rdr("CHL").ToString
            ' The same applies to chb_Check: a change of state here runs its handler, which sets
            ' X_Mod_Log and rewrites lbl_Chl with the same value.
            If lbl_Chl.Text = "Y" Then
                chb_Check.Checked = True
            Else
                chb_Check.Checked = False
            End If
            lbl_Use.Text = rdr("LOG_USE").ToString

        End While
        con_W.Close()
        
        ' COUNT(*) always returns one row, so lbl_Qso is always set, to "0" when no line matches.
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim rdr1 As SqlCeDataReader = cmd.ExecuteReader()
        While rdr1.Read
            lbl_Qso.Text = rdr1("X_Tot").ToString
        End While
        con_W.Close()

        ' A log with LOG_USE "Y" cannot be deleted or annulled from this form. Emptying stays
        ' allowed.
        If lbl_Use.Text = "Y" Then
            btn_Del.Enabled = False
            btn_Ann.Enabled = False
        End If
        If lbl_Send_V.Text <> "2" Then
            btn_Cont.Enabled = False
        Else
            btn_Cont.Enabled = True
        End If

        ' Send counter 1 shows white, 2 yellow and 3 red. Any other value, such as the "0" set by
        ' btn_Cont, keeps the current colour.
        If lbl_Send_V.Text = "1" Then lbl_Send_V.BackColor = Color.White
        If lbl_Send_V.Text = "2" Then lbl_Send_V.BackColor = Color.Yellow
        If lbl_Send_V.Text = "3" Then lbl_Send_V.BackColor = Color.Red


    End Sub

    ''' <summary>
    ''' POS_X and POS_Y are converted implicitly to Integer. If no row exists, the form moves to
    ''' whatever the fields already hold, which is (0,0) unless LocationChanged stored a position
    ''' first.
    ''' </summary>
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim rdr As SqlCeDataReader = cmd.ExecuteReader()
        While rdr.Read
            X_Form_Pos_X = rdr("POS_X").ToString
            X_Form_Pos_Y = rdr("POS_Y").ToString

        End While
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' The path is X_Per_Log, a backslash and the log name. Any error, such as a missing file, is
    ''' swallowed so the database step that came before still completes.
    ''' </summary>
    Private Sub Elimina_File()
        Dim file As String = X_Per_Log & "\" & lbl_N_Log.Text
        Try
            My.Computer.FileSystem.DeleteFile(file)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears lbl_Id_Log and the call, year and number labels, so any later Crea_sSQL case that
    ''' uses them would fail in CInt. Disabling Save and Clear prevents that from the buttons.
    ''' </summary>
    Private Sub Clear_Form()
        lbl_Num_Log.Text = ""
        lbl_N_Log.Text = ""
        lbl_Qso.Text = "0"
        lbl_Score_M.Text = "0"
        lbl_Id_Log.Text = ""
        lbl_Call_M.Text = ""
        lbl_Ope_M.Text = ""
        lbl_Tip_Clas.Text = ""
        lbl_Anno.Text = ""
        lbl_Prg.Text = ""
        chb_Cart.Checked = False
        lbl_Cart_M.Text = ""
        lbl_OLd.Text = ""
        btn_Sav.Enabled = False
        btn_Clear.Enabled = False
    End Sub


#End Region
    ''' <summary>
    ''' X_Tic starts at 10 and is never reset. The first tick shows 10, the tenth shows 1, and then
    ''' the count reaches 0, the timer stops and the form closes through the exit path.
    ''' </summary>
    Private Sub tim_Pul_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Pul.Tick
        lbl_Avv_Lm.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(420 + X_Lang_V))) & vbCr & Trim(Str(X_Tic)) & " " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(421 + X_Lang_V)))
        X_Tic -= 1
        If X_Tic = 0 Then
            tim_Pul.Enabled = False
            btn_Uscit_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Sets the paper flag and swaps the marker inside the name. For example, "A_N_1" becomes
    ''' "A_C_1" when checked, and back to "A_N_1" when unchecked. Checking changes nothing unless
    ''' the flag is currently "N".
    ''' </summary>
    Private Sub chb_Cart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Cart.CheckedChanged
        Dim X_Campo As String = lbl_N_Log.Text
        X_Mod_Log = True
        If chb_Cart.Checked Then
            If lbl_Cart_M.Text = "N" Then
                lbl_Cart_M.Text = "C"
                lbl_N_Log.Text = Replace(X_Campo, "_N_", "_C_")
            End If
        Else
            lbl_Cart_M.Text = "N"
            lbl_N_Log.Text = Replace(X_Campo, "_C_", "_N_")
        End If
    End Sub

    ''' <summary>
    ''' Set by the mode buttons and read by btn_Sav_Click. The button handlers keep at most one of
    ''' the first three true, and X_Mod_Log is never cleared in this form.
    ''' </summary>
    Dim X_Delete As Boolean
    Dim X_Ann_Log As Boolean
    Dim X_Vuota_Log As Boolean
    Dim X_Mod_Log As Boolean


    ''' <summary>
    ''' Any change of state marks the log as edited, including changes made by Assegna_Old while
    ''' loading.
    ''' </summary>
    Private Sub chb_Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chb_Check.CheckedChanged
        X_Mod_Log = True
        If chb_Check.Checked Then
            lbl_Chl.Text = "Y"
        Else
            lbl_Chl.Text = "N"
        End If
    End Sub

    Dim X_Old As String = "N"
    ''' <summary>
    ''' Countdown value shown and decremented by tim_Pul_Tick.
    ''' </summary>
    Dim X_Tic As Integer = 10
    Public X_Old_Val As String

End Class
