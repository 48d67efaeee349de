Partial Class frm_Wd_Log
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Wd_Log))
        Me.pan_Time = New System.Windows.Forms.Panel()
        Me.btn_Ch = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_Time = New System.Windows.Forms.ComboBox()
        Me.cms_Lo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmb_Ora = New System.Windows.Forms.ComboBox()
        Me.cmb_Date = New System.Windows.Forms.ComboBox()
        Me.lbl_Prg = New System.Windows.Forms.Label()
        Me.lbl_Op = New System.Windows.Forms.Label()
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.lbl_F_Abb = New System.Windows.Forms.Label()
        Me.lbl_Coun_L = New System.Windows.Forms.Label()
        Me.lbl_Oper_L = New System.Windows.Forms.Label()
        Me.txt_Prog_R = New System.Windows.Forms.TextBox()
        Me.btn_Find = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Pre_N = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Unit = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.lbl_Log = New System.Windows.Forms.Label()
        Me.dgv_Log = New System.Windows.Forms.DataGridView()
        Me.tsm_Inf = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Del = New System.Windows.Forms.Button()
        Me.btn_Inserim = New System.Windows.Forms.Button()
        Me.btn_Mod = New System.Windows.Forms.Button()
        Me.btn_Agg = New System.Windows.Forms.Button()
        Me.btn_Sav = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.tst_Score = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsm_M_Guid = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Internet = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pic_Static = New System.Windows.Forms.PictureBox()
        Me.tss_Ok = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sts_Time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_New_Molt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_Avvi = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pic_Coll = New System.Windows.Forms.PictureBox()
        Me.tim_Avv_2 = New System.Windows.Forms.Timer(Me.components)
        Me.sts_Log = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_New_cou = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tim_Clok = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsm_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Esci = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Log = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Log1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Log2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_log3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Gest_Abb = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Situa = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Gener = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Punti = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Count = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Qso = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Q_Lady = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Q_Hunt = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Q_Ann = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Impost = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Option = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Audio = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Uti = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_Guida = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_Gen = New System.Windows.Forms.Label()
        Me.txt_Club = New System.Windows.Forms.TextBox()
        Me.lbl_Dt = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_Data = New System.Windows.Forms.Label()
        Me.btn_Cambia_Data = New System.Windows.Forms.Button()
        Me.pcb_Lady = New System.Windows.Forms.PictureBox()
        Me.lbl_Band = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_Prog_I = New System.Windows.Forms.Label()
        Me.cmb_Mode = New System.Windows.Forms.ComboBox()
        Me.cmb_R = New System.Windows.Forms.ComboBox()
        Me.cmb_S = New System.Windows.Forms.ComboBox()
        Me.lbl_Prov_Tx = New System.Windows.Forms.Label()
        Me.lbl_Reg_Tx = New System.Windows.Forms.Label()
        Me.lbl_AT_N = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_Prog_Mod = New System.Windows.Forms.Label()
        Me.lbl_Call_M = New System.Windows.Forms.Label()
        Me.lbl_Cq_C = New System.Windows.Forms.Label()
        Me.lbl_Cq_Z = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_Desc_Contin = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btn_Mod_Anag = New System.Windows.Forms.Button()
        Me.lbl_Fin = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_K_Log = New System.Windows.Forms.Label()
        Me.lbl_mlog = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Itu = New System.Windows.Forms.Label()
        Me.lbl_Id_Qso = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pan_Time.SuspendLayout()
        CType(Me.dgv_Log, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Coll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sts_Log.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pcb_Lady, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pan_Time
        '
        Me.pan_Time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pan_Time.Controls.Add(Me.btn_Ch)
        Me.pan_Time.Controls.Add(Me.Label8)
        Me.pan_Time.Controls.Add(Me.Label7)
        Me.pan_Time.Controls.Add(Me.Label2)
        Me.pan_Time.Controls.Add(Me.cmb_Time)
        Me.pan_Time.Controls.Add(Me.cmb_Ora)
        Me.pan_Time.Controls.Add(Me.cmb_Date)
        Me.pan_Time.Location = New System.Drawing.Point(492, 267)
        Me.pan_Time.Name = "pan_Time"
        Me.pan_Time.Size = New System.Drawing.Size(130, 119)
        Me.pan_Time.TabIndex = 249
        Me.pan_Time.Visible = False
        '
        'btn_Ch
        '
        Me.btn_Ch.Location = New System.Drawing.Point(16, 85)
        Me.btn_Ch.Name = "btn_Ch"
        Me.btn_Ch.Size = New System.Drawing.Size(103, 19)
        Me.btn_Ch.TabIndex = 52
        Me.btn_Ch.Text = "Close"
        Me.btn_Ch.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(77, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "mm"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "HH"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 14)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Time
        '
        Me.cmb_Time.ContextMenuStrip = Me.cms_Lo
        Me.cmb_Time.FormattingEnabled = True
        Me.cmb_Time.IntegralHeight = False
        Me.cmb_Time.Location = New System.Drawing.Point(75, 61)
        Me.cmb_Time.MaxDropDownItems = 10
        Me.cmb_Time.Name = "cmb_Time"
        Me.cmb_Time.Size = New System.Drawing.Size(44, 21)
        Me.cmb_Time.TabIndex = 3
        '
        'cms_Lo
        '
        Me.cms_Lo.Name = "cms_Lo"
        Me.cms_Lo.Size = New System.Drawing.Size(61, 4)
        '
        'cmb_Ora
        '
        Me.cmb_Ora.ContextMenuStrip = Me.cms_Lo
        Me.cmb_Ora.FormattingEnabled = True
        Me.cmb_Ora.IntegralHeight = False
        Me.cmb_Ora.Location = New System.Drawing.Point(16, 61)
        Me.cmb_Ora.MaxDropDownItems = 10
        Me.cmb_Ora.Name = "cmb_Ora"
        Me.cmb_Ora.Size = New System.Drawing.Size(44, 21)
        Me.cmb_Ora.TabIndex = 2
        '
        'cmb_Date
        '
        Me.cmb_Date.ContextMenuStrip = Me.cms_Lo
        Me.cmb_Date.FormattingEnabled = True
        Me.cmb_Date.IntegralHeight = False
        Me.cmb_Date.Location = New System.Drawing.Point(16, 23)
        Me.cmb_Date.Name = "cmb_Date"
        Me.cmb_Date.Size = New System.Drawing.Size(103, 21)
        Me.cmb_Date.TabIndex = 1
        '
        'lbl_Prg
        '
        Me.lbl_Prg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Prg.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prg.Location = New System.Drawing.Point(5, 267)
        Me.lbl_Prg.Name = "lbl_Prg"
        Me.lbl_Prg.Size = New System.Drawing.Size(120, 13)
        Me.lbl_Prg.TabIndex = 246
        Me.lbl_Prg.Text = "Progressivi"
        Me.lbl_Prg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Op
        '
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.Location = New System.Drawing.Point(120, 276)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(154, 15)
        Me.lbl_Op.TabIndex = 245
        Me.lbl_Op.Text = "Operatore"
        Me.lbl_Op.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.Red
        Me.lbl_Title.Location = New System.Drawing.Point(100, 24)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(428, 35)
        Me.lbl_Title.TabIndex = 230
        Me.lbl_Title.Text = "Titolo"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_F_Abb
        '
        Me.lbl_F_Abb.BackColor = System.Drawing.Color.Transparent
        Me.lbl_F_Abb.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_F_Abb.ForeColor = System.Drawing.Color.Red
        Me.lbl_F_Abb.Location = New System.Drawing.Point(483, 59)
        Me.lbl_F_Abb.Name = "lbl_F_Abb"
        Me.lbl_F_Abb.Size = New System.Drawing.Size(45, 21)
        Me.lbl_F_Abb.TabIndex = 244
        Me.lbl_F_Abb.Text = "F10"
        Me.lbl_F_Abb.Visible = False
        '
        'lbl_Coun_L
        '
        Me.lbl_Coun_L.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Coun_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_L.Location = New System.Drawing.Point(327, 335)
        Me.lbl_Coun_L.Name = "lbl_Coun_L"
        Me.lbl_Coun_L.Size = New System.Drawing.Size(159, 21)
        Me.lbl_Coun_L.TabIndex = 241
        Me.lbl_Coun_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Oper_L
        '
        Me.lbl_Oper_L.BackColor = System.Drawing.Color.White
        Me.lbl_Oper_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Oper_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Oper_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Oper_L.Location = New System.Drawing.Point(119, 293)
        Me.lbl_Oper_L.Name = "lbl_Oper_L"
        Me.lbl_Oper_L.Size = New System.Drawing.Size(160, 21)
        Me.lbl_Oper_L.TabIndex = 240
        Me.lbl_Oper_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Prog_R
        '
        Me.txt_Prog_R.ContextMenuStrip = Me.cms_Lo
        Me.txt_Prog_R.Enabled = False
        Me.txt_Prog_R.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prog_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_Prog_R.Location = New System.Drawing.Point(66, 285)
        Me.txt_Prog_R.Name = "txt_Prog_R"
        Me.txt_Prog_R.Size = New System.Drawing.Size(48, 35)
        Me.txt_Prog_R.TabIndex = 4
        Me.txt_Prog_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Find
        '
        Me.btn_Find.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find.Image = Global.WDay.My.Resources.Resources.Find_04
        Me.btn_Find.Location = New System.Drawing.Point(191, 377)
        Me.btn_Find.Name = "btn_Find"
        Me.btn_Find.Size = New System.Drawing.Size(30, 30)
        Me.btn_Find.TabIndex = 3
        Me.btn_Find.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(63, 369)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 237
        Me.Label5.Text = "Club"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 369)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 236
        Me.Label4.Text = "Prefix"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Pre_N
        '
        Me.txt_Pre_N.ContextMenuStrip = Me.cms_Lo
        Me.txt_Pre_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pre_N.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pre_N.Location = New System.Drawing.Point(9, 385)
        Me.txt_Pre_N.Name = "txt_Pre_N"
        Me.txt_Pre_N.Size = New System.Drawing.Size(54, 22)
        Me.txt_Pre_N.TabIndex = 0
        Me.txt_Pre_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(116, 369)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 238
        Me.Label3.Text = "Unit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Unit
        '
        Me.txt_Unit.ContextMenuStrip = Me.cms_Lo
        Me.txt_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Unit.ForeColor = System.Drawing.Color.Blue
        Me.txt_Unit.Location = New System.Drawing.Point(116, 385)
        Me.txt_Unit.Name = "txt_Unit"
        Me.txt_Unit.Size = New System.Drawing.Size(69, 22)
        Me.txt_Unit.TabIndex = 2
        Me.txt_Unit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(381, 317)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 16)
        Me.Label6.TabIndex = 225
        Me.Label6.Text = "Country" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = Global.WDay.My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(568, 364)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(52, 52)
        Me.btn_Uscit.TabIndex = 224
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'lbl_Log
        '
        Me.lbl_Log.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Log.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log.ForeColor = System.Drawing.Color.Red
        Me.lbl_Log.Location = New System.Drawing.Point(100, 59)
        Me.lbl_Log.Name = "lbl_Log"
        Me.lbl_Log.Size = New System.Drawing.Size(423, 21)
        Me.lbl_Log.TabIndex = 229
        Me.lbl_Log.Text = "Log"
        Me.lbl_Log.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgv_Log
        '
        Me.dgv_Log.AllowUserToAddRows = False
        Me.dgv_Log.AllowUserToDeleteRows = False
        Me.dgv_Log.AllowUserToResizeColumns = False
        Me.dgv_Log.AllowUserToResizeRows = False
        Me.dgv_Log.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Log.Location = New System.Drawing.Point(8, 86)
        Me.dgv_Log.MultiSelect = False
        Me.dgv_Log.Name = "dgv_Log"
        Me.dgv_Log.ReadOnly = True
        Me.dgv_Log.RowHeadersWidth = 30
        Me.dgv_Log.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Log.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Log.Size = New System.Drawing.Size(613, 182)
        Me.dgv_Log.TabIndex = 227
        '
        'tsm_Inf
        '
        Me.tsm_Inf.Name = "tsm_Inf"
        Me.tsm_Inf.Size = New System.Drawing.Size(137, 22)
        Me.tsm_Inf.Text = "Info"
        '
        'btn_Del
        '
        Me.btn_Del.BackColor = System.Drawing.Color.White
        Me.btn_Del.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del.Image = Global.WDay.My.Resources.Resources.delete_04
        Me.btn_Del.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Del.Location = New System.Drawing.Point(512, 362)
        Me.btn_Del.Name = "btn_Del"
        Me.btn_Del.Size = New System.Drawing.Size(52, 52)
        Me.btn_Del.TabIndex = 243
        Me.btn_Del.Text = "Delete"
        Me.btn_Del.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Del.UseVisualStyleBackColor = False
        Me.btn_Del.Visible = False
        '
        'btn_Inserim
        '
        Me.btn_Inserim.BackColor = System.Drawing.Color.White
        Me.btn_Inserim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Inserim.Image = Global.WDay.My.Resources.Resources.Inser_01
        Me.btn_Inserim.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Inserim.Location = New System.Drawing.Point(512, 364)
        Me.btn_Inserim.Name = "btn_Inserim"
        Me.btn_Inserim.Size = New System.Drawing.Size(52, 52)
        Me.btn_Inserim.TabIndex = 242
        Me.btn_Inserim.Text = "An. F3"
        Me.btn_Inserim.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Inserim.UseVisualStyleBackColor = False
        Me.btn_Inserim.Visible = False
        '
        'btn_Mod
        '
        Me.btn_Mod.BackColor = System.Drawing.Color.White
        Me.btn_Mod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod.Image = Global.WDay.My.Resources.Resources.Scrivi_02
        Me.btn_Mod.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Mod.Location = New System.Drawing.Point(454, 362)
        Me.btn_Mod.Name = "btn_Mod"
        Me.btn_Mod.Size = New System.Drawing.Size(52, 52)
        Me.btn_Mod.TabIndex = 223
        Me.btn_Mod.Text = "Modif."
        Me.btn_Mod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Mod.UseVisualStyleBackColor = False
        Me.btn_Mod.Visible = False
        '
        'btn_Agg
        '
        Me.btn_Agg.BackColor = System.Drawing.Color.White
        Me.btn_Agg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Agg.Image = Global.WDay.My.Resources.Resources.Agg_02
        Me.btn_Agg.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Agg.Location = New System.Drawing.Point(454, 364)
        Me.btn_Agg.Name = "btn_Agg"
        Me.btn_Agg.Size = New System.Drawing.Size(52, 52)
        Me.btn_Agg.TabIndex = 239
        Me.btn_Agg.Text = "Ag. F4"
        Me.btn_Agg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Agg.UseVisualStyleBackColor = False
        Me.btn_Agg.Visible = False
        '
        'btn_Sav
        '
        Me.btn_Sav.BackColor = System.Drawing.Color.White
        Me.btn_Sav.Enabled = False
        Me.btn_Sav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav.Image = Global.WDay.My.Resources.Resources.Save_01
        Me.btn_Sav.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav.Location = New System.Drawing.Point(339, 364)
        Me.btn_Sav.Name = "btn_Sav"
        Me.btn_Sav.Size = New System.Drawing.Size(52, 52)
        Me.btn_Sav.TabIndex = 5
        Me.btn_Sav.Text = "Save"
        Me.btn_Sav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = Global.WDay.My.Resources.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(396, 364)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear.TabIndex = 222
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'tst_Score
        '
        Me.tst_Score.AutoSize = False
        Me.tst_Score.BackColor = System.Drawing.Color.Transparent
        Me.tst_Score.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Score.ForeColor = System.Drawing.Color.Red
        Me.tst_Score.Name = "tst_Score"
        Me.tst_Score.Size = New System.Drawing.Size(100, 17)
        Me.tst_Score.Text = "0"
        '
        'tsm_M_Guid
        '
        Me.tsm_M_Guid.Name = "tsm_M_Guid"
        Me.tsm_M_Guid.Size = New System.Drawing.Size(137, 22)
        Me.tsm_M_Guid.Text = "Tasti Rapidi"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel5.Text = "Score"
        '
        'tst_Internet
        '
        Me.tst_Internet.AutoSize = False
        Me.tst_Internet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tst_Internet.Image = Global.WDay.My.Resources.Resources.No_Int_01
        Me.tst_Internet.Name = "tst_Internet"
        Me.tst_Internet.Size = New System.Drawing.Size(16, 17)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(10, 17)
        '
        'pic_Static
        '
        Me.pic_Static.BackColor = System.Drawing.SystemColors.Control
        Me.pic_Static.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Static.Location = New System.Drawing.Point(5, 30)
        Me.pic_Static.Name = "pic_Static"
        Me.pic_Static.Size = New System.Drawing.Size(81, 50)
        Me.pic_Static.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Static.TabIndex = 233
        Me.pic_Static.TabStop = False
        '
        'tss_Ok
        '
        Me.tss_Ok.AutoSize = False
        Me.tss_Ok.Image = Global.WDay.My.Resources.Resources.Rosso_2
        Me.tss_Ok.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tss_Ok.Name = "tss_Ok"
        Me.tss_Ok.Size = New System.Drawing.Size(14, 17)
        '
        'sts_Time
        '
        Me.sts_Time.ForeColor = System.Drawing.Color.Blue
        Me.sts_Time.Name = "sts_Time"
        Me.sts_Time.Size = New System.Drawing.Size(34, 17)
        Me.sts_Time.Text = "Time"
        '
        'tst_New_Molt
        '
        Me.tst_New_Molt.AutoSize = False
        Me.tst_New_Molt.BackColor = System.Drawing.Color.DimGray
        Me.tst_New_Molt.Name = "tst_New_Molt"
        Me.tst_New_Molt.Size = New System.Drawing.Size(10, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(204, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "U.T.C. Time"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Avvi
        '
        Me.lbl_Avvi.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi.Location = New System.Drawing.Point(8, 203)
        Me.lbl_Avvi.Name = "lbl_Avvi"
        Me.lbl_Avvi.Size = New System.Drawing.Size(613, 64)
        Me.lbl_Avvi.TabIndex = 226
        Me.lbl_Avvi.Text = "Avvisi"
        Me.lbl_Avvi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Avvi.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(67, 17)
        Me.ToolStripStatusLabel3.Text = "Lady"
        '
        'pic_Coll
        '
        Me.pic_Coll.BackColor = System.Drawing.Color.Transparent
        Me.pic_Coll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Coll.Location = New System.Drawing.Point(540, 30)
        Me.pic_Coll.Name = "pic_Coll"
        Me.pic_Coll.Size = New System.Drawing.Size(81, 50)
        Me.pic_Coll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Coll.TabIndex = 234
        Me.pic_Coll.TabStop = False
        '
        'tim_Avv_2
        '
        Me.tim_Avv_2.Interval = 3000
        '
        'sts_Log
        '
        Me.sts_Log.BackColor = System.Drawing.Color.White
        Me.sts_Log.ContextMenuStrip = Me.cms_Lo
        Me.sts_Log.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.tst_New_cou, Me.ToolStripStatusLabel3, Me.tst_New_Molt, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.tst_Score, Me.ToolStripStatusLabel6, Me.tst_Internet, Me.ToolStripStatusLabel7, Me.tss_Ok, Me.ToolStripStatusLabel1, Me.sts_Time})
        Me.sts_Log.Location = New System.Drawing.Point(0, 419)
        Me.sts_Log.Name = "sts_Log"
        Me.sts_Log.Size = New System.Drawing.Size(631, 22)
        Me.sts_Log.TabIndex = 231
        Me.sts_Log.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(85, 17)
        Me.ToolStripStatusLabel2.Text = "New Country"
        '
        'tst_New_cou
        '
        Me.tst_New_cou.AutoSize = False
        Me.tst_New_cou.BackColor = System.Drawing.Color.DimGray
        Me.tst_New_cou.Name = "tst_New_cou"
        Me.tst_New_cou.Size = New System.Drawing.Size(10, 17)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(10, 17)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel7.Text = " "
        '
        'tim_Clok
        '
        Me.tim_Clok.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_File, Me.tsm_Log, Me.tsm_Situa, Me.tsm_Impost, Me.tsm_Uti, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(631, 24)
        Me.MenuStrip1.TabIndex = 232
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tsm_File
        '
        Me.tsm_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Esci})
        Me.tsm_File.Name = "tsm_File"
        Me.tsm_File.Size = New System.Drawing.Size(37, 20)
        Me.tsm_File.Text = "File"
        '
        'tsm_Esci
        '
        Me.tsm_Esci.Name = "tsm_Esci"
        Me.tsm_Esci.Size = New System.Drawing.Size(94, 22)
        Me.tsm_Esci.Text = "esci"
        '
        'tsm_Log
        '
        Me.tsm_Log.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Log1, Me.tsm_Log2, Me.tsm_log3, Me.tsm_Gest_Abb})
        Me.tsm_Log.Name = "tsm_Log"
        Me.tsm_Log.Size = New System.Drawing.Size(70, 20)
        Me.tsm_Log.Text = "Multi Log"
        '
        'tsm_Log1
        '
        Me.tsm_Log1.Name = "tsm_Log1"
        Me.tsm_Log1.Size = New System.Drawing.Size(192, 22)
        Me.tsm_Log1.Text = "Log A-F10"
        '
        'tsm_Log2
        '
        Me.tsm_Log2.Name = "tsm_Log2"
        Me.tsm_Log2.Size = New System.Drawing.Size(192, 22)
        Me.tsm_Log2.Text = "Log B-F11"
        '
        'tsm_log3
        '
        Me.tsm_log3.Name = "tsm_log3"
        Me.tsm_log3.Size = New System.Drawing.Size(192, 22)
        Me.tsm_log3.Text = "Log C-F12"
        '
        'tsm_Gest_Abb
        '
        Me.tsm_Gest_Abb.Name = "tsm_Gest_Abb"
        Me.tsm_Gest_Abb.Size = New System.Drawing.Size(192, 22)
        Me.tsm_Gest_Abb.Text = "Gestione Abbinamenti"
        '
        'tsm_Situa
        '
        Me.tsm_Situa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Gener, Me.tsm_Punti, Me.tsm_Count, Me.tsm_Qso})
        Me.tsm_Situa.Name = "tsm_Situa"
        Me.tsm_Situa.Size = New System.Drawing.Size(73, 20)
        Me.tsm_Situa.Text = "Situazione"
        '
        'tsm_Gener
        '
        Me.tsm_Gener.Name = "tsm_Gener"
        Me.tsm_Gener.Size = New System.Drawing.Size(135, 22)
        Me.tsm_Gener.Text = "Generale F8"
        '
        'tsm_Punti
        '
        Me.tsm_Punti.Name = "tsm_Punti"
        Me.tsm_Punti.Size = New System.Drawing.Size(135, 22)
        Me.tsm_Punti.Text = "Punti  F7"
        '
        'tsm_Count
        '
        Me.tsm_Count.Name = "tsm_Count"
        Me.tsm_Count.Size = New System.Drawing.Size(135, 22)
        Me.tsm_Count.Text = "Country"
        '
        'tsm_Qso
        '
        Me.tsm_Qso.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Q_Lady, Me.tsm_Q_Hunt, Me.tsm_Q_Ann})
        Me.tsm_Qso.Name = "tsm_Qso"
        Me.tsm_Qso.Size = New System.Drawing.Size(135, 22)
        Me.tsm_Qso.Text = "Qso"
        '
        'tsm_Q_Lady
        '
        Me.tsm_Q_Lady.Name = "tsm_Q_Lady"
        Me.tsm_Q_Lady.Size = New System.Drawing.Size(122, 22)
        Me.tsm_Q_Lady.Text = "Lady"
        '
        'tsm_Q_Hunt
        '
        Me.tsm_Q_Hunt.Name = "tsm_Q_Hunt"
        Me.tsm_Q_Hunt.Size = New System.Drawing.Size(122, 22)
        Me.tsm_Q_Hunt.Text = "Hunter"
        '
        'tsm_Q_Ann
        '
        Me.tsm_Q_Ann.Name = "tsm_Q_Ann"
        Me.tsm_Q_Ann.Size = New System.Drawing.Size(122, 22)
        Me.tsm_Q_Ann.Text = "Annullati"
        '
        'tsm_Impost
        '
        Me.tsm_Impost.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Option, Me.tsm_Audio})
        Me.tsm_Impost.Name = "tsm_Impost"
        Me.tsm_Impost.Size = New System.Drawing.Size(87, 20)
        Me.tsm_Impost.Text = "Impostazioni"
        '
        'tsm_Option
        '
        Me.tsm_Option.Name = "tsm_Option"
        Me.tsm_Option.Size = New System.Drawing.Size(115, 22)
        Me.tsm_Option.Text = "Opzioni"
        '
        'tsm_Audio
        '
        Me.tsm_Audio.Name = "tsm_Audio"
        Me.tsm_Audio.Size = New System.Drawing.Size(115, 22)
        Me.tsm_Audio.Text = "Audio"
        '
        'tsm_Uti
        '
        Me.tsm_Uti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem})
        Me.tsm_Uti.Name = "tsm_Uti"
        Me.tsm_Uti.Size = New System.Drawing.Size(50, 20)
        Me.tsm_Uti.Text = "Utilità"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_Guida, Me.tsm_M_Guid, Me.GuidaToolStripMenuItem, Me.tsm_Inf})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'tsm_Guida
        '
        Me.tsm_Guida.Name = "tsm_Guida"
        Me.tsm_Guida.Size = New System.Drawing.Size(137, 22)
        Me.tsm_Guida.Text = "Help Online"
        Me.tsm_Guida.Visible = False
        '
        'GuidaToolStripMenuItem
        '
        Me.GuidaToolStripMenuItem.Name = "GuidaToolStripMenuItem"
        Me.GuidaToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.GuidaToolStripMenuItem.Text = "Guida"
        '
        'lbl_Gen
        '
        Me.lbl_Gen.BackColor = System.Drawing.Color.White
        Me.lbl_Gen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Gen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Gen.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Gen.Location = New System.Drawing.Point(285, 294)
        Me.lbl_Gen.Name = "lbl_Gen"
        Me.lbl_Gen.Size = New System.Drawing.Size(19, 21)
        Me.lbl_Gen.TabIndex = 251
        Me.lbl_Gen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Club
        '
        Me.txt_Club.ContextMenuStrip = Me.cms_Lo
        Me.txt_Club.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club.ForeColor = System.Drawing.Color.Red
        Me.txt_Club.Location = New System.Drawing.Point(66, 385)
        Me.txt_Club.Name = "txt_Club"
        Me.txt_Club.Size = New System.Drawing.Size(48, 22)
        Me.txt_Club.TabIndex = 1
        Me.txt_Club.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Dt
        '
        Me.lbl_Dt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Dt.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Dt.Location = New System.Drawing.Point(482, 278)
        Me.lbl_Dt.Name = "lbl_Dt"
        Me.lbl_Dt.Size = New System.Drawing.Size(139, 13)
        Me.lbl_Dt.TabIndex = 501
        Me.lbl_Dt.Text = "Date  Time Utc"
        Me.lbl_Dt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(278, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 502
        Me.Label9.Text = "L H"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Data
        '
        Me.lbl_Data.BackColor = System.Drawing.Color.White
        Me.lbl_Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Data.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Data.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Data.Location = New System.Drawing.Point(492, 294)
        Me.lbl_Data.Name = "lbl_Data"
        Me.lbl_Data.Size = New System.Drawing.Size(129, 21)
        Me.lbl_Data.TabIndex = 503
        Me.lbl_Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Cambia_Data
        '
        Me.btn_Cambia_Data.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cambia_Data.ForeColor = System.Drawing.Color.Blue
        Me.btn_Cambia_Data.Location = New System.Drawing.Point(503, 271)
        Me.btn_Cambia_Data.Name = "btn_Cambia_Data"
        Me.btn_Cambia_Data.Size = New System.Drawing.Size(103, 22)
        Me.btn_Cambia_Data.TabIndex = 504
        Me.btn_Cambia_Data.Text = "Cambia data"
        Me.btn_Cambia_Data.UseVisualStyleBackColor = True
        '
        'pcb_Lady
        '
        Me.pcb_Lady.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pcb_Lady.Image = Global.WDay.My.Resources.Resources.AT_Lady_01
        Me.pcb_Lady.Location = New System.Drawing.Point(558, 32)
        Me.pcb_Lady.Name = "pcb_Lady"
        Me.pcb_Lady.Size = New System.Drawing.Size(46, 45)
        Me.pcb_Lady.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcb_Lady.TabIndex = 505
        Me.pcb_Lady.TabStop = False
        Me.pcb_Lady.Visible = False
        '
        'lbl_Band
        '
        Me.lbl_Band.BackColor = System.Drawing.Color.White
        Me.lbl_Band.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Band.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Band.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Band.Location = New System.Drawing.Point(454, 294)
        Me.lbl_Band.Name = "lbl_Band"
        Me.lbl_Band.Size = New System.Drawing.Size(35, 21)
        Me.lbl_Band.TabIndex = 511
        Me.lbl_Band.Text = "11"
        Me.lbl_Band.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(456, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 512
        Me.Label12.Text = "Band"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Prog_I
        '
        Me.lbl_Prog_I.BackColor = System.Drawing.Color.White
        Me.lbl_Prog_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Prog_I.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prog_I.ForeColor = System.Drawing.Color.Red
        Me.lbl_Prog_I.Location = New System.Drawing.Point(5, 285)
        Me.lbl_Prog_I.Name = "lbl_Prog_I"
        Me.lbl_Prog_I.Size = New System.Drawing.Size(58, 35)
        Me.lbl_Prog_I.TabIndex = 513
        Me.lbl_Prog_I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_Mode
        '
        Me.cmb_Mode.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Mode.ForeColor = System.Drawing.Color.Red
        Me.cmb_Mode.FormattingEnabled = True
        Me.cmb_Mode.IntegralHeight = False
        Me.cmb_Mode.Location = New System.Drawing.Point(393, 294)
        Me.cmb_Mode.Name = "cmb_Mode"
        Me.cmb_Mode.Size = New System.Drawing.Size(51, 24)
        Me.cmb_Mode.TabIndex = 517
        '
        'cmb_R
        '
        Me.cmb_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_R.ForeColor = System.Drawing.Color.Red
        Me.cmb_R.FormattingEnabled = True
        Me.cmb_R.Location = New System.Drawing.Point(307, 294)
        Me.cmb_R.Name = "cmb_R"
        Me.cmb_R.Size = New System.Drawing.Size(31, 24)
        Me.cmb_R.TabIndex = 518
        '
        'cmb_S
        '
        Me.cmb_S.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_S.ForeColor = System.Drawing.Color.Red
        Me.cmb_S.FormattingEnabled = True
        Me.cmb_S.IntegralHeight = False
        Me.cmb_S.Location = New System.Drawing.Point(339, 294)
        Me.cmb_S.MaxDropDownItems = 10
        Me.cmb_S.Name = "cmb_S"
        Me.cmb_S.Size = New System.Drawing.Size(50, 24)
        Me.cmb_S.TabIndex = 519
        '
        'lbl_Prov_Tx
        '
        Me.lbl_Prov_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Prov_Tx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Prov_Tx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prov_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Prov_Tx.Location = New System.Drawing.Point(235, 386)
        Me.lbl_Prov_Tx.Name = "lbl_Prov_Tx"
        Me.lbl_Prov_Tx.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Prov_Tx.TabIndex = 521
        Me.lbl_Prov_Tx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Prov_Tx.Visible = False
        '
        'lbl_Reg_Tx
        '
        Me.lbl_Reg_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Tx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Reg_Tx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Tx.Location = New System.Drawing.Point(251, 386)
        Me.lbl_Reg_Tx.Name = "lbl_Reg_Tx"
        Me.lbl_Reg_Tx.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Reg_Tx.TabIndex = 522
        Me.lbl_Reg_Tx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Reg_Tx.Visible = False
        '
        'lbl_AT_N
        '
        Me.lbl_AT_N.BackColor = System.Drawing.Color.White
        Me.lbl_AT_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_AT_N.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT_N.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT_N.Location = New System.Drawing.Point(492, 335)
        Me.lbl_AT_N.Name = "lbl_AT_N"
        Me.lbl_AT_N.Size = New System.Drawing.Size(30, 21)
        Me.lbl_AT_N.TabIndex = 523
        Me.lbl_AT_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_AT_N.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(497, 319)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 15)
        Me.Label11.TabIndex = 524
        Me.Label11.Text = "AT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.Visible = False
        '
        'lbl_Prog_Mod
        '
        Me.lbl_Prog_Mod.BackColor = System.Drawing.Color.White
        Me.lbl_Prog_Mod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Prog_Mod.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prog_Mod.ForeColor = System.Drawing.Color.Red
        Me.lbl_Prog_Mod.Location = New System.Drawing.Point(5, 285)
        Me.lbl_Prog_Mod.Name = "lbl_Prog_Mod"
        Me.lbl_Prog_Mod.Size = New System.Drawing.Size(58, 35)
        Me.lbl_Prog_Mod.TabIndex = 525
        Me.lbl_Prog_Mod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Prog_Mod.Visible = False
        '
        'lbl_Call_M
        '
        Me.lbl_Call_M.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Call_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Call_M.Location = New System.Drawing.Point(9, 386)
        Me.lbl_Call_M.Name = "lbl_Call_M"
        Me.lbl_Call_M.Size = New System.Drawing.Size(176, 21)
        Me.lbl_Call_M.TabIndex = 526
        Me.lbl_Call_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Call_M.Visible = False
        '
        'lbl_Cq_C
        '
        Me.lbl_Cq_C.BackColor = System.Drawing.Color.White
        Me.lbl_Cq_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Cq_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cq_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cq_C.Location = New System.Drawing.Point(84, 335)
        Me.lbl_Cq_C.Name = "lbl_Cq_C"
        Me.lbl_Cq_C.Size = New System.Drawing.Size(45, 21)
        Me.lbl_Cq_C.TabIndex = 527
        Me.lbl_Cq_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cq_Z
        '
        Me.lbl_Cq_Z.BackColor = System.Drawing.Color.White
        Me.lbl_Cq_Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Cq_Z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cq_Z.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cq_Z.Location = New System.Drawing.Point(5, 335)
        Me.lbl_Cq_Z.Name = "lbl_Cq_Z"
        Me.lbl_Cq_Z.Size = New System.Drawing.Size(30, 21)
        Me.lbl_Cq_Z.TabIndex = 528
        Me.lbl_Cq_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(91, 320)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 529
        Me.Label14.Text = "Cont."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 16)
        Me.Label15.TabIndex = 530
        Me.Label15.Text = "Zone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Desc_Contin
        '
        Me.lbl_Desc_Contin.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Contin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Desc_Contin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Contin.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Desc_Contin.Location = New System.Drawing.Point(140, 335)
        Me.lbl_Desc_Contin.Name = "lbl_Desc_Contin"
        Me.lbl_Desc_Contin.Size = New System.Drawing.Size(177, 21)
        Me.lbl_Desc_Contin.TabIndex = 533
        Me.lbl_Desc_Contin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(210, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 16)
        Me.Label10.TabIndex = 534
        Me.Label10.Text = "Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Mod_Anag
        '
        Me.btn_Mod_Anag.BackColor = System.Drawing.Color.White
        Me.btn_Mod_Anag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod_Anag.Image = Global.WDay.My.Resources.Resources.Scrivi_02
        Me.btn_Mod_Anag.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Mod_Anag.Location = New System.Drawing.Point(454, 364)
        Me.btn_Mod_Anag.Name = "btn_Mod_Anag"
        Me.btn_Mod_Anag.Size = New System.Drawing.Size(52, 52)
        Me.btn_Mod_Anag.TabIndex = 535
        Me.btn_Mod_Anag.Text = "Modif."
        Me.btn_Mod_Anag.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Mod_Anag.UseVisualStyleBackColor = False
        Me.btn_Mod_Anag.Visible = False
        '
        'lbl_Fin
        '
        Me.lbl_Fin.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Fin.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Fin.Location = New System.Drawing.Point(175, 360)
        Me.lbl_Fin.Name = "lbl_Fin"
        Me.lbl_Fin.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Fin.TabIndex = 536
        Me.lbl_Fin.Text = "Cerca"
        Me.lbl_Fin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(235, 359)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 25)
        Me.Button1.TabIndex = 537
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lbl_K_Log
        '
        Me.lbl_K_Log.BackColor = System.Drawing.Color.Yellow
        Me.lbl_K_Log.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_K_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_K_Log.ForeColor = System.Drawing.Color.Red
        Me.lbl_K_Log.Location = New System.Drawing.Point(283, 377)
        Me.lbl_K_Log.Name = "lbl_K_Log"
        Me.lbl_K_Log.Size = New System.Drawing.Size(35, 34)
        Me.lbl_K_Log.TabIndex = 538
        Me.lbl_K_Log.Text = "F10"
        Me.lbl_K_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_K_Log.Visible = False
        '
        'lbl_mlog
        '
        Me.lbl_mlog.AutoSize = True
        Me.lbl_mlog.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mlog.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mlog.Location = New System.Drawing.Point(280, 360)
        Me.lbl_mlog.Name = "lbl_mlog"
        Me.lbl_mlog.Size = New System.Drawing.Size(46, 16)
        Me.lbl_mlog.TabIndex = 539
        Me.lbl_mlog.Text = "Key Log"
        Me.lbl_mlog.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_mlog.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(322, 276)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 541
        Me.Label13.Text = "R-S"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(393, 277)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 542
        Me.Label16.Text = "Mode"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 16)
        Me.Label1.TabIndex = 544
        Me.Label1.Text = "Itu"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Itu
        '
        Me.lbl_Itu.BackColor = System.Drawing.Color.White
        Me.lbl_Itu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Itu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Itu.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Itu.Location = New System.Drawing.Point(41, 335)
        Me.lbl_Itu.Name = "lbl_Itu"
        Me.lbl_Itu.Size = New System.Drawing.Size(30, 21)
        Me.lbl_Itu.TabIndex = 543
        Me.lbl_Itu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Id_Qso
        '
        Me.lbl_Id_Qso.BackColor = System.Drawing.Color.White
        Me.lbl_Id_Qso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Id_Qso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_Qso.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id_Qso.Location = New System.Drawing.Point(573, 335)
        Me.lbl_Id_Qso.Name = "lbl_Id_Qso"
        Me.lbl_Id_Qso.Size = New System.Drawing.Size(48, 21)
        Me.lbl_Id_Qso.TabIndex = 548
        Me.lbl_Id_Qso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(576, 318)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 15)
        Me.Label17.TabIndex = 549
        Me.Label17.Text = "Id Coll."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_Wd_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(631, 441)
        Me.Controls.Add(Me.pan_Time)
        Me.Controls.Add(Me.lbl_Id_Qso)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lbl_Avvi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_Itu)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_mlog)
        Me.Controls.Add(Me.lbl_K_Log)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_Fin)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_Desc_Contin)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_Cq_Z)
        Me.Controls.Add(Me.lbl_Cq_C)
        Me.Controls.Add(Me.lbl_AT_N)
        Me.Controls.Add(Me.lbl_Reg_Tx)
        Me.Controls.Add(Me.lbl_Prov_Tx)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_Band)
        Me.Controls.Add(Me.pcb_Lady)
        Me.Controls.Add(Me.lbl_Data)
        Me.Controls.Add(Me.lbl_Gen)
        Me.Controls.Add(Me.lbl_Op)
        Me.Controls.Add(Me.lbl_Title)
        Me.Controls.Add(Me.lbl_F_Abb)
        Me.Controls.Add(Me.lbl_Coun_L)
        Me.Controls.Add(Me.lbl_Oper_L)
        Me.Controls.Add(Me.txt_Prog_R)
        Me.Controls.Add(Me.btn_Find)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_Pre_N)
        Me.Controls.Add(Me.txt_Club)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_Unit)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.lbl_Log)
        Me.Controls.Add(Me.pic_Static)
        Me.Controls.Add(Me.pic_Coll)
        Me.Controls.Add(Me.sts_Log)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgv_Log)
        Me.Controls.Add(Me.cmb_S)
        Me.Controls.Add(Me.cmb_R)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbl_Call_M)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Prg)
        Me.Controls.Add(Me.lbl_Prog_I)
        Me.Controls.Add(Me.lbl_Prog_Mod)
        Me.Controls.Add(Me.cmb_Mode)
        Me.Controls.Add(Me.btn_Cambia_Data)
        Me.Controls.Add(Me.lbl_Dt)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Sav)
        Me.Controls.Add(Me.btn_Inserim)
        Me.Controls.Add(Me.btn_Mod_Anag)
        Me.Controls.Add(Me.btn_Del)
        Me.Controls.Add(Me.btn_Agg)
        Me.Controls.Add(Me.btn_Mod)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Wd_Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Womans Day"
        Me.pan_Time.ResumeLayout(False)
        CType(Me.dgv_Log, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Coll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sts_Log.ResumeLayout(False)
        Me.sts_Log.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pcb_Lady, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
