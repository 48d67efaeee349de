Partial Class frm_Anag
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Anag))
        Me.tim_Ritar = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_Coun_Res_I = New System.Windows.Forms.Label()
        Me.lbl_onor_Us = New System.Windows.Forms.Label()
        Me.lbl_Reg_Rt_Us = New System.Windows.Forms.Label()
        Me.btn_oper_I = New System.Windows.Forms.Button()
        Me.lbl_Reg_Re_Us = New System.Windows.Forms.Label()
        Me.btn_Clear_I = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_Ita_U = New System.Windows.Forms.Label()
        Me.lbl_Naz_U = New System.Windows.Forms.Label()
        Me.lbl_Coun_Re_Us = New System.Windows.Forms.Label()
        Me.lbl_At_I = New System.Windows.Forms.Label()
        Me.lbl_Uni_Us = New System.Windows.Forms.Label()
        Me.lbl_Onor_I = New System.Windows.Forms.Label()
        Me.lbl_As_I = New System.Windows.Forms.Label()
        Me.lbl_Awc_I = New System.Windows.Forms.Label()
        Me.lbl_Pref_Us = New System.Windows.Forms.Label()
        Me.lbl_Club_Us = New System.Windows.Forms.Label()
        Me.lbl_Abi2 = New System.Windows.Forms.Label()
        Me.lbl_Wd_I = New System.Windows.Forms.Label()
        Me.lbl_Ita_I = New System.Windows.Forms.Label()
        Me.lbl_Naz_I = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lbl_Wd_U = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lbl_As_U = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lbl_Coun_Rt_Us = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lbl_Awc_U = New System.Windows.Forms.Label()
        Me.lbl_Reg_Rt_I = New System.Windows.Forms.Label()
        Me.lbl_Reg_Re_I = New System.Windows.Forms.Label()
        Me.btn_Usit_02 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lbl_Abi1 = New System.Windows.Forms.Label()
        Me.lbl_Cr = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_Ita_Est_I = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_Cap_Rt_I = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Ema_2_I = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_Ema_1_I = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmb_Pvre_I = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_Cap_Re_I = New System.Windows.Forms.TextBox()
        Me.lbl_Call_M3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.pan_Ins = New System.Windows.Forms.Panel()
        Me.btn_Abil = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_Sig_Con = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb_Zon = New System.Windows.Forms.ComboBox()
        Me.lbl_Desc_Con = New System.Windows.Forms.Label()
        Me.btn_Find_M = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Call_M2 = New System.Windows.Forms.Label()
        Me.lbl_Coun_Rtx_I = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_Year_I = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Gen_I = New System.Windows.Forms.TextBox()
        Me.txt_Oper_I = New System.Windows.Forms.TextBox()
        Me.txt_Club_I = New System.Windows.Forms.TextBox()
        Me.txt_Uni_I = New System.Windows.Forms.TextBox()
        Me.txt_Pref_I = New System.Windows.Forms.TextBox()
        Me.cmb_Pvrt_I = New System.Windows.Forms.ComboBox()
        Me.btn_Salv_02 = New System.Windows.Forms.Button()
        Me.lbl_Avvi_I = New System.Windows.Forms.Label()
        Me.lbl_Ins_Mod = New System.Windows.Forms.Label()
        Me.cmb_Country_I = New System.Windows.Forms.ComboBox()
        Me.btn_Usit_03 = New System.Windows.Forms.Button()
        Me.lbl_Cr1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lbl_Countr_Rtx_U = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_As_M = New System.Windows.Forms.Label()
        Me.lbl_Aw_M = New System.Windows.Forms.Label()
        Me.lbl_Wd_M = New System.Windows.Forms.Label()
        Me.lbl_Ita_M = New System.Windows.Forms.Label()
        Me.lbl_Naz_M = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lbl_Countr_Re = New System.Windows.Forms.Label()
        Me.btn_Usit_01 = New System.Windows.Forms.Button()
        Me.lbl_Onor = New System.Windows.Forms.Label()
        Me.lbl_Re_Tx = New System.Windows.Forms.Label()
        Me.lbl_Club = New System.Windows.Forms.Label()
        Me.lbl_Unit = New System.Windows.Forms.Label()
        Me.lbl_Pref = New System.Windows.Forms.Label()
        Me.lbl_Tit_P = New System.Windows.Forms.Label()
        Me.lbl_Re_Re = New System.Windows.Forms.Label()
        Me.lbl_Abi = New System.Windows.Forms.Label()
        Me.lbl_Cr2 = New System.Windows.Forms.Label()
        Me.lbl_Ita_Est = New System.Windows.Forms.Label()
        Me.txt_Ie = New System.Windows.Forms.TextBox()
        Me.lbl_onor_St = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txt_Cap_Tx = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txt_Ie_Us = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txt_Email_2 = New System.Windows.Forms.TextBox()
        Me.lbl_R_Tx = New System.Windows.Forms.Label()
        Me.txt_Email_1 = New System.Windows.Forms.TextBox()
        Me.lbl_pv = New System.Windows.Forms.Label()
        Me.lbl_Re = New System.Windows.Forms.Label()
        Me.pan_Modif = New System.Windows.Forms.Panel()
        Me.lbl_Sig_Con_I = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmb_Zon_I = New System.Windows.Forms.ComboBox()
        Me.lbl_Desc_Con_I = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmb_Country_Ut = New System.Windows.Forms.ComboBox()
        Me.btn_Clear_M = New System.Windows.Forms.Button()
        Me.lbl_Year = New System.Windows.Forms.Label()
        Me.lbl_ye = New System.Windows.Forms.Label()
        Me.lbl_AT = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lbl_Pv_tx = New System.Windows.Forms.Label()
        Me.txt_Cap_Re = New System.Windows.Forms.TextBox()
        Me.lbl_Op = New System.Windows.Forms.Label()
        Me.lbl_Call = New System.Windows.Forms.Label()
        Me.txt_Gen = New System.Windows.Forms.TextBox()
        Me.txt_Oper = New System.Windows.Forms.TextBox()
        Me.btn_Salv_01 = New System.Windows.Forms.Button()
        Me.lbl_Avv_An = New System.Windows.Forms.Label()
        Me.cmb_PV_Rt = New System.Windows.Forms.ComboBox()
        Me.cmb_Pv_Re = New System.Windows.Forms.ComboBox()
        Me.lbl_Call_M1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_Cap_Rt_Us = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_Ema2_Us = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txt_Ema1_Us = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cmb_Pvre_U = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_Cap_Re_Us = New System.Windows.Forms.TextBox()
        Me.lbl_Op_Mu = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_Gen_U = New System.Windows.Forms.TextBox()
        Me.txt_Oper_U = New System.Windows.Forms.TextBox()
        Me.cmb_Pvrt_U = New System.Windows.Forms.ComboBox()
        Me.btn_Salv_03 = New System.Windows.Forms.Button()
        Me.lbl_Avv_Mu = New System.Windows.Forms.Label()
        Me.lbl_Tit_User = New System.Windows.Forms.Label()
        Me.pan_User = New System.Windows.Forms.Panel()
        Me.lbl_Sig_Con_U = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmb_Zon_U = New System.Windows.Forms.ComboBox()
        Me.lbl_Desc_Con_U = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmb_Country_F = New System.Windows.Forms.ComboBox()
        Me.lbl_Year_U = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_AT_U = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btn_Clear_U = New System.Windows.Forms.Button()
        Me.pan_Ins.SuspendLayout()
        Me.pan_Modif.SuspendLayout()
        Me.pan_User.SuspendLayout()
        Me.SuspendLayout()
        '
        'tim_Ritar
        '
        Me.tim_Ritar.Enabled = True
        Me.tim_Ritar.Interval = 500
        '
        'lbl_Coun_Res_I
        '
        Me.lbl_Coun_Res_I.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Res_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Res_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Res_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Res_I.Location = New System.Drawing.Point(72, 155)
        Me.lbl_Coun_Res_I.Name = "lbl_Coun_Res_I"
        Me.lbl_Coun_Res_I.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Res_I.TabIndex = 149
        Me.lbl_Coun_Res_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_onor_Us
        '
        Me.lbl_onor_Us.BackColor = System.Drawing.Color.White
        Me.lbl_onor_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_onor_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_onor_Us.ForeColor = System.Drawing.Color.Blue
        Me.lbl_onor_Us.Location = New System.Drawing.Point(10, 150)
        Me.lbl_onor_Us.Name = "lbl_onor_Us"
        Me.lbl_onor_Us.Size = New System.Drawing.Size(40, 22)
        Me.lbl_onor_Us.TabIndex = 127
        Me.lbl_onor_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Reg_Rt_Us
        '
        Me.lbl_Reg_Rt_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Rt_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Rt_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Rt_Us.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Rt_Us.Location = New System.Drawing.Point(9, 111)
        Me.lbl_Reg_Rt_Us.Name = "lbl_Reg_Rt_Us"
        Me.lbl_Reg_Rt_Us.Size = New System.Drawing.Size(51, 22)
        Me.lbl_Reg_Rt_Us.TabIndex = 126
        Me.lbl_Reg_Rt_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_oper_I
        '
        Me.btn_oper_I.BackColor = System.Drawing.Color.Transparent
        Me.btn_oper_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_oper_I.Location = New System.Drawing.Point(187, 48)
        Me.btn_oper_I.Name = "btn_oper_I"
        Me.btn_oper_I.Size = New System.Drawing.Size(150, 20)
        Me.btn_oper_I.TabIndex = 205
        Me.btn_oper_I.Text = "Operatore"
        Me.btn_oper_I.UseVisualStyleBackColor = False
        '
        'lbl_Reg_Re_Us
        '
        Me.lbl_Reg_Re_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Re_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Re_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Re_Us.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Re_Us.Location = New System.Drawing.Point(531, 60)
        Me.lbl_Reg_Re_Us.Name = "lbl_Reg_Re_Us"
        Me.lbl_Reg_Re_Us.Size = New System.Drawing.Size(53, 22)
        Me.lbl_Reg_Re_Us.TabIndex = 125
        Me.lbl_Reg_Re_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Clear_I
        '
        Me.btn_Clear_I.BackColor = System.Drawing.Color.White
        Me.btn_Clear_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_I.Image = My.Resources.Resources.del_01
        Me.btn_Clear_I.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear_I.Location = New System.Drawing.Point(470, 295)
        Me.btn_Clear_I.Name = "btn_Clear_I"
        Me.btn_Clear_I.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear_I.TabIndex = 148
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
        Me.Label2.Location = New System.Drawing.Point(263, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "AT"
        '
        'lbl_Ita_U
        '
        Me.lbl_Ita_U.BackColor = System.Drawing.Color.White
        Me.lbl_Ita_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_U.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ita_U.Location = New System.Drawing.Point(42, 207)
        Me.lbl_Ita_U.Name = "lbl_Ita_U"
        Me.lbl_Ita_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita_U.TabIndex = 131
        Me.lbl_Ita_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz_U
        '
        Me.lbl_Naz_U.BackColor = System.Drawing.Color.White
        Me.lbl_Naz_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz_U.ForeColor = System.Drawing.Color.Black
        Me.lbl_Naz_U.Location = New System.Drawing.Point(8, 207)
        Me.lbl_Naz_U.Name = "lbl_Naz_U"
        Me.lbl_Naz_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz_U.TabIndex = 130
        Me.lbl_Naz_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Coun_Re_Us
        '
        Me.lbl_Coun_Re_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Re_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Re_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Re_Us.ForeColor = System.Drawing.Color.Black
        Me.lbl_Coun_Re_Us.Location = New System.Drawing.Point(71, 150)
        Me.lbl_Coun_Re_Us.Name = "lbl_Coun_Re_Us"
        Me.lbl_Coun_Re_Us.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Re_Us.TabIndex = 128
        Me.lbl_Coun_Re_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_At_I
        '
        Me.lbl_At_I.BackColor = System.Drawing.Color.White
        Me.lbl_At_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_At_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_At_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_At_I.Location = New System.Drawing.Point(255, 206)
        Me.lbl_At_I.Name = "lbl_At_I"
        Me.lbl_At_I.Size = New System.Drawing.Size(40, 22)
        Me.lbl_At_I.TabIndex = 54
        Me.lbl_At_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Uni_Us
        '
        Me.lbl_Uni_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Uni_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Uni_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Uni_Us.ForeColor = System.Drawing.Color.Black
        Me.lbl_Uni_Us.Location = New System.Drawing.Point(581, 17)
        Me.lbl_Uni_Us.Name = "lbl_Uni_Us"
        Me.lbl_Uni_Us.Size = New System.Drawing.Size(10, 22)
        Me.lbl_Uni_Us.TabIndex = 124
        Me.lbl_Uni_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Uni_Us.Visible = False
        '
        'lbl_Onor_I
        '
        Me.lbl_Onor_I.BackColor = System.Drawing.Color.White
        Me.lbl_Onor_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Onor_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Onor_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Onor_I.Location = New System.Drawing.Point(6, 155)
        Me.lbl_Onor_I.Name = "lbl_Onor_I"
        Me.lbl_Onor_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Onor_I.TabIndex = 51
        Me.lbl_Onor_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_As_I
        '
        Me.lbl_As_I.BackColor = System.Drawing.Color.White
        Me.lbl_As_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_As_I.Location = New System.Drawing.Point(134, 206)
        Me.lbl_As_I.Name = "lbl_As_I"
        Me.lbl_As_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As_I.TabIndex = 60
        Me.lbl_As_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Awc_I
        '
        Me.lbl_Awc_I.BackColor = System.Drawing.Color.White
        Me.lbl_Awc_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Awc_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Awc_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Awc_I.Location = New System.Drawing.Point(102, 206)
        Me.lbl_Awc_I.Name = "lbl_Awc_I"
        Me.lbl_Awc_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Awc_I.TabIndex = 59
        Me.lbl_Awc_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pref_Us
        '
        Me.lbl_Pref_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Pref_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pref_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pref_Us.ForeColor = System.Drawing.Color.Black
        Me.lbl_Pref_Us.Location = New System.Drawing.Point(555, 17)
        Me.lbl_Pref_Us.Name = "lbl_Pref_Us"
        Me.lbl_Pref_Us.Size = New System.Drawing.Size(10, 22)
        Me.lbl_Pref_Us.TabIndex = 123
        Me.lbl_Pref_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Pref_Us.Visible = False
        '
        'lbl_Club_Us
        '
        Me.lbl_Club_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Club_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Club_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Club_Us.ForeColor = System.Drawing.Color.Black
        Me.lbl_Club_Us.Location = New System.Drawing.Point(568, 17)
        Me.lbl_Club_Us.Name = "lbl_Club_Us"
        Me.lbl_Club_Us.Size = New System.Drawing.Size(10, 22)
        Me.lbl_Club_Us.TabIndex = 122
        Me.lbl_Club_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Club_Us.Visible = False
        '
        'lbl_Abi2
        '
        Me.lbl_Abi2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi2.Location = New System.Drawing.Point(31, 177)
        Me.lbl_Abi2.Name = "lbl_Abi2"
        Me.lbl_Abi2.Size = New System.Drawing.Size(76, 15)
        Me.lbl_Abi2.TabIndex = 117
        Me.lbl_Abi2.Text = "Abilitazioni"
        Me.lbl_Abi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Wd_I
        '
        Me.lbl_Wd_I.BackColor = System.Drawing.Color.White
        Me.lbl_Wd_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Wd_I.Location = New System.Drawing.Point(73, 206)
        Me.lbl_Wd_I.Name = "lbl_Wd_I"
        Me.lbl_Wd_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd_I.TabIndex = 58
        Me.lbl_Wd_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita_I
        '
        Me.lbl_Ita_I.BackColor = System.Drawing.Color.White
        Me.lbl_Ita_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ita_I.Location = New System.Drawing.Point(42, 206)
        Me.lbl_Ita_I.Name = "lbl_Ita_I"
        Me.lbl_Ita_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita_I.TabIndex = 57
        Me.lbl_Ita_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz_I
        '
        Me.lbl_Naz_I.BackColor = System.Drawing.Color.White
        Me.lbl_Naz_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Naz_I.Location = New System.Drawing.Point(6, 206)
        Me.lbl_Naz_I.Name = "lbl_Naz_I"
        Me.lbl_Naz_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz_I.TabIndex = 56
        Me.lbl_Naz_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(104, 191)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 13)
        Me.Label65.TabIndex = 139
        Me.Label65.Text = "Awc"
        '
        'lbl_Wd_U
        '
        Me.lbl_Wd_U.BackColor = System.Drawing.Color.White
        Me.lbl_Wd_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd_U.ForeColor = System.Drawing.Color.Black
        Me.lbl_Wd_U.Location = New System.Drawing.Point(73, 207)
        Me.lbl_Wd_U.Name = "lbl_Wd_U"
        Me.lbl_Wd_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd_U.TabIndex = 132
        Me.lbl_Wd_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(136, 191)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 138
        Me.Label66.Text = "A.s."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(71, 191)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(36, 13)
        Me.Label67.TabIndex = 137
        Me.Label67.Text = "W.D."
        '
        'lbl_As_U
        '
        Me.lbl_As_U.BackColor = System.Drawing.Color.White
        Me.lbl_As_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As_U.ForeColor = System.Drawing.Color.Black
        Me.lbl_As_U.Location = New System.Drawing.Point(134, 207)
        Me.lbl_As_U.Name = "lbl_As_U"
        Me.lbl_As_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As_U.TabIndex = 134
        Me.lbl_As_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(44, 191)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 13)
        Me.Label68.TabIndex = 136
        Me.Label68.Text = "Ita"
        '
        'lbl_Coun_Rt_Us
        '
        Me.lbl_Coun_Rt_Us.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Rt_Us.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Rt_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Rt_Us.ForeColor = System.Drawing.Color.Black
        Me.lbl_Coun_Rt_Us.Location = New System.Drawing.Point(337, 150)
        Me.lbl_Coun_Rt_Us.Name = "lbl_Coun_Rt_Us"
        Me.lbl_Coun_Rt_Us.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Rt_Us.TabIndex = 129
        Me.lbl_Coun_Rt_Us.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(7, 191)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 13)
        Me.Label69.TabIndex = 135
        Me.Label69.Text = "Naz"
        '
        'lbl_Awc_U
        '
        Me.lbl_Awc_U.BackColor = System.Drawing.Color.White
        Me.lbl_Awc_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Awc_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Awc_U.ForeColor = System.Drawing.Color.Black
        Me.lbl_Awc_U.Location = New System.Drawing.Point(102, 207)
        Me.lbl_Awc_U.Name = "lbl_Awc_U"
        Me.lbl_Awc_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Awc_U.TabIndex = 133
        Me.lbl_Awc_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Reg_Rt_I
        '
        Me.lbl_Reg_Rt_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Rt_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Rt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Rt_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Rt_I.Location = New System.Drawing.Point(6, 114)
        Me.lbl_Reg_Rt_I.Name = "lbl_Reg_Rt_I"
        Me.lbl_Reg_Rt_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Rt_I.TabIndex = 46
        Me.lbl_Reg_Rt_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Reg_Re_I
        '
        Me.lbl_Reg_Re_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Re_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Re_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Re_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Re_I.Location = New System.Drawing.Point(531, 69)
        Me.lbl_Reg_Re_I.Name = "lbl_Reg_Re_I"
        Me.lbl_Reg_Re_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Re_I.TabIndex = 45
        Me.lbl_Reg_Re_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Usit_02
        '
        Me.btn_Usit_02.BackColor = System.Drawing.Color.White
        Me.btn_Usit_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_02.Image = My.Resources.Resources.Exit_07
        Me.btn_Usit_02.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_02.Location = New System.Drawing.Point(535, 295)
        Me.btn_Usit_02.Name = "btn_Usit_02"
        Me.btn_Usit_02.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_02.TabIndex = 62
        Me.btn_Usit_02.Text = "Exit"
        Me.btn_Usit_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_02.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(104, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Awc"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(380, 140)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(98, 13)
        Me.Label43.TabIndex = 75
        Me.Label43.Text = "Country Rtx WD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lbl_Abi1
        '
        Me.lbl_Abi1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi1.Location = New System.Drawing.Point(31, 177)
        Me.lbl_Abi1.Name = "lbl_Abi1"
        Me.lbl_Abi1.Size = New System.Drawing.Size(85, 12)
        Me.lbl_Abi1.TabIndex = 73
        Me.lbl_Abi1.Text = "Abilitazioni"
        Me.lbl_Abi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cr
        '
        Me.lbl_Cr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cr.Location = New System.Drawing.Point(72, 139)
        Me.lbl_Cr.Name = "lbl_Cr"
        Me.lbl_Cr.Size = New System.Drawing.Size(203, 13)
        Me.lbl_Cr.TabIndex = 62
        Me.lbl_Cr.Text = "Country Residenza"
        Me.lbl_Cr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(533, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "It. Estero"
        '
        'txt_Ita_Est_I
        '
        Me.txt_Ita_Est_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ita_Est_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ita_Est_I.Location = New System.Drawing.Point(544, 155)
        Me.txt_Ita_Est_I.Name = "txt_Ita_Est_I"
        Me.txt_Ita_Est_I.Size = New System.Drawing.Size(41, 22)
        Me.txt_Ita_Est_I.TabIndex = 55
        Me.txt_Ita_Est_I.Text = "N"
        Me.txt_Ita_Est_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(4, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "Staz. Onor."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(136, 192)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 13)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "A.s."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(163, 98)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 13)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "C.a.p. Rtx"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(74, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 13)
        Me.Label25.TabIndex = 112
        Me.Label25.Text = "W.D."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(44, 192)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 13)
        Me.Label26.TabIndex = 111
        Me.Label26.Text = "Ita"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 110
        Me.Label27.Text = "Naz"
        '
        'txt_Cap_Rt_I
        '
        Me.txt_Cap_Rt_I.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Rt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Rt_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Rt_I.Location = New System.Drawing.Point(154, 114)
        Me.txt_Cap_Rt_I.Name = "txt_Cap_Rt_I"
        Me.txt_Cap_Rt_I.Size = New System.Drawing.Size(88, 22)
        Me.txt_Cap_Rt_I.TabIndex = 48
        Me.txt_Cap_Rt_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(472, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Email 2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(307, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Email 1"
        '
        'txt_Ema_2_I
        '
        Me.txt_Ema_2_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_2_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_2_I.Location = New System.Drawing.Point(420, 116)
        Me.txt_Ema_2_I.Name = "txt_Ema_2_I"
        Me.txt_Ema_2_I.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema_2_I.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(386, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "Country Rtx WD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(0, 99)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 52
        Me.Label41.Text = "Reg. It Rtx"
        '
        'txt_Ema_1_I
        '
        Me.txt_Ema_1_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_1_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_1_I.Location = New System.Drawing.Point(247, 115)
        Me.txt_Ema_1_I.Name = "txt_Ema_1_I"
        Me.txt_Ema_1_I.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema_1_I.TabIndex = 49
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(417, 53)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 13)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Res"
        '
        'cmb_Pvre_I
        '
        Me.cmb_Pvre_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvre_I.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvre_I.FormattingEnabled = True
        Me.cmb_Pvre_I.Location = New System.Drawing.Point(411, 69)
        Me.cmb_Pvre_I.Name = "cmb_Pvre_I"
        Me.cmb_Pvre_I.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvre_I.TabIndex = 43
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(540, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 13)
        Me.Label35.TabIndex = 47
        Me.Label35.Text = "Res"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(75, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "C.a.p. Res."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(370, 53)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 13)
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "M F"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(476, 53)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 13)
        Me.Label37.TabIndex = 45
        Me.Label37.Text = "Rtx"
        '
        'txt_Cap_Re_I
        '
        Me.txt_Cap_Re_I.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Re_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Re_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Re_I.Location = New System.Drawing.Point(66, 115)
        Me.txt_Cap_Re_I.Name = "txt_Cap_Re_I"
        Me.txt_Cap_Re_I.Size = New System.Drawing.Size(83, 22)
        Me.txt_Cap_Re_I.TabIndex = 47
        Me.txt_Cap_Re_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Call_M3
        '
        Me.lbl_Call_M3.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M3.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_M3.Location = New System.Drawing.Point(11, 60)
        Me.lbl_Call_M3.Name = "lbl_Call_M3"
        Me.lbl_Call_M3.Size = New System.Drawing.Size(140, 22)
        Me.lbl_Call_M3.TabIndex = 155
        Me.lbl_Call_M3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(52, 304)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 13)
        Me.Label39.TabIndex = 43
        Me.Label39.Text = "Callsign"
        '
        'pan_Ins
        '
        Me.pan_Ins.BackColor = System.Drawing.Color.Aqua
        Me.pan_Ins.Controls.Add(Me.btn_Abil)
        Me.pan_Ins.Controls.Add(Me.Button1)
        Me.pan_Ins.Controls.Add(Me.lbl_Sig_Con)
        Me.pan_Ins.Controls.Add(Me.Label22)
        Me.pan_Ins.Controls.Add(Me.Label16)
        Me.pan_Ins.Controls.Add(Me.cmb_Zon)
        Me.pan_Ins.Controls.Add(Me.lbl_Desc_Con)
        Me.pan_Ins.Controls.Add(Me.btn_Find_M)
        Me.pan_Ins.Controls.Add(Me.Label7)
        Me.pan_Ins.Controls.Add(Me.lbl_Call_M2)
        Me.pan_Ins.Controls.Add(Me.lbl_Coun_Rtx_I)
        Me.pan_Ins.Controls.Add(Me.Label21)
        Me.pan_Ins.Controls.Add(Me.lbl_Year_I)
        Me.pan_Ins.Controls.Add(Me.Label17)
        Me.pan_Ins.Controls.Add(Me.Label6)
        Me.pan_Ins.Controls.Add(Me.Label5)
        Me.pan_Ins.Controls.Add(Me.Label4)
        Me.pan_Ins.Controls.Add(Me.btn_oper_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Coun_Res_I)
        Me.pan_Ins.Controls.Add(Me.btn_Clear_I)
        Me.pan_Ins.Controls.Add(Me.Label2)
        Me.pan_Ins.Controls.Add(Me.lbl_At_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Onor_I)
        Me.pan_Ins.Controls.Add(Me.lbl_As_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Awc_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Wd_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Ita_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Naz_I)
        Me.pan_Ins.Controls.Add(Me.Label65)
        Me.pan_Ins.Controls.Add(Me.Label66)
        Me.pan_Ins.Controls.Add(Me.Label67)
        Me.pan_Ins.Controls.Add(Me.Label68)
        Me.pan_Ins.Controls.Add(Me.Label69)
        Me.pan_Ins.Controls.Add(Me.lbl_Reg_Rt_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Reg_Re_I)
        Me.pan_Ins.Controls.Add(Me.btn_Usit_02)
        Me.pan_Ins.Controls.Add(Me.Label43)
        Me.pan_Ins.Controls.Add(Me.lbl_Abi1)
        Me.pan_Ins.Controls.Add(Me.lbl_Cr)
        Me.pan_Ins.Controls.Add(Me.Label20)
        Me.pan_Ins.Controls.Add(Me.txt_Ita_Est_I)
        Me.pan_Ins.Controls.Add(Me.Label9)
        Me.pan_Ins.Controls.Add(Me.Label42)
        Me.pan_Ins.Controls.Add(Me.txt_Cap_Rt_I)
        Me.pan_Ins.Controls.Add(Me.Label11)
        Me.pan_Ins.Controls.Add(Me.Label10)
        Me.pan_Ins.Controls.Add(Me.txt_Ema_2_I)
        Me.pan_Ins.Controls.Add(Me.Label41)
        Me.pan_Ins.Controls.Add(Me.txt_Ema_1_I)
        Me.pan_Ins.Controls.Add(Me.Label40)
        Me.pan_Ins.Controls.Add(Me.cmb_Pvre_I)
        Me.pan_Ins.Controls.Add(Me.Label35)
        Me.pan_Ins.Controls.Add(Me.Label12)
        Me.pan_Ins.Controls.Add(Me.Label36)
        Me.pan_Ins.Controls.Add(Me.Label37)
        Me.pan_Ins.Controls.Add(Me.txt_Cap_Re_I)
        Me.pan_Ins.Controls.Add(Me.Label39)
        Me.pan_Ins.Controls.Add(Me.txt_Gen_I)
        Me.pan_Ins.Controls.Add(Me.txt_Oper_I)
        Me.pan_Ins.Controls.Add(Me.txt_Club_I)
        Me.pan_Ins.Controls.Add(Me.txt_Uni_I)
        Me.pan_Ins.Controls.Add(Me.txt_Pref_I)
        Me.pan_Ins.Controls.Add(Me.cmb_Pvrt_I)
        Me.pan_Ins.Controls.Add(Me.btn_Salv_02)
        Me.pan_Ins.Controls.Add(Me.lbl_Avvi_I)
        Me.pan_Ins.Controls.Add(Me.lbl_Ins_Mod)
        Me.pan_Ins.Controls.Add(Me.cmb_Country_I)
        Me.pan_Ins.Location = New System.Drawing.Point(7, 1)
        Me.pan_Ins.Name = "pan_Ins"
        Me.pan_Ins.Size = New System.Drawing.Size(593, 351)
        Me.pan_Ins.TabIndex = 9
        Me.pan_Ins.Visible = False
        '
        'btn_Abil
        '
        Me.btn_Abil.BackColor = System.Drawing.Color.White
        Me.btn_Abil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Abil.Image = My.Resources.Resources.Agg_02
        Me.btn_Abil.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Abil.Location = New System.Drawing.Point(287, 299)
        Me.btn_Abil.Name = "btn_Abil"
        Me.btn_Abil.Size = New System.Drawing.Size(56, 50)
        Me.btn_Abil.TabIndex = 228
        Me.btn_Abil.Text = "Abil."
        Me.btn_Abil.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Abil.UseVisualStyleBackColor = False
        Me.btn_Abil.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(222, 316)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 23)
        Me.Button1.TabIndex = 227
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl_Sig_Con
        '
        Me.lbl_Sig_Con.BackColor = System.Drawing.Color.White
        Me.lbl_Sig_Con.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Sig_Con.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sig_Con.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Sig_Con.Location = New System.Drawing.Point(329, 206)
        Me.lbl_Sig_Con.Name = "lbl_Sig_Con"
        Me.lbl_Sig_Con.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Sig_Con.TabIndex = 226
        Me.lbl_Sig_Con.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(413, 187)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 225
        Me.Label22.Text = " Continent"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(533, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 224
        Me.Label16.Text = "Cq Zone"
        '
        'cmb_Zon
        '
        Me.cmb_Zon.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Zon.FormattingEnabled = True
        Me.cmb_Zon.Location = New System.Drawing.Point(537, 206)
        Me.cmb_Zon.Name = "cmb_Zon"
        Me.cmb_Zon.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Zon.TabIndex = 223
        '
        'lbl_Desc_Con
        '
        Me.lbl_Desc_Con.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Con.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc_Con.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Con.ForeColor = System.Drawing.Color.Red
        Me.lbl_Desc_Con.Location = New System.Drawing.Point(375, 206)
        Me.lbl_Desc_Con.Name = "lbl_Desc_Con"
        Me.lbl_Desc_Con.Size = New System.Drawing.Size(156, 22)
        Me.lbl_Desc_Con.TabIndex = 221
        Me.lbl_Desc_Con.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Find_M
        '
        Me.btn_Find_M.Image = My.Resources.Resources.Find_04
        Me.btn_Find_M.Location = New System.Drawing.Point(163, 310)
        Me.btn_Find_M.Name = "btn_Find_M"
        Me.btn_Find_M.Size = New System.Drawing.Size(32, 32)
        Me.btn_Find_M.TabIndex = 219
        Me.btn_Find_M.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(57, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 217
        Me.Label7.Text = "Callsign"
        '
        'lbl_Call_M2
        '
        Me.lbl_Call_M2.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M2.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_M2.Location = New System.Drawing.Point(6, 69)
        Me.lbl_Call_M2.Name = "lbl_Call_M2"
        Me.lbl_Call_M2.Size = New System.Drawing.Size(140, 22)
        Me.lbl_Call_M2.TabIndex = 218
        Me.lbl_Call_M2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Coun_Rtx_I
        '
        Me.lbl_Coun_Rtx_I.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Rtx_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Rtx_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Rtx_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Rtx_I.Location = New System.Drawing.Point(341, 155)
        Me.lbl_Coun_Rtx_I.Name = "lbl_Coun_Rtx_I"
        Me.lbl_Coun_Rtx_I.Size = New System.Drawing.Size(190, 22)
        Me.lbl_Coun_Rtx_I.TabIndex = 216
        Me.lbl_Coun_Rtx_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(269, 139)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 13)
        Me.Label21.TabIndex = 215
        Me.Label21.Text = "Prefix Rtx"
        '
        'lbl_Year_I
        '
        Me.lbl_Year_I.BackColor = System.Drawing.Color.White
        Me.lbl_Year_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year_I.Location = New System.Drawing.Point(178, 206)
        Me.lbl_Year_I.Name = "lbl_Year_I"
        Me.lbl_Year_I.Size = New System.Drawing.Size(70, 22)
        Me.lbl_Year_I.TabIndex = 213
        Me.lbl_Year_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(199, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 212
        Me.Label17.Text = "Anno"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(529, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 209
        Me.Label6.Text = "Reg. It"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(473, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 208
        Me.Label5.Text = "Pv It"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(415, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 207
        Me.Label4.Text = "Pv It"
        '
        'txt_Gen_I
        '
        Me.txt_Gen_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen_I.Location = New System.Drawing.Point(364, 69)
        Me.txt_Gen_I.Name = "txt_Gen_I"
        Me.txt_Gen_I.Size = New System.Drawing.Size(41, 22)
        Me.txt_Gen_I.TabIndex = 42
        Me.txt_Gen_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Oper_I
        '
        Me.txt_Oper_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Oper_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Oper_I.Location = New System.Drawing.Point(158, 69)
        Me.txt_Oper_I.Name = "txt_Oper_I"
        Me.txt_Oper_I.Size = New System.Drawing.Size(201, 22)
        Me.txt_Oper_I.TabIndex = 41
        '
        'txt_Club_I
        '
        Me.txt_Club_I.BackColor = System.Drawing.Color.White
        Me.txt_Club_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club_I.Location = New System.Drawing.Point(54, 320)
        Me.txt_Club_I.Name = "txt_Club_I"
        Me.txt_Club_I.Size = New System.Drawing.Size(45, 22)
        Me.txt_Club_I.TabIndex = 39
        Me.txt_Club_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Uni_I
        '
        Me.txt_Uni_I.BackColor = System.Drawing.Color.White
        Me.txt_Uni_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni_I.Location = New System.Drawing.Point(104, 320)
        Me.txt_Uni_I.Name = "txt_Uni_I"
        Me.txt_Uni_I.Size = New System.Drawing.Size(47, 22)
        Me.txt_Uni_I.TabIndex = 40
        Me.txt_Uni_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref_I
        '
        Me.txt_Pref_I.BackColor = System.Drawing.Color.White
        Me.txt_Pref_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref_I.Location = New System.Drawing.Point(6, 320)
        Me.txt_Pref_I.Name = "txt_Pref_I"
        Me.txt_Pref_I.Size = New System.Drawing.Size(45, 22)
        Me.txt_Pref_I.TabIndex = 38
        Me.txt_Pref_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmb_Pvrt_I
        '
        Me.cmb_Pvrt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvrt_I.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvrt_I.FormattingEnabled = True
        Me.cmb_Pvrt_I.Location = New System.Drawing.Point(469, 69)
        Me.cmb_Pvrt_I.Name = "cmb_Pvrt_I"
        Me.cmb_Pvrt_I.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvrt_I.TabIndex = 44
        '
        'btn_Salv_02
        '
        Me.btn_Salv_02.BackColor = System.Drawing.Color.White
        Me.btn_Salv_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Salv_02.Image = My.Resources.Resources.Save_01
        Me.btn_Salv_02.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Salv_02.Location = New System.Drawing.Point(408, 297)
        Me.btn_Salv_02.Name = "btn_Salv_02"
        Me.btn_Salv_02.Size = New System.Drawing.Size(56, 50)
        Me.btn_Salv_02.TabIndex = 63
        Me.btn_Salv_02.Text = "Save"
        Me.btn_Salv_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Salv_02.UseVisualStyleBackColor = False
        '
        'lbl_Avvi_I
        '
        Me.lbl_Avvi_I.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avvi_I.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi_I.Location = New System.Drawing.Point(6, 236)
        Me.lbl_Avvi_I.Name = "lbl_Avvi_I"
        Me.lbl_Avvi_I.Size = New System.Drawing.Size(579, 54)
        Me.lbl_Avvi_I.TabIndex = 61
        Me.lbl_Avvi_I.Text = "Avvisi"
        Me.lbl_Avvi_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ins_Mod
        '
        Me.lbl_Ins_Mod.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ins_Mod.ForeColor = System.Drawing.Color.Red
        Me.lbl_Ins_Mod.Location = New System.Drawing.Point(4, 1)
        Me.lbl_Ins_Mod.Name = "lbl_Ins_Mod"
        Me.lbl_Ins_Mod.Size = New System.Drawing.Size(589, 39)
        Me.lbl_Ins_Mod.TabIndex = 2
        Me.lbl_Ins_Mod.Text = "Inserimento - Modifica"
        Me.lbl_Ins_Mod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Country_I
        '
        Me.cmb_Country_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Country_I.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Country_I.FormattingEnabled = True
        Me.cmb_Country_I.Location = New System.Drawing.Point(269, 155)
        Me.cmb_Country_I.Name = "cmb_Country_I"
        Me.cmb_Country_I.Size = New System.Drawing.Size(62, 24)
        Me.cmb_Country_I.TabIndex = 150
        '
        'btn_Usit_03
        '
        Me.btn_Usit_03.BackColor = System.Drawing.Color.White
        Me.btn_Usit_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_03.Image = My.Resources.Resources.Exit_07
        Me.btn_Usit_03.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_03.Location = New System.Drawing.Point(533, 295)
        Me.btn_Usit_03.Name = "btn_Usit_03"
        Me.btn_Usit_03.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_03.TabIndex = 1
        Me.btn_Usit_03.Text = "Exit"
        Me.btn_Usit_03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_03.UseVisualStyleBackColor = False
        '
        'lbl_Cr1
        '
        Me.lbl_Cr1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cr1.Location = New System.Drawing.Point(72, 134)
        Me.lbl_Cr1.Name = "lbl_Cr1"
        Me.lbl_Cr1.Size = New System.Drawing.Size(203, 16)
        Me.lbl_Cr1.TabIndex = 106
        Me.lbl_Cr1.Text = "Country Residenza"
        Me.lbl_Cr1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(533, 134)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 13)
        Me.Label29.TabIndex = 104
        Me.Label29.Text = "It. Estero"
        '
        'lbl_Countr_Rtx_U
        '
        Me.lbl_Countr_Rtx_U.BackColor = System.Drawing.Color.White
        Me.lbl_Countr_Rtx_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Countr_Rtx_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Countr_Rtx_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Countr_Rtx_U.Location = New System.Drawing.Point(337, 156)
        Me.lbl_Countr_Rtx_U.Name = "lbl_Countr_Rtx_U"
        Me.lbl_Countr_Rtx_U.Size = New System.Drawing.Size(180, 22)
        Me.lbl_Countr_Rtx_U.TabIndex = 154
        Me.lbl_Countr_Rtx_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(389, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Country Rtx WD"
        '
        'lbl_As_M
        '
        Me.lbl_As_M.BackColor = System.Drawing.Color.White
        Me.lbl_As_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_As_M.Location = New System.Drawing.Point(139, 211)
        Me.lbl_As_M.Name = "lbl_As_M"
        Me.lbl_As_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As_M.TabIndex = 144
        Me.lbl_As_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Aw_M
        '
        Me.lbl_Aw_M.BackColor = System.Drawing.Color.White
        Me.lbl_Aw_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Aw_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Aw_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Aw_M.Location = New System.Drawing.Point(107, 211)
        Me.lbl_Aw_M.Name = "lbl_Aw_M"
        Me.lbl_Aw_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Aw_M.TabIndex = 143
        Me.lbl_Aw_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Wd_M
        '
        Me.lbl_Wd_M.BackColor = System.Drawing.Color.White
        Me.lbl_Wd_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Wd_M.Location = New System.Drawing.Point(75, 211)
        Me.lbl_Wd_M.Name = "lbl_Wd_M"
        Me.lbl_Wd_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd_M.TabIndex = 142
        Me.lbl_Wd_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita_M
        '
        Me.lbl_Ita_M.BackColor = System.Drawing.Color.White
        Me.lbl_Ita_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ita_M.Location = New System.Drawing.Point(42, 211)
        Me.lbl_Ita_M.Name = "lbl_Ita_M"
        Me.lbl_Ita_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita_M.TabIndex = 141
        Me.lbl_Ita_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz_M
        '
        Me.lbl_Naz_M.BackColor = System.Drawing.Color.White
        Me.lbl_Naz_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Naz_M.Location = New System.Drawing.Point(8, 211)
        Me.lbl_Naz_M.Name = "lbl_Naz_M"
        Me.lbl_Naz_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz_M.TabIndex = 140
        Me.lbl_Naz_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(106, 196)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 13)
        Me.Label55.TabIndex = 139
        Me.Label55.Text = "Awc"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(141, 196)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.TabIndex = 138
        Me.Label59.Text = "A.s."
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(72, 196)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(36, 13)
        Me.Label60.TabIndex = 137
        Me.Label60.Text = "W.D."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(44, 196)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 13)
        Me.Label61.TabIndex = 136
        Me.Label61.Text = "Ita"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(7, 196)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(29, 13)
        Me.Label64.TabIndex = 135
        Me.Label64.Text = "Naz"
        '
        'lbl_Countr_Re
        '
        Me.lbl_Countr_Re.BackColor = System.Drawing.Color.White
        Me.lbl_Countr_Re.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Countr_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Countr_Re.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Countr_Re.Location = New System.Drawing.Point(72, 158)
        Me.lbl_Countr_Re.Name = "lbl_Countr_Re"
        Me.lbl_Countr_Re.Size = New System.Drawing.Size(180, 22)
        Me.lbl_Countr_Re.TabIndex = 132
        Me.lbl_Countr_Re.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Usit_01
        '
        Me.btn_Usit_01.BackColor = System.Drawing.Color.White
        Me.btn_Usit_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_01.Image = My.Resources.Resources.Exit_07
        Me.btn_Usit_01.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_01.Location = New System.Drawing.Point(536, 295)
        Me.btn_Usit_01.Name = "btn_Usit_01"
        Me.btn_Usit_01.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_01.TabIndex = 77
        Me.btn_Usit_01.Text = "Exit"
        Me.btn_Usit_01.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_01.UseVisualStyleBackColor = False
        '
        'lbl_Onor
        '
        Me.lbl_Onor.BackColor = System.Drawing.Color.White
        Me.lbl_Onor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Onor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Onor.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Onor.Location = New System.Drawing.Point(11, 157)
        Me.lbl_Onor.Name = "lbl_Onor"
        Me.lbl_Onor.Size = New System.Drawing.Size(43, 23)
        Me.lbl_Onor.TabIndex = 126
        Me.lbl_Onor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Re_Tx
        '
        Me.lbl_Re_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Re_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Re_Tx.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Re_Tx.Location = New System.Drawing.Point(9, 113)
        Me.lbl_Re_Tx.Name = "lbl_Re_Tx"
        Me.lbl_Re_Tx.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Re_Tx.TabIndex = 125
        Me.lbl_Re_Tx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Club
        '
        Me.lbl_Club.BackColor = System.Drawing.Color.White
        Me.lbl_Club.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Club.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Club.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Club.Location = New System.Drawing.Point(572, 19)
        Me.lbl_Club.Name = "lbl_Club"
        Me.lbl_Club.Size = New System.Drawing.Size(10, 20)
        Me.lbl_Club.TabIndex = 124
        Me.lbl_Club.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Club.Visible = False
        '
        'lbl_Unit
        '
        Me.lbl_Unit.BackColor = System.Drawing.Color.White
        Me.lbl_Unit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Unit.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Unit.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Unit.Location = New System.Drawing.Point(584, 20)
        Me.lbl_Unit.Name = "lbl_Unit"
        Me.lbl_Unit.Size = New System.Drawing.Size(10, 20)
        Me.lbl_Unit.TabIndex = 123
        Me.lbl_Unit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Unit.Visible = False
        '
        'lbl_Pref
        '
        Me.lbl_Pref.BackColor = System.Drawing.Color.White
        Me.lbl_Pref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pref.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pref.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pref.Location = New System.Drawing.Point(560, 19)
        Me.lbl_Pref.Name = "lbl_Pref"
        Me.lbl_Pref.Size = New System.Drawing.Size(10, 20)
        Me.lbl_Pref.TabIndex = 122
        Me.lbl_Pref.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Pref.Visible = False
        '
        'lbl_Tit_P
        '
        Me.lbl_Tit_P.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_P.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_P.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_P.Location = New System.Drawing.Point(3, 1)
        Me.lbl_Tit_P.Name = "lbl_Tit_P"
        Me.lbl_Tit_P.Size = New System.Drawing.Size(587, 39)
        Me.lbl_Tit_P.TabIndex = 13
        Me.lbl_Tit_P.Text = "Modifica Intestatario Log"
        Me.lbl_Tit_P.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Re_Re
        '
        Me.lbl_Re_Re.BackColor = System.Drawing.Color.White
        Me.lbl_Re_Re.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Re_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re_Re.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Re_Re.Location = New System.Drawing.Point(531, 69)
        Me.lbl_Re_Re.Name = "lbl_Re_Re"
        Me.lbl_Re_Re.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Re_Re.TabIndex = 121
        Me.lbl_Re_Re.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Abi
        '
        Me.lbl_Abi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi.Location = New System.Drawing.Point(41, 181)
        Me.lbl_Abi.Name = "lbl_Abi"
        Me.lbl_Abi.Size = New System.Drawing.Size(76, 14)
        Me.lbl_Abi.TabIndex = 117
        Me.lbl_Abi.Text = "Abilitazioni"
        Me.lbl_Abi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cr2
        '
        Me.lbl_Cr2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cr2.Location = New System.Drawing.Point(73, 142)
        Me.lbl_Cr2.Name = "lbl_Cr2"
        Me.lbl_Cr2.Size = New System.Drawing.Size(176, 16)
        Me.lbl_Cr2.TabIndex = 106
        Me.lbl_Cr2.Text = "Country Residenza"
        Me.lbl_Cr2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita_Est
        '
        Me.lbl_Ita_Est.AutoSize = True
        Me.lbl_Ita_Est.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ita_Est.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_Est.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ita_Est.Location = New System.Drawing.Point(533, 142)
        Me.lbl_Ita_Est.Name = "lbl_Ita_Est"
        Me.lbl_Ita_Est.Size = New System.Drawing.Size(59, 13)
        Me.lbl_Ita_Est.TabIndex = 104
        Me.lbl_Ita_Est.Text = "It. Estero"
        '
        'txt_Ie
        '
        Me.txt_Ie.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ie.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ie.Location = New System.Drawing.Point(544, 158)
        Me.txt_Ie.Name = "txt_Ie"
        Me.txt_Ie.Size = New System.Drawing.Size(41, 22)
        Me.txt_Ie.TabIndex = 103
        Me.txt_Ie.Text = "N"
        Me.txt_Ie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_onor_St
        '
        Me.lbl_onor_St.AutoSize = True
        Me.lbl_onor_St.BackColor = System.Drawing.Color.Transparent
        Me.lbl_onor_St.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_onor_St.ForeColor = System.Drawing.Color.Black
        Me.lbl_onor_St.Location = New System.Drawing.Point(4, 140)
        Me.lbl_onor_St.Name = "lbl_onor_St"
        Me.lbl_onor_St.Size = New System.Drawing.Size(71, 13)
        Me.lbl_onor_St.TabIndex = 102
        Me.lbl_onor_St.Text = "Staz. Onor."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(180, 95)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 13)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "C.a.p."
        '
        'txt_Cap_Tx
        '
        Me.txt_Cap_Tx.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Tx.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Tx.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Tx.Location = New System.Drawing.Point(156, 111)
        Me.txt_Cap_Tx.Name = "txt_Cap_Tx"
        Me.txt_Cap_Tx.Size = New System.Drawing.Size(88, 22)
        Me.txt_Cap_Tx.TabIndex = 98
        Me.txt_Cap_Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(307, 96)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(37, 13)
        Me.Label58.TabIndex = 99
        Me.Label58.Text = "Email"
        '
        'txt_Ie_Us
        '
        Me.txt_Ie_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ie_Us.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ie_Us.Location = New System.Drawing.Point(544, 150)
        Me.txt_Ie_Us.Name = "txt_Ie_Us"
        Me.txt_Ie_Us.Size = New System.Drawing.Size(41, 22)
        Me.txt_Ie_Us.TabIndex = 103
        Me.txt_Ie_Us.Text = "N"
        Me.txt_Ie_Us.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(472, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 13)
        Me.Label57.TabIndex = 96
        Me.Label57.Text = "Email 2"
        '
        'txt_Email_2
        '
        Me.txt_Email_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Email_2.ForeColor = System.Drawing.Color.Blue
        Me.txt_Email_2.Location = New System.Drawing.Point(420, 113)
        Me.txt_Email_2.Name = "txt_Email_2"
        Me.txt_Email_2.Size = New System.Drawing.Size(165, 22)
        Me.txt_Email_2.TabIndex = 91
        '
        'lbl_R_Tx
        '
        Me.lbl_R_Tx.AutoSize = True
        Me.lbl_R_Tx.BackColor = System.Drawing.Color.Transparent
        Me.lbl_R_Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_R_Tx.ForeColor = System.Drawing.Color.Black
        Me.lbl_R_Tx.Location = New System.Drawing.Point(2, 96)
        Me.lbl_R_Tx.Name = "lbl_R_Tx"
        Me.lbl_R_Tx.Size = New System.Drawing.Size(69, 13)
        Me.lbl_R_Tx.TabIndex = 95
        Me.lbl_R_Tx.Text = "Reg. It Rtx"
        '
        'txt_Email_1
        '
        Me.txt_Email_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Email_1.ForeColor = System.Drawing.Color.Blue
        Me.txt_Email_1.Location = New System.Drawing.Point(249, 112)
        Me.txt_Email_1.Name = "txt_Email_1"
        Me.txt_Email_1.Size = New System.Drawing.Size(165, 22)
        Me.txt_Email_1.TabIndex = 97
        '
        'lbl_pv
        '
        Me.lbl_pv.AutoSize = True
        Me.lbl_pv.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pv.ForeColor = System.Drawing.Color.Black
        Me.lbl_pv.Location = New System.Drawing.Point(403, 53)
        Me.lbl_pv.Name = "lbl_pv"
        Me.lbl_pv.Size = New System.Drawing.Size(60, 13)
        Me.lbl_pv.TabIndex = 89
        Me.lbl_pv.Text = "Pv It Res"
        '
        'lbl_Re
        '
        Me.lbl_Re.AutoSize = True
        Me.lbl_Re.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Re.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re.ForeColor = System.Drawing.Color.Black
        Me.lbl_Re.Location = New System.Drawing.Point(523, 53)
        Me.lbl_Re.Name = "lbl_Re"
        Me.lbl_Re.Size = New System.Drawing.Size(72, 13)
        Me.lbl_Re.TabIndex = 87
        Me.lbl_Re.Text = "Reg. It Res"
        '
        'pan_Modif
        '
        Me.pan_Modif.BackColor = System.Drawing.Color.Yellow
        Me.pan_Modif.Controls.Add(Me.lbl_Sig_Con_I)
        Me.pan_Modif.Controls.Add(Me.Label28)
        Me.pan_Modif.Controls.Add(Me.Label33)
        Me.pan_Modif.Controls.Add(Me.cmb_Zon_I)
        Me.pan_Modif.Controls.Add(Me.lbl_Desc_Con_I)
        Me.pan_Modif.Controls.Add(Me.Label18)
        Me.pan_Modif.Controls.Add(Me.cmb_Country_Ut)
        Me.pan_Modif.Controls.Add(Me.btn_Clear_M)
        Me.pan_Modif.Controls.Add(Me.lbl_Year)
        Me.pan_Modif.Controls.Add(Me.lbl_ye)
        Me.pan_Modif.Controls.Add(Me.lbl_AT)
        Me.pan_Modif.Controls.Add(Me.Label8)
        Me.pan_Modif.Controls.Add(Me.lbl_Countr_Rtx_U)
        Me.pan_Modif.Controls.Add(Me.Label1)
        Me.pan_Modif.Controls.Add(Me.lbl_As_M)
        Me.pan_Modif.Controls.Add(Me.lbl_Aw_M)
        Me.pan_Modif.Controls.Add(Me.lbl_Wd_M)
        Me.pan_Modif.Controls.Add(Me.lbl_Ita_M)
        Me.pan_Modif.Controls.Add(Me.lbl_Naz_M)
        Me.pan_Modif.Controls.Add(Me.Label55)
        Me.pan_Modif.Controls.Add(Me.Label59)
        Me.pan_Modif.Controls.Add(Me.Label60)
        Me.pan_Modif.Controls.Add(Me.Label61)
        Me.pan_Modif.Controls.Add(Me.Label64)
        Me.pan_Modif.Controls.Add(Me.lbl_Countr_Re)
        Me.pan_Modif.Controls.Add(Me.btn_Usit_01)
        Me.pan_Modif.Controls.Add(Me.lbl_Onor)
        Me.pan_Modif.Controls.Add(Me.lbl_Re_Tx)
        Me.pan_Modif.Controls.Add(Me.lbl_Club)
        Me.pan_Modif.Controls.Add(Me.lbl_Unit)
        Me.pan_Modif.Controls.Add(Me.lbl_Pref)
        Me.pan_Modif.Controls.Add(Me.lbl_Tit_P)
        Me.pan_Modif.Controls.Add(Me.lbl_Re_Re)
        Me.pan_Modif.Controls.Add(Me.lbl_Abi)
        Me.pan_Modif.Controls.Add(Me.lbl_Cr2)
        Me.pan_Modif.Controls.Add(Me.lbl_Ita_Est)
        Me.pan_Modif.Controls.Add(Me.txt_Ie)
        Me.pan_Modif.Controls.Add(Me.lbl_onor_St)
        Me.pan_Modif.Controls.Add(Me.Label56)
        Me.pan_Modif.Controls.Add(Me.txt_Cap_Tx)
        Me.pan_Modif.Controls.Add(Me.Label57)
        Me.pan_Modif.Controls.Add(Me.Label58)
        Me.pan_Modif.Controls.Add(Me.txt_Email_2)
        Me.pan_Modif.Controls.Add(Me.lbl_R_Tx)
        Me.pan_Modif.Controls.Add(Me.txt_Email_1)
        Me.pan_Modif.Controls.Add(Me.lbl_pv)
        Me.pan_Modif.Controls.Add(Me.lbl_Re)
        Me.pan_Modif.Controls.Add(Me.Label62)
        Me.pan_Modif.Controls.Add(Me.Label63)
        Me.pan_Modif.Controls.Add(Me.lbl_Pv_tx)
        Me.pan_Modif.Controls.Add(Me.txt_Cap_Re)
        Me.pan_Modif.Controls.Add(Me.lbl_Op)
        Me.pan_Modif.Controls.Add(Me.lbl_Call)
        Me.pan_Modif.Controls.Add(Me.txt_Gen)
        Me.pan_Modif.Controls.Add(Me.txt_Oper)
        Me.pan_Modif.Controls.Add(Me.btn_Salv_01)
        Me.pan_Modif.Controls.Add(Me.lbl_Avv_An)
        Me.pan_Modif.Controls.Add(Me.cmb_PV_Rt)
        Me.pan_Modif.Controls.Add(Me.cmb_Pv_Re)
        Me.pan_Modif.Controls.Add(Me.lbl_Call_M1)
        Me.pan_Modif.Location = New System.Drawing.Point(6, 1)
        Me.pan_Modif.Name = "pan_Modif"
        Me.pan_Modif.Size = New System.Drawing.Size(593, 351)
        Me.pan_Modif.TabIndex = 7
        Me.pan_Modif.Visible = False
        '
        'lbl_Sig_Con_I
        '
        Me.lbl_Sig_Con_I.BackColor = System.Drawing.Color.White
        Me.lbl_Sig_Con_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Sig_Con_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sig_Con_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Sig_Con_I.Location = New System.Drawing.Point(330, 211)
        Me.lbl_Sig_Con_I.Name = "lbl_Sig_Con_I"
        Me.lbl_Sig_Con_I.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Sig_Con_I.TabIndex = 231
        Me.lbl_Sig_Con_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(374, 192)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 13)
        Me.Label28.TabIndex = 230
        Me.Label28.Text = "Continent"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(534, 195)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 229
        Me.Label33.Text = "Cq Zone"
        '
        'cmb_Zon_I
        '
        Me.cmb_Zon_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon_I.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Zon_I.FormattingEnabled = True
        Me.cmb_Zon_I.Location = New System.Drawing.Point(539, 211)
        Me.cmb_Zon_I.Name = "cmb_Zon_I"
        Me.cmb_Zon_I.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Zon_I.TabIndex = 228
        '
        'lbl_Desc_Con_I
        '
        Me.lbl_Desc_Con_I.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Con_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc_Con_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Con_I.ForeColor = System.Drawing.Color.Red
        Me.lbl_Desc_Con_I.Location = New System.Drawing.Point(376, 212)
        Me.lbl_Desc_Con_I.Name = "lbl_Desc_Con_I"
        Me.lbl_Desc_Con_I.Size = New System.Drawing.Size(156, 22)
        Me.lbl_Desc_Con_I.TabIndex = 226
        Me.lbl_Desc_Con_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(260, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 13)
        Me.Label18.TabIndex = 161
        Me.Label18.Text = "Prefix Rtx"
        '
        'cmb_Country_Ut
        '
        Me.cmb_Country_Ut.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Country_Ut.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Country_Ut.FormattingEnabled = True
        Me.cmb_Country_Ut.Location = New System.Drawing.Point(262, 157)
        Me.cmb_Country_Ut.Name = "cmb_Country_Ut"
        Me.cmb_Country_Ut.Size = New System.Drawing.Size(58, 24)
        Me.cmb_Country_Ut.TabIndex = 160
        '
        'btn_Clear_M
        '
        Me.btn_Clear_M.BackColor = System.Drawing.Color.White
        Me.btn_Clear_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_M.Image = My.Resources.Resources.del_01
        Me.btn_Clear_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear_M.Location = New System.Drawing.Point(480, 297)
        Me.btn_Clear_M.Name = "btn_Clear_M"
        Me.btn_Clear_M.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear_M.TabIndex = 159
        Me.btn_Clear_M.Text = "Clear"
        Me.btn_Clear_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear_M.UseVisualStyleBackColor = False
        '
        'lbl_Year
        '
        Me.lbl_Year.BackColor = System.Drawing.Color.White
        Me.lbl_Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year.Location = New System.Drawing.Point(179, 211)
        Me.lbl_Year.Name = "lbl_Year"
        Me.lbl_Year.Size = New System.Drawing.Size(70, 22)
        Me.lbl_Year.TabIndex = 158
        Me.lbl_Year.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ye
        '
        Me.lbl_ye.AutoSize = True
        Me.lbl_ye.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ye.Location = New System.Drawing.Point(200, 196)
        Me.lbl_ye.Name = "lbl_ye"
        Me.lbl_ye.Size = New System.Drawing.Size(36, 13)
        Me.lbl_ye.TabIndex = 157
        Me.lbl_ye.Text = "Anno"
        '
        'lbl_AT
        '
        Me.lbl_AT.BackColor = System.Drawing.Color.White
        Me.lbl_AT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_AT.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT.Location = New System.Drawing.Point(261, 212)
        Me.lbl_AT.Name = "lbl_AT"
        Me.lbl_AT.Size = New System.Drawing.Size(26, 22)
        Me.lbl_AT.TabIndex = 156
        Me.lbl_AT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(263, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 155
        Me.Label8.Text = "AT"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(91, 96)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 13)
        Me.Label62.TabIndex = 93
        Me.Label62.Text = "C.a.p."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(370, 53)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 13)
        Me.Label63.TabIndex = 86
        Me.Label63.Text = "M F"
        '
        'lbl_Pv_tx
        '
        Me.lbl_Pv_tx.AutoSize = True
        Me.lbl_Pv_tx.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Pv_tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_tx.ForeColor = System.Drawing.Color.Black
        Me.lbl_Pv_tx.Location = New System.Drawing.Point(465, 53)
        Me.lbl_Pv_tx.Name = "lbl_Pv_tx"
        Me.lbl_Pv_tx.Size = New System.Drawing.Size(57, 13)
        Me.lbl_Pv_tx.TabIndex = 85
        Me.lbl_Pv_tx.Text = "Pv It Rtx"
        '
        'txt_Cap_Re
        '
        Me.txt_Cap_Re.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Re.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Re.Location = New System.Drawing.Point(67, 112)
        Me.txt_Cap_Re.Name = "txt_Cap_Re"
        Me.txt_Cap_Re.Size = New System.Drawing.Size(84, 22)
        Me.txt_Cap_Re.TabIndex = 90
        Me.txt_Cap_Re.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Op
        '
        Me.lbl_Op.AutoSize = True
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.ForeColor = System.Drawing.Color.Black
        Me.lbl_Op.Location = New System.Drawing.Point(233, 53)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(63, 13)
        Me.lbl_Op.TabIndex = 84
        Me.lbl_Op.Text = "Operatore"
        '
        'lbl_Call
        '
        Me.lbl_Call.AutoSize = True
        Me.lbl_Call.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Call.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call.Location = New System.Drawing.Point(59, 53)
        Me.lbl_Call.Name = "lbl_Call"
        Me.lbl_Call.Size = New System.Drawing.Size(51, 13)
        Me.lbl_Call.TabIndex = 83
        Me.lbl_Call.Text = "Callsign"
        '
        'txt_Gen
        '
        Me.txt_Gen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen.Location = New System.Drawing.Point(364, 68)
        Me.txt_Gen.Name = "txt_Gen"
        Me.txt_Gen.Size = New System.Drawing.Size(41, 22)
        Me.txt_Gen.TabIndex = 78
        Me.txt_Gen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Oper
        '
        Me.txt_Oper.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Oper.ForeColor = System.Drawing.Color.Blue
        Me.txt_Oper.Location = New System.Drawing.Point(166, 68)
        Me.txt_Oper.Name = "txt_Oper"
        Me.txt_Oper.Size = New System.Drawing.Size(193, 22)
        Me.txt_Oper.TabIndex = 0
        '
        'btn_Salv_01
        '
        Me.btn_Salv_01.BackColor = System.Drawing.Color.White
        Me.btn_Salv_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Salv_01.Image = My.Resources.Resources.Save_01
        Me.btn_Salv_01.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Salv_01.Location = New System.Drawing.Point(421, 298)
        Me.btn_Salv_01.Name = "btn_Salv_01"
        Me.btn_Salv_01.Size = New System.Drawing.Size(56, 50)
        Me.btn_Salv_01.TabIndex = 8
        Me.btn_Salv_01.Text = "Save"
        Me.btn_Salv_01.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Salv_01.UseVisualStyleBackColor = False
        '
        'lbl_Avv_An
        '
        Me.lbl_Avv_An.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_An.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avv_An.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_An.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_An.Location = New System.Drawing.Point(7, 239)
        Me.lbl_Avv_An.Name = "lbl_Avv_An"
        Me.lbl_Avv_An.Size = New System.Drawing.Size(579, 53)
        Me.lbl_Avv_An.TabIndex = 15
        Me.lbl_Avv_An.Text = "Avvisi"
        Me.lbl_Avv_An.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_PV_Rt
        '
        Me.cmb_PV_Rt.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_PV_Rt.ForeColor = System.Drawing.Color.Blue
        Me.cmb_PV_Rt.FormattingEnabled = True
        Me.cmb_PV_Rt.Location = New System.Drawing.Point(473, 68)
        Me.cmb_PV_Rt.Name = "cmb_PV_Rt"
        Me.cmb_PV_Rt.Size = New System.Drawing.Size(41, 24)
        Me.cmb_PV_Rt.TabIndex = 88
        '
        'cmb_Pv_Re
        '
        Me.cmb_Pv_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pv_Re.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pv_Re.FormattingEnabled = True
        Me.cmb_Pv_Re.Location = New System.Drawing.Point(413, 68)
        Me.cmb_Pv_Re.Name = "cmb_Pv_Re"
        Me.cmb_Pv_Re.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pv_Re.TabIndex = 92
        '
        'lbl_Call_M1
        '
        Me.lbl_Call_M1.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M1.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_M1.Location = New System.Drawing.Point(11, 69)
        Me.lbl_Call_M1.Name = "lbl_Call_M1"
        Me.lbl_Call_M1.Size = New System.Drawing.Size(140, 22)
        Me.lbl_Call_M1.TabIndex = 153
        Me.lbl_Call_M1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(4, 134)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 13)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "Staz. Onor."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(180, 93)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "C.a.p."
        '
        'txt_Cap_Rt_Us
        '
        Me.txt_Cap_Rt_Us.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Rt_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Rt_Us.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Rt_Us.Location = New System.Drawing.Point(154, 109)
        Me.txt_Cap_Rt_Us.Name = "txt_Cap_Rt_Us"
        Me.txt_Cap_Rt_Us.Size = New System.Drawing.Size(84, 22)
        Me.txt_Cap_Rt_Us.TabIndex = 98
        Me.txt_Cap_Rt_Us.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(472, 93)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 96
        Me.Label32.Text = "Email 2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(307, 93)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 13)
        Me.Label44.TabIndex = 99
        Me.Label44.Text = "Email"
        '
        'txt_Ema2_Us
        '
        Me.txt_Ema2_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema2_Us.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema2_Us.Location = New System.Drawing.Point(420, 109)
        Me.txt_Ema2_Us.Name = "txt_Ema2_Us"
        Me.txt_Ema2_Us.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema2_Us.TabIndex = 91
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(4, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(69, 13)
        Me.Label45.TabIndex = 95
        Me.Label45.Text = "Reg. It Rtx"
        '
        'txt_Ema1_Us
        '
        Me.txt_Ema1_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema1_Us.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema1_Us.Location = New System.Drawing.Point(247, 109)
        Me.txt_Ema1_Us.Name = "txt_Ema1_Us"
        Me.txt_Ema1_Us.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema1_Us.TabIndex = 97
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(405, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 13)
        Me.Label46.TabIndex = 89
        Me.Label46.Text = "Pv It Res"
        '
        'cmb_Pvre_U
        '
        Me.cmb_Pvre_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvre_U.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvre_U.FormattingEnabled = True
        Me.cmb_Pvre_U.Location = New System.Drawing.Point(414, 60)
        Me.cmb_Pvre_U.Name = "cmb_Pvre_U"
        Me.cmb_Pvre_U.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvre_U.TabIndex = 92
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(523, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 13)
        Me.Label47.TabIndex = 87
        Me.Label47.Text = "Reg. It Res"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(91, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 13)
        Me.Label48.TabIndex = 93
        Me.Label48.Text = "C.a.p."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(372, 45)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 13)
        Me.Label49.TabIndex = 86
        Me.Label49.Text = "M F"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(466, 45)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 13)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "Pv It Rtx"
        '
        'txt_Cap_Re_Us
        '
        Me.txt_Cap_Re_Us.BackColor = System.Drawing.Color.White
        Me.txt_Cap_Re_Us.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cap_Re_Us.ForeColor = System.Drawing.Color.Blue
        Me.txt_Cap_Re_Us.Location = New System.Drawing.Point(71, 109)
        Me.txt_Cap_Re_Us.Name = "txt_Cap_Re_Us"
        Me.txt_Cap_Re_Us.Size = New System.Drawing.Size(78, 22)
        Me.txt_Cap_Re_Us.TabIndex = 90
        Me.txt_Cap_Re_Us.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Op_Mu
        '
        Me.lbl_Op_Mu.AutoSize = True
        Me.lbl_Op_Mu.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op_Mu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op_Mu.ForeColor = System.Drawing.Color.Black
        Me.lbl_Op_Mu.Location = New System.Drawing.Point(229, 45)
        Me.lbl_Op_Mu.Name = "lbl_Op_Mu"
        Me.lbl_Op_Mu.Size = New System.Drawing.Size(63, 13)
        Me.lbl_Op_Mu.TabIndex = 84
        Me.lbl_Op_Mu.Text = "Operatore"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(54, 45)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(51, 13)
        Me.Label52.TabIndex = 83
        Me.Label52.Text = "Callsign"
        '
        'txt_Gen_U
        '
        Me.txt_Gen_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen_U.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen_U.Location = New System.Drawing.Point(364, 60)
        Me.txt_Gen_U.Name = "txt_Gen_U"
        Me.txt_Gen_U.Size = New System.Drawing.Size(41, 22)
        Me.txt_Gen_U.TabIndex = 78
        Me.txt_Gen_U.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Oper_U
        '
        Me.txt_Oper_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Oper_U.ForeColor = System.Drawing.Color.Blue
        Me.txt_Oper_U.Location = New System.Drawing.Point(158, 60)
        Me.txt_Oper_U.Name = "txt_Oper_U"
        Me.txt_Oper_U.Size = New System.Drawing.Size(201, 22)
        Me.txt_Oper_U.TabIndex = 77
        '
        'cmb_Pvrt_U
        '
        Me.cmb_Pvrt_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvrt_U.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvrt_U.FormattingEnabled = True
        Me.cmb_Pvrt_U.Location = New System.Drawing.Point(472, 60)
        Me.cmb_Pvrt_U.Name = "cmb_Pvrt_U"
        Me.cmb_Pvrt_U.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvrt_U.TabIndex = 88
        '
        'btn_Salv_03
        '
        Me.btn_Salv_03.BackColor = System.Drawing.Color.White
        Me.btn_Salv_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Salv_03.Image = My.Resources.Resources.Save_01
        Me.btn_Salv_03.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Salv_03.Location = New System.Drawing.Point(409, 297)
        Me.btn_Salv_03.Name = "btn_Salv_03"
        Me.btn_Salv_03.Size = New System.Drawing.Size(56, 50)
        Me.btn_Salv_03.TabIndex = 35
        Me.btn_Salv_03.Text = "Save"
        Me.btn_Salv_03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Salv_03.UseVisualStyleBackColor = False
        '
        'lbl_Avv_Mu
        '
        Me.lbl_Avv_Mu.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_Mu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avv_Mu.Font = New System.Drawing.Font("Arial Narrow", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_Mu.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_Mu.Location = New System.Drawing.Point(7, 235)
        Me.lbl_Avv_Mu.Name = "lbl_Avv_Mu"
        Me.lbl_Avv_Mu.Size = New System.Drawing.Size(577, 52)
        Me.lbl_Avv_Mu.TabIndex = 36
        Me.lbl_Avv_Mu.Text = "Avvisi"
        Me.lbl_Avv_Mu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Tit_User
        '
        Me.lbl_Tit_User.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_User.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_User.Location = New System.Drawing.Point(4, 1)
        Me.lbl_Tit_User.Name = "lbl_Tit_User"
        Me.lbl_Tit_User.Size = New System.Drawing.Size(589, 39)
        Me.lbl_Tit_User.TabIndex = 2
        Me.lbl_Tit_User.Text = "Modifica User"
        Me.lbl_Tit_User.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pan_User
        '
        Me.pan_User.BackColor = System.Drawing.Color.PaleGreen
        Me.pan_User.Controls.Add(Me.lbl_Sig_Con_U)
        Me.pan_User.Controls.Add(Me.Label38)
        Me.pan_User.Controls.Add(Me.Label51)
        Me.pan_User.Controls.Add(Me.cmb_Zon_U)
        Me.pan_User.Controls.Add(Me.lbl_Desc_Con_U)
        Me.pan_User.Controls.Add(Me.Label19)
        Me.pan_User.Controls.Add(Me.cmb_Country_F)
        Me.pan_User.Controls.Add(Me.lbl_Year_U)
        Me.pan_User.Controls.Add(Me.Label13)
        Me.pan_User.Controls.Add(Me.lbl_AT_U)
        Me.pan_User.Controls.Add(Me.Label15)
        Me.pan_User.Controls.Add(Me.btn_Clear_U)
        Me.pan_User.Controls.Add(Me.lbl_Call_M3)
        Me.pan_User.Controls.Add(Me.Label3)
        Me.pan_User.Controls.Add(Me.lbl_As_U)
        Me.pan_User.Controls.Add(Me.lbl_Coun_Rt_Us)
        Me.pan_User.Controls.Add(Me.lbl_Awc_U)
        Me.pan_User.Controls.Add(Me.lbl_Wd_U)
        Me.pan_User.Controls.Add(Me.lbl_Ita_U)
        Me.pan_User.Controls.Add(Me.lbl_Naz_U)
        Me.pan_User.Controls.Add(Me.lbl_Coun_Re_Us)
        Me.pan_User.Controls.Add(Me.lbl_onor_Us)
        Me.pan_User.Controls.Add(Me.lbl_Reg_Rt_Us)
        Me.pan_User.Controls.Add(Me.lbl_Reg_Re_Us)
        Me.pan_User.Controls.Add(Me.lbl_Uni_Us)
        Me.pan_User.Controls.Add(Me.lbl_Pref_Us)
        Me.pan_User.Controls.Add(Me.lbl_Club_Us)
        Me.pan_User.Controls.Add(Me.btn_Usit_03)
        Me.pan_User.Controls.Add(Me.lbl_Abi2)
        Me.pan_User.Controls.Add(Me.Label23)
        Me.pan_User.Controls.Add(Me.Label24)
        Me.pan_User.Controls.Add(Me.Label25)
        Me.pan_User.Controls.Add(Me.Label26)
        Me.pan_User.Controls.Add(Me.Label27)
        Me.pan_User.Controls.Add(Me.lbl_Cr1)
        Me.pan_User.Controls.Add(Me.Label29)
        Me.pan_User.Controls.Add(Me.txt_Ie_Us)
        Me.pan_User.Controls.Add(Me.Label30)
        Me.pan_User.Controls.Add(Me.Label31)
        Me.pan_User.Controls.Add(Me.txt_Cap_Rt_Us)
        Me.pan_User.Controls.Add(Me.Label32)
        Me.pan_User.Controls.Add(Me.Label44)
        Me.pan_User.Controls.Add(Me.txt_Ema2_Us)
        Me.pan_User.Controls.Add(Me.Label45)
        Me.pan_User.Controls.Add(Me.txt_Ema1_Us)
        Me.pan_User.Controls.Add(Me.Label46)
        Me.pan_User.Controls.Add(Me.cmb_Pvre_U)
        Me.pan_User.Controls.Add(Me.Label47)
        Me.pan_User.Controls.Add(Me.Label48)
        Me.pan_User.Controls.Add(Me.Label49)
        Me.pan_User.Controls.Add(Me.Label50)
        Me.pan_User.Controls.Add(Me.txt_Cap_Re_Us)
        Me.pan_User.Controls.Add(Me.lbl_Op_Mu)
        Me.pan_User.Controls.Add(Me.Label52)
        Me.pan_User.Controls.Add(Me.txt_Gen_U)
        Me.pan_User.Controls.Add(Me.txt_Oper_U)
        Me.pan_User.Controls.Add(Me.cmb_Pvrt_U)
        Me.pan_User.Controls.Add(Me.btn_Salv_03)
        Me.pan_User.Controls.Add(Me.lbl_Avv_Mu)
        Me.pan_User.Controls.Add(Me.lbl_Tit_User)
        Me.pan_User.Location = New System.Drawing.Point(7, 1)
        Me.pan_User.Name = "pan_User"
        Me.pan_User.Size = New System.Drawing.Size(593, 351)
        Me.pan_User.TabIndex = 8
        Me.pan_User.Visible = False
        '
        'lbl_Sig_Con_U
        '
        Me.lbl_Sig_Con_U.BackColor = System.Drawing.Color.White
        Me.lbl_Sig_Con_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Sig_Con_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sig_Con_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Sig_Con_U.Location = New System.Drawing.Point(329, 206)
        Me.lbl_Sig_Con_U.Name = "lbl_Sig_Con_U"
        Me.lbl_Sig_Con_U.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Sig_Con_U.TabIndex = 231
        Me.lbl_Sig_Con_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(373, 190)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 13)
        Me.Label38.TabIndex = 230
        Me.Label38.Text = " Continent"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(533, 191)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 13)
        Me.Label51.TabIndex = 229
        Me.Label51.Text = "Cq Zone"
        '
        'cmb_Zon_U
        '
        Me.cmb_Zon_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon_U.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Zon_U.FormattingEnabled = True
        Me.cmb_Zon_U.Location = New System.Drawing.Point(537, 206)
        Me.cmb_Zon_U.Name = "cmb_Zon_U"
        Me.cmb_Zon_U.Size = New System.Drawing.Size(47, 24)
        Me.cmb_Zon_U.TabIndex = 228
        '
        'lbl_Desc_Con_U
        '
        Me.lbl_Desc_Con_U.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Con_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc_Con_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Con_U.ForeColor = System.Drawing.Color.Red
        Me.lbl_Desc_Con_U.Location = New System.Drawing.Point(375, 206)
        Me.lbl_Desc_Con_U.Name = "lbl_Desc_Con_U"
        Me.lbl_Desc_Con_U.Size = New System.Drawing.Size(156, 22)
        Me.lbl_Desc_Con_U.TabIndex = 226
        Me.lbl_Desc_Con_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(269, 133)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 164
        Me.Label19.Text = "Prefix Rtx"
        '
        'cmb_Country_F
        '
        Me.cmb_Country_F.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Country_F.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Country_F.FormattingEnabled = True
        Me.cmb_Country_F.Location = New System.Drawing.Point(271, 150)
        Me.cmb_Country_F.Name = "cmb_Country_F"
        Me.cmb_Country_F.Size = New System.Drawing.Size(58, 24)
        Me.cmb_Country_F.TabIndex = 163
        '
        'lbl_Year_U
        '
        Me.lbl_Year_U.BackColor = System.Drawing.Color.White
        Me.lbl_Year_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year_U.Location = New System.Drawing.Point(222, 206)
        Me.lbl_Year_U.Name = "lbl_Year_U"
        Me.lbl_Year_U.Size = New System.Drawing.Size(70, 22)
        Me.lbl_Year_U.TabIndex = 162
        Me.lbl_Year_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(243, 191)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 161
        Me.Label13.Text = "Anno"
        '
        'lbl_AT_U
        '
        Me.lbl_AT_U.BackColor = System.Drawing.Color.White
        Me.lbl_AT_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_AT_U.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT_U.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT_U.Location = New System.Drawing.Point(175, 206)
        Me.lbl_AT_U.Name = "lbl_AT_U"
        Me.lbl_AT_U.Size = New System.Drawing.Size(26, 22)
        Me.lbl_AT_U.TabIndex = 160
        Me.lbl_AT_U.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(177, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 159
        Me.Label15.Text = "AT"
        '
        'btn_Clear_U
        '
        Me.btn_Clear_U.BackColor = System.Drawing.Color.White
        Me.btn_Clear_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_U.Image = My.Resources.Resources.del_01
        Me.btn_Clear_U.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear_U.Location = New System.Drawing.Point(474, 297)
        Me.btn_Clear_U.Name = "btn_Clear_U"
        Me.btn_Clear_U.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear_U.TabIndex = 156
        Me.btn_Clear_U.Text = "Clear"
        Me.btn_Clear_U.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear_U.UseVisualStyleBackColor = False
        '
        'frm_Anag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 360)
        Me.Controls.Add(Me.pan_User)
        Me.Controls.Add(Me.pan_Ins)
        Me.Controls.Add(Me.pan_Modif)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Anag"
        Me.Text = "frm_Anag"
        Me.pan_Ins.ResumeLayout(False)
        Me.pan_Ins.PerformLayout()
        Me.pan_Modif.ResumeLayout(False)
        Me.pan_Modif.PerformLayout()
        Me.pan_User.ResumeLayout(False)
        Me.pan_User.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
