Partial Class frm_Partecip
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Partecip))
        Me.rdb_all = New System.Windows.Forms.RadioButton()
        Me.rdb_La = New System.Windows.Forms.RadioButton()
        Me.rdb_Ie = New System.Windows.Forms.RadioButton()
        Me.rdb_On = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbl_Ope_D = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lbl_Ope_U = New System.Windows.Forms.Label()
        Me.lbl_Ope_Pr = New System.Windows.Forms.Label()
        Me.txt_Uni_L = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbl_C_D = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbl_C_U = New System.Windows.Forms.Label()
        Me.lbl_C_Pr = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_Uni_Mi = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_Uni_U = New System.Windows.Forms.Label()
        Me.lbl_Uni_M = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_P_Mi = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_P_U = New System.Windows.Forms.Label()
        Me.lbl_P_Ma = New System.Windows.Forms.Label()
        Me.btn_Find_P = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_Op1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_Abil_Sos = New System.Windows.Forms.Label()
        Me.lbl_Onor = New System.Windows.Forms.Label()
        Me.lbl_Ie = New System.Windows.Forms.Label()
        Me.lbl_Abil = New System.Windows.Forms.Label()
        Me.lbl_Coun = New System.Windows.Forms.Label()
        Me.lbl_Re_R = New System.Windows.Forms.Label()
        Me.lbl_Pv_R = New System.Windows.Forms.Label()
        Me.lbl_Gen_St = New System.Windows.Forms.Label()
        Me.lbl_Ope_St = New System.Windows.Forms.Label()
        Me.lbl_Staz = New System.Windows.Forms.Label()
        Me.lbl_Avv_P = New System.Windows.Forms.Label()
        Me.lbl_Op = New System.Windows.Forms.Label()
        Me.txt_Ope_P = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_Club = New System.Windows.Forms.TextBox()
        Me.txt_Pref = New System.Windows.Forms.TextBox()
        Me.lbl_Tit_Par = New System.Windows.Forms.Label()
        Me.btn_Cle = New System.Windows.Forms.Button()
        Me.btn_Exi = New System.Windows.Forms.Button()
        Me.dgv_Part = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_Desc = New System.Windows.Forms.Label()
        Me.lbl_Zone = New System.Windows.Forms.Label()
        Me.lbl_Con = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_Itu = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbl_Y = New System.Windows.Forms.Label()
        Me.sts_Part = New System.Windows.Forms.StatusStrip()
        Me.tst_Agg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Sp0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Sp1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Part = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Sp2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tst_Abil = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_Mod = New System.Windows.Forms.Button()
        Me.lbl_Pr = New System.Windows.Forms.Label()
        Me.lbl_Ca = New System.Windows.Forms.Label()
        Me.lbl_Un = New System.Windows.Forms.Label()
        CType(Me.dgv_Part, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sts_Part.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdb_all
        '
        Me.rdb_all.AutoSize = True
        Me.rdb_all.BackColor = System.Drawing.Color.Transparent
        Me.rdb_all.Checked = True
        Me.rdb_all.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_all.Location = New System.Drawing.Point(7, 324)
        Me.rdb_all.Name = "rdb_all"
        Me.rdb_all.Size = New System.Drawing.Size(51, 17)
        Me.rdb_all.TabIndex = 342
        Me.rdb_all.TabStop = True
        Me.rdb_all.Text = "Tutti"
        Me.rdb_all.UseVisualStyleBackColor = False
        '
        'rdb_La
        '
        Me.rdb_La.AutoSize = True
        Me.rdb_La.BackColor = System.Drawing.Color.Transparent
        Me.rdb_La.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_La.Location = New System.Drawing.Point(68, 327)
        Me.rdb_La.Name = "rdb_La"
        Me.rdb_La.Size = New System.Drawing.Size(52, 17)
        Me.rdb_La.TabIndex = 341
        Me.rdb_La.Text = "Lady"
        Me.rdb_La.UseVisualStyleBackColor = False
        '
        'rdb_Ie
        '
        Me.rdb_Ie.AutoSize = True
        Me.rdb_Ie.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Ie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ie.Location = New System.Drawing.Point(132, 327)
        Me.rdb_Ie.Name = "rdb_Ie"
        Me.rdb_Ie.Size = New System.Drawing.Size(63, 17)
        Me.rdb_Ie.TabIndex = 340
        Me.rdb_Ie.Text = "It. Est."
        Me.rdb_Ie.UseVisualStyleBackColor = False
        '
        'rdb_On
        '
        Me.rdb_On.AutoSize = True
        Me.rdb_On.BackColor = System.Drawing.Color.Transparent
        Me.rdb_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_On.Location = New System.Drawing.Point(203, 327)
        Me.rdb_On.Name = "rdb_On"
        Me.rdb_On.Size = New System.Drawing.Size(56, 17)
        Me.rdb_On.TabIndex = 339
        Me.rdb_On.Text = "Onor."
        Me.rdb_On.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(420, 352)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 16)
        Me.Label32.TabIndex = 334
        Me.Label32.Text = "%"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(420, 377)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 16)
        Me.Label33.TabIndex = 338
        Me.Label33.Text = "%"
        '
        'lbl_Ope_D
        '
        Me.lbl_Ope_D.BackColor = System.Drawing.Color.White
        Me.lbl_Ope_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope_D.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_D.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_D.Location = New System.Drawing.Point(406, 378)
        Me.lbl_Ope_D.Name = "lbl_Ope_D"
        Me.lbl_Ope_D.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Ope_D.TabIndex = 337
        Me.lbl_Ope_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(420, 365)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 16)
        Me.Label35.TabIndex = 336
        Me.Label35.Text = "="
        '
        'lbl_Ope_U
        '
        Me.lbl_Ope_U.BackColor = System.Drawing.Color.Blue
        Me.lbl_Ope_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_U.Location = New System.Drawing.Point(406, 366)
        Me.lbl_Ope_U.Name = "lbl_Ope_U"
        Me.lbl_Ope_U.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Ope_U.TabIndex = 335
        Me.lbl_Ope_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Ope_Pr
        '
        Me.lbl_Ope_Pr.BackColor = System.Drawing.Color.White
        Me.lbl_Ope_Pr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope_Pr.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_Pr.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_Pr.Location = New System.Drawing.Point(406, 355)
        Me.lbl_Ope_Pr.Name = "lbl_Ope_Pr"
        Me.lbl_Ope_Pr.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Ope_Pr.TabIndex = 333
        Me.lbl_Ope_Pr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Uni_L
        '
        Me.txt_Uni_L.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni_L.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni_L.Location = New System.Drawing.Point(171, 363)
        Me.txt_Uni_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Uni_L.Name = "txt_Uni_L"
        Me.txt_Uni_L.Size = New System.Drawing.Size(53, 21)
        Me.txt_Uni_L.TabIndex = 2
        Me.txt_Uni_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(154, 354)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 16)
        Me.Label26.TabIndex = 328
        Me.Label26.Text = "%"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(154, 377)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 16)
        Me.Label27.TabIndex = 332
        Me.Label27.Text = "%"
        '
        'lbl_C_D
        '
        Me.lbl_C_D.BackColor = System.Drawing.Color.White
        Me.lbl_C_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_C_D.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_C_D.ForeColor = System.Drawing.Color.Blue
        Me.lbl_C_D.Location = New System.Drawing.Point(140, 380)
        Me.lbl_C_D.Name = "lbl_C_D"
        Me.lbl_C_D.Size = New System.Drawing.Size(11, 12)
        Me.lbl_C_D.TabIndex = 331
        Me.lbl_C_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(154, 365)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 16)
        Me.Label29.TabIndex = 330
        Me.Label29.Text = "="
        '
        'lbl_C_U
        '
        Me.lbl_C_U.BackColor = System.Drawing.Color.Blue
        Me.lbl_C_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_C_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_C_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_C_U.Location = New System.Drawing.Point(140, 368)
        Me.lbl_C_U.Name = "lbl_C_U"
        Me.lbl_C_U.Size = New System.Drawing.Size(11, 12)
        Me.lbl_C_U.TabIndex = 329
        Me.lbl_C_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_C_Pr
        '
        Me.lbl_C_Pr.BackColor = System.Drawing.Color.White
        Me.lbl_C_Pr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_C_Pr.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_C_Pr.ForeColor = System.Drawing.Color.Blue
        Me.lbl_C_Pr.Location = New System.Drawing.Point(140, 357)
        Me.lbl_C_Pr.Name = "lbl_C_Pr"
        Me.lbl_C_Pr.Size = New System.Drawing.Size(11, 12)
        Me.lbl_C_Pr.TabIndex = 327
        Me.lbl_C_Pr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(240, 353)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 16)
        Me.Label20.TabIndex = 322
        Me.Label20.Text = ">"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(240, 376)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 16)
        Me.Label21.TabIndex = 326
        Me.Label21.Text = "<"
        '
        'lbl_Uni_Mi
        '
        Me.lbl_Uni_Mi.BackColor = System.Drawing.Color.White
        Me.lbl_Uni_Mi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Uni_Mi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Uni_Mi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Uni_Mi.Location = New System.Drawing.Point(226, 379)
        Me.lbl_Uni_Mi.Name = "lbl_Uni_Mi"
        Me.lbl_Uni_Mi.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Uni_Mi.TabIndex = 325
        Me.lbl_Uni_Mi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(240, 364)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 16)
        Me.Label23.TabIndex = 324
        Me.Label23.Text = "="
        '
        'lbl_Uni_U
        '
        Me.lbl_Uni_U.BackColor = System.Drawing.Color.Blue
        Me.lbl_Uni_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Uni_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Uni_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Uni_U.Location = New System.Drawing.Point(226, 367)
        Me.lbl_Uni_U.Name = "lbl_Uni_U"
        Me.lbl_Uni_U.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Uni_U.TabIndex = 323
        Me.lbl_Uni_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Uni_M
        '
        Me.lbl_Uni_M.BackColor = System.Drawing.Color.White
        Me.lbl_Uni_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Uni_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Uni_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Uni_M.Location = New System.Drawing.Point(226, 356)
        Me.lbl_Uni_M.Name = "lbl_Uni_M"
        Me.lbl_Uni_M.Size = New System.Drawing.Size(11, 12)
        Me.lbl_Uni_M.TabIndex = 321
        Me.lbl_Uni_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(69, 354)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 16)
        Me.Label9.TabIndex = 316
        Me.Label9.Text = ">"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(69, 377)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 16)
        Me.Label17.TabIndex = 320
        Me.Label17.Text = "<"
        '
        'lbl_P_Mi
        '
        Me.lbl_P_Mi.BackColor = System.Drawing.Color.White
        Me.lbl_P_Mi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_P_Mi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_P_Mi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_P_Mi.Location = New System.Drawing.Point(55, 380)
        Me.lbl_P_Mi.Name = "lbl_P_Mi"
        Me.lbl_P_Mi.Size = New System.Drawing.Size(11, 12)
        Me.lbl_P_Mi.TabIndex = 319
        Me.lbl_P_Mi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(69, 365)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 16)
        Me.Label14.TabIndex = 318
        Me.Label14.Text = "="
        '
        'lbl_P_U
        '
        Me.lbl_P_U.BackColor = System.Drawing.Color.Blue
        Me.lbl_P_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_P_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_P_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_P_U.Location = New System.Drawing.Point(55, 368)
        Me.lbl_P_U.Name = "lbl_P_U"
        Me.lbl_P_U.Size = New System.Drawing.Size(11, 12)
        Me.lbl_P_U.TabIndex = 317
        Me.lbl_P_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_P_Ma
        '
        Me.lbl_P_Ma.BackColor = System.Drawing.Color.White
        Me.lbl_P_Ma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_P_Ma.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_P_Ma.ForeColor = System.Drawing.Color.Blue
        Me.lbl_P_Ma.Location = New System.Drawing.Point(55, 357)
        Me.lbl_P_Ma.Name = "lbl_P_Ma"
        Me.lbl_P_Ma.Size = New System.Drawing.Size(11, 12)
        Me.lbl_P_Ma.TabIndex = 315
        Me.lbl_P_Ma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Find_P
        '
        Me.btn_Find_P.BackColor = System.Drawing.Color.White
        Me.btn_Find_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find_P.Image = My.Resources.Resources.Find_04
        Me.btn_Find_P.Location = New System.Drawing.Point(439, 353)
        Me.btn_Find_P.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Find_P.Name = "btn_Find_P"
        Me.btn_Find_P.Size = New System.Drawing.Size(28, 36)
        Me.btn_Find_P.TabIndex = 4
        Me.btn_Find_P.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find_P.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(165, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 16)
        Me.Label16.TabIndex = 310
        Me.Label16.Text = "I.e."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(94, 273)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 16)
        Me.Label13.TabIndex = 309
        Me.Label13.Text = "A. s."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(125, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "Onor"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 16)
        Me.Label8.TabIndex = 307
        Me.Label8.Text = "A. Awc"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(419, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 16)
        Me.Label7.TabIndex = 306
        Me.Label7.Text = "Country"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 305
        Me.Label6.Text = "Reg Re"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(555, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 16)
        Me.Label5.TabIndex = 304
        Me.Label5.Text = "Pv Re"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(288, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 16)
        Me.Label4.TabIndex = 303
        Me.Label4.Text = "Gen."
        '
        'lbl_Op1
        '
        Me.lbl_Op1.AutoSize = True
        Me.lbl_Op1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op1.Location = New System.Drawing.Point(177, 226)
        Me.lbl_Op1.Name = "lbl_Op1"
        Me.lbl_Op1.Size = New System.Drawing.Size(54, 16)
        Me.lbl_Op1.TabIndex = 302
        Me.lbl_Op1.Text = "Operatore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 16)
        Me.Label2.TabIndex = 301
        Me.Label2.Text = "Call"
        '
        'lbl_Abil_Sos
        '
        Me.lbl_Abil_Sos.BackColor = System.Drawing.Color.White
        Me.lbl_Abil_Sos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Abil_Sos.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abil_Sos.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Abil_Sos.Location = New System.Drawing.Point(93, 290)
        Me.lbl_Abil_Sos.Name = "lbl_Abil_Sos"
        Me.lbl_Abil_Sos.Size = New System.Drawing.Size(28, 25)
        Me.lbl_Abil_Sos.TabIndex = 300
        Me.lbl_Abil_Sos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Onor
        '
        Me.lbl_Onor.BackColor = System.Drawing.Color.White
        Me.lbl_Onor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Onor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Onor.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Onor.Location = New System.Drawing.Point(126, 290)
        Me.lbl_Onor.Name = "lbl_Onor"
        Me.lbl_Onor.Size = New System.Drawing.Size(28, 25)
        Me.lbl_Onor.TabIndex = 299
        Me.lbl_Onor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Ie
        '
        Me.lbl_Ie.BackColor = System.Drawing.Color.White
        Me.lbl_Ie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ie.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ie.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ie.Location = New System.Drawing.Point(159, 290)
        Me.lbl_Ie.Name = "lbl_Ie"
        Me.lbl_Ie.Size = New System.Drawing.Size(28, 25)
        Me.lbl_Ie.TabIndex = 298
        Me.lbl_Ie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Abil
        '
        Me.lbl_Abil.BackColor = System.Drawing.Color.White
        Me.lbl_Abil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Abil.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abil.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Abil.Location = New System.Drawing.Point(59, 290)
        Me.lbl_Abil.Name = "lbl_Abil"
        Me.lbl_Abil.Size = New System.Drawing.Size(28, 25)
        Me.lbl_Abil.TabIndex = 297
        Me.lbl_Abil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Coun
        '
        Me.lbl_Coun.BackColor = System.Drawing.Color.White
        Me.lbl_Coun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun.Location = New System.Drawing.Point(329, 244)
        Me.lbl_Coun.Name = "lbl_Coun"
        Me.lbl_Coun.Size = New System.Drawing.Size(220, 25)
        Me.lbl_Coun.TabIndex = 296
        Me.lbl_Coun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Re_R
        '
        Me.lbl_Re_R.BackColor = System.Drawing.Color.White
        Me.lbl_Re_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Re_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re_R.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Re_R.Location = New System.Drawing.Point(8, 290)
        Me.lbl_Re_R.Name = "lbl_Re_R"
        Me.lbl_Re_R.Size = New System.Drawing.Size(44, 25)
        Me.lbl_Re_R.TabIndex = 295
        Me.lbl_Re_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Pv_R
        '
        Me.lbl_Pv_R.BackColor = System.Drawing.Color.White
        Me.lbl_Pv_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pv_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_R.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pv_R.Location = New System.Drawing.Point(555, 244)
        Me.lbl_Pv_R.Name = "lbl_Pv_R"
        Me.lbl_Pv_R.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Pv_R.TabIndex = 294
        Me.lbl_Pv_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Gen_St
        '
        Me.lbl_Gen_St.BackColor = System.Drawing.Color.White
        Me.lbl_Gen_St.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Gen_St.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Gen_St.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Gen_St.Location = New System.Drawing.Point(286, 244)
        Me.lbl_Gen_St.Name = "lbl_Gen_St"
        Me.lbl_Gen_St.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Gen_St.TabIndex = 293
        Me.lbl_Gen_St.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Ope_St
        '
        Me.lbl_Ope_St.BackColor = System.Drawing.Color.White
        Me.lbl_Ope_St.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope_St.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_St.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_St.Location = New System.Drawing.Point(121, 244)
        Me.lbl_Ope_St.Name = "lbl_Ope_St"
        Me.lbl_Ope_St.Size = New System.Drawing.Size(159, 25)
        Me.lbl_Ope_St.TabIndex = 292
        Me.lbl_Ope_St.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Staz
        '
        Me.lbl_Staz.BackColor = System.Drawing.Color.White
        Me.lbl_Staz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Staz.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Staz.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Staz.Location = New System.Drawing.Point(8, 244)
        Me.lbl_Staz.Name = "lbl_Staz"
        Me.lbl_Staz.Size = New System.Drawing.Size(107, 25)
        Me.lbl_Staz.TabIndex = 291
        Me.lbl_Staz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Avv_P
        '
        Me.lbl_Avv_P.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avv_P.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_P.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_P.Location = New System.Drawing.Point(7, 157)
        Me.lbl_Avv_P.Name = "lbl_Avv_P"
        Me.lbl_Avv_P.Size = New System.Drawing.Size(585, 66)
        Me.lbl_Avv_P.TabIndex = 290
        Me.lbl_Avv_P.Text = "Avvisi"
        Me.lbl_Avv_P.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Avv_P.Visible = False
        '
        'lbl_Op
        '
        Me.lbl_Op.AutoSize = True
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.Location = New System.Drawing.Point(303, 345)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(54, 16)
        Me.lbl_Op.TabIndex = 289
        Me.lbl_Op.Text = "Operatore"
        '
        'txt_Ope_P
        '
        Me.txt_Ope_P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ope_P.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ope_P.Location = New System.Drawing.Point(256, 364)
        Me.txt_Ope_P.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Ope_P.Name = "txt_Ope_P"
        Me.txt_Ope_P.Size = New System.Drawing.Size(145, 21)
        Me.txt_Ope_P.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 344)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 285
        Me.Label1.Text = "Prefix"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(94, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 287
        Me.Label12.Text = "Club"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(184, 345)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 16)
        Me.Label11.TabIndex = 286
        Me.Label11.Text = "Unit"
        '
        'txt_Club
        '
        Me.txt_Club.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club.Location = New System.Drawing.Point(83, 363)
        Me.txt_Club.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Club.Name = "txt_Club"
        Me.txt_Club.Size = New System.Drawing.Size(55, 21)
        Me.txt_Club.TabIndex = 1
        Me.txt_Club.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref
        '
        Me.txt_Pref.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref.Location = New System.Drawing.Point(7, 363)
        Me.txt_Pref.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Pref.Name = "txt_Pref"
        Me.txt_Pref.Size = New System.Drawing.Size(45, 21)
        Me.txt_Pref.TabIndex = 0
        Me.txt_Pref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Tit_Par
        '
        Me.lbl_Tit_Par.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Par.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Par.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Par.Location = New System.Drawing.Point(7, -7)
        Me.lbl_Tit_Par.Name = "lbl_Tit_Par"
        Me.lbl_Tit_Par.Size = New System.Drawing.Size(586, 52)
        Me.lbl_Tit_Par.TabIndex = 281
        Me.lbl_Tit_Par.Text = "Partecipanti"
        Me.lbl_Tit_Par.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Cle
        '
        Me.btn_Cle.BackColor = System.Drawing.Color.White
        Me.btn_Cle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cle.Image = My.Resources.Resources.del_01
        Me.btn_Cle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Cle.Location = New System.Drawing.Point(479, 333)
        Me.btn_Cle.Name = "btn_Cle"
        Me.btn_Cle.Size = New System.Drawing.Size(54, 56)
        Me.btn_Cle.TabIndex = 6
        Me.btn_Cle.Text = "Clear"
        Me.btn_Cle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cle.UseVisualStyleBackColor = False
        '
        'btn_Exi
        '
        Me.btn_Exi.BackColor = System.Drawing.Color.White
        Me.btn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi.Image = My.Resources.Resources.Exit_07
        Me.btn_Exi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exi.Location = New System.Drawing.Point(539, 332)
        Me.btn_Exi.Name = "btn_Exi"
        Me.btn_Exi.Size = New System.Drawing.Size(54, 56)
        Me.btn_Exi.TabIndex = 7
        Me.btn_Exi.Text = "Exit"
        Me.btn_Exi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exi.UseVisualStyleBackColor = False
        '
        'dgv_Part
        '
        Me.dgv_Part.AllowUserToAddRows = False
        Me.dgv_Part.AllowUserToDeleteRows = False
        Me.dgv_Part.AllowUserToResizeColumns = False
        Me.dgv_Part.AllowUserToResizeRows = False
        Me.dgv_Part.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Part.Location = New System.Drawing.Point(7, 43)
        Me.dgv_Part.MultiSelect = False
        Me.dgv_Part.Name = "dgv_Part"
        Me.dgv_Part.ReadOnly = True
        Me.dgv_Part.RowHeadersWidth = 25
        Me.dgv_Part.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Part.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Part.Size = New System.Drawing.Size(585, 180)
        Me.dgv_Part.TabIndex = 282
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(443, 335)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 16)
        Me.Label3.TabIndex = 348
        Me.Label3.Text = "F9"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(271, 272)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 16)
        Me.Label18.TabIndex = 355
        Me.Label18.Text = "Continent"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(391, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 16)
        Me.Label19.TabIndex = 354
        Me.Label19.Text = "Cq Z"
        '
        'lbl_Desc
        '
        Me.lbl_Desc.BackColor = System.Drawing.Color.White
        Me.lbl_Desc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Desc.Location = New System.Drawing.Point(237, 290)
        Me.lbl_Desc.Name = "lbl_Desc"
        Me.lbl_Desc.Size = New System.Drawing.Size(145, 25)
        Me.lbl_Desc.TabIndex = 352
        Me.lbl_Desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Zone
        '
        Me.lbl_Zone.BackColor = System.Drawing.Color.White
        Me.lbl_Zone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Zone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Zone.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Zone.Location = New System.Drawing.Point(391, 290)
        Me.lbl_Zone.Name = "lbl_Zone"
        Me.lbl_Zone.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Zone.TabIndex = 351
        Me.lbl_Zone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Con
        '
        Me.lbl_Con.BackColor = System.Drawing.Color.White
        Me.lbl_Con.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Con.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Con.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Con.Location = New System.Drawing.Point(194, 290)
        Me.lbl_Con.Name = "lbl_Con"
        Me.lbl_Con.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Con.TabIndex = 350
        Me.lbl_Con.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(434, 273)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 16)
        Me.Label15.TabIndex = 357
        Me.Label15.Text = "Itu Z"
        '
        'lbl_Itu
        '
        Me.lbl_Itu.BackColor = System.Drawing.Color.White
        Me.lbl_Itu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Itu.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Itu.Location = New System.Drawing.Point(434, 290)
        Me.lbl_Itu.Name = "lbl_Itu"
        Me.lbl_Itu.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Itu.TabIndex = 356
        Me.lbl_Itu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(476, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 16)
        Me.Label24.TabIndex = 359
        Me.Label24.Text = "AT Old"
        '
        'lbl_Y
        '
        Me.lbl_Y.BackColor = System.Drawing.Color.White
        Me.lbl_Y.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Y.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Y.ForeColor = System.Drawing.Color.Red
        Me.lbl_Y.Location = New System.Drawing.Point(479, 290)
        Me.lbl_Y.Name = "lbl_Y"
        Me.lbl_Y.Size = New System.Drawing.Size(37, 25)
        Me.lbl_Y.TabIndex = 358
        Me.lbl_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sts_Part
        '
        Me.sts_Part.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tst_Agg, Me.tst_Sp0, Me.tst_Sp1, Me.tst_Part, Me.tst_Sp2, Me.tst_Abil})
        Me.sts_Part.Location = New System.Drawing.Point(0, 394)
        Me.sts_Part.Name = "sts_Part"
        Me.sts_Part.Size = New System.Drawing.Size(602, 22)
        Me.sts_Part.TabIndex = 360
        Me.sts_Part.Text = "StatusStrip1"
        '
        'tst_Agg
        '
        Me.tst_Agg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Agg.ForeColor = System.Drawing.Color.Blue
        Me.tst_Agg.Name = "tst_Agg"
        Me.tst_Agg.Size = New System.Drawing.Size(157, 17)
        Me.tst_Agg.Text = "AGGIORNAMENTO 33.0.2018"
        Me.tst_Agg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tst_Sp0
        '
        Me.tst_Sp0.AutoSize = False
        Me.tst_Sp0.Name = "tst_Sp0"
        Me.tst_Sp0.Size = New System.Drawing.Size(10, 17)
        '
        'tst_Sp1
        '
        Me.tst_Sp1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Sp1.ForeColor = System.Drawing.Color.Blue
        Me.tst_Sp1.Name = "tst_Sp1"
        Me.tst_Sp1.Size = New System.Drawing.Size(0, 17)
        Me.tst_Sp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tst_Part
        '
        Me.tst_Part.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tst_Part.ForeColor = System.Drawing.Color.Blue
        Me.tst_Part.Name = "tst_Part"
        Me.tst_Part.Size = New System.Drawing.Size(0, 17)
        Me.tst_Part.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tst_Sp2
        '
        Me.tst_Sp2.Name = "tst_Sp2"
        Me.tst_Sp2.Size = New System.Drawing.Size(320, 17)
        Me.tst_Sp2.Spring = True
        '
        'tst_Abil
        '
        Me.tst_Abil.AutoSize = False
        Me.tst_Abil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tst_Abil.Name = "tst_Abil"
        Me.tst_Abil.Size = New System.Drawing.Size(100, 17)
        '
        'btn_Mod
        '
        Me.btn_Mod.BackColor = System.Drawing.Color.White
        Me.btn_Mod.Enabled = False
        Me.btn_Mod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod.Image = My.Resources.Resources.Scrivi_02
        Me.btn_Mod.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Mod.Location = New System.Drawing.Point(541, 276)
        Me.btn_Mod.Name = "btn_Mod"
        Me.btn_Mod.Size = New System.Drawing.Size(52, 52)
        Me.btn_Mod.TabIndex = 5
        Me.btn_Mod.Text = "Modif."
        Me.btn_Mod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Mod.UseVisualStyleBackColor = False
        '
        'lbl_Pr
        '
        Me.lbl_Pr.BackColor = System.Drawing.Color.White
        Me.lbl_Pr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pr.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pr.ForeColor = System.Drawing.Color.Red
        Me.lbl_Pr.Location = New System.Drawing.Point(264, 319)
        Me.lbl_Pr.Name = "lbl_Pr"
        Me.lbl_Pr.Size = New System.Drawing.Size(38, 25)
        Me.lbl_Pr.TabIndex = 362
        Me.lbl_Pr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Pr.Visible = False
        '
        'lbl_Ca
        '
        Me.lbl_Ca.BackColor = System.Drawing.Color.White
        Me.lbl_Ca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ca.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ca.ForeColor = System.Drawing.Color.Red
        Me.lbl_Ca.Location = New System.Drawing.Point(304, 319)
        Me.lbl_Ca.Name = "lbl_Ca"
        Me.lbl_Ca.Size = New System.Drawing.Size(38, 25)
        Me.lbl_Ca.TabIndex = 363
        Me.lbl_Ca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Ca.Visible = False
        '
        'lbl_Un
        '
        Me.lbl_Un.BackColor = System.Drawing.Color.White
        Me.lbl_Un.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Un.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Un.ForeColor = System.Drawing.Color.Red
        Me.lbl_Un.Location = New System.Drawing.Point(344, 319)
        Me.lbl_Un.Name = "lbl_Un"
        Me.lbl_Un.Size = New System.Drawing.Size(38, 25)
        Me.lbl_Un.TabIndex = 364
        Me.lbl_Un.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Un.Visible = False
        '
        'frm_Partecip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 416)
        Me.Controls.Add(Me.lbl_Un)
        Me.Controls.Add(Me.lbl_Ca)
        Me.Controls.Add(Me.lbl_Pr)
        Me.Controls.Add(Me.btn_Mod)
        Me.Controls.Add(Me.sts_Part)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lbl_Y)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl_Itu)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbl_Desc)
        Me.Controls.Add(Me.lbl_Zone)
        Me.Controls.Add(Me.lbl_Con)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rdb_all)
        Me.Controls.Add(Me.rdb_La)
        Me.Controls.Add(Me.rdb_Ie)
        Me.Controls.Add(Me.rdb_On)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.lbl_Ope_D)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.lbl_Ope_U)
        Me.Controls.Add(Me.lbl_Ope_Pr)
        Me.Controls.Add(Me.txt_Uni_L)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lbl_C_D)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.lbl_C_U)
        Me.Controls.Add(Me.lbl_C_Pr)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_Uni_Mi)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lbl_Uni_U)
        Me.Controls.Add(Me.lbl_Uni_M)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lbl_P_Mi)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_P_U)
        Me.Controls.Add(Me.lbl_P_Ma)
        Me.Controls.Add(Me.btn_Find_P)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_Op1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Abil_Sos)
        Me.Controls.Add(Me.lbl_Onor)
        Me.Controls.Add(Me.lbl_Ie)
        Me.Controls.Add(Me.lbl_Abil)
        Me.Controls.Add(Me.lbl_Coun)
        Me.Controls.Add(Me.lbl_Re_R)
        Me.Controls.Add(Me.lbl_Pv_R)
        Me.Controls.Add(Me.lbl_Gen_St)
        Me.Controls.Add(Me.lbl_Ope_St)
        Me.Controls.Add(Me.lbl_Staz)
        Me.Controls.Add(Me.lbl_Avv_P)
        Me.Controls.Add(Me.lbl_Op)
        Me.Controls.Add(Me.txt_Ope_P)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_Club)
        Me.Controls.Add(Me.txt_Pref)
        Me.Controls.Add(Me.btn_Cle)
        Me.Controls.Add(Me.btn_Exi)
        Me.Controls.Add(Me.dgv_Part)
        Me.Controls.Add(Me.lbl_Tit_Par)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Partecip"
        Me.Text = "frm_Partecip"
        CType(Me.dgv_Part, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sts_Part.ResumeLayout(False)
        Me.sts_Part.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
