<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Modif_Log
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
        Me.btn_Exi_M = New System.Windows.Forms.Button
        Me.btn_Clear_M = New System.Windows.Forms.Button
        Me.btn_Sav_M = New System.Windows.Forms.Button
        Me.btn_Del_M = New System.Windows.Forms.Button
        Me.lbl_Prg = New System.Windows.Forms.Label
        Me.lbl_Op = New System.Windows.Forms.Label
        Me.txt_Prog_Rm = New System.Windows.Forms.TextBox
        Me.lbl_Prog_Mm = New System.Windows.Forms.Label
        Me.txt_Ope_M = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lbl_Band_M = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl_AT_N_M = New System.Windows.Forms.Label
        Me.lbl_Coun_Lm = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btn_Find_M = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_Pre_M = New System.Windows.Forms.TextBox
        Me.txt_Club_M = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_Unit_M = New System.Windows.Forms.TextBox
        Me.pan_Time = New System.Windows.Forms.Panel
        Me.btn_Ch_M = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb_Time_M = New System.Windows.Forms.ComboBox
        Me.cmb_Ora_M = New System.Windows.Forms.ComboBox
        Me.cmb_Date_M = New System.Windows.Forms.ComboBox
        Me.lbl_Reg_Tx = New System.Windows.Forms.Label
        Me.lbl_Prov_Tx = New System.Windows.Forms.Label
        Me.lbl_Data_M = New System.Windows.Forms.Label
        Me.btn_Cambia_Data_M = New System.Windows.Forms.Button
        Me.cmb_Sm = New System.Windows.Forms.ComboBox
        Me.cmb_Rm = New System.Windows.Forms.ComboBox
        Me.cmb_Mode_M = New System.Windows.Forms.ComboBox
        Me.lbl_Id_Col = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_Gen_M = New System.Windows.Forms.TextBox
        Me.lbl_Contin_M = New System.Windows.Forms.Label
        Me.lbl_Cq_C = New System.Windows.Forms.Label
        Me.btn_Ana = New System.Windows.Forms.Button
        Me.cmb_Zon = New System.Windows.Forms.ComboBox
        Me.lbl_Desc_Contin = New System.Windows.Forms.Label
        Me.lbl_Pref_M = New System.Windows.Forms.Label
        Me.lbl_Str_M = New System.Windows.Forms.Label
        Me.lbl_Call_M = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmb_Itu = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lbl_Num_Mod = New System.Windows.Forms.Label
        Me.btn_Inserim = New System.Windows.Forms.Button
        Me.lbl_Ab_So = New System.Windows.Forms.Label
        Me.lbl_Ab_Wd = New System.Windows.Forms.Label
        Me.pan_Time.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Exi_M
        '
        Me.btn_Exi_M.BackColor = System.Drawing.Color.White
        Me.btn_Exi_M.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi_M.Image = My.Resources.Resources.Exit_07
        Me.btn_Exi_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exi_M.Location = New System.Drawing.Point(564, 93)
        Me.btn_Exi_M.Name = "btn_Exi_M"
        Me.btn_Exi_M.Size = New System.Drawing.Size(50, 50)
        Me.btn_Exi_M.TabIndex = 20
        Me.btn_Exi_M.Text = "Exit"
        Me.btn_Exi_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exi_M.UseVisualStyleBackColor = False
        '
        'btn_Clear_M
        '
        Me.btn_Clear_M.BackColor = System.Drawing.Color.White
        Me.btn_Clear_M.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear_M.Image = My.Resources.Resources.del_01
        Me.btn_Clear_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear_M.Location = New System.Drawing.Point(404, 95)
        Me.btn_Clear_M.Name = "btn_Clear_M"
        Me.btn_Clear_M.Size = New System.Drawing.Size(50, 50)
        Me.btn_Clear_M.TabIndex = 224
        Me.btn_Clear_M.Text = "Clear"
        Me.btn_Clear_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear_M.UseVisualStyleBackColor = False
        '
        'btn_Sav_M
        '
        Me.btn_Sav_M.BackColor = System.Drawing.Color.White
        Me.btn_Sav_M.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav_M.Image = My.Resources.Resources.Save_01
        Me.btn_Sav_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav_M.Location = New System.Drawing.Point(351, 95)
        Me.btn_Sav_M.Name = "btn_Sav_M"
        Me.btn_Sav_M.Size = New System.Drawing.Size(50, 50)
        Me.btn_Sav_M.TabIndex = 13
        Me.btn_Sav_M.Text = "Save"
        Me.btn_Sav_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav_M.UseVisualStyleBackColor = False
        '
        'btn_Del_M
        '
        Me.btn_Del_M.BackColor = System.Drawing.Color.White
        Me.btn_Del_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_M.Image = My.Resources.Resources.Delete_32
        Me.btn_Del_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Del_M.Location = New System.Drawing.Point(457, 95)
        Me.btn_Del_M.Name = "btn_Del_M"
        Me.btn_Del_M.Size = New System.Drawing.Size(50, 50)
        Me.btn_Del_M.TabIndex = 244
        Me.btn_Del_M.Text = "Ann."
        Me.btn_Del_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Del_M.UseVisualStyleBackColor = False
        '
        'lbl_Prg
        '
        Me.lbl_Prg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Prg.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prg.Location = New System.Drawing.Point(19, -1)
        Me.lbl_Prg.Name = "lbl_Prg"
        Me.lbl_Prg.Size = New System.Drawing.Size(120, 17)
        Me.lbl_Prg.TabIndex = 516
        Me.lbl_Prg.Text = "Progressivi"
        Me.lbl_Prg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Op
        '
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.Location = New System.Drawing.Point(143, 11)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(132, 14)
        Me.lbl_Op.TabIndex = 515
        Me.lbl_Op.Text = "Operatore"
        Me.lbl_Op.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Prog_Rm
        '
        Me.txt_Prog_Rm.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prog_Rm.ForeColor = System.Drawing.Color.Blue
        Me.txt_Prog_Rm.Location = New System.Drawing.Point(80, 18)
        Me.txt_Prog_Rm.Name = "txt_Prog_Rm"
        Me.txt_Prog_Rm.Size = New System.Drawing.Size(48, 32)
        Me.txt_Prog_Rm.TabIndex = 0
        Me.txt_Prog_Rm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Prog_Mm
        '
        Me.lbl_Prog_Mm.BackColor = System.Drawing.Color.White
        Me.lbl_Prog_Mm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Prog_Mm.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prog_Mm.ForeColor = System.Drawing.Color.Red
        Me.lbl_Prog_Mm.Location = New System.Drawing.Point(19, 18)
        Me.lbl_Prog_Mm.Name = "lbl_Prog_Mm"
        Me.lbl_Prog_Mm.Size = New System.Drawing.Size(58, 32)
        Me.lbl_Prog_Mm.TabIndex = 517
        Me.lbl_Prog_Mm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Ope_M
        '
        Me.txt_Ope_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ope_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ope_M.Location = New System.Drawing.Point(138, 28)
        Me.txt_Ope_M.Name = "txt_Ope_M"
        Me.txt_Ope_M.Size = New System.Drawing.Size(132, 22)
        Me.txt_Ope_M.TabIndex = 5
        Me.txt_Ope_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(455, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 522
        Me.Label12.Text = "Band"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Band_M
        '
        Me.lbl_Band_M.BackColor = System.Drawing.Color.White
        Me.lbl_Band_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Band_M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Band_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Band_M.Location = New System.Drawing.Point(456, 28)
        Me.lbl_Band_M.Name = "lbl_Band_M"
        Me.lbl_Band_M.Size = New System.Drawing.Size(28, 21)
        Me.lbl_Band_M.TabIndex = 521
        Me.lbl_Band_M.Text = "11"
        Me.lbl_Band_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(275, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 520
        Me.Label9.Text = "Gen"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_AT_N_M
        '
        Me.lbl_AT_N_M.BackColor = System.Drawing.Color.White
        Me.lbl_AT_N_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_AT_N_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AT_N_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_AT_N_M.Location = New System.Drawing.Point(238, 119)
        Me.lbl_AT_N_M.Name = "lbl_AT_N_M"
        Me.lbl_AT_N_M.Size = New System.Drawing.Size(14, 21)
        Me.lbl_AT_N_M.TabIndex = 527
        Me.lbl_AT_N_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_AT_N_M.Visible = False
        '
        'lbl_Coun_Lm
        '
        Me.lbl_Coun_Lm.BackColor = System.Drawing.Color.White
        Me.lbl_Coun_Lm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Coun_Lm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Coun_Lm.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Coun_Lm.Location = New System.Drawing.Point(332, 70)
        Me.lbl_Coun_Lm.Name = "lbl_Coun_Lm"
        Me.lbl_Coun_Lm.Size = New System.Drawing.Size(159, 21)
        Me.lbl_Coun_Lm.TabIndex = 526
        Me.lbl_Coun_Lm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(386, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 16)
        Me.Label6.TabIndex = 525
        Me.Label6.Text = "Country" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(235, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 15)
        Me.Label11.TabIndex = 528
        Me.Label11.Text = "AT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.Visible = False
        '
        'btn_Find_M
        '
        Me.btn_Find_M.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find_M.Image = My.Resources.Resources.Find_04
        Me.btn_Find_M.Location = New System.Drawing.Point(205, 112)
        Me.btn_Find_M.Name = "btn_Find_M"
        Me.btn_Find_M.Size = New System.Drawing.Size(30, 30)
        Me.btn_Find_M.TabIndex = 4
        Me.btn_Find_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find_M.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(73, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 534
        Me.Label5.Text = "Club"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 533
        Me.Label4.Text = "Prefix"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Pre_M
        '
        Me.txt_Pre_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pre_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pre_M.Location = New System.Drawing.Point(19, 120)
        Me.txt_Pre_M.Name = "txt_Pre_M"
        Me.txt_Pre_M.Size = New System.Drawing.Size(54, 22)
        Me.txt_Pre_M.TabIndex = 1
        Me.txt_Pre_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Club_M
        '
        Me.txt_Club_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club_M.Location = New System.Drawing.Point(76, 120)
        Me.txt_Club_M.Name = "txt_Club_M"
        Me.txt_Club_M.Size = New System.Drawing.Size(48, 22)
        Me.txt_Club_M.TabIndex = 2
        Me.txt_Club_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(126, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 535
        Me.Label3.Text = "Unit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Unit_M
        '
        Me.txt_Unit_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Unit_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Unit_M.Location = New System.Drawing.Point(126, 120)
        Me.txt_Unit_M.Name = "txt_Unit_M"
        Me.txt_Unit_M.Size = New System.Drawing.Size(69, 22)
        Me.txt_Unit_M.TabIndex = 3
        Me.txt_Unit_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pan_Time
        '
        Me.pan_Time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pan_Time.Controls.Add(Me.btn_Ch_M)
        Me.pan_Time.Controls.Add(Me.Label8)
        Me.pan_Time.Controls.Add(Me.Label7)
        Me.pan_Time.Controls.Add(Me.Label2)
        Me.pan_Time.Controls.Add(Me.cmb_Time_M)
        Me.pan_Time.Controls.Add(Me.cmb_Ora_M)
        Me.pan_Time.Controls.Add(Me.cmb_Date_M)
        Me.pan_Time.Location = New System.Drawing.Point(377, 1)
        Me.pan_Time.Name = "pan_Time"
        Me.pan_Time.Size = New System.Drawing.Size(130, 116)
        Me.pan_Time.TabIndex = 536
        Me.pan_Time.Visible = False
        '
        'btn_Ch_M
        '
        Me.btn_Ch_M.Location = New System.Drawing.Point(16, 85)
        Me.btn_Ch_M.Name = "btn_Ch_M"
        Me.btn_Ch_M.Size = New System.Drawing.Size(103, 19)
        Me.btn_Ch_M.TabIndex = 52
        Me.btn_Ch_M.Text = "Close"
        Me.btn_Ch_M.UseVisualStyleBackColor = True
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
        'cmb_Time_M
        '
        Me.cmb_Time_M.FormattingEnabled = True
        Me.cmb_Time_M.IntegralHeight = False
        Me.cmb_Time_M.Location = New System.Drawing.Point(75, 61)
        Me.cmb_Time_M.MaxDropDownItems = 10
        Me.cmb_Time_M.Name = "cmb_Time_M"
        Me.cmb_Time_M.Size = New System.Drawing.Size(44, 21)
        Me.cmb_Time_M.TabIndex = 3
        '
        'cmb_Ora_M
        '
        Me.cmb_Ora_M.FormattingEnabled = True
        Me.cmb_Ora_M.IntegralHeight = False
        Me.cmb_Ora_M.Location = New System.Drawing.Point(16, 61)
        Me.cmb_Ora_M.MaxDropDownItems = 10
        Me.cmb_Ora_M.Name = "cmb_Ora_M"
        Me.cmb_Ora_M.Size = New System.Drawing.Size(44, 21)
        Me.cmb_Ora_M.TabIndex = 2
        '
        'cmb_Date_M
        '
        Me.cmb_Date_M.FormattingEnabled = True
        Me.cmb_Date_M.Location = New System.Drawing.Point(16, 23)
        Me.cmb_Date_M.Name = "cmb_Date_M"
        Me.cmb_Date_M.Size = New System.Drawing.Size(103, 21)
        Me.cmb_Date_M.TabIndex = 1
        '
        'lbl_Reg_Tx
        '
        Me.lbl_Reg_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Tx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Reg_Tx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Tx.Location = New System.Drawing.Point(276, 96)
        Me.lbl_Reg_Tx.Name = "lbl_Reg_Tx"
        Me.lbl_Reg_Tx.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Reg_Tx.TabIndex = 538
        Me.lbl_Reg_Tx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Reg_Tx.Visible = False
        '
        'lbl_Prov_Tx
        '
        Me.lbl_Prov_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Prov_Tx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Prov_Tx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prov_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Prov_Tx.Location = New System.Drawing.Point(260, 97)
        Me.lbl_Prov_Tx.Name = "lbl_Prov_Tx"
        Me.lbl_Prov_Tx.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Prov_Tx.TabIndex = 537
        Me.lbl_Prov_Tx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Prov_Tx.Visible = False
        '
        'lbl_Data_M
        '
        Me.lbl_Data_M.BackColor = System.Drawing.Color.White
        Me.lbl_Data_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Data_M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Data_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Data_M.Location = New System.Drawing.Point(488, 28)
        Me.lbl_Data_M.Name = "lbl_Data_M"
        Me.lbl_Data_M.Size = New System.Drawing.Size(129, 21)
        Me.lbl_Data_M.TabIndex = 539
        Me.lbl_Data_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Cambia_Data_M
        '
        Me.btn_Cambia_Data_M.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cambia_Data_M.ForeColor = System.Drawing.Color.Blue
        Me.btn_Cambia_Data_M.Location = New System.Drawing.Point(499, 5)
        Me.btn_Cambia_Data_M.Name = "btn_Cambia_Data_M"
        Me.btn_Cambia_Data_M.Size = New System.Drawing.Size(103, 22)
        Me.btn_Cambia_Data_M.TabIndex = 10
        Me.btn_Cambia_Data_M.Text = "Cambia data"
        Me.btn_Cambia_Data_M.UseVisualStyleBackColor = True
        '
        'cmb_Sm
        '
        Me.cmb_Sm.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Sm.ForeColor = System.Drawing.Color.Red
        Me.cmb_Sm.FormattingEnabled = True
        Me.cmb_Sm.IntegralHeight = False
        Me.cmb_Sm.Location = New System.Drawing.Point(343, 26)
        Me.cmb_Sm.MaxDropDownItems = 10
        Me.cmb_Sm.Name = "cmb_Sm"
        Me.cmb_Sm.Size = New System.Drawing.Size(50, 24)
        Me.cmb_Sm.TabIndex = 8
        '
        'cmb_Rm
        '
        Me.cmb_Rm.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Rm.ForeColor = System.Drawing.Color.Red
        Me.cmb_Rm.FormattingEnabled = True
        Me.cmb_Rm.IntegralHeight = False
        Me.cmb_Rm.Location = New System.Drawing.Point(310, 26)
        Me.cmb_Rm.MaxDropDownItems = 10
        Me.cmb_Rm.Name = "cmb_Rm"
        Me.cmb_Rm.Size = New System.Drawing.Size(31, 24)
        Me.cmb_Rm.TabIndex = 7
        '
        'cmb_Mode_M
        '
        Me.cmb_Mode_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Mode_M.ForeColor = System.Drawing.Color.Red
        Me.cmb_Mode_M.FormattingEnabled = True
        Me.cmb_Mode_M.Location = New System.Drawing.Point(399, 26)
        Me.cmb_Mode_M.Name = "cmb_Mode_M"
        Me.cmb_Mode_M.Size = New System.Drawing.Size(51, 24)
        Me.cmb_Mode_M.TabIndex = 9
        '
        'lbl_Id_Col
        '
        Me.lbl_Id_Col.BackColor = System.Drawing.Color.White
        Me.lbl_Id_Col.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Id_Col.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_Col.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id_Col.Location = New System.Drawing.Point(571, 66)
        Me.lbl_Id_Col.Name = "lbl_Id_Col"
        Me.lbl_Id_Col.Size = New System.Drawing.Size(48, 21)
        Me.lbl_Id_Col.TabIndex = 546
        Me.lbl_Id_Col.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(574, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 15)
        Me.Label10.TabIndex = 547
        Me.Label10.Text = "Id Coll."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Gen_M
        '
        Me.txt_Gen_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Gen_M.ForeColor = System.Drawing.Color.Blue
        Me.txt_Gen_M.Location = New System.Drawing.Point(278, 28)
        Me.txt_Gen_M.Name = "txt_Gen_M"
        Me.txt_Gen_M.Size = New System.Drawing.Size(23, 22)
        Me.txt_Gen_M.TabIndex = 6
        Me.txt_Gen_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Contin_M
        '
        Me.lbl_Contin_M.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Contin_M.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Contin_M.Location = New System.Drawing.Point(139, 54)
        Me.lbl_Contin_M.Name = "lbl_Contin_M"
        Me.lbl_Contin_M.Size = New System.Drawing.Size(187, 16)
        Me.lbl_Contin_M.TabIndex = 551
        Me.lbl_Contin_M.Text = "Cont."
        Me.lbl_Contin_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cq_C
        '
        Me.lbl_Cq_C.BackColor = System.Drawing.Color.White
        Me.lbl_Cq_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Cq_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cq_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cq_C.Location = New System.Drawing.Point(133, 70)
        Me.lbl_Cq_C.Name = "lbl_Cq_C"
        Me.lbl_Cq_C.Size = New System.Drawing.Size(45, 21)
        Me.lbl_Cq_C.TabIndex = 549
        Me.lbl_Cq_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Ana
        '
        Me.btn_Ana.BackColor = System.Drawing.Color.White
        Me.btn_Ana.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ana.Image = My.Resources.Resources.Agg_02
        Me.btn_Ana.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Ana.Location = New System.Drawing.Point(511, 93)
        Me.btn_Ana.Name = "btn_Ana"
        Me.btn_Ana.Size = New System.Drawing.Size(50, 50)
        Me.btn_Ana.TabIndex = 553
        Me.btn_Ana.Text = "Agg.F4"
        Me.btn_Ana.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Ana.UseVisualStyleBackColor = False
        '
        'cmb_Zon
        '
        Me.cmb_Zon.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Zon.ForeColor = System.Drawing.Color.Red
        Me.cmb_Zon.FormattingEnabled = True
        Me.cmb_Zon.Location = New System.Drawing.Point(19, 70)
        Me.cmb_Zon.Name = "cmb_Zon"
        Me.cmb_Zon.Size = New System.Drawing.Size(50, 24)
        Me.cmb_Zon.TabIndex = 11
        '
        'lbl_Desc_Contin
        '
        Me.lbl_Desc_Contin.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Contin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Desc_Contin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Contin.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Desc_Contin.Location = New System.Drawing.Point(184, 70)
        Me.lbl_Desc_Contin.Name = "lbl_Desc_Contin"
        Me.lbl_Desc_Contin.Size = New System.Drawing.Size(142, 21)
        Me.lbl_Desc_Contin.TabIndex = 555
        Me.lbl_Desc_Contin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Pref_M
        '
        Me.lbl_Pref_M.BackColor = System.Drawing.Color.White
        Me.lbl_Pref_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Pref_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pref_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pref_M.Location = New System.Drawing.Point(292, 96)
        Me.lbl_Pref_M.Name = "lbl_Pref_M"
        Me.lbl_Pref_M.Size = New System.Drawing.Size(21, 21)
        Me.lbl_Pref_M.TabIndex = 557
        Me.lbl_Pref_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Pref_M.Visible = False
        '
        'lbl_Str_M
        '
        Me.lbl_Str_M.BackColor = System.Drawing.Color.White
        Me.lbl_Str_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Str_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Str_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Str_M.Location = New System.Drawing.Point(292, 121)
        Me.lbl_Str_M.Name = "lbl_Str_M"
        Me.lbl_Str_M.Size = New System.Drawing.Size(23, 21)
        Me.lbl_Str_M.TabIndex = 558
        Me.lbl_Str_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Call_M
        '
        Me.lbl_Call_M.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Call_M.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Call_M.Location = New System.Drawing.Point(22, 121)
        Me.lbl_Call_M.Name = "lbl_Call_M"
        Me.lbl_Call_M.Size = New System.Drawing.Size(160, 21)
        Me.lbl_Call_M.TabIndex = 559
        Me.lbl_Call_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Call_M.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(399, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 561
        Me.Label16.Text = "Mode"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(320, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 560
        Me.Label13.Text = "R  -  S"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_Itu
        '
        Me.cmb_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Itu.ForeColor = System.Drawing.Color.Red
        Me.cmb_Itu.FormattingEnabled = True
        Me.cmb_Itu.Location = New System.Drawing.Point(74, 70)
        Me.cmb_Itu.Name = "cmb_Itu"
        Me.cmb_Itu.Size = New System.Drawing.Size(50, 24)
        Me.cmb_Itu.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(84, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 16)
        Me.Label15.TabIndex = 617
        Me.Label15.Text = "Itu Z."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(21, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 16)
        Me.Label17.TabIndex = 615
        Me.Label17.Text = "Cq Zone"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Num_Mod
        '
        Me.lbl_Num_Mod.BackColor = System.Drawing.Color.White
        Me.lbl_Num_Mod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Num_Mod.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_Mod.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Num_Mod.Location = New System.Drawing.Point(263, 121)
        Me.lbl_Num_Mod.Name = "lbl_Num_Mod"
        Me.lbl_Num_Mod.Size = New System.Drawing.Size(23, 21)
        Me.lbl_Num_Mod.TabIndex = 618
        Me.lbl_Num_Mod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Inserim
        '
        Me.btn_Inserim.BackColor = System.Drawing.Color.White
        Me.btn_Inserim.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Inserim.Image = My.Resources.Resources.Inser_01
        Me.btn_Inserim.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Inserim.Location = New System.Drawing.Point(457, 95)
        Me.btn_Inserim.Name = "btn_Inserim"
        Me.btn_Inserim.Size = New System.Drawing.Size(50, 50)
        Me.btn_Inserim.TabIndex = 619
        Me.btn_Inserim.Text = "An.F3"
        Me.btn_Inserim.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Inserim.UseVisualStyleBackColor = False
        Me.btn_Inserim.Visible = False
        '
        'lbl_Ab_So
        '
        Me.lbl_Ab_So.BackColor = System.Drawing.Color.White
        Me.lbl_Ab_So.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Ab_So.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ab_So.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ab_So.Location = New System.Drawing.Point(332, 97)
        Me.lbl_Ab_So.Name = "lbl_Ab_So"
        Me.lbl_Ab_So.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Ab_So.TabIndex = 621
        Me.lbl_Ab_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Ab_So.Visible = False
        '
        'lbl_Ab_Wd
        '
        Me.lbl_Ab_Wd.BackColor = System.Drawing.Color.White
        Me.lbl_Ab_Wd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Ab_Wd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ab_Wd.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ab_Wd.Location = New System.Drawing.Point(316, 98)
        Me.lbl_Ab_Wd.Name = "lbl_Ab_Wd"
        Me.lbl_Ab_Wd.Size = New System.Drawing.Size(10, 21)
        Me.lbl_Ab_Wd.TabIndex = 620
        Me.lbl_Ab_Wd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Ab_Wd.Visible = False
        '
        'frm_Modif_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 150)
        Me.Controls.Add(Me.lbl_Ab_So)
        Me.Controls.Add(Me.lbl_Ab_Wd)
        Me.Controls.Add(Me.lbl_Num_Mod)
        Me.Controls.Add(Me.cmb_Itu)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_Str_M)
        Me.Controls.Add(Me.lbl_Pref_M)
        Me.Controls.Add(Me.lbl_Desc_Contin)
        Me.Controls.Add(Me.cmb_Zon)
        Me.Controls.Add(Me.lbl_Contin_M)
        Me.Controls.Add(Me.lbl_Cq_C)
        Me.Controls.Add(Me.txt_Gen_M)
        Me.Controls.Add(Me.lbl_Id_Col)
        Me.Controls.Add(Me.cmb_Mode_M)
        Me.Controls.Add(Me.btn_Cambia_Data_M)
        Me.Controls.Add(Me.lbl_Reg_Tx)
        Me.Controls.Add(Me.lbl_Prov_Tx)
        Me.Controls.Add(Me.btn_Find_M)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_Pre_M)
        Me.Controls.Add(Me.txt_Club_M)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_Unit_M)
        Me.Controls.Add(Me.lbl_AT_N_M)
        Me.Controls.Add(Me.lbl_Coun_Lm)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_Band_M)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_Ope_M)
        Me.Controls.Add(Me.lbl_Prg)
        Me.Controls.Add(Me.lbl_Op)
        Me.Controls.Add(Me.txt_Prog_Rm)
        Me.Controls.Add(Me.lbl_Prog_Mm)
        Me.Controls.Add(Me.btn_Clear_M)
        Me.Controls.Add(Me.btn_Exi_M)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmb_Rm)
        Me.Controls.Add(Me.cmb_Sm)
        Me.Controls.Add(Me.lbl_Call_M)
        Me.Controls.Add(Me.lbl_Data_M)
        Me.Controls.Add(Me.pan_Time)
        Me.Controls.Add(Me.btn_Inserim)
        Me.Controls.Add(Me.btn_Sav_M)
        Me.Controls.Add(Me.btn_Ana)
        Me.Controls.Add(Me.btn_Del_M)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Modif_Log"
        Me.Text = "frm_Modif_Log"
        Me.pan_Time.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Exi_M As System.Windows.Forms.Button
    Friend WithEvents btn_Clear_M As System.Windows.Forms.Button
    Friend WithEvents btn_Sav_M As System.Windows.Forms.Button
    Friend WithEvents btn_Del_M As System.Windows.Forms.Button
    Friend WithEvents lbl_Prg As System.Windows.Forms.Label
    Friend WithEvents lbl_Op As System.Windows.Forms.Label
    Friend WithEvents txt_Prog_Rm As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Prog_Mm As System.Windows.Forms.Label
    Friend WithEvents txt_Ope_M As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Band_M As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_AT_N_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Coun_Lm As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_Find_M As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_Pre_M As System.Windows.Forms.TextBox
    Friend WithEvents txt_Club_M As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_Unit_M As System.Windows.Forms.TextBox
    Friend WithEvents pan_Time As System.Windows.Forms.Panel
    Friend WithEvents btn_Ch_M As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb_Time_M As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Ora_M As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Date_M As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Reg_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Prov_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Data_M As System.Windows.Forms.Label
    Friend WithEvents btn_Cambia_Data_M As System.Windows.Forms.Button
    Friend WithEvents cmb_Sm As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Rm As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Mode_M As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Id_Col As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_Gen_M As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Cq_C As System.Windows.Forms.Label
    Friend WithEvents btn_Ana As System.Windows.Forms.Button
    Friend WithEvents cmb_Zon As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Desc_Contin As System.Windows.Forms.Label
    Friend WithEvents lbl_Pref_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Str_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmb_Itu As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbl_Contin_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Num_Mod As System.Windows.Forms.Label
    Friend WithEvents btn_Inserim As System.Windows.Forms.Button
    Friend WithEvents lbl_Ab_So As System.Windows.Forms.Label
    Friend WithEvents lbl_Ab_Wd As System.Windows.Forms.Label
End Class
