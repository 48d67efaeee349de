<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Export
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Export))
        Me.btn_Exi = New System.Windows.Forms.Button()
        Me.lbl_Tit_Ex = New System.Windows.Forms.Label()
        Me.lbl_Avvi_Ex = New System.Windows.Forms.Label()
        Me.rdb_Exc = New System.Windows.Forms.RadioButton()
        Me.rdb_Adi = New System.Windows.Forms.RadioButton()
        Me.rdb_Cab = New System.Windows.Forms.RadioButton()
        Me.rdb_Tras = New System.Windows.Forms.RadioButton()
        Me.lbl_Ex = New System.Windows.Forms.Label()
        Me.btn_Exp = New System.Windows.Forms.Button()
        Me.lbl_Num_Rec = New System.Windows.Forms.Label()
        Me.lbl_Rec = New System.Windows.Forms.Label()
        Me.pgb_Stato = New System.Windows.Forms.ProgressBar()
        Me.lbl_Exp = New System.Windows.Forms.Label()
        Me.rdb_Cab_AT = New System.Windows.Forms.RadioButton()
        Me.lbl_Int = New System.Windows.Forms.Label()
        Me.rdb_Ini = New System.Windows.Forms.RadioButton()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.tim_Rit = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_Modi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn_Exi
        '
        Me.btn_Exi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Exi.BackColor = System.Drawing.Color.White
        Me.btn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi.Image = My.Resources.Resources.Exit_07
        Me.btn_Exi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exi.Location = New System.Drawing.Point(470, 273)
        Me.btn_Exi.Name = "btn_Exi"
        Me.btn_Exi.Size = New System.Drawing.Size(54, 54)
        Me.btn_Exi.TabIndex = 6
        Me.btn_Exi.Text = "Exit"
        Me.btn_Exi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exi.UseVisualStyleBackColor = False
        '
        'lbl_Tit_Ex
        '
        Me.lbl_Tit_Ex.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Ex.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Ex.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Ex.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Tit_Ex.Name = "lbl_Tit_Ex"
        Me.lbl_Tit_Ex.Size = New System.Drawing.Size(535, 47)
        Me.lbl_Tit_Ex.TabIndex = 7
        Me.lbl_Tit_Ex.Text = "Esporta Log"
        Me.lbl_Tit_Ex.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Avvi_Ex
        '
        Me.lbl_Avvi_Ex.AutoEllipsis = True
        Me.lbl_Avvi_Ex.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi_Ex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi_Ex.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi_Ex.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi_Ex.Location = New System.Drawing.Point(110, 47)
        Me.lbl_Avvi_Ex.Name = "lbl_Avvi_Ex"
        Me.lbl_Avvi_Ex.Size = New System.Drawing.Size(414, 190)
        Me.lbl_Avvi_Ex.TabIndex = 8
        Me.lbl_Avvi_Ex.Text = "Test"
        Me.lbl_Avvi_Ex.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rdb_Exc
        '
        Me.rdb_Exc.AutoSize = True
        Me.rdb_Exc.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Exc.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Exc.Location = New System.Drawing.Point(12, 135)
        Me.rdb_Exc.Name = "rdb_Exc"
        Me.rdb_Exc.Size = New System.Drawing.Size(53, 20)
        Me.rdb_Exc.TabIndex = 0
        Me.rdb_Exc.Text = "Excell"
        Me.rdb_Exc.UseVisualStyleBackColor = False
        '
        'rdb_Adi
        '
        Me.rdb_Adi.AutoSize = True
        Me.rdb_Adi.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Adi.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Adi.Location = New System.Drawing.Point(12, 154)
        Me.rdb_Adi.Name = "rdb_Adi"
        Me.rdb_Adi.Size = New System.Drawing.Size(45, 20)
        Me.rdb_Adi.TabIndex = 1
        Me.rdb_Adi.Text = "Adif"
        Me.rdb_Adi.UseVisualStyleBackColor = False
        '
        'rdb_Cab
        '
        Me.rdb_Cab.AutoSize = True
        Me.rdb_Cab.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Cab.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Cab.Location = New System.Drawing.Point(12, 173)
        Me.rdb_Cab.Name = "rdb_Cab"
        Me.rdb_Cab.Size = New System.Drawing.Size(63, 20)
        Me.rdb_Cab.TabIndex = 2
        Me.rdb_Cab.Text = "Cabrillo"
        Me.rdb_Cab.UseVisualStyleBackColor = False
        '
        'rdb_Tras
        '
        Me.rdb_Tras.AutoSize = True
        Me.rdb_Tras.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Tras.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Tras.Location = New System.Drawing.Point(11, 217)
        Me.rdb_Tras.Name = "rdb_Tras"
        Me.rdb_Tras.Size = New System.Drawing.Size(91, 20)
        Me.rdb_Tras.TabIndex = 4
        Me.rdb_Tras.Text = "Trasferimento"
        Me.rdb_Tras.UseVisualStyleBackColor = False
        '
        'lbl_Ex
        '
        Me.lbl_Ex.AutoSize = True
        Me.lbl_Ex.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ex.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ex.Location = New System.Drawing.Point(9, 116)
        Me.lbl_Ex.Name = "lbl_Ex"
        Me.lbl_Ex.Size = New System.Drawing.Size(62, 16)
        Me.lbl_Ex.TabIndex = 9
        Me.lbl_Ex.Text = "Esporta in"
        '
        'btn_Exp
        '
        Me.btn_Exp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Exp.BackColor = System.Drawing.Color.White
        Me.btn_Exp.Enabled = False
        Me.btn_Exp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exp.Image = My.Resources.Resources.Scrivi_02
        Me.btn_Exp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Exp.Location = New System.Drawing.Point(410, 273)
        Me.btn_Exp.Name = "btn_Exp"
        Me.btn_Exp.Size = New System.Drawing.Size(54, 54)
        Me.btn_Exp.TabIndex = 5
        Me.btn_Exp.Text = "Export"
        Me.btn_Exp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exp.UseVisualStyleBackColor = False
        '
        'lbl_Num_Rec
        '
        Me.lbl_Num_Rec.AutoSize = True
        Me.lbl_Num_Rec.BackColor = System.Drawing.Color.White
        Me.lbl_Num_Rec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Num_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_Rec.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Num_Rec.Location = New System.Drawing.Point(94, 300)
        Me.lbl_Num_Rec.Name = "lbl_Num_Rec"
        Me.lbl_Num_Rec.Size = New System.Drawing.Size(19, 20)
        Me.lbl_Num_Rec.TabIndex = 21
        Me.lbl_Num_Rec.Text = "0"
        '
        'lbl_Rec
        '
        Me.lbl_Rec.BackColor = System.Drawing.Color.White
        Me.lbl_Rec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rec.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Rec.Location = New System.Drawing.Point(11, 300)
        Me.lbl_Rec.Name = "lbl_Rec"
        Me.lbl_Rec.Size = New System.Drawing.Size(83, 20)
        Me.lbl_Rec.TabIndex = 11
        Me.lbl_Rec.Text = "Record N."
        '
        'pgb_Stato
        '
        Me.pgb_Stato.Location = New System.Drawing.Point(11, 254)
        Me.pgb_Stato.Name = "pgb_Stato"
        Me.pgb_Stato.Size = New System.Drawing.Size(511, 8)
        Me.pgb_Stato.TabIndex = 9
        Me.pgb_Stato.Visible = False
        '
        'lbl_Exp
        '
        Me.lbl_Exp.BackColor = System.Drawing.Color.White
        Me.lbl_Exp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Exp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Exp.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Exp.Location = New System.Drawing.Point(11, 270)
        Me.lbl_Exp.Name = "lbl_Exp"
        Me.lbl_Exp.Size = New System.Drawing.Size(321, 22)
        Me.lbl_Exp.TabIndex = 10
        Me.lbl_Exp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rdb_Cab_AT
        '
        Me.rdb_Cab_AT.AutoSize = True
        Me.rdb_Cab_AT.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Cab_AT.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Cab_AT.Location = New System.Drawing.Point(12, 195)
        Me.rdb_Cab_AT.Name = "rdb_Cab_AT"
        Me.rdb_Cab_AT.Size = New System.Drawing.Size(83, 20)
        Me.rdb_Cab_AT.TabIndex = 3
        Me.rdb_Cab_AT.Text = "Cabrillo  AT"
        Me.rdb_Cab_AT.UseVisualStyleBackColor = False
        '
        'lbl_Int
        '
        Me.lbl_Int.BackColor = System.Drawing.Color.White
        Me.lbl_Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Int.Location = New System.Drawing.Point(119, 302)
        Me.lbl_Int.Name = "lbl_Int"
        Me.lbl_Int.Size = New System.Drawing.Size(213, 18)
        Me.lbl_Int.TabIndex = 32
        Me.lbl_Int.Text = " "
        Me.lbl_Int.Visible = False
        '
        'rdb_Ini
        '
        Me.rdb_Ini.AutoSize = True
        Me.rdb_Ini.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Ini.Checked = True
        Me.rdb_Ini.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ini.Location = New System.Drawing.Point(82, 107)
        Me.rdb_Ini.Name = "rdb_Ini"
        Me.rdb_Ini.Size = New System.Drawing.Size(14, 13)
        Me.rdb_Ini.TabIndex = 33
        Me.rdb_Ini.TabStop = True
        Me.rdb_Ini.UseVisualStyleBackColor = False
        Me.rdb_Ini.Visible = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Image = My.Resources.Resources.del_01
        Me.btn_Clear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Clear.Location = New System.Drawing.Point(348, 273)
        Me.btn_Clear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(54, 54)
        Me.btn_Clear.TabIndex = 232
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'tim_Rit
        '
        Me.tim_Rit.Interval = 3000
        '
        'lbl_Modi
        '
        Me.lbl_Modi.AutoSize = True
        Me.lbl_Modi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Modi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Modi.Location = New System.Drawing.Point(22, 75)
        Me.lbl_Modi.Name = "lbl_Modi"
        Me.lbl_Modi.Size = New System.Drawing.Size(53, 16)
        Me.lbl_Modi.TabIndex = 233
        Me.lbl_Modi.Text = "Modalita"
        '
        'frm_Export
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 329)
        Me.Controls.Add(Me.lbl_Modi)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.rdb_Ini)
        Me.Controls.Add(Me.lbl_Int)
        Me.Controls.Add(Me.rdb_Cab_AT)
        Me.Controls.Add(Me.lbl_Num_Rec)
        Me.Controls.Add(Me.lbl_Rec)
        Me.Controls.Add(Me.pgb_Stato)
        Me.Controls.Add(Me.lbl_Exp)
        Me.Controls.Add(Me.btn_Exp)
        Me.Controls.Add(Me.lbl_Ex)
        Me.Controls.Add(Me.rdb_Tras)
        Me.Controls.Add(Me.rdb_Cab)
        Me.Controls.Add(Me.rdb_Adi)
        Me.Controls.Add(Me.rdb_Exc)
        Me.Controls.Add(Me.lbl_Avvi_Ex)
        Me.Controls.Add(Me.lbl_Tit_Ex)
        Me.Controls.Add(Me.btn_Exi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Export"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Exi As System.Windows.Forms.Button
    Friend WithEvents lbl_Tit_Ex As System.Windows.Forms.Label
    Friend WithEvents lbl_Avvi_Ex As System.Windows.Forms.Label
    Friend WithEvents rdb_Exc As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Adi As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Cab As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Tras As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Ex As System.Windows.Forms.Label
    Friend WithEvents btn_Exp As System.Windows.Forms.Button
    Friend WithEvents lbl_Num_Rec As System.Windows.Forms.Label
    Friend WithEvents lbl_Rec As System.Windows.Forms.Label
    Friend WithEvents pgb_Stato As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_Exp As System.Windows.Forms.Label
    Friend WithEvents rdb_Cab_AT As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Int As System.Windows.Forms.Label
    Friend WithEvents rdb_Ini As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents tim_Rit As System.Windows.Forms.Timer
    Friend WithEvents lbl_Modi As System.Windows.Forms.Label
End Class
