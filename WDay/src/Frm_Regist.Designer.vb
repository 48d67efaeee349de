<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Regist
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Regist))
        Me.txt_Pv_Tr_it = New System.Windows.Forms.TextBox()
        Me.pic_It = New System.Windows.Forms.PictureBox()
        Me.rdb_Ita = New System.Windows.Forms.RadioButton()
        Me.lbl_Find = New System.Windows.Forms.Label()
        Me.lbl_Avv_R = New System.Windows.Forms.Label()
        Me.btn_Regis = New System.Windows.Forms.Button()
        Me.lbl_Reg = New System.Windows.Forms.Label()
        Me.pic_En = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_Onor_Call = New System.Windows.Forms.TextBox()
        Me.lbl_Abil = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_aggiorn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_Clear_R = New System.Windows.Forms.Button()
        Me.txt_MF_R = New System.Windows.Forms.TextBox()
        Me.txt_Email = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pan_Lang = New System.Windows.Forms.Panel()
        Me.rtb_Conf = New System.Windows.Forms.RichTextBox()
        Me.rtb_Lang = New System.Windows.Forms.RichTextBox()
        Me.btn_Conf = New System.Windows.Forms.Button()
        Me.pic_Sp = New System.Windows.Forms.PictureBox()
        Me.pic_Fr = New System.Windows.Forms.PictureBox()
        Me.rdb_Fr = New System.Windows.Forms.RadioButton()
        Me.rdb_Sp = New System.Windows.Forms.RadioButton()
        Me.btn_Esci = New System.Windows.Forms.Button()
        Me.rdb_Ing = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Ope = New System.Windows.Forms.Label()
        Me.tim_Avv = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Cou_R = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btn_Find_R = New System.Windows.Forms.Button()
        Me.pan_Avv = New System.Windows.Forms.Panel()
        Me.lbl_Ab_Wd = New System.Windows.Forms.Label()
        Me.pic_Country = New System.Windows.Forms.PictureBox()
        Me.pic_Fissa = New System.Windows.Forms.PictureBox()
        Me.lbl_Ope_R = New System.Windows.Forms.Label()
        Me.txt_Email_2 = New System.Windows.Forms.TextBox()
        Me.lbl_Conf_Ema = New System.Windows.Forms.Label()
        Me.txt_Pv_Rr = New System.Windows.Forms.TextBox()
        Me.txt_Pref_R = New System.Windows.Forms.TextBox()
        Me.txt_Club_R = New System.Windows.Forms.TextBox()
        Me.txt_Pv_Tr = New System.Windows.Forms.TextBox()
        Me.txt_Uni_R = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_Mod_Anag = New System.Windows.Forms.Button()
        Me.btn_Anag = New System.Windows.Forms.Button()
        CType(Me.pic_It, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_En, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan_Lang.SuspendLayout()
        CType(Me.pic_Sp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Fr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan_Avv.SuspendLayout()
        CType(Me.pic_Country, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Fissa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_Pv_Tr_it
        '
        Me.txt_Pv_Tr_it.BackColor = System.Drawing.Color.White
        Me.txt_Pv_Tr_it.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pv_Tr_it.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pv_Tr_it.Location = New System.Drawing.Point(121, 103)
        Me.txt_Pv_Tr_it.Name = "txt_Pv_Tr_it"
        Me.txt_Pv_Tr_it.ReadOnly = True
        Me.txt_Pv_Tr_it.Size = New System.Drawing.Size(52, 22)
        Me.txt_Pv_Tr_it.TabIndex = 8
        Me.txt_Pv_Tr_it.Tag = "X"
        Me.txt_Pv_Tr_it.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pic_It
        '
        Me.pic_It.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_It.Location = New System.Drawing.Point(13, 32)
        Me.pic_It.Name = "pic_It"
        Me.pic_It.Size = New System.Drawing.Size(63, 39)
        Me.pic_It.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_It.TabIndex = 13
        Me.pic_It.TabStop = False
        '
        'rdb_Ita
        '
        Me.rdb_Ita.AutoSize = True
        Me.rdb_Ita.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Ita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ita.Location = New System.Drawing.Point(90, 57)
        Me.rdb_Ita.Name = "rdb_Ita"
        Me.rdb_Ita.Size = New System.Drawing.Size(67, 17)
        Me.rdb_Ita.TabIndex = 2
        Me.rdb_Ita.Text = "Italiano"
        Me.rdb_Ita.UseVisualStyleBackColor = False
        '
        'lbl_Find
        '
        Me.lbl_Find.AutoSize = True
        Me.lbl_Find.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Find.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Find.Location = New System.Drawing.Point(162, 44)
        Me.lbl_Find.Name = "lbl_Find"
        Me.lbl_Find.Size = New System.Drawing.Size(24, 16)
        Me.lbl_Find.TabIndex = 176
        Me.lbl_Find.Text = "Cer"
        '
        'lbl_Avv_R
        '
        Me.lbl_Avv_R.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avv_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_R.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_R.Location = New System.Drawing.Point(10, 172)
        Me.lbl_Avv_R.Name = "lbl_Avv_R"
        Me.lbl_Avv_R.Size = New System.Drawing.Size(437, 49)
        Me.lbl_Avv_R.TabIndex = 150
        Me.lbl_Avv_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Regis
        '
        Me.btn_Regis.BackColor = System.Drawing.Color.Transparent
        Me.btn_Regis.Enabled = False
        Me.btn_Regis.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Regis.Location = New System.Drawing.Point(9, 228)
        Me.btn_Regis.Name = "btn_Regis"
        Me.btn_Regis.Size = New System.Drawing.Size(85, 25)
        Me.btn_Regis.TabIndex = 14
        Me.btn_Regis.Text = "Conferma"
        Me.btn_Regis.UseVisualStyleBackColor = False
        '
        'lbl_Reg
        '
        Me.lbl_Reg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Reg.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg.ForeColor = System.Drawing.Color.Red
        Me.lbl_Reg.Location = New System.Drawing.Point(107, 1)
        Me.lbl_Reg.Name = "lbl_Reg"
        Me.lbl_Reg.Size = New System.Drawing.Size(263, 28)
        Me.lbl_Reg.TabIndex = 163
        Me.lbl_Reg.Text = "Registrazione Utente"
        Me.lbl_Reg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pic_En
        '
        Me.pic_En.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_En.Location = New System.Drawing.Point(13, 83)
        Me.pic_En.Name = "pic_En"
        Me.pic_En.Size = New System.Drawing.Size(63, 39)
        Me.pic_En.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_En.TabIndex = 14
        Me.pic_En.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(411, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 16)
        Me.Label18.TabIndex = 171
        Me.Label18.Text = "Gen."
        '
        'txt_Onor_Call
        '
        Me.txt_Onor_Call.BackColor = System.Drawing.Color.White
        Me.txt_Onor_Call.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Onor_Call.ForeColor = System.Drawing.Color.Blue
        Me.txt_Onor_Call.Location = New System.Drawing.Point(406, 61)
        Me.txt_Onor_Call.Name = "txt_Onor_Call"
        Me.txt_Onor_Call.ReadOnly = True
        Me.txt_Onor_Call.Size = New System.Drawing.Size(41, 22)
        Me.txt_Onor_Call.TabIndex = 5
        Me.txt_Onor_Call.Tag = "X"
        Me.txt_Onor_Call.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Abil
        '
        Me.lbl_Abil.BackColor = System.Drawing.Color.White
        Me.lbl_Abil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Abil.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abil.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Abil.Location = New System.Drawing.Point(406, 143)
        Me.lbl_Abil.Name = "lbl_Abil"
        Me.lbl_Abil.Size = New System.Drawing.Size(41, 22)
        Me.lbl_Abil.TabIndex = 174
        Me.lbl_Abil.Tag = "X"
        Me.lbl_Abil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(272, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 16)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "Country"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(403, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 18)
        Me.Label8.TabIndex = 173
        Me.Label8.Text = "C. Onor"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_aggiorn
        '
        Me.btn_aggiorn.BackColor = System.Drawing.Color.Transparent
        Me.btn_aggiorn.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aggiorn.Location = New System.Drawing.Point(185, 228)
        Me.btn_aggiorn.Name = "btn_aggiorn"
        Me.btn_aggiorn.Size = New System.Drawing.Size(85, 25)
        Me.btn_aggiorn.TabIndex = 16
        Me.btn_aggiorn.Text = "Aggior"
        Me.btn_aggiorn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(408, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 175
        Me.Label4.Text = "Abil. S."
        '
        'btn_Clear_R
        '
        Me.btn_Clear_R.BackColor = System.Drawing.Color.Transparent
        Me.btn_Clear_R.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_R.Location = New System.Drawing.Point(274, 228)
        Me.btn_Clear_R.Name = "btn_Clear_R"
        Me.btn_Clear_R.Size = New System.Drawing.Size(85, 25)
        Me.btn_Clear_R.TabIndex = 17
        Me.btn_Clear_R.Text = "Cancella"
        Me.btn_Clear_R.UseVisualStyleBackColor = False
        '
        'txt_MF_R
        '
        Me.txt_MF_R.BackColor = System.Drawing.Color.White
        Me.txt_MF_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MF_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_MF_R.Location = New System.Drawing.Point(408, 103)
        Me.txt_MF_R.Name = "txt_MF_R"
        Me.txt_MF_R.ReadOnly = True
        Me.txt_MF_R.Size = New System.Drawing.Size(39, 22)
        Me.txt_MF_R.TabIndex = 10
        Me.txt_MF_R.Tag = "X"
        Me.txt_MF_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Email
        '
        Me.txt_Email.BackColor = System.Drawing.Color.White
        Me.txt_Email.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Email.ForeColor = System.Drawing.Color.Blue
        Me.txt_Email.Location = New System.Drawing.Point(7, 143)
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(190, 22)
        Me.txt_Email.TabIndex = 13
        Me.txt_Email.Tag = "X"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 16)
        Me.Label2.TabIndex = 170
        Me.Label2.Text = "Pv Res"
        '
        'pan_Lang
        '
        Me.pan_Lang.BackColor = System.Drawing.Color.Transparent
        Me.pan_Lang.Controls.Add(Me.rtb_Conf)
        Me.pan_Lang.Controls.Add(Me.rtb_Lang)
        Me.pan_Lang.Controls.Add(Me.btn_Conf)
        Me.pan_Lang.Controls.Add(Me.pic_Sp)
        Me.pan_Lang.Controls.Add(Me.pic_Fr)
        Me.pan_Lang.Controls.Add(Me.rdb_Fr)
        Me.pan_Lang.Controls.Add(Me.rdb_Sp)
        Me.pan_Lang.Controls.Add(Me.btn_Esci)
        Me.pan_Lang.Controls.Add(Me.pic_En)
        Me.pan_Lang.Controls.Add(Me.pic_It)
        Me.pan_Lang.Controls.Add(Me.rdb_Ita)
        Me.pan_Lang.Controls.Add(Me.rdb_Ing)
        Me.pan_Lang.Location = New System.Drawing.Point(11, 0)
        Me.pan_Lang.Name = "pan_Lang"
        Me.pan_Lang.Size = New System.Drawing.Size(457, 259)
        Me.pan_Lang.TabIndex = 181
        '
        'rtb_Conf
        '
        Me.rtb_Conf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Conf.ForeColor = System.Drawing.Color.Red
        Me.rtb_Conf.Location = New System.Drawing.Point(191, 194)
        Me.rtb_Conf.Name = "rtb_Conf"
        Me.rtb_Conf.Size = New System.Drawing.Size(252, 26)
        Me.rtb_Conf.TabIndex = 26
        Me.rtb_Conf.Text = ""
        '
        'rtb_Lang
        '
        Me.rtb_Lang.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Lang.ForeColor = System.Drawing.Color.Red
        Me.rtb_Lang.Location = New System.Drawing.Point(191, 32)
        Me.rtb_Lang.Name = "rtb_Lang"
        Me.rtb_Lang.Size = New System.Drawing.Size(252, 155)
        Me.rtb_Lang.TabIndex = 25
        Me.rtb_Lang.Text = ""
        '
        'btn_Conf
        '
        Me.btn_Conf.BackColor = System.Drawing.Color.Transparent
        Me.btn_Conf.Enabled = False
        Me.btn_Conf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Conf.Location = New System.Drawing.Point(14, 228)
        Me.btn_Conf.Name = "btn_Conf"
        Me.btn_Conf.Size = New System.Drawing.Size(76, 25)
        Me.btn_Conf.TabIndex = 24
        Me.btn_Conf.Text = "Conferma"
        Me.btn_Conf.UseVisualStyleBackColor = False
        '
        'pic_Sp
        '
        Me.pic_Sp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Sp.Location = New System.Drawing.Point(13, 175)
        Me.pic_Sp.Name = "pic_Sp"
        Me.pic_Sp.Size = New System.Drawing.Size(63, 39)
        Me.pic_Sp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Sp.TabIndex = 23
        Me.pic_Sp.TabStop = False
        '
        'pic_Fr
        '
        Me.pic_Fr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Fr.Location = New System.Drawing.Point(13, 130)
        Me.pic_Fr.Name = "pic_Fr"
        Me.pic_Fr.Size = New System.Drawing.Size(63, 39)
        Me.pic_Fr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Fr.TabIndex = 22
        Me.pic_Fr.TabStop = False
        '
        'rdb_Fr
        '
        Me.rdb_Fr.AutoSize = True
        Me.rdb_Fr.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Fr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Fr.Location = New System.Drawing.Point(87, 152)
        Me.rdb_Fr.Name = "rdb_Fr"
        Me.rdb_Fr.Size = New System.Drawing.Size(77, 17)
        Me.rdb_Fr.TabIndex = 20
        Me.rdb_Fr.Text = "Francese"
        Me.rdb_Fr.UseVisualStyleBackColor = False
        '
        'rdb_Sp
        '
        Me.rdb_Sp.AutoSize = True
        Me.rdb_Sp.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Sp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Sp.Location = New System.Drawing.Point(90, 197)
        Me.rdb_Sp.Name = "rdb_Sp"
        Me.rdb_Sp.Size = New System.Drawing.Size(78, 17)
        Me.rdb_Sp.TabIndex = 21
        Me.rdb_Sp.Text = "Spagnolo"
        Me.rdb_Sp.UseVisualStyleBackColor = False
        '
        'btn_Esci
        '
        Me.btn_Esci.BackColor = System.Drawing.Color.Transparent
        Me.btn_Esci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Esci.Location = New System.Drawing.Point(367, 227)
        Me.btn_Esci.Name = "btn_Esci"
        Me.btn_Esci.Size = New System.Drawing.Size(76, 25)
        Me.btn_Esci.TabIndex = 19
        Me.btn_Esci.Text = "End"
        Me.btn_Esci.UseVisualStyleBackColor = False
        '
        'rdb_Ing
        '
        Me.rdb_Ing.AutoSize = True
        Me.rdb_Ing.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Ing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ing.Location = New System.Drawing.Point(90, 109)
        Me.rdb_Ing.Name = "rdb_Ing"
        Me.rdb_Ing.Size = New System.Drawing.Size(66, 17)
        Me.rdb_Ing.TabIndex = 3
        Me.rdb_Ing.Text = "Inglese"
        Me.rdb_Ing.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(62, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 169
        Me.Label7.Text = "Pv Rtx Naz"
        '
        'btn_Exit
        '
        Me.btn_Exit.BackColor = System.Drawing.Color.Transparent
        Me.btn_Exit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.Location = New System.Drawing.Point(362, 228)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(85, 25)
        Me.btn_Exit.TabIndex = 18
        Me.btn_Exit.Text = "Uscita"
        Me.btn_Exit.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "E-Mail"
        '
        'lbl_Ope
        '
        Me.lbl_Ope.AutoSize = True
        Me.lbl_Ope.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ope.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope.Location = New System.Drawing.Point(272, 42)
        Me.lbl_Ope.Name = "lbl_Ope"
        Me.lbl_Ope.Size = New System.Drawing.Size(54, 16)
        Me.lbl_Ope.TabIndex = 167
        Me.lbl_Ope.Text = "Operatore"
        '
        'tim_Avv
        '
        Me.tim_Avv.Interval = 3000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "Prefix"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(64, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "Club"
        '
        'txt_Cou_R
        '
        Me.txt_Cou_R.BackColor = System.Drawing.Color.White
        Me.txt_Cou_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cou_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cou_R.Location = New System.Drawing.Point(195, 103)
        Me.txt_Cou_R.Name = "txt_Cou_R"
        Me.txt_Cou_R.ReadOnly = True
        Me.txt_Cou_R.Size = New System.Drawing.Size(202, 22)
        Me.txt_Cou_R.TabIndex = 9
        Me.txt_Cou_R.Tag = "Y"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(113, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 16)
        Me.Label11.TabIndex = 165
        Me.Label11.Text = "Unit"
        '
        'btn_Find_R
        '
        Me.btn_Find_R.BackColor = System.Drawing.Color.White
        Me.btn_Find_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find_R.Image = My.Resources.Resources.Find_04
        Me.btn_Find_R.Location = New System.Drawing.Point(161, 60)
        Me.btn_Find_R.Name = "btn_Find_R"
        Me.btn_Find_R.Size = New System.Drawing.Size(28, 28)
        Me.btn_Find_R.TabIndex = 3
        Me.btn_Find_R.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find_R.UseVisualStyleBackColor = False
        '
        'pan_Avv
        '
        Me.pan_Avv.BackColor = System.Drawing.Color.Transparent
        Me.pan_Avv.Controls.Add(Me.lbl_Ab_Wd)
        Me.pan_Avv.Controls.Add(Me.pic_Country)
        Me.pan_Avv.Controls.Add(Me.pic_Fissa)
        Me.pan_Avv.Controls.Add(Me.lbl_Ope_R)
        Me.pan_Avv.Controls.Add(Me.txt_Email_2)
        Me.pan_Avv.Controls.Add(Me.lbl_Conf_Ema)
        Me.pan_Avv.Controls.Add(Me.txt_Pv_Tr_it)
        Me.pan_Avv.Controls.Add(Me.lbl_Find)
        Me.pan_Avv.Controls.Add(Me.lbl_Avv_R)
        Me.pan_Avv.Controls.Add(Me.btn_Regis)
        Me.pan_Avv.Controls.Add(Me.lbl_Reg)
        Me.pan_Avv.Controls.Add(Me.Label18)
        Me.pan_Avv.Controls.Add(Me.txt_Onor_Call)
        Me.pan_Avv.Controls.Add(Me.lbl_Abil)
        Me.pan_Avv.Controls.Add(Me.Label5)
        Me.pan_Avv.Controls.Add(Me.Label8)
        Me.pan_Avv.Controls.Add(Me.btn_aggiorn)
        Me.pan_Avv.Controls.Add(Me.Label4)
        Me.pan_Avv.Controls.Add(Me.btn_Clear_R)
        Me.pan_Avv.Controls.Add(Me.txt_MF_R)
        Me.pan_Avv.Controls.Add(Me.txt_Email)
        Me.pan_Avv.Controls.Add(Me.Label2)
        Me.pan_Avv.Controls.Add(Me.Label7)
        Me.pan_Avv.Controls.Add(Me.btn_Exit)
        Me.pan_Avv.Controls.Add(Me.Label3)
        Me.pan_Avv.Controls.Add(Me.lbl_Ope)
        Me.pan_Avv.Controls.Add(Me.Label1)
        Me.pan_Avv.Controls.Add(Me.Label12)
        Me.pan_Avv.Controls.Add(Me.txt_Cou_R)
        Me.pan_Avv.Controls.Add(Me.Label11)
        Me.pan_Avv.Controls.Add(Me.btn_Find_R)
        Me.pan_Avv.Controls.Add(Me.txt_Pv_Rr)
        Me.pan_Avv.Controls.Add(Me.txt_Pref_R)
        Me.pan_Avv.Controls.Add(Me.txt_Club_R)
        Me.pan_Avv.Controls.Add(Me.txt_Pv_Tr)
        Me.pan_Avv.Controls.Add(Me.txt_Uni_R)
        Me.pan_Avv.Controls.Add(Me.Label6)
        Me.pan_Avv.Controls.Add(Me.btn_Mod_Anag)
        Me.pan_Avv.Controls.Add(Me.btn_Anag)
        Me.pan_Avv.Location = New System.Drawing.Point(10, 0)
        Me.pan_Avv.Name = "pan_Avv"
        Me.pan_Avv.Size = New System.Drawing.Size(458, 259)
        Me.pan_Avv.TabIndex = 180
        Me.pan_Avv.Visible = False
        '
        'lbl_Ab_Wd
        '
        Me.lbl_Ab_Wd.BackColor = System.Drawing.Color.White
        Me.lbl_Ab_Wd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Ab_Wd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ab_Wd.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ab_Wd.Location = New System.Drawing.Point(179, 104)
        Me.lbl_Ab_Wd.Name = "lbl_Ab_Wd"
        Me.lbl_Ab_Wd.Size = New System.Drawing.Size(11, 22)
        Me.lbl_Ab_Wd.TabIndex = 186
        Me.lbl_Ab_Wd.Tag = "X"
        Me.lbl_Ab_Wd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Ab_Wd.Visible = False
        '
        'pic_Country
        '
        Me.pic_Country.Location = New System.Drawing.Point(384, 3)
        Me.pic_Country.Name = "pic_Country"
        Me.pic_Country.Size = New System.Drawing.Size(70, 39)
        Me.pic_Country.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Country.TabIndex = 185
        Me.pic_Country.TabStop = False
        '
        'pic_Fissa
        '
        Me.pic_Fissa.Location = New System.Drawing.Point(0, 3)
        Me.pic_Fissa.Name = "pic_Fissa"
        Me.pic_Fissa.Size = New System.Drawing.Size(70, 39)
        Me.pic_Fissa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Fissa.TabIndex = 184
        Me.pic_Fissa.TabStop = False
        '
        'lbl_Ope_R
        '
        Me.lbl_Ope_R.BackColor = System.Drawing.Color.White
        Me.lbl_Ope_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Ope_R.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_R.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_R.Location = New System.Drawing.Point(196, 60)
        Me.lbl_Ope_R.Name = "lbl_Ope_R"
        Me.lbl_Ope_R.Size = New System.Drawing.Size(201, 22)
        Me.lbl_Ope_R.TabIndex = 183
        Me.lbl_Ope_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Email_2
        '
        Me.txt_Email_2.BackColor = System.Drawing.Color.White
        Me.txt_Email_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Email_2.ForeColor = System.Drawing.Color.Blue
        Me.txt_Email_2.Location = New System.Drawing.Point(207, 143)
        Me.txt_Email_2.Name = "txt_Email_2"
        Me.txt_Email_2.Size = New System.Drawing.Size(190, 22)
        Me.txt_Email_2.TabIndex = 181
        Me.txt_Email_2.Tag = "X"
        '
        'lbl_Conf_Ema
        '
        Me.lbl_Conf_Ema.AutoSize = True
        Me.lbl_Conf_Ema.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Conf_Ema.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Conf_Ema.Location = New System.Drawing.Point(265, 128)
        Me.lbl_Conf_Ema.Name = "lbl_Conf_Ema"
        Me.lbl_Conf_Ema.Size = New System.Drawing.Size(84, 16)
        Me.lbl_Conf_Ema.TabIndex = 182
        Me.lbl_Conf_Ema.Text = "Conferma E-Mail"
        '
        'txt_Pv_Rr
        '
        Me.txt_Pv_Rr.BackColor = System.Drawing.Color.White
        Me.txt_Pv_Rr.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pv_Rr.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pv_Rr.Location = New System.Drawing.Point(7, 103)
        Me.txt_Pv_Rr.Name = "txt_Pv_Rr"
        Me.txt_Pv_Rr.ReadOnly = True
        Me.txt_Pv_Rr.Size = New System.Drawing.Size(50, 22)
        Me.txt_Pv_Rr.TabIndex = 6
        Me.txt_Pv_Rr.Tag = "X"
        Me.txt_Pv_Rr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref_R
        '
        Me.txt_Pref_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref_R.Location = New System.Drawing.Point(7, 61)
        Me.txt_Pref_R.Name = "txt_Pref_R"
        Me.txt_Pref_R.Size = New System.Drawing.Size(45, 22)
        Me.txt_Pref_R.TabIndex = 0
        Me.txt_Pref_R.Tag = "Y"
        Me.txt_Pref_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Club_R
        '
        Me.txt_Club_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club_R.Location = New System.Drawing.Point(52, 61)
        Me.txt_Club_R.Name = "txt_Club_R"
        Me.txt_Club_R.Size = New System.Drawing.Size(55, 22)
        Me.txt_Club_R.TabIndex = 1
        Me.txt_Club_R.Tag = "Y"
        Me.txt_Club_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pv_Tr
        '
        Me.txt_Pv_Tr.BackColor = System.Drawing.Color.White
        Me.txt_Pv_Tr.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pv_Tr.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pv_Tr.Location = New System.Drawing.Point(64, 103)
        Me.txt_Pv_Tr.Name = "txt_Pv_Tr"
        Me.txt_Pv_Tr.ReadOnly = True
        Me.txt_Pv_Tr.Size = New System.Drawing.Size(52, 22)
        Me.txt_Pv_Tr.TabIndex = 7
        Me.txt_Pv_Tr.Tag = "X"
        Me.txt_Pv_Tr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Uni_R
        '
        Me.txt_Uni_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni_R.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni_R.Location = New System.Drawing.Point(107, 61)
        Me.txt_Uni_R.Name = "txt_Uni_R"
        Me.txt_Uni_R.Size = New System.Drawing.Size(50, 22)
        Me.txt_Uni_R.TabIndex = 2
        Me.txt_Uni_R.Tag = "Y"
        Me.txt_Uni_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(121, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 178
        Me.Label6.Text = "Pv Rtx Ita"
        '
        'btn_Mod_Anag
        '
        Me.btn_Mod_Anag.BackColor = System.Drawing.Color.Transparent
        Me.btn_Mod_Anag.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod_Anag.Location = New System.Drawing.Point(98, 228)
        Me.btn_Mod_Anag.Name = "btn_Mod_Anag"
        Me.btn_Mod_Anag.Size = New System.Drawing.Size(85, 25)
        Me.btn_Mod_Anag.TabIndex = 180
        Me.btn_Mod_Anag.Text = "Modifica"
        Me.btn_Mod_Anag.UseVisualStyleBackColor = False
        Me.btn_Mod_Anag.Visible = False
        '
        'btn_Anag
        '
        Me.btn_Anag.BackColor = System.Drawing.Color.Transparent
        Me.btn_Anag.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Anag.Location = New System.Drawing.Point(99, 228)
        Me.btn_Anag.Name = "btn_Anag"
        Me.btn_Anag.Size = New System.Drawing.Size(85, 25)
        Me.btn_Anag.TabIndex = 15
        Me.btn_Anag.Text = "Inser. F3"
        Me.btn_Anag.UseVisualStyleBackColor = False
        Me.btn_Anag.Visible = False
        '
        'frm_Regist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 268)
        Me.Controls.Add(Me.pan_Avv)
        Me.Controls.Add(Me.pan_Lang)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Regist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Regist"
        CType(Me.pic_It, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_En, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan_Lang.ResumeLayout(False)
        Me.pan_Lang.PerformLayout()
        CType(Me.pic_Sp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Fr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan_Avv.ResumeLayout(False)
        Me.pan_Avv.PerformLayout()
        CType(Me.pic_Country, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Fissa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_Pv_Tr_it As System.Windows.Forms.TextBox
    Friend WithEvents pic_It As System.Windows.Forms.PictureBox
    Friend WithEvents rdb_Ita As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Find As System.Windows.Forms.Label
    Friend WithEvents lbl_Avv_R As System.Windows.Forms.Label
    Friend WithEvents btn_Regis As System.Windows.Forms.Button
    Friend WithEvents lbl_Reg As System.Windows.Forms.Label
    Friend WithEvents pic_En As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_Onor_Call As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Abil As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_aggiorn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_Clear_R As System.Windows.Forms.Button
    Friend WithEvents txt_MF_R As System.Windows.Forms.TextBox
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pan_Lang As System.Windows.Forms.Panel
    Friend WithEvents rdb_Ing As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Ope As System.Windows.Forms.Label
    Friend WithEvents tim_Avv As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_Cou_R As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_Find_R As System.Windows.Forms.Button
    Friend WithEvents pan_Avv As System.Windows.Forms.Panel
    Friend WithEvents txt_Pv_Rr As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pref_R As System.Windows.Forms.TextBox
    Friend WithEvents txt_Club_R As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pv_Tr As System.Windows.Forms.TextBox
    Friend WithEvents txt_Uni_R As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_Anag As System.Windows.Forms.Button
    Friend WithEvents btn_Mod_Anag As System.Windows.Forms.Button
    Friend WithEvents btn_Esci As System.Windows.Forms.Button
    Friend WithEvents txt_Email_2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Conf_Ema As System.Windows.Forms.Label
    Friend WithEvents lbl_Ope_R As System.Windows.Forms.Label
    Friend WithEvents pic_Sp As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Fr As System.Windows.Forms.PictureBox
    Friend WithEvents rdb_Fr As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Sp As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Conf As System.Windows.Forms.Button
    Friend WithEvents rtb_Lang As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb_Conf As System.Windows.Forms.RichTextBox
    Friend WithEvents pic_Country As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Fissa As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Ab_Wd As System.Windows.Forms.Label
End Class
