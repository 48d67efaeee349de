<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Opt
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_New_Opt))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbp_1 = New System.Windows.Forms.TabPage
        Me.lbl_S_Val = New System.Windows.Forms.Label
        Me.btn_Vol_M = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.rdb_Back_Au = New System.Windows.Forms.RadioButton
        Me.rdb_Back_Ma = New System.Windows.Forms.RadioButton
        Me.lbl_Coun_P = New System.Windows.Forms.Label
        Me.lbl_Sound = New System.Windows.Forms.Label
        Me.cmb_Sound = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_Rs = New System.Windows.Forms.Label
        Me.cmb_S = New System.Windows.Forms.ComboBox
        Me.cmb_R = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_Cl = New System.Windows.Forms.TextBox
        Me.lbl_Pr1 = New System.Windows.Forms.Label
        Me.cmb_Pref_1 = New System.Windows.Forms.ComboBox
        Me.cmb_S_Sp = New System.Windows.Forms.ComboBox
        Me.lbl_Staz_S = New System.Windows.Forms.Label
        Me.cmb_Mult = New System.Windows.Forms.ComboBox
        Me.lbl_Mult = New System.Windows.Forms.Label
        Me.cmb_Scor = New System.Windows.Forms.ComboBox
        Me.lbl_Scor = New System.Windows.Forms.Label
        Me.cmb_Color = New System.Windows.Forms.ComboBox
        Me.lbl_Col = New System.Windows.Forms.Label
        Me.pan_Lang = New System.Windows.Forms.Panel
        Me.lbl_Lang = New System.Windows.Forms.Label
        Me.rdb_Spa = New System.Windows.Forms.RadioButton
        Me.rdb_Fran = New System.Windows.Forms.RadioButton
        Me.rdb_Eng = New System.Windows.Forms.RadioButton
        Me.rdb_Ita = New System.Windows.Forms.RadioButton
        Me.cmb_Mode = New System.Windows.Forms.ComboBox
        Me.btn_M09 = New System.Windows.Forms.Button
        Me.btn_M10 = New System.Windows.Forms.Button
        Me.btn_M11 = New System.Windows.Forms.Button
        Me.btn_M12 = New System.Windows.Forms.Button
        Me.btn_M13 = New System.Windows.Forms.Button
        Me.btn_M03 = New System.Windows.Forms.Button
        Me.btn_C12 = New System.Windows.Forms.Button
        Me.btn_C13 = New System.Windows.Forms.Button
        Me.btn_C09 = New System.Windows.Forms.Button
        Me.btn_C11 = New System.Windows.Forms.Button
        Me.btn_C10 = New System.Windows.Forms.Button
        Me.btn_M02 = New System.Windows.Forms.Button
        Me.btn_M04 = New System.Windows.Forms.Button
        Me.btn_C01 = New System.Windows.Forms.Button
        Me.btn_C02 = New System.Windows.Forms.Button
        Me.btn_C03 = New System.Windows.Forms.Button
        Me.btn_C04 = New System.Windows.Forms.Button
        Me.btn_C14 = New System.Windows.Forms.Button
        Me.btn_M14 = New System.Windows.Forms.Button
        Me.btn_M01 = New System.Windows.Forms.Button
        Me.tbp_2 = New System.Windows.Forms.TabPage
        Me.lbl_Down = New System.Windows.Forms.Label
        Me.txt_Down = New System.Windows.Forms.TextBox
        Me.lbl_Log = New System.Windows.Forms.Label
        Me.txt_Log = New System.Windows.Forms.TextBox
        Me.lbl_Export = New System.Windows.Forms.Label
        Me.txt_Export = New System.Windows.Forms.TextBox
        Me.txt_Back = New System.Windows.Forms.TextBox
        Me.lbl_Back = New System.Windows.Forms.Label
        Me.btn_M06 = New System.Windows.Forms.Button
        Me.btn_M07 = New System.Windows.Forms.Button
        Me.btn_M08 = New System.Windows.Forms.Button
        Me.btn_C06 = New System.Windows.Forms.Button
        Me.btn_C07 = New System.Windows.Forms.Button
        Me.btn_C08 = New System.Windows.Forms.Button
        Me.btn_M05 = New System.Windows.Forms.Button
        Me.btn_C05 = New System.Windows.Forms.Button
        Me.pic_Lang = New System.Windows.Forms.PictureBox
        Me.pic_Static = New System.Windows.Forms.PictureBox
        Me.lbl_Tit_Opt = New System.Windows.Forms.Label
        Me.btn_Uscit = New System.Windows.Forms.Button
        Me.btn_Sav = New System.Windows.Forms.Button
        Me.fbd_Back = New System.Windows.Forms.FolderBrowserDialog
        Me.fbd_Exp = New System.Windows.Forms.FolderBrowserDialog
        Me.fbd_Log = New System.Windows.Forms.FolderBrowserDialog
        Me.fbd_Dow = New System.Windows.Forms.FolderBrowserDialog
        Me.lbl_Avvis = New System.Windows.Forms.Label
        Me.btn_Uscit_1 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.tbp_1.SuspendLayout()
        Me.pan_Lang.SuspendLayout()
        Me.tbp_2.SuspendLayout()
        CType(Me.pic_Lang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbp_1)
        Me.TabControl1.Controls.Add(Me.tbp_2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(6, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(558, 248)
        Me.TabControl1.TabIndex = 0
        '
        'tbp_1
        '
        Me.tbp_1.BackColor = System.Drawing.Color.DarkOrange
        Me.tbp_1.Controls.Add(Me.lbl_S_Val)
        Me.tbp_1.Controls.Add(Me.btn_Vol_M)
        Me.tbp_1.Controls.Add(Me.Label5)
        Me.tbp_1.Controls.Add(Me.rdb_Back_Au)
        Me.tbp_1.Controls.Add(Me.rdb_Back_Ma)
        Me.tbp_1.Controls.Add(Me.lbl_Coun_P)
        Me.tbp_1.Controls.Add(Me.lbl_Sound)
        Me.tbp_1.Controls.Add(Me.cmb_Sound)
        Me.tbp_1.Controls.Add(Me.Label4)
        Me.tbp_1.Controls.Add(Me.Label3)
        Me.tbp_1.Controls.Add(Me.Label2)
        Me.tbp_1.Controls.Add(Me.lbl_Rs)
        Me.tbp_1.Controls.Add(Me.cmb_S)
        Me.tbp_1.Controls.Add(Me.cmb_R)
        Me.tbp_1.Controls.Add(Me.Label1)
        Me.tbp_1.Controls.Add(Me.txt_Cl)
        Me.tbp_1.Controls.Add(Me.lbl_Pr1)
        Me.tbp_1.Controls.Add(Me.cmb_Pref_1)
        Me.tbp_1.Controls.Add(Me.cmb_S_Sp)
        Me.tbp_1.Controls.Add(Me.lbl_Staz_S)
        Me.tbp_1.Controls.Add(Me.cmb_Mult)
        Me.tbp_1.Controls.Add(Me.lbl_Mult)
        Me.tbp_1.Controls.Add(Me.cmb_Scor)
        Me.tbp_1.Controls.Add(Me.lbl_Scor)
        Me.tbp_1.Controls.Add(Me.cmb_Color)
        Me.tbp_1.Controls.Add(Me.lbl_Col)
        Me.tbp_1.Controls.Add(Me.pan_Lang)
        Me.tbp_1.Controls.Add(Me.cmb_Mode)
        Me.tbp_1.Controls.Add(Me.btn_M09)
        Me.tbp_1.Controls.Add(Me.btn_M10)
        Me.tbp_1.Controls.Add(Me.btn_M11)
        Me.tbp_1.Controls.Add(Me.btn_M12)
        Me.tbp_1.Controls.Add(Me.btn_M13)
        Me.tbp_1.Controls.Add(Me.btn_M03)
        Me.tbp_1.Controls.Add(Me.btn_C12)
        Me.tbp_1.Controls.Add(Me.btn_C13)
        Me.tbp_1.Controls.Add(Me.btn_C09)
        Me.tbp_1.Controls.Add(Me.btn_C11)
        Me.tbp_1.Controls.Add(Me.btn_C10)
        Me.tbp_1.Controls.Add(Me.btn_M02)
        Me.tbp_1.Controls.Add(Me.btn_M04)
        Me.tbp_1.Controls.Add(Me.btn_C02)
        Me.tbp_1.Controls.Add(Me.btn_C03)
        Me.tbp_1.Controls.Add(Me.btn_C04)
        Me.tbp_1.Controls.Add(Me.btn_C14)
        Me.tbp_1.Controls.Add(Me.btn_M14)
        Me.tbp_1.Controls.Add(Me.btn_C01)
        Me.tbp_1.Controls.Add(Me.btn_M01)
        Me.tbp_1.Location = New System.Drawing.Point(4, 22)
        Me.tbp_1.Name = "tbp_1"
        Me.tbp_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbp_1.Size = New System.Drawing.Size(550, 222)
        Me.tbp_1.TabIndex = 0
        Me.tbp_1.Text = "Generali"
        '
        'lbl_S_Val
        '
        Me.lbl_S_Val.BackColor = System.Drawing.Color.White
        Me.lbl_S_Val.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_S_Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_S_Val.ForeColor = System.Drawing.Color.Blue
        Me.lbl_S_Val.Location = New System.Drawing.Point(90, 167)
        Me.lbl_S_Val.Name = "lbl_S_Val"
        Me.lbl_S_Val.Size = New System.Drawing.Size(74, 21)
        Me.lbl_S_Val.TabIndex = 542
        Me.lbl_S_Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Vol_M
        '
        Me.btn_Vol_M.BackColor = System.Drawing.Color.White
        Me.btn_Vol_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Vol_M.Location = New System.Drawing.Point(6, 167)
        Me.btn_Vol_M.Name = "btn_Vol_M"
        Me.btn_Vol_M.Size = New System.Drawing.Size(76, 23)
        Me.btn_Vol_M.TabIndex = 541
        Me.btn_Vol_M.Text = "Gestione"
        Me.btn_Vol_M.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(265, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 16)
        Me.Label5.TabIndex = 539
        Me.Label5.Text = "Backup"
        '
        'rdb_Back_Au
        '
        Me.rdb_Back_Au.AutoSize = True
        Me.rdb_Back_Au.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Back_Au.Location = New System.Drawing.Point(267, 179)
        Me.rdb_Back_Au.Name = "rdb_Back_Au"
        Me.rdb_Back_Au.Size = New System.Drawing.Size(88, 17)
        Me.rdb_Back_Au.TabIndex = 538
        Me.rdb_Back_Au.Text = "Automatico"
        Me.rdb_Back_Au.UseVisualStyleBackColor = True
        '
        'rdb_Back_Ma
        '
        Me.rdb_Back_Ma.AutoSize = True
        Me.rdb_Back_Ma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Back_Ma.Location = New System.Drawing.Point(268, 199)
        Me.rdb_Back_Ma.Name = "rdb_Back_Ma"
        Me.rdb_Back_Ma.Size = New System.Drawing.Size(73, 17)
        Me.rdb_Back_Ma.TabIndex = 537
        Me.rdb_Back_Ma.Text = "Manuale"
        Me.rdb_Back_Ma.UseVisualStyleBackColor = True
        '
        'lbl_Coun_P
        '
        Me.lbl_Coun_P.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Coun_P.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_P.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_P.Location = New System.Drawing.Point(361, 19)
        Me.lbl_Coun_P.Name = "lbl_Coun_P"
        Me.lbl_Coun_P.Size = New System.Drawing.Size(166, 21)
        Me.lbl_Coun_P.TabIndex = 535
        Me.lbl_Coun_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Sound
        '
        Me.lbl_Sound.AutoSize = True
        Me.lbl_Sound.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Sound.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sound.Location = New System.Drawing.Point(6, 136)
        Me.lbl_Sound.Name = "lbl_Sound"
        Me.lbl_Sound.Size = New System.Drawing.Size(76, 16)
        Me.lbl_Sound.TabIndex = 532
        Me.lbl_Sound.Text = "Suoni Sistema"
        '
        'cmb_Sound
        '
        Me.cmb_Sound.BackColor = System.Drawing.Color.White
        Me.cmb_Sound.Enabled = False
        Me.cmb_Sound.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Sound.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Sound.FormattingEnabled = True
        Me.cmb_Sound.Location = New System.Drawing.Point(90, 133)
        Me.cmb_Sound.Name = "cmb_Sound"
        Me.cmb_Sound.Size = New System.Drawing.Size(45, 24)
        Me.cmb_Sound.TabIndex = 531
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(197, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 528
        Me.Label4.Text = "R default"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(197, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 527
        Me.Label3.Text = "S default"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(197, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 526
        Me.Label2.Text = "Mode default"
        '
        'lbl_Rs
        '
        Me.lbl_Rs.BackColor = System.Drawing.Color.White
        Me.lbl_Rs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rs.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Rs.Location = New System.Drawing.Point(361, 136)
        Me.lbl_Rs.Name = "lbl_Rs"
        Me.lbl_Rs.Size = New System.Drawing.Size(53, 21)
        Me.lbl_Rs.TabIndex = 525
        Me.lbl_Rs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_S
        '
        Me.cmb_S.Enabled = False
        Me.cmb_S.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_S.ForeColor = System.Drawing.Color.Red
        Me.cmb_S.FormattingEnabled = True
        Me.cmb_S.IntegralHeight = False
        Me.cmb_S.Location = New System.Drawing.Point(268, 102)
        Me.cmb_S.Name = "cmb_S"
        Me.cmb_S.Size = New System.Drawing.Size(53, 24)
        Me.cmb_S.TabIndex = 524
        Me.cmb_S.Text = "9+40"
        '
        'cmb_R
        '
        Me.cmb_R.Enabled = False
        Me.cmb_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_R.ForeColor = System.Drawing.Color.Red
        Me.cmb_R.FormattingEnabled = True
        Me.cmb_R.Location = New System.Drawing.Point(268, 132)
        Me.cmb_R.Name = "cmb_R"
        Me.cmb_R.Size = New System.Drawing.Size(53, 24)
        Me.cmb_R.TabIndex = 523
        Me.cmb_R.Text = "5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(197, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 278
        Me.Label1.Text = "Club default"
        '
        'txt_Cl
        '
        Me.txt_Cl.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cl.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cl.Location = New System.Drawing.Point(268, 46)
        Me.txt_Cl.Name = "txt_Cl"
        Me.txt_Cl.ReadOnly = True
        Me.txt_Cl.Size = New System.Drawing.Size(53, 21)
        Me.txt_Cl.TabIndex = 277
        '
        'lbl_Pr1
        '
        Me.lbl_Pr1.AutoSize = True
        Me.lbl_Pr1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Pr1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pr1.Location = New System.Drawing.Point(197, 21)
        Me.lbl_Pr1.Name = "lbl_Pr1"
        Me.lbl_Pr1.Size = New System.Drawing.Size(69, 16)
        Me.lbl_Pr1.TabIndex = 276
        Me.lbl_Pr1.Text = "Prefix default"
        '
        'cmb_Pref_1
        '
        Me.cmb_Pref_1.Enabled = False
        Me.cmb_Pref_1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pref_1.FormattingEnabled = True
        Me.cmb_Pref_1.IntegralHeight = False
        Me.cmb_Pref_1.Location = New System.Drawing.Point(268, 17)
        Me.cmb_Pref_1.Name = "cmb_Pref_1"
        Me.cmb_Pref_1.Size = New System.Drawing.Size(53, 24)
        Me.cmb_Pref_1.TabIndex = 275
        '
        'cmb_S_Sp
        '
        Me.cmb_S_Sp.BackColor = System.Drawing.Color.White
        Me.cmb_S_Sp.Enabled = False
        Me.cmb_S_Sp.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_S_Sp.ForeColor = System.Drawing.Color.Blue
        Me.cmb_S_Sp.FormattingEnabled = True
        Me.cmb_S_Sp.Location = New System.Drawing.Point(90, 102)
        Me.cmb_S_Sp.Name = "cmb_S_Sp"
        Me.cmb_S_Sp.Size = New System.Drawing.Size(45, 24)
        Me.cmb_S_Sp.TabIndex = 266
        '
        'lbl_Staz_S
        '
        Me.lbl_Staz_S.AutoSize = True
        Me.lbl_Staz_S.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Staz_S.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Staz_S.Location = New System.Drawing.Point(6, 100)
        Me.lbl_Staz_S.Name = "lbl_Staz_S"
        Me.lbl_Staz_S.Size = New System.Drawing.Size(50, 16)
        Me.lbl_Staz_S.TabIndex = 265
        Me.lbl_Staz_S.Text = "Staz. Sp."
        '
        'cmb_Mult
        '
        Me.cmb_Mult.BackColor = System.Drawing.Color.White
        Me.cmb_Mult.Enabled = False
        Me.cmb_Mult.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Mult.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Mult.FormattingEnabled = True
        Me.cmb_Mult.Location = New System.Drawing.Point(90, 73)
        Me.cmb_Mult.Name = "cmb_Mult"
        Me.cmb_Mult.Size = New System.Drawing.Size(45, 24)
        Me.cmb_Mult.TabIndex = 262
        '
        'lbl_Mult
        '
        Me.lbl_Mult.AutoSize = True
        Me.lbl_Mult.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Mult.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mult.Location = New System.Drawing.Point(6, 71)
        Me.lbl_Mult.Name = "lbl_Mult"
        Me.lbl_Mult.Size = New System.Drawing.Size(52, 16)
        Me.lbl_Mult.TabIndex = 259
        Me.lbl_Mult.Text = "Multi Log"
        '
        'cmb_Scor
        '
        Me.cmb_Scor.BackColor = System.Drawing.Color.White
        Me.cmb_Scor.Enabled = False
        Me.cmb_Scor.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Scor.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Scor.FormattingEnabled = True
        Me.cmb_Scor.Location = New System.Drawing.Point(90, 45)
        Me.cmb_Scor.Name = "cmb_Scor"
        Me.cmb_Scor.Size = New System.Drawing.Size(45, 24)
        Me.cmb_Scor.TabIndex = 258
        '
        'lbl_Scor
        '
        Me.lbl_Scor.AutoSize = True
        Me.lbl_Scor.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Scor.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Scor.Location = New System.Drawing.Point(6, 43)
        Me.lbl_Scor.Name = "lbl_Scor"
        Me.lbl_Scor.Size = New System.Drawing.Size(60, 16)
        Me.lbl_Scor.TabIndex = 255
        Me.lbl_Scor.Text = "Scorciatoie"
        '
        'cmb_Color
        '
        Me.cmb_Color.BackColor = System.Drawing.Color.White
        Me.cmb_Color.Enabled = False
        Me.cmb_Color.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Color.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Color.FormattingEnabled = True
        Me.cmb_Color.Location = New System.Drawing.Point(90, 17)
        Me.cmb_Color.Name = "cmb_Color"
        Me.cmb_Color.Size = New System.Drawing.Size(45, 24)
        Me.cmb_Color.TabIndex = 254
        '
        'lbl_Col
        '
        Me.lbl_Col.AutoSize = True
        Me.lbl_Col.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Col.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Col.Location = New System.Drawing.Point(6, 15)
        Me.lbl_Col.Name = "lbl_Col"
        Me.lbl_Col.Size = New System.Drawing.Size(73, 16)
        Me.lbl_Col.TabIndex = 251
        Me.lbl_Col.Text = "Form Colorati"
        '
        'pan_Lang
        '
        Me.pan_Lang.BackColor = System.Drawing.Color.Transparent
        Me.pan_Lang.Controls.Add(Me.lbl_Lang)
        Me.pan_Lang.Controls.Add(Me.rdb_Spa)
        Me.pan_Lang.Controls.Add(Me.rdb_Fran)
        Me.pan_Lang.Controls.Add(Me.rdb_Eng)
        Me.pan_Lang.Controls.Add(Me.rdb_Ita)
        Me.pan_Lang.Location = New System.Drawing.Point(426, 49)
        Me.pan_Lang.Name = "pan_Lang"
        Me.pan_Lang.Size = New System.Drawing.Size(118, 117)
        Me.pan_Lang.TabIndex = 250
        '
        'lbl_Lang
        '
        Me.lbl_Lang.AutoSize = True
        Me.lbl_Lang.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Lang.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Lang.Location = New System.Drawing.Point(9, 2)
        Me.lbl_Lang.Name = "lbl_Lang"
        Me.lbl_Lang.Size = New System.Drawing.Size(92, 16)
        Me.lbl_Lang.TabIndex = 235
        Me.lbl_Lang.Text = "Lingua preferita"
        '
        'rdb_Spa
        '
        Me.rdb_Spa.AutoSize = True
        Me.rdb_Spa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Spa.Location = New System.Drawing.Point(12, 90)
        Me.rdb_Spa.Name = "rdb_Spa"
        Me.rdb_Spa.Size = New System.Drawing.Size(78, 17)
        Me.rdb_Spa.TabIndex = 3
        Me.rdb_Spa.TabStop = True
        Me.rdb_Spa.Text = "Spagnolo"
        Me.rdb_Spa.UseVisualStyleBackColor = True
        '
        'rdb_Fran
        '
        Me.rdb_Fran.AutoSize = True
        Me.rdb_Fran.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Fran.Location = New System.Drawing.Point(12, 69)
        Me.rdb_Fran.Name = "rdb_Fran"
        Me.rdb_Fran.Size = New System.Drawing.Size(77, 17)
        Me.rdb_Fran.TabIndex = 2
        Me.rdb_Fran.TabStop = True
        Me.rdb_Fran.Text = "Francese"
        Me.rdb_Fran.UseVisualStyleBackColor = True
        '
        'rdb_Eng
        '
        Me.rdb_Eng.AutoSize = True
        Me.rdb_Eng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Eng.Location = New System.Drawing.Point(12, 49)
        Me.rdb_Eng.Name = "rdb_Eng"
        Me.rdb_Eng.Size = New System.Drawing.Size(66, 17)
        Me.rdb_Eng.TabIndex = 1
        Me.rdb_Eng.TabStop = True
        Me.rdb_Eng.Text = "Inglese"
        Me.rdb_Eng.UseVisualStyleBackColor = True
        '
        'rdb_Ita
        '
        Me.rdb_Ita.AutoSize = True
        Me.rdb_Ita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ita.Location = New System.Drawing.Point(12, 28)
        Me.rdb_Ita.Name = "rdb_Ita"
        Me.rdb_Ita.Size = New System.Drawing.Size(67, 17)
        Me.rdb_Ita.TabIndex = 0
        Me.rdb_Ita.TabStop = True
        Me.rdb_Ita.Text = "Italiano"
        Me.rdb_Ita.UseVisualStyleBackColor = True
        '
        'cmb_Mode
        '
        Me.cmb_Mode.Enabled = False
        Me.cmb_Mode.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Mode.ForeColor = System.Drawing.Color.Red
        Me.cmb_Mode.FormattingEnabled = True
        Me.cmb_Mode.Location = New System.Drawing.Point(268, 73)
        Me.cmb_Mode.Name = "cmb_Mode"
        Me.cmb_Mode.Size = New System.Drawing.Size(53, 24)
        Me.cmb_Mode.TabIndex = 522
        '
        'btn_M09
        '
        Me.btn_M09.BackColor = System.Drawing.Color.White
        Me.btn_M09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M09.Location = New System.Drawing.Point(331, 18)
        Me.btn_M09.Name = "btn_M09"
        Me.btn_M09.Size = New System.Drawing.Size(24, 23)
        Me.btn_M09.TabIndex = 267
        Me.btn_M09.Text = "M"
        Me.btn_M09.UseVisualStyleBackColor = False
        '
        'btn_M10
        '
        Me.btn_M10.BackColor = System.Drawing.Color.White
        Me.btn_M10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M10.Location = New System.Drawing.Point(331, 44)
        Me.btn_M10.Name = "btn_M10"
        Me.btn_M10.Size = New System.Drawing.Size(24, 23)
        Me.btn_M10.TabIndex = 269
        Me.btn_M10.Text = "M"
        Me.btn_M10.UseVisualStyleBackColor = False
        '
        'btn_M11
        '
        Me.btn_M11.BackColor = System.Drawing.Color.White
        Me.btn_M11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M11.Location = New System.Drawing.Point(331, 74)
        Me.btn_M11.Name = "btn_M11"
        Me.btn_M11.Size = New System.Drawing.Size(24, 23)
        Me.btn_M11.TabIndex = 271
        Me.btn_M11.Text = "M"
        Me.btn_M11.UseVisualStyleBackColor = False
        '
        'btn_M12
        '
        Me.btn_M12.BackColor = System.Drawing.Color.White
        Me.btn_M12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M12.Location = New System.Drawing.Point(331, 104)
        Me.btn_M12.Name = "btn_M12"
        Me.btn_M12.Size = New System.Drawing.Size(24, 23)
        Me.btn_M12.TabIndex = 273
        Me.btn_M12.Text = "M"
        Me.btn_M12.UseVisualStyleBackColor = False
        '
        'btn_M13
        '
        Me.btn_M13.BackColor = System.Drawing.Color.White
        Me.btn_M13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M13.Location = New System.Drawing.Point(331, 134)
        Me.btn_M13.Name = "btn_M13"
        Me.btn_M13.Size = New System.Drawing.Size(24, 23)
        Me.btn_M13.TabIndex = 529
        Me.btn_M13.Text = "M"
        Me.btn_M13.UseVisualStyleBackColor = False
        '
        'btn_M03
        '
        Me.btn_M03.BackColor = System.Drawing.Color.White
        Me.btn_M03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M03.Location = New System.Drawing.Point(142, 73)
        Me.btn_M03.Name = "btn_M03"
        Me.btn_M03.Size = New System.Drawing.Size(24, 23)
        Me.btn_M03.TabIndex = 260
        Me.btn_M03.Text = "M"
        Me.btn_M03.UseVisualStyleBackColor = False
        '
        'btn_C12
        '
        Me.btn_C12.BackColor = System.Drawing.Color.Yellow
        Me.btn_C12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C12.Location = New System.Drawing.Point(331, 104)
        Me.btn_C12.Name = "btn_C12"
        Me.btn_C12.Size = New System.Drawing.Size(24, 23)
        Me.btn_C12.TabIndex = 274
        Me.btn_C12.Text = "C"
        Me.btn_C12.UseVisualStyleBackColor = False
        Me.btn_C12.Visible = False
        '
        'btn_C13
        '
        Me.btn_C13.BackColor = System.Drawing.Color.Yellow
        Me.btn_C13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C13.Location = New System.Drawing.Point(331, 134)
        Me.btn_C13.Name = "btn_C13"
        Me.btn_C13.Size = New System.Drawing.Size(24, 23)
        Me.btn_C13.TabIndex = 530
        Me.btn_C13.Text = "C"
        Me.btn_C13.UseVisualStyleBackColor = False
        Me.btn_C13.Visible = False
        '
        'btn_C09
        '
        Me.btn_C09.BackColor = System.Drawing.Color.Yellow
        Me.btn_C09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C09.Location = New System.Drawing.Point(331, 18)
        Me.btn_C09.Name = "btn_C09"
        Me.btn_C09.Size = New System.Drawing.Size(24, 23)
        Me.btn_C09.TabIndex = 268
        Me.btn_C09.Text = "C"
        Me.btn_C09.UseVisualStyleBackColor = False
        Me.btn_C09.Visible = False
        '
        'btn_C11
        '
        Me.btn_C11.BackColor = System.Drawing.Color.Yellow
        Me.btn_C11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C11.Location = New System.Drawing.Point(331, 74)
        Me.btn_C11.Name = "btn_C11"
        Me.btn_C11.Size = New System.Drawing.Size(24, 23)
        Me.btn_C11.TabIndex = 272
        Me.btn_C11.Text = "C"
        Me.btn_C11.UseVisualStyleBackColor = False
        Me.btn_C11.Visible = False
        '
        'btn_C10
        '
        Me.btn_C10.BackColor = System.Drawing.Color.Yellow
        Me.btn_C10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C10.Location = New System.Drawing.Point(331, 44)
        Me.btn_C10.Name = "btn_C10"
        Me.btn_C10.Size = New System.Drawing.Size(24, 23)
        Me.btn_C10.TabIndex = 270
        Me.btn_C10.Text = "C"
        Me.btn_C10.UseVisualStyleBackColor = False
        Me.btn_C10.Visible = False
        '
        'btn_M02
        '
        Me.btn_M02.BackColor = System.Drawing.Color.White
        Me.btn_M02.Enabled = False
        Me.btn_M02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M02.Location = New System.Drawing.Point(142, 45)
        Me.btn_M02.Name = "btn_M02"
        Me.btn_M02.Size = New System.Drawing.Size(24, 23)
        Me.btn_M02.TabIndex = 256
        Me.btn_M02.Text = "M"
        Me.btn_M02.UseVisualStyleBackColor = False
        '
        'btn_M04
        '
        Me.btn_M04.BackColor = System.Drawing.Color.White
        Me.btn_M04.Enabled = False
        Me.btn_M04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M04.Location = New System.Drawing.Point(142, 102)
        Me.btn_M04.Name = "btn_M04"
        Me.btn_M04.Size = New System.Drawing.Size(24, 23)
        Me.btn_M04.TabIndex = 263
        Me.btn_M04.Text = "M"
        Me.btn_M04.UseVisualStyleBackColor = False
        '
        'btn_C01
        '
        Me.btn_C01.BackColor = System.Drawing.Color.Yellow
        Me.btn_C01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C01.Location = New System.Drawing.Point(142, 17)
        Me.btn_C01.Name = "btn_C01"
        Me.btn_C01.Size = New System.Drawing.Size(24, 23)
        Me.btn_C01.TabIndex = 253
        Me.btn_C01.Text = "C"
        Me.btn_C01.UseVisualStyleBackColor = False
        Me.btn_C01.Visible = False
        '
        'btn_C02
        '
        Me.btn_C02.BackColor = System.Drawing.Color.Yellow
        Me.btn_C02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C02.Location = New System.Drawing.Point(142, 45)
        Me.btn_C02.Name = "btn_C02"
        Me.btn_C02.Size = New System.Drawing.Size(24, 23)
        Me.btn_C02.TabIndex = 257
        Me.btn_C02.Text = "C"
        Me.btn_C02.UseVisualStyleBackColor = False
        Me.btn_C02.Visible = False
        '
        'btn_C03
        '
        Me.btn_C03.BackColor = System.Drawing.Color.Yellow
        Me.btn_C03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C03.Location = New System.Drawing.Point(142, 73)
        Me.btn_C03.Name = "btn_C03"
        Me.btn_C03.Size = New System.Drawing.Size(24, 23)
        Me.btn_C03.TabIndex = 261
        Me.btn_C03.Text = "C"
        Me.btn_C03.UseVisualStyleBackColor = False
        Me.btn_C03.Visible = False
        '
        'btn_C04
        '
        Me.btn_C04.BackColor = System.Drawing.Color.Yellow
        Me.btn_C04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C04.Location = New System.Drawing.Point(142, 102)
        Me.btn_C04.Name = "btn_C04"
        Me.btn_C04.Size = New System.Drawing.Size(24, 23)
        Me.btn_C04.TabIndex = 264
        Me.btn_C04.Text = "C"
        Me.btn_C04.UseVisualStyleBackColor = False
        Me.btn_C04.Visible = False
        '
        'btn_C14
        '
        Me.btn_C14.BackColor = System.Drawing.Color.Yellow
        Me.btn_C14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C14.Location = New System.Drawing.Point(142, 133)
        Me.btn_C14.Name = "btn_C14"
        Me.btn_C14.Size = New System.Drawing.Size(24, 23)
        Me.btn_C14.TabIndex = 534
        Me.btn_C14.Text = "C"
        Me.btn_C14.UseVisualStyleBackColor = False
        Me.btn_C14.Visible = False
        '
        'btn_M14
        '
        Me.btn_M14.BackColor = System.Drawing.Color.White
        Me.btn_M14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M14.Location = New System.Drawing.Point(142, 133)
        Me.btn_M14.Name = "btn_M14"
        Me.btn_M14.Size = New System.Drawing.Size(24, 23)
        Me.btn_M14.TabIndex = 533
        Me.btn_M14.Text = "M"
        Me.btn_M14.UseVisualStyleBackColor = False
        '
        'btn_M01
        '
        Me.btn_M01.BackColor = System.Drawing.Color.White
        Me.btn_M01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M01.Location = New System.Drawing.Point(142, 17)
        Me.btn_M01.Name = "btn_M01"
        Me.btn_M01.Size = New System.Drawing.Size(24, 23)
        Me.btn_M01.TabIndex = 252
        Me.btn_M01.Text = "M"
        Me.btn_M01.UseVisualStyleBackColor = False
        '
        'tbp_2
        '
        Me.tbp_2.BackColor = System.Drawing.Color.DarkOrange
        Me.tbp_2.Controls.Add(Me.lbl_Down)
        Me.tbp_2.Controls.Add(Me.txt_Down)
        Me.tbp_2.Controls.Add(Me.lbl_Log)
        Me.tbp_2.Controls.Add(Me.txt_Log)
        Me.tbp_2.Controls.Add(Me.lbl_Export)
        Me.tbp_2.Controls.Add(Me.txt_Export)
        Me.tbp_2.Controls.Add(Me.txt_Back)
        Me.tbp_2.Controls.Add(Me.lbl_Back)
        Me.tbp_2.Controls.Add(Me.btn_M06)
        Me.tbp_2.Controls.Add(Me.btn_M07)
        Me.tbp_2.Controls.Add(Me.btn_M08)
        Me.tbp_2.Controls.Add(Me.btn_C06)
        Me.tbp_2.Controls.Add(Me.btn_C07)
        Me.tbp_2.Controls.Add(Me.btn_C08)
        Me.tbp_2.Controls.Add(Me.btn_M05)
        Me.tbp_2.Controls.Add(Me.btn_C05)
        Me.tbp_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbp_2.Location = New System.Drawing.Point(4, 22)
        Me.tbp_2.Name = "tbp_2"
        Me.tbp_2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbp_2.Size = New System.Drawing.Size(550, 222)
        Me.tbp_2.TabIndex = 1
        Me.tbp_2.Text = "Percorsi"
        '
        'lbl_Down
        '
        Me.lbl_Down.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Down.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Down.Location = New System.Drawing.Point(12, 128)
        Me.lbl_Down.Name = "lbl_Down"
        Me.lbl_Down.Size = New System.Drawing.Size(492, 14)
        Me.lbl_Down.TabIndex = 278
        Me.lbl_Down.Text = "Percorso  Donwnoload File"
        Me.lbl_Down.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Down
        '
        Me.txt_Down.BackColor = System.Drawing.Color.White
        Me.txt_Down.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Down.ForeColor = System.Drawing.Color.Blue
        Me.txt_Down.Location = New System.Drawing.Point(12, 145)
        Me.txt_Down.Name = "txt_Down"
        Me.txt_Down.ReadOnly = True
        Me.txt_Down.ShortcutsEnabled = False
        Me.txt_Down.Size = New System.Drawing.Size(492, 22)
        Me.txt_Down.TabIndex = 277
        '
        'lbl_Log
        '
        Me.lbl_Log.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Log.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log.Location = New System.Drawing.Point(12, 90)
        Me.lbl_Log.Name = "lbl_Log"
        Me.lbl_Log.Size = New System.Drawing.Size(492, 14)
        Me.lbl_Log.TabIndex = 274
        Me.lbl_Log.Text = "Percorso copia Log Contest Manager"
        Me.lbl_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Log
        '
        Me.txt_Log.BackColor = System.Drawing.Color.White
        Me.txt_Log.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Log.ForeColor = System.Drawing.Color.Blue
        Me.txt_Log.Location = New System.Drawing.Point(12, 107)
        Me.txt_Log.Name = "txt_Log"
        Me.txt_Log.ReadOnly = True
        Me.txt_Log.ShortcutsEnabled = False
        Me.txt_Log.Size = New System.Drawing.Size(493, 22)
        Me.txt_Log.TabIndex = 273
        '
        'lbl_Export
        '
        Me.lbl_Export.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Export.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Export.Location = New System.Drawing.Point(13, 51)
        Me.lbl_Export.Name = "lbl_Export"
        Me.lbl_Export.Size = New System.Drawing.Size(492, 14)
        Me.lbl_Export.TabIndex = 270
        Me.lbl_Export.Text = "Percorso Esporta Log"
        Me.lbl_Export.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Export
        '
        Me.txt_Export.BackColor = System.Drawing.Color.White
        Me.txt_Export.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Export.ForeColor = System.Drawing.Color.Blue
        Me.txt_Export.Location = New System.Drawing.Point(13, 68)
        Me.txt_Export.Name = "txt_Export"
        Me.txt_Export.ReadOnly = True
        Me.txt_Export.ShortcutsEnabled = False
        Me.txt_Export.Size = New System.Drawing.Size(492, 22)
        Me.txt_Export.TabIndex = 269
        '
        'txt_Back
        '
        Me.txt_Back.BackColor = System.Drawing.Color.White
        Me.txt_Back.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Back.ForeColor = System.Drawing.Color.Blue
        Me.txt_Back.Location = New System.Drawing.Point(13, 27)
        Me.txt_Back.Name = "txt_Back"
        Me.txt_Back.ReadOnly = True
        Me.txt_Back.ShortcutsEnabled = False
        Me.txt_Back.Size = New System.Drawing.Size(492, 22)
        Me.txt_Back.TabIndex = 265
        '
        'lbl_Back
        '
        Me.lbl_Back.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Back.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Back.Location = New System.Drawing.Point(16, 10)
        Me.lbl_Back.Name = "lbl_Back"
        Me.lbl_Back.Size = New System.Drawing.Size(489, 14)
        Me.lbl_Back.TabIndex = 266
        Me.lbl_Back.Text = "Percorso Backup - Restore"
        Me.lbl_Back.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_M06
        '
        Me.btn_M06.BackColor = System.Drawing.Color.White
        Me.btn_M06.Enabled = False
        Me.btn_M06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M06.Location = New System.Drawing.Point(516, 67)
        Me.btn_M06.Name = "btn_M06"
        Me.btn_M06.Size = New System.Drawing.Size(24, 23)
        Me.btn_M06.TabIndex = 271
        Me.btn_M06.Text = "M"
        Me.btn_M06.UseVisualStyleBackColor = False
        '
        'btn_M07
        '
        Me.btn_M07.BackColor = System.Drawing.Color.White
        Me.btn_M07.Enabled = False
        Me.btn_M07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M07.Location = New System.Drawing.Point(515, 106)
        Me.btn_M07.Name = "btn_M07"
        Me.btn_M07.Size = New System.Drawing.Size(24, 23)
        Me.btn_M07.TabIndex = 275
        Me.btn_M07.Text = "M"
        Me.btn_M07.UseVisualStyleBackColor = False
        '
        'btn_M08
        '
        Me.btn_M08.BackColor = System.Drawing.Color.White
        Me.btn_M08.Enabled = False
        Me.btn_M08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M08.Location = New System.Drawing.Point(515, 144)
        Me.btn_M08.Name = "btn_M08"
        Me.btn_M08.Size = New System.Drawing.Size(24, 23)
        Me.btn_M08.TabIndex = 279
        Me.btn_M08.Text = "M"
        Me.btn_M08.UseVisualStyleBackColor = False
        '
        'btn_C06
        '
        Me.btn_C06.BackColor = System.Drawing.Color.Yellow
        Me.btn_C06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C06.Location = New System.Drawing.Point(516, 67)
        Me.btn_C06.Name = "btn_C06"
        Me.btn_C06.Size = New System.Drawing.Size(24, 23)
        Me.btn_C06.TabIndex = 272
        Me.btn_C06.Text = "C"
        Me.btn_C06.UseVisualStyleBackColor = False
        Me.btn_C06.Visible = False
        '
        'btn_C07
        '
        Me.btn_C07.BackColor = System.Drawing.Color.Yellow
        Me.btn_C07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C07.Location = New System.Drawing.Point(515, 106)
        Me.btn_C07.Name = "btn_C07"
        Me.btn_C07.Size = New System.Drawing.Size(24, 23)
        Me.btn_C07.TabIndex = 276
        Me.btn_C07.Text = "C"
        Me.btn_C07.UseVisualStyleBackColor = False
        Me.btn_C07.Visible = False
        '
        'btn_C08
        '
        Me.btn_C08.BackColor = System.Drawing.Color.Yellow
        Me.btn_C08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C08.Location = New System.Drawing.Point(515, 144)
        Me.btn_C08.Name = "btn_C08"
        Me.btn_C08.Size = New System.Drawing.Size(24, 23)
        Me.btn_C08.TabIndex = 280
        Me.btn_C08.Text = "C"
        Me.btn_C08.UseVisualStyleBackColor = False
        Me.btn_C08.Visible = False
        '
        'btn_M05
        '
        Me.btn_M05.BackColor = System.Drawing.Color.White
        Me.btn_M05.Enabled = False
        Me.btn_M05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M05.Location = New System.Drawing.Point(515, 27)
        Me.btn_M05.Name = "btn_M05"
        Me.btn_M05.Size = New System.Drawing.Size(24, 23)
        Me.btn_M05.TabIndex = 267
        Me.btn_M05.Text = "M"
        Me.btn_M05.UseVisualStyleBackColor = False
        '
        'btn_C05
        '
        Me.btn_C05.BackColor = System.Drawing.Color.Yellow
        Me.btn_C05.Enabled = False
        Me.btn_C05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C05.Location = New System.Drawing.Point(516, 26)
        Me.btn_C05.Name = "btn_C05"
        Me.btn_C05.Size = New System.Drawing.Size(24, 23)
        Me.btn_C05.TabIndex = 268
        Me.btn_C05.Text = "C"
        Me.btn_C05.UseVisualStyleBackColor = False
        '
        'pic_Lang
        '
        Me.pic_Lang.BackColor = System.Drawing.Color.Transparent
        Me.pic_Lang.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Lang.Location = New System.Drawing.Point(475, 3)
        Me.pic_Lang.Name = "pic_Lang"
        Me.pic_Lang.Size = New System.Drawing.Size(89, 58)
        Me.pic_Lang.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Lang.TabIndex = 259
        Me.pic_Lang.TabStop = False
        '
        'pic_Static
        '
        Me.pic_Static.BackColor = System.Drawing.SystemColors.Control
        Me.pic_Static.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Static.Location = New System.Drawing.Point(6, 3)
        Me.pic_Static.Name = "pic_Static"
        Me.pic_Static.Size = New System.Drawing.Size(89, 58)
        Me.pic_Static.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Static.TabIndex = 258
        Me.pic_Static.TabStop = False
        '
        'lbl_Tit_Opt
        '
        Me.lbl_Tit_Opt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Opt.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Opt.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Opt.Location = New System.Drawing.Point(101, 0)
        Me.lbl_Tit_Opt.Name = "lbl_Tit_Opt"
        Me.lbl_Tit_Opt.Size = New System.Drawing.Size(368, 61)
        Me.lbl_Tit_Opt.TabIndex = 257
        Me.lbl_Tit_Opt.Text = "oPT"
        Me.lbl_Tit_Opt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(508, 317)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(50, 50)
        Me.btn_Uscit.TabIndex = 261
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Sav
        '
        Me.btn_Sav.BackColor = System.Drawing.Color.White
        Me.btn_Sav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav.Image = My.Resources.Resources.Save_01
        Me.btn_Sav.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav.Location = New System.Drawing.Point(454, 317)
        Me.btn_Sav.Name = "btn_Sav"
        Me.btn_Sav.Size = New System.Drawing.Size(52, 52)
        Me.btn_Sav.TabIndex = 260
        Me.btn_Sav.Text = "Save"
        Me.btn_Sav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav.UseVisualStyleBackColor = False
        '
        'lbl_Avvis
        '
        Me.lbl_Avvis.BackColor = System.Drawing.Color.White
        Me.lbl_Avvis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvis.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvis.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvis.Location = New System.Drawing.Point(10, 317)
        Me.lbl_Avvis.Name = "lbl_Avvis"
        Me.lbl_Avvis.Size = New System.Drawing.Size(414, 50)
        Me.lbl_Avvis.TabIndex = 262
        Me.lbl_Avvis.Text = "Avvisi"
        Me.lbl_Avvis.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Uscit_1
        '
        Me.btn_Uscit_1.BackColor = System.Drawing.Color.White
        Me.btn_Uscit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit_1.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit_1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit_1.Location = New System.Drawing.Point(508, 318)
        Me.btn_Uscit_1.Name = "btn_Uscit_1"
        Me.btn_Uscit_1.Size = New System.Drawing.Size(52, 52)
        Me.btn_Uscit_1.TabIndex = 263
        Me.btn_Uscit_1.Text = "Exit"
        Me.btn_Uscit_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit_1.UseVisualStyleBackColor = False
        Me.btn_Uscit_1.Visible = False
        '
        'frm_New_Opt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 374)
        Me.Controls.Add(Me.lbl_Avvis)
        Me.Controls.Add(Me.btn_Sav)
        Me.Controls.Add(Me.pic_Lang)
        Me.Controls.Add(Me.pic_Static)
        Me.Controls.Add(Me.lbl_Tit_Opt)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btn_Uscit_1)
        Me.Controls.Add(Me.btn_Uscit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_New_Opt"
        Me.Text = "frm_New_Opt"
        Me.TabControl1.ResumeLayout(False)
        Me.tbp_1.ResumeLayout(False)
        Me.tbp_1.PerformLayout()
        Me.pan_Lang.ResumeLayout(False)
        Me.pan_Lang.PerformLayout()
        Me.tbp_2.ResumeLayout(False)
        Me.tbp_2.PerformLayout()
        CType(Me.pic_Lang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbp_1 As System.Windows.Forms.TabPage
    Friend WithEvents tbp_2 As System.Windows.Forms.TabPage
    Friend WithEvents pic_Lang As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Static As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Tit_Opt As System.Windows.Forms.Label
    Friend WithEvents pan_Lang As System.Windows.Forms.Panel
    Friend WithEvents lbl_Lang As System.Windows.Forms.Label
    Friend WithEvents rdb_Spa As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Fran As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Eng As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Ita As System.Windows.Forms.RadioButton
    Friend WithEvents cmb_S_Sp As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Staz_S As System.Windows.Forms.Label
    Friend WithEvents cmb_Mult As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Mult As System.Windows.Forms.Label
    Friend WithEvents cmb_Scor As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Scor As System.Windows.Forms.Label
    Friend WithEvents cmb_Color As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Col As System.Windows.Forms.Label
    Friend WithEvents btn_M03 As System.Windows.Forms.Button
    Friend WithEvents btn_M04 As System.Windows.Forms.Button
    Friend WithEvents btn_M02 As System.Windows.Forms.Button
    Friend WithEvents btn_C02 As System.Windows.Forms.Button
    Friend WithEvents btn_C03 As System.Windows.Forms.Button
    Friend WithEvents btn_C04 As System.Windows.Forms.Button
    Friend WithEvents btn_M01 As System.Windows.Forms.Button
    Friend WithEvents btn_C01 As System.Windows.Forms.Button
    Friend WithEvents lbl_Down As System.Windows.Forms.Label
    Friend WithEvents txt_Down As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Log As System.Windows.Forms.Label
    Friend WithEvents txt_Log As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Export As System.Windows.Forms.Label
    Friend WithEvents txt_Export As System.Windows.Forms.TextBox
    Friend WithEvents txt_Back As System.Windows.Forms.TextBox
    Friend WithEvents btn_M05 As System.Windows.Forms.Button
    Friend WithEvents btn_C05 As System.Windows.Forms.Button
    Friend WithEvents lbl_Back As System.Windows.Forms.Label
    Friend WithEvents btn_M06 As System.Windows.Forms.Button
    Friend WithEvents btn_C06 As System.Windows.Forms.Button
    Friend WithEvents btn_M07 As System.Windows.Forms.Button
    Friend WithEvents btn_M08 As System.Windows.Forms.Button
    Friend WithEvents btn_C08 As System.Windows.Forms.Button
    Friend WithEvents btn_C07 As System.Windows.Forms.Button
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Sav As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Cl As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Pr1 As System.Windows.Forms.Label
    Friend WithEvents cmb_Pref_1 As System.Windows.Forms.ComboBox
    Friend WithEvents btn_M11 As System.Windows.Forms.Button
    Friend WithEvents btn_M12 As System.Windows.Forms.Button
    Friend WithEvents btn_M10 As System.Windows.Forms.Button
    Friend WithEvents btn_C10 As System.Windows.Forms.Button
    Friend WithEvents btn_C11 As System.Windows.Forms.Button
    Friend WithEvents btn_C12 As System.Windows.Forms.Button
    Friend WithEvents btn_M09 As System.Windows.Forms.Button
    Friend WithEvents btn_C09 As System.Windows.Forms.Button
    Friend WithEvents btn_M13 As System.Windows.Forms.Button
    Friend WithEvents btn_C13 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rs As System.Windows.Forms.Label
    Friend WithEvents cmb_S As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_R As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Sound As System.Windows.Forms.Label
    Friend WithEvents cmb_Sound As System.Windows.Forms.ComboBox
    Friend WithEvents btn_M14 As System.Windows.Forms.Button
    Friend WithEvents btn_C14 As System.Windows.Forms.Button
    Friend WithEvents fbd_Back As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbd_Exp As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbd_Log As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbd_Dow As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lbl_Avvis As System.Windows.Forms.Label
    Friend WithEvents lbl_Coun_P As System.Windows.Forms.Label
    Friend WithEvents btn_Uscit_1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdb_Back_Au As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Back_Ma As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Vol_M As System.Windows.Forms.Button
    Friend WithEvents lbl_S_Val As System.Windows.Forms.Label
End Class
