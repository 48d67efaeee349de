<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Log_Modif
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Log_Modif))
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.btn_Sav = New System.Windows.Forms.Button()
        Me.btn_Del = New System.Windows.Forms.Button()
        Me.btn_Ann = New System.Windows.Forms.Button()
        Me.lbl_Cart_M = New System.Windows.Forms.Label()
        Me.lbl_05 = New System.Windows.Forms.Label()
        Me.lbl_03 = New System.Windows.Forms.Label()
        Me.chb_Cart = New System.Windows.Forms.CheckBox()
        Me.lbl_Prg = New System.Windows.Forms.Label()
        Me.lbl_Id_Log = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_Score_M = New System.Windows.Forms.Label()
        Me.lbl_Call_M = New System.Windows.Forms.Label()
        Me.lbl_Ope_M = New System.Windows.Forms.Label()
        Me.lbl_04 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Qso = New System.Windows.Forms.Label()
        Me.lbl_Num_Log = New System.Windows.Forms.Label()
        Me.lbl_N_Log = New System.Windows.Forms.Label()
        Me.lbl_01 = New System.Windows.Forms.Label()
        Me.lbl_Avv_Lm = New System.Windows.Forms.Label()
        Me.lbl_Tit_Mod_L = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_02 = New System.Windows.Forms.Label()
        Me.lbl_Anno = New System.Windows.Forms.Label()
        Me.btn_Empty = New System.Windows.Forms.Button()
        Me.lbl_Tip_Clas = New System.Windows.Forms.Label()
        Me.tim_Pul = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_07 = New System.Windows.Forms.Label()
        Me.lbl_06 = New System.Windows.Forms.Label()
        Me.lbl_Abb_M = New System.Windows.Forms.Label()
        Me.lbl_Inv = New System.Windows.Forms.Label()
        Me.lbl_Send_V = New System.Windows.Forms.Label()
        Me.btn_Cont = New System.Windows.Forms.Button()
        Me.chb_Check = New System.Windows.Forms.CheckBox()
        Me.lbl_Chl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_08 = New System.Windows.Forms.Label()
        Me.lbl_Use = New System.Windows.Forms.Label()
        Me.lbl_Azz = New System.Windows.Forms.Label()
        Me.lbl_OLd = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(470, 285)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 538
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = My.Resources.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(296, 285)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(54, 54)
        Me.btn_Clear.TabIndex = 537
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'btn_Sav
        '
        Me.btn_Sav.BackColor = System.Drawing.Color.White
        Me.btn_Sav.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav.Image = My.Resources.Resources.Save_01
        Me.btn_Sav.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav.Location = New System.Drawing.Point(176, 285)
        Me.btn_Sav.Name = "btn_Sav"
        Me.btn_Sav.Size = New System.Drawing.Size(54, 54)
        Me.btn_Sav.TabIndex = 536
        Me.btn_Sav.Text = "Save"
        Me.btn_Sav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav.UseVisualStyleBackColor = False
        '
        'btn_Del
        '
        Me.btn_Del.BackColor = System.Drawing.Color.White
        Me.btn_Del.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del.Image = My.Resources.Resources.delete_04
        Me.btn_Del.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Del.Location = New System.Drawing.Point(410, 285)
        Me.btn_Del.Name = "btn_Del"
        Me.btn_Del.Size = New System.Drawing.Size(54, 54)
        Me.btn_Del.TabIndex = 540
        Me.btn_Del.Text = "Delete"
        Me.btn_Del.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Del.UseVisualStyleBackColor = False
        '
        'btn_Ann
        '
        Me.btn_Ann.BackColor = System.Drawing.Color.White
        Me.btn_Ann.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ann.Image = My.Resources.Resources.Delete_32
        Me.btn_Ann.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Ann.Location = New System.Drawing.Point(355, 285)
        Me.btn_Ann.Name = "btn_Ann"
        Me.btn_Ann.Size = New System.Drawing.Size(54, 54)
        Me.btn_Ann.TabIndex = 541
        Me.btn_Ann.Text = "Annulla"
        Me.btn_Ann.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Ann.UseVisualStyleBackColor = False
        '
        'lbl_Cart_M
        '
        Me.lbl_Cart_M.BackColor = System.Drawing.Color.White
        Me.lbl_Cart_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cart_M.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cart_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cart_M.Location = New System.Drawing.Point(186, 219)
        Me.lbl_Cart_M.Name = "lbl_Cart_M"
        Me.lbl_Cart_M.Size = New System.Drawing.Size(26, 24)
        Me.lbl_Cart_M.TabIndex = 562
        Me.lbl_Cart_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_05
        '
        Me.lbl_05.AutoSize = True
        Me.lbl_05.BackColor = System.Drawing.Color.Transparent
        Me.lbl_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_05.Location = New System.Drawing.Point(6, 203)
        Me.lbl_05.Name = "lbl_05"
        Me.lbl_05.Size = New System.Drawing.Size(73, 13)
        Me.lbl_05.TabIndex = 561
        Me.lbl_05.Text = "Progressivo"
        '
        'lbl_03
        '
        Me.lbl_03.BackColor = System.Drawing.Color.Transparent
        Me.lbl_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_03.Location = New System.Drawing.Point(281, 159)
        Me.lbl_03.Name = "lbl_03"
        Me.lbl_03.Size = New System.Drawing.Size(177, 16)
        Me.lbl_03.TabIndex = 560
        Me.lbl_03.Text = "Tipo Classifica"
        Me.lbl_03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chb_Cart
        '
        Me.chb_Cart.AutoSize = True
        Me.chb_Cart.BackColor = System.Drawing.Color.Transparent
        Me.chb_Cart.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Cart.ForeColor = System.Drawing.Color.Red
        Me.chb_Cart.Location = New System.Drawing.Point(12, 257)
        Me.chb_Cart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chb_Cart.Name = "chb_Cart"
        Me.chb_Cart.Size = New System.Drawing.Size(181, 19)
        Me.chb_Cart.TabIndex = 559
        Me.chb_Cart.Text = "Log Differito o Cartaceo"
        Me.chb_Cart.UseVisualStyleBackColor = False
        '
        'lbl_Prg
        '
        Me.lbl_Prg.BackColor = System.Drawing.Color.White
        Me.lbl_Prg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Prg.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Prg.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Prg.Location = New System.Drawing.Point(12, 219)
        Me.lbl_Prg.Name = "lbl_Prg"
        Me.lbl_Prg.Size = New System.Drawing.Size(56, 24)
        Me.lbl_Prg.TabIndex = 558
        Me.lbl_Prg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Id_Log
        '
        Me.lbl_Id_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Id_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Id_Log.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id_Log.Location = New System.Drawing.Point(12, 130)
        Me.lbl_Id_Log.Name = "lbl_Id_Log"
        Me.lbl_Id_Log.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Id_Log.TabIndex = 556
        Me.lbl_Id_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(394, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 555
        Me.Label5.Text = "Score"
        '
        'lbl_Score_M
        '
        Me.lbl_Score_M.BackColor = System.Drawing.Color.White
        Me.lbl_Score_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Score_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Score_M.Location = New System.Drawing.Point(381, 132)
        Me.lbl_Score_M.Name = "lbl_Score_M"
        Me.lbl_Score_M.Size = New System.Drawing.Size(63, 22)
        Me.lbl_Score_M.TabIndex = 554
        Me.lbl_Score_M.Text = "0"
        Me.lbl_Score_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Call_M
        '
        Me.lbl_Call_M.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Call_M.Location = New System.Drawing.Point(12, 175)
        Me.lbl_Call_M.Name = "lbl_Call_M"
        Me.lbl_Call_M.Size = New System.Drawing.Size(103, 22)
        Me.lbl_Call_M.TabIndex = 553
        Me.lbl_Call_M.Text = "x"
        Me.lbl_Call_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ope_M
        '
        Me.lbl_Ope_M.BackColor = System.Drawing.Color.White
        Me.lbl_Ope_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ope_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ope_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ope_M.Location = New System.Drawing.Point(121, 175)
        Me.lbl_Ope_M.Name = "lbl_Ope_M"
        Me.lbl_Ope_M.Size = New System.Drawing.Size(153, 22)
        Me.lbl_Ope_M.TabIndex = 552
        Me.lbl_Ope_M.Text = "x"
        Me.lbl_Ope_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_04
        '
        Me.lbl_04.BackColor = System.Drawing.Color.Transparent
        Me.lbl_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_04.Location = New System.Drawing.Point(121, 159)
        Me.lbl_04.Name = "lbl_04"
        Me.lbl_04.Size = New System.Drawing.Size(153, 13)
        Me.lbl_04.TabIndex = 551
        Me.lbl_04.Text = "Oper."
        Me.lbl_04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 550
        Me.Label3.Text = "Call"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(471, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 549
        Me.Label2.Text = "Num. Log"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(339, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 548
        Me.Label1.Text = "Qso"
        '
        'lbl_Qso
        '
        Me.lbl_Qso.BackColor = System.Drawing.Color.White
        Me.lbl_Qso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Qso.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Qso.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Qso.Location = New System.Drawing.Point(336, 132)
        Me.lbl_Qso.Name = "lbl_Qso"
        Me.lbl_Qso.Size = New System.Drawing.Size(35, 22)
        Me.lbl_Qso.TabIndex = 547
        Me.lbl_Qso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Num_Log
        '
        Me.lbl_Num_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Num_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Num_Log.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Num_Log.Location = New System.Drawing.Point(471, 132)
        Me.lbl_Num_Log.Name = "lbl_Num_Log"
        Me.lbl_Num_Log.Size = New System.Drawing.Size(56, 22)
        Me.lbl_Num_Log.TabIndex = 546
        Me.lbl_Num_Log.Text = "0"
        Me.lbl_Num_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Log
        '
        Me.lbl_N_Log.BackColor = System.Drawing.Color.White
        Me.lbl_N_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_N_Log.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Log.Location = New System.Drawing.Point(87, 132)
        Me.lbl_N_Log.Name = "lbl_N_Log"
        Me.lbl_N_Log.Size = New System.Drawing.Size(243, 22)
        Me.lbl_N_Log.TabIndex = 545
        Me.lbl_N_Log.Text = "x"
        Me.lbl_N_Log.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_01
        '
        Me.lbl_01.BackColor = System.Drawing.Color.Transparent
        Me.lbl_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_01.Location = New System.Drawing.Point(87, 117)
        Me.lbl_01.Name = "lbl_01"
        Me.lbl_01.Size = New System.Drawing.Size(243, 15)
        Me.lbl_01.TabIndex = 542
        Me.lbl_01.Text = "Nome del Log"
        Me.lbl_01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Avv_Lm
        '
        Me.lbl_Avv_Lm.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_Lm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avv_Lm.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_Lm.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_Lm.Location = New System.Drawing.Point(12, 42)
        Me.lbl_Avv_Lm.Name = "lbl_Avv_Lm"
        Me.lbl_Avv_Lm.Size = New System.Drawing.Size(515, 71)
        Me.lbl_Avv_Lm.TabIndex = 544
        Me.lbl_Avv_Lm.Text = "Avvisi"
        Me.lbl_Avv_Lm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Tit_Mod_L
        '
        Me.lbl_Tit_Mod_L.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Mod_L.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Mod_L.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Mod_L.Location = New System.Drawing.Point(9, -2)
        Me.lbl_Tit_Mod_L.Name = "lbl_Tit_Mod_L"
        Me.lbl_Tit_Mod_L.Size = New System.Drawing.Size(515, 40)
        Me.lbl_Tit_Mod_L.TabIndex = 543
        Me.lbl_Tit_Mod_L.Text = "Modifiche Log"
        Me.lbl_Tit_Mod_L.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 565
        Me.Label9.Text = "Id Log"
        '
        'lbl_02
        '
        Me.lbl_02.AutoSize = True
        Me.lbl_02.BackColor = System.Drawing.Color.Transparent
        Me.lbl_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_02.Location = New System.Drawing.Point(484, 159)
        Me.lbl_02.Name = "lbl_02"
        Me.lbl_02.Size = New System.Drawing.Size(36, 13)
        Me.lbl_02.TabIndex = 567
        Me.lbl_02.Text = "Anno"
        '
        'lbl_Anno
        '
        Me.lbl_Anno.BackColor = System.Drawing.Color.White
        Me.lbl_Anno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Anno.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anno.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Anno.Location = New System.Drawing.Point(472, 173)
        Me.lbl_Anno.Name = "lbl_Anno"
        Me.lbl_Anno.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Anno.TabIndex = 566
        Me.lbl_Anno.Text = "0"
        Me.lbl_Anno.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Empty
        '
        Me.btn_Empty.BackColor = System.Drawing.Color.White
        Me.btn_Empty.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Empty.Image = My.Resources.Resources.Empty_01281
        Me.btn_Empty.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Empty.Location = New System.Drawing.Point(236, 285)
        Me.btn_Empty.Name = "btn_Empty"
        Me.btn_Empty.Size = New System.Drawing.Size(54, 54)
        Me.btn_Empty.TabIndex = 568
        Me.btn_Empty.Text = "Vuota"
        Me.btn_Empty.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Empty.UseVisualStyleBackColor = False
        '
        'lbl_Tip_Clas
        '
        Me.lbl_Tip_Clas.BackColor = System.Drawing.Color.White
        Me.lbl_Tip_Clas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Tip_Clas.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tip_Clas.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tip_Clas.Location = New System.Drawing.Point(281, 175)
        Me.lbl_Tip_Clas.Name = "lbl_Tip_Clas"
        Me.lbl_Tip_Clas.Size = New System.Drawing.Size(177, 22)
        Me.lbl_Tip_Clas.TabIndex = 569
        Me.lbl_Tip_Clas.Text = "x"
        Me.lbl_Tip_Clas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tim_Pul
        '
        Me.tim_Pul.Interval = 1000
        '
        'lbl_07
        '
        Me.lbl_07.AutoSize = True
        Me.lbl_07.BackColor = System.Drawing.Color.Transparent
        Me.lbl_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_07.Location = New System.Drawing.Point(172, 203)
        Me.lbl_07.Name = "lbl_07"
        Me.lbl_07.Size = New System.Drawing.Size(58, 13)
        Me.lbl_07.TabIndex = 570
        Me.lbl_07.Text = "Cartaceo"
        Me.lbl_07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_06
        '
        Me.lbl_06.BackColor = System.Drawing.Color.Transparent
        Me.lbl_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_06.Location = New System.Drawing.Point(80, 203)
        Me.lbl_06.Name = "lbl_06"
        Me.lbl_06.Size = New System.Drawing.Size(94, 13)
        Me.lbl_06.TabIndex = 573
        Me.lbl_06.Text = "Log Abbinato"
        Me.lbl_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Abb_M
        '
        Me.lbl_Abb_M.BackColor = System.Drawing.Color.White
        Me.lbl_Abb_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Abb_M.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abb_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Abb_M.Location = New System.Drawing.Point(108, 219)
        Me.lbl_Abb_M.Name = "lbl_Abb_M"
        Me.lbl_Abb_M.Size = New System.Drawing.Size(26, 24)
        Me.lbl_Abb_M.TabIndex = 572
        Me.lbl_Abb_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Inv
        '
        Me.lbl_Inv.AutoSize = True
        Me.lbl_Inv.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inv.ForeColor = System.Drawing.Color.Black
        Me.lbl_Inv.Location = New System.Drawing.Point(495, 203)
        Me.lbl_Inv.Name = "lbl_Inv"
        Me.lbl_Inv.Size = New System.Drawing.Size(25, 13)
        Me.lbl_Inv.TabIndex = 575
        Me.lbl_Inv.Text = "Inv"
        Me.lbl_Inv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Send_V
        '
        Me.lbl_Send_V.BackColor = System.Drawing.Color.White
        Me.lbl_Send_V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Send_V.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Send_V.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Send_V.Location = New System.Drawing.Point(494, 219)
        Me.lbl_Send_V.Name = "lbl_Send_V"
        Me.lbl_Send_V.Size = New System.Drawing.Size(33, 22)
        Me.lbl_Send_V.TabIndex = 574
        Me.lbl_Send_V.Text = "0"
        Me.lbl_Send_V.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Cont
        '
        Me.btn_Cont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cont.ForeColor = System.Drawing.Color.Red
        Me.btn_Cont.Location = New System.Drawing.Point(413, 219)
        Me.btn_Cont.Name = "btn_Cont"
        Me.btn_Cont.Size = New System.Drawing.Size(75, 23)
        Me.btn_Cont.TabIndex = 576
        Me.btn_Cont.Text = "Contatore"
        Me.btn_Cont.UseVisualStyleBackColor = True
        Me.btn_Cont.Visible = False
        '
        'chb_Check
        '
        Me.chb_Check.AutoSize = True
        Me.chb_Check.BackColor = System.Drawing.Color.Transparent
        Me.chb_Check.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Check.ForeColor = System.Drawing.Color.Red
        Me.chb_Check.Location = New System.Drawing.Point(433, 257)
        Me.chb_Check.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chb_Check.Name = "chb_Check"
        Me.chb_Check.Size = New System.Drawing.Size(94, 19)
        Me.chb_Check.TabIndex = 577
        Me.chb_Check.Text = "Check Log"
        Me.chb_Check.UseVisualStyleBackColor = False
        '
        'lbl_Chl
        '
        Me.lbl_Chl.BackColor = System.Drawing.Color.White
        Me.lbl_Chl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Chl.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Chl.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Chl.Location = New System.Drawing.Point(274, 219)
        Me.lbl_Chl.Name = "lbl_Chl"
        Me.lbl_Chl.Size = New System.Drawing.Size(26, 24)
        Me.lbl_Chl.TabIndex = 579
        Me.lbl_Chl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(254, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 580
        Me.Label6.Text = "Check Log"
        '
        'lbl_08
        '
        Me.lbl_08.AutoSize = True
        Me.lbl_08.BackColor = System.Drawing.Color.Transparent
        Me.lbl_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_08.Location = New System.Drawing.Point(327, 203)
        Me.lbl_08.Name = "lbl_08"
        Me.lbl_08.Size = New System.Drawing.Size(68, 13)
        Me.lbl_08.TabIndex = 582
        Me.lbl_08.Text = "Log in Uso"
        Me.lbl_08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Use
        '
        Me.lbl_Use.BackColor = System.Drawing.Color.White
        Me.lbl_Use.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Use.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Use.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Use.Location = New System.Drawing.Point(345, 219)
        Me.lbl_Use.Name = "lbl_Use"
        Me.lbl_Use.Size = New System.Drawing.Size(26, 24)
        Me.lbl_Use.TabIndex = 581
        Me.lbl_Use.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Azz
        '
        Me.lbl_Azz.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Azz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Azz.ForeColor = System.Drawing.Color.Black
        Me.lbl_Azz.Location = New System.Drawing.Point(417, 203)
        Me.lbl_Azz.Name = "lbl_Azz"
        Me.lbl_Azz.Size = New System.Drawing.Size(68, 13)
        Me.lbl_Azz.TabIndex = 583
        Me.lbl_Azz.Text = "Azzera"
        Me.lbl_Azz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Azz.Visible = False
        '
        'lbl_OLd
        '
        Me.lbl_OLd.BackColor = System.Drawing.Color.White
        Me.lbl_OLd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_OLd.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_OLd.ForeColor = System.Drawing.Color.Blue
        Me.lbl_OLd.Location = New System.Drawing.Point(22, 315)
        Me.lbl_OLd.Name = "lbl_OLd"
        Me.lbl_OLd.Size = New System.Drawing.Size(24, 24)
        Me.lbl_OLd.TabIndex = 571
        Me.lbl_OLd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_OLd.Visible = False
        '
        'frm_Log_Modif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 345)
        Me.Controls.Add(Me.lbl_Azz)
        Me.Controls.Add(Me.lbl_08)
        Me.Controls.Add(Me.lbl_Use)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Chl)
        Me.Controls.Add(Me.chb_Check)
        Me.Controls.Add(Me.btn_Cont)
        Me.Controls.Add(Me.lbl_Inv)
        Me.Controls.Add(Me.lbl_Send_V)
        Me.Controls.Add(Me.lbl_06)
        Me.Controls.Add(Me.lbl_Abb_M)
        Me.Controls.Add(Me.lbl_OLd)
        Me.Controls.Add(Me.lbl_07)
        Me.Controls.Add(Me.lbl_Tip_Clas)
        Me.Controls.Add(Me.btn_Empty)
        Me.Controls.Add(Me.lbl_02)
        Me.Controls.Add(Me.lbl_Anno)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbl_Cart_M)
        Me.Controls.Add(Me.lbl_05)
        Me.Controls.Add(Me.lbl_03)
        Me.Controls.Add(Me.chb_Cart)
        Me.Controls.Add(Me.lbl_Prg)
        Me.Controls.Add(Me.lbl_Id_Log)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_Score_M)
        Me.Controls.Add(Me.lbl_Call_M)
        Me.Controls.Add(Me.lbl_Ope_M)
        Me.Controls.Add(Me.lbl_04)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_Qso)
        Me.Controls.Add(Me.lbl_Num_Log)
        Me.Controls.Add(Me.lbl_N_Log)
        Me.Controls.Add(Me.lbl_01)
        Me.Controls.Add(Me.lbl_Avv_Lm)
        Me.Controls.Add(Me.lbl_Tit_Mod_L)
        Me.Controls.Add(Me.btn_Del)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Sav)
        Me.Controls.Add(Me.btn_Ann)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Log_Modif"
        Me.Text = "frm_Log_Modif"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents btn_Sav As System.Windows.Forms.Button
    Friend WithEvents btn_Del As System.Windows.Forms.Button
    Friend WithEvents btn_Ann As System.Windows.Forms.Button
    Friend WithEvents lbl_Cart_M As System.Windows.Forms.Label
    Friend WithEvents lbl_05 As System.Windows.Forms.Label
    Friend WithEvents lbl_03 As System.Windows.Forms.Label
    Friend WithEvents chb_Cart As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Prg As System.Windows.Forms.Label
    Friend WithEvents lbl_Id_Log As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Ope_M As System.Windows.Forms.Label
    Friend WithEvents lbl_04 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Qso As System.Windows.Forms.Label
    Friend WithEvents lbl_Num_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_Avv_Lm As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_Mod_L As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_02 As System.Windows.Forms.Label
    Friend WithEvents lbl_Anno As System.Windows.Forms.Label
    Friend WithEvents btn_Empty As System.Windows.Forms.Button
    Friend WithEvents lbl_Tip_Clas As System.Windows.Forms.Label
    Friend WithEvents tim_Pul As System.Windows.Forms.Timer
    Friend WithEvents lbl_07 As System.Windows.Forms.Label
    Friend WithEvents lbl_06 As System.Windows.Forms.Label
    Friend WithEvents lbl_Abb_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Inv As System.Windows.Forms.Label
    Friend WithEvents lbl_Send_V As System.Windows.Forms.Label
    Friend WithEvents btn_Cont As System.Windows.Forms.Button
    Friend WithEvents chb_Check As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Chl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_08 As System.Windows.Forms.Label
    Friend WithEvents lbl_Use As System.Windows.Forms.Label
    Friend WithEvents lbl_Azz As System.Windows.Forms.Label
    Friend WithEvents lbl_OLd As System.Windows.Forms.Label
End Class
