' Runs a timed backup of the application's two SQL Server Compact database files into a zip
' archive, then closes itself after a countdown. A backup starts from the button, from F9, or from
' tim_AutStart when the backup is not manual and the preference flag is "Y". Starting it writes
' Rest.ini and ReadMe.txt, then tim_Prb advances the progress bar once per tick, and on the 100th
' tick Esegui_Backup zips the databases together with ReadMe.txt. Esegui_Backup then hands off to
' tim_Close, which counts X_Sec down and closes the form through btn_Op_exit_Click, the only code
' that sets X_esci so FormClosing allows the close. On close, the last recorded position is
' written to POS_FORM under form number 7.
Imports System.Data.SqlServerCe
Public Class frm_Backup
    ''' <summary>
    ''' Both connections belong to the form and are disposed in FormClosed; only con_W is opened by
    ''' the position queries here.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim X_esci As Boolean
    Dim X_Path As String = Application.StartupPath
    ''' <summary>
    ''' Scrive_Ini replaces this with the Rest.ini path before anything is written to it.
    ''' </summary>
    Dim X_Percorso As String = X_Path & "\AWC.db.sdf"
    Dim X_Name_Bak As String
    Dim X_Help_Open As Boolean = False
    Dim X_Val_Prb As Integer = 0
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    ''' <summary>
    ''' Key of this form's row in POS_FORM; Legge_Pos and Salva_Pos both filter on it.
    ''' </summary>
    Dim X_Form_Num As Integer = 7
    ''' <summary>
    ''' Query slots filled by Crea_sSQL; the index matches the selector passed in, 0 for the read
    ''' and 1 for the update.
    ''' </summary>
    Dim sSQL(5) As String
    Dim cmd As SqlCeCommand
    Dim X_Tic As Integer = 0
    Dim X_Folder As String

    ''' <summary>
    ''' Line buffer shared by Scrive_Ini (slots 0 to 8) and Scrive_ReadMe (slots 0 to 3); each
    ''' writes only up to its own last index, so lines left over from the other call are not
    ''' written.
    ''' </summary>
    Dim X_Source, X_Line(10) As String
    Dim X_Da As String
    ''' <summary>
    ''' Countdown shown by tim_Close_Tick; the form closes when it reaches 0.
    ''' </summary>
    Dim X_Sec As Integer = 10
    Dim toolTip0 As New ToolTip()

    Private Sub frm_Backup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Position is saved before the connections are disposed, because Salva_Pos opens con_W.
        Salva_Pos()
        'chiude le connessioni al db
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Backup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close not started by btn_Op_exit_Click is cancelled, including the window's close
        ' box, so the form closes only through the exit button, F2 or the countdown.
        If X_esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Backup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Backup.htm", Me)
                Else
                    Apre_CHM("Backup.htm", Me)
                End If
            Case Keys.F2
                ' F2 and F9 act only while their buttons are enabled, so a key cannot exit or
                ' start a second backup while one is running.
                If btn_Op_exit.Enabled Then btn_Op_exit_Click(sender, e)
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
                If btn_Back.Enabled Then btn_Back_Click(sender, e)
            Case Keys.F10
                Exit Select
            Case Keys.F11
                Exit Select
            Case Keys.F12
                Exit Select
            Case Keys.Escape
                Exit Select
            Case e.Alt And e.Shift And Keys.D
        End Select
    End Sub

    Private Sub frm_Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Assegna_Stringhe()
        'Carica Posizione
        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)

        TopLevel = True
        ' A manual backup leaves both buttons active; otherwise, with the preference "Y", the
        ' buttons are locked and tim_AutStart starts the backup on its first tick.
        If X_Back_Man = True Then

        Else
            If X_Pref_Back = "Y" Then
                btn_Back.Enabled = False
                btn_Op_exit.Enabled = False
                tim_AutStart.Enabled = True
            End If
        End If

    End Sub

    Private Sub frm_Backup_LocationChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LocationChanged
        ' Both coordinate pairs are kept in step; Salva_Pos stores X_Pos_Form_X/Y, so the last
        ' position reached here is the one saved.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub

    Private Sub frm_Backup_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If X_Gradient = True Then
            Dim X_Start_Color, X_End_Col As Color
            X_Start_Color = System.Drawing.Color.Yellow
            X_End_Col = System.Drawing.Color.Red
            ' The brush runs from the top edge to Me.Height, giving yellow at the top shading to
            ' red at the bottom.
            Using bGrandienteCorrente As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), X_Start_Color, X_End_Col)
                e.Graphics.FillRectangle(bGrandienteCorrente, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub

    Private Sub frm_Backup_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is redrawn across the new size.
        Me.Invalidate()
    End Sub

    Private Sub btn_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Back.Click

        X_Da = X_Dat_Ucod & X_Time_Ucod

        tim_Close.Enabled = False
        btn_Back.Enabled = False
        btn_Op_exit.Enabled = False
        'Imposta prb_Back
        prb_Back.Maximum = 101
        prb_Back.Visible = True
        'impossta nome Del file di backup
        X_Name_Bak = "WD_Bak_" & X_Da
        ' Resource keys are "String" plus a base number offset by the language index; Str puts a
        ' leading space before positive numbers and Trim removes it, so base 169 with X_Lang_V = 1
        ' gives "String170".
        lbl_Bak_Avv.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(169 + X_Lang_V))) & Chr(13) & X_Name_Bak
        'Crea fIile ini
        Scrive_Ini()
        Scrive_ReadMe()

        prb_Back.Visible = True
        tim_Prb.Enabled = True

    End Sub

    Private Sub btn_Op_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Op_exit.Click
        X_esci = True
        Me.Close()
    End Sub

#Region "Procedure e funzioni"
    Private Sub Assegna_Stringhe()
        Dim Read_Me As String = ""
        ' The heading is resource 165 when X_Backup is set and 168 otherwise. The preference "Y",
        ' outside a manual backup, instead ends the text with 570 and 169, with no heading when
        ' X_Backup is false. All other cases end with 166 and 167.
        If X_Backup Then 'backup Automatico
            If X_Pref_Back = "Y" Then
                Read_Me = My.Resources.ResourceManager.GetString("String" & Trim(Str(165 + X_Lang_V))) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(570 + X_Lang_V))) & Chr(13) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(169 + X_Lang_V)))
            Else
                Read_Me = My.Resources.ResourceManager.GetString("String" & Trim(Str(165 + X_Lang_V))) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(166 + X_Lang_V))) & Chr(13) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(167 + X_Lang_V)))
            End If
        Else 'backup Manuale
            If X_Back_Man Then
                Read_Me = My.Resources.ResourceManager.GetString("String" & Trim(Str(168 + X_Lang_V))) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(166 + X_Lang_V))) & Chr(13)
                Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(167 + X_Lang_V)))
            Else
                If X_Pref_Back = "Y" Then
                    Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(570 + X_Lang_V))) & Chr(13)
                    Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(169 + X_Lang_V)))
                Else
                    Read_Me = My.Resources.ResourceManager.GetString("String" & Trim(Str(168 + X_Lang_V))) & Chr(13)
                    Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(166 + X_Lang_V))) & Chr(13)
                    Read_Me = Read_Me & My.Resources.ResourceManager.GetString("String" & Trim(Str(167 + X_Lang_V)))
                End If
            End If
        End If

        lbl_Bak_Avv.Text = Read_Me
        lbl_Path.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(369 + X_Lang_V))) & " " & X_Per_Backup

    End Sub

    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Dim X_Int As Integer
        ' Only selectors 0 and 1 build text; any other value leaves sSQL unchanged.
        Select Case X_Sc
            Case 0 : 'Legge_Pos
                sSQL(0) = "SELECT * FROM POS_FORM "
                sSQL(0) = sSQL(0) & "WHERE NUM_FORM = @NUM_FORM"
            Case 1 : 'Scrive_Pos
                sSQL(1) = "UPDATE POS_FORM SET "
                sSQL(1) = sSQL(1) & "POS_X = @POS_X, "
                sSQL(1) = sSQL(1) & "POS_Y = @POS_Y "
                sSQL(1) = sSQL(1) & "WHERE NUM_FORM = @NUM_FORM"
        End Select
    End Sub

    Private Sub Legge_Pos()
        Dim X_Rd As String
        Dim myReader As SqlCeDataReader
        Crea_sSQL(0)
        'prepara lettura
        cmd = New SqlCeCommand(sSQL(0), con_W)
        cmd.Parameters.AddWithValue("@NUM_FORM", X_Form_Num)
        ' The connection is closed after each query, so this check opens it again on every call.
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myReader = cmd.ExecuteReader
        'Ricava Dati
        X_Rd = ""
        ' If several rows match, the last one read wins; if none match, the location falls back to
        ' the current X_Form_Pos values.
        While myReader.Read
            X_Form_Pos_X = CInt(myReader("POS_X").ToString)
            X_Form_Pos_Y = CInt(myReader("POS_Y").ToString)
        End While
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        'Inserisci posisioni attuali
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_W)
        cmd.Parameters.AddWithValue("@POS_X", X_Pos_Form_X)
        cmd.Parameters.AddWithValue("@POS_Y", X_Pos_Form_Y)
        cmd.Parameters.AddWithValue("@NUM_FORM", X_Form_Num)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        ' This is an UPDATE only, so if POS_FORM has no row for form 7, nothing is stored.
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    Private Sub Esegui_Backup()
        ' Uses DotNetZip; the three files are read from the startup folder, and the archive is
        ' saved to X_Per_Backup under the name set in btn_Back_Click.
        Using WD As New Ionic.Zip.ZipFile
            WD.AddFile(X_Path & "\Db_Gen.db.sdf")
            WD.AddFile(X_Path & "\Wd.db.sdf")
            WD.AddFile(X_Path & "\ReadMe.txt")
            WD.Comment = "File di Backup Creato il: " & X_Dat_Utc & " - " & X_Time_Utc
            WD.Save(X_Per_Backup & "\" & X_Name_Bak & ".zip")
        End Using
        ' Resets the run state, stops the progress timer and starts the close countdown.
        X_Backup = False
        X_Tic = 0
        tim_Prb.Enabled = False
        tim_Close.Enabled = True
    End Sub

    Private Sub Scrive_ReadMe()
        Dim Nome_File As String = X_Name_Bak
        Dim Max_Line As Integer = 0
        Dim X_Dat_Backup As String
        Dim sWrfile As System.IO.StreamWriter
        Dim indx, X_Max As Integer

        ' UTC date and time globals, also used for the archive comment.
        X_Dat_Backup = X_Dat_Utc & " - " & X_Time_Utc

        X_Line(0) = "Womans Day Contest"
        X_Line(1) = "Backup " & My.Resources.ResourceManager.GetString("String" & Trim(Str(147 + X_Lang_V))) & ": " & X_Dat_Backup
        X_Line(2) = My.Resources.ResourceManager.GetString("String" & Trim(Str(346 + X_Lang_V))) & ": " & X_Name_Bak & ".zip"
        X_Line(3) = My.Resources.ResourceManager.GetString("String" & Trim(Str(369 + X_Lang_V))) & ": " & X_Per_Backup

        'Per Retrocompatibilità
        Max_Line = 3

        ' CreateText overwrites any ReadMe.txt from an earlier run; only X_Line(0) to X_Line(3)
        ' are written.
        sWrfile = System.IO.File.CreateText(X_Path & "\ReadMe.txt")
        X_Max = Max_Line
        For indx = 0 To X_Max
            sWrfile.WriteLine(X_Line(indx))
        Next
        sWrfile.Close()
    End Sub

    ''' <summary>
    ''' Scrive il file di Ini per il Ripristino del Database
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Scrive_Ini()
        Dim Nome_File As String = X_Name_Bak
        Dim Max_Line As Integer = 0
        Dim sWrfile As System.IO.StreamWriter
        Dim indx, X_Max As Integer

        X_Percorso = X_Path & "\Rest.ini"

        X_Line(0) = "#Restore - " & My.Resources.ResourceManager.GetString("String" & Trim(Str(507 + X_Lang_V)))
        X_Line(1) = "@INI"
        ' Each entry is a label and a value separated by '>', between the @INI and @END_INI marker
        ' lines.
        X_Line(2) = "Nome File>" & X_Name_Bak & ".zip"
        ' Folder values end with a separator so a file name can be appended directly.
        X_Line(3) = "Applicazione >" & Application.StartupPath & IO.Path.DirectorySeparatorChar
        X_Line(4) = "Processo >WDay.exe"
        X_Line(5) = "Percorso >" & X_Per_Backup & "\"
        X_Line(6) = "Lingua   >" & Trim(Str(X_Lang_V))
        X_Line(7) = "Auto     >Y"
        X_Line(8) = "@END_INI >"

        Max_Line = 8

        sWrfile = System.IO.File.CreateText(X_Percorso)
        X_Max = Max_Line
        For indx = 0 To X_Max
            sWrfile.WriteLine(X_Line(indx))
        Next
        sWrfile.Close()
    End Sub

#End Region

    Private Sub tim_Prb_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Prb.Tick
        ' The bar moves one step per tick and the zip is made only on the 100th tick, so the bar
        ' shows elapsed ticks rather than zip progress.
        X_Tic = X_Tic + 1

        If X_Tic = 100 Then
            prb_Back.Visible = False
            tim_Prb.Enabled = False
            tim_Close.Enabled = True
            ' Esegui_Backup resets X_Tic to 0 and stops tim_Prb, so this block runs once and the
            ' bar value set below becomes 0.
            Esegui_Backup()
            lbl_Bak_Avv.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(170 + X_Lang_V))) & Chr(13) & Chr(13) & My.Resources.ResourceManager.GetString("String" & Trim(Str(283 + X_Lang_V)))
            btn_Op_exit.Enabled = True
        End If
        prb_Back.Value = X_Tic
    End Sub

    Private Sub tim_Close_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Close.Tick
        ' The decrement comes before the display, so from 10 the label shows 9 down to 0, and the
        ' tenth tick closes the form.
        X_Sec -= 1
        lbl_Bak_Avv.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(170 + X_Lang_V))) & (Chr(13) & Chr(13)) & My.Resources.ResourceManager.GetString("String" & Trim(Str(420 + X_Lang_V))) & " " & Trim(Str(X_Sec))
        If X_Sec = 0 Then
            tim_Close.Enabled = False
            ' Closing goes through the exit handler so that X_esci is set and FormClosing lets the
            ' close through.
            btn_Op_exit_Click(sender, e)
        End If
    End Sub

    Private Sub lbl_Path_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Path.MouseHover
        ' The tooltip text is set again on every hover, using the current language index.
        toolTip0.SetToolTip(lbl_Path, My.Resources.ResourceManager.GetString("String" & Trim(Str(399 + X_Lang_V))))
    End Sub

    Private Sub tim_AutStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_AutStart.Tick
        btn_Back_Click(sender, e)
        ' Disabled after the first tick so the automatic backup starts only once.
        tim_AutStart.Enabled = False
    End Sub

End Class
