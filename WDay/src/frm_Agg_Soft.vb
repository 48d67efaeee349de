#Region "IMPORT"
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Windows.Forms
Imports Ionic.Zip
Imports System.ComponentModel
Imports System.Drawing
Imports System.Net
#End Region

Public Class frm_Agg_Soft

#Region "DICHIARAZIONI"

    ' *** CONNESSA VARIABILI
    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<db-password>")       'Database Agenda
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<db-password>")  'Database Configurazioni

    ' *** GESTIONE FORM
    Dim X_Esci As Boolean               ' Var per gestione Form. TRUE Esci dal Form, FALSE Non Esci del Form.
    Dim X_Pos_X As Integer              ' Var per gestione mouse.  x
    Dim X_Pos_Y As Integer              ' Var per gestione mouse.  y
    Dim X_Form_Pos_X As Integer         ' Var per posizione form.  x
    Dim X_Form_Pos_Y As Integer         ' Var per posizione form.  y
    Dim X_Pos_Form_X As Integer         ' Var per posizione form.  width
    Dim X_Pos_Form_Y As Integer         ' Var per posizione form.  height

    ' *** GESTIONE FORM
    Dim X_Form_Num As Integer = 3         ' Numero Stringhe da Caricare
    Dim sSQL(15) As String                ' Array per Stringhe SQL
    Dim X_Name_Agg As String = ""         ' Var per gestione nome file su web connect.
    Dim X_File_Agg As String = ""         ' Var per gestione controllo file Agg. su web connect.
    Dim X_Tic As Integer = 10             ' Seconndi di timeout per uscita automatica.
    Dim X_Path_Sel As String = ""         ' Var per gestione percorso file zip x upload file e unzip
    Dim X_Per_Start As String             ' Var per percorso file EXE di aggiornamento.
    Private WithEvents X_Dow As New System.Net.WebClient   ' Client per download aggiornamento.

#End Region

#Region "MENU"

    Private Sub frm_Agg_Soft_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub
    Private Sub frm_Agg_Soft_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' *********************************************************
        ' Chiude il FORM con Protezione. Per chiudere il form con
        ' un messagio al posto di un click sulla X del form bisognera
        ' modificare la var X_Esci e assegnare True e fare un Me.Close.
        '
        ' I parametri sender e FormClosingEventArgs sono
        ' obbligatori solo per la chiusura del form.
        ' *********************************************************
        If X_Esci = True Then
        Else
            e.Cancel = True
        End If
    End Sub
    Private Sub frm_Agg_Soft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                ' Help in linea Agg automatico Software Wd
                If X_Lang_V = 0 Then
                    Apre_CHM("SoftwareAutomatico.htm", Me)
                Else
                    Apre_CHM("AutomaticSoftwareUpdate.htm", Me)
                End If
            Case Keys.F2
                btn_Chiudi_Click(sender, e)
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

#End Region

#Region "LOAD"

    Private Sub frm_Agg_Soft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Eventi Caricamento
        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)
        If X_Agg_Disp_S = True Then
            Assegna_Stringhe(1)
        Else
            Assegna_Stringhe(2)
            ' Carico timer per chiusura automatica
            tim_Close.Enabled = True
            lbl_1.Visible = True
            lbl_2.Visible = True
        End If
    End Sub
    Private Sub frm_Agg_Soft_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.LocationChanged

    End Sub
    Private Sub frm_Agg_Soft_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            ' Creo sfumatura di colore per lo sfondo.
            Dim brGradiant As Drawing2D.LinearGradientBrush
            Dim pt As New Point(0, 0)
            brGradiant = New Drawing2D.LinearGradientBrush(pt, New Point(0, Me.Height), Color.Yellow, Color.Red)
            e.Graphics.FillRectangle(brGradiant, 0, 0, Me.Width, Me.Height)
            brGradiant.Dispose()
        End If

    End Sub
    Private Sub frm_Agg_Soft_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        Invalidate()
    End Sub

    Private Sub btn_Chiudi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Chiudi.Click
        ' ********************************************************************************
        ' Solos se l'utente ha dichiarato l'interruzzione dell'aggiornamento allora
        ' posso uscire dal programma nel momento che chiude il FORM.
        ' ********************************************************************************
        ' Esce dal FORM
        X_Esci = True
        Me.Close()

    End Sub
    Private Sub btn_Esegui_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub btn_Download_Click(sender As System.Object, e As System.EventArgs) Handles btn_Download.Click
        btn_Download.Enabled = False
        Call Agg_Down(X_Agg_Str(1))
    End Sub
    Private Sub tim_Close_Tick(sender As System.Object, e As System.EventArgs) Handles tim_Close.Tick
        ' *** Tempo collegamento Internet
        X_Tic = X_Tic - 1
        lbl_2.Text = Str(X_Tic).Trim
        ' *** Chiudo form Trascorso TIC seconni
        If X_Tic = 0 Then
            ' *** Disabilito timer
            tim_Close.Enabled = False
            lbl_1.Visible = False
            lbl_2.Visible = False
            btn_Chiudi_Click(sender, e)
        End If
    End Sub

#End Region

#Region "PROCEDURE"

    Private Sub Assegna_Stringhe(X_Sc As Integer)
        ' *********************************************************************
        ' Caricamento Stringhe.
        ' *********************************************************************
        Dim Str_1 As String = ""
        Dim Str_2 As String = ""
        Dim Str_3 As String = ""
        Select Case X_Sc
            Case 1
                ' *** Caricamento STRINGHE
                Str_1 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(496 + X_Lang_V)))    ' Trovato un aggiornamento software.
                Str_2 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(186 + X_Lang_V)))    ' Vuoi scaricarlo e installarlo?
                Str_3 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(255 + X_Lang_V)))    ' Dopo l'aggiornamento il programma verrà chiuso.
                btn_Chiudi.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(184 + X_Lang_V))) ' Esci
            Case 2
                Str_1 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(569 + X_Lang_V)))    ' Non ci sono aggiornamenti per il programma.
                Str_2 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(420 + X_Lang_V)))    ' Tra 10 secondi verrà chiusa la finestra.
                btn_Chiudi.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(83 + X_Lang_V)))  ' Esci
        End Select
        ' Assegno stringhe
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(189 + X_Lang_V)))  ' Agg. Software
        lbl_Agg_Tit.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(189 + X_Lang_V))) ' Agg. Software
        lbl_Msg.Text = Str_1 + vbCr + Str_2 + vbCr + X_Ver_New_Soft + vbCr + Str_3
        ' Testo comandi
        btn_Vai.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(253 + X_Lang_V)))  ' Esegui
        btn_Man.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(583 + X_Lang_V)))  ' Manuale
    End Sub
    Public Sub Controllo_Soft_Vers()
        ' *********************************************************************
        ' Questa procedura legge dal server web il file con l'ultima versione
        ' pubblicata del software e la confronta con la versione attuale.
        ' *********************************************************************

        ' *** Carica le variabili per il download del file.
        X_Name_Agg = "Setup_agg_Wd.dat"
        ' *** Carica le variabili per la lettura file temp. genereale download online.
        Leggo_File_Agg_Soft()
        If X_error = True Then Exit Sub
        X_Ver_New_Soft = X_Agg_Str(1)
        ' *** Estrare la versione attuale del software.
        Dim Versione_Attuale = CStr(My.Application.Info.Version.Major) + "." + CStr(My.Application.Info.Version.Minor) + "." + CStr(My.Application.Info.Version.MinorRevision) + "." + CStr(My.Application.Info.Version.Build)
        ' *** Controllo le due versioni.
        If Versione_Attuale <> X_Agg_Str(1) Then
            ' Se trova un aggiornamento allora faccio visualizzare il FORM per avvertire l'utente
            Dim r As Boolean = False
            ' *** Recupero la versione attuale del software sotto forma di array.
            Dim strArr2() As String = Split(Versione_Attuale, ".")
            ' *** Recupero la versione pubblicata sul server sotto forma di array.
            Dim strArr() As String = Split(X_Agg_Str(1), ".")
            ' *** Controllo Major Release
            If CInt(strArr2(0)) < CInt(strArr(0)) Then
                r = True
            ElseIf CInt(strArr2(0)) = CInt(strArr(0)) Then
                ' *** Controllo Minor Release
                If CInt(strArr2(1)) < CInt(strArr(1)) Then
                    r = True
                ElseIf CInt(strArr2(1)) = CInt(strArr(1)) Then
                    ' *** Controllo Minor Rev Release
                    If CInt(strArr2(2)) < CInt(strArr(2)) Then
                        r = True
                    ElseIf CInt(strArr2(2)) = CInt(strArr(2)) Then
                        ' *** Controllo Build Release
                        If CInt(strArr2(3)) < CInt(strArr(3)) Then
                            r = True
                        End If
                    End If
                End If
            End If
            ' *** Costruisco il form con le varianti x SI e NO 
            If r = True Then
                ' Se sei trova un aggiornamento passo a TRUE la var per Visualizzare 
                ' il FORM per gestire il download.
                X_Agg_Disp_S = True
                ' *** Agisco sui comandi
                btn_Download.Visible = True
                btn_Vai.Visible = False
            Else
                ' *** Altrimenti visulizzo il form per dare dei avvisi che non c'e bisogno
                ' *** di mettere l'applicazione automatico.
                X_Agg_Disp_S = False
                ' *** Agisco sui comandi
                btn_Vai.Enabled = False
            End If
        End If

    End Sub
    Private Sub Leggo_File_Agg_Soft()
        ' *********************************************************************
        ' Questa procedura legge un file network attravero 
        ' un sito web su un server, che contine l'ultima versione
        ' pubblicata del software. Una volta che legge questo file le variaile
        ' X_Agg_Str(x) si riempie di stringhe ogni rigo del file contiene
        ' un stringa. Una volta che finisce di leggere il file le variabili
        ' si ritovata colme di informazioni che la prog usa.
        ' *********************************************************************
        ' Indice della riga letta dal file
        Dim i As Integer = 1
        X_error = False
        Dim xWeb As String = X_Web_Addr(17) + X_Name_Agg
        Try
            ' *** Trova il file sul server una volta trovato subito x il riconoscimento
            ' *** della versione del software rispetto a quella sul server.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(xWeb)
            Using response As System.Net.WebResponse = request.GetResponse()
                Dim dataStream As Stream = response.GetResponseStream()
                Using reader As New StreamReader(dataStream)
                    ' **** Leggo il FILE e carico variabili.
                    Dim responseFromServer As String = ""
                    Do While responseFromServer IsNot Nothing
                        responseFromServer = reader.ReadLine
                        X_Agg_Str(i) = responseFromServer
                        Application.DoEvents()
                        i = i + 1
                    Loop
                End Using
            End Using
        Catch ex As Exception
            lbl_Msg.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(252 + X_Lang_V))) + vbCr + My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(253 + X_Lang_V)))
            X_error = True
        End Try
    End Sub
    Private Sub Agg_Down(X_Sc As String)
        ' ********************************************************************
        ' Download dell'ultima verione del software nella cartella di download.
        ' ********************************************************************
        ' Decodifica nome file .ZIP contenente i files .EXE e .DAT dell'aggiornamento.
        X_Sc = Replace(X_Sc, ".", "-")
        X_Sc = "Set_Agg_" + X_Sc
        ' *** Costruisco il percorso completo del file .ZIP e il nome 
        ' *** del file .ZIP dell'aggiornamento.
        X_Per_Start = X_Per_Dow + "\" + X_Sc + ".exe"
        X_File_Agg = X_Sc + ".zip"
        X_Path_Sel = X_Per_Dow + "\" + X_File_Agg
        ' *** Esegue il download del file .ZIP dell'aggiornamento.
        Dim strAddress As String = X_Web_Addr(17) + X_File_Agg
        Dim xFile_A As String = strAddress
        Dim xFile_D As String = X_Path_Sel
        ' *** Costruisco il percorso di destinazzione.
        X_Path_Sel = xFile_D
        ' *** Dowload effettivo X_Dow
        X_Dow.DownloadFileAsync(New Uri(xFile_A), xFile_D)

    End Sub
    Private Sub X_Dow_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles X_Dow.DownloadProgressChanged
        Dim strStBT = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(533 + X_Lang_V)))
        Dim strStBT2 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(534 + X_Lang_V)))
        Dim strStBT3 = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(535 + X_Lang_V)))
        lbl_Msg.Text = String.Format(strStBT + " {0} B{3} " + strStBT2 + " {1} B{3} " + strStBT3 + " {2:N0}%", e.BytesReceived, e.TotalBytesToReceive, e.ProgressPercentage, Environment.NewLine)
    End Sub
    Private Sub X_Dow_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles X_Dow.DownloadFileCompleted
        ' ********************************************************************
        ' Aggiornato LBL_MSG con il termine del DOWNLOAD del file .ZIP del 
        ' aggiornamento che dovra essere esteso e installato.
        ' ********************************************************************
        ' Carico stringhe dal Resources.restx.
        Dim strS(5) As String
        strS(0) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(538 + X_Lang_V))) + vbCr + My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(260 + X_Lang_V)))         ' *** Download completato.
        strS(1) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(536 + X_Lang_V)))     ' *** Download annullato.
        strS(2) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(537 + X_Lang_V)))     ' *** DownLoad Fallito, 
        strS(3) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(248 + X_Lang_V)))     ' Chiudere la finestra ed eseguire lo stesso download manuale.
        strS(4) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(518 + X_Lang_V)))     ' Impossibile connettere al web.
        If e.Cancelled = True Then
            ' *** Download annullato.
            lbl_Msg.Text = strS(1) + vbCr + strS(3) + vbCr + strS(4)
            ' *** Agisco sui comandi
            btn_Download.Enabled = False
            btn_Vai.Enabled = False
            btn_Man.Visible = True
        Else
            If e.Error IsNot Nothing Then
                ' *** Download fallito.
                lbl_Msg.Text = strS(2) + vbCr + strS(3) + strS(4)
                ' *** Agisco sui comandi
                btn_Download.Enabled = True
                btn_Man.Visible = True
            Else
                ' *** Download completato.
                lbl_Msg.Text = strS(0)
                ' *** Agisco sui comandi
                btn_Download.Visible = False
                btn_Vai.Visible = True
            End If
        End If

    End Sub
    Private Sub Un_Zip_File()
        ' *****************************************************************************************
        ' Estrae il file .ZIP nella stessa cartella di download
        ' *****************************************************************************************
        ' *** Controllo se il file ZIP esiste
        X_error = False
        If My.Computer.FileSystem.FileExists(X_Path_Sel) = False Then
            X_error = True
            Exit Sub
        End If
        ' *** Estraggo il file .ZIP in locale.
        Try

            Using zip = ZipFile.Read(X_Path_Sel)
                zip.ExtractAll(X_Per_Dow, ExtractExistingFileAction.OverwriteSilently)
            End Using
        Catch ex As Exception
            X_error = True
        End Try
    End Sub
    Private Sub btn_Vai_Click(sender As System.Object, e As System.EventArgs) Handles btn_Vai.Click
        ' ********************************************************************
        ' Unzip del file scaricato per l'aggiornamento di release.
        ' ********************************************************************
        ' Procedo con l'estrazzione del file del setup aggiornamento
        Call Un_Zip_File()
        ' *** X_error = True se fallisce l'estrazzione.
        If X_error = True Then
            ' *** Visualizzo un messagio di errore
            lbl_Msg.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(532 + X_Lang_V)))   ' *** Impossibile eseguire l‘estrazione del file di aggiornamento, instaliare l'aggiornamento manuale.
        Else
            ' *** Se l'estrazzione riesci allora procediamo.
            Try
                ' *** Faccio partire il file EXE per l'aggiornamento platform.
                System.Diagnostics.Process.Start(X_Per_Start)
            Catch ex As Exception
                lbl_Msg.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(262 + X_Lang_V)))
                Exit Sub
            End Try
            ' *** Se il programma riesce a caricare il programa EXE di aggiornamento allora termino il 
            ' *** programa Wd.exe che gestisce l'agenda.
            X_Manual = False
            btn_Chiudi_Click(sender, e)
            X_Backup = False
            frm_Main.btn_Exi_Click(sender, e)
        End If

    End Sub
    Private Sub btn_Man_Click(sender As System.Object, e As System.EventArgs) Handles btn_Man.Click
        ' *********************************************************************
        ' Gestione FORM per caricamento FORM Agg. Man.
        ' *********************************************************************
        ' ****************************************************
        ' *** Nascondo form Main temporaneamente.
        frm_Main.Visible = False
        ' *** Nascondo form Soft
        Call btn_Chiudi_Click(sender, e)
        ' *** Gestione Form Gestione Periodo Stampa
        frm_Agg_Soft_Man.ShowDialog()
        ' *** visualizzo form Main temporaneamente.
        frm_Main.Visible = True
    End Sub

#End Region

End Class
