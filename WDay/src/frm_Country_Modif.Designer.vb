<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Country_Modif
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Country_Modif))
        Me.btn_Uscit = New System.Windows.Forms.Button
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.btn_Del = New System.Windows.Forms.Button
        Me.btn_Sav_M = New System.Windows.Forms.Button
        Me.pic_Static = New System.Windows.Forms.PictureBox
        Me.pic_Coll = New System.Windows.Forms.PictureBox
        Me.lbl_Tit_Coun_M = New System.Windows.Forms.Label
        Me.lbl_Avvi_M = New System.Windows.Forms.Label
        Me.btn_AT_n = New System.Windows.Forms.Button
        Me.lbl_Prefix_M = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_Cou_T = New System.Windows.Forms.Label
        Me.lbl_Continent = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb_Cont_S = New System.Windows.Forms.ComboBox
        Me.lbl_Itu_Def = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl_Zon_Def = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_OM_Pref = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl_Zone = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmb_Zon_Cer = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_Pre_OM = New System.Windows.Forms.TextBox
        Me.btn_Add_Zon = New System.Windows.Forms.Button
        Me.btn_Zon_Def = New System.Windows.Forms.Button
        Me.lbl_Itu = New System.Windows.Forms.Label
        Me.btn_Itu_D = New System.Windows.Forms.Button
        Me.btn_Itu_Ad = New System.Windows.Forms.Button
        Me.cmb_Itu = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmb_Prefix = New System.Windows.Forms.ComboBox
        Me.btn_C01 = New System.Windows.Forms.Button
        Me.btn_C03 = New System.Windows.Forms.Button
        Me.btn_C02 = New System.Windows.Forms.Button
        Me.btn_C04 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.btn_M01 = New System.Windows.Forms.Button
        Me.btn_M03 = New System.Windows.Forms.Button
        Me.btn_M02 = New System.Windows.Forms.Button
        Me.btn_M04 = New System.Windows.Forms.Button
        Me.lbl_AT_n = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lbl_Cou_Name = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbl_Dele = New System.Windows.Forms.Label
        Me.btn_Undel = New System.Windows.Forms.Button
        Me.btn_M05 = New System.Windows.Forms.Button
        Me.btn_C05 = New System.Windows.Forms.Button
        Me.tim_Rit = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Coll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(462, 289)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(52, 52)
        Me.btn_Uscit.TabIndex = 9
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = My.Resources.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(348, 289)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear.TabIndex = 6
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'btn_Del
        '
        Me.btn_Del.BackColor = System.Drawing.Color.White
        Me.btn_Del.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del.Image = My.Resources.Resources.Delete_32
        Me.btn_Del.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Del.Location = New System.Drawing.Point(406, 289)
        Me.btn_Del.Name = "btn_Del"
        Me.btn_Del.Size = New System.Drawing.Size(52, 52)
        Me.btn_Del.TabIndex = 7
        Me.btn_Del.Text = "Annul"
        Me.btn_Del.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Del.UseVisualStyleBackColor = False
        Me.btn_Del.Visible = False
        '
        'btn_Sav_M
        '
        Me.btn_Sav_M.BackColor = System.Drawing.Color.White
        Me.btn_Sav_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav_M.Image = My.Resources.Resources.Save_01
        Me.btn_Sav_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav_M.Location = New System.Drawing.Point(290, 289)
        Me.btn_Sav_M.Name = "btn_Sav_M"
        Me.btn_Sav_M.Size = New System.Drawing.Size(52, 52)
        Me.btn_Sav_M.TabIndex = 5
        Me.btn_Sav_M.Text = "Save"
        Me.btn_Sav_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav_M.UseVisualStyleBackColor = False
        '
        'pic_Static
        '
        Me.pic_Static.BackColor = System.Drawing.SystemColors.Control
        Me.pic_Static.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Static.Location = New System.Drawing.Point(12, 5)
        Me.pic_Static.Name = "pic_Static"
        Me.pic_Static.Size = New System.Drawing.Size(75, 47)
        Me.pic_Static.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Static.TabIndex = 269
        Me.pic_Static.TabStop = False
        '
        'pic_Coll
        '
        Me.pic_Coll.BackColor = System.Drawing.Color.Transparent
        Me.pic_Coll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Coll.Location = New System.Drawing.Point(439, 5)
        Me.pic_Coll.Name = "pic_Coll"
        Me.pic_Coll.Size = New System.Drawing.Size(75, 47)
        Me.pic_Coll.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Coll.TabIndex = 270
        Me.pic_Coll.TabStop = False
        '
        'lbl_Tit_Coun_M
        '
        Me.lbl_Tit_Coun_M.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Coun_M.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Coun_M.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Coun_M.Location = New System.Drawing.Point(107, 5)
        Me.lbl_Tit_Coun_M.Name = "lbl_Tit_Coun_M"
        Me.lbl_Tit_Coun_M.Size = New System.Drawing.Size(312, 42)
        Me.lbl_Tit_Coun_M.TabIndex = 271
        Me.lbl_Tit_Coun_M.Text = "Country M"
        Me.lbl_Tit_Coun_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Avvi_M
        '
        Me.lbl_Avvi_M.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi_M.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi_M.Location = New System.Drawing.Point(12, 233)
        Me.lbl_Avvi_M.Name = "lbl_Avvi_M"
        Me.lbl_Avvi_M.Size = New System.Drawing.Size(502, 45)
        Me.lbl_Avvi_M.TabIndex = 272
        Me.lbl_Avvi_M.Text = "Avvisi"
        Me.lbl_Avvi_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_AT_n
        '
        Me.btn_AT_n.BackColor = System.Drawing.Color.White
        Me.btn_AT_n.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AT_n.Image = My.Resources.Resources.Mate_01
        Me.btn_AT_n.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_AT_n.Location = New System.Drawing.Point(209, 289)
        Me.btn_AT_n.Name = "btn_AT_n"
        Me.btn_AT_n.Size = New System.Drawing.Size(52, 52)
        Me.btn_AT_n.TabIndex = 287
        Me.btn_AT_n.Text = "AT n."
        Me.btn_AT_n.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_AT_n.UseVisualStyleBackColor = False
        '
        'lbl_Prefix_M
        '
        Me.lbl_Prefix_M.BackColor = System.Drawing.Color.White
        Me.lbl_Prefix_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Prefix_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prefix_M.ForeColor = System.Drawing.Color.Red
        Me.lbl_Prefix_M.Location = New System.Drawing.Point(12, 72)
        Me.lbl_Prefix_M.Name = "lbl_Prefix_M"
        Me.lbl_Prefix_M.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Prefix_M.TabIndex = 291
        Me.lbl_Prefix_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 290
        Me.Label1.Text = "Prefix"
        '
        'lbl_Cou_T
        '
        Me.lbl_Cou_T.AutoSize = True
        Me.lbl_Cou_T.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cou_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cou_T.ForeColor = System.Drawing.Color.Black
        Me.lbl_Cou_T.Location = New System.Drawing.Point(121, 56)
        Me.lbl_Cou_T.Name = "lbl_Cou_T"
        Me.lbl_Cou_T.Size = New System.Drawing.Size(50, 13)
        Me.lbl_Cou_T.TabIndex = 289
        Me.lbl_Cou_T.Text = "Country"
        '
        'lbl_Continent
        '
        Me.lbl_Continent.BackColor = System.Drawing.Color.White
        Me.lbl_Continent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Continent.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Continent.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Continent.Location = New System.Drawing.Point(358, 203)
        Me.lbl_Continent.Name = "lbl_Continent"
        Me.lbl_Continent.Size = New System.Drawing.Size(119, 20)
        Me.lbl_Continent.TabIndex = 294
        Me.lbl_Continent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(391, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 293
        Me.Label3.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(324, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 292
        Me.Label2.Text = "Continent"
        '
        'cmb_Cont_S
        '
        Me.cmb_Cont_S.Enabled = False
        Me.cmb_Cont_S.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Cont_S.ForeColor = System.Drawing.Color.Red
        Me.cmb_Cont_S.FormattingEnabled = True
        Me.cmb_Cont_S.Location = New System.Drawing.Point(305, 202)
        Me.cmb_Cont_S.Name = "cmb_Cont_S"
        Me.cmb_Cont_S.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Cont_S.TabIndex = 295
        '
        'lbl_Itu_Def
        '
        Me.lbl_Itu_Def.BackColor = System.Drawing.Color.White
        Me.lbl_Itu_Def.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Itu_Def.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Itu_Def.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Itu_Def.Location = New System.Drawing.Point(193, 162)
        Me.lbl_Itu_Def.Name = "lbl_Itu_Def"
        Me.lbl_Itu_Def.Size = New System.Drawing.Size(37, 20)
        Me.lbl_Itu_Def.TabIndex = 305
        Me.lbl_Itu_Def.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(187, 146)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 304
        Me.Label16.Text = "Default"
        '
        'lbl_Zon_Def
        '
        Me.lbl_Zon_Def.BackColor = System.Drawing.Color.White
        Me.lbl_Zon_Def.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Zon_Def.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Zon_Def.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Zon_Def.Location = New System.Drawing.Point(193, 118)
        Me.lbl_Zon_Def.Name = "lbl_Zon_Def"
        Me.lbl_Zon_Def.Size = New System.Drawing.Size(37, 20)
        Me.lbl_Zon_Def.TabIndex = 303
        Me.lbl_Zon_Def.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(62, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 301
        Me.Label9.Text = "Itu Zone"
        '
        'txt_OM_Pref
        '
        Me.txt_OM_Pref.BackColor = System.Drawing.Color.White
        Me.txt_OM_Pref.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OM_Pref.ForeColor = System.Drawing.Color.Blue
        Me.txt_OM_Pref.Location = New System.Drawing.Point(12, 202)
        Me.txt_OM_Pref.Name = "txt_OM_Pref"
        Me.txt_OM_Pref.ReadOnly = True
        Me.txt_OM_Pref.Size = New System.Drawing.Size(249, 22)
        Me.txt_OM_Pref.TabIndex = 300
        Me.txt_OM_Pref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(96, 186)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 299
        Me.Label13.Text = "OM Prefix"
        '
        'lbl_Zone
        '
        Me.lbl_Zone.BackColor = System.Drawing.Color.White
        Me.lbl_Zone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Zone.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Zone.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Zone.Location = New System.Drawing.Point(12, 115)
        Me.lbl_Zone.Name = "lbl_Zone"
        Me.lbl_Zone.Size = New System.Drawing.Size(159, 22)
        Me.lbl_Zone.TabIndex = 298
        Me.lbl_Zone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(189, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 297
        Me.Label7.Text = "Default"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(65, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 296
        Me.Label6.Text = "CQ Zone"
        '
        'cmb_Zon_Cer
        '
        Me.cmb_Zon_Cer.Enabled = False
        Me.cmb_Zon_Cer.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon_Cer.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Zon_Cer.FormattingEnabled = True
        Me.cmb_Zon_Cer.IntegralHeight = False
        Me.cmb_Zon_Cer.Location = New System.Drawing.Point(257, 115)
        Me.cmb_Zon_Cer.MaxDropDownItems = 10
        Me.cmb_Zon_Cer.Name = "cmb_Zon_Cer"
        Me.cmb_Zon_Cer.Size = New System.Drawing.Size(48, 24)
        Me.cmb_Zon_Cer.TabIndex = 309
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(254, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 311
        Me.Label8.Text = "CQ Zone"
        '
        'txt_Pre_OM
        '
        Me.txt_Pre_OM.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pre_OM.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pre_OM.Location = New System.Drawing.Point(257, 117)
        Me.txt_Pre_OM.Name = "txt_Pre_OM"
        Me.txt_Pre_OM.Size = New System.Drawing.Size(48, 22)
        Me.txt_Pre_OM.TabIndex = 308
        Me.txt_Pre_OM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Add_Zon
        '
        Me.btn_Add_Zon.Enabled = False
        Me.btn_Add_Zon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Add_Zon.Location = New System.Drawing.Point(358, 114)
        Me.btn_Add_Zon.Name = "btn_Add_Zon"
        Me.btn_Add_Zon.Size = New System.Drawing.Size(75, 24)
        Me.btn_Add_Zon.TabIndex = 312
        Me.btn_Add_Zon.Text = "Add. Zone"
        Me.btn_Add_Zon.UseVisualStyleBackColor = True
        '
        'btn_Zon_Def
        '
        Me.btn_Zon_Def.Enabled = False
        Me.btn_Zon_Def.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Zon_Def.Location = New System.Drawing.Point(439, 114)
        Me.btn_Zon_Def.Name = "btn_Zon_Def"
        Me.btn_Zon_Def.Size = New System.Drawing.Size(75, 24)
        Me.btn_Zon_Def.TabIndex = 313
        Me.btn_Zon_Def.Text = "Zone Def."
        Me.btn_Zon_Def.UseVisualStyleBackColor = True
        '
        'lbl_Itu
        '
        Me.lbl_Itu.BackColor = System.Drawing.Color.White
        Me.lbl_Itu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Itu.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Itu.Location = New System.Drawing.Point(12, 160)
        Me.lbl_Itu.Name = "lbl_Itu"
        Me.lbl_Itu.Size = New System.Drawing.Size(161, 22)
        Me.lbl_Itu.TabIndex = 314
        Me.lbl_Itu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Itu_D
        '
        Me.btn_Itu_D.Enabled = False
        Me.btn_Itu_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Itu_D.Location = New System.Drawing.Point(439, 159)
        Me.btn_Itu_D.Name = "btn_Itu_D"
        Me.btn_Itu_D.Size = New System.Drawing.Size(75, 24)
        Me.btn_Itu_D.TabIndex = 319
        Me.btn_Itu_D.Text = "Itu Def."
        Me.btn_Itu_D.UseVisualStyleBackColor = True
        '
        'btn_Itu_Ad
        '
        Me.btn_Itu_Ad.Enabled = False
        Me.btn_Itu_Ad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Itu_Ad.Location = New System.Drawing.Point(358, 158)
        Me.btn_Itu_Ad.Name = "btn_Itu_Ad"
        Me.btn_Itu_Ad.Size = New System.Drawing.Size(75, 24)
        Me.btn_Itu_Ad.TabIndex = 318
        Me.btn_Itu_Ad.Text = "Add. Itu"
        Me.btn_Itu_Ad.UseVisualStyleBackColor = True
        '
        'cmb_Itu
        '
        Me.cmb_Itu.Enabled = False
        Me.cmb_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Itu.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Itu.FormattingEnabled = True
        Me.cmb_Itu.IntegralHeight = False
        Me.cmb_Itu.Location = New System.Drawing.Point(257, 159)
        Me.cmb_Itu.MaxDropDownItems = 10
        Me.cmb_Itu.Name = "cmb_Itu"
        Me.cmb_Itu.Size = New System.Drawing.Size(48, 24)
        Me.cmb_Itu.TabIndex = 316
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(254, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 317
        Me.Label5.Text = "Itu Zone"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(257, 161)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox1.TabIndex = 315
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(354, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 321
        Me.Label10.Text = "Select"
        '
        'cmb_Prefix
        '
        Me.cmb_Prefix.Enabled = False
        Me.cmb_Prefix.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Prefix.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Prefix.FormattingEnabled = True
        Me.cmb_Prefix.IntegralHeight = False
        Me.cmb_Prefix.Location = New System.Drawing.Point(308, 72)
        Me.cmb_Prefix.MaxDropDownItems = 10
        Me.cmb_Prefix.Name = "cmb_Prefix"
        Me.cmb_Prefix.Size = New System.Drawing.Size(176, 24)
        Me.cmb_Prefix.TabIndex = 320
        '
        'btn_C01
        '
        Me.btn_C01.BackColor = System.Drawing.Color.Yellow
        Me.btn_C01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C01.Location = New System.Drawing.Point(490, 72)
        Me.btn_C01.Name = "btn_C01"
        Me.btn_C01.Size = New System.Drawing.Size(24, 23)
        Me.btn_C01.TabIndex = 322
        Me.btn_C01.Text = "C"
        Me.btn_C01.UseVisualStyleBackColor = False
        Me.btn_C01.Visible = False
        '
        'btn_C03
        '
        Me.btn_C03.BackColor = System.Drawing.Color.Yellow
        Me.btn_C03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C03.Location = New System.Drawing.Point(311, 161)
        Me.btn_C03.Name = "btn_C03"
        Me.btn_C03.Size = New System.Drawing.Size(24, 23)
        Me.btn_C03.TabIndex = 2
        Me.btn_C03.Text = "C"
        Me.btn_C03.UseVisualStyleBackColor = False
        Me.btn_C03.Visible = False
        '
        'btn_C02
        '
        Me.btn_C02.BackColor = System.Drawing.Color.Yellow
        Me.btn_C02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C02.Location = New System.Drawing.Point(311, 115)
        Me.btn_C02.Name = "btn_C02"
        Me.btn_C02.Size = New System.Drawing.Size(24, 23)
        Me.btn_C02.TabIndex = 1
        Me.btn_C02.Text = "C"
        Me.btn_C02.UseVisualStyleBackColor = False
        Me.btn_C02.Visible = False
        '
        'btn_C04
        '
        Me.btn_C04.BackColor = System.Drawing.Color.Yellow
        Me.btn_C04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C04.Location = New System.Drawing.Point(267, 203)
        Me.btn_C04.Name = "btn_C04"
        Me.btn_C04.Size = New System.Drawing.Size(24, 23)
        Me.btn_C04.TabIndex = 325
        Me.btn_C04.Text = "C"
        Me.btn_C04.UseVisualStyleBackColor = False
        Me.btn_C04.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(403, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 326
        Me.Label11.Text = "Country"
        '
        'btn_M01
        '
        Me.btn_M01.BackColor = System.Drawing.Color.White
        Me.btn_M01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M01.Location = New System.Drawing.Point(490, 73)
        Me.btn_M01.Name = "btn_M01"
        Me.btn_M01.Size = New System.Drawing.Size(24, 23)
        Me.btn_M01.TabIndex = 0
        Me.btn_M01.Text = "M"
        Me.btn_M01.UseVisualStyleBackColor = False
        '
        'btn_M03
        '
        Me.btn_M03.BackColor = System.Drawing.Color.White
        Me.btn_M03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M03.Location = New System.Drawing.Point(311, 162)
        Me.btn_M03.Name = "btn_M03"
        Me.btn_M03.Size = New System.Drawing.Size(24, 23)
        Me.btn_M03.TabIndex = 329
        Me.btn_M03.Text = "M"
        Me.btn_M03.UseVisualStyleBackColor = False
        '
        'btn_M02
        '
        Me.btn_M02.BackColor = System.Drawing.Color.White
        Me.btn_M02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M02.Location = New System.Drawing.Point(311, 116)
        Me.btn_M02.Name = "btn_M02"
        Me.btn_M02.Size = New System.Drawing.Size(24, 23)
        Me.btn_M02.TabIndex = 328
        Me.btn_M02.Text = "M"
        Me.btn_M02.UseVisualStyleBackColor = False
        '
        'btn_M04
        '
        Me.btn_M04.BackColor = System.Drawing.Color.White
        Me.btn_M04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M04.Location = New System.Drawing.Point(267, 202)
        Me.btn_M04.Name = "btn_M04"
        Me.btn_M04.Size = New System.Drawing.Size(24, 23)
        Me.btn_M04.TabIndex = 3
        Me.btn_M04.Text = "M"
        Me.btn_M04.UseVisualStyleBackColor = False
        '
        'lbl_AT_n
        '
        Me.lbl_AT_n.BackColor = System.Drawing.Color.White
        Me.lbl_AT_n.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_AT_n.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT_n.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT_n.Location = New System.Drawing.Point(12, 308)
        Me.lbl_AT_n.Name = "lbl_AT_n"
        Me.lbl_AT_n.Size = New System.Drawing.Size(45, 20)
        Me.lbl_AT_n.TabIndex = 331
        Me.lbl_AT_n.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(9, 289)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 332
        Me.Label14.Text = "AT Num."
        '
        'lbl_Cou_Name
        '
        Me.lbl_Cou_Name.BackColor = System.Drawing.Color.White
        Me.lbl_Cou_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cou_Name.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cou_Name.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cou_Name.Location = New System.Drawing.Point(71, 72)
        Me.lbl_Cou_Name.Name = "lbl_Cou_Name"
        Me.lbl_Cou_Name.Size = New System.Drawing.Size(159, 22)
        Me.lbl_Cou_Name.TabIndex = 333
        Me.lbl_Cou_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(254, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 335
        Me.Label15.Text = "Del."
        '
        'lbl_Dele
        '
        Me.lbl_Dele.BackColor = System.Drawing.Color.White
        Me.lbl_Dele.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Dele.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Dele.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Dele.Location = New System.Drawing.Point(257, 72)
        Me.lbl_Dele.Name = "lbl_Dele"
        Me.lbl_Dele.Size = New System.Drawing.Size(22, 22)
        Me.lbl_Dele.TabIndex = 334
        Me.lbl_Dele.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Undel
        '
        Me.btn_Undel.BackColor = System.Drawing.Color.White
        Me.btn_Undel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Undel.Image = My.Resources.Resources.Agg_02
        Me.btn_Undel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Undel.Location = New System.Drawing.Point(406, 289)
        Me.btn_Undel.Name = "btn_Undel"
        Me.btn_Undel.Size = New System.Drawing.Size(52, 52)
        Me.btn_Undel.TabIndex = 8
        Me.btn_Undel.Text = "Undel"
        Me.btn_Undel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Undel.UseVisualStyleBackColor = False
        Me.btn_Undel.Visible = False
        '
        'btn_M05
        '
        Me.btn_M05.BackColor = System.Drawing.Color.White
        Me.btn_M05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_M05.Location = New System.Drawing.Point(490, 201)
        Me.btn_M05.Name = "btn_M05"
        Me.btn_M05.Size = New System.Drawing.Size(24, 23)
        Me.btn_M05.TabIndex = 337
        Me.btn_M05.Text = "M"
        Me.btn_M05.UseVisualStyleBackColor = False
        '
        'btn_C05
        '
        Me.btn_C05.BackColor = System.Drawing.Color.Yellow
        Me.btn_C05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C05.Location = New System.Drawing.Point(490, 202)
        Me.btn_C05.Name = "btn_C05"
        Me.btn_C05.Size = New System.Drawing.Size(24, 23)
        Me.btn_C05.TabIndex = 4
        Me.btn_C05.Text = "C"
        Me.btn_C05.UseVisualStyleBackColor = False
        Me.btn_C05.Visible = False
        '
        'tim_Rit
        '
        Me.tim_Rit.Interval = 1000
        '
        'frm_Country_Modif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 348)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl_Dele)
        Me.Controls.Add(Me.lbl_Cou_Name)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_AT_n)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmb_Prefix)
        Me.Controls.Add(Me.btn_Itu_D)
        Me.Controls.Add(Me.btn_Itu_Ad)
        Me.Controls.Add(Me.cmb_Itu)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl_Itu)
        Me.Controls.Add(Me.btn_Zon_Def)
        Me.Controls.Add(Me.btn_Add_Zon)
        Me.Controls.Add(Me.cmb_Zon_Cer)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_Pre_OM)
        Me.Controls.Add(Me.lbl_Itu_Def)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_Zon_Def)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_OM_Pref)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_Zone)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmb_Cont_S)
        Me.Controls.Add(Me.lbl_Continent)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Prefix_M)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_Cou_T)
        Me.Controls.Add(Me.btn_AT_n)
        Me.Controls.Add(Me.pic_Static)
        Me.Controls.Add(Me.pic_Coll)
        Me.Controls.Add(Me.lbl_Tit_Coun_M)
        Me.Controls.Add(Me.lbl_Avvi_M)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Sav_M)
        Me.Controls.Add(Me.btn_M04)
        Me.Controls.Add(Me.btn_M01)
        Me.Controls.Add(Me.btn_C01)
        Me.Controls.Add(Me.btn_C02)
        Me.Controls.Add(Me.btn_C03)
        Me.Controls.Add(Me.btn_C04)
        Me.Controls.Add(Me.btn_C05)
        Me.Controls.Add(Me.btn_Del)
        Me.Controls.Add(Me.btn_Undel)
        Me.Controls.Add(Me.btn_M02)
        Me.Controls.Add(Me.btn_M03)
        Me.Controls.Add(Me.btn_M05)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Country_Modif"
        Me.Text = "Modifica Country"
        Me.TopMost = True
        CType(Me.pic_Static, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Coll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents btn_Del As System.Windows.Forms.Button
    Friend WithEvents btn_Sav_M As System.Windows.Forms.Button
    Friend WithEvents pic_Static As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Coll As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Tit_Coun_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Avvi_M As System.Windows.Forms.Label
    Friend WithEvents btn_AT_n As System.Windows.Forms.Button
    Friend WithEvents lbl_Prefix_M As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cou_T As System.Windows.Forms.Label
    Friend WithEvents lbl_Continent As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb_Cont_S As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Itu_Def As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_Zon_Def As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_OM_Pref As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_Zone As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon_Cer As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_Pre_OM As System.Windows.Forms.TextBox
    Friend WithEvents btn_Add_Zon As System.Windows.Forms.Button
    Friend WithEvents btn_Zon_Def As System.Windows.Forms.Button
    Friend WithEvents lbl_Itu As System.Windows.Forms.Label
    Friend WithEvents btn_Itu_D As System.Windows.Forms.Button
    Friend WithEvents btn_Itu_Ad As System.Windows.Forms.Button
    Friend WithEvents cmb_Itu As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmb_Prefix As System.Windows.Forms.ComboBox
    Friend WithEvents btn_C01 As System.Windows.Forms.Button
    Friend WithEvents btn_C03 As System.Windows.Forms.Button
    Friend WithEvents btn_C02 As System.Windows.Forms.Button
    Friend WithEvents btn_C04 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_M01 As System.Windows.Forms.Button
    Friend WithEvents btn_M03 As System.Windows.Forms.Button
    Friend WithEvents btn_M02 As System.Windows.Forms.Button
    Friend WithEvents btn_M04 As System.Windows.Forms.Button
    Friend WithEvents lbl_AT_n As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cou_Name As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_Dele As System.Windows.Forms.Label
    Friend WithEvents btn_Undel As System.Windows.Forms.Button
    Friend WithEvents btn_M05 As System.Windows.Forms.Button
    Friend WithEvents btn_C05 As System.Windows.Forms.Button
    Friend WithEvents tim_Rit As System.Windows.Forms.Timer
End Class
