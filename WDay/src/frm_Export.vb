' Shows an export window for the active log and writes its contacts either to a new Excel workbook
' or through the log-transfer routines. On load the form restores its saved position, reads the
' active log's ELENCO_LOG and OPER_MULTI rows into X_Dat_Str, and counts the log's LOG_WD rows; a
' count below one disables the five format choices. Picking a radio button sets X_Export_Tip, and
' btn_Exp_Click dispatches on that value; after an export the tim_Rit timer resets the choice and
' recounts. Every query runs on con_W, with SQL text that Crea_sSQL builds into the sSQL slot of
' the same number, and the window position is written back when the form closes.
Imports System.Data.SqlServerCe

Public Class frm_Export
    ''' <summary>
    ''' Connection to Wd.db.sdf; every query in this form runs on it, each method opening it only
    ''' when closed and closing it again when done.
    ''' </summary>
    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Set only by btn_Exi_Click; frm_Export_FormClosing reads it to tell a button exit from a user
    ''' close.
    ''' </summary>
    Private X_Esci As Boolean = False
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by the read query (slot 10) and the update query
    ''' (slot 11).
    ''' </summary>
    Private X_Form_Num As Integer = 12
    ''' <summary>
    ''' Last on-screen position, written by frm_Export_LocationChanged and saved by Salva_Pos
    ''' through Crea_sSQL(11).
    ''' </summary>
    Private X_Pos_Form_X As Integer
    Private X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Position read from POS_FORM by Legge_Pos and applied to the form; it stays 0 when no row is
    ''' found.
    ''' </summary>
    Private X_Form_Pos_X As Integer
    Private X_Form_Pos_Y As Integer
    Private cmd As SqlCeCommand
    Private myDA As SqlCeDataAdapter
    Private myDataSet As DataSet
    Private cmd_G As SqlCeCommand
    Private myDA_G As SqlCeDataAdapter
    Private myDataSet_G As DataSet
    ''' <summary>
    ''' SQL text slots indexed by the Crea_sSQL case number, so slot 2 holds the LOG_WD select, slot
    ''' 3 the count, and so on.
    ''' </summary>
    Private sSQL(11) As String
    Private X_Percorso As String = ""
    ''' <summary>
    ''' Chosen format: 0 none, 1 Excel, 2 ADIF radio, 3 Cabrillo radio, 4 Cabrillo AT radio, 5
    ''' transfer log; 0 makes btn_Exp_Click return at once.
    ''' </summary>
    Private X_Export_Tip As Integer = 0
    Private X_Line(41) As String
    ''' <summary>
    ''' Columns of the active ELENCO_LOG row in slots 1 to 36 and of the OPER_MULTI row in 37 to 40;
    ''' slot 13 holds NAME_LOG, which is shown in lbl_Exp.
    ''' </summary>
    Private X_Dat_Str(41) As String
    ''' <summary>
    ''' Number of LOG_WD rows found by Conta_Record; it sizes the progress bar on load.
    ''' </summary>
    Private X_Max As Integer = 0
    Private oExcel As Object
    Private oBook As Object
    Private oSheet As Object
    Private X_Excel_Open As Boolean = False
    ''' <summary>
    ''' Pointer size in bytes times 8, so a 64-bit process gives 8 * 8 = 64 and a 32-bit process
    ''' gives 32.
    ''' </summary>
    Private X_OSBit As Integer = IntPtr.Size * 8   ' Test 32-bit o 64-bit

    Private Sub frm_Export_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves the position while con_W still exists, since the next lines dispose both
        ' connections.
        Call Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A user's close is cancelled unless X_Esci is set. Only btn_Exi_Click sets it, so the
    ''' title-bar close button and Alt+F4 leave the form open.
    ''' </summary>
    Private Sub frm_Export_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closes raised from code for other reasons, such as application shutdown, are not
        ' cancelled.
        If X_Esci = False AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Help and shortcut keys; F2, F9 and Escape act only while btn_Exi is enabled, and
    ''' btn_Exp_Click disables it for the length of an export, so no key can start a second action
    ''' mid-export.
    ''' </summary>
    Private Sub frm_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            ' e.Control is a Boolean; True And Keys.F1 gives Keys.F1 and False gives Keys.None.
            ' With Ctrl held this case matches an F1 press before the plain F1 case below; without
            ' Ctrl it compares against Keys.None and F1 falls through.
            Case e.Control And Keys.F1
                ' X_Lang_V = 0 opens the first help topic name, and any other value opens the
                ' second.
                If X_Lang_V = 0 Then
                    Call Apre_CHM("Introduzione.htm", Me)
                Else
                    Call Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Call Apre_CHM("EsportaLog.htm", Me)
                Else
                    Call Apre_CHM("ExportLog.htm", Me)
                End If
            Case Keys.F2
                If btn_Exi.Enabled Then Call btn_Exi_Click(sender, e)
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
                If btn_Exi.Enabled Then Call btn_Exp_Click(sender, e)
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
            Case Keys.Escape
                If btn_Exi.Enabled Then Call btn_Clear_Click(sender, e)
        End Select

    End Sub

    Private Sub frm_Export_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reads the saved position first so the globals below record where the form actually
        ' opened.
        Call Legge_Pos()
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        ' Loads the active log's description before the count, because lbl_Exp shows its slot 13
        ' right away.
        Call Legge_Elen_Log()
        lbl_Exp.Text = X_Dat_Str(13)
        ' Conta_Record resets X_error itself, so the check below reflects only whether the log has
        ' at least one LOG_WD row.
        Call Conta_Record()
        If X_error = True Then
            ' Resource keys are "String" plus a number offset by X_Lang_V; Trim strips the leading
            ' space that Str adds, so 116 + 0 gives "String116".
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(116 + X_Lang_V)))
            rdb_Adi.Enabled = False
            rdb_Cab.Enabled = False
            rdb_Exc.Enabled = False
            rdb_Cab_AT.Enabled = False
            rdb_Tras.Enabled = False
        End If
        Call Assegna_Stringhe()
        ' With no rows the form keeps its disabled choices and skips the progress bar setup.
        If X_error = True Then
            Exit Sub
        End If
        ' One step is added to the record count, for example 40 rows gives Maximum 41 with Value
        ' starting at 1.
        pgb_Stato.Maximum = X_Max + 1
        pgb_Stato.Value = 1
        Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(215 + X_Lang_V))) & Chr(13) & _
        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(264 + X_Lang_V))) & Chr(13) & Chr(13) & _
        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(265 + X_Lang_V)))
        ' Starts with no Excel choice and X_Export_Tip at 0, so btn_Exp does nothing until a
        ' format is picked.
        rdb_Exc.Checked = False
        X_Export_Tip = 0
    End Sub

    ''' <summary>
    ''' Keeps both the saved-position fields and the shared X_Agg_Pos globals in step with every
    ''' move.
    ''' </summary>
    Private Sub frm_Export_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Export_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Paints a vertical yellow-to-green gradient over the whole form when the shared
        ' X_Gradient flag is on.
        If X_Gradient Then
            Dim X1 As Color = Color.Yellow
            Dim X2 As Color = Color.Green
            Dim XL As New Drawing2D.LinearGradientBrush(New Point(0, 0), _
            New Point(0, Me.Height), X1, X2)
            e.Graphics.FillRectangle(XL, 0, 0, Me.Width, Me.Height)
            XL.Dispose()
        End If
    End Sub

    Private Sub frm_Export_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a full repaint so the gradient is redrawn to the new height rather than only over
        ' the exposed strip.
        Me.Invalidate()
    End Sub

    Private Sub btn_Exi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exi.Click
        ' Must be set before Close, or frm_Export_FormClosing cancels the user close.
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Locks all choices and buttons, runs the export for X_Export_Tip, then unlocks the radio
    ''' buttons and btn_Exi at Termina.
    ''' </summary>
    Private Sub btn_Exp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exp.Click
        If X_Export_Tip = 0 Then Exit Sub
        btn_Exp.Enabled = False
        btn_Clear.Enabled = False
        btn_Exi.Enabled = False
        rdb_Exc.Enabled = False
        rdb_Adi.Enabled = False
        rdb_Cab.Enabled = False
        rdb_Cab_AT.Enabled = False
        rdb_Tras.Enabled = False

        ' Only cases 1 and 5 run code; cases 2 to 4 fall out of the Select and reach Termina with
        ' nothing written.
        Select Case X_Export_Tip
            Case 1
                'Esporta in excell
                Call Exporta_Excel()
                GoTo Termina
            Case 2
                'Esporta in Adif
            Case 3
                'Esporta in Cabrillo
            Case 4
                'Esporta in Cabrillo AT
            Case 5
                'Esporta in Log Da trasferimento
                Call Exporta_Log()
                GoTo Termina
        End Select

Termina:
        rdb_Exc.Enabled = True
        rdb_Exc.Enabled = True
        rdb_Adi.Enabled = True
        rdb_Cab.Enabled = True
        rdb_Cab_AT.Enabled = True
        rdb_Tras.Enabled = True
        ' One tick later tim_Rit_Tick resets the choice through btn_Clear_Click (which also
        ' re-enables btn_Clear and disables btn_Exp) and refreshes the record count.
        tim_Rit.Enabled = True
        btn_Exi.Enabled = True
    End Sub

    Private Sub rdb_Ini_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Ini.CheckedChanged
        If rdb_Ini.Checked Then
            ' Back to no export: btn_Exp is disabled, and btn_Clear is re-enabled after an export
            ' left it disabled.
            X_Export_Tip = 0
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(265 + X_Lang_V)))
            btn_Exp.Enabled = False
            btn_Clear.Enabled = True
        End If
    End Sub

    Private Sub rdb_Exc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Exc.CheckedChanged
        If rdb_Exc.Checked Then
            X_Export_Tip = 1
            ' Builds a multi-line prompt from localized strings joined by Chr(13) and ends it with
            ' the export folder X_Per_Export; with X_Lang_V = 1 the first key is "String183".
            Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(182 + X_Lang_V))) & " " & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(266 + X_Lang_V))) & " " & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(121 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(173 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(403 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(424 + X_Lang_V))) & Chr(13) & _
            X_Per_Export
            lbl_Avvi_Ex.Text = X_String
            ' Among the format handlers, only this one and rdb_Tras enable btn_Exp; the others
            ' leave it as it was.
            btn_Exp.Enabled = True
        End If
    End Sub

    Private Sub rdb_Adi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Adi.CheckedChanged
        If rdb_Adi.Checked Then
            ' Sets the type and message but leaves btn_Exp as it is; btn_Exp_Click does nothing
            ' for type 2.
            X_Export_Tip = 2
            Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(172 + X_Lang_V)))
            lbl_Avvi_Ex.Text = X_String
        End If
    End Sub

    Private Sub rdb_Cab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Cab.CheckedChanged
        If rdb_Cab.Checked Then
            X_Export_Tip = 3
            Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(172 + X_Lang_V)))
            lbl_Avvi_Ex.Text = X_String
        End If
    End Sub

    Private Sub rdb_Cab_AT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Cab_AT.CheckedChanged
        If rdb_Cab_AT.Checked Then
            X_Export_Tip = 4
            Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(172 + X_Lang_V)))
            lbl_Avvi_Ex.Text = X_String
        End If
    End Sub

    Private Sub rdb_Tras_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Tras.CheckedChanged
        ' Transfer-log choice; btn_Exp_Click sends type 5 to Exporta_Log.
        If rdb_Tras.Checked Then
            X_Export_Tip = 5
            Dim X_String As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(182 + X_Lang_V))) & " " & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(266 + X_Lang_V))) & " " & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(267 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(264 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(402 + X_Lang_V))) & Chr(13) & _
            My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(424 + X_Lang_V))) & Chr(13) & _
            X_Per_Export
            lbl_Avvi_Ex.Text = X_String
            btn_Exp.Enabled = True
        End If
    End Sub

    Private Sub Crea_sSQL(ByVal X_c As Integer)
        Select Case X_c
            ' Case 0 writes nothing, so sSQL(0) stays unset.
            Case 0
                'SELECT * FROM ELENCO_LOG
            Case 2
                'SELECT * FROM LOG_WD
                sSQL(2) = "SELECT * FROM LOG_WD "
                sSQL(2) = sSQL(2) & "WHERE NUM_LOG = " & X_N_Log_Use & " "
                sSQL(2) = sSQL(2) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(2) = sSQL(2) & "AND CALL_USER = @CALL_USE "
                ' Rows come ordered by PROG_INV, which sets the row order in the Excel sheet.
                sSQL(2) = sSQL(2) & "ORDER BY PROG_INV"

            Case 3
                'SELECT COUNT(*) AS  X_Conta FROM LOG_WD
                sSQL(3) = "SELECT COUNT(*) AS  X_Conta FROM LOG_WD "
                sSQL(3) = sSQL(3) & "WHERE NUM_LOG = " & X_N_Log_Use & " "
                sSQL(3) = sSQL(3) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(3) = sSQL(3) & "AND CALL_USER = @CALL_USE "

            Case 5
                'SELECT * FROM ELENCO_LOG
                sSQL(5) = "SELECT * FROM ELENCO_LOG "
                sSQL(5) = sSQL(5) & "WHERE CALL_LOG = @CALL_USE "
                ' Only the log marked in use ('Y') for this contest type, number and year is
                ' selected.
                sSQL(5) = sSQL(5) & "AND LOG_USE = 'Y' "
                sSQL(5) = sSQL(5) & "AND TIPO_CONTEST = " & X_Contest_Type & " "
                sSQL(5) = sSQL(5) & "AND LOG_NUM = " & X_N_Log_Use & " "
                sSQL(5) = sSQL(5) & "AND YEAR_LOG = " & X_Anno_Use
            Case 6
                'SELECT * FROM OPER_MULTI
                sSQL(6) = "SELECT * FROM OPER_MULTI "
                sSQL(6) = sSQL(6) & "WHERE CALL_LOG = @CALL_USE "
                sSQL(6) = sSQL(6) & "AND TYPE_LOG = " & X_Contest_Type & " "
                sSQL(6) = sSQL(6) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(6) = sSQL(6) & "AND ANNO_LOG = " & X_Anno_Use

            Case 10
                'SELECT * FROM POS_FORM
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                'UPDATE POS_FORM
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & ", "
                sSQL(11) = sSQL(11) & "FORM_NAME = '" & Me.Name & "' "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                ' Updates only the row with CONTEST_TIPO = 3 for this form number; when no such
                ' row exists nothing is stored and no error is raised.
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

        End Select
    End Sub

    ''' <summary>
    ''' Public so the labels can be refilled in the current language; lbl_Int combines a localized
    ''' prefix with the user's call and name, and Exporta_Excel copies it as the sheet title.
    ''' </summary>
    Public Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(182 + X_Lang_V)))
        lbl_Tit_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(182 + X_Lang_V)))
        lbl_Int.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(96 + X_Lang_V))) & " " & X_Call_Use & " " & X_Name_Use
        lbl_Modi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(504 + X_Lang_V)))
        lbl_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(505 + X_Lang_V)))
        rdb_Tras.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(506 + X_Lang_V)))

    End Sub

    ''' <summary>
    ''' Reads the saved position for form 12 and moves the form there; with several rows the last
    ''' one wins, and with none the form moves to X_Form_Pos_X/Y as they stand.
    ''' </summary>
    Private Sub Legge_Pos()
        Call Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader = Nothing
        Try
            dr = cmd.ExecuteReader()
            While dr.Read()
                ' The values go through ToString and CInt, so a null POS_X would fail the
                ' conversion here.
                X_Form_Pos_X = CInt(dr.Item("POS_X").ToString())
                X_Form_Pos_Y = CInt(dr.Item("POS_Y").ToString())
            End While
        Finally
            ' The reader is closed before the connection so the connection can close cleanly, even
            ' when a read throws.
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            con_W.Close()
        End Try
        Me.Location = New System.Drawing.Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    ''' <summary>
    ''' Writes X_Pos_Form_X/Y, the last position recorded by frm_Export_LocationChanged.
    ''' </summary>
    Private Sub Salva_Pos()
        Call Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Starts by assuming failure, X_error True and X_Err_Num 1, and clears each flag only when its
    ''' query returns a row: ELENCO_LOG clears X_error and OPER_MULTI clears X_Err_Num. When a query
    ''' returns several rows, the last row's values remain in X_Dat_Str.
    ''' </summary>
    Private Sub Legge_Elen_Log()
        X_Err_Num = 1
        X_error = True
        Call Crea_sSQL(5)
        cmd = New SqlCeCommand(sSQL(5), con_W)
        ' If returns "" when X_Call_Use is Nothing, so the parameter is never given a null value.
        cmd.Parameters.AddWithValue("@CALL_USE", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader = Nothing
        Try
            dr = cmd.ExecuteReader()
            While dr.Read()
                X_Dat_Str(1) = dr.Item("LOG_NUM").ToString
                X_Dat_Str(2) = dr.Item("CALL_LOG").ToString
                X_Dat_Str(3) = dr.Item("OPER_LOG").ToString
                X_Dat_Str(4) = dr.Item("YEAR_LOG").ToString
                X_Dat_Str(5) = dr.Item("TIPO_CONTEST").ToString
                X_Dat_Str(6) = dr.Item("PROG_LOG").ToString
                X_Dat_Str(7) = dr.Item("CART_LOG").ToString
                X_Dat_Str(8) = dr.Item("AT_NAT_LOG").ToString
                X_Dat_Str(9) = dr.Item("KEY_LOG").ToString
                X_Dat_Str(10) = dr.Item("ABBIN_LOG").ToString
                X_Dat_Str(11) = dr.Item("NUM_ABBIN_LOG").ToString
                X_Dat_Str(12) = dr.Item("LOG_SIN_MUL").ToString
                X_Dat_Str(13) = dr.Item("NAME_LOG").ToString
                X_Dat_Str(14) = dr.Item("LOG_USE").ToString
                X_Dat_Str(15) = dr.Item("LOG_ANNUL").ToString
                X_Dat_Str(16) = dr.Item("LOG_CODE_DT").ToString
                X_Dat_Str(17) = dr.Item("PV_RES_SIG").ToString
                X_Dat_Str(18) = dr.Item("PV_RTX_SIG").ToString
                X_Dat_Str(19) = dr.Item("REG_RES_SIG").ToString
                X_Dat_Str(20) = dr.Item("REG_RTX_SIG").ToString
                X_Dat_Str(21) = dr.Item("COUNTRY_RES").ToString
                X_Dat_Str(22) = dr.Item("COUNTRY_RTX").ToString
                X_Dat_Str(23) = dr.Item("PREFIX_RES").ToString
                X_Dat_Str(24) = dr.Item("PREFIX_RTX").ToString
                X_Dat_Str(25) = dr.Item("LOG_STROKE").ToString
                X_Dat_Str(26) = dr.Item("LOG_WD_YL_HUN").ToString
                X_Dat_Str(27) = dr.Item("ABBIN_KEY").ToString
                X_Dat_Str(28) = dr.Item("SCORE").ToString
                X_Dat_Str(29) = dr.Item("PREF_LOG").ToString
                X_Dat_Str(30) = dr.Item("CLUB_LOG").ToString
                X_Dat_Str(31) = dr.Item("UNIT_LOG").ToString
                X_Dat_Str(32) = dr.Item("STA_SP_AWC").ToString
                X_Dat_Str(33) = dr.Item("TIPO_LOG").ToString
                X_Dat_Str(34) = dr.Item("ID_LOG").ToString
                X_Dat_Str(35) = dr.Item("CALL_MAN_SSP").ToString
                X_Dat_Str(36) = dr.Item("OPER_MAN_SSP").ToString
                X_error = False
            End While
        Finally
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            con_W.Close()
        End Try

        ' The OPER_MULTI query runs after the first reader and connection are closed, reusing the
        ' cmd field with a new command.
        Call Crea_sSQL(6)
        cmd = New SqlCeCommand(sSQL(6), con_W)
        cmd.Parameters.AddWithValue("@CALL_USE", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr_M As SqlCeDataReader = Nothing
        Try
            dr_M = cmd.ExecuteReader()
            While dr_M.Read()
                X_Dat_Str(37) = dr_M.Item("CALL_M1").ToString
                X_Dat_Str(38) = dr_M.Item("OPER_M1").ToString
                X_Dat_Str(39) = dr_M.Item("CALL_M2").ToString
                X_Dat_Str(40) = dr_M.Item("OPER_M2").ToString
                X_Err_Num = 0
            End While
        Finally
            If dr_M IsNot Nothing Then dr_M.Close()
            cmd.Dispose()
            con_W.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Sets X_Max from the COUNT query and shows it in lbl_Num_Rec; a count of 0 sets X_error and
    ''' shows "0", which frm_Export_Load uses to disable the export choices.
    ''' </summary>
    Private Sub Conta_Record()
        X_error = False
        Call Crea_sSQL(3)
        cmd = New SqlCeCommand(sSQL(3), con_W)
        cmd.Parameters.AddWithValue("@CALL_USE", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader = Nothing
        Try
            dr = cmd.ExecuteReader()
            While dr.Read()
                X_Max = CInt(dr.Item("X_Conta").ToString)
            End While
        Finally
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            con_W.Close()
        End Try
        If X_Max < 1 Then
            X_error = True
            lbl_Num_Rec.Text = "0"
            Exit Sub
        End If
        ' Trim removes the leading space Str puts before positive numbers, so 25 shows as "25".
        lbl_Num_Rec.Text = Trim(Str(X_Max))
        X_error = False
    End Sub

    ''' <summary>
    ''' Starts Excel through late-bound COM, writes a title row, a header row and one bordered row
    ''' per LOG_WD contact, then shows Excel and saves the workbook in X_Per_Export. Excel stays
    ''' open and visible for the user.
    ''' </summary>
    Private Sub Exporta_Excel()
        'Creazione Foglio di lavoro
        Dim X_Call As String = ""
        Dim X_Name As String = ""
        lbl_Exp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(268 + X_Lang_V))) & " " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(263 + X_Lang_V)))
        Dim Xversion As Integer = 0
        X_Percorso = X_Per_Export & "\" & X_Dat_Str(13)
        X_Excel_Open = True
        '=== Create Excel instance
        oExcel = CreateObject("Excel.Application")    ' physically starts EXCEL process

        '===========get EXCEL version, in case needed
        Xversion = oExcel.Version              ' version 14
        ' A zero version hides the progress bar and leaves before any workbook is created.
        If Xversion = 0 Then
            pgb_Stato.Visible = False
            Exit Sub
        End If

        oBook = oExcel.Workbooks.Add()    'add workbook for me
        oSheet = oBook.Worksheets(1)

        Dim qrow As Integer

        Call Crea_sSQL(2)
        cmd = New SqlCeCommand(sSQL(2), con_W)
        cmd.Parameters.AddWithValue("@CALL_USE", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader = Nothing
        Try
            dr = cmd.ExecuteReader()

            ' Row 1 holds the lbl_Int text (prefix, call and name), later merged across columns A
            ' to O; row 2 holds the 15 column headings.
            oSheet.Cells(1, 1) = lbl_Int.Text
            oSheet.Cells(2, 1) = "Pi"
            oSheet.Cells(2, 2) = "Pr"
            oSheet.Cells(2, 3) = "Call"
            oSheet.Cells(2, 4) = "Oper."
            oSheet.Cells(2, 5) = "Gen."
            oSheet.Cells(2, 6) = "Country"
            oSheet.Cells(2, 7) = "Data"
            oSheet.Cells(2, 8) = "Time"
            oSheet.Cells(2, 9) = "Mode"
            oSheet.Cells(2, 10) = "Rst"
            oSheet.Cells(2, 11) = "Band"
            oSheet.Cells(2, 12) = "Cq z"
            oSheet.Cells(2, 13) = "Cont."
            oSheet.Cells(2, 14) = "F.t."
            oSheet.Cells(2, 15) = "Ann"

            ' Quale riga di partenza dell'excell
            oSheet.Range("A1").EntireRow.Font.Bold = True
            oSheet.Range("A1").EntireRow.Font.Name = "Arial"
            oSheet.Range("A1").EntireRow.Font.Size = 14
            ' -4108 is Excel's centre alignment constant.
            oSheet.Range("A1").EntireRow.HorizontalAlignment = -4108
            oSheet.Range("A1:O1").MergeCells = True
            ' Columns M and J get the text format "@" so Excel stores their values as typed
            ' instead of turning them into numbers.
            oSheet.Range("M2").EntireColumn.NumberFormat = "@"
            oSheet.Range("J2").EntireColumn.NumberFormat = "@"
            oSheet.Range("A2").EntireRow.Font.Bold = True
            oSheet.Range("A2").EntireRow.Font.Name = "Arial"
            oSheet.Range("A2").EntireRow.Font.Size = 10
            oSheet.Range("A2").EntireRow.HorizontalAlignment = -4108

            ' LineStyle 1 is a continuous line and Weight 2 a thin one, the same border used on
            ' each data cell.
            oSheet.Range("A1:O1").borders.LineStyle = 1
            oSheet.Range("A1:O1").borders.Weight = 2

            oSheet.Range("A2:O2").borders.LineStyle = 1
            oSheet.Range("A2:O2").borders.Weight = 2

            'Inizio salvataggio Dati on Foglio di lavoro
            qrow = 3
            ' Each LOG_WD row fills columns 1 to 15 of sheet row qrow, starting at 3 below the two
            ' heading rows.
            Do While dr.Read()
                oSheet.Cells(qrow, 1) = dr.Item("PROG_INV").ToString
                oSheet.Cells(qrow, 2) = dr.Item("PROG_RIC").ToString
                oSheet.Cells(qrow, 3) = dr.Item("CALL_COL").ToString
                oSheet.Cells(qrow, 4) = dr.Item("NOME_OPER").ToString
                oSheet.Cells(qrow, 5) = dr.Item("GEN_OPE").ToString
                oSheet.Cells(qrow, 6) = dr.Item("COUNTRY_COL").ToString
                oSheet.Cells(qrow, 7) = dr.Item("DATA_COL").ToString
                oSheet.Cells(qrow, 8) = dr.Item("TIME_COL").ToString
                oSheet.Cells(qrow, 9) = dr.Item("QSO_MODE").ToString
                oSheet.Cells(qrow, 10) = dr.Item("QSO_RST").ToString
                oSheet.Cells(qrow, 11) = dr.Item("QSO_BAND").ToString
                oSheet.Cells(qrow, 12) = dr.Item("CQ_ZONE").ToString
                oSheet.Cells(qrow, 13) = dr.Item("AT_CONT").ToString
                oSheet.Cells(qrow, 14) = dr.Item("COLL_FT").ToString
                oSheet.Cells(qrow, 15) = dr.Item("COL_ANN").ToString

                ' Testo il Valore per Foglio elettronico
                X_Call = dr.Item("CALL_USER").ToString
                X_Name = dr.Item("NAME_USER").ToString
                ' "/" is not allowed in a file name, so a call such as "X/Y" becomes "X_Y".
                X_Call = Replace(X_Call, "/", "_")
                With oSheet.Cells(qrow, 1)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 2)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 3)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 4)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 5)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 6)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 7)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 8)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 9)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 10)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 11)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 12)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 13)
                    .borders.LineStyle = 1
                End With
                With oSheet.Cells(qrow, 14)
                    .borders.Weight = 2
                End With
                With oSheet.Cells(qrow, 15)
                    .borders.LineStyle = 1
                    .borders.Weight = 2
                End With
                ' DoEvents lets the form repaint between rows so the running count stays visible
                ' while Excel is driven.
                System.Windows.Forms.Application.DoEvents()
                ' Shows the number of contacts written so far, qrow - 2, so sheet row 3 shows 1.
                lbl_Num_Rec.Text = Str(qrow - 2)
                qrow = qrow + 1

            Loop
            ' Auto ridimensiona colonne
            Dim I As Integer = 1
            ' AutoFit runs after all rows are in, so column widths fit the longest value rather
            ' than only the headings.
            For I = 1 To 15
                oSheet.Cells(2, I).EntireColumn.AutoFit()
            Next I
            ' Allinea Colonne
            For I = 5 To 8
                oSheet.Cells(3, I).EntireColumn.HorizontalAlignment = -4108
            Next I
            oSheet.Cells(3, 1).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 2).EntireColumn.HorizontalAlignment = -4108
            ' -4152 aligns column C (call) to the right and -4131 aligns column D to the left; the
            ' other columns are centred.
            oSheet.Cells(3, 3).EntireColumn.HorizontalAlignment = -4152
            oSheet.Cells(3, 4).EntireColumn.HorizontalAlignment = -4131
            oSheet.Cells(3, 9).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 10).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 11).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 12).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 13).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 14).EntireColumn.HorizontalAlignment = -4108
            oSheet.Cells(3, 15).EntireColumn.HorizontalAlignment = -4108
            oExcel.visible = True    ' let the user see and interact
            ' With alerts off, SaveAs replaces an existing file of the same name without asking;
            ' alerts are turned back on right after.
            oExcel.DisplayAlerts = False
            ' Excel versions above 11 save in the .xlsx format, earlier ones in .xls; the name is
            ' call_name_WD_year, for example X_Y_Name_WD_ followed by the UTC year.
            If Xversion > 11 Then
                oBook.SaveAs(X_Per_Export & "\" & X_Call & "_" & X_Name & "_WD_" & Trim(Str(X_Year_Utc)) & ".xlsx")
            Else
                oBook.SaveAs(X_Per_Export & "\" & X_Call & "_" & X_Name & "_WD_" & Trim(Str(X_Year_Utc)) & ".xls")
            End If
            oExcel.DisplayAlerts = True
        Finally
            ' Runs even when Excel or a read throws, so the reader and con_W are closed on every
            ' path.
            If dr IsNot Nothing Then dr.Close()
            con_W.Close()
        End Try
        pgb_Stato.Value = 0
        lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(122 + X_Lang_V)))
        lbl_Exp.Text = ""
        btn_Exi.Enabled = True

    End Sub

    ''' <summary>
    ''' Calls Legge_Intest_Log, Scrive_Intest_Log(2) and Scrive_Corpo_Log in that order, then shows
    ''' the finished message and puts the log name from slot 13 back into lbl_Exp.
    ''' </summary>
    Private Sub Exporta_Log()
        lbl_Exp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(268 + X_Lang_V))) & " " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(263 + X_Lang_V)))
        Call Legge_Intest_Log()
        Call Scrive_Intest_Log(2)
        Call Scrive_Corpo_Log()
        lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(122 + X_Lang_V)))
        lbl_Exp.Text = X_Dat_Str(13)
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Checking rdb_Ini runs rdb_Ini_CheckedChanged, which sets X_Export_Tip to 0 and disables
        ' btn_Exp.
        rdb_Ini.Checked = True
        lbl_Num_Rec.Text = "0"
    End Sub

    ''' <summary>
    ''' One-shot timer: it stops itself first so the reset and recount run once per export.
    ''' </summary>
    Private Sub tim_Rit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Rit.Tick
        tim_Rit.Enabled = False
        Call btn_Clear_Click(sender, e)
        ' Recounting after the clear replaces the "0" that btn_Clear_Click put in lbl_Num_Rec with
        ' the current row count.
        Call Conta_Record()
    End Sub
End Class
