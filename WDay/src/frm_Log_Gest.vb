''' <summary>
''' Lets the user either delete a cancelled log, with its QSO rows and its file, or make it valid
''' again as the log in use; the log is the one whose id is in lbl_Id_Log. The radio buttons set one
''' of two flags and enable the save button. btn_Sav_Click turns the flag into a list of SQL
''' statements, runs them on con_W, and then has frm_Main reload the log in use. On load the form
''' takes its position from POS_FORM. It can close only through btn_Uscit_Click, which sets X_Esci
''' before calling Close.
''' </summary>
Public Class frm_Log_Gest
    ''' <summary>
    ''' Every query in this form runs on this connection, against ELENCO_LOG, LOG_WD and POS_FORM;
    ''' each method opens it only if it is closed and closes it when done.
    ''' </summary>
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Selects this form's row in POS_FORM by NUM_FORM.
    ''' </summary>
    Dim X_Form_Num As Integer = 35
    ''' <summary>
    ''' Stays False until the exit button is used, so FormClosing cancels any other attempt to close
    ''' the form.
    ''' </summary>
    Dim X_Esci As Boolean
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    '
    Dim sSQL(15) As String
    Dim cmd As SqlServerCe.SqlCeCommand
    Dim myDA As SqlServerCe.SqlCeDataAdapter
    Dim myDataSet As DataSet
    '
    Dim X_Id_log As String
    Dim X_Name_Log As String
    Dim X_Call_Log As String
    ''' <summary>
    ''' The radio handlers keep at most one of these two flags True, and btn_Sav_Click reads them.
    ''' </summary>
    Dim X_Conf_Del As Boolean = False
    Dim X_Conf_Un_Ann As Boolean = False
    '
    Private Sub frm_Log_Gest_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form owns both connections, so they are released here once the close has gone
        ' through.
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub
    Private Sub frm_Log_Gest_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub
    Private Sub frm_Log_Gest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' e.Control is Boolean, so with Ctrl held the expression is True And F1, which equals
            ' Keys.F1 and matches here first; without Ctrl it is 0 and Ctrl is not matched, so a
            ' plain F1 falls to the next case.
            Case e.Control And Keys.F1
                ' A value of 0 opens the first page name, and any other value opens the second.
                If X_Lang_V = 0 Then
                    mod_New_Help.Apre_CHM("Introduzione.htm", Me)
                Else
                    mod_New_Help.Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    mod_New_Help.Apre_CHM("ModificaLog.htm", Me)
                Else
                    mod_New_Help.Apre_CHM("EditLog.htm", Me)
                End If
            Case Keys.F2
                btn_Uscit_Click(sender, e)
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
            Case Keys.Escape
            Case e.Alt And e.Shift And Keys.D
        End Select
    End Sub
    Private Sub frm_Log_Gest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Position is restored first; checking rdb_Clear fires its handler, which disables save
        ' until Delete or Recover is chosen.
        Legge_Pos()
        rdb_Clear.Checked = True
        Assegna_Stringhe()
    End Sub
    Private Sub frm_Log_Gest_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub
    Private Sub frm_Log_Gest_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '
        If X_Gradient = True Then
            Dim X_Col_In As Color = Color.Yellow
            Dim X_Col_out As Color = Color.Lime
            '
            Dim X_PInt As New Point(0, 0)
            Dim X_PEnd As New Point(0, Me.Height)

            Dim myBrush As New Drawing2D.LinearGradientBrush(X_PInt, X_PEnd, X_Col_In, X_Col_out)

            e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            myBrush.Dispose()
        End If
    End Sub
    Private Sub frm_Log_Gest_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The gradient is sized to the form's height, so it has to be repainted after a resize.
        Me.Invalidate()
    End Sub
    '
    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click
        ' Delete removes the cancelled log with its QSOs and file; Recover makes it valid again and,
        ' through queries 1 and 2, the log in use.
        Dim X_Sql As New List(Of String)
        ' The LOG_WD rows of the log chosen.
        Dim X_Qso_Log As String = "EXISTS (SELECT ID_LOG FROM ELENCO_LOG WHERE ID_LOG = @ID AND CALL_LOG = LOG_WD.CALL_USER AND YEAR_LOG = LOG_WD.ANNO_LOG AND LOG_NUM = LOG_WD.NUM_LOG)"
        If X_Conf_Del Then
            X_Sql.Add("DELETE LOG_WD WHERE " & X_Qso_Log)
            X_Sql.Add("DELETE ELENCO_LOG WHERE ID_LOG = @ID")
        ElseIf X_Conf_Un_Ann Then
            X_Sql.Add("UPDATE ELENCO_LOG SET LOG_ANNUL = 'N' WHERE ID_LOG = @ID")
            ' Gives back the QSOs that cancelling the log flagged, not those cancelled one by one (ANU, DCA).
            X_Sql.Add("UPDATE LOG_WD SET COL_ANN = 'N' WHERE (COD_MOD IS NULL OR COD_MOD NOT IN ('ANU','DCA')) AND " & X_Qso_Log)
            ' Order matters: query 1 clears LOG_USE on every log and query 2 then sets it on this
            ' id; run the other way round, no log would be left in use.
            Crea_sSQL(1) : X_Sql.Add(sSQL(1))
            Crea_sSQL(2) : X_Sql.Add(sSQL(2))
        End If
        For Each X_S As String In X_Sql
            cmd = New SqlServerCe.SqlCeCommand(X_S, con_W)
            ' Only statements with @ID get the parameter, because query 2 already has the id
            ' written into its text.
            If X_S.Contains("@ID") Then cmd.Parameters.AddWithValue("@ID", CInt(lbl_Id_Log.Text))
            If con_W.State = ConnectionState.Closed Then con_W.Open()
            cmd.ExecuteNonQuery()
        Next
        con_W.Close()
        ' The file is removed only after its rows are gone from both tables.
        If X_Conf_Del Then Elimina_File()
        ' In a single-line If, both statements after the colon depend on the condition, so the
        ' backup flag and the reload happen only if SQL was run.
        If X_Sql.Count > 0 Then X_Backup = True : frm_Main.Legge_Log_Uso()
        btn_Uscit_Click(sender, e)
    End Sub
    Private Sub Assegna_Stringhe()
        ' Str pads positive numbers with a leading space, so for X_Lang_V = 1, Str(209) is " 209"
        ' and Trim makes the key "String209".
        Me.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        lbl_Tit_Mod_L.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        rdb_Del.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(28 + X_Lang_V)))
        rdb_Abil.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(568 + X_Lang_V)))
        btn_Sav.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
    End Sub
    ''' <summary>
    ''' Builds only the slot named by X_Sc; any other number leaves sSQL unchanged.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        'Posizione della Form
        Select Case X_Sc
            Case 0
                ' Elenco Log
                sSQL(0) = "SELECT LOG_NUM,NAME_LOG,CALL_LOG,OPER_LOG,COUNTRY_RTX,YEAR_LOG,PROG_LOG,SCORE,TIPO_LOG,"
                sSQL(0) = sSQL(0) & "CART_LOG,LOG_USE,ABBIN_LOG,KEY_LOG,NUM_ABBIN_LOG,"
                sSQL(0) = sSQL(0) & "LOG_ANNUL,SEND_LOG,NUM_SEND,ID_LOG FROM ELENCO_LOG ORDER BY LOG_NUM"
            Case 1
                'Reset Log usato
                sSQL(1) = "UPDATE ELENCO_LOG SET LOG_USE = 'N'"
            Case 2
                ' Assegna Log 
                sSQL(2) = "UPDATE ELENCO_LOG SET LOG_USE = 'Y' WHERE ID_LOG = " & CInt(lbl_Id_Log.Text)
            Case 10
                ' Legge Dati Posizione Log
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                'Salva Dati Posizione e Parametri Form
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                ' The update touches only the row with CONTEST_TIPO = 3, while the read in case 10
                ' does not filter on it.
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
        End Select
    End Sub
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim rdr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        ' If several rows match, the last one wins; if none match, both values stay 0 and the form
        ' opens at the top-left corner.
        While rdr.Read()
            ' Legge Posizione Form
            X_Form_Pos_X = rdr.Item("POS_X").ToString()
            X_Form_Pos_Y = rdr.Item("POS_Y").ToString()
        End While
        con_W.Close()
        ' Posiziona form
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    ''' <summary>
    ''' Writes X_Pos_Form_X and X_Pos_Form_Y back to this form's POS_FORM row, using the statement
    ''' from case 11.
    ''' </summary>
    Private Sub Salva_Pos()
        Crea_sSQL(11)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
    Private Sub Elimina_File()
        ' The file lives in the folder X_Per_Log, under the name shown in lbl_N_Log.
        Dim myFile As String = X_Per_Log & "\" & lbl_N_Log.Text
        Try

            ' Any error is swallowed, so a missing or locked file does not stop the save from
            ' finishing.
            My.Computer.FileSystem.DeleteFile(myFile)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Controllo_Pres_Log()
    End Sub
    Private Sub rdb_Del_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Del.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so each handler acts only on
        ' the button that became checked.
        If rdb_Del.Checked = True Then
            X_Conf_Del = True
            X_Conf_Un_Ann = False
            ' Two resource strings are joined with a carriage return to make a two-line warning.
            lbl_Avv_Lm.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(213 + X_Lang_V))) & Chr(13) & My.Resources.ResourceManager.GetString("String" & Trim(Str(109 + X_Lang_V)))
            btn_Sav.Enabled = True
            btn_Sav.Focus()
        End If
    End Sub
    Private Sub rdb_Abil_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Abil.CheckedChanged
        If rdb_Abil.Checked = True Then
            X_Conf_Un_Ann = True
            X_Conf_Del = False
            ' Clears the shared error flag before the log check.
            X_error = False
            Controllo_Pres_Log()
            btn_Sav.Enabled = True
            btn_Sav.Focus()
        End If
    End Sub
    Private Sub rdb_Clear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Clear.CheckedChanged
        If rdb_Clear.Checked = True Then
            ' With neither action chosen, save stays disabled and focus moves to the Delete
            ' choice.
            btn_Sav.Enabled = False
            rdb_Del.Focus()
        End If
    End Sub
End Class
