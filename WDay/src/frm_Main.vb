Imports System.Data.SqlServerCe.SqlCeConnection
Imports System.Data.SqlServerCe
Imports System.Data
Imports System.Drawing.Drawing2D

Public Class frm_Main

    ''' <summary>
    ''' con_W serves REG_USER, ELENCO_LOG, POS_FORM, OPTION_PROG, LOG_WD and ELENCO_FILE_HELP. con_D
    ''' serves IMPOSTAZIONI, WEB_ADDRESS, EMAIL_INDIR, ADDRESS_WEB and CONTEST_DATE. Each routine
    ''' opens its connection only when it is closed and closes it when done.
    ''' </summary>
    Private con_W As New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Private con_D As New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Private X_Esci As Boolean = False
    ''' <summary>
    ''' Selects the POS_FORM row used by Legge_Pos and Salva_Pos; handlers set it again after their
    ''' dialogs close.
    ''' </summary>
    Private X_Form_Num As Integer = 0

    Private X_Pos_Form_X As Integer
    Private X_Pos_Form_Y As Integer
    Private X_Form_Pos_X As Integer
    Private X_Form_Pos_Y As Integer

    Private cmd As SqlCeCommand
    Private myDA As SqlCeDataAdapter
    Private myDataSet As DataSet

    Private cmd_G As SqlCeCommand
    Private myDA_G As SqlCeDataAdapter
    Private myDataSet_G As DataSet

    Private sSQL(20) As String
    Private X_Dat_Tim(3) As String
    Private X_Cerc_Key As String

    ''' <summary>
    ''' 0 is disarmed; 1 means Ctrl+D armed the first-use reset, until tim_Azz clears it.
    ''' </summary>
    Private X_Azz As Integer = 0

    ''' <summary>
    ''' The position is saved first, while con_W can still be opened. The backup dialog also runs
    ''' before both connections are disposed.
    ''' </summary>
    Private Sub frm_Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        If X_Backup = True Then frm_Backup.ShowDialog()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only btn_Exi_Click and the Esci menu item set X_Esci, so closing from the title bar or
        ' with Alt+F4 is cancelled here; a Windows shutdown is let through.
        If X_Esci = False AndAlso e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' KeyPreview is set on the form, so these keys arrive even while a button has focus.
    ''' </summary>
    Private Sub frm_Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Each case value here is a key code And-ed with a Boolean. True converts to -1 and
            ' keeps the key code; False gives zero. So Ctrl+F1 matches this case, and a plain F1
            ' yields zero here and falls through to the unmodified F1 case below.
            Case Keys.F1 And e.Control ' Aiuto esteso al CHM
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1 ' Aiuto
                If X_Lang_V = 0 Then
                    Apre_CHM("FinestraPrincipale.htm", Me)
                Else
                    Apre_CHM("MainWindow.htm", Me)
                End If
            ' F2 exits like the Exit button. F3 to F9 and Escape do nothing here.
            Case Keys.F2
                btn_Exi_Click(sender, e)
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
            ' The same pattern gives Keys.D only when Alt and Shift are both down. This case comes
            ' before the Ctrl+D case, so it also wins when Ctrl is held. It wipes the tables,
            ' clears X_Backup so the close skips the backup dialog, then exits.
            Case Keys.D And (e.Alt And e.Shift) ' chiusura senza back-up
                Azzera_Tabelle()
                X_Backup = False
                Application.DoEvents()
                btn_Exi_Click(sender, e)
            ' Ctrl+D only arms the first-use reset. X_Azz goes to 1, and tim_Azz sets it back to 0
            ' after 5000 ms, so Alt+Shift+C must follow within about five seconds.
            Case Keys.D And e.Control 'Ripristino DataBse
                If X_Azz = 0 Then X_Azz = 1
                tim_Azz.Enabled = True
            Case Keys.Escape
                Exit Sub
            ' The path reset runs only while armed. Controllo_Dir runs either way; with the four
            ' paths blanked, it rebuilds them under Documents and saves them again.
            Case Keys.C And (e.Alt And e.Shift) 'Azzeramento Primo uso
                If X_Azz <> 0 Then
                    X_Azz = 0
                    Crea_sSQL(9)
                    cmd = New SqlCeCommand(sSQL(9), con_W)
                    If con_W.State = ConnectionState.Closed Then con_W.Open()
                    cmd.ExecuteNonQuery()
                    con_W.Close()
                    X_Per_Log = ""
                    X_Per_Backup = ""
                    X_Per_Export = ""
                    X_Per_Dow = ""
                End If
                Controllo_Dir()
        End Select
    End Sub

    Private Sub frm_Main_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        X_Form_name = Me.Name
        tim_Clock.Enabled = True
        Controllo_Dir()
        Carica_Option()
        Legge_Pos()
        Legge_First()
        ' With no registered call, registration is shown. If X_First is still set afterwards, End
        ' stops the application before anything else loads.
        If X_First = True Then
            frm_Regist.ShowDialog()
            If X_First = True Then
                End
            Else
                frm_Init.ShowDialog()
            End If
        Else
            frm_Init.ShowDialog()
        End If
        Carica_Impostazioni()
        Carica_Web()
        Carica_Email()
        Controllo_Dir_Aggiorn()

        Assegna_Stringhe()
        Legge_Log_Uso()
        Legge_Abbin()
        Controllo_Log()

        Internet_Test()
        If X_Internet = True Then
            tst_Inter.Image = My.Resources.Ok_Int_01
            frm_Wd_Log.tst_Internet.Image = My.Resources.Ok_Int_01
            Agg_Control()
        Else
            tst_Inter.Image = My.Resources.No_Int_01
            frm_Wd_Log.tst_Internet.Image = My.Resources.No_Int_01
            tim_Agg.Enabled = False
        End If
        Carica_Help()
    End Sub

    Private Sub frm_Main_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub

    Private Sub frm_Main_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient Then
            Using X_Brush As New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Cyan, Color.DarkBlue)
                e.Graphics.FillRectangle(X_Brush, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Invalidate makes Paint redraw the gradient over the whole new size.
    ''' </summary>
    Private Sub frm_Main_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Invalidate()
    End Sub

    Public Sub btn_Exi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exi.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub tim_Clock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Clock.Tick
        Data_Time_Utc()
        tst_Time.Text = X_Dat_Utc & " " & X_Time_Utc
        frm_Wd_Log.sts_Time.Text = X_Dat_Utc & " " & X_Time_Utc
        frm_Wd_Log.lbl_Data.Text = X_Dat_Utc & " " & X_Time_Utc
        frm_Backup.lbl_Tim.Text = X_Dat_Utc & " " & X_Time_Utc
        ' Controllo disponibilità aggiornamenti applicazione
        If X_Time_Utc.Substring(3, 5) = "05:00" Then
            If X_Internet = True Then frm_Agg_Soft.Controllo_Soft_Vers()
            If X_Agg_Disp_S = True Then tim_Soft.Enabled = True
        End If
        If X_Time_Utc.Substring(3, 5) = "35:00" Then
            If X_Internet = True Then frm_Agg_Soft.Controllo_Soft_Vers()
            If X_Agg_Disp_S = True Then tim_Soft.Enabled = True
        End If
        ' Verifica intervento aggiornamento dati importanti 
        If X_Time_Utc.Substring(3, 5) = "00:00" Then
            If X_Internet = True Then frm_Aggior_Auto.Controllo_Aggiorn()
            If X_Agg_Disp_D = True Or X_Agg_Disp_L = True Then tim_Agg.Enabled = True
        End If
        If X_Time_Utc.Substring(3, 5) = "15:00" Then
            If X_Internet = True Then frm_Aggior_Auto.Controllo_Aggiorn()
            If X_Agg_Disp_D = True Or X_Agg_Disp_L = True Then tim_Agg.Enabled = True
        End If
        If X_Time_Utc.Substring(3, 5) = "30:00" Then
            If X_Internet = True Then frm_Aggior_Auto.Controllo_Aggiorn()
            If X_Agg_Disp_D = True Or X_Agg_Disp_L = True Then tim_Agg.Enabled = True
        End If
        If X_Time_Utc.Substring(3, 5) = "45:00" Then
            If X_Internet = True Then frm_Aggior_Auto.Controllo_Aggiorn()
            If X_Agg_Disp_D = True Or X_Agg_Disp_L = True Then tim_Agg.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The main form is hidden while the modal dialog runs and shown again after it closes.
    ''' </summary>
    Public Sub btn_Apri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apri.Click
        Me.Visible = False
        frm_Wd_Log.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Controllo_Log runs after dialogs that can add or remove logs, so the buttons match the
    ''' current count.
    ''' </summary>
    Private Sub btn_Crea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crea.Click
        Me.Visible = False
        frm_Crea_Log.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
        Controllo_Log()
    End Sub

    Private Sub btn_Gest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Gest.Click
        Me.Visible = False
        frm_Gestio_Log.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
        Conta_Log()
        Controllo_Log()
    End Sub

    ''' <summary>
    ''' Sending needs a log in use.
    ''' </summary>
    Private Sub btn_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Send.Click
        If X_N_Log_Use = 0 Then Exit Sub
        Me.Visible = False
        frm_Send_Ftp.ShowDialog()
        Me.Visible = True
        X_Form_Num = 0
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub ApriLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApriLogToolStripMenuItem.Click
        btn_Apri_Click(sender, e)
    End Sub

    Private Sub CreaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreaLogToolStripMenuItem.Click
        btn_Crea_Click(sender, e)
    End Sub

    Private Sub GestioneLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneLogToolStripMenuItem.Click
        btn_Gest_Click(sender, e)
    End Sub

    Private Sub InviaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InviaLogToolStripMenuItem.Click
        btn_Send_Click(sender, e)
    End Sub

    Private Sub EsportaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsportaLogToolStripMenuItem.Click
        Me.Visible = False
        frm_Export.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    Private Sub ImportaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportaLogToolStripMenuItem.Click
        Me.Visible = False
        frm_Import_Log.ShowDialog()
        X_Form_Num = 0
        Controllo_Log()
        Me.Visible = True
    End Sub

    Private Sub GestioneAbbinamentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneAbbinamentiToolStripMenuItem.Click
        ' Pairings are managed only in multilog mode.
        If X_Multilog = False Then Exit Sub
        Me.Visible = False
        frm_Gest_Mult_Log.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    Private Sub ModificaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaLogToolStripMenuItem.Click
        Me.Visible = False
        ' The dialog gets the log id through its label. The in-use log is read again afterwards,
        ' since the dialog may have changed it.
        frm_Log_Modif.lbl_Id_Log.Text = X_Id_Log_Use
        frm_Log_Modif.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
        Legge_Log_Uso()
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Me.Visible = False
        ' X_Back_Man is set only while the manual backup dialog is open.
        X_Back_Man = True
        frm_Backup.ShowDialog()
        X_Back_Man = False
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' AT_Restore.EXE is started by a relative name. This application then closes with X_Backup
    ''' cleared, so the close does not open the backup dialog.
    ''' </summary>
    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        System.Diagnostics.Process.Start("AT_Restore.EXE")
        X_Backup = False
        btn_Exi_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Update data is read again and the labels reassigned, since the title shows X_Agg_Num.
    ''' </summary>
    Private Sub AutomaticiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomaticiToolStripMenuItem.Click
        frm_Aggior_Auto.ShowDialog()
        frm_Init.Legge_Aggior()
        Assegna_Stringhe()
        X_Form_Num = 0
    End Sub

    Private Sub ManualiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualiToolStripMenuItem.Click
        frm_Agg_Man.ShowDialog()
        frm_Init.Legge_Aggior()
        Assegna_Stringhe()
        X_Form_Num = 0
    End Sub

    Private Sub VersioneSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersioneSoftwareToolStripMenuItem.Click
        frm_Agg_Soft.Controllo_Soft_Vers()
        frm_Agg_Soft.ShowDialog()
        X_Form_Num = 0
    End Sub

    Private Sub SoftwareManualeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareManualeToolStripMenuItem.Click
        X_Manual = True
        frm_Agg_Soft_Man.ShowDialog()
        X_Form_Num = 0
    End Sub

    Private Sub UtenteRegistratoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtenteRegistratoToolStripMenuItem.Click
        Me.Visible = False
        X_Anag = 1
        frm_Ana_U_L.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    Private Sub IntestatarioLogInUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntestatarioLogInUsoToolStripMenuItem.Click
        Me.Visible = False
        X_Anag = 2
        frm_Ana_U_L.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    Private Sub InserimentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoToolStripMenuItem.Click
        Me.Visible = False
        ' X_Insert and X_Modif choose the mode of the shared dialog and are cleared after it
        ' closes.
        X_Insert = True
        frm_Anag_Mod_Ins.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
        X_Insert = False
    End Sub

    Private Sub ModificheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificheToolStripMenuItem.Click
        Me.Visible = False
        X_Modif = True
        frm_Anag_Mod_Ins.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
        X_Modif = False
    End Sub

    Private Sub PartecipantiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartecipantiToolStripMenuItem.Click
        Me.Visible = False
        frm_Partecip.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    Private Sub ElencoCountryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElencoCountryToolStripMenuItem.Click
        Me.Visible = False
        frm_Elenco_Country.ShowDialog()
        X_Form_Num = 0
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Options can change language, gradient and paths, hence reload, repaint and relabel.
    ''' </summary>
    Private Sub OpzioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzioniToolStripMenuItem.Click
        Me.Visible = False
        frm_New_Opt.ShowDialog()
        X_Form_Num = 0
        Carica_Option()
        Me.Refresh()
        Assegna_Stringhe()

        Me.Visible = True
    End Sub

    Private Sub Audio_Mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Audio_Mst.Click
        frm_Volume.ShowDialog()
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        X_Form_Num = 0
    End Sub

    Private Sub Stampe_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stampe_mst.Click

    End Sub

    Private Sub Print_Log_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Log_mst.Click
        Me.Visible = False
        frm_Print.ShowDialog()
        Me.Visible = True
        X_Form_Num = 0
    End Sub

    Private Sub HelpOnlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnlineToolStripMenuItem.Click
        X_Form_Num = 0
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        If X_Lang_V = 0 Then
            Apre_CHM("Introduzione.htm", Me)
        Else
            Apre_CHM("Introduction.htm", Me)
        End If
    End Sub

    Private Sub InfoProgrammaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoProgrammaToolStripMenuItem.Click
        Me.Visible = False
        frm_Init.ShowDialog()
        Me.Visible = True
        X_Form_Num = 0
    End Sub

    Private Sub InfoPCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoPCToolStripMenuItem.Click
        Me.Visible = False
        frm_Info_Pc.ShowDialog()
        Me.Visible = True
        X_Form_Num = 0
    End Sub

    ''' <summary>
    ''' Each case fills the sSQL slot with the same number. KeyLog and FormName go in as parameters,
    ''' and the other values are joined straight into the text. TIPO_CONTEST, CONT_TIPE and
    ''' CONTEST_TIPO are all filtered on the same value 3, so these filters must change together.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_c As Integer)
        Select Case X_c
            Case 0 ' Verifica b_dati utente
                sSQL(0) = "SELECT * FROM REG_USER"
            Case 1 ' Verifica data 
                sSQL(1) = "SELECT COUNT(*) AS X_N_log FROM ELENCO_LOG "
                sSQL(1) = sSQL(1) & "WHERE TIPO_CONTEST = 3 "
                sSQL(1) = sSQL(1) & "AND CALL_LOG <> '1AT0' "
                sSQL(1) = sSQL(1) & "AND LOG_ANNUL = 'N' "
                sSQL(1) = sSQL(1) & "AND YEAR_LOG = " & X_Year_Utc
            Case 2
                sSQL(2) = "SELECT * FROM IMPOSTAZIONI "
            Case 3
                sSQL(3) = "SELECT * FROM ELENCO_FILE_HELP "
                sSQL(3) = sSQL(3) & "WHERE TIPO_CONTEST = 3 "

            Case 4
                sSQL(4) = "SELECT * FROM WEB_ADDRESS "
            Case 5
                sSQL(5) = "SELECT * FROM EMAIL_INDIR "
            Case 6 ' Tipo Contest
                sSQL(6) = "SELECT * FROM ELENCO_LOG WHERE KEY_LOG = @KeyLog AND YEAR_LOG = @YearLog"
            Case 7 'Link WEB
                sSQL(7) = "SELECT * FROM ADDRESS_WEB WHERE CONT_TIPE = 3 "
            Case 8
                sSQL(8) = "SELECT COUNT(*) AS  X_Conta FROM ELENCO_LOG "
                sSQL(8) = sSQL(8) & "WHERE TIPO_CONTEST =  3 "
                sSQL(8) = sSQL(8) & "AND YEAR_LOG = " & X_Anno_Use & " "
            Case 9
                ' Blanking the four paths makes Controllo_Dir rebuild them as defaults.
                sSQL(9) = "UPDATE OPTION_PROG SET PER_LOG = '', PER_BACKUP = '', PER_EXPORT = '',PER_DOW = '' "
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & ", "
                sSQL(11) = sSQL(11) & "FORM_NAME = @FormName "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
            Case 12
                sSQL(12) = "SELECT * FROM ELENCO_LOG WHERE LOG_USE = 'Y' "
            Case 13
                sSQL(13) = "SELECT * FROM CONTEST_DATE "
            Case 14
                sSQL(14) = "UPDATE ELENCO_LOG SET YEAR_LOG = " & X_Year_Utc & " WHERE LOG_NUM = 0"

        End Select
    End Sub

    Public Sub Assegna_Stringhe()

        ' Resource keys are "String" plus a base index plus the language offset in X_Lang_V (0,
        ' 1000, 2000 or 3000). Str puts a leading space before positive numbers, hence Trim: with
        ' X_Lang_V = 1000, Str(42 + 1000) is " 1042" and the key is "String1042". A language needs
        ' a string at every base index plus its offset. The title also shows X_Agg_Num, so update
        ' handlers call this again.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(42 + X_Lang_V))) & " Ver. " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision & "." & My.Application.Info.Version.Build & " - " & X_Agg_Num
        lbl_Title.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(42 + X_Lang_V))) & " " & Trim(X_Year_Utc)
        btn_Apri.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(303 + X_Lang_V)))
        btn_Crea.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(220 + X_Lang_V)))
        btn_Gest.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(162 + X_Lang_V)))
        btn_Send.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(128 + X_Lang_V)))
        btn_Exi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        EsciToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
        ApriLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(303 + X_Lang_V)))
        CreaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(220 + X_Lang_V)))
        GestioneLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(162 + X_Lang_V)))
        InviaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(128 + X_Lang_V)))
        ModificaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(208 + X_Lang_V)))
        EsportaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(182 + X_Lang_V)))
        ImportaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(305 + X_Lang_V)))
        GestioneAbbinamentiToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(298 + X_Lang_V)))
        Utility_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(301 + X_Lang_V)))
        AggiornamentiToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(145 + X_Lang_V)))
        AutomaticiToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(372 + X_Lang_V)))
        ManualiToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(373 + X_Lang_V)))
        VersioneSoftwareToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(374 + X_Lang_V)))
        SoftwareManualeToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(528 + X_Lang_V)))
        AnagraficheToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(309 + X_Lang_V)))
        UtenteRegistratoToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(296 + X_Lang_V)))
        IntestatarioLogInUsoToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(375 + X_Lang_V)))
        InserimentoToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))
        ModificheToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(316 + X_Lang_V)))
        PartecipantiToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(377 + X_Lang_V)))
        ElencoCountryToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(378 + X_Lang_V)))
        Impostazioni_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(379 + X_Lang_V)))
        OpzioniToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(211 + X_Lang_V)))
        Stampe_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(308 + X_Lang_V)))
        HelpToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(190 + X_Lang_V)))
        RegolamentoToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(401 + X_Lang_V))) & " WD"
        Reg_Gen_AT_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(431 + X_Lang_V)))
        LinguaggioToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(322 + X_Lang_V)))
        Italiano_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(323 + X_Lang_V)))
        Inglese_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(324 + X_Lang_V)))
        Francese_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(325 + X_Lang_V)))
        Spagnolo_mst.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(326 + X_Lang_V)))
        CopiaLogToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(561 + X_Lang_V)))
        IndirizziUtiliToolStripMenuItem.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(577 + X_Lang_V)))

        tst_Copy.Text = My.Application.Info.Copyright
        ' X_first_Call and X_First_Oper come from Legge_First, which must have run before this.
        tst_Space3.Text = "User: " & X_first_Call & " " & X_First_Oper
    End Sub

    ''' <summary>
    ''' The last IMPOSTAZIONI row wins, and a null value makes CInt throw.
    ''' </summary>
    Private Sub Carica_Impostazioni()
        Crea_sSQL(2)
        cmd = New SqlCeCommand(sSQL(2), con_D)
        Dim X_Reader As SqlCeDataReader
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_Impos(0) = CInt(X_Reader("MAX_PREFIX").ToString())
            X_Impos(1) = CInt(X_Reader("MAX_UNI_AT").ToString())
            X_Impos(2) = CInt(X_Reader("MAX_UNI_ONOR").ToString())
            X_Impos(3) = CInt(X_Reader("MAX_UNI_NO_AT").ToString())
        Loop
        con_D.Close()
    End Sub

    Public Sub Carica_Option()
        frm_New_Opt.Carica_Dati()
    End Sub

    Public Sub Legge_First()
        Dim X_Reader As SqlCeDataReader
        X_First = False
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_first_Call = X_Reader("CALL").ToString()
            X_First_Oper = X_Reader("OPER").ToString()
            X_First_Email = X_Reader("EMAIL").ToString()
        Loop
        con_W.Close()
        ' With no REG_USER row, X_first_Call keeps its earlier value. Nothing or empty counts as
        ' first use.
        If X_first_Call = "" Or X_first_Call Is Nothing Then X_First = True
    End Sub

    ''' <summary>
    ''' Reads the POS_FORM row for the current X_Form_Num, which is 0 at start-up. With no row, the
    ''' position fields keep their values (0 at first start) and the form goes to the top-left
    ''' corner. Setting Location fires LocationChanged, which copies the position into the fields
    ''' Salva_Pos writes back.
    ''' </summary>
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        Dim X_Reader As SqlCeDataReader
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_Form_Pos_X = CInt(X_Reader("POS_X").ToString())
            X_Form_Pos_Y = CInt(X_Reader("POS_Y").ToString())
        Loop
        con_W.Close()
        Me.Location = New System.Drawing.Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    ''' <summary>
    ''' The row updated is picked by X_Form_Num and CONTEST_TIPO = 3. With no matching row, nothing
    ''' is written.
    ''' </summary>
    Private Sub Salva_Pos()
        Crea_sSQL(11)
        cmd = New SQLceCommand(sSQL(11), con_W)
        cmd.Parameters.AddWithValue("@FormName", Me.Name)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Flags are cleared first so results left by an earlier check cannot arm the timers. Data
    ''' updates are checked before software.
    ''' </summary>
    Private Sub Agg_Control()
        X_Agg_Disp_D = False
        X_Agg_Disp_L = False
        X_Agg_Disp_S = False
        frm_Aggior_Auto.Controllo_Aggiorn()
        If X_Agg_Disp_D = True Then tim_Agg.Enabled = True
        If X_Agg_Disp_L = True Then tim_Agg.Enabled = True
        frm_Agg_Soft.Controllo_Soft_Vers()
        If X_Agg_Disp_S = True Then tim_Soft.Enabled = True
    End Sub
    ''' <summary>
    ''' User data is wiped by four separate statements with no transaction, so if one throws, the
    ''' earlier ones stay applied. Blanking REG_USER.CALL makes Legge_First set X_First on the next
    ''' start, which sends the user through registration again.
    ''' </summary>
    Private Sub Azzera_Tabelle()
        Dim X_Sql_Azz(3) As String

        X_Sql_Azz(0) = "DELETE ELENCO_LOG WHERE LOG_NUM > 0"
        X_Sql_Azz(1) = "UPDATE REG_USER SET CALL = '',OPER = '',DAT_REG = '0',CLUB = '',PREFIX = 0,UNIT = 0, EMAIL = '' "
        X_Sql_Azz(2) = "UPDATE OPTION_PROG SET PER_LOG = '', PER_BACKUP = '', PER_EXPORT = '',PER_DOW = '',LANGUAGE = 0"
        ' Only LOG_WD rows for the year of the log in use are deleted; other years stay.
        X_Sql_Azz(3) = "DELETE LOG_WD WHERE ANNO_LOG = " & X_Anno_Use

        cmd = New SqlCeCommand(X_Sql_Azz(0), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()

        cmd = New SqlCeCommand(X_Sql_Azz(1), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()

        cmd = New SqlCeCommand(X_Sql_Azz(2), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()

        cmd = New SqlCeCommand(X_Sql_Azz(3), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()

        con_W.Close()

    End Sub

    ''' <summary>
    ''' A downloaded Agg_Soft.exe replaces the one in the startup folder only if one is already
    ''' there. The old copy goes to Old_Ver under a name built from X_Dat_Ucod. The download is
    ''' deleted only after both copies succeed. Any exception is ignored and leaves the files as
    ''' they were at the failing step.
    ''' </summary>
    Private Sub Controllo_Dir_Aggiorn()
        Dim X_Dir_Dow_Agg As String = X_Per_Dow & "\Agg_Soft.exe"
        Dim X_Dir_Dow_Old As String
        Dim X_Name_Old_Old As String

        X_Dir_Dow_Old = Application.StartupPath & "\Old_Ver\"
        X_Name_Old_Old = "Agg_Soft" & X_Dat_Ucod & ".old"
        Try
            If System.IO.File.Exists(X_Dir_Dow_Agg) Then
                If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Agg_Soft.exe") Then
                    My.Computer.FileSystem.CopyFile(Application.StartupPath & "\Agg_Soft.exe", X_Dir_Dow_Old & X_Name_Old_Old, True)
                    My.Computer.FileSystem.CopyFile(X_Dir_Dow_Agg, Application.StartupPath & "\Agg_Soft.exe", True)
                    My.Computer.FileSystem.DeleteFile(X_Dir_Dow_Agg)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each empty path gets a default under Documents and is saved through frm_New_Opt before its
    ''' folder is created. Any failure shows frm_Avvisi and skips the remaining paths.
    ''' </summary>
    Public Sub Controllo_Dir()
        Dim X_Gen_Path As String
        Dim X_Sub_Path(3) As String
        Dim X_Dir_Dow_Gen_Agg As String

        X_Gen_Path = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        X_Sub_Path(0) = "\JalvaLix\W_Day\Logs"
        X_Sub_Path(1) = "\JalvaLix\W_Day\Export"
        X_Sub_Path(2) = "\JalvaLix\W_Day\Backup"
        X_Sub_Path(3) = "\JalvaLix\W_Day\Download"
        Try
            If X_Per_Log = "" Then
                X_Per_Log = X_Gen_Path & X_Sub_Path(0)
                frm_New_Opt.txt_Log.Text = X_Per_Log
                frm_New_Opt.Save_Perc()
            End If
            If System.IO.Directory.Exists(X_Per_Log) = False Then
                My.Computer.FileSystem.CreateDirectory(X_Per_Log)
            End If
            If X_Per_Backup = "" Then
                X_Per_Backup = X_Gen_Path & X_Sub_Path(2)
                frm_New_Opt.txt_Back.Text = X_Per_Backup
                frm_New_Opt.Save_Perc()
            End If
            If System.IO.Directory.Exists(X_Per_Backup) = False Then
                My.Computer.FileSystem.CreateDirectory(X_Per_Backup)
            End If
            If X_Per_Export = "" Then
                X_Per_Export = X_Gen_Path & X_Sub_Path(1)
                frm_New_Opt.txt_Export.Text = X_Per_Export
                frm_New_Opt.Save_Perc()
            End If
            If System.IO.Directory.Exists(X_Per_Export) = False Then
                My.Computer.FileSystem.CreateDirectory(X_Per_Export)
            End If
            If X_Per_Dow = "" Then
                X_Per_Dow = X_Gen_Path & X_Sub_Path(3)
                frm_New_Opt.txt_Down.Text = X_Per_Dow
                frm_New_Opt.Save_Perc()
            End If
            If System.IO.Directory.Exists(X_Per_Dow) = False Then
                My.Computer.FileSystem.CreateDirectory(X_Per_Dow)
            End If
        Catch ex As Exception
            frm_Avvisi.ShowDialog()
        End Try

        ' Agg_Soft_Gen.exe is taken from the default Documents download folder, whatever X_Per_Dow
        ' holds, and is deleted there once copied.
        X_Dir_Dow_Gen_Agg = X_Gen_Path & X_Sub_Path(3) & "\Agg_Soft_Gen.exe"
        Try
            If System.IO.File.Exists(X_Dir_Dow_Gen_Agg) = True Then
                My.Computer.FileSystem.CopyFile(X_Gen_Path & X_Sub_Path(3) & "\Agg_Soft_Gen.exe", Application.StartupPath & "\Agg_Soft_Gen.exe", True)
                My.Computer.FileSystem.DeleteFile(X_Gen_Path & X_Sub_Path(3) & "\Agg_Soft_Gen.exe")
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Controllo_Log()
        Dim X_Reader As SqlCeDataReader
        Dim X_N_Log As Integer
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_N_Log = CInt(X_Reader("X_N_log").ToString())
        Loop
        con_W.Close()
        ' When no log counts (TIPO_CONTEST 3, not '1AT0', not cancelled, current UTC year), only
        ' creation stays available. Open, manage, send, export and backup are all switched off.
        ' COUNT returns one row, so X_N_Log is set on every call.
        If X_N_Log < 1 Then
            X_New_Log = True
            btn_Gest.Enabled = False
            btn_Apri.Enabled = False
            btn_Send.Enabled = False
            ApriLogToolStripMenuItem.Enabled = False
            GestioneLogToolStripMenuItem.Enabled = False
            InviaLogToolStripMenuItem.Enabled = False
            EsportaLogToolStripMenuItem.Enabled = False
            BackupToolStripMenuItem.Enabled = False
        Else
            X_New_Log = False
            btn_Gest.Enabled = True
            btn_Apri.Enabled = True
            btn_Send.Enabled = True
            ApriLogToolStripMenuItem.Enabled = True
            GestioneLogToolStripMenuItem.Enabled = True
            InviaLogToolStripMenuItem.Enabled = True
            EsportaLogToolStripMenuItem.Enabled = True
            BackupToolStripMenuItem.Enabled = True
        End If
        ' Runs on every check and stamps the current UTC year on the LOG_NUM 0 row, the one row of
        ' ELENCO_LOG that Azzera_Tabelle keeps.
        Crea_sSQL(14)
        cmd = New SQLceCommand(sSQL(14), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
        con_W.Close()

    End Sub

    Public Sub Conta_Log()
        Dim X_Reader As SqlCeDataReader
        Crea_sSQL(8)
        cmd = New SqlCeCommand(sSQL(8), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
        Loop
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Slot 0 is cleared but not filled. The _IN_ columns go to slot 1 and the _OUT_ columns to
    ''' slot 2.
    ''' </summary>
    Private Sub Legge_Date_Wd()
        Dim X_Reader As SqlCeDataReader
        For i As Integer = 0 To 2
            X_Date_Contest(i) = ""
            X_Time_Contest(i) = ""
        Next
        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_Date_Contest(1) = X_Reader("DAT_COD_IN_WD").ToString()
            X_Time_Contest(1) = X_Reader("TIM_COD_IN_WD").ToString()
            X_Date_Contest(2) = X_Reader("DAT_COD_OUT_WD").ToString()
            X_Time_Contest(2) = X_Reader("TIM_COD_OUT_WD").ToString()
        Loop
        con_D.Close()

    End Sub

    ''' <summary>
    ''' Works only in multilog mode; otherwise all three key assignments stay 0. Each key keeps the
    ''' ID_LOG of the last matching row, or 0 when there is none.
    ''' </summary>
    Public Sub Legge_Abbin()
        Dim X_Reader As SqlCeDataReader

        X_Key_F10 = 0
        X_Key_F11 = 0
        X_Key_F12 = 0
        If X_Multilog = True Then
            For i As Integer = 0 To 2
                Select Case i
                    Case 0
                        X_Cerc_Key = "F10"
                    Case 1
                        X_Cerc_Key = "F11"
                    Case 2
                        X_Cerc_Key = "F12"
                End Select
                Crea_sSQL(6)
                cmd = New SqlCeCommand(sSQL(6), con_W)
                cmd.Parameters.AddWithValue("@KeyLog", X_Cerc_Key)
                cmd.Parameters.AddWithValue("@YearLog", X_Anno_Use)
                If con_W.State = ConnectionState.Closed Then con_W.Open()
                X_Reader = cmd.ExecuteReader()
                Do While (X_Reader.Read())
                    Select Case i
                        Case 0
                            X_Key_F10 = CInt(X_Reader("ID_LOG").ToString())
                        Case 1
                            X_Key_F11 = CInt(X_Reader("ID_LOG").ToString())
                        Case 2
                            X_Key_F12 = CInt(X_Reader("ID_LOG").ToString())
                    End Select
                Loop
                con_W.Close()
            Next
        End If


    End Sub

    Public Sub Legge_Log_Uso()
        Dim X_Reader As SqlCeDataReader
        Crea_sSQL(12)
        cmd = New SqlCeCommand(sSQL(12), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Try
            ' Every row with LOG_USE = 'Y' overwrites the globals, so with several rows the last one
            ' read wins. With none, the globals keep their earlier values. CInt of an empty string
            ' throws, so the numeric columns read here must not be null.
            Do While (X_Reader.Read())
                X_N_Log_Use = CInt(X_Reader("LOG_NUM").ToString())
                X_Call_Use = X_Reader("CALL_LOG").ToString()
                X_Name_Use = X_Reader("OPER_LOG").ToString()
                X_Anno_Use = CInt(X_Reader("YEAR_LOG").ToString())
                X_Email_Use = X_Reader("EMAIL").ToString()
                X_Log_Prog = CInt(X_Reader("PROG_LOG").ToString())
                X_Log_Cart = X_Reader("CART_LOG").ToString()
                X_Log_abb_Key = X_Reader("KEY_LOG").ToString()
                X_Log_Name_Use = X_Reader("NAME_LOG").ToString()
                X_Score = X_Reader("SCORE").ToString()
                X_Prov_Res_Use = X_Reader("PV_RES_SIG").ToString()
                X_Reg_Rtx_Use = X_Reader("REG_RTX_SIG").ToString()
                X_Prov_Rtx_Use = X_Reader("PV_RTX_SIG").ToString()
                X_Pref_Use = CInt(X_Reader("PREFIX_RTX").ToString())
                ' The CInt round trip normalises the text, so "07" is stored as "7".
                X_Pref_Res = CStr(CInt(X_Reader("PREFIX_RES").ToString()))
                X_Club_Use = X_Reader("CLUB_LOG").ToString()
                X_Unit_Use = CInt(X_Reader("UNIT_LOG").ToString())
                X_Gen_Use = X_Reader("LOG_WD_YL_HUN").ToString()
                X_Country_Res = X_Reader("COUNTRY_RES").ToString()
                X_Country_use = X_Reader("COUNTRY_RTX").ToString()
                If X_Reader("LOG_STROKE").ToString() = "Y" Then
                    X_Stroke = True
                Else
                    X_Stroke = False
                End If
                X_Send = X_Reader("SEND_LOG").ToString()
                X_Send_Volt = X_Reader("NUM_SEND").ToString()
                X_Check = X_Reader("CHL").ToString()
                X_Tip_Log_Use = X_Reader("TIPO_LOG").ToString()
                X_Id_Log_Use = CInt(X_Reader("ID_LOG").ToString())

            Loop
        Finally
            X_Reader.Close()
            cmd.Dispose()
            con_W.Close()
        End Try
        ' Any CART_LOG value other than "N", including an empty one left when no log is in use, is
        ' rewritten to "Y" and turns X_Log_Cart_Use on.
        If X_Log_Cart = "N" Then
            X_Log_Cart_Use = False
        Else
            X_Log_Cart = "Y"
            X_Log_Cart_Use = True
        End If

    End Sub

    ''' <summary>
    ''' Slot numbers are fixed positions read elsewhere; 18 and 19 are not set here. With no rows,
    ''' earlier values stay.
    ''' </summary>
    Public Sub Carica_Web()
        Dim X_Reader As SqlCeDataReader
        Crea_sSQL(4)
        cmd = New SqlCeCommand(sSQL(4), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_Web_Addr(0) = X_Reader("SEND_LOG_WD").ToString()
            X_Web_Addr(1) = X_Reader("REGOL_WD").ToString()
            X_Web_Addr(2) = X_Reader("AGG_WD").ToString()
            X_Web_Addr(3) = X_Reader("DLOAD_WD").ToString()
            X_Web_Addr(4) = X_Reader("SITO_JALVALIX").ToString()
            X_Web_Addr(5) = X_Reader("SITO_ATHQ_IT").ToString()
            X_Web_Addr(6) = X_Reader("SITO_ATHQ_ORG").ToString()
            X_Web_Addr(7) = X_Reader("SITO_CM_WD").ToString()
            X_Web_Addr(8) = X_Reader("WEB_ADD_00").ToString()
            X_Web_Addr(9) = X_Reader("WEB_ADD_01").ToString()
            X_Web_Addr(10) = X_Reader("WEB_ADD_02").ToString()
            X_Web_Addr(11) = X_Reader("WEB_ADD_03").ToString()
            X_Web_Addr(12) = X_Reader("WEB_ADD_04").ToString()
            X_Web_Addr(13) = X_Reader("WEB_ADD_05").ToString()
            X_Web_Addr(14) = X_Reader("AGG_DBASE").ToString()
            X_Web_Addr(15) = X_Reader("AGG_SOFT").ToString()
            X_Web_Addr(16) = X_Reader("DLOAD_GEN").ToString()
            X_Web_Addr(17) = X_Reader("AGG_SOFT_WD").ToString()
            X_Web_Addr(20) = X_Reader("AGG_GEN").ToString()
        Loop
        con_D.Close()
        Crea_sSQL(7)
        cmd = New SqlCeCommand(sSQL(7), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Dim X_Reader_Link As SqlCeDataReader
        X_Reader_Link = cmd.ExecuteReader()
        Do While (X_Reader_Link.Read())
            X_Web_Addr(21) = X_Reader_Link("AGG_DBG").ToString()
            X_Web_Addr(22) = X_Reader_Link("AGG_DBL").ToString()
            X_Web_Addr(23) = X_Reader_Link("FILE_DBG").ToString()
            X_Web_Addr(24) = X_Reader_Link("FILE_DBL").ToString()
            X_Web_Addr(25) = X_Reader_Link("SOFT_AGG").ToString()
            X_Web_Addr(26) = X_Reader_Link("FILE_SOFT").ToString()

        Loop
        con_D.Close()
    End Sub

    ''' <summary>
    ''' Fills slots 1 to 10; slot 0 is not set here.
    ''' </summary>
    Private Sub Carica_Email()
        Dim X_Reader As SqlCeDataReader
        Crea_sSQL(5)
        cmd = New SqlCeCommand(sSQL(5), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            X_Emai_Addr(1) = X_Reader("EMAIL_01").ToString()
            X_Emai_Addr(2) = X_Reader("EMAIL_02").ToString()
            X_Emai_Addr(3) = X_Reader("EMAIL_03").ToString()
            X_Emai_Addr(4) = X_Reader("EMAIL_04").ToString()
            X_Emai_Addr(5) = X_Reader("EMAIL_05").ToString()
            X_Emai_Addr(6) = X_Reader("EMAIL_06").ToString()
            X_Emai_Addr(7) = X_Reader("EMAIL_07").ToString()
            X_Emai_Addr(8) = X_Reader("EMAIL_08").ToString()
            X_Emai_Addr(9) = X_Reader("EMAIL_09").ToString()
            X_Emai_Addr(10) = X_Reader("EMAIL_10").ToString()

        Loop
        con_D.Close()
    End Sub
    ''' <summary>
    ''' Only X_Lang_V values 0, 1000, 2000, 3000 and 4000 pick a help file name; any other value
    ''' leaves X_Name_Help as it was. SEGNALIBRO is read whatever the language. With several rows,
    ''' the last one wins.
    ''' </summary>
    Private Sub Carica_Help()
        Dim X_Reader As SqlCeDataReader
        Crea_sSQL(3)
        cmd = New SqlCeCommand(sSQL(3), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        X_Reader = cmd.ExecuteReader()
        Do While (X_Reader.Read())
            Select Case X_Lang_V
                Case 0
                    X_Name_Help = X_Reader("NOME_FILE_ITA").ToString()
                Case 1000
                    X_Name_Help = X_Reader("NOME_FILE_ENG").ToString()
                Case 2000
                    X_Name_Help = X_Reader("NOME_FILE_FRA").ToString()
                Case 3000
                    X_Name_Help = X_Reader("NOME_FILE_ESP").ToString()
                Case 4000
                    X_Name_Help = X_Reader("NOME_FILE_GER").ToString()
            End Select
            X_Fil_Guid = X_Reader("SEGNALIBRO").ToString()
        Loop
        con_W.Close()
    End Sub

    ''' <summary>
    ''' tim_Date starts enabled with a 1 s interval and then turns itself off, so Calcolo_Giorni
    ''' runs once, about a second after start-up.
    ''' </summary>
    Private Sub tim_Date_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Date.Tick
        frm_Init.Calcolo_Giorni()
        tim_Date.Enabled = False
    End Sub

    Private Sub RegolamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegolamentoToolStripMenuItem.Click

        Apre_CHM("RegolamentoWomansDay.htm", Me)

    End Sub

    Private Sub Reg_Gen_AT_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg_Gen_AT_mst.Click
        Apre_CHM("RegoleGeneraliContestAT.htm", Me)
    End Sub

    ''' <summary>
    ''' The timer is disabled first so it cannot fire again while the modal dialog is open. Nothing
    ''' is shown if frm_Aggior_Auto is already open.
    ''' </summary>
    Private Sub tim_Agg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Agg.Tick
        tim_Agg.Enabled = False
        If Form_Stato("frm_Aggior_Auto") = False Then
            frm_Aggior_Auto.ShowDialog()
            frm_Init.Legge_Aggior()
            Assegna_Stringhe()
        End If
    End Sub

    ''' <summary>
    ''' The software dialog never opens over the data-update dialog. While frm_Aggior_Auto is open,
    ''' tim_Ciclo polls every 10 s and re-arms this timer once that form has closed.
    ''' </summary>
    Private Sub tim_Soft_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Soft.Tick
        tim_Soft.Enabled = False
        If Form_Stato("frm_Agg_Soft") = False Then
            If Form_Stato("frm_Aggior_Auto") = True Then
                tim_Ciclo.Enabled = True
            Else
                frm_Agg_Soft.ShowDialog()
            End If
        End If
    End Sub

    Private Sub tim_Ciclo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Ciclo.Tick
        If Form_Stato("frm_Aggior_Auto") = False Then
            tim_Ciclo.Enabled = False
            tim_Soft.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The offset is set first; the check marks, the saved language and the labels all read it.
    ''' </summary>
    Private Sub Italiano_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Italiano_mst.Click
        X_Lang_V = 0
        Controllo_Tsm()
        frm_New_Opt.Salva_Lang()
        Assegna_Stringhe()

    End Sub

    Private Sub Inglese_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Inglese_mst.Click
        X_Lang_V = 1000
        Controllo_Tsm()
        frm_New_Opt.Salva_Lang()
        Assegna_Stringhe()

    End Sub

    Private Sub Francese_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Francese_mst.Click
        X_Lang_V = 2000
        Controllo_Tsm()
        frm_New_Opt.Salva_Lang()
        Assegna_Stringhe()

    End Sub

    Private Sub Spagnolo_mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spagnolo_mst.Click
        X_Lang_V = 3000
        Controllo_Tsm()
        frm_New_Opt.Salva_Lang()
        Assegna_Stringhe()

    End Sub

    Private Sub tim_Azz_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Azz.Tick
        tim_Azz.Enabled = False
        X_Azz = 0
    End Sub
    ''' <summary>
    ''' Values other than the four menu offsets leave the check marks unchanged.
    ''' </summary>
    Private Sub Controllo_Tsm()
        Select Case X_Lang_V
            Case 0
                Italiano_mst.Checked = True
                Inglese_mst.Checked = False
                Francese_mst.Checked = False
                Spagnolo_mst.Checked = False
            Case 1000
                Italiano_mst.Checked = False
                Inglese_mst.Checked = True
                Francese_mst.Checked = False
                Spagnolo_mst.Checked = False
            Case 2000
                Italiano_mst.Checked = False
                Inglese_mst.Checked = False
                Francese_mst.Checked = True
                Spagnolo_mst.Checked = False
            Case 3000
                Italiano_mst.Checked = False
                Inglese_mst.Checked = False
                Francese_mst.Checked = False
                Spagnolo_mst.Checked = True
        End Select
    End Sub

    Private Sub CopiaLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiaLogToolStripMenuItem.Click
        ' The id goes to the dialog as text; Trim drops the leading space Str adds.
        frm_Copy_Log.lbl_Id_C.Text = Trim(Str(X_Id_Log_Use))
        Me.Visible = False
        frm_Copy_Log.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub IndirizziUtiliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndirizziUtiliToolStripMenuItem.Click
        Me.Visible = False
        frm_Indir_Ut.ShowDialog()
        Me.Visible = True
    End Sub


End Class
