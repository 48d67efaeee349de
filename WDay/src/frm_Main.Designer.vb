<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Main))
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.Tst = New System.Windows.Forms.StatusStrip()
        Me.tst_Copy = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Space3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Inter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Space2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Abil = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Space1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tim_Clock = New System.Windows.Forms.Timer(Me.components)
        Me.mst_1 = New System.Windows.Forms.MenuStrip()
        Me.File_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Log_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InviaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsportaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneAbbinamentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiaLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Utility_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AggiornamentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersioneSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareManualeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnagraficheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtenteRegistratoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntestatarioLogInUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserimentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartecipantiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElencoCountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndirizziUtiliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Impostazioni_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpzioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinguaggioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Italiano_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Inglese_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Francese_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Spagnolo_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Audio_Mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stampe_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Print_Log_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoProgrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoPCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegolamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Reg_Gen_AT_mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Send = New System.Windows.Forms.Button()
        Me.btn_Gest = New System.Windows.Forms.Button()
        Me.btn_Crea = New System.Windows.Forms.Button()
        Me.btn_Apri = New System.Windows.Forms.Button()
        Me.btn_Exi = New System.Windows.Forms.Button()
        Me.tim_Date = New System.Windows.Forms.Timer(Me.components)
        Me.tim_Agg = New System.Windows.Forms.Timer(Me.components)
        Me.tim_Soft = New System.Windows.Forms.Timer(Me.components)
        Me.tim_Azz = New System.Windows.Forms.Timer(Me.components)
        Me.tim_Ciclo = New System.Windows.Forms.Timer(Me.components)
        Me.Tst.SuspendLayout()
        Me.mst_1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Title
        '
        Me.lbl_Title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.Red
        Me.lbl_Title.Location = New System.Drawing.Point(12, 24)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(457, 44)
        Me.lbl_Title.TabIndex = 7
        Me.lbl_Title.Text = "Womans Day"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Tst
        '
        Me.Tst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tst_Copy, Me.tst_Space3, Me.tst_Inter, Me.tst_Space2, Me.tst_Abil, Me.tst_Space1, Me.tst_Time})
        Me.Tst.Location = New System.Drawing.Point(0, 284)
        Me.Tst.Name = "Tst"
        Me.Tst.Size = New System.Drawing.Size(481, 22)
        Me.Tst.TabIndex = 8
        Me.Tst.Text = "StatusStrip1"
        '
        'tst_Copy
        '
        Me.tst_Copy.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Copy.ForeColor = System.Drawing.Color.Blue
        Me.tst_Copy.Name = "tst_Copy"
        Me.tst_Copy.Size = New System.Drawing.Size(33, 17)
        Me.tst_Copy.Text = "Copy"
        Me.tst_Copy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tst_Space3
        '
        Me.tst_Space3.Name = "tst_Space3"
        Me.tst_Space3.Size = New System.Drawing.Size(388, 17)
        Me.tst_Space3.Spring = True
        Me.tst_Space3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tst_Inter
        '
        Me.tst_Inter.AutoSize = False
        Me.tst_Inter.Image = CType(resources.GetObject("tst_Inter.Image"), System.Drawing.Image)
        Me.tst_Inter.Name = "tst_Inter"
        Me.tst_Inter.Size = New System.Drawing.Size(15, 17)
        '
        'tst_Space2
        '
        Me.tst_Space2.AutoSize = False
        Me.tst_Space2.Name = "tst_Space2"
        Me.tst_Space2.Size = New System.Drawing.Size(10, 17)
        '
        'tst_Abil
        '
        Me.tst_Abil.AutoSize = False
        Me.tst_Abil.Image = CType(resources.GetObject("tst_Abil.Image"), System.Drawing.Image)
        Me.tst_Abil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tst_Abil.Name = "tst_Abil"
        Me.tst_Abil.Size = New System.Drawing.Size(10, 17)
        '
        'tst_Space1
        '
        Me.tst_Space1.AutoSize = False
        Me.tst_Space1.Name = "tst_Space1"
        Me.tst_Space1.Size = New System.Drawing.Size(10, 17)
        '
        'tst_Time
        '
        Me.tst_Time.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Time.ForeColor = System.Drawing.Color.Blue
        Me.tst_Time.Name = "tst_Time"
        Me.tst_Time.Size = New System.Drawing.Size(0, 17)
        '
        'tim_Clock
        '
        Me.tim_Clock.Interval = 500
        '
        'mst_1
        '
        Me.mst_1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.File_mst, Me.Log_mst, Me.Utility_mst, Me.Impostazioni_mst, Me.Stampe_mst, Me.Help_mst})
        Me.mst_1.Location = New System.Drawing.Point(0, 0)
        Me.mst_1.Name = "mst_1"
        Me.mst_1.Size = New System.Drawing.Size(481, 24)
        Me.mst_1.TabIndex = 9
        Me.mst_1.Text = "MenuStrip1"
        '
        'File_mst
        '
        Me.File_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.File_mst.Name = "File_mst"
        Me.File_mst.Size = New System.Drawing.Size(37, 20)
        Me.File_mst.Text = "File"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'Log_mst
        '
        Me.Log_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApriLogToolStripMenuItem, Me.CreaLogToolStripMenuItem, Me.GestioneLogToolStripMenuItem, Me.InviaLogToolStripMenuItem, Me.EsportaLogToolStripMenuItem, Me.ImportaLogToolStripMenuItem, Me.GestioneAbbinamentiToolStripMenuItem, Me.ModificaLogToolStripMenuItem, Me.CopiaLogToolStripMenuItem})
        Me.Log_mst.Name = "Log_mst"
        Me.Log_mst.Size = New System.Drawing.Size(39, 20)
        Me.Log_mst.Text = "Log"
        '
        'ApriLogToolStripMenuItem
        '
        Me.ApriLogToolStripMenuItem.Name = "ApriLogToolStripMenuItem"
        Me.ApriLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ApriLogToolStripMenuItem.Text = "Apri Log"
        '
        'CreaLogToolStripMenuItem
        '
        Me.CreaLogToolStripMenuItem.Name = "CreaLogToolStripMenuItem"
        Me.CreaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CreaLogToolStripMenuItem.Text = "Crea Log"
        '
        'GestioneLogToolStripMenuItem
        '
        Me.GestioneLogToolStripMenuItem.Name = "GestioneLogToolStripMenuItem"
        Me.GestioneLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GestioneLogToolStripMenuItem.Text = "Gestione Log"
        '
        'InviaLogToolStripMenuItem
        '
        Me.InviaLogToolStripMenuItem.Name = "InviaLogToolStripMenuItem"
        Me.InviaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.InviaLogToolStripMenuItem.Text = "Invia Log"
        '
        'EsportaLogToolStripMenuItem
        '
        Me.EsportaLogToolStripMenuItem.Name = "EsportaLogToolStripMenuItem"
        Me.EsportaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EsportaLogToolStripMenuItem.Text = "Esporta Log"
        '
        'ImportaLogToolStripMenuItem
        '
        Me.ImportaLogToolStripMenuItem.Name = "ImportaLogToolStripMenuItem"
        Me.ImportaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ImportaLogToolStripMenuItem.Text = "Importa Log"
        '
        'GestioneAbbinamentiToolStripMenuItem
        '
        Me.GestioneAbbinamentiToolStripMenuItem.Name = "GestioneAbbinamentiToolStripMenuItem"
        Me.GestioneAbbinamentiToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GestioneAbbinamentiToolStripMenuItem.Text = "Gestione Abbinamenti"
        '
        'ModificaLogToolStripMenuItem
        '
        Me.ModificaLogToolStripMenuItem.Name = "ModificaLogToolStripMenuItem"
        Me.ModificaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ModificaLogToolStripMenuItem.Text = "Modifica Log"
        '
        'CopiaLogToolStripMenuItem
        '
        Me.CopiaLogToolStripMenuItem.Name = "CopiaLogToolStripMenuItem"
        Me.CopiaLogToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CopiaLogToolStripMenuItem.Text = "Copia Log"
        '
        'Utility_mst
        '
        Me.Utility_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem, Me.RestoreToolStripMenuItem, Me.AggiornamentiToolStripMenuItem, Me.AnagraficheToolStripMenuItem, Me.PartecipantiToolStripMenuItem, Me.ElencoCountryToolStripMenuItem, Me.IndirizziUtiliToolStripMenuItem})
        Me.Utility_mst.Name = "Utility_mst"
        Me.Utility_mst.Size = New System.Drawing.Size(50, 20)
        Me.Utility_mst.Text = "Utility"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'AggiornamentiToolStripMenuItem
        '
        Me.AggiornamentiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomaticiToolStripMenuItem, Me.ManualiToolStripMenuItem, Me.VersioneSoftwareToolStripMenuItem, Me.SoftwareManualeToolStripMenuItem})
        Me.AggiornamentiToolStripMenuItem.Name = "AggiornamentiToolStripMenuItem"
        Me.AggiornamentiToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AggiornamentiToolStripMenuItem.Text = "Aggiornamenti"
        '
        'AutomaticiToolStripMenuItem
        '
        Me.AutomaticiToolStripMenuItem.Name = "AutomaticiToolStripMenuItem"
        Me.AutomaticiToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AutomaticiToolStripMenuItem.Text = "Automatici"
        '
        'ManualiToolStripMenuItem
        '
        Me.ManualiToolStripMenuItem.Name = "ManualiToolStripMenuItem"
        Me.ManualiToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ManualiToolStripMenuItem.Text = "Manuali"
        '
        'VersioneSoftwareToolStripMenuItem
        '
        Me.VersioneSoftwareToolStripMenuItem.Name = "VersioneSoftwareToolStripMenuItem"
        Me.VersioneSoftwareToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.VersioneSoftwareToolStripMenuItem.Text = "Software Automatico"
        '
        'SoftwareManualeToolStripMenuItem
        '
        Me.SoftwareManualeToolStripMenuItem.Name = "SoftwareManualeToolStripMenuItem"
        Me.SoftwareManualeToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SoftwareManualeToolStripMenuItem.Text = "Software Manuale"
        '
        'AnagraficheToolStripMenuItem
        '
        Me.AnagraficheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtenteRegistratoToolStripMenuItem, Me.IntestatarioLogInUsoToolStripMenuItem, Me.InserimentoToolStripMenuItem, Me.ModificheToolStripMenuItem})
        Me.AnagraficheToolStripMenuItem.Name = "AnagraficheToolStripMenuItem"
        Me.AnagraficheToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AnagraficheToolStripMenuItem.Text = "Anagrafiche"
        '
        'UtenteRegistratoToolStripMenuItem
        '
        Me.UtenteRegistratoToolStripMenuItem.Name = "UtenteRegistratoToolStripMenuItem"
        Me.UtenteRegistratoToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.UtenteRegistratoToolStripMenuItem.Text = "Utente Registrato"
        '
        'IntestatarioLogInUsoToolStripMenuItem
        '
        Me.IntestatarioLogInUsoToolStripMenuItem.Name = "IntestatarioLogInUsoToolStripMenuItem"
        Me.IntestatarioLogInUsoToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.IntestatarioLogInUsoToolStripMenuItem.Text = "Intestatario Log in Uso"
        '
        'InserimentoToolStripMenuItem
        '
        Me.InserimentoToolStripMenuItem.Name = "InserimentoToolStripMenuItem"
        Me.InserimentoToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.InserimentoToolStripMenuItem.Text = "Inserimenti"
        '
        'ModificheToolStripMenuItem
        '
        Me.ModificheToolStripMenuItem.Name = "ModificheToolStripMenuItem"
        Me.ModificheToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ModificheToolStripMenuItem.Text = "Modifiche"
        '
        'PartecipantiToolStripMenuItem
        '
        Me.PartecipantiToolStripMenuItem.Name = "PartecipantiToolStripMenuItem"
        Me.PartecipantiToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PartecipantiToolStripMenuItem.Text = "Elenco Partecipanti"
        '
        'ElencoCountryToolStripMenuItem
        '
        Me.ElencoCountryToolStripMenuItem.Name = "ElencoCountryToolStripMenuItem"
        Me.ElencoCountryToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ElencoCountryToolStripMenuItem.Text = "Elenco Country"
        '
        'IndirizziUtiliToolStripMenuItem
        '
        Me.IndirizziUtiliToolStripMenuItem.Name = "IndirizziUtiliToolStripMenuItem"
        Me.IndirizziUtiliToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.IndirizziUtiliToolStripMenuItem.Text = "Indirizzi Utili"
        '
        'Impostazioni_mst
        '
        Me.Impostazioni_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpzioniToolStripMenuItem, Me.LinguaggioToolStripMenuItem, Me.Audio_Mst})
        Me.Impostazioni_mst.Name = "Impostazioni_mst"
        Me.Impostazioni_mst.Size = New System.Drawing.Size(87, 20)
        Me.Impostazioni_mst.Text = "Impostazioni"
        '
        'OpzioniToolStripMenuItem
        '
        Me.OpzioniToolStripMenuItem.Name = "OpzioniToolStripMenuItem"
        Me.OpzioniToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpzioniToolStripMenuItem.Text = "Opzioni "
        '
        'LinguaggioToolStripMenuItem
        '
        Me.LinguaggioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Italiano_mst, Me.Inglese_mst, Me.Francese_mst, Me.Spagnolo_mst})
        Me.LinguaggioToolStripMenuItem.Name = "LinguaggioToolStripMenuItem"
        Me.LinguaggioToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LinguaggioToolStripMenuItem.Text = "Linguaggio"
        '
        'Italiano_mst
        '
        Me.Italiano_mst.Name = "Italiano_mst"
        Me.Italiano_mst.Size = New System.Drawing.Size(152, 22)
        Me.Italiano_mst.Text = "Italiano"
        '
        'Inglese_mst
        '
        Me.Inglese_mst.Name = "Inglese_mst"
        Me.Inglese_mst.Size = New System.Drawing.Size(152, 22)
        Me.Inglese_mst.Text = "Inglese"
        '
        'Francese_mst
        '
        Me.Francese_mst.Name = "Francese_mst"
        Me.Francese_mst.Size = New System.Drawing.Size(152, 22)
        Me.Francese_mst.Text = "Francese"
        '
        'Spagnolo_mst
        '
        Me.Spagnolo_mst.Name = "Spagnolo_mst"
        Me.Spagnolo_mst.Size = New System.Drawing.Size(152, 22)
        Me.Spagnolo_mst.Text = "Spagnolo"
        '
        'Audio_Mst
        '
        Me.Audio_Mst.Name = "Audio_Mst"
        Me.Audio_Mst.Size = New System.Drawing.Size(152, 22)
        Me.Audio_Mst.Text = "Audio"
        '
        'Stampe_mst
        '
        Me.Stampe_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Print_Log_mst})
        Me.Stampe_mst.Name = "Stampe_mst"
        Me.Stampe_mst.Size = New System.Drawing.Size(59, 20)
        Me.Stampe_mst.Text = "Stampe"
        '
        'Print_Log_mst
        '
        Me.Print_Log_mst.Name = "Print_Log_mst"
        Me.Print_Log_mst.Size = New System.Drawing.Size(94, 22)
        Me.Print_Log_mst.Text = "Log"
        '
        'Help_mst
        '
        Me.Help_mst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpOnlineToolStripMenuItem, Me.HelpToolStripMenuItem, Me.InfoProgrammaToolStripMenuItem, Me.InfoPCToolStripMenuItem, Me.RegolamentoToolStripMenuItem, Me.Reg_Gen_AT_mst})
        Me.Help_mst.Name = "Help_mst"
        Me.Help_mst.Size = New System.Drawing.Size(44, 20)
        Me.Help_mst.Text = "Help"
        '
        'HelpOnlineToolStripMenuItem
        '
        Me.HelpOnlineToolStripMenuItem.Name = "HelpOnlineToolStripMenuItem"
        Me.HelpOnlineToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.HelpOnlineToolStripMenuItem.Text = "Help online"
        Me.HelpOnlineToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.HelpToolStripMenuItem.Text = "Guida"
        '
        'InfoProgrammaToolStripMenuItem
        '
        Me.InfoProgrammaToolStripMenuItem.Name = "InfoProgrammaToolStripMenuItem"
        Me.InfoProgrammaToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.InfoProgrammaToolStripMenuItem.Text = "Info Software"
        '
        'InfoPCToolStripMenuItem
        '
        Me.InfoPCToolStripMenuItem.Name = "InfoPCToolStripMenuItem"
        Me.InfoPCToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.InfoPCToolStripMenuItem.Text = "Info Hardware"
        '
        'RegolamentoToolStripMenuItem
        '
        Me.RegolamentoToolStripMenuItem.Name = "RegolamentoToolStripMenuItem"
        Me.RegolamentoToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RegolamentoToolStripMenuItem.Text = "Regolamento WD"
        '
        'Reg_Gen_AT_mst
        '
        Me.Reg_Gen_AT_mst.Name = "Reg_Gen_AT_mst"
        Me.Reg_Gen_AT_mst.Size = New System.Drawing.Size(216, 22)
        Me.Reg_Gen_AT_mst.Text = "Regole Generali Contest AT"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(179, 75)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(189, 199)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(404, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(65, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'btn_Send
        '
        Me.btn_Send.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Send.Image = CType(resources.GetObject("btn_Send.Image"), System.Drawing.Image)
        Me.btn_Send.Location = New System.Drawing.Point(12, 229)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(138, 45)
        Me.btn_Send.TabIndex = 4
        Me.btn_Send.Text = "Invia Log"
        Me.btn_Send.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Send.UseVisualStyleBackColor = True
        '
        'btn_Gest
        '
        Me.btn_Gest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Gest.Image = CType(resources.GetObject("btn_Gest.Image"), System.Drawing.Image)
        Me.btn_Gest.Location = New System.Drawing.Point(12, 178)
        Me.btn_Gest.Name = "btn_Gest"
        Me.btn_Gest.Size = New System.Drawing.Size(138, 45)
        Me.btn_Gest.TabIndex = 3
        Me.btn_Gest.Text = "Gestione Log" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btn_Gest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Gest.UseVisualStyleBackColor = True
        '
        'btn_Crea
        '
        Me.btn_Crea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Crea.Image = CType(resources.GetObject("btn_Crea.Image"), System.Drawing.Image)
        Me.btn_Crea.Location = New System.Drawing.Point(12, 127)
        Me.btn_Crea.Name = "btn_Crea"
        Me.btn_Crea.Size = New System.Drawing.Size(138, 45)
        Me.btn_Crea.TabIndex = 2
        Me.btn_Crea.Text = "Crea Log"
        Me.btn_Crea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Crea.UseVisualStyleBackColor = True
        '
        'btn_Apri
        '
        Me.btn_Apri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Apri.Image = CType(resources.GetObject("btn_Apri.Image"), System.Drawing.Image)
        Me.btn_Apri.Location = New System.Drawing.Point(12, 75)
        Me.btn_Apri.Name = "btn_Apri"
        Me.btn_Apri.Size = New System.Drawing.Size(138, 45)
        Me.btn_Apri.TabIndex = 1
        Me.btn_Apri.Text = "Apri Log"
        Me.btn_Apri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Apri.UseVisualStyleBackColor = True
        '
        'btn_Exi
        '
        Me.btn_Exi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Exi.BackColor = System.Drawing.Color.White
        Me.btn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi.Image = CType(resources.GetObject("btn_Exi.Image"), System.Drawing.Image)
        Me.btn_Exi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exi.Location = New System.Drawing.Point(415, 225)
        Me.btn_Exi.Name = "btn_Exi"
        Me.btn_Exi.Size = New System.Drawing.Size(54, 54)
        Me.btn_Exi.TabIndex = 0
        Me.btn_Exi.Text = "Exit"
        Me.btn_Exi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exi.UseVisualStyleBackColor = False
        '
        'tim_Date
        '
        Me.tim_Date.Enabled = True
        Me.tim_Date.Interval = 1000
        '
        'tim_Agg
        '
        Me.tim_Agg.Interval = 1000
        '
        'tim_Soft
        '
        Me.tim_Soft.Interval = 3000
        '
        'tim_Azz
        '
        Me.tim_Azz.Interval = 5000
        '
        'tim_Ciclo
        '
        Me.tim_Ciclo.Interval = 10000
        '
        'frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 306)
        Me.Controls.Add(Me.Tst)
        Me.Controls.Add(Me.mst_1)
        Me.Controls.Add(Me.lbl_Title)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_Send)
        Me.Controls.Add(Me.btn_Gest)
        Me.Controls.Add(Me.btn_Crea)
        Me.Controls.Add(Me.btn_Apri)
        Me.Controls.Add(Me.btn_Exi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.mst_1
        Me.MaximizeBox = False
        Me.Name = "frm_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Womans Day"
        Me.Tst.ResumeLayout(False)
        Me.Tst.PerformLayout()
        Me.mst_1.ResumeLayout(False)
        Me.mst_1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Exi As System.Windows.Forms.Button
    Friend WithEvents btn_Apri As System.Windows.Forms.Button
    Friend WithEvents btn_Crea As System.Windows.Forms.Button
    Friend WithEvents btn_Gest As System.Windows.Forms.Button
    Friend WithEvents btn_Send As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Tst As System.Windows.Forms.StatusStrip
    Friend WithEvents tim_Clock As System.Windows.Forms.Timer
    Friend WithEvents mst_1 As System.Windows.Forms.MenuStrip
    Friend WithEvents File_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Log_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApriLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InviaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsportaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneAbbinamentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Utility_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AggiornamentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersioneSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnagraficheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtenteRegistratoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntestatarioLogInUsoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartecipantiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Impostazioni_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpzioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stampe_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpOnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoProgrammaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoPCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tst_Copy As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Space3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Inter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Space2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Abil As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Space1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tst_Time As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tim_Date As System.Windows.Forms.Timer
    Friend WithEvents ElencoCountryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegolamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tim_Agg As System.Windows.Forms.Timer
    Friend WithEvents tim_Soft As System.Windows.Forms.Timer
    Friend WithEvents Reg_Gen_AT_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print_Log_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaggioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Italiano_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Inglese_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Francese_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Spagnolo_mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tim_Azz As System.Windows.Forms.Timer
    Friend WithEvents tim_Ciclo As System.Windows.Forms.Timer
    Friend WithEvents SoftwareManualeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiaLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndirizziUtiliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Audio_Mst As System.Windows.Forms.ToolStripMenuItem

End Class
