Imports System.Data.SqlServerCe

''' <summary>
''' Send window of the log in use: it writes the log file (header, contacts, comment and new
''' e-mail) into the log folder through mod_Int_Log, uploads it to the contest server with the
''' OPTION_PROG credentials and counts the send in ELENCO_LOG. The same file can be sent by web page
''' or mail through frm_Send_Log.
''' </summary>
Public Class frm_Send_Ftp
    ''' <summary>
    ''' The form's only database connection. Each method opens it when it is closed and closes it
    ''' after its statement runs, and FormClosed disposes it after Salva_Pos has used it.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Identifies this form's row in POS_FORM.
    ''' </summary>
    Dim X_Form_Num As Integer = 27
    ''' <summary>
    ''' While this is False, FormClosing cancels every close request. Only btn_Uscit_Click sets it,
    ''' so the window closes only through Exit or F2.
    ''' </summary>
    Dim X_Esci As Boolean = False
    ''' <summary>
    ''' LocationChanged writes the X_Pos_Form pair, which Salva_Pos stores. Legge_Pos reads the
    ''' saved values into the X_Form_Pos pair.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    Dim cmd As SqlCeCommand
    ''' <summary>
    ''' Stays empty until Legge_Elenco_Log finds the row of the log in use. While it is empty,
    ''' Scrive_Log writes nothing and returns False.
    ''' </summary>
    Dim X_Name_Log As String = ""
    ''' <summary>
    ''' NUM_SEND of the log in use. At 3 or more, Load disables Send.
    ''' </summary>
    Dim X_Send_Num As Integer = 0

    Private Sub frm_Send_Ftp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Salva_Pos needs con_W, so it runs before the connection is disposed.
        Salva_Pos()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Send_Ftp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Send_Ftp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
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
                btn_Uscit_Click(sender, e)
            Case Keys.F9
                ' The enabled check keeps F9 from getting past the send limit or the no-connection
                ' test that disabled the button.
                If btn_Send.Enabled Then btn_Send_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' As in frm_Send_Log, three sends are the most a log takes; with no connection nothing is sent.
    ''' </summary>
    Private Sub frm_Send_Ftp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Legge_Pos()
        Assegna_Stringhe()
        ' Must run before the test below, because X_Send_Num comes from the ELENCO_LOG row.
        Legge_Elenco_Log()
        ' For example, NUM_SEND 3 shows the four-line notice, colours the counter red and disables
        ' Send. It returns before the internet test, and btn_Send_Log stays usable.
        If X_Send_Num >= 3 Then
            ' Resource keys are "String" plus the base number plus X_Lang_V, so with X_Lang_V 1
            ' this reads String553. Trim removes the leading space that Str gives a positive
            ' number.
            rtb_Avv.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(552 + X_Lang_V))) & vbLf
            rtb_Avv.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V))) & vbLf)
            rtb_Avv.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(560 + X_Lang_V))) & vbLf)
            rtb_Avv.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(553 + X_Lang_V))))
            lbl_Send_Num.BackColor = Color.Red
            lbl_Send_Num.ForeColor = Color.White
            btn_Send.Enabled = False
            Exit Sub
        End If
        Internet_Test()
        If X_Internet = False Then
            rtb_Avv.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(518 + X_Lang_V)))
            btn_Send.Enabled = False
        End If
    End Sub

    Private Sub frm_Send_Ftp_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Send_Ftp_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Dim LGrad As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Cyan)
            e.Graphics.FillRectangle(LGrad, 0, 0, Me.Width, Me.Height)
            LGrad.Dispose()
        End If
    End Sub

    Private Sub frm_Send_Ftp_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Connectivity is checked again at click time. The send is counted only once the upload worked.
    ''' </summary>
    Private Sub btn_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send.Click
        Internet_Test()
        If X_Internet = False Then
            rtb_Avv.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(518 + X_Lang_V)))
            Exit Sub
        End If
        ' The file is written again before every upload. If writing fails, Scrive_Log has already
        ' shown the error and nothing is sent.
        If Not Scrive_Log() Then Exit Sub
        ' Reloaded at every click, so options changed in the meantime apply to this upload.
        Carica_Percorsi()
        Try
            Dim X_Uploader As New Net.WebClient
            X_Uploader.Credentials = New Net.NetworkCredential(X_Info_Dat(0), X_Info_Dat(1))
            ' The destination is X_Info_Dat(2), X_Info_Dat(3) and the file name joined with no
            ' separator, so the stored site, path and folder must carry their own slashes. The
            ' source is the file Scrive_Log wrote in X_Per_Log.
            X_Uploader.UploadFile(X_Info_Dat(2) & X_Info_Dat(3) & X_Name_Log, X_Per_Log & "\" & X_Name_Log)
        Catch ex As Exception
            ' A failed upload shows the exception text and returns before the counter or
            ' ELENCO_LOG change.
            rtb_Avv.Text = ex.Message
            Exit Sub
        End Try

        ' For example, 2 becomes 3 here, and the next Load then disables Send.
        X_Send_Num = X_Send_Num + 1
        ' Matches the same row as Legge_Elenco_Log: the in-use log of this call, contest type, log
        ' number and year.
        cmd = New SqlCeCommand("UPDATE ELENCO_LOG SET SEND_LOG = 'Y', NUM_SEND = @NUM_SEND " & _
                               "WHERE CALL_LOG = @CALL_LOG AND LOG_USE = 'Y' AND TIPO_CONTEST = @TIPO_CONTEST " & _
                               "AND LOG_NUM = @LOG_NUM AND YEAR_LOG = @YEAR_LOG", con_W)
        cmd.Parameters.AddWithValue("@NUM_SEND", X_Send_Num)
        ' Param_Log adds to whatever cmd holds, so the command must be created first.
        Param_Log()
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()

        lbl_Send_Num.Text = Trim(Str(X_Send_Num))
        rtb_Avv.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(147 + X_Lang_V))) & vbLf
        rtb_Avv.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(412 + X_Lang_V))))
        ' Send stays off after a good upload, so a second one needs the window opened again.
        btn_Send.Enabled = False
        ' Set after a committed change, as btn_Sav_Click does after saving a contact.
        X_Backup = True
    End Sub

    ''' <summary>
    ''' Sending by web page or mail attaches the file written here; frm_Send_Log counts that send.
    ''' </summary>
    Private Sub btn_Send_Log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send_Log.Click
        ' frm_Send_Log opens only when the file was written, so it always finds a current file to
        ' attach.
        If Scrive_Log() Then frm_Send_Log.ShowDialog()
        ' Reads the row again because frm_Send_Log may have counted a send. This refreshes the
        ' name and counter labels.
        Legge_Elenco_Log()
    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        ' Set before Close so FormClosing lets the close through.
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the upload site into X_Info_Dat as Send_Reg reads it: 0 user, 1 password, 2 the
    ''' destination prefix (FTP_SITE followed by PERC_FTP), 3 the folder of the logs under it
    ''' (FTP_VAR). With several rows the last one wins.
    ''' </summary>
    Public Sub Carica_Percorsi()
        ' Reads every OPTION_PROG row. Each row read overwrites all four entries.
        cmd = New SqlCeCommand("SELECT FTP_SITE, FTP_LOGIN, FTP_PWD, PERC_FTP, FTP_VAR FROM OPTION_PROG", con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim dr As SqlCeDataReader = cmd.ExecuteReader()
        While dr.Read()
            X_Info_Dat(0) = dr("FTP_LOGIN").ToString
            X_Info_Dat(1) = dr("FTP_PWD").ToString
            X_Info_Dat(2) = Trim(dr("FTP_SITE").ToString) & Trim(dr("PERC_FTP").ToString)
            X_Info_Dat(3) = Trim(dr("FTP_VAR").ToString)
        End While
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Writes X_Per_Log\NAME_LOG as frm_Export writes its own file, then the comment and the new
    ''' e-mail (its address only when one was typed). False when there is no file to send.
    ''' </summary>
    Private Function Scrive_Log() As Boolean
        ' With no log name there is nothing to write or send.
        If X_Name_Log = "" Then Return False
        ' Text of only spaces counts as no new e-mail.
        X_New_Ema = (Trim(txt_Ema.Text) <> "")
        Try
            ' Steps run in order, and an exception in any of them shows its message and returns
            ' False.
            Legge_Intest_Log()
            Scrive_Intest_Log(1)
            Scrive_Corpo_Log()
            Scrive_Comment()
            Scrive_New_Ema()
        Catch ex As Exception
            rtb_Avv.Text = ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The row of the log in use, as frm_Send_Log reads it.
    ''' </summary>
    Private Sub Legge_Elenco_Log()
        cmd = New SqlCeCommand("SELECT NAME_LOG, NUM_SEND FROM ELENCO_LOG " & _
                               "WHERE CALL_LOG = @CALL_LOG AND LOG_USE = 'Y' AND TIPO_CONTEST = @TIPO_CONTEST " & _
                               "AND LOG_NUM = @LOG_NUM AND YEAR_LOG = @YEAR_LOG", con_W)
        Param_Log()
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim dr As SqlCeDataReader = cmd.ExecuteReader()
        ' With no matching row, X_Name_Log and X_Send_Num keep their earlier values. With several
        ' rows, the last one read wins.
        While dr.Read()
            X_Name_Log = dr("NAME_LOG").ToString
            ' Val turns an empty or non-numeric NUM_SEND into 0. For example, "" gives 0 and "2"
            ' gives 2.
            X_Send_Num = CInt(Val(dr("NUM_SEND").ToString))
        End While
        con_W.Close()
        lbl_Name_Log.Text = X_Name_Log
        lbl_Send_Num.Text = Trim(Str(X_Send_Num))
    End Sub

    Private Sub Param_Log()
        ' A call that is Nothing is bound as an empty string, so the parameter always has a value.
        cmd.Parameters.AddWithValue("@CALL_LOG", If(X_Call_Use, ""))
        cmd.Parameters.AddWithValue("@TIPO_CONTEST", X_Contest_Type)
        cmd.Parameters.AddWithValue("@LOG_NUM", X_N_Log_Use)
        cmd.Parameters.AddWithValue("@YEAR_LOG", X_Anno_Use)
    End Sub

    Private Sub Legge_Pos()
        cmd = New SqlCeCommand("SELECT * FROM POS_FORM WHERE NUM_FORM = @NUM_FORM", con_W)
        cmd.Parameters.AddWithValue("@NUM_FORM", X_Form_Num)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim dr As SqlCeDataReader = cmd.ExecuteReader()
        While dr.Read()
            X_Form_Pos_X = CInt(dr("POS_X").ToString)
            X_Form_Pos_Y = CInt(dr("POS_Y").ToString)
        End While
        con_W.Close()
        ' Setting Location raises LocationChanged, which fills X_Pos_Form_X/Y. Salva_Pos therefore
        ' writes the same position back even when the window is never moved.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        cmd = New SqlCeCommand("UPDATE POS_FORM SET POS_X = @POS_X, POS_Y = @POS_Y " & _
                               "WHERE NUM_FORM = @NUM_FORM AND CONTEST_TIPO = 3", con_W)
        cmd.Parameters.AddWithValue("@POS_X", X_Pos_Form_X)
        cmd.Parameters.AddWithValue("@POS_Y", X_Pos_Form_Y)
        cmd.Parameters.AddWithValue("@NUM_FORM", X_Form_Num)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(128 + X_Lang_V)))
        lbl_Title_Ab.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(272 + X_Lang_V)))
        ' The label adds the call and name in use after the translated caption.
        lbl_Log_Use.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(129 + X_Lang_V))) & " " & X_Call_Use & " " & X_Name_Use
        lbl_Nl.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(349 + X_Lang_V)))
        btn_Send_Log.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(270 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(271 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
    End Sub
End Class
