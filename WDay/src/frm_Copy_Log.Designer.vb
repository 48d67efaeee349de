<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Copy_Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Copy_Log))
        Me.btn_Copy = New System.Windows.Forms.Button
        Me.btn_Uscit = New System.Windows.Forms.Button
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.lbl_Tit_Co = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.rtf_Avvi = New System.Windows.Forms.RichTextBox
        Me.lbl_Ope = New System.Windows.Forms.Label
        Me.lbl_Oper_New = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_Gen = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.chb_Cart = New System.Windows.Forms.CheckBox
        Me.lbl_Num_Rec = New System.Windows.Forms.Label
        Me.lbl_Year_C = New System.Windows.Forms.Label
        Me.btn_Mod_C = New System.Windows.Forms.Button
        Me.btn_CLea_C = New System.Windows.Forms.Button
        Me.pan_Cambia = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt_Club = New System.Windows.Forms.TextBox
        Me.txt_Pref = New System.Windows.Forms.TextBox
        Me.btn_Find = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_Uni = New System.Windows.Forms.TextBox
        Me.lbl_Call_C = New System.Windows.Forms.Label
        Me.lbl_Name_Old = New System.Windows.Forms.Label
        Me.lbl_Name_New = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_Id_C = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_Avvi = New System.Windows.Forms.Label
        Me.pan_Cambia.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Copy
        '
        Me.btn_Copy.BackColor = System.Drawing.Color.White
        Me.btn_Copy.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Copy.Image = My.Resources.Save_02
        Me.btn_Copy.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Copy.Location = New System.Drawing.Point(335, 252)
        Me.btn_Copy.Name = "btn_Copy"
        Me.btn_Copy.Size = New System.Drawing.Size(54, 54)
        Me.btn_Copy.TabIndex = 572
        Me.btn_Copy.Text = "Copia"
        Me.btn_Copy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Copy.UseVisualStyleBackColor = False
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(455, 252)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 571
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = My.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(395, 252)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(54, 54)
        Me.btn_Clear.TabIndex = 570
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'lbl_Tit_Co
        '
        Me.lbl_Tit_Co.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Co.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Co.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Co.Location = New System.Drawing.Point(12, -4)
        Me.lbl_Tit_Co.Name = "lbl_Tit_Co"
        Me.lbl_Tit_Co.Size = New System.Drawing.Size(497, 37)
        Me.lbl_Tit_Co.TabIndex = 573
        Me.lbl_Tit_Co.Text = "Crea Copia Log"
        Me.lbl_Tit_Co.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(19, 138)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(490, 10)
        Me.ProgressBar1.TabIndex = 575
        '
        'rtf_Avvi
        '
        Me.rtf_Avvi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtf_Avvi.Location = New System.Drawing.Point(269, 40)
        Me.rtf_Avvi.Name = "rtf_Avvi"
        Me.rtf_Avvi.Size = New System.Drawing.Size(238, 92)
        Me.rtf_Avvi.TabIndex = 576
        Me.rtf_Avvi.Text = ""
        '
        'lbl_Ope
        '
        Me.lbl_Ope.BackColor = System.Drawing.Color.White
        Me.lbl_Ope.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope.Location = New System.Drawing.Point(174, 169)
        Me.lbl_Ope.Name = "lbl_Ope"
        Me.lbl_Ope.Size = New System.Drawing.Size(166, 20)
        Me.lbl_Ope.TabIndex = 586
        Me.lbl_Ope.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Oper_New
        '
        Me.lbl_Oper_New.AutoSize = True
        Me.lbl_Oper_New.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Oper_New.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Oper_New.Location = New System.Drawing.Point(231, 150)
        Me.lbl_Oper_New.Name = "lbl_Oper_New"
        Me.lbl_Oper_New.Size = New System.Drawing.Size(54, 16)
        Me.lbl_Oper_New.TabIndex = 585
        Me.lbl_Oper_New.Text = "Operatore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 16)
        Me.Label2.TabIndex = 587
        Me.Label2.Text = "Clall"
        '
        'lbl_Gen
        '
        Me.lbl_Gen.BackColor = System.Drawing.Color.White
        Me.lbl_Gen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Gen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Gen.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Gen.Location = New System.Drawing.Point(352, 166)
        Me.lbl_Gen.Name = "lbl_Gen"
        Me.lbl_Gen.Size = New System.Drawing.Size(19, 21)
        Me.lbl_Gen.TabIndex = 588
        Me.lbl_Gen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(343, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 16)
        Me.Label9.TabIndex = 589
        Me.Label9.Text = "L H"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chb_Cart
        '
        Me.chb_Cart.BackColor = System.Drawing.Color.White
        Me.chb_Cart.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Cart.Location = New System.Drawing.Point(19, 239)
        Me.chb_Cart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chb_Cart.Name = "chb_Cart"
        Me.chb_Cart.Size = New System.Drawing.Size(172, 18)
        Me.chb_Cart.TabIndex = 590
        Me.chb_Cart.Text = "Log Differito o Cartaceo"
        Me.chb_Cart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chb_Cart.UseVisualStyleBackColor = False
        '
        'lbl_Num_Rec
        '
        Me.lbl_Num_Rec.BackColor = System.Drawing.Color.White
        Me.lbl_Num_Rec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Num_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_Rec.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Num_Rec.Location = New System.Drawing.Point(466, 167)
        Me.lbl_Num_Rec.Name = "lbl_Num_Rec"
        Me.lbl_Num_Rec.Size = New System.Drawing.Size(43, 20)
        Me.lbl_Num_Rec.TabIndex = 592
        Me.lbl_Num_Rec.Text = "0"
        Me.lbl_Num_Rec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Year_C
        '
        Me.lbl_Year_C.BackColor = System.Drawing.Color.White
        Me.lbl_Year_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Year_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year_C.Location = New System.Drawing.Point(383, 167)
        Me.lbl_Year_C.Name = "lbl_Year_C"
        Me.lbl_Year_C.Size = New System.Drawing.Size(66, 20)
        Me.lbl_Year_C.TabIndex = 591
        '
        'btn_Mod_C
        '
        Me.btn_Mod_C.BackColor = System.Drawing.Color.White
        Me.btn_Mod_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod_C.Location = New System.Drawing.Point(133, 167)
        Me.btn_Mod_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Mod_C.Name = "btn_Mod_C"
        Me.btn_Mod_C.Size = New System.Drawing.Size(28, 25)
        Me.btn_Mod_C.TabIndex = 593
        Me.btn_Mod_C.Text = "M"
        Me.btn_Mod_C.UseVisualStyleBackColor = False
        '
        'btn_CLea_C
        '
        Me.btn_CLea_C.BackColor = System.Drawing.Color.Yellow
        Me.btn_CLea_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CLea_C.Location = New System.Drawing.Point(133, 166)
        Me.btn_CLea_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_CLea_C.Name = "btn_CLea_C"
        Me.btn_CLea_C.Size = New System.Drawing.Size(28, 25)
        Me.btn_CLea_C.TabIndex = 594
        Me.btn_CLea_C.Text = "C"
        Me.btn_CLea_C.UseVisualStyleBackColor = False
        Me.btn_CLea_C.Visible = False
        '
        'pan_Cambia
        '
        Me.pan_Cambia.BackColor = System.Drawing.Color.Transparent
        Me.pan_Cambia.Controls.Add(Me.Label12)
        Me.pan_Cambia.Controls.Add(Me.Label11)
        Me.pan_Cambia.Controls.Add(Me.txt_Club)
        Me.pan_Cambia.Controls.Add(Me.txt_Pref)
        Me.pan_Cambia.Controls.Add(Me.btn_Find)
        Me.pan_Cambia.Controls.Add(Me.Label1)
        Me.pan_Cambia.Controls.Add(Me.txt_Uni)
        Me.pan_Cambia.Location = New System.Drawing.Point(-3, 261)
        Me.pan_Cambia.Name = "pan_Cambia"
        Me.pan_Cambia.Size = New System.Drawing.Size(241, 45)
        Me.pan_Cambia.TabIndex = 595
        Me.pan_Cambia.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(92, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 16)
        Me.Label12.TabIndex = 591
        Me.Label12.Text = "Club"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(150, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 16)
        Me.Label11.TabIndex = 590
        Me.Label11.Text = "Unit"
        '
        'txt_Club
        '
        Me.txt_Club.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Club.ForeColor = System.Drawing.Color.Blue
        Me.txt_Club.Location = New System.Drawing.Point(82, 20)
        Me.txt_Club.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Club.Name = "txt_Club"
        Me.txt_Club.Size = New System.Drawing.Size(55, 21)
        Me.txt_Club.TabIndex = 586
        Me.txt_Club.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Pref
        '
        Me.txt_Pref.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pref.ForeColor = System.Drawing.Color.Blue
        Me.txt_Pref.Location = New System.Drawing.Point(23, 20)
        Me.txt_Pref.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Pref.Name = "txt_Pref"
        Me.txt_Pref.Size = New System.Drawing.Size(58, 21)
        Me.txt_Pref.TabIndex = 585
        Me.txt_Pref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Find
        '
        Me.btn_Find.BackColor = System.Drawing.Color.White
        Me.btn_Find.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find.Image = My.Resources.Find_04
        Me.btn_Find.Location = New System.Drawing.Point(199, 10)
        Me.btn_Find.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Find.Name = "btn_Find"
        Me.btn_Find.Size = New System.Drawing.Size(28, 34)
        Me.btn_Find.TabIndex = 588
        Me.btn_Find.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 589
        Me.Label1.Text = "Prefix"
        '
        'txt_Uni
        '
        Me.txt_Uni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uni.ForeColor = System.Drawing.Color.Blue
        Me.txt_Uni.Location = New System.Drawing.Point(138, 20)
        Me.txt_Uni.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Uni.Name = "txt_Uni"
        Me.txt_Uni.Size = New System.Drawing.Size(53, 21)
        Me.txt_Uni.TabIndex = 587
        Me.txt_Uni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Call_C
        '
        Me.lbl_Call_C.BackColor = System.Drawing.Color.White
        Me.lbl_Call_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_C.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Call_C.Location = New System.Drawing.Point(19, 169)
        Me.lbl_Call_C.Name = "lbl_Call_C"
        Me.lbl_Call_C.Size = New System.Drawing.Size(111, 20)
        Me.lbl_Call_C.TabIndex = 596
        Me.lbl_Call_C.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Name_Old
        '
        Me.lbl_Name_Old.BackColor = System.Drawing.Color.White
        Me.lbl_Name_Old.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Name_Old.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Name_Old.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Name_Old.Location = New System.Drawing.Point(19, 209)
        Me.lbl_Name_Old.Name = "lbl_Name_Old"
        Me.lbl_Name_Old.Size = New System.Drawing.Size(220, 22)
        Me.lbl_Name_Old.TabIndex = 597
        Me.lbl_Name_Old.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Name_New
        '
        Me.lbl_Name_New.BackColor = System.Drawing.Color.White
        Me.lbl_Name_New.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Name_New.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Name_New.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Name_New.Location = New System.Drawing.Point(287, 209)
        Me.lbl_Name_New.Name = "lbl_Name_New"
        Me.lbl_Name_New.Size = New System.Drawing.Size(220, 22)
        Me.lbl_Name_New.TabIndex = 598
        Me.lbl_Name_New.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(107, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 599
        Me.Label6.Text = "Old Log"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(380, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 16)
        Me.Label7.TabIndex = 600
        Me.Label7.Text = "New Log"
        '
        'lbl_Id_C
        '
        Me.lbl_Id_C.BackColor = System.Drawing.Color.White
        Me.lbl_Id_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Id_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_C.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id_C.Location = New System.Drawing.Point(244, 208)
        Me.lbl_Id_C.Name = "lbl_Id_C"
        Me.lbl_Id_C.Size = New System.Drawing.Size(37, 22)
        Me.lbl_Id_C.TabIndex = 601
        Me.lbl_Id_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(256, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 602
        Me.Label8.Text = "Id"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(401, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 603
        Me.Label3.Text = "Anno"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(466, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 15)
        Me.Label4.TabIndex = 604
        Me.Label4.Text = "Record"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Avvi
        '
        Me.lbl_Avvi.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi.Location = New System.Drawing.Point(20, 40)
        Me.lbl_Avvi.Name = "lbl_Avvi"
        Me.lbl_Avvi.Size = New System.Drawing.Size(238, 92)
        Me.lbl_Avvi.TabIndex = 605
        Me.lbl_Avvi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_Copy_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(521, 310)
        Me.Controls.Add(Me.lbl_Avvi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_Id_C)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Name_New)
        Me.Controls.Add(Me.lbl_Name_Old)
        Me.Controls.Add(Me.lbl_Call_C)
        Me.Controls.Add(Me.pan_Cambia)
        Me.Controls.Add(Me.lbl_Num_Rec)
        Me.Controls.Add(Me.lbl_Year_C)
        Me.Controls.Add(Me.chb_Cart)
        Me.Controls.Add(Me.lbl_Gen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Ope)
        Me.Controls.Add(Me.lbl_Oper_New)
        Me.Controls.Add(Me.rtf_Avvi)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lbl_Tit_Co)
        Me.Controls.Add(Me.btn_Copy)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Mod_C)
        Me.Controls.Add(Me.btn_CLea_C)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Copy_Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Copia Log"
        Me.pan_Cambia.ResumeLayout(False)
        Me.pan_Cambia.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Copy As System.Windows.Forms.Button
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents lbl_Tit_Co As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents rtf_Avvi As System.Windows.Forms.RichTextBox
    Friend WithEvents lbl_Ope As System.Windows.Forms.Label
    Friend WithEvents lbl_Oper_New As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Gen As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chb_Cart As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Num_Rec As System.Windows.Forms.Label
    Friend WithEvents lbl_Year_C As System.Windows.Forms.Label
    Friend WithEvents btn_Mod_C As System.Windows.Forms.Button
    Friend WithEvents btn_CLea_C As System.Windows.Forms.Button
    Friend WithEvents pan_Cambia As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_Club As System.Windows.Forms.TextBox
    Friend WithEvents txt_Pref As System.Windows.Forms.TextBox
    Friend WithEvents btn_Find As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Uni As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Call_C As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_Old As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_New As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Id_C As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Avvi As System.Windows.Forms.Label
End Class
