<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Insert_Log
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_Desc_Contin = New System.Windows.Forms.Label()
        Me.cmb_Zon = New System.Windows.Forms.ComboBox()
        Me.lbl_Contin = New System.Windows.Forms.Label()
        Me.lbl_Cq_C = New System.Windows.Forms.Label()
        Me.txt_Gen_M = New System.Windows.Forms.TextBox()
        Me.lbl_AT_N_M = New System.Windows.Forms.Label()
        Me.lbl_Coun_Lm = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_Oper_I = New System.Windows.Forms.TextBox()
        Me.btn_Sav_M = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btn_Exi = New System.Windows.Forms.Button()
        Me.lbl_Call_Log = New System.Windows.Forms.Label()
        Me.lbl_Year_I = New System.Windows.Forms.Label()
        Me.lbl_Anno = New System.Windows.Forms.Label()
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
        Me.lbl_Abi = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Reg_Rt_I = New System.Windows.Forms.Label()
        Me.lbl_Reg_Re_I = New System.Windows.Forms.Label()
        Me.cmb_Pvre = New System.Windows.Forms.ComboBox()
        Me.cmb_Pvrt = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_P_I = New System.Windows.Forms.Label()
        Me.lbl_U_I = New System.Windows.Forms.Label()
        Me.lbl_C_i = New System.Windows.Forms.Label()
        Me.lbl_O_I = New System.Windows.Forms.Label()
        Me.txt_It_E_I = New System.Windows.Forms.TextBox()
        Me.lbl_It = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_Stroke = New System.Windows.Forms.Label()
        Me.lbl_Pre_S = New System.Windows.Forms.Label()
        Me.lbl_Coun_Rtx = New System.Windows.Forms.Label()
        Me.lbl_Zon_S = New System.Windows.Forms.Label()
        Me.cmb_Itu = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_Call = New System.Windows.Forms.Label()
        Me.lbl_Op_I = New System.Windows.Forms.Label()
        Me.lbl_CLub_I = New System.Windows.Forms.Label()
        Me.lbl_Pre_I = New System.Windows.Forms.Label()
        Me.lbl_Uni_I = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_Desc_Contin
        '
        Me.lbl_Desc_Contin.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Contin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Desc_Contin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Contin.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Desc_Contin.Location = New System.Drawing.Point(186, 65)
        Me.lbl_Desc_Contin.Name = "lbl_Desc_Contin"
        Me.lbl_Desc_Contin.Size = New System.Drawing.Size(142, 21)
        Me.lbl_Desc_Contin.TabIndex = 571
        Me.lbl_Desc_Contin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_Zon
        '
        Me.cmb_Zon.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon.ForeColor = System.Drawing.Color.Red
        Me.cmb_Zon.FormattingEnabled = True
        Me.cmb_Zon.Location = New System.Drawing.Point(20, 65)
        Me.cmb_Zon.Name = "cmb_Zon"
        Me.cmb_Zon.Size = New System.Drawing.Size(50, 24)
        Me.cmb_Zon.TabIndex = 4
        '
        'lbl_Contin
        '
        Me.lbl_Contin.AutoSize = True
        Me.lbl_Contin.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Contin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Contin.Location = New System.Drawing.Point(171, 49)
        Me.lbl_Contin.Name = "lbl_Contin"
        Me.lbl_Contin.Size = New System.Drawing.Size(37, 13)
        Me.lbl_Contin.TabIndex = 568
        Me.lbl_Contin.Text = "Cont."
        Me.lbl_Contin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cq_C
        '
        Me.lbl_Cq_C.BackColor = System.Drawing.Color.White
        Me.lbl_Cq_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Cq_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cq_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cq_C.Location = New System.Drawing.Point(135, 65)
        Me.lbl_Cq_C.Name = "lbl_Cq_C"
        Me.lbl_Cq_C.Size = New System.Drawing.Size(45, 21)
        Me.lbl_Cq_C.TabIndex = 567
        Me.lbl_Cq_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Gen_M
        '
        Me.txt_Gen_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen_M.Location = New System.Drawing.Point(352, 22)
        Me.txt_Gen_M.Name = "txt_Gen_M"
        Me.txt_Gen_M.Size = New System.Drawing.Size(23, 22)
        Me.txt_Gen_M.TabIndex = 1
        Me.txt_Gen_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_AT_N_M
        '
        Me.lbl_AT_N_M.BackColor = System.Drawing.Color.White
        Me.lbl_AT_N_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_AT_N_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT_N_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT_N_M.Location = New System.Drawing.Point(499, 65)
        Me.lbl_AT_N_M.Name = "lbl_AT_N_M"
        Me.lbl_AT_N_M.Size = New System.Drawing.Size(30, 21)
        Me.lbl_AT_N_M.TabIndex = 564
        Me.lbl_AT_N_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_AT_N_M.Visible = False
        '
        'lbl_Coun_Lm
        '
        Me.lbl_Coun_Lm.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Lm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Coun_Lm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Lm.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Lm.Location = New System.Drawing.Point(334, 65)
        Me.lbl_Coun_Lm.Name = "lbl_Coun_Lm"
        Me.lbl_Coun_Lm.Size = New System.Drawing.Size(159, 21)
        Me.lbl_Coun_Lm.TabIndex = 563
        Me.lbl_Coun_Lm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(388, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 562
        Me.Label6.Text = "Country" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(504, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 565
        Me.Label11.Text = "AT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(344, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 561
        Me.Label9.Text = "Gen"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Oper_I
        '
        Me.txt_Oper_I.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Oper_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_Oper_I.Location = New System.Drawing.Point(170, 22)
        Me.txt_Oper_I.Name = "txt_Oper_I"
        Me.txt_Oper_I.Size = New System.Drawing.Size(174, 22)
        Me.txt_Oper_I.TabIndex = 0
        Me.txt_Oper_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Sav_M
        '
        Me.btn_Sav_M.BackColor = System.Drawing.Color.White
        Me.btn_Sav_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav_M.Image = Global.WDay.My.Resources.Resources.Save_01
        Me.btn_Sav_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav_M.Location = New System.Drawing.Point(512, 95)
        Me.btn_Sav_M.Name = "btn_Sav_M"
        Me.btn_Sav_M.Size = New System.Drawing.Size(50, 50)
        Me.btn_Sav_M.TabIndex = 6
        Me.btn_Sav_M.Text = "Save"
        Me.btn_Sav_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav_M.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 13)
        Me.Label15.TabIndex = 569
        Me.Label15.Text = "Cq Zone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Exi
        '
        Me.btn_Exi.BackColor = System.Drawing.Color.White
        Me.btn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi.Image = Global.WDay.My.Resources.Resources.Exit_07
        Me.btn_Exi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exi.Location = New System.Drawing.Point(568, 95)
        Me.btn_Exi.Name = "btn_Exi"
        Me.btn_Exi.Size = New System.Drawing.Size(50, 50)
        Me.btn_Exi.TabIndex = 8
        Me.btn_Exi.Text = "Exit"
        Me.btn_Exi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exi.UseVisualStyleBackColor = False
        '
        'lbl_Call_Log
        '
        Me.lbl_Call_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Call_Log.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Call_Log.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_Log.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_Log.Location = New System.Drawing.Point(22, 23)
        Me.lbl_Call_Log.Name = "lbl_Call_Log"
        Me.lbl_Call_Log.Size = New System.Drawing.Size(142, 21)
        Me.lbl_Call_Log.TabIndex = 574
        Me.lbl_Call_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Year_I
        '
        Me.lbl_Year_I.BackColor = System.Drawing.Color.White
        Me.lbl_Year_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year_I.Location = New System.Drawing.Point(20, 119)
        Me.lbl_Year_I.Name = "lbl_Year_I"
        Me.lbl_Year_I.Size = New System.Drawing.Size(70, 22)
        Me.lbl_Year_I.TabIndex = 588
        Me.lbl_Year_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Anno
        '
        Me.lbl_Anno.AutoSize = True
        Me.lbl_Anno.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Anno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anno.Location = New System.Drawing.Point(41, 104)
        Me.lbl_Anno.Name = "lbl_Anno"
        Me.lbl_Anno.Size = New System.Drawing.Size(36, 13)
        Me.lbl_Anno.TabIndex = 587
        Me.lbl_Anno.Text = "Anno"
        '
        'lbl_As
        '
        Me.lbl_As.BackColor = System.Drawing.Color.White
        Me.lbl_As.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As.ForeColor = System.Drawing.Color.Blue
        Me.lbl_As.Location = New System.Drawing.Point(231, 119)
        Me.lbl_As.Name = "lbl_As"
        Me.lbl_As.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As.TabIndex = 580
        Me.lbl_As.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Awc
        '
        Me.lbl_Awc.BackColor = System.Drawing.Color.White
        Me.lbl_Awc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Awc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Awc.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Awc.Location = New System.Drawing.Point(200, 119)
        Me.lbl_Awc.Name = "lbl_Awc"
        Me.lbl_Awc.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Awc.TabIndex = 579
        Me.lbl_Awc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Wd
        '
        Me.lbl_Wd.BackColor = System.Drawing.Color.White
        Me.lbl_Wd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Wd.Location = New System.Drawing.Point(170, 119)
        Me.lbl_Wd.Name = "lbl_Wd"
        Me.lbl_Wd.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd.TabIndex = 578
        Me.lbl_Wd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita
        '
        Me.lbl_Ita.BackColor = System.Drawing.Color.White
        Me.lbl_Ita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ita.Location = New System.Drawing.Point(139, 119)
        Me.lbl_Ita.Name = "lbl_Ita"
        Me.lbl_Ita.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita.TabIndex = 577
        Me.lbl_Ita.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz
        '
        Me.lbl_Naz.BackColor = System.Drawing.Color.White
        Me.lbl_Naz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Naz.Location = New System.Drawing.Point(108, 119)
        Me.lbl_Naz.Name = "lbl_Naz"
        Me.lbl_Naz.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz.TabIndex = 576
        Me.lbl_Naz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(202, 104)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 13)
        Me.Label65.TabIndex = 586
        Me.Label65.Text = "Awc"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(233, 104)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 585
        Me.Label66.Text = "A.s."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(168, 104)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(36, 13)
        Me.Label67.TabIndex = 584
        Me.Label67.Text = "W.D."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(141, 104)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 13)
        Me.Label68.TabIndex = 583
        Me.Label68.Text = "Ita"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(109, 104)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 13)
        Me.Label69.TabIndex = 582
        Me.Label69.Text = "Naz"
        '
        'lbl_Abi
        '
        Me.lbl_Abi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi.Location = New System.Drawing.Point(109, 91)
        Me.lbl_Abi.Name = "lbl_Abi"
        Me.lbl_Abi.Size = New System.Drawing.Size(148, 14)
        Me.lbl_Abi.TabIndex = 581
        Me.lbl_Abi.Text = "Abilitazioni"
        Me.lbl_Abi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(454, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 599
        Me.Label5.Text = "Pv Rt"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(394, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 598
        Me.Label4.Text = "Pv  Re"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(513, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 596
        Me.Label3.Text = "Reg Re"
        '
        'lbl_Reg_Rt_I
        '
        Me.lbl_Reg_Rt_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Rt_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Rt_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Rt_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Rt_I.Location = New System.Drawing.Point(568, 22)
        Me.lbl_Reg_Rt_I.Name = "lbl_Reg_Rt_I"
        Me.lbl_Reg_Rt_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Rt_I.TabIndex = 593
        Me.lbl_Reg_Rt_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Reg_Re_I
        '
        Me.lbl_Reg_Re_I.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Re_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Re_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Re_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Re_I.Location = New System.Drawing.Point(514, 22)
        Me.lbl_Reg_Re_I.Name = "lbl_Reg_Re_I"
        Me.lbl_Reg_Re_I.Size = New System.Drawing.Size(48, 22)
        Me.lbl_Reg_Re_I.TabIndex = 591
        Me.lbl_Reg_Re_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Pvre
        '
        Me.cmb_Pvre.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvre.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvre.FormattingEnabled = True
        Me.cmb_Pvre.IntegralHeight = False
        Me.cmb_Pvre.Location = New System.Drawing.Point(394, 22)
        Me.cmb_Pvre.MaxDropDownItems = 10
        Me.cmb_Pvre.Name = "cmb_Pvre"
        Me.cmb_Pvre.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvre.TabIndex = 2
        '
        'cmb_Pvrt
        '
        Me.cmb_Pvrt.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Pvrt.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Pvrt.FormattingEnabled = True
        Me.cmb_Pvrt.IntegralHeight = False
        Me.cmb_Pvrt.Location = New System.Drawing.Point(452, 22)
        Me.cmb_Pvrt.MaxDropDownItems = 10
        Me.cmb_Pvrt.Name = "cmb_Pvrt"
        Me.cmb_Pvrt.Size = New System.Drawing.Size(41, 24)
        Me.cmb_Pvrt.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(565, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 600
        Me.Label8.Text = "Reg. Rt"
        '
        'lbl_P_I
        '
        Me.lbl_P_I.BackColor = System.Drawing.Color.White
        Me.lbl_P_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_P_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_P_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_P_I.Location = New System.Drawing.Point(290, 119)
        Me.lbl_P_I.Name = "lbl_P_I"
        Me.lbl_P_I.Size = New System.Drawing.Size(38, 22)
        Me.lbl_P_I.TabIndex = 602
        Me.lbl_P_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_U_I
        '
        Me.lbl_U_I.BackColor = System.Drawing.Color.White
        Me.lbl_U_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_U_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_U_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_U_I.Location = New System.Drawing.Point(371, 119)
        Me.lbl_U_I.Name = "lbl_U_I"
        Me.lbl_U_I.Size = New System.Drawing.Size(31, 22)
        Me.lbl_U_I.TabIndex = 603
        Me.lbl_U_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_C_i
        '
        Me.lbl_C_i.BackColor = System.Drawing.Color.White
        Me.lbl_C_i.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_C_i.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_C_i.ForeColor = System.Drawing.Color.Blue
        Me.lbl_C_i.Location = New System.Drawing.Point(334, 119)
        Me.lbl_C_i.Name = "lbl_C_i"
        Me.lbl_C_i.Size = New System.Drawing.Size(30, 22)
        Me.lbl_C_i.TabIndex = 604
        Me.lbl_C_i.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_O_I
        '
        Me.lbl_O_I.BackColor = System.Drawing.Color.White
        Me.lbl_O_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_O_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_O_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_O_I.Location = New System.Drawing.Point(545, 64)
        Me.lbl_O_I.Name = "lbl_O_I"
        Me.lbl_O_I.Size = New System.Drawing.Size(26, 22)
        Me.lbl_O_I.TabIndex = 605
        Me.lbl_O_I.Text = "N"
        Me.lbl_O_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_It_E_I
        '
        Me.txt_It_E_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_It_E_I.ForeColor = System.Drawing.Color.Blue
        Me.txt_It_E_I.Location = New System.Drawing.Point(582, 63)
        Me.txt_It_E_I.Name = "txt_It_E_I"
        Me.txt_It_E_I.Size = New System.Drawing.Size(36, 22)
        Me.txt_It_E_I.TabIndex = 5
        Me.txt_It_E_I.Text = "N"
        Me.txt_It_E_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_It
        '
        Me.lbl_It.BackColor = System.Drawing.Color.Transparent
        Me.lbl_It.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_It.Location = New System.Drawing.Point(578, 48)
        Me.lbl_It.Name = "lbl_It"
        Me.lbl_It.Size = New System.Drawing.Size(38, 16)
        Me.lbl_It.TabIndex = 606
        Me.lbl_It.Text = "It Es."
        Me.lbl_It.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(548, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 608
        Me.Label13.Text = "On."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Stroke
        '
        Me.lbl_Stroke.BackColor = System.Drawing.Color.White
        Me.lbl_Stroke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Stroke.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Stroke.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Stroke.Location = New System.Drawing.Point(408, 119)
        Me.lbl_Stroke.Name = "lbl_Stroke"
        Me.lbl_Stroke.Size = New System.Drawing.Size(38, 22)
        Me.lbl_Stroke.TabIndex = 609
        Me.lbl_Stroke.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pre_S
        '
        Me.lbl_Pre_S.BackColor = System.Drawing.Color.White
        Me.lbl_Pre_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pre_S.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pre_S.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pre_S.Location = New System.Drawing.Point(290, 95)
        Me.lbl_Pre_S.Name = "lbl_Pre_S"
        Me.lbl_Pre_S.Size = New System.Drawing.Size(38, 22)
        Me.lbl_Pre_S.TabIndex = 610
        Me.lbl_Pre_S.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Coun_Rtx
        '
        Me.lbl_Coun_Rtx.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Rtx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Coun_Rtx.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Rtx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Rtx.Location = New System.Drawing.Point(452, 119)
        Me.lbl_Coun_Rtx.Name = "lbl_Coun_Rtx"
        Me.lbl_Coun_Rtx.Size = New System.Drawing.Size(41, 22)
        Me.lbl_Coun_Rtx.TabIndex = 611
        Me.lbl_Coun_Rtx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Zon_S
        '
        Me.lbl_Zon_S.BackColor = System.Drawing.Color.White
        Me.lbl_Zon_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Zon_S.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Zon_S.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Zon_S.Location = New System.Drawing.Point(452, 95)
        Me.lbl_Zon_S.Name = "lbl_Zon_S"
        Me.lbl_Zon_S.Size = New System.Drawing.Size(41, 22)
        Me.lbl_Zon_S.TabIndex = 612
        Me.lbl_Zon_S.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Itu
        '
        Me.cmb_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Itu.ForeColor = System.Drawing.Color.Red
        Me.cmb_Itu.FormattingEnabled = True
        Me.cmb_Itu.Location = New System.Drawing.Point(79, 65)
        Me.cmb_Itu.Name = "cmb_Itu"
        Me.cmb_Itu.Size = New System.Drawing.Size(50, 24)
        Me.cmb_Itu.TabIndex = 613
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(89, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 614
        Me.Label10.Text = "Itu Z."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Call
        '
        Me.lbl_Call.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Call.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call.Location = New System.Drawing.Point(25, 8)
        Me.lbl_Call.Name = "lbl_Call"
        Me.lbl_Call.Size = New System.Drawing.Size(136, 13)
        Me.lbl_Call.TabIndex = 615
        Me.lbl_Call.Text = "Callsign"
        Me.lbl_Call.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Op_I
        '
        Me.lbl_Op_I.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op_I.Location = New System.Drawing.Point(192, 6)
        Me.lbl_Op_I.Name = "lbl_Op_I"
        Me.lbl_Op_I.Size = New System.Drawing.Size(136, 13)
        Me.lbl_Op_I.TabIndex = 616
        Me.lbl_Op_I.Text = "Oper"
        Me.lbl_Op_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_CLub_I
        '
        Me.lbl_CLub_I.BackColor = System.Drawing.Color.White
        Me.lbl_CLub_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_CLub_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CLub_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_CLub_I.Location = New System.Drawing.Point(371, 95)
        Me.lbl_CLub_I.Name = "lbl_CLub_I"
        Me.lbl_CLub_I.Size = New System.Drawing.Size(31, 22)
        Me.lbl_CLub_I.TabIndex = 618
        Me.lbl_CLub_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pre_I
        '
        Me.lbl_Pre_I.BackColor = System.Drawing.Color.White
        Me.lbl_Pre_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pre_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pre_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pre_I.Location = New System.Drawing.Point(334, 95)
        Me.lbl_Pre_I.Name = "lbl_Pre_I"
        Me.lbl_Pre_I.Size = New System.Drawing.Size(30, 22)
        Me.lbl_Pre_I.TabIndex = 617
        Me.lbl_Pre_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Uni_I
        '
        Me.lbl_Uni_I.BackColor = System.Drawing.Color.White
        Me.lbl_Uni_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Uni_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Uni_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Uni_I.Location = New System.Drawing.Point(408, 95)
        Me.lbl_Uni_I.Name = "lbl_Uni_I"
        Me.lbl_Uni_I.Size = New System.Drawing.Size(38, 22)
        Me.lbl_Uni_I.TabIndex = 619
        Me.lbl_Uni_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_Insert_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 150)
        Me.Controls.Add(Me.lbl_Uni_I)
        Me.Controls.Add(Me.lbl_CLub_I)
        Me.Controls.Add(Me.lbl_Pre_I)
        Me.Controls.Add(Me.lbl_Op_I)
        Me.Controls.Add(Me.lbl_Call)
        Me.Controls.Add(Me.cmb_Itu)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_Zon_S)
        Me.Controls.Add(Me.lbl_Coun_Rtx)
        Me.Controls.Add(Me.lbl_Pre_S)
        Me.Controls.Add(Me.lbl_Stroke)
        Me.Controls.Add(Me.txt_It_E_I)
        Me.Controls.Add(Me.lbl_O_I)
        Me.Controls.Add(Me.lbl_C_i)
        Me.Controls.Add(Me.lbl_U_I)
        Me.Controls.Add(Me.lbl_P_I)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_Reg_Rt_I)
        Me.Controls.Add(Me.lbl_Reg_Re_I)
        Me.Controls.Add(Me.cmb_Pvre)
        Me.Controls.Add(Me.cmb_Pvrt)
        Me.Controls.Add(Me.lbl_Year_I)
        Me.Controls.Add(Me.lbl_Anno)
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
        Me.Controls.Add(Me.lbl_Abi)
        Me.Controls.Add(Me.lbl_Call_Log)
        Me.Controls.Add(Me.btn_Exi)
        Me.Controls.Add(Me.lbl_Desc_Contin)
        Me.Controls.Add(Me.cmb_Zon)
        Me.Controls.Add(Me.lbl_Contin)
        Me.Controls.Add(Me.lbl_Cq_C)
        Me.Controls.Add(Me.txt_Gen_M)
        Me.Controls.Add(Me.lbl_AT_N_M)
        Me.Controls.Add(Me.lbl_Coun_Lm)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_Oper_I)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_It)
        Me.Controls.Add(Me.btn_Sav_M)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Insert_Log"
        Me.Text = "frm_Insert_Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Desc_Contin As System.Windows.Forms.Label
    Friend WithEvents cmb_Zon As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Contin As System.Windows.Forms.Label
    Friend WithEvents lbl_Cq_C As System.Windows.Forms.Label
    Friend WithEvents txt_Gen_M As System.Windows.Forms.TextBox
    Friend WithEvents lbl_AT_N_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Coun_Lm As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_Oper_I As System.Windows.Forms.TextBox
    Friend WithEvents btn_Sav_M As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btn_Exi As System.Windows.Forms.Button
    Friend WithEvents lbl_Call_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_Year_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Anno As System.Windows.Forms.Label
    Friend WithEvents lbl_As As System.Windows.Forms.Label
    Friend WithEvents lbl_Awc As System.Windows.Forms.Label
    Friend WithEvents lbl_Wd As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita As System.Windows.Forms.Label
    Friend WithEvents lbl_Naz As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lbl_Abi As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Rt_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Re_I As System.Windows.Forms.Label
    Friend WithEvents cmb_Pvre As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Pvrt As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_P_I As System.Windows.Forms.Label
    Friend WithEvents lbl_U_I As System.Windows.Forms.Label
    Friend WithEvents lbl_C_i As System.Windows.Forms.Label
    Friend WithEvents lbl_O_I As System.Windows.Forms.Label
    Friend WithEvents txt_It_E_I As System.Windows.Forms.TextBox
    Friend WithEvents lbl_It As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stroke As System.Windows.Forms.Label
    Friend WithEvents lbl_Pre_S As System.Windows.Forms.Label
    Friend WithEvents lbl_Coun_Rtx As System.Windows.Forms.Label
    Friend WithEvents lbl_Zon_S As System.Windows.Forms.Label
    Friend WithEvents cmb_Itu As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Call As System.Windows.Forms.Label
    Friend WithEvents lbl_Op_I As System.Windows.Forms.Label
    Friend WithEvents lbl_CLub_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Pre_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Uni_I As System.Windows.Forms.Label
End Class
