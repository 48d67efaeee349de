Imports System.Data.SqlServerCe
Imports System.IO
Imports Ionic.Zip

Public Class frm_Agg_Man
    ''' <summary>
    ''' Connection used when the update file's header selects target type 2, and by Carica_Stringhe
    ''' case 2 to read delete templates.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Connection used when the header selects target type 1, for every AGG_DB existence query
    ''' whatever the target, and by Carica_Stringhe case 1 to read insert templates.
    ''' </summary>
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Only btn_End_Click sets this, so the F2 key and the countdown timer can close the form but
    ''' the window's own close box cannot.
    ''' </summary>
    Dim X_Esci As Boolean   'Se falso blocca chiusurra form
    Dim X_Pos_X As Integer   'Posizione finestra prececente ( X )
    Dim X_Pos_Y As Integer   'Posizione finestra prececente ( Y )

    Dim X_Form_Pos_X As Integer     'Serve a controllare gli eventi sulla fine dello spostamento del form ( X ) 
    Dim X_Form_Pos_Y As Integer     'Serve a controllare gli eventi sulla fine dello spostamento del form (Y )

    Dim X_Pos_Form_X As Integer     ' Serve a salvare la posizione del form (X) quando viene spostato o ridimensionato
    Dim X_Pos_Form_Y As Integer     ' Serve a salvare la posizione del form (Y) quando viene spostato o ridimensionato

    Dim X_Form_Num As Integer = 2    ' Numero form per pos_form

    ''' <summary>
    ''' Crea_sSQL writes each statement into the slot matching its case number, so slots 0 to 11
    ''' exist but only 3, 4, 5, 10 and 11 are ever filled.
    ''' </summary>
    Dim sSQL(11) As String
    Dim cmd As SqlCeCommand

    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    Dim X_New As Integer = 0        'Serve a segnalre che è in corso un nuovo inserimento da DBT
    Dim X_Key_Val As String = ""  'Serve a mantenere il valore della chiave da inserrire/modificare

    Dim X_Agg_Str(4) As String
    Dim X_Num_Agg As Integer = 0
    Dim X_Agg_Att As Integer = 0

    Dim X_File_Agg As String
    Dim X_Agg_Es As String

    ''' <summary>
    ''' Supplies the ACTION value for the sSQL(5) lookup, so it must be set before Carica_Stringhe
    ''' is called.
    ''' </summary>
    Dim X_String_Act As String
    ''' <summary>
    ''' Receives the SQL prefix read by Carica_Stringhe; Aggiorna_Tabelle appends the fields of the
    ''' current file line to it.
    ''' </summary>
    Dim X_String_Init As String

    ''' <summary>
    ''' Only indices 1 to 5 are used; a value of "N" means that condition is left out of the delete
    ''' statement being built.
    ''' </summary>
    Dim X_Cod_Cond(5) As String

    ''' <summary>
    ''' Built once when the form is created, with a trailing backslash, so every path below is this
    ''' folder plus the trimmed text of txt_01.
    ''' </summary>
    Dim X_Path_Dow As String = mod_Variabili.X_Per_Dow & "\"
    ''' <summary>
    ''' Set by an AGG_DB line and read by a later AGG_TB line; it keeps its value across lines and
    ''' starts False, so an AGG_TB with no AGG_DB before it runs its statement.
    ''' </summary>
    Dim X_Present As Boolean
    ''' <summary>
    ''' Stays 0 until a DB_AGG or WD_AGG line is read, and while it is 0 any built statement is
    ''' discarded rather than executed.
    ''' </summary>
    Dim X_Db_Tipo As Integer = 0    'Serve a selezionare se aggiornare il db pgen = 1 o wdebug = 2

    ''' <summary>
    ''' cmb_Yea_SelectedIndexChanged appends the chosen year and ".dat" to this prefix to get the
    ''' expected update file name.
    ''' </summary>
    Dim X_F_Agg As String = "Agg_Man_Dbg_"     'Serve a comporre il nome del file da aggiornare manualmente
    Dim X_Msg As String

    ''' <summary>
    ''' Countdown in timer ticks; tim_Close_Tick lowers it by one per tick and closes the form at 0.
    ''' </summary>
    Dim X_Clos As Integer = 10

    ''' <summary>
    ''' Frees both database connections when the form has really closed, which happens only after
    ''' FormClosing let it through.
    ''' </summary>
    Private Sub frm_Agg_Man_FormClosed(
    ByVal sender As Object, 
    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()

    End Sub

    Private Sub frm_Agg_Man_FormClosing(
    ByVal sender As Object,
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not X_Esci Then e.Cancel = True

    End Sub

    ''' <summary>
    ''' F1 opens a help page and F2 acts like the exit button.
    ''' </summary>
    Private Sub frm_Agg_Man_KeyDown(
       ByVal sender As Object,
       ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case e.Control And Keys.F1

                ' X_Lang_V 0 picks the Italian page name and any other value picks the English
                ' one; the same value is added to every resource index in this form.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            Case Keys.F1

                If X_Lang_V = 0 Then
                    Apre_CHM("DatabaseManuale.htm", Me)
                Else
                    Apre_CHM("ManualDatabaseUpdastes.htm", Me)
                End If

            Case Keys.F2

                btn_End_Click(sender, e)

        End Select

    End Sub

    ''' <summary>
    ''' Places the form, writes a message that depends on internet availability, fills the year list
    ''' and sets captions; txt_01 holds only the prefix until a year is picked.
    ''' </summary>
    Private Sub frm_Agg_Man_Load(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)

        ' With no connection the download button is hidden, so the only source of an update file
        ' is one already in the download folder.
        If X_Internet Then

            btn_Down.Visible = True
            ' Localised text is looked up by key "String" plus base index plus X_Lang_V; Str puts
            ' a leading space before positive numbers, which Trim removes, so base 515 with
            ' X_Lang_V 1 gives key "String516".
            X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(515 + X_Lang_V))) & Chr(13)
        Else

            X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(131 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(256 + X_Lang_V)))

            btn_Down.Visible = False

        End If

        rtb_Text.SelectionAlignment = HorizontalAlignment.Center
        rtb_Text.SelectedText = X_Msg
        rtb_Text.ScrollToCaret()

        lbl_File.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(258 + X_Lang_V)))

        Carica_cmb()

        txt_01.Text = X_F_Agg
        Assegna_Stringhe()

    End Sub

    Private Sub frm_Agg_Man_LocationChanged(
    ByVal sender As Object,
    ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub frm_Agg_Man_Paint(
        ByVal sender As Object,
        ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' Fills the whole form with a vertical yellow-to-red gradient whose height follows the
        ' current form height; the brush is disposed on every paint.
        If X_Gradient Then

            Dim Color1 As Color = Color.Yellow
            Dim Color2 As Color = Color.Red
            Dim GradientBrush As System.Drawing.Drawing2D.LinearGradientBrush = _
            New System.Drawing.Drawing2D.LinearGradientBrush _
            (New Point(0, 0), New Point(0, MyBase.Height), Color1, Color2)
            e.Graphics.FillRectangle(GradientBrush, 0, 0, MyBase.Width, MyBase.Height)
            GradientBrush.Dispose()

        End If

    End Sub

    Private Sub frm_Agg_Man_SizeChanged(
       ByVal sender As Object,
       ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        ' Forces a repaint so the gradient is redrawn across the new height.
        Invalidate()

    End Sub

    ''' <summary>
    ''' Runs the update only when the expected file exists in the download folder; X_Backup is set
    ''' True in both cases.
    ''' </summary>
    Private Sub btn_Eseg_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btn_Eseg.Click

        If My.Computer.FileSystem.FileExists(X_Path_Dow & Trim(txt_01.Text)) Then
            Aggiorna_Tabelle(X_Path_Dow & Trim(txt_01.Text))
            AT_Agg_Cont()
        Else

            rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(262 + X_Lang_V)))

        End If

        X_Backup = True

    End Sub

    Private Sub btn_Down_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles btn_Down.Click

        ' Without a connection this shows the offline message, turns off the download button and
        ' the year list, and returns without trying to download.
        If Not X_Internet Then

            X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(131 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(256 + X_Lang_V)))

            btn_Down.Enabled = False
            cmb_Yea.Enabled = False

            rtb_Text.SelectionAlignment = HorizontalAlignment.Center
            rtb_Text.SelectedText = X_Msg
            rtb_Text.ScrollToCaret()

            Return

        Else

            ' The buttons stay disabled while the download runs so no update can start on a partly
            ' written file.
            btn_Eseg.Enabled = False
            btn_End.Enabled = False
            btn_Find_File.Enabled = False
            btn_Down.Enabled = False

            ' Any earlier copy is deleted first, because DownloadFile called without the overwrite
            ' argument fails when the target file already exists.
            If File.Exists(X_Path_Dow & Trim(txt_01.Text)) Then My.Computer.FileSystem.DeleteFile(X_Path_Dow & Trim(txt_01.Text))

            ' X_error is cleared before the try so the Finally block can tell whether the Catch
            ' ran.
            X_error = False

            Try
                My.Computer.Network.DownloadFile(X_Web_Addr(14) & Trim(txt_01.Text), X_Path_Dow & Trim(txt_01.Text))
            Catch Ex As System.Exception

                rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(252 + X_Lang_V))) & Chr(13) & Ex.Message
                btn_Eseg.Enabled = False
                X_error = True

            Finally

                ' After a successful download the update can be run; in both outcomes the exit
                ' button is re-enabled and the find-file button stays disabled.
                If Not X_error Then
                    rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(259 + X_Lang_V))) & Chr(13) & _
                    My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(260 + X_Lang_V)))
                    btn_Eseg.Enabled = True
                    btn_Eseg.Enabled = True
                End If
                btn_End.Enabled = True
                btn_Find_File.Enabled = False

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Lets the user browse the download folder for .dat files ending in the chosen year, and
    ''' enables the update only when the picked name matches txt_01.
    ''' </summary>
    Private Sub btn_Find_File_Click(
       ByVal sender As System.Object,
       ByVal e As System.EventArgs) Handles btn_Find_File.Click

        ofd_Agg.InitialDirectory = X_Path_Dow
        ofd_Agg.Filter = "dat files (.dat)|*" & Trim(cmb_Yea.Text) & ".dat"
        ofd_Agg.FilterIndex = 2
        ofd_Agg.RestoreDirectory = True

        Dim X_F As String = ""

        If ofd_Agg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Try
                X_F = ofd_Agg.FileName
                ' Keeps only the part after the last backslash, so the comparison below is against
                ' the bare file name.
                X_F = X_F.Substring(X_F.LastIndexOf("\") + 1)
                X_Agg_Es = X_F & ".dat"
            Catch ex As Exception

                rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
                btn_Eseg.Enabled = False

            Finally

                ' Finally runs after the Catch too, so this message replaces any text the Catch
                ' wrote.
                rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(260 + X_Lang_V)))

                ' The match is exact and case-sensitive; the picked path itself is never used,
                ' because btn_Eseg_Click always reads the file named in txt_01.
                If X_F = txt_01.Text Then
                    btn_Eseg.Enabled = True
                Else
                    rtb_Text.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(261 + X_Lang_V))) & Chr(13) & _
                    My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(248 + X_Lang_V)))
                    btn_Eseg.Enabled = False
                End If

            End Try

        End If

    End Sub

    Private Sub btn_End_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btn_End.Click

        ' Setting the flag first lets FormClosing accept the Close call below.
        X_Esci = True
                                                            'Pulsante di uscita
        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds SQL text into sSQL at the index given by X_Sc; values are joined straight into the
    ''' text, and 0 or any unlisted number changes nothing.
    ''' </summary>
    Private Sub Crea_sSQL(
ByVal X_Sc As Integer
)

        Select Case X_Sc

            Case 0 : Exit Select
            Case 3

                ' This update has no WHERE clause, so it changes every row of AGG_STATUS.
                sSQL(3) = "UPDATE AGG_STATUS SET "
                sSQL(3) = sSQL(3) & "AGG_NUM = " & X_Num_Agg & ","
                sSQL(3) = sSQL(3) & "AGG_CONT = 'Y' "

            Case 4

                sSQL(4) = "SELECT * FROM AGG_STATUS WHERE CONTEST_TIPO = 3"

            Case 5

                ' The lookup depends on X_String_Act, so callers set it before calling
                ' Carica_Stringhe, which calls this case.
                sSQL(5) = "SELECT * FROM AGGIORN_STRING "
                sSQL(5) = sSQL(5) & "WHERE ACTION = '" & X_String_Act & "' "
                sSQL(5) = sSQL(5) & "AND TIPO_CONTEST = 3"

            Case 10                                                                                        ' Seleziona i dati dalla tabella dei form
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            Case 11                                                                                         ' Aggiorna i dati 
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"

        End Select

    End Sub

    ''' <summary>
    ''' The window title and the heading read the same resource, and the heading adds " Db"; Allinea
    ''' then centres the text box.
    ''' </summary>
    Private Sub Assegna_Stringhe()

        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(254 + X_Lang_V)))

        lbl_Tit_Agg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(254 + X_Lang_V))) & " Db"

        btn_Eseg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(253 + X_Lang_V)))
        btn_Find_File.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(62 + X_Lang_V)))
        btn_End.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))

        Allinea()

    End Sub

    Private Sub Allinea()

        ' Selecting all text before setting the alignment applies centring to what is already in
        ' the box, not only to new text.
        rtb_Text.SelectAll()
        rtb_Text.SelectionAlignment = HorizontalAlignment.Center
        rtb_Text.ScrollToCaret()

    End Sub

    ''' <summary>
    ''' Reads the update file line by line, echoes each line, turns each line into at most one SQL
    ''' statement and runs it on the database picked by the latest header line, then starts the
    ''' closing countdown.
    ''' </summary>
    Private Sub Aggiorna_Tabelle(
ByVal X_Sc As String
)

        Dim str_Riga() As String
        Dim X_Path_File As String
        Dim myReader_fil As StreamReader
        Dim Num As Integer
        Dim X_Num As Integer = 0
        Dim X_Str_Sql As String = ""

        Dim X_Msg_Rtb As String = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(145 + X_Lang_V))) & " " & _
        My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(263 + X_Lang_V)))

        X_Path_File = X_Sc

        rtb_Text.AppendText(Chr(13))
        rtb_Text.AppendText(X_Msg_Rtb)
        rtb_Text.AppendText(Chr(13))
        ' DoEvents lets the box repaint during the long loop, which otherwise runs on the UI
        ' thread without redrawing.
        System.Windows.Forms.Application.DoEvents()

        myReader_fil = File.OpenText(X_Path_File)
        ' Emptying the box here leaves only the echoed file lines visible during processing.
        rtb_Text.Text = ""

        While myReader_fil.Peek <> -1

            Dim line As String = myReader_fil.ReadLine()
            rtb_Text.AppendText(line & Chr(10))
            System.Windows.Forms.Application.DoEvents()

            If Not (myReader_fil Is Nothing) Then

                ' Fields are separated by "<" and trimmed, so "INS_01 < VALUES (1,'a')" gives
                ' str_Riga(0) "INS_01" and str_Riga(1) "VALUES (1,'a')"; a "<" inside the data
                ' would split it further.
                str_Riga = Split(line, "<")         ' Suddivide la riga per interi in stringhe ( <>)
                Num = UBound(str_Riga)

                For X_Num = 0 To Num
                    str_Riga(X_Num) = Trim(str_Riga(X_Num))
                Next

                Select Case str_Riga(0)

                    ' Header lines only choose the target connection for the lines that follow and
                    ' build no statement.
                    Case "DB_AGG"                       'Aggiornamento db 3000 = PGen
                        X_Db_Tipo = 1
                        X_Str_Sql = ""
                    Case "WD_AGG"                       'Aggiornamento db 3001 = Wdebug
                        X_Db_Tipo = 2
                        X_Str_Sql = ""
                    Case "DEL_01"                       'Se la cancellazione è su una tabella con dati su file

                        X_String_Act = "DEL_01"
                        Carica_Stringhe(2)
                        X_Str_Sql = X_String_Init
                        ' Only field 1 is used, joined to condition 1 with no space in between;
                        ' conditions 2 to 5 are appended without any field.
                        If X_Cod_Cond(1) <> "N" Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(1) & str_Riga(1)
                        If X_Cod_Cond(2) <> "N" Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(2)
                        If X_Cod_Cond(3) <> "N" Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(3)
                        If X_Cod_Cond(4) <> "N" Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(4)
                        If X_Cod_Cond(5) <> "N" Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(5)

                    Case "DEL_02"                       'Se la cancellazione è su una tabella senza dati su file

                        X_String_Act = "DEL_02"
                        Carica_Stringhe(2)
                        X_Str_Sql = X_String_Init
                        ' Each condition not equal to "N" needs its field to exist, so a line with
                        ' fewer than six parts fails here; an empty field drops its condition, so
                        ' prefix P, condition 1 "WHERE ID =", field "5" and condition 2 "N" give
                        ' "P WHERE ID = 5".
                        If X_Cod_Cond(1) <> "N" Then If str_Riga(1).Length > 0 Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(1) & " " & str_Riga(1)
                        If X_Cod_Cond(2) <> "N" Then If str_Riga(2).Length > 0 Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(2) & " " & str_Riga(2)
                        If X_Cod_Cond(3) <> "N" Then If str_Riga(3).Length > 0 Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(3) & " " & str_Riga(3)
                        If X_Cod_Cond(4) <> "N" Then If str_Riga(4).Length > 0 Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(4) & " " & str_Riga(4)
                        If X_Cod_Cond(5) <> "N" Then If str_Riga(5).Length > 0 Then X_Str_Sql = X_Str_Sql & " " & X_Cod_Cond(5) & " " & str_Riga(5)

                    Case "INS_01"                       'Se l'istruzione è un  inserimento su tabella vecchio standard 
                        X_String_Act = "INS_01"
                        Carica_Stringhe(1)
                        ' The prefix read from STRING_DATA is joined to field 1 with no space
                        ' between them.
                        X_Str_Sql = X_String_Init & str_Riga(1)

                    Case "INS_02"                       'Se l'istruzione è un  inserimento su tabella nuovo standard 
                        X_String_Act = "INS_02"
                        Carica_Stringhe(1)
                        X_Str_Sql = X_String_Init & str_Riga(1)

                    ' These keywords, like any unknown one, build nothing; X_Str_Sql is already
                    ' empty because it is cleared after every run.
                    Case "UPD_01"                       'Non utilizzato
                    Case "UPD_02"                       'Non utilizzato

                    Case "NO_STR"
                        X_Str_Sql = str_Riga(1)

                    Case "AGG_DB"                           'Aggiornamenti Wdebug
                        Dim K As Integer = str_Riga(1).Length       'Estrazione della stringa per inserimento
                        X_Present = False

                        ' The existence query always runs on con_D, whatever target the header
                        ' selected, and X_Present becomes True if it returns any row.
                        cmd = New SqlCeCommand(str_Riga(1), con_D)
                        If con_D.State = ConnectionState.Closed Then con_D.Open()
                        Dim SQLread As SqlCeDataReader = cmd.ExecuteReader()

                        While SQLread.Read

                            X_Present = True

                        End While

                    Case "AGG_TB"

                        ' The table statement runs only when the latest AGG_DB query found no row.
                        If Not X_Present Then X_Str_Sql = str_Riga(1)

                End Select

                ' Type 1 runs on con_D and type 2 on con_W; with type 0 nothing runs, but the
                ' statement is still cleared below.
                If Len(X_Str_Sql) > 0 Then

                    Select Case X_Db_Tipo

                        Case 1
                            cmd = New SqlCeCommand(X_Str_Sql, con_D)
                            If con_D.State = ConnectionState.Closed Then con_D.Open()
                            cmd.ExecuteNonQuery()

                        Case 2
                            cmd = New SqlCeCommand(X_Str_Sql, con_W)
                            If con_W.State = ConnectionState.Closed Then con_W.Open()
                            cmd.ExecuteNonQuery()

                    End Select
                    X_Str_Sql = ""
                End If

            End If

        End While

        rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(149 + X_Lang_V))) & Chr(13))
        System.Windows.Forms.Application.DoEvents()

        rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(148 + X_Lang_V))) & Chr(13))
        rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(147 + X_Lang_V))) & Chr(13))
        rtb_Text.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(283 + X_Lang_V))))
        System.Windows.Forms.Application.DoEvents()

        ' Starts the countdown that appends the remaining time and then closes the form.
        tim_Close.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads the SQL template for X_String_Act, from con_D for inserts (case 1) or from con_W with
    ''' five conditions for deletes (case 2); if several rows match the last one wins, and if none
    ''' match the previous values remain.
    ''' </summary>
    Private Sub Carica_Stringhe(
    ByVal X_Sc As Integer
)

        Select Case X_Sc

            Case 1
                Crea_sSQL(5)

                cmd = New SqlCeCommand(sSQL(5), con_D)

                If con_D.State = ConnectionState.Closed Then con_D.Open()
                Dim SQLReader As SqlCeDataReader = cmd.ExecuteReader()

                While SQLReader.Read()

                    X_String_Init = SQLReader("STRING_DATA").ToString()

                End While

                ' Closing is harmless for later callers, because each one reopens the connection
                ' when its state is Closed.
                con_D.Close()

            Case 2

                Crea_sSQL(5)

                cmd = New SqlCeCommand(sSQL(5), con_W)

                If con_W.State = ConnectionState.Closed Then con_W.Open()
                Dim SQLReader As SqlCeDataReader = cmd.ExecuteReader()

                While SQLReader.Read()
                    X_String_Init = SQLReader("STRING_DEL").ToString()
                    X_Cod_Cond(1) = SQLReader("CONDIZ_01").ToString()
                    X_Cod_Cond(2) = SQLReader("CONDIZ_02").ToString()
                    X_Cod_Cond(3) = SQLReader("CONDIZ_03").ToString()
                    X_Cod_Cond(4) = SQLReader("CONDIZ_04").ToString()
                    X_Cod_Cond(5) = SQLReader("CONDIZ_05").ToString()
                End While

                con_D.Close()

        End Select

    End Sub

    Private Sub rtb_Text_TextChanged(
    ByVal sender As Object,
    ByVal e As System.EventArgs) Handles rtb_Text.TextChanged

        ' Moving the caret to the end after every change keeps the latest echoed line in view.
        Dim X As Integer = rtb_Text.TextLength
        rtb_Text.SelectionStart = X
        rtb_Text.ScrollToCaret()

    End Sub

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    Private Sub Carica_cmb()
        cmb_Yea.Items.Clear()

        ' Only the previous and current UTC years are offered; the combo then shows a prompt that
        ' is not one of the items.
        cmb_Yea.Items.Add(Trim(Str(X_Year_Utc - 1)))
        cmb_Yea.Items.Add(Trim(Str(X_Year_Utc)))
        cmb_Yea.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(244 + X_Lang_V)))

    End Sub

    Private Sub cmb_Yea_KeyPress(
        ByVal sender As Object,
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Yea.KeyPress

        e.KeyChar = UCase(e.KeyChar)

        Dim x_Key_Apos As Short = Asc(e.KeyChar)
        x_Key_Apos = 0
        ' Whatever key is typed, KeyChar ends up as Chr(0) whatever the earlier lines set.
        e.KeyChar = Chr(x_Key_Apos)

    End Sub

    Private Sub cmb_Yea_SelectedIndexChanged(
       ByVal sender As Object,
       ByVal e As System.EventArgs) Handles cmb_Yea.SelectedIndexChanged

        ' The expected name is the prefix plus the year plus ".dat"; the buttons and message below
        ' depend on whether that file is already in the download folder.
        txt_01.Text = X_F_Agg & cmb_Yea.Text & ".dat"

        If File.Exists(X_Path_Dow & Trim(txt_01.Text)) Then

            btn_Eseg.Enabled = True
            btn_Down.Enabled = True
            btn_Find_File.Enabled = True

            X_Msg = ""
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(260 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(257 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(255 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(257 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(256 + X_Lang_V)))

            rtb_Text.Text = ""
            rtb_Text.SelectionAlignment = HorizontalAlignment.Center
            rtb_Text.SelectedText = X_Msg
            rtb_Text.ScrollToCaret()

        Else

            ' With no local file the update button is disabled, but downloading or browsing is
            ' still allowed.
            btn_Eseg.Enabled = False
            btn_Down.Enabled = True
            btn_Find_File.Enabled = True

            X_Msg = ""
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(255 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(257 + X_Lang_V))) & Chr(13)
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(256 + X_Lang_V)))

            rtb_Text.Text = ""
            rtb_Text.SelectionAlignment = HorizontalAlignment.Center
            rtb_Text.SelectedText = X_Msg
            rtb_Text.ScrollToCaret()

        End If

    End Sub

    Private Sub tim_Close_Tick(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles tim_Close.Tick

        ' Starting from 10, the first tick shows 9 and the tenth reaches 0, when the timer stops
        ' and the form closes through btn_End_Click.
        X_Clos -= 1
        If X_Clos < 10 Then rtb_Text.AppendText(Chr(10) & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(420 + X_Lang_V))) & " " & Str(X_Clos) & Chr(10))
        If X_Clos = 0 Then
            tim_Close.Enabled = False
            btn_End_Click(sender, e)
        End If

    End Sub
End Class
