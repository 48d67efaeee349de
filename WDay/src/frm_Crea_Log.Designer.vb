<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Crea_Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Crea_Log))
        Me.lbl_Titolo = New System.Windows.Forms.Label
        Me.lbl_Log_Name = New System.Windows.Forms.Label
        Me.lbl_na_Log = New System.Windows.Forms.Label
        Me.btn_Agg = New System.Windows.Forms.Button
        Me.lbl_Ope = New System.Windows.Forms.Label
        Me.lbl_MF = New System.Windows.Forms.Label
        Me.lbl_Pv_Rtx = New System.Windows.Forms.Label
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.chb_Cart = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_Avvi = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt_Club = New System.Windows.Forms.TextBox
        Me.txt_Pref = New System.Windows.Forms.TextBox
        Me.btn_Find = New System.Windows.Forms.Button
        Me.lbl_Categ = New System.Windows.Forms.Label
        Me.lbl_Oper_New = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_Pv_Res = New System.Windows.Forms.Label
        Me.lbl_Cou_Res = New System.Windows.Forms.Label
        Me.lbl_Cou_Rtx = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_Cat = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_Esci = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.txt_Uni_L = New System.Windows.Forms.TextBox
        Me.btn_Modif = New System.Windows.Forms.Button
        Me.btn_Crea = New System.Windows.Forms.Button
        Me.btn_Ins_An = New System.Windows.Forms.Button
        Me.lbl_Log_Num = New System.Windows.Forms.Label
        Me.lbl_Num_Log = New System.Windows.Forms.Label
        Me.pcb_1 = New System.Windows.Forms.PictureBox
        Me.pcb_2 = New System.Windows.Forms.PictureBox
        Me.lbl_Year = New System.Windows.Forms.Label
        Me.lbl_Anno = New System.Windows.Forms.Label
        Me.lbl_Reg_Res = New System.Windows.Forms.Label
        Me.lbl_Reg_Rtx = New System.Windows.Forms.Label
        Me.lbl_Pre = New System.Windows.Forms.Label
        Me.lbl_Pre_S = New System.Windows.Forms.Label
        Me.lbl_Chb = New System.Windows.Forms.Label
        Me.lbl_Conf_E = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_Ema_2 = New System.Windows.Forms.TextBox
        Me.txt_Ema_1 = New System.Windows.Forms.TextBox
        CType(Me.pcb_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcb_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Titolo
        '
        Me.lbl_Titolo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Titolo.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Titolo.ForeColor = System.Drawing.Color.Red
        Me.lbl_Titolo.Location = New System.Drawing.Point(105, 7)
        Me.lbl_Titolo.Name = "lbl_Titolo"
        Me.lbl_Titolo.Size = New System.Drawing.Size(347, 43)
        Me.lbl_Titolo.TabIndex = 233
        Me.lbl_Titolo.Text = "Crea Nuovo Log"
        Me.lbl_Titolo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Log_Name
        '
        Me.lbl_Log_Name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Log_Name.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log_Name.ForeColor = System.Drawing.Color.Black
        Me.lbl_Log_Name.Location = New System.Drawing.Point(69, 288)
        Me.lbl_Log_Name.Name = "lbl_Log_Name"
        Me.lbl_Log_Name.Size = New System.Drawing.Size(110, 25)
        Me.lbl_Log_Name.TabIndex = 246
        Me.lbl_Log_Name.Text = "Nome del Log"
        Me.lbl_Log_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_na_Log
        '
        Me.lbl_na_Log.BackColor = System.Drawing.Color.White
        Me.lbl_na_Log.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_na_Log.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_na_Log.ForeColor = System.Drawing.Color.Red
        Me.lbl_na_Log.Location = New System.Drawing.Point(9, 313)
        Me.lbl_na_Log.Name = "lbl_na_Log"
        Me.lbl_na_Log.Size = New System.Drawing.Size(239, 25)
        Me.lbl_na_Log.TabIndex = 260
        Me.lbl_na_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Agg
        '
        Me.btn_Agg.BackColor = System.Drawing.Color.White
        Me.btn_Agg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Agg.Image = My.Resources.Resources.Agg_02
        Me.btn_Agg.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Agg.Location = New System.Drawing.Point(255, 290)
        Me.btn_Agg.Name = "btn_Agg"
        Me.btn_Agg.Size = New System.Drawing.Size(52, 52)
        Me.btn_Agg.TabIndex = 263
        Me.btn_Agg.Text = "Ag.F4"
        Me.btn_Agg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Agg.UseVisualStyleBackColor = False
        Me.btn_Agg.Visible = False
        '
        'lbl_Ope
        '
        Me.lbl_Ope.BackColor = System.Drawing.Color.White
        Me.lbl_Ope.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope.Location = New System.Drawing.Point(222, 69)
        Me.lbl_Ope.Name = "lbl_Ope"
        Me.lbl_Ope.Size = New System.Drawing.Size(204, 24)
        Me.lbl_Ope.TabIndex = 257
        Me.lbl_Ope.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_MF
        '
        Me.lbl_MF.BackColor = System.Drawing.Color.White
        Me.lbl_MF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_MF.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_MF.ForeColor = System.Drawing.Color.Blue
        Me.lbl_MF.Location = New System.Drawing.Point(12, 159)
        Me.lbl_MF.Name = "lbl_MF"
        Me.lbl_MF.Size = New System.Drawing.Size(44, 24)
        Me.lbl_MF.TabIndex = 256
        Me.lbl_MF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pv_Rtx
        '
        Me.lbl_Pv_Rtx.BackColor = System.Drawing.Color.White
        Me.lbl_Pv_Rtx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pv_Rtx.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_Rtx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pv_Rtx.Location = New System.Drawing.Point(489, 69)
        Me.lbl_Pv_Rtx.Name = "lbl_Pv_Rtx"
        Me.lbl_Pv_Rtx.Size = New System.Drawing.Size(44, 24)
        Me.lbl_Pv_Rtx.TabIndex = 254
        Me.lbl_Pv_Rtx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = My.Resources.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(425, 290)
        Me.btn_Clear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(52, 52)
        Me.btn_Clear.TabIndex = 231
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'chb_Cart
        '
        Me.chb_Cart.BackColor = System.Drawing.Color.White
        Me.chb_Cart.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Cart.Location = New System.Drawing.Point(356, 162)
        Me.chb_Cart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chb_Cart.Name = "chb_Cart"
        Me.chb_Cart.Size = New System.Drawing.Size(172, 18)
        Me.chb_Cart.TabIndex = 228
        Me.chb_Cart.Text = "Log Differito o Cartaceo"
        Me.chb_Cart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chb_Cart.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(378, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.TabIndex = 237
        Me.Label5.Text = "Country Rtx"
        '
        'lbl_Avvi
        '
        Me.lbl_Avvi.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi.Location = New System.Drawing.Point(12, 235)
        Me.lbl_Avvi.Name = "lbl_Avvi"
        Me.lbl_Avvi.Size = New System.Drawing.Size(521, 43)
        Me.lbl_Avvi.TabIndex = 209
        Me.lbl_Avvi.Text = "Avvisi"
        Me.lbl_Avvi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(81, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 236
        Me.Label12.Text = "Club"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(139, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 16)
        Me.Label11.TabIndex = 235
        Me.Label11.Text = "Unit"
        '
        'txt_Club
        '
        Me.txt_Club.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club.Location = New System.Drawing.Point(71, 69)
        Me.txt_Club.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Club.Name = "txt_Club"
        Me.txt_Club.Size = New System.Drawing.Size(55, 21)
        Me.txt_Club.TabIndex = 226
        Me.txt_Club.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref
        '
        Me.txt_Pref.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref.Location = New System.Drawing.Point(12, 69)
        Me.txt_Pref.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Pref.Name = "txt_Pref"
        Me.txt_Pref.Size = New System.Drawing.Size(58, 21)
        Me.txt_Pref.TabIndex = 225
        Me.txt_Pref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Find
        '
        Me.btn_Find.BackColor = System.Drawing.Color.White
        Me.btn_Find.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find.Image = My.Resources.Resources.Find_04
        Me.btn_Find.Location = New System.Drawing.Point(186, 65)
        Me.btn_Find.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Find.Name = "btn_Find"
        Me.btn_Find.Size = New System.Drawing.Size(30, 30)
        Me.btn_Find.TabIndex = 229
        Me.btn_Find.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find.UseVisualStyleBackColor = False
        '
        'lbl_Categ
        '
        Me.lbl_Categ.AutoSize = True
        Me.lbl_Categ.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Categ.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Categ.Location = New System.Drawing.Point(100, 140)
        Me.lbl_Categ.Name = "lbl_Categ"
        Me.lbl_Categ.Size = New System.Drawing.Size(52, 16)
        Me.lbl_Categ.TabIndex = 252
        Me.lbl_Categ.Text = "Categoria"
        '
        'lbl_Oper_New
        '
        Me.lbl_Oper_New.AutoSize = True
        Me.lbl_Oper_New.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Oper_New.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Oper_New.Location = New System.Drawing.Point(297, 50)
        Me.lbl_Oper_New.Name = "lbl_Oper_New"
        Me.lbl_Oper_New.Size = New System.Drawing.Size(54, 16)
        Me.lbl_Oper_New.TabIndex = 251
        Me.lbl_Oper_New.Text = "Operatore"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(442, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 16)
        Me.Label8.TabIndex = 250
        Me.Label8.Text = "Pv Res"
        '
        'lbl_Pv_Res
        '
        Me.lbl_Pv_Res.BackColor = System.Drawing.Color.White
        Me.lbl_Pv_Res.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pv_Res.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_Res.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pv_Res.Location = New System.Drawing.Point(437, 69)
        Me.lbl_Pv_Res.Name = "lbl_Pv_Res"
        Me.lbl_Pv_Res.Size = New System.Drawing.Size(44, 24)
        Me.lbl_Pv_Res.TabIndex = 249
        Me.lbl_Pv_Res.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cou_Res
        '
        Me.lbl_Cou_Res.BackColor = System.Drawing.Color.White
        Me.lbl_Cou_Res.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cou_Res.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cou_Res.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cou_Res.Location = New System.Drawing.Point(12, 114)
        Me.lbl_Cou_Res.Name = "lbl_Cou_Res"
        Me.lbl_Cou_Res.Size = New System.Drawing.Size(245, 24)
        Me.lbl_Cou_Res.TabIndex = 248
        Me.lbl_Cou_Res.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cou_Rtx
        '
        Me.lbl_Cou_Rtx.BackColor = System.Drawing.Color.White
        Me.lbl_Cou_Rtx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cou_Rtx.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cou_Rtx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cou_Rtx.Location = New System.Drawing.Point(274, 114)
        Me.lbl_Cou_Rtx.Name = "lbl_Cou_Rtx"
        Me.lbl_Cou_Rtx.Size = New System.Drawing.Size(259, 24)
        Me.lbl_Cou_Rtx.TabIndex = 255
        Me.lbl_Cou_Rtx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 247
        Me.Label3.Text = "Country Res."
        '
        'lbl_Cat
        '
        Me.lbl_Cat.BackColor = System.Drawing.Color.White
        Me.lbl_Cat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cat.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cat.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cat.Location = New System.Drawing.Point(74, 159)
        Me.lbl_Cat.Name = "lbl_Cat"
        Me.lbl_Cat.Size = New System.Drawing.Size(101, 24)
        Me.lbl_Cat.TabIndex = 244
        Me.lbl_Cat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(494, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 16)
        Me.Label7.TabIndex = 243
        Me.Label7.Text = "Pv Rtx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "Prefix"
        '
        'btn_Esci
        '
        Me.btn_Esci.BackColor = System.Drawing.Color.White
        Me.btn_Esci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Esci.Image = My.Resources.Resources.Exit_07
        Me.btn_Esci.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Esci.Location = New System.Drawing.Point(479, 290)
        Me.btn_Esci.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Esci.Name = "btn_Esci"
        Me.btn_Esci.Size = New System.Drawing.Size(52, 52)
        Me.btn_Esci.TabIndex = 232
        Me.btn_Esci.Text = "Esci"
        Me.btn_Esci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Esci.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(18, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 16)
        Me.Label18.TabIndex = 238
        Me.Label18.Text = "M   F"
        '
        'txt_Uni_L
        '
        Me.txt_Uni_L.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni_L.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni_L.Location = New System.Drawing.Point(127, 69)
        Me.txt_Uni_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Uni_L.Name = "txt_Uni_L"
        Me.txt_Uni_L.Size = New System.Drawing.Size(53, 21)
        Me.txt_Uni_L.TabIndex = 227
        Me.txt_Uni_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Modif
        '
        Me.btn_Modif.BackColor = System.Drawing.Color.White
        Me.btn_Modif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Modif.Image = My.Resources.Resources.Scrivi_02
        Me.btn_Modif.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Modif.Location = New System.Drawing.Point(312, 290)
        Me.btn_Modif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Modif.Name = "btn_Modif"
        Me.btn_Modif.Size = New System.Drawing.Size(52, 52)
        Me.btn_Modif.TabIndex = 240
        Me.btn_Modif.Tag = ""
        Me.btn_Modif.Text = "Modif"
        Me.btn_Modif.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Modif.UseVisualStyleBackColor = False
        '
        'btn_Crea
        '
        Me.btn_Crea.BackColor = System.Drawing.Color.White
        Me.btn_Crea.Enabled = False
        Me.btn_Crea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Crea.Image = My.Resources.Resources.Save_01
        Me.btn_Crea.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Crea.Location = New System.Drawing.Point(370, 290)
        Me.btn_Crea.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Crea.Name = "btn_Crea"
        Me.btn_Crea.Size = New System.Drawing.Size(52, 52)
        Me.btn_Crea.TabIndex = 230
        Me.btn_Crea.Text = "Salva"
        Me.btn_Crea.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Crea.UseVisualStyleBackColor = False
        '
        'btn_Ins_An
        '
        Me.btn_Ins_An.BackColor = System.Drawing.Color.White
        Me.btn_Ins_An.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ins_An.Image = My.Resources.Resources.Inser_01
        Me.btn_Ins_An.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Ins_An.Location = New System.Drawing.Point(312, 290)
        Me.btn_Ins_An.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Ins_An.Name = "btn_Ins_An"
        Me.btn_Ins_An.Size = New System.Drawing.Size(52, 52)
        Me.btn_Ins_An.TabIndex = 239
        Me.btn_Ins_An.Text = "Ins.F3"
        Me.btn_Ins_An.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Ins_An.UseVisualStyleBackColor = False
        Me.btn_Ins_An.Visible = False
        '
        'lbl_Log_Num
        '
        Me.lbl_Log_Num.BackColor = System.Drawing.Color.White
        Me.lbl_Log_Num.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Log_Num.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log_Num.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Log_Num.Location = New System.Drawing.Point(195, 159)
        Me.lbl_Log_Num.Name = "lbl_Log_Num"
        Me.lbl_Log_Num.Size = New System.Drawing.Size(44, 24)
        Me.lbl_Log_Num.TabIndex = 265
        Me.lbl_Log_Num.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Num_Log
        '
        Me.lbl_Num_Log.AutoSize = True
        Me.lbl_Num_Log.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Num_Log.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_Log.Location = New System.Drawing.Point(201, 140)
        Me.lbl_Num_Log.Name = "lbl_Num_Log"
        Me.lbl_Num_Log.Size = New System.Drawing.Size(40, 16)
        Me.lbl_Num_Log.TabIndex = 264
        Me.lbl_Num_Log.Text = "Log n°"
        '
        'pcb_1
        '
        Me.pcb_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pcb_1.Location = New System.Drawing.Point(15, 5)
        Me.pcb_1.Name = "pcb_1"
        Me.pcb_1.Size = New System.Drawing.Size(70, 45)
        Me.pcb_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcb_1.TabIndex = 266
        Me.pcb_1.TabStop = False
        '
        'pcb_2
        '
        Me.pcb_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pcb_2.Location = New System.Drawing.Point(463, 5)
        Me.pcb_2.Name = "pcb_2"
        Me.pcb_2.Size = New System.Drawing.Size(70, 45)
        Me.pcb_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcb_2.TabIndex = 267
        Me.pcb_2.TabStop = False
        '
        'lbl_Year
        '
        Me.lbl_Year.BackColor = System.Drawing.Color.White
        Me.lbl_Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year.Location = New System.Drawing.Point(255, 159)
        Me.lbl_Year.Name = "lbl_Year"
        Me.lbl_Year.Size = New System.Drawing.Size(55, 24)
        Me.lbl_Year.TabIndex = 269
        Me.lbl_Year.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Anno
        '
        Me.lbl_Anno.AutoSize = True
        Me.lbl_Anno.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Anno.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anno.Location = New System.Drawing.Point(268, 140)
        Me.lbl_Anno.Name = "lbl_Anno"
        Me.lbl_Anno.Size = New System.Drawing.Size(33, 16)
        Me.lbl_Anno.TabIndex = 268
        Me.lbl_Anno.Text = "Anno"
        '
        'lbl_Reg_Res
        '
        Me.lbl_Reg_Res.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Res.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Res.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Res.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Res.Location = New System.Drawing.Point(316, 159)
        Me.lbl_Reg_Res.Name = "lbl_Reg_Res"
        Me.lbl_Reg_Res.Size = New System.Drawing.Size(12, 24)
        Me.lbl_Reg_Res.TabIndex = 270
        Me.lbl_Reg_Res.Visible = False
        '
        'lbl_Reg_Rtx
        '
        Me.lbl_Reg_Rtx.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Rtx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Reg_Rtx.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg_Rtx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Reg_Rtx.Location = New System.Drawing.Point(330, 159)
        Me.lbl_Reg_Rtx.Name = "lbl_Reg_Rtx"
        Me.lbl_Reg_Rtx.Size = New System.Drawing.Size(12, 24)
        Me.lbl_Reg_Rtx.TabIndex = 271
        Me.lbl_Reg_Rtx.Visible = False
        '
        'lbl_Pre
        '
        Me.lbl_Pre.BackColor = System.Drawing.Color.White
        Me.lbl_Pre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pre.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pre.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pre.Location = New System.Drawing.Point(181, 283)
        Me.lbl_Pre.Name = "lbl_Pre"
        Me.lbl_Pre.Size = New System.Drawing.Size(58, 24)
        Me.lbl_Pre.TabIndex = 272
        Me.lbl_Pre.Visible = False
        '
        'lbl_Pre_S
        '
        Me.lbl_Pre_S.BackColor = System.Drawing.Color.White
        Me.lbl_Pre_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pre_S.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pre_S.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pre_S.Location = New System.Drawing.Point(12, 283)
        Me.lbl_Pre_S.Name = "lbl_Pre_S"
        Me.lbl_Pre_S.Size = New System.Drawing.Size(53, 24)
        Me.lbl_Pre_S.TabIndex = 273
        Me.lbl_Pre_S.Visible = False
        '
        'lbl_Chb
        '
        Me.lbl_Chb.BackColor = System.Drawing.Color.White
        Me.lbl_Chb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Chb.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Chb.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Chb.Location = New System.Drawing.Point(352, 159)
        Me.lbl_Chb.Name = "lbl_Chb"
        Me.lbl_Chb.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Chb.TabIndex = 274
        Me.lbl_Chb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Conf_E
        '
        Me.lbl_Conf_E.AutoSize = True
        Me.lbl_Conf_E.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Conf_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Conf_E.Location = New System.Drawing.Point(223, 187)
        Me.lbl_Conf_E.Name = "lbl_Conf_E"
        Me.lbl_Conf_E.Size = New System.Drawing.Size(98, 13)
        Me.lbl_Conf_E.TabIndex = 277
        Me.lbl_Conf_E.Text = "Conferma E-mail"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(70, 187)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 278
        Me.Label10.Text = "E-mail"
        '
        'txt_Ema_2
        '
        Me.txt_Ema_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_2.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_2.Location = New System.Drawing.Point(185, 204)
        Me.txt_Ema_2.Name = "txt_Ema_2"
        Me.txt_Ema_2.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema_2.TabIndex = 276
        '
        'txt_Ema_1
        '
        Me.txt_Ema_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema_1.ForeColor = System.Drawing.Color.Blue
        Me.txt_Ema_1.Location = New System.Drawing.Point(12, 203)
        Me.txt_Ema_1.Name = "txt_Ema_1"
        Me.txt_Ema_1.Size = New System.Drawing.Size(167, 22)
        Me.txt_Ema_1.TabIndex = 275
        '
        'frm_Crea_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 351)
        Me.Controls.Add(Me.lbl_Conf_E)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_Ema_2)
        Me.Controls.Add(Me.txt_Ema_1)
        Me.Controls.Add(Me.lbl_Pre_S)
        Me.Controls.Add(Me.lbl_Pre)
        Me.Controls.Add(Me.lbl_Reg_Res)
        Me.Controls.Add(Me.lbl_Reg_Rtx)
        Me.Controls.Add(Me.lbl_Year)
        Me.Controls.Add(Me.lbl_Anno)
        Me.Controls.Add(Me.pcb_2)
        Me.Controls.Add(Me.pcb_1)
        Me.Controls.Add(Me.lbl_Log_Num)
        Me.Controls.Add(Me.lbl_Num_Log)
        Me.Controls.Add(Me.lbl_Log_Name)
        Me.Controls.Add(Me.lbl_Avvi)
        Me.Controls.Add(Me.lbl_na_Log)
        Me.Controls.Add(Me.lbl_Ope)
        Me.Controls.Add(Me.lbl_MF)
        Me.Controls.Add(Me.lbl_Pv_Rtx)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_Club)
        Me.Controls.Add(Me.txt_Pref)
        Me.Controls.Add(Me.btn_Find)
        Me.Controls.Add(Me.lbl_Categ)
        Me.Controls.Add(Me.lbl_Oper_New)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_Pv_Res)
        Me.Controls.Add(Me.lbl_Cou_Res)
        Me.Controls.Add(Me.lbl_Cou_Rtx)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_Cat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Esci)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txt_Uni_L)
        Me.Controls.Add(Me.btn_Crea)
        Me.Controls.Add(Me.lbl_Titolo)
        Me.Controls.Add(Me.btn_Modif)
        Me.Controls.Add(Me.chb_Cart)
        Me.Controls.Add(Me.lbl_Chb)
        Me.Controls.Add(Me.btn_Ins_An)
        Me.Controls.Add(Me.btn_Agg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Crea_Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Log"
        CType(Me.pcb_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcb_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Titolo As System.Windows.Forms.Label
    Friend WithEvents lbl_Log_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_na_Log As System.Windows.Forms.Label
    Friend WithEvents btn_Agg As System.Windows.Forms.Button
    Friend WithEvents lbl_Ope As System.Windows.Forms.Label
    Friend WithEvents lbl_MF As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_Rtx As System.Windows.Forms.Label
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents chb_Cart As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Avvi As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_Club As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pref As System.Windows.Forms.TextBox
    Friend WithEvents btn_Find As System.Windows.Forms.Button
    Friend WithEvents lbl_Categ As System.Windows.Forms.Label
    Friend WithEvents lbl_Oper_New As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_Res As System.Windows.Forms.Label
    Friend WithEvents lbl_Cou_Res As System.Windows.Forms.Label
    Friend WithEvents lbl_Cou_Rtx As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cat As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Esci As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_Uni_L As System.Windows.Forms.TextBox
    Friend WithEvents btn_Modif As System.Windows.Forms.Button
    Friend WithEvents btn_Crea As System.Windows.Forms.Button
    Friend WithEvents btn_Ins_An As System.Windows.Forms.Button
    Friend WithEvents lbl_Log_Num As System.Windows.Forms.Label
    Friend WithEvents lbl_Num_Log As System.Windows.Forms.Label
    Friend WithEvents pcb_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pcb_2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Year As System.Windows.Forms.Label
    Friend WithEvents lbl_Anno As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Res As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Rtx As System.Windows.Forms.Label
    Friend WithEvents lbl_Pre As System.Windows.Forms.Label
    Friend WithEvents lbl_Pre_S As System.Windows.Forms.Label
    Friend WithEvents lbl_Chb As System.Windows.Forms.Label
    Private WithEvents lbl_Conf_E As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_Ema_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Ema_1 As System.Windows.Forms.TextBox

End Class
