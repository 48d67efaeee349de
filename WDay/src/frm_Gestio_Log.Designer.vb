<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Gestio_Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Gestio_Log))
        Me.lbl_Tip_Clas = New System.Windows.Forms.Label()
        Me.btn_Sel = New System.Windows.Forms.Button()
        Me.lbl_Avv = New System.Windows.Forms.Label()
        Me.lbl_Cal = New System.Windows.Forms.Label()
        Me.lbl_Num_L = New System.Windows.Forms.Label()
        Me.lbl_N_Log = New System.Windows.Forms.Label()
        Me.lbl_Titol = New System.Windows.Forms.Label()
        Me.dgv_Log = New System.Windows.Forms.DataGridView()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.btn_empty = New System.Windows.Forms.Button()
        Me.btn_Mod = New System.Windows.Forms.Button()
        Me.btn_Copy = New System.Windows.Forms.Button()
        Me.lbl_Cart = New System.Windows.Forms.Label()
        Me.lbl_01 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_03 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_02 = New System.Windows.Forms.Label()
        Me.lbl_Id_Log = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_In = New System.Windows.Forms.Label()
        Me.lbl_I = New System.Windows.Forms.Label()
        Me.lbl_Nu = New System.Windows.Forms.Label()
        Me.lbl_N = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tss_Verde = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_V_Desc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Sp2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Giallo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_G_Desc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Sp4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Cyain = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_C_Desc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Sp6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_Pink = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tss_P_Desc = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.dgv_Log, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_Tip_Clas
        '
        Me.lbl_Tip_Clas.BackColor = System.Drawing.Color.White
        Me.lbl_Tip_Clas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Tip_Clas.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tip_Clas.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tip_Clas.Location = New System.Drawing.Point(264, 236)
        Me.lbl_Tip_Clas.Name = "lbl_Tip_Clas"
        Me.lbl_Tip_Clas.Size = New System.Drawing.Size(154, 23)
        Me.lbl_Tip_Clas.TabIndex = 81
        Me.lbl_Tip_Clas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Sel
        '
        Me.btn_Sel.BackColor = System.Drawing.Color.White
        Me.btn_Sel.Enabled = False
        Me.btn_Sel.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sel.Image = My.Resources.Resources.Spunt_02
        Me.btn_Sel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sel.Location = New System.Drawing.Point(352, 265)
        Me.btn_Sel.Name = "btn_Sel"
        Me.btn_Sel.Size = New System.Drawing.Size(54, 54)
        Me.btn_Sel.TabIndex = 80
        Me.btn_Sel.Text = "Select"
        Me.btn_Sel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sel.UseVisualStyleBackColor = False
        '
        'lbl_Avv
        '
        Me.lbl_Avv.BackColor = System.Drawing.Color.White
        Me.lbl_Avv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avv.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv.Location = New System.Drawing.Point(11, 153)
        Me.lbl_Avv.Name = "lbl_Avv"
        Me.lbl_Avv.Size = New System.Drawing.Size(563, 62)
        Me.lbl_Avv.TabIndex = 73
        Me.lbl_Avv.Text = "Avvisi"
        Me.lbl_Avv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Avv.Visible = False
        '
        'lbl_Cal
        '
        Me.lbl_Cal.BackColor = System.Drawing.Color.White
        Me.lbl_Cal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cal.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cal.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cal.Location = New System.Drawing.Point(189, 236)
        Me.lbl_Cal.Name = "lbl_Cal"
        Me.lbl_Cal.Size = New System.Drawing.Size(70, 23)
        Me.lbl_Cal.TabIndex = 72
        Me.lbl_Cal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Num_L
        '
        Me.lbl_Num_L.BackColor = System.Drawing.Color.White
        Me.lbl_Num_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Num_L.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_L.ForeColor = System.Drawing.Color.Red
        Me.lbl_Num_L.Location = New System.Drawing.Point(11, 236)
        Me.lbl_Num_L.Name = "lbl_Num_L"
        Me.lbl_Num_L.Size = New System.Drawing.Size(25, 23)
        Me.lbl_Num_L.TabIndex = 71
        Me.lbl_Num_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Log
        '
        Me.lbl_N_Log.BackColor = System.Drawing.Color.White
        Me.lbl_N_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_N_Log.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Log.Location = New System.Drawing.Point(38, 236)
        Me.lbl_N_Log.Name = "lbl_N_Log"
        Me.lbl_N_Log.Size = New System.Drawing.Size(145, 23)
        Me.lbl_N_Log.TabIndex = 70
        Me.lbl_N_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Titol
        '
        Me.lbl_Titol.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Titol.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Titol.ForeColor = System.Drawing.Color.Red
        Me.lbl_Titol.Location = New System.Drawing.Point(11, 1)
        Me.lbl_Titol.Name = "lbl_Titol"
        Me.lbl_Titol.Size = New System.Drawing.Size(563, 47)
        Me.lbl_Titol.TabIndex = 68
        Me.lbl_Titol.Text = "Gestione_Log"
        Me.lbl_Titol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgv_Log
        '
        Me.dgv_Log.AllowUserToAddRows = False
        Me.dgv_Log.AllowUserToDeleteRows = False
        Me.dgv_Log.AllowUserToResizeColumns = False
        Me.dgv_Log.AllowUserToResizeRows = False
        Me.dgv_Log.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Log.Location = New System.Drawing.Point(11, 51)
        Me.dgv_Log.MultiSelect = False
        Me.dgv_Log.Name = "dgv_Log"
        Me.dgv_Log.ReadOnly = True
        Me.dgv_Log.RowHeadersWidth = 25
        Me.dgv_Log.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Log.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Log.Size = New System.Drawing.Size(563, 164)
        Me.dgv_Log.TabIndex = 67
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(522, 265)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 66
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
        Me.btn_Clear.Location = New System.Drawing.Point(408, 265)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(54, 54)
        Me.btn_Clear.TabIndex = 65
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'btn_empty
        '
        Me.btn_empty.BackColor = System.Drawing.Color.White
        Me.btn_empty.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_empty.Image = My.Resources.Resources.Empty_0128
        Me.btn_empty.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_empty.Location = New System.Drawing.Point(464, 265)
        Me.btn_empty.Name = "btn_empty"
        Me.btn_empty.Size = New System.Drawing.Size(54, 54)
        Me.btn_empty.TabIndex = 82
        Me.btn_empty.Text = "Vuota"
        Me.btn_empty.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_empty.UseVisualStyleBackColor = False
        Me.btn_empty.Visible = False
        '
        'btn_Copy
        '
        Me.btn_Copy.BackColor = System.Drawing.Color.White
        Me.btn_Copy.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Copy.Location = New System.Drawing.Point(296, 265)
        Me.btn_Copy.Name = "btn_Copy"
        Me.btn_Copy.Size = New System.Drawing.Size(54, 54)
        Me.btn_Copy.Text = "Copy"
        Me.btn_Copy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Copy.UseVisualStyleBackColor = False
        '
        'btn_Mod
        '
        Me.btn_Mod.BackColor = System.Drawing.Color.White
        Me.btn_Mod.Enabled = False
        Me.btn_Mod.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod.Image = My.Resources.Resources.Scrivi_02
        Me.btn_Mod.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Mod.Location = New System.Drawing.Point(464, 265)
        Me.btn_Mod.Name = "btn_Mod"
        Me.btn_Mod.Size = New System.Drawing.Size(54, 54)
        Me.btn_Mod.TabIndex = 69
        Me.btn_Mod.Text = "Modif."
        Me.btn_Mod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Mod.UseVisualStyleBackColor = False
        '
        'lbl_Cart
        '
        Me.lbl_Cart.BackColor = System.Drawing.Color.White
        Me.lbl_Cart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cart.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cart.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cart.Location = New System.Drawing.Point(451, 236)
        Me.lbl_Cart.Name = "lbl_Cart"
        Me.lbl_Cart.Size = New System.Drawing.Size(123, 23)
        Me.lbl_Cart.TabIndex = 83
        Me.lbl_Cart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_01
        '
        Me.lbl_01.BackColor = System.Drawing.Color.Transparent
        Me.lbl_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_01.Location = New System.Drawing.Point(38, 221)
        Me.lbl_01.Name = "lbl_01"
        Me.lbl_01.Size = New System.Drawing.Size(143, 15)
        Me.lbl_01.TabIndex = 543
        Me.lbl_01.Text = "Nome del Log"
        Me.lbl_01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(212, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 551
        Me.Label3.Text = "Call"
        '
        'lbl_03
        '
        Me.lbl_03.BackColor = System.Drawing.Color.Transparent
        Me.lbl_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_03.Location = New System.Drawing.Point(452, 221)
        Me.lbl_03.Name = "lbl_03"
        Me.lbl_03.Size = New System.Drawing.Size(122, 15)
        Me.lbl_03.TabIndex = 561
        Me.lbl_03.Text = "Tipo Log"
        Me.lbl_03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 562
        Me.Label5.Text = "n L."
        '
        'lbl_02
        '
        Me.lbl_02.BackColor = System.Drawing.Color.Transparent
        Me.lbl_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_02.Location = New System.Drawing.Point(264, 221)
        Me.lbl_02.Name = "lbl_02"
        Me.lbl_02.Size = New System.Drawing.Size(151, 13)
        Me.lbl_02.TabIndex = 563
        Me.lbl_02.Text = "Tipo Class."
        Me.lbl_02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Id_Log
        '
        Me.lbl_Id_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Id_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Id_Log.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_Log.ForeColor = System.Drawing.Color.Red
        Me.lbl_Id_Log.Location = New System.Drawing.Point(421, 236)
        Me.lbl_Id_Log.Name = "lbl_Id_Log"
        Me.lbl_Id_Log.Size = New System.Drawing.Size(25, 23)
        Me.lbl_Id_Log.TabIndex = 567
        Me.lbl_Id_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(426, 221)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 13)
        Me.Label10.TabIndex = 568
        Me.Label10.Text = "Id"
        '
        'lbl_In
        '
        Me.lbl_In.AutoSize = True
        Me.lbl_In.BackColor = System.Drawing.Color.Transparent
        Me.lbl_In.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_In.Location = New System.Drawing.Point(2, 265)
        Me.lbl_In.Name = "lbl_In"
        Me.lbl_In.Size = New System.Drawing.Size(44, 15)
        Me.lbl_In.TabIndex = 571
        Me.lbl_In.Text = "Inviato"
        '
        'lbl_I
        '
        Me.lbl_I.BackColor = System.Drawing.Color.White
        Me.lbl_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_I.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I.ForeColor = System.Drawing.Color.Black
        Me.lbl_I.Location = New System.Drawing.Point(11, 282)
        Me.lbl_I.Name = "lbl_I"
        Me.lbl_I.Size = New System.Drawing.Size(23, 23)
        Me.lbl_I.TabIndex = 570
        Me.lbl_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Nu
        '
        Me.lbl_Nu.AutoSize = True
        Me.lbl_Nu.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Nu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nu.Location = New System.Drawing.Point(58, 265)
        Me.lbl_Nu.Name = "lbl_Nu"
        Me.lbl_Nu.Size = New System.Drawing.Size(52, 15)
        Me.lbl_Nu.TabIndex = 573
        Me.lbl_Nu.Text = "Numero"
        '
        'lbl_N
        '
        Me.lbl_N.BackColor = System.Drawing.Color.White
        Me.lbl_N.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_N.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N.ForeColor = System.Drawing.Color.Black
        Me.lbl_N.Location = New System.Drawing.Point(72, 282)
        Me.lbl_N.Name = "lbl_N"
        Me.lbl_N.Size = New System.Drawing.Size(23, 23)
        Me.lbl_N.TabIndex = 572
        Me.lbl_N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tss_Verde, Me.tss_V_Desc, Me.tss_Sp2, Me.tss_Giallo, Me.tss_G_Desc, Me.tss_Sp4, Me.tss_Cyain, Me.tss_C_Desc, Me.tss_Sp6, Me.tss_Pink, Me.tss_P_Desc})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 323)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(588, 22)
        Me.StatusStrip1.TabIndex = 574
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tss_Verde
        '
        Me.tss_Verde.AutoSize = False
        Me.tss_Verde.BackColor = System.Drawing.Color.Lime
        Me.tss_Verde.Name = "tss_Verde"
        Me.tss_Verde.Size = New System.Drawing.Size(17, 17)
        Me.tss_Verde.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tss_V_Desc
        '
        Me.tss_V_Desc.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tss_V_Desc.Name = "tss_V_Desc"
        Me.tss_V_Desc.Size = New System.Drawing.Size(131, 17)
        Me.tss_V_Desc.Text = "Log Attualmente in uso"
        Me.tss_V_Desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tss_Sp2
        '
        Me.tss_Sp2.AutoSize = False
        Me.tss_Sp2.Name = "tss_Sp2"
        Me.tss_Sp2.Size = New System.Drawing.Size(10, 17)
        '
        'tss_Giallo
        '
        Me.tss_Giallo.AutoSize = False
        Me.tss_Giallo.BackColor = System.Drawing.Color.Yellow
        Me.tss_Giallo.Name = "tss_Giallo"
        Me.tss_Giallo.Size = New System.Drawing.Size(17, 17)
        '
        'tss_G_Desc
        '
        Me.tss_G_Desc.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tss_G_Desc.Name = "tss_G_Desc"
        Me.tss_G_Desc.Size = New System.Drawing.Size(118, 17)
        Me.tss_G_Desc.Spring = True
        Me.tss_G_Desc.Text = "Log Annullato"
        Me.tss_G_Desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tss_Sp4
        '
        Me.tss_Sp4.AutoSize = False
        Me.tss_Sp4.Name = "tss_Sp4"
        Me.tss_Sp4.Size = New System.Drawing.Size(10, 17)
        '
        'tss_Cyain
        '
        Me.tss_Cyain.AutoSize = False
        Me.tss_Cyain.BackColor = System.Drawing.Color.Cyan
        Me.tss_Cyain.Name = "tss_Cyain"
        Me.tss_Cyain.Size = New System.Drawing.Size(17, 17)
        '
        'tss_C_Desc
        '
        Me.tss_C_Desc.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tss_C_Desc.Name = "tss_C_Desc"
        Me.tss_C_Desc.Size = New System.Drawing.Size(118, 17)
        Me.tss_C_Desc.Spring = True
        Me.tss_C_Desc.Text = "Log Abbinato"
        Me.tss_C_Desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tss_Sp6
        '
        Me.tss_Sp6.Name = "tss_Sp6"
        Me.tss_Sp6.Size = New System.Drawing.Size(0, 17)
        '
        'tss_Pink
        '
        Me.tss_Pink.AutoSize = False
        Me.tss_Pink.BackColor = System.Drawing.Color.HotPink
        Me.tss_Pink.Name = "tss_Pink"
        Me.tss_Pink.Size = New System.Drawing.Size(17, 17)
        '
        'tss_P_Desc
        '
        Me.tss_P_Desc.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tss_P_Desc.Name = "tss_P_Desc"
        Me.tss_P_Desc.Size = New System.Drawing.Size(118, 17)
        Me.tss_P_Desc.Spring = True
        Me.tss_P_Desc.Text = "Lady"
        Me.tss_P_Desc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_Gestio_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 345)
        Me.Controls.Add(Me.lbl_Nu)
        Me.Controls.Add(Me.lbl_N)
        Me.Controls.Add(Me.lbl_In)
        Me.Controls.Add(Me.lbl_I)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_Id_Log)
        Me.Controls.Add(Me.lbl_02)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_03)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_01)
        Me.Controls.Add(Me.lbl_Cart)
        Me.Controls.Add(Me.lbl_Tip_Clas)
        Me.Controls.Add(Me.btn_Sel)
        Me.Controls.Add(Me.lbl_Avv)
        Me.Controls.Add(Me.lbl_Cal)
        Me.Controls.Add(Me.lbl_Num_L)
        Me.Controls.Add(Me.lbl_N_Log)
        Me.Controls.Add(Me.lbl_Titol)
        Me.Controls.Add(Me.dgv_Log)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_empty)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_Mod)
        Me.Controls.Add(Me.btn_Copy)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Gestio_Log"
        Me.Text = "frm_Gestio_Log"
        CType(Me.dgv_Log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Tip_Clas As System.Windows.Forms.Label
    Friend WithEvents btn_Sel As System.Windows.Forms.Button
    Friend WithEvents lbl_Avv As System.Windows.Forms.Label
    Friend WithEvents lbl_Cal As System.Windows.Forms.Label
    Friend WithEvents lbl_Num_L As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_Titol As System.Windows.Forms.Label
    Friend WithEvents dgv_Log As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents btn_empty As System.Windows.Forms.Button
    Friend WithEvents btn_Mod As System.Windows.Forms.Button
    Friend WithEvents btn_Copy As System.Windows.Forms.Button
    Friend WithEvents lbl_Cart As System.Windows.Forms.Label
    Friend WithEvents lbl_01 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_03 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_02 As System.Windows.Forms.Label
    Friend WithEvents lbl_Id_Log As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_In As System.Windows.Forms.Label
    Friend WithEvents lbl_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Nu As System.Windows.Forms.Label
    Friend WithEvents lbl_N As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tss_Verde As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_V_Desc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Sp2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Giallo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_G_Desc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Sp4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Cyain As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_C_Desc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Sp6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_Pink As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss_P_Desc As System.Windows.Forms.ToolStripStatusLabel
End Class
