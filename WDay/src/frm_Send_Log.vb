' Lets the user send the active contest log either through a web page or by e-mail, then records
' that sending in the ELENCO_LOG table. On load the form restores its saved position from
' POS_FORM, fills its captions from language-dependent resources and reads the active log row.
' From that row it either blocks sending once the send count reaches 3, or copies the log file
' path to the clipboard. The radio buttons choose the mode and the send button opens the browser
' or mail client. The register button then increments the count and updates the row. SQL text is
' built into the shared sSQL array by Crea_sSQL, and every query runs through con_W and the shared
' cmd field.
Imports System.Data.SqlServerCe

Public Class frm_Send_Log
    ''' <summary>
    ''' Connection used by every query in this class, both for ELENCO_LOG and for POS_FORM.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used when reading and saving the window position.
    ''' </summary>
    Dim X_Form_Num As Integer = 28
    ''' <summary>
    ''' Stays False until the exit button is clicked, so FormClosing cancels any other close
    ''' attempt.
    ''' </summary>
    Dim X_Esci As Boolean
    ''' <summary>
    ''' Written by LocationChanged and stored by Salva_Pos.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Loaded by Legge_Pos and applied as the starting location.
    ''' </summary>
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    ''' <summary>
    ''' Indexed by the case number given to Crea_sSQL; only slots 2, 5, 10 and 11 are ever filled.
    ''' </summary>
    Dim sSQL(11) As String
    ''' <summary>
    ''' Slots 1 to 4 hold NAME_LOG, SEND_LOG, NUM_SEND and PROG_LOG of the active log row.
    ''' </summary>
    Dim X_Dat_Str(10) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim x_line(50) As String
    Dim X_p As String
    ''' <summary>
    ''' 0 means no mode chosen yet, 1 means web page and 2 means e-mail.
    ''' </summary>
    Dim X_Mode_Send As Integer = 0
    Dim X_Rec_Num As Integer
    Dim X_Send_Log As String
    ''' <summary>
    ''' The send count is held as a String, and its comparisons and arithmetic rely on implicit
    ''' conversion; for example "2" + 1 gives 3, which is stored back as "3".
    ''' </summary>
    Dim X_Send_Num As String

    Private Sub frm_Send_Log_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Removes the log path that Load placed on the clipboard.
        My.Computer.Clipboard.Clear()

        ' Runs before the connections are disposed because it needs con_W.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Send_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub frm_Send_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 opens a help page and Ctrl+F1 an introduction page, with the file name picked by
        ' whether X_Lang_V is 0. F2 to F12 and Escape are swallowed with no action.
        Select Case e.KeyCode
            Case Keys.F1 And e.Control
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("InvioLogManuale.htm", Me)
                Else
                    Apre_CHM("SendingLogmanually.htm", Me)
                End If
            Case Keys.F2
                Exit Sub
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
                Exit Sub
            Case Keys.F10
                Exit Sub
            Case Keys.F11
                Exit Sub
            Case Keys.F12
                Exit Sub
            Case Keys.Escape
        End Select
    End Sub

    Private Sub frm_Send_Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds the shared position globals before Legge_Pos moves the form.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        Dim X_Errore As Boolean = False
        Dim X_Mes As String = ""
        ' The order matters: the send-count check below needs X_Send_Num and X_Dat_Str, which only
        ' Legge_Elenco_Log fills.
        Legge_Pos()
        Assegna_Stringhe()
        Legge_Elenco_Log()
        ' When the count has reached 3 (for example NUM_SEND "3"), a warning is shown, the count
        ' label turns red and sending is disabled. The clipboard is not touched in that case; a
        ' count of "2" continues normally.
        If X_Send_Num >= 3 Then
            ' Resource keys are "String" plus a number offset by X_Lang_V. With X_Lang_V = 1,
            ' Str(553) gives " 553", Trim removes the leading space, and the key becomes
            ' "String553".
            rtb_Avv_Send.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(552 + X_Lang_V))) & vbLf
            rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V))) & vbLf)
            rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(560 + X_Lang_V))) & vbLf)
            rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(553 + X_Lang_V))) & vbLf)
            Allinea()
            lbl_Send_Num.BackColor = Color.Red
            lbl_Send_Num.ForeColor = Color.White
            btn_Send.Enabled = False
            Exit Sub
        End If
        ' Replaces the caption set by Assegna_Stringhe with the log file name.
        lbl_Log_Use.Text = X_Dat_Str(1)
        ' The full path of the log inside folder X_Per_Log is placed on the clipboard for pasting.
        X_p = X_Per_Log & "\" & X_Dat_Str(1)
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(X_p)
        ' X_Internet is the value known at load time. When offline, the send button and both mode
        ' choices are disabled.
        If X_Internet = False Then
            X_Mes = X_Mes & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(141 + X_Lang_V))) & _
                     vbCr & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V))) & vbCr
            rtb_Avv_Send.Text = X_Mes
            btn_Send.Enabled = False
            rdb_Web.Enabled = False
            rdb_Ema.Enabled = False
            rtb_Avv_Send.Text = X_Mes
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Keeps both position pairs and the globals current, so Salva_Pos stores the last location.
    ''' </summary>
    Private Sub frm_Send_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        Exit Sub
    End Sub

    Private Sub frm_Send_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim lineColor1 As System.Drawing.Color
        Dim lineColor2 As System.Drawing.Color
        ' Fills the whole form with a cyan-to-blue vertical gradient only when the global
        ' X_Gradient flag is set.
        If X_Gradient = True Then
            lineColor1 = System.Drawing.Color.Cyan
            lineColor2 = System.Drawing.Color.Blue
            Dim linGrBrush As System.Drawing.Drawing2D.LinearGradientBrush = _
                New System.Drawing.Drawing2D.LinearGradientBrush _
                (New System.Drawing.Point(0, 0), _
                New System.Drawing.Point(0, Me.Height), _
                lineColor1, _
                lineColor2)
            e.Graphics.FillRectangle(linGrBrush, 0, 0, Me.Width, Me.Height)
            linGrBrush.Dispose()
        End If
    End Sub

    Private Sub frm_Send_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is recomputed for the new height.
        Me.Invalidate()
        Exit Sub
    End Sub

    Private Sub rdb_Web_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Web.CheckedChanged
        Dim X_Mes As String
        ' Choosing the web mode sets mode 1 and shows instructions that end with the log folder
        ' path.
        If rdb_Web.Checked = True Then
            X_Mes = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(123 + X_Lang_V))) & vbCr & _
                       My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(292 + X_Lang_V))) & vbCr & _
                        X_Per_Log
            X_Mode_Send = 1
            rtb_Avv_Send.Text = X_Mes
            Allinea()
        End If
        Exit Sub
    End Sub

    Private Sub rdb_Ema_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Ema.CheckedChanged
        Dim X_Mes As String
        ' Choosing the e-mail mode sets mode 2, with instructions also ending in the log folder
        ' path.
        If rdb_Ema.Checked = True Then
            X_Mes = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(124 + X_Lang_V))) & vbCr & _
                        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(125 + X_Lang_V))) & vbCr & _
                        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(292 + X_Lang_V))) & vbCr & _
                        X_Per_Log
            X_Mode_Send = 2
            rtb_Avv_Send.Text = X_Mes
            Allinea()
        End If
    End Sub

    Private Sub btn_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send.Click
        ' Refreshes X_Internet at click time instead of trusting the value checked at load.
        Internet_Test()
        Dim X_Mes1 As String = ""
        Dim X_Mes2 As String = ""
        If X_Internet = False Then
            rtb_Avv_Send.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(131 + X_Lang_V))) & vbCr
            Allinea()
            Exit Sub
        End If
        ' Nothing happens until one of the radio buttons has been chosen.
        If X_Mode_Send = 0 Then
            Exit Sub
        End If
        ' Builds the mail subject and body; "%0A" is a URL-encoded line break inside a mailto
        ' body.
        X_Mes1 = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(131 + X_Lang_V))) & " " & X_Call_Use & " Anno " & X_Anno_Use
        X_Mes2 = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(132 + X_Lang_V))) & "%0A"
        X_Mes2 = X_Mes2 & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(133 + X_Lang_V))) & Str(X_Anno_Use) & "%0A%0A"
        X_Mes2 = X_Mes2 & "73 de%0A"
        X_Mes2 = X_Mes2 & X_Call_Use & " " & X_Name_Use
        Select Case X_Mode_Send
            Case 0
            Case 1
                ' Opens X_Web_Addr(0), appending "-en" when X_Lang_V is not 0.
                If X_Lang_V = 0 Then
                    System.Diagnostics.Process.Start(X_Web_Addr(0))
                Else
                    System.Diagnostics.Process.Start(X_Web_Addr(0) & "-en")
                End If
                rtb_Avv_Send.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(215 + X_Lang_V))) & vbLf
                rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(581 + X_Lang_V))) & vbLf)
                Allinea()
            Case 2

                ' Opens the default mail client with a mailto link to X_Emai_Addr(1), then
                ' minimizes this form.
                Dim X_Add As String = X_Emai_Addr(1)
                Dim X_Sog As String = X_Mes1
                Dim X_Bod As String = X_Mes2
                Dim X_Email As String
                X_Email = "mailto:" & X_Add & "?subject=" & X_Sog & "&body=" & X_Bod
                System.Diagnostics.Process.Start(X_Email)
                Me.WindowState = FormWindowState.Minimized
        End Select
        ' After either mode the send button is hidden and the register button shown; the send
        ' count only changes when that button is clicked.
        btn_Send.Visible = False
        btn_Reg_L.Visible = True
    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub btn_Reg_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Reg_L.Click
        X_Send_Log = "Y"
        ' The increment must come before Crea_sSQL(2) because the new count is embedded in the SQL
        ' text; for example "1" becomes 2 and NUM_SEND = 2 is written.
        X_Send_Num = X_Send_Num + 1
        Crea_sSQL(2)
        cmd = New SqlCeCommand(sSQL(2), con_W)
        ' The call sign is bound as a parameter, and Nothing is replaced by an empty string.
        cmd.Parameters.AddWithValue("@CALL_LOG", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V))))
        Allinea()
        lbl_Send_Num.Text = Trim(Str(X_Send_Num))
        ' Disabled so a single open of the form can add only one send.
        btn_Reg_L.Enabled = False
        btn_Uscit.Focus()
    End Sub

    ''' <summary>
    ''' Writes SQL into sSQL(X_Sc) from the current field and global values, so it must be called
    ''' right before the slot is used. Cases 0 and 6 build nothing.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
            ' Uses the same filter as case 5 (call sign, active log, contest type, log number and
            ' year), so it updates the row read at load.
            Case 2 ' UPDATE_ELENCO_LOG
                sSQL(2) = "UPDATE ELENCO_LOG SET "
                sSQL(2) = sSQL(2) & "SEND_LOG = '" & "Y" & "',"
                sSQL(2) = sSQL(2) & "NUM_SEND = " & X_Send_Num & " "
                sSQL(2) = sSQL(2) & "WHERE CALL_LOG = @CALL_LOG "
                sSQL(2) = sSQL(2) & "AND LOG_USE = '" & "Y" & "' "
                sSQL(2) = sSQL(2) & "AND TIPO_CONTEST = " & X_Contest_Type & " "
                sSQL(2) = sSQL(2) & "AND LOG_NUM = " & X_N_Log_Use & " "
                sSQL(2) = sSQL(2) & "AND YEAR_LOG = " & X_Anno_Use
            Case 5
                sSQL(5) = "SELECT * FROM ELENCO_LOG "
                sSQL(5) = sSQL(5) & "WHERE CALL_LOG = @CALL_LOG "
                sSQL(5) = sSQL(5) & "AND LOG_USE = '" & "Y" & "' "
                sSQL(5) = sSQL(5) & "AND TIPO_CONTEST = " & X_Contest_Type & " "
                sSQL(5) = sSQL(5) & "AND LOG_NUM = " & X_N_Log_Use & " "
                sSQL(5) = sSQL(5) & "AND YEAR_LOG = " & X_Anno_Use
            Case 6
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            ' Only a POS_FORM row with CONTEST_TIPO 3 for this form number is updated.
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = " & "3"
        End Select
        Exit Sub
    End Sub

    ''' <summary>
    ''' Saves the last tracked position and closes con_W afterwards.
    ''' </summary>
    Private Sub Salva_Pos()
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' If several rows match, the last one read wins. If none match, the position fields keep their
    ''' earlier values. The string values are converted implicitly to Integer.
    ''' </summary>
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader
        dr = cmd.ExecuteReader()
        While dr.Read()
            X_Form_Pos_X = ((dr("POS_X")).ToString)
            X_Form_Pos_Y = ((dr("POS_Y")).ToString)
        End While
        dr.Close()
        con_W.Close()
        ' Moving the form here raises LocationChanged, which copies the position into the fields
        ' that Salva_Pos stores.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Centers all text in the message box and scrolls to the caret; it is called after each change
    ''' to that text.
    ''' </summary>
    Private Sub Allinea()
        rtb_Avv_Send.SelectAll()
        rtb_Avv_Send.SelectionAlignment = HorizontalAlignment.Center
        rtb_Avv_Send.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Sets the window title, labels, radio buttons and initial message from the resource strings
    ''' for the current language.
    ''' </summary>
    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(128 + X_Lang_V)))
        lbl_Title_Ab.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(272 + X_Lang_V)))
        lbl_Nl.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(349 + X_Lang_V)))
        lbl_Log_Use.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(129 + X_Lang_V))) & " " & X_Call_Use & " " & X_Name_Use
        rtb_Avv_Send.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(96 + X_Lang_V))) & X_Call_Use & vbLf
        rtb_Avv_Send.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(269 + X_Lang_V))))
        rdb_Web.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(270 + X_Lang_V)))
        rdb_Ema.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(271 + X_Lang_V)))
        btn_Reg_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        Allinea()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Reads the active log row for the current call sign, contest type, log number and year. If
    ''' several rows match, the last one read fills X_Dat_Str.
    ''' </summary>
    Private Sub Legge_Elenco_Log()
        Crea_sSQL(5)
        cmd = New SqlCeCommand(sSQL(5), con_W)
        cmd.Parameters.AddWithValue("@CALL_LOG", If(X_Call_Use, ""))
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim dr As SqlCeDataReader
        dr = cmd.ExecuteReader()
        While dr.Read()
            X_Dat_Str(1) = ((dr("NAME_LOG")).ToString)
            X_Dat_Str(2) = ((dr("SEND_LOG")).ToString)
            X_Dat_Str(3) = ((dr("NUM_SEND")).ToString)
            X_Dat_Str(4) = ((dr("PROG_LOG")).ToString)
        End While
        con_W.Close()
        X_Send_Log = X_Dat_Str(2)
        X_Rec_Num = CInt(X_Dat_Str(4))
        lbl_Send_Num.Text = X_Dat_Str(3)
        ' This count is what Load tests against 3 and what btn_Reg_L increments.
        X_Send_Num = X_Dat_Str(3)
    End Sub
End Class
