Partial Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Anag_Mod_Ins))
        Me.tim_Ritar = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_Sig_Con = New System.Windows.Forms.Label()
        Me.lbl_Contin = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb_Zon = New System.Windows.Forms.ComboBox()
        Me.lbl_Desc_Con = New System.Windows.Forms.Label()
        Me.btn_Find_M = New System.Windows.Forms.Button()
        Me.lbl_Call = New System.Windows.Forms.Label()
        Me.lbl_Call_M2 = New System.Windows.Forms.Label()
        Me.lbl_Coun_Rtx_I = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_Anno = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_oper_I = New System.Windows.Forms.Button()
        Me.lbl_Coun_Res_I = New System.Windows.Forms.Label()
        Me.btn_Clear_I = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_At_I = New System.Windows.Forms.Label()
        Me.lbl_Onor = New System.Windows.Forms.Label()
        Me.lbl_As = New System.Windows.Forms.Label()
        Me.lbl_Awc = New System.Windows.Forms.Label()
        Me.lbl_Wd = New System.Windows.Forms.Label()
        Me.lbl_Ita = New System.Windows.Forms.Label()
        Me.lbl_Naz = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lbl_Reg_Rt_I = New System.Windows.Forms.Label()
        Me.lbl_Reg_Re_I = New System.Windows.Forms.Label()
        Me.btn_Usit_02 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lbl_Abi = New System.Windows.Forms.Label()
        Me.lbl_Cr = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_Ita_Est_I = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_Cap_Rt_I = New System.Windows.Forms.TextBox()
        Me.lbl_Conf_E = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Ema_2_I = New System.Windows.Forms.TextBox()
        Me.txt_Ema_1_I = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmb_Pvre = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_Cap_Re_I = New System.Windows.Forms.TextBox()
        Me.lbl_Call_I = New System.Windows.Forms.Label()
        Me.txt_Gen_I = New System.Windows.Forms.TextBox()
        Me.txt_Oper_I = New System.Windows.Forms.TextBox()
        Me.txt_Club_I = New System.Windows.Forms.TextBox()
        Me.txt_Uni_I = New System.Windows.Forms.TextBox()
        Me.txt_Pref_I = New System.Windows.Forms.TextBox()
        Me.cmb_Pvrt = New System.Windows.Forms.ComboBox()
        Me.btn_Salv_02 = New System.Windows.Forms.Button()
        Me.lbl_Avvi_I = New System.Windows.Forms.Label()
        Me.lbl_Ins_Mod = New System.Windows.Forms.Label()
        Me.cmb_Country_I = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.btn_Abil = New System.Windows.Forms.Button()
        Me.btn_Delet = New System.Windows.Forms.Button()
        Me.lbl_Op = New System.Windows.Forms.Label()
        Me.lbl_Tit_Na = New System.Windows.Forms.Label()
        Me.lbl_Anz = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_Itu = New System.Windows.Forms.ComboBox()
        Me.cmb_Anni = New System.Windows.Forms.ComboBox()
        Me.lbl_Pn = New System.Windows.Forms.Label()
        Me.lbl_Pa = New System.Windows.Forms.Label()
        Me.lbl_Pw = New System.Windows.Forms.Label()
        Me.lbl_Pi = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Id = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Chb_Abil = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'tim_Ritar
        '
        Me.tim_Ritar.Interval = 2500
        '
        'lbl_Sig_Con
        '
        Me.lbl_Sig_Con.BackColor = System.Drawing.Color.White
        Me.lbl_Sig_Con.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Sig_Con.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sig_Con.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Sig_Con.Location = New System.Drawing.Point(283, 212)
        Me.lbl_Sig_Con.Name = "lbl_Sig_Con"
        Me.lbl_Sig_Con.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Sig_Con.TabIndex = 288
        Me.lbl_Sig_Con.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Contin
        '
        Me.lbl_Contin.AutoSize = True
        Me.lbl_Contin.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Contin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Contin.Location = New System.Drawing.Point(356, 196)
        Me.lbl_Contin.Name = "lbl_Contin"
        Me.lbl_Contin.Size = New System.Drawing.Size(65, 13)
        Me.lbl_Contin.TabIndex = 287
        Me.lbl_Contin.Text = " Continent"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(490, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 286
        Me.Label16.Text = "Cq Zone"
        '
        'cmb_Zon
        '
        Me.cmb_Zon.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Zon.FormattingEnabled = True
        Me.cmb_Zon.IntegralHeight = False
        Me.cmb_Zon.Location = New System.Drawing.Point(494, 212)
        Me.cmb_Zon.MaxDropDownItems = 6
        Me.cmb_Zon.Name = "cmb_Zon"
        Me.cmb_Zon.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Zon.TabIndex = 15
        '
        'lbl_Desc_Con
        '
        Me.lbl_Desc_Con.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Con.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc_Con.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Con.ForeColor = System.Drawing.Color.Red
        Me.lbl_Desc_Con.Location = New System.Drawing.Point(329, 212)
        Me.lbl_Desc_Con.Name = "lbl_Desc_Con"
        Me.lbl_Desc_Con.Size = New System.Drawing.Size(156, 22)
        Me.lbl_Desc_Con.TabIndex = 284
        Me.lbl_Desc_Con.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Find_M
        '
        Me.btn_Find_M.Image = My.Resources.Resources.Find_04
        Me.btn_Find_M.Location = New System.Drawing.Point(170, 360)
        Me.btn_Find_M.Name = "btn_Find_M"
        Me.btn_Find_M.Size = New System.Drawing.Size(32, 32)
        Me.btn_Find_M.TabIndex = 3
        Me.btn_Find_M.UseVisualStyleBackColor = True
        '
        'lbl_Call
        '
        Me.lbl_Call.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Call.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call.Location = New System.Drawing.Point(17, 59)
        Me.lbl_Call.Name = "lbl_Call"
        Me.lbl_Call.Size = New System.Drawing.Size(136, 13)
        Me.lbl_Call.TabIndex = 281
        Me.lbl_Call.Text = "Callsign"
        Me.lbl_Call.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Call_M2
        '
        Me.lbl_Call_M2.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M2.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_M2.Location = New System.Drawing.Point(13, 75)
        Me.lbl_Call_M2.Name = "lbl_Call_M2"
        Me.lbl_Call_M2.Size = New System.Drawing.Size(130, 22)
        Me.lbl_Call_M2.TabIndex = 282
        Me.lbl_Call_M2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Coun_Rtx_I
        '
        Me.lbl_Coun_Rtx_I.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Rtx_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Rtx_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Rtx_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Rtx_I.Location = New System.Drawing.Point(348, 161)
        Me.lbl_Coun_Rtx_I.Name = "lbl_Coun_Rtx_I"
        Me.lbl_Coun_Rtx_I.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Rtx_I.TabIndex = 280
        Me.lbl_Coun_Rtx_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(276, 145)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 13)
        Me.Label21.TabIndex = 279
        Me.Label21.Text = "Prefix Rtx"
        '
        'lbl_Anno
        '
        Me.lbl_Anno.AutoSize = True
        Me.lbl_Anno.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Anno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anno.Location = New System.Drawing.Point(93, 236)
        Me.lbl_Anno.Name = "lbl_Anno"
        Me.lbl_Anno.Size = New System.Drawing.Size(36, 13)
        Me.lbl_Anno.TabIndex = 277
        Me.lbl_Anno.Text = "Anno"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(441, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 276
        Me.Label6.Text = "Reg. It"
        '
        'btn_oper_I
        '
        Me.btn_oper_I.BackColor = System.Drawing.Color.Transparent
        Me.btn_oper_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_oper_I.Location = New System.Drawing.Point(159, 251)
        Me.btn_oper_I.Name = "btn_oper_I"
        Me.btn_oper_I.Size = New System.Drawing.Size(59, 21)
        Me.btn_oper_I.TabIndex = 275
        Me.btn_oper_I.Text = "Operatore"
        Me.btn_oper_I.UseVisualStyleBackColor = False
        Me.btn_oper_I.Visible = False
        '
        'lbl_Coun_Res_I
        '
        Me.lbl_Coun_Res_I.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Res_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Res_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Res_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Res_I.Location = New System.Drawing.Point(79, 161)
        Me.lbl_Coun_Res_I.Name = "lbl_Coun_Res_I"
        Me.lbl_Coun_Res_I.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Res_I.TabIndex = 273
        Me.lbl_Coun_Res_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Clear_I
        '
        Me.btn_Clear_I.BackColor = System.Drawing.Color.White
        Me.btn_Clear_I.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_I.Image = My.Resources.Resources.del_01
        Me.btn_Clear_I.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear_I.Location = New System.Drawing.Point(486, 347)
        Me.btn_Clear_I.Name = "btn_Clear_I"
        Me.btn_Clear_I.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear_I.TabIndex = 272
        Me.btn_Clear_I.Text = "Clear"
        Me.btn_Clear_I.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear_I.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(243, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 271
        Me.Label2.Text = "AT"
        '
        'lbl_At_I
        '
        Me.lbl_At_I.BackColor = System.Drawing.Color.White
        Me.lbl_At_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_At_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_At_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_At_I.Location = New System.Drawing.Point(235, 212)
        Me.lbl_At_I.Name = "lbl_At_I"
        Me.lbl_At_I.Size = New System.Drawing.Size(40, 22)
        Me.lbl_At_I.TabIndex = 249
        Me.lbl_At_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Onor
        '
        Me.lbl_Onor.BackColor = System.Drawing.Color.White
        Me.lbl_Onor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Onor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Onor.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Onor.Location = New System.Drawing.Point(13, 161)
        Me.lbl_Onor.Name = "lbl_Onor"
        Me.lbl_Onor.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Onor.TabIndex = 246
        Me.lbl_Onor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_As
        '
        Me.lbl_As.BackColor = System.Drawing.Color.White
        Me.lbl_As.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As.ForeColor = System.Drawing.Color.Blue
        Me.lbl_As.Location = New System.Drawing.Point(133, 212)
        Me.lbl_As.Name = "lbl_As"
        Me.lbl_As.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As.TabIndex = 259
        Me.lbl_As.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Awc
        '
        Me.lbl_Awc.BackColor = System.Drawing.Color.White
        Me.lbl_Awc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Awc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Awc.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Awc.Location = New System.Drawing.Point(103, 212)
        Me.lbl_Awc.Name = "lbl_Awc"
        Me.lbl_Awc.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Awc.TabIndex = 257
        Me.lbl_Awc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Wd
        '
        Me.lbl_Wd.BackColor = System.Drawing.Color.White
        Me.lbl_Wd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Wd.Location = New System.Drawing.Point(73, 212)
        Me.lbl_Wd.Name = "lbl_Wd"
        Me.lbl_Wd.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd.TabIndex = 255
        Me.lbl_Wd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita
        '
        Me.lbl_Ita.BackColor = System.Drawing.Color.White
        Me.lbl_Ita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ita.Location = New System.Drawing.Point(43, 212)
        Me.lbl_Ita.Name = "lbl_Ita"
        Me.lbl_Ita.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita.TabIndex = 254
        Me.lbl_Ita.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz
        '
        Me.lbl_Naz.BackColor = System.Drawing.Color.White
        Me.lbl_Naz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Naz.Location = New System.Drawing.Point(13, 212)
        Me.lbl_Naz.Name = "lbl_Naz"
        Me.lbl_Naz.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz.TabIndex = 253
        Me.lbl_Naz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(102, 197)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 13)
        Me.Label65.TabIndex = 270
        Me.Label65.Text = "Awc"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(131, 197)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 269
        Me.Label66.Text = "A.s."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(71, 197)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(36, 13)
        Me.Label67.TabIndex = 268
        Me.Label67.Text = "W.D."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(45, 197)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 13)
        Me.Label68.TabIndex = 267
        Me.Label68.Text = "Ita"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(14, 197)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 13)
        Me.Label69.TabIndex = 266
        Me.Label69.Text = "Naz"
        '
        'lbl_Reg_Rt_I
        '
        Me.lbl_Reg_Rt_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Rt_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Rt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Rt_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Rt_I.Location = New System.Drawing.Point(542, 75)
        Me.lbl_Reg_Rt_I.Name = "lbl_Reg_Rt_I"
        Me.lbl_Reg_Rt_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Rt_I.TabIndex = 239
        Me.lbl_Reg_Rt_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Reg_Re_I
        '
        Me.lbl_Reg_Re_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Re_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Re_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Re_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Re_I.Location = New System.Drawing.Point(443, 75)
        Me.lbl_Reg_Re_I.Name = "lbl_Reg_Re_I"
        Me.lbl_Reg_Re_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Re_I.TabIndex = 236
        Me.lbl_Reg_Re_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Usit_02
        '
        Me.btn_Usit_02.BackColor = System.Drawing.Color.White
        Me.btn_Usit_02.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_02.Image = My.Resources.Resources.Exit_07
        Me.btn_Usit_02.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_02.Location = New System.Drawing.Point(542, 347)
        Me.btn_Usit_02.Name = "btn_Usit_02"
        Me.btn_Usit_02.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_02.TabIndex = 261
        Me.btn_Usit_02.Text = "Exit"
        Me.btn_Usit_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_02.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(387, 146)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(98, 13)
        Me.Label43.TabIndex = 265
        Me.Label43.Text = "Country Rtx WD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lbl_Abi
        '
        Me.lbl_Abi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi.Location = New System.Drawing.Point(13, 183)
        Me.lbl_Abi.Name = "lbl_Abi"
        Me.lbl_Abi.Size = New System.Drawing.Size(148, 14)
        Me.lbl_Abi.TabIndex = 264
        Me.lbl_Abi.Text = "Abilitazioni"
        Me.lbl_Abi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cr
        '
        Me.lbl_Cr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cr.Location = New System.Drawing.Point(79, 145)
        Me.lbl_Cr.Name = "lbl_Cr"
        Me.lbl_Cr.Size = New System.Drawing.Size(203, 13)
        Me.lbl_Cr.TabIndex = 262
        Me.lbl_Cr.Text = "Country Residenza"
        Me.lbl_Cr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(540, 145)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 258
        Me.Label20.Text = "It. Estero"
        '
        'txt_Ita_Est_I
        '
        Me.txt_Ita_Est_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ita_Est_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ita_Est_I.Location = New System.Drawing.Point(551, 161)
        Me.txt_Ita_Est_I.Name = "txt_Ita_Est_I"
        Me.txt_Ita_Est_I.Size = New System.Drawing.Size(41, 22)
        Me.txt_Ita_Est_I.TabIndex = 13
        Me.txt_Ita_Est_I.Text = "N"
        Me.txt_Ita_Est_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(11, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 256
        Me.Label9.Text = "Staz. Onor."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(109, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 13)
        Me.Label42.TabIndex = 251
        Me.Label42.Text = "C.a.p. Rtx"
        '
        'txt_Cap_Rt_I
        '
        Me.txt_Cap_Rt_I.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Rt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Rt_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Rt_I.Location = New System.Drawing.Point(100, 119)
        Me.txt_Cap_Rt_I.Name = "txt_Cap_Rt_I"
        Me.txt_Cap_Rt_I.Size = New System.Drawing.Size(88, 22)
        Me.txt_Cap_Rt_I.TabIndex = 9
        Me.txt_Cap_Rt_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Conf_E
        '
        Me.lbl_Conf_E.AutoSize = True
        Me.lbl_Conf_E.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Conf_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Conf_E.Location = New System.Drawing.Point(449, 103)
        Me.lbl_Conf_E.Name = "lbl_Conf_E"
        Me.lbl_Conf_E.Size = New System.Drawing.Size(65, 13)
        Me.lbl_Conf_E.TabIndex = 247
        Me.lbl_Conf_E.Text = "Oth E-mail"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(254, 103)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 250
        Me.Label10.Text = "E-mail"
        '
        'txt_Ema_2_I
        '
        Me.txt_Ema_2_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_2_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_2_I.Location = New System.Drawing.Point(395, 119)
        Me.txt_Ema_2_I.Name = "txt_Ema_2_I"
        Me.txt_Ema_2_I.Size = New System.Drawing.Size(195, 22)
        Me.txt_Ema_2_I.TabIndex = 11
        '
        'txt_Ema_1_I
        '
        Me.txt_Ema_1_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_1_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_1_I.Location = New System.Drawing.Point(194, 119)
        Me.txt_Ema_1_I.Name = "txt_Ema_1_I"
        Me.txt_Ema_1_I.Size = New System.Drawing.Size(195, 22)
        Me.txt_Ema_1_I.TabIndex = 10
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(402, 59)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 13)
        Me.Label40.TabIndex = 243
        Me.Label40.Text = "Res"
        '
        'cmb_Pvre
        '
        Me.cmb_Pvre.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvre.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvre.FormattingEnabled = True
        Me.cmb_Pvre.IntegralHeight = False
        Me.cmb_Pvre.Location = New System.Drawing.Point(396, 75)
        Me.cmb_Pvre.MaxDropDownItems = 10
        Me.cmb_Pvre.Name = "cmb_Pvre"
        Me.cmb_Pvre.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvre.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 245
        Me.Label12.Text = "C.a.p. Res."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(359, 59)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 13)
        Me.Label36.TabIndex = 238
        Me.Label36.Text = "M F"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(503, 59)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 13)
        Me.Label37.TabIndex = 237
        Me.Label37.Text = "Rtx"
        '
        'txt_Cap_Re_I
        '
        Me.txt_Cap_Re_I.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Re_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Re_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Re_I.Location = New System.Drawing.Point(13, 120)
        Me.txt_Cap_Re_I.Name = "txt_Cap_Re_I"
        Me.txt_Cap_Re_I.Size = New System.Drawing.Size(83, 22)
        Me.txt_Cap_Re_I.TabIndex = 8
        Me.txt_Cap_Re_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Call_I
        '
        Me.lbl_Call_I.AutoSize = True
        Me.lbl_Call_I.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Call_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_I.Location = New System.Drawing.Point(59, 354)
        Me.lbl_Call_I.Name = "lbl_Call_I"
        Me.lbl_Call_I.Size = New System.Drawing.Size(51, 13)
        Me.lbl_Call_I.TabIndex = 233
        Me.lbl_Call_I.Text = "Callsign"
        '
        'txt_Gen_I
        '
        Me.txt_Gen_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen_I.Location = New System.Drawing.Point(353, 75)
        Me.txt_Gen_I.Name = "txt_Gen_I"
        Me.txt_Gen_I.Size = New System.Drawing.Size(35, 22)
        Me.txt_Gen_I.TabIndex = 5
        Me.txt_Gen_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Oper_I
        '
        Me.txt_Oper_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Oper_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Oper_I.Location = New System.Drawing.Point(152, 75)
        Me.txt_Oper_I.Name = "txt_Oper_I"
        Me.txt_Oper_I.Size = New System.Drawing.Size(190, 22)
        Me.txt_Oper_I.TabIndex = 4
        '
        'txt_Club_I
        '
        Me.txt_Club_I.BackColor = System.Drawing.Color.White
        Me.txt_Club_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club_I.Location = New System.Drawing.Point(61, 370)
        Me.txt_Club_I.Name = "txt_Club_I"
        Me.txt_Club_I.Size = New System.Drawing.Size(45, 22)
        Me.txt_Club_I.TabIndex = 1
        Me.txt_Club_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Uni_I
        '
        Me.txt_Uni_I.BackColor = System.Drawing.Color.White
        Me.txt_Uni_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni_I.Location = New System.Drawing.Point(111, 370)
        Me.txt_Uni_I.Name = "txt_Uni_I"
        Me.txt_Uni_I.Size = New System.Drawing.Size(47, 22)
        Me.txt_Uni_I.TabIndex = 2
        Me.txt_Uni_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref_I
        '
        Me.txt_Pref_I.BackColor = System.Drawing.Color.White
        Me.txt_Pref_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref_I.Location = New System.Drawing.Point(13, 370)
        Me.txt_Pref_I.Name = "txt_Pref_I"
        Me.txt_Pref_I.Size = New System.Drawing.Size(45, 22)
        Me.txt_Pref_I.TabIndex = 0
        Me.txt_Pref_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmb_Pvrt
        '
        Me.cmb_Pvrt.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvrt.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvrt.FormattingEnabled = True
        Me.cmb_Pvrt.IntegralHeight = False
        Me.cmb_Pvrt.Location = New System.Drawing.Point(496, 75)
        Me.cmb_Pvrt.MaxDropDownItems = 10
        Me.cmb_Pvrt.Name = "cmb_Pvrt"
        Me.cmb_Pvrt.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvrt.TabIndex = 7
        '
        'btn_Salv_02
        '
        Me.btn_Salv_02.BackColor = System.Drawing.Color.White
        Me.btn_Salv_02.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Salv_02.Image = My.Resources.Resources.Save_01
        Me.btn_Salv_02.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Salv_02.Location = New System.Drawing.Point(428, 347)
        Me.btn_Salv_02.Name = "btn_Salv_02"
        Me.btn_Salv_02.Size = New System.Drawing.Size(52, 52)
        Me.btn_Salv_02.TabIndex = 17
        Me.btn_Salv_02.Text = "Save"
        Me.btn_Salv_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Salv_02.UseVisualStyleBackColor = False
        '
        'lbl_Avvi_I
        '
        Me.lbl_Avvi_I.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avvi_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi_I.Location = New System.Drawing.Point(14, 286)
        Me.lbl_Avvi_I.Name = "lbl_Avvi_I"
        Me.lbl_Avvi_I.Size = New System.Drawing.Size(578, 54)
        Me.lbl_Avvi_I.TabIndex = 260
        Me.lbl_Avvi_I.Text = "Avvisi"
        Me.lbl_Avvi_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ins_Mod
        '
        Me.lbl_Ins_Mod.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ins_Mod.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ins_Mod.ForeColor = System.Drawing.Color.Red
        Me.lbl_Ins_Mod.Location = New System.Drawing.Point(12, -5)
        Me.lbl_Ins_Mod.Name = "lbl_Ins_Mod"
        Me.lbl_Ins_Mod.Size = New System.Drawing.Size(589, 39)
        Me.lbl_Ins_Mod.TabIndex = 227
        Me.lbl_Ins_Mod.Text = "Anagrafica: Inserimento - Modifiche"
        Me.lbl_Ins_Mod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Country_I
        '
        Me.cmb_Country_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Country_I.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Country_I.FormattingEnabled = True
        Me.cmb_Country_I.IntegralHeight = False
        Me.cmb_Country_I.Location = New System.Drawing.Point(276, 161)
        Me.cmb_Country_I.MaxDropDownItems = 10
        Me.cmb_Country_I.Name = "cmb_Country_I"
        Me.cmb_Country_I.Size = New System.Drawing.Size(62, 24)
        Me.cmb_Country_I.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(498, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 291
        Me.Label5.Text = "Pv It"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(398, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 290
        Me.Label4.Text = "Pv It"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(450, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 13)
        Me.Label35.TabIndex = 289
        Me.Label35.Text = "Res"
        '
        'btn_Abil
        '
        Me.btn_Abil.BackColor = System.Drawing.Color.White
        Me.btn_Abil.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Abil.Image = My.Resources.Resources.Agg_02
        Me.btn_Abil.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Abil.Location = New System.Drawing.Point(312, 347)
        Me.btn_Abil.Name = "btn_Abil"
        Me.btn_Abil.Size = New System.Drawing.Size(52, 52)
        Me.btn_Abil.TabIndex = 292
        Me.btn_Abil.Text = "C. Ab."
        Me.btn_Abil.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Abil.UseVisualStyleBackColor = False
        Me.btn_Abil.Visible = False
        '
        'btn_Delet
        '
        Me.btn_Delet.BackColor = System.Drawing.Color.White
        Me.btn_Delet.Enabled = False
        Me.btn_Delet.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Delet.Image = My.Resources.Resources.delete_04
        Me.btn_Delet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Delet.Location = New System.Drawing.Point(370, 347)
        Me.btn_Delet.Name = "btn_Delet"
        Me.btn_Delet.Size = New System.Drawing.Size(52, 52)
        Me.btn_Delet.TabIndex = 293
        Me.btn_Delet.Text = "Delete"
        Me.btn_Delet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Delet.UseVisualStyleBackColor = False
        '
        'lbl_Op
        '
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.Location = New System.Drawing.Point(176, 59)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(136, 13)
        Me.lbl_Op.TabIndex = 294
        Me.lbl_Op.Text = "Oper"
        Me.lbl_Op.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Tit_Na
        '
        Me.lbl_Tit_Na.AutoSize = True
        Me.lbl_Tit_Na.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Na.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Na.Location = New System.Drawing.Point(11, 236)
        Me.lbl_Tit_Na.Name = "lbl_Tit_Na"
        Me.lbl_Tit_Na.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Tit_Na.TabIndex = 296
        Me.lbl_Tit_Na.Text = "AT - Anni"
        '
        'lbl_Anz
        '
        Me.lbl_Anz.BackColor = System.Drawing.Color.White
        Me.lbl_Anz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Anz.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anz.ForeColor = System.Drawing.Color.Red
        Me.lbl_Anz.Location = New System.Drawing.Point(14, 251)
        Me.lbl_Anz.Name = "lbl_Anz"
        Me.lbl_Anz.Size = New System.Drawing.Size(58, 25)
        Me.lbl_Anz.TabIndex = 295
        Me.lbl_Anz.Text = "0"
        Me.lbl_Anz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(556, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 298
        Me.Label1.Text = "Itu Z"
        '
        'cmb_Itu
        '
        Me.cmb_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Itu.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Itu.FormattingEnabled = True
        Me.cmb_Itu.IntegralHeight = False
        Me.cmb_Itu.Location = New System.Drawing.Point(547, 212)
        Me.cmb_Itu.MaxDropDownItems = 6
        Me.cmb_Itu.Name = "cmb_Itu"
        Me.cmb_Itu.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Itu.TabIndex = 16
        '
        'cmb_Anni
        '
        Me.cmb_Anni.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Anni.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Anni.FormattingEnabled = True
        Me.cmb_Anni.IntegralHeight = False
        Me.cmb_Anni.Location = New System.Drawing.Point(79, 251)
        Me.cmb_Anni.MaxDropDownItems = 10
        Me.cmb_Anni.Name = "cmb_Anni"
        Me.cmb_Anni.Size = New System.Drawing.Size(62, 24)
        Me.cmb_Anni.TabIndex = 299
        '
        'lbl_Pn
        '
        Me.lbl_Pn.BackColor = System.Drawing.Color.White
        Me.lbl_Pn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pn.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pn.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pn.Location = New System.Drawing.Point(385, 254)
        Me.lbl_Pn.Name = "lbl_Pn"
        Me.lbl_Pn.Size = New System.Drawing.Size(46, 22)
        Me.lbl_Pn.TabIndex = 300
        Me.lbl_Pn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pa
        '
        Me.lbl_Pa.BackColor = System.Drawing.Color.White
        Me.lbl_Pa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pa.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pa.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pa.Location = New System.Drawing.Point(546, 254)
        Me.lbl_Pa.Name = "lbl_Pa"
        Me.lbl_Pa.Size = New System.Drawing.Size(46, 22)
        Me.lbl_Pa.TabIndex = 301
        Me.lbl_Pa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pw
        '
        Me.lbl_Pw.BackColor = System.Drawing.Color.White
        Me.lbl_Pw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pw.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pw.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pw.Location = New System.Drawing.Point(494, 254)
        Me.lbl_Pw.Name = "lbl_Pw"
        Me.lbl_Pw.Size = New System.Drawing.Size(46, 22)
        Me.lbl_Pw.TabIndex = 302
        Me.lbl_Pw.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pi
        '
        Me.lbl_Pi.BackColor = System.Drawing.Color.White
        Me.lbl_Pi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pi.Location = New System.Drawing.Point(441, 254)
        Me.lbl_Pi.Name = "lbl_Pi"
        Me.lbl_Pi.Size = New System.Drawing.Size(46, 22)
        Me.lbl_Pi.TabIndex = 303
        Me.lbl_Pi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(395, 239)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 13)
        Me.Label14.TabIndex = 304
        Me.Label14.Text = "Naz.       Ita.         Wd.      Awc"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(317, 251)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 305
        Me.Label3.Text = "Prefix Rtx"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(245, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 307
        Me.Label7.Text = "Id"
        '
        'lbl_Id
        '
        Me.lbl_Id.BackColor = System.Drawing.Color.White
        Me.lbl_Id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Id.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id.ForeColor = System.Drawing.Color.Red
        Me.lbl_Id.Location = New System.Drawing.Point(235, 254)
        Me.lbl_Id.Name = "lbl_Id"
        Me.lbl_Id.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Id.TabIndex = 306
        Me.lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(549, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 309
        Me.Label8.Text = "Rtx"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(540, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 308
        Me.Label11.Text = "Reg. It"
        '
        'Chb_Abil
        '
        Me.Chb_Abil.AutoSize = True
        Me.Chb_Abil.BackColor = System.Drawing.Color.Transparent
        Me.Chb_Abil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chb_Abil.Location = New System.Drawing.Point(171, 214)
        Me.Chb_Abil.Name = "Chb_Abil"
        Me.Chb_Abil.Size = New System.Drawing.Size(51, 17)
        Me.Chb_Abil.TabIndex = 310
        Me.Chb_Abil.Text = "Abil."
        Me.Chb_Abil.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(173, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 311
        Me.Label13.Text = "Stop"
        '
        'frm_Anag_Mod_Ins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 405)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Chb_Abil)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_Id)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_Pi)
        Me.Controls.Add(Me.lbl_Pw)
        Me.Controls.Add(Me.lbl_Pa)
        Me.Controls.Add(Me.lbl_Pn)
        Me.Controls.Add(Me.cmb_Anni)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmb_Itu)
        Me.Controls.Add(Me.lbl_Tit_Na)
        Me.Controls.Add(Me.lbl_Anz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.lbl_Sig_Con)
        Me.Controls.Add(Me.lbl_Contin)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmb_Zon)
        Me.Controls.Add(Me.lbl_Desc_Con)
        Me.Controls.Add(Me.btn_Find_M)
        Me.Controls.Add(Me.lbl_Call)
        Me.Controls.Add(Me.lbl_Call_M2)
        Me.Controls.Add(Me.lbl_Coun_Rtx_I)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_Anno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Coun_Res_I)
        Me.Controls.Add(Me.btn_Clear_I)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_At_I)
        Me.Controls.Add(Me.lbl_Onor)
        Me.Controls.Add(Me.lbl_As)
        Me.Controls.Add(Me.lbl_Awc)
        Me.Controls.Add(Me.lbl_Wd)
        Me.Controls.Add(Me.lbl_Ita)
        Me.Controls.Add(Me.lbl_Naz)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.lbl_Reg_Rt_I)
        Me.Controls.Add(Me.lbl_Reg_Re_I)
        Me.Controls.Add(Me.btn_Usit_02)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.lbl_Abi)
        Me.Controls.Add(Me.lbl_Cr)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txt_Ita_Est_I)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txt_Cap_Rt_I)
        Me.Controls.Add(Me.lbl_Conf_E)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_Ema_2_I)
        Me.Controls.Add(Me.txt_Ema_1_I)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.cmb_Pvre)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txt_Cap_Re_I)
        Me.Controls.Add(Me.lbl_Call_I)
        Me.Controls.Add(Me.txt_Gen_I)
        Me.Controls.Add(Me.txt_Oper_I)
        Me.Controls.Add(Me.txt_Club_I)
        Me.Controls.Add(Me.txt_Uni_I)
        Me.Controls.Add(Me.txt_Pref_I)
        Me.Controls.Add(Me.cmb_Pvrt)
        Me.Controls.Add(Me.lbl_Ins_Mod)
        Me.Controls.Add(Me.cmb_Country_I)
        Me.Controls.Add(Me.btn_oper_I)
        Me.Controls.Add(Me.lbl_Avvi_I)
        Me.Controls.Add(Me.lbl_Op)
        Me.Controls.Add(Me.btn_Delet)
        Me.Controls.Add(Me.btn_Abil)
        Me.Controls.Add(Me.btn_Salv_02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Anag_Mod_Ins"
        Me.Text = "Anagrafica: Inserimento - Modifiche"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
