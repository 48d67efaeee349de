<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Send_Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Send_Log))
        Me.rtb_Avv_Send = New System.Windows.Forms.RichTextBox()
        Me.rdb_Ema = New System.Windows.Forms.RadioButton()
        Me.rdb_Web = New System.Windows.Forms.RadioButton()
        Me.lbl_Log_Use = New System.Windows.Forms.Label()
        Me.btn_Send = New System.Windows.Forms.Button()
        Me.pgb_Stat = New System.Windows.Forms.ProgressBar()
        Me.lbl_Title_Ab = New System.Windows.Forms.Label()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.lbl_Nl = New System.Windows.Forms.Label()
        Me.btn_Reg_L = New System.Windows.Forms.Button()
        Me.lbl_Send_Num = New System.Windows.Forms.Label()
        Me.lbl_Spe = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'rtb_Avv_Send
        '
        Me.rtb_Avv_Send.BackColor = System.Drawing.Color.White
        Me.rtb_Avv_Send.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Avv_Send.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Avv_Send.Location = New System.Drawing.Point(7, 40)
        Me.rtb_Avv_Send.Name = "rtb_Avv_Send"
        Me.rtb_Avv_Send.ReadOnly = True
        Me.rtb_Avv_Send.Size = New System.Drawing.Size(426, 126)
        Me.rtb_Avv_Send.TabIndex = 36
        Me.rtb_Avv_Send.Text = ""
        '
        'rdb_Ema
        '
        Me.rdb_Ema.AutoSize = True
        Me.rdb_Ema.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Ema.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Ema.Location = New System.Drawing.Point(254, 239)
        Me.rdb_Ema.Name = "rdb_Ema"
        Me.rdb_Ema.Size = New System.Drawing.Size(115, 17)
        Me.rdb_Ema.TabIndex = 35
        Me.rdb_Ema.TabStop = True
        Me.rdb_Ema.Text = "Email Personale"
        Me.rdb_Ema.UseVisualStyleBackColor = False
        '
        'rdb_Web
        '
        Me.rdb_Web.AutoSize = True
        Me.rdb_Web.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Web.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Web.Location = New System.Drawing.Point(66, 243)
        Me.rdb_Web.Name = "rdb_Web"
        Me.rdb_Web.Size = New System.Drawing.Size(91, 17)
        Me.rdb_Web.TabIndex = 34
        Me.rdb_Web.TabStop = True
        Me.rdb_Web.Text = "Pagina web"
        Me.rdb_Web.UseVisualStyleBackColor = False
        '
        'lbl_Log_Use
        '
        Me.lbl_Log_Use.BackColor = System.Drawing.Color.White
        Me.lbl_Log_Use.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Log_Use.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log_Use.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Log_Use.Location = New System.Drawing.Point(66, 208)
        Me.lbl_Log_Use.Name = "lbl_Log_Use"
        Me.lbl_Log_Use.Size = New System.Drawing.Size(265, 20)
        Me.lbl_Log_Use.TabIndex = 33
        Me.lbl_Log_Use.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Send
        '
        Me.btn_Send.BackColor = System.Drawing.Color.White
        Me.btn_Send.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Send.Image = My.Resources.Resources.send_9
        Me.btn_Send.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Send.Location = New System.Drawing.Point(6, 208)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(54, 54)
        Me.btn_Send.TabIndex = 32
        Me.btn_Send.Text = "Ok"
        Me.btn_Send.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Send.UseVisualStyleBackColor = False
        '
        'pgb_Stat
        '
        Me.pgb_Stat.Location = New System.Drawing.Point(6, 176)
        Me.pgb_Stat.Name = "pgb_Stat"
        Me.pgb_Stat.Size = New System.Drawing.Size(427, 8)
        Me.pgb_Stat.TabIndex = 31
        Me.pgb_Stat.Visible = False
        '
        'lbl_Title_Ab
        '
        Me.lbl_Title_Ab.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title_Ab.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title_Ab.ForeColor = System.Drawing.Color.Red
        Me.lbl_Title_Ab.Location = New System.Drawing.Point(8, -1)
        Me.lbl_Title_Ab.Name = "lbl_Title_Ab"
        Me.lbl_Title_Ab.Size = New System.Drawing.Size(425, 40)
        Me.lbl_Title_Ab.TabIndex = 30
        Me.lbl_Title_Ab.Text = "Invio Log al Contest Manager"
        Me.lbl_Title_Ab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(379, 208)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 29
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'lbl_Nl
        '
        Me.lbl_Nl.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Nl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nl.Location = New System.Drawing.Point(66, 190)
        Me.lbl_Nl.Name = "lbl_Nl"
        Me.lbl_Nl.Size = New System.Drawing.Size(303, 15)
        Me.lbl_Nl.TabIndex = 37
        Me.lbl_Nl.Text = "Nome Log in Uso"
        Me.lbl_Nl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Reg_L
        '
        Me.btn_Reg_L.BackColor = System.Drawing.Color.White
        Me.btn_Reg_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reg_L.Image = My.Resources.Resources.Save_02
        Me.btn_Reg_L.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Reg_L.Location = New System.Drawing.Point(6, 208)
        Me.btn_Reg_L.Name = "btn_Reg_L"
        Me.btn_Reg_L.Size = New System.Drawing.Size(54, 54)
        Me.btn_Reg_L.TabIndex = 38
        Me.btn_Reg_L.Text = "Salva"
        Me.btn_Reg_L.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Reg_L.UseVisualStyleBackColor = False
        Me.btn_Reg_L.Visible = False
        '
        'lbl_Send_Num
        '
        Me.lbl_Send_Num.BackColor = System.Drawing.Color.White
        Me.lbl_Send_Num.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Send_Num.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Send_Num.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Send_Num.Location = New System.Drawing.Point(342, 208)
        Me.lbl_Send_Num.Name = "lbl_Send_Num"
        Me.lbl_Send_Num.Size = New System.Drawing.Size(27, 23)
        Me.lbl_Send_Num.TabIndex = 108
        Me.lbl_Send_Num.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Spe
        '
        Me.lbl_Spe.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Spe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Spe.ForeColor = System.Drawing.Color.Black
        Me.lbl_Spe.Location = New System.Drawing.Point(332, 189)
        Me.lbl_Spe.Name = "lbl_Spe"
        Me.lbl_Spe.Size = New System.Drawing.Size(52, 16)
        Me.lbl_Spe.TabIndex = 109
        Me.lbl_Spe.Text = "Inviato"
        Me.lbl_Spe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_Send_Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 268)
        Me.Controls.Add(Me.lbl_Send_Num)
        Me.Controls.Add(Me.lbl_Spe)
        Me.Controls.Add(Me.lbl_Nl)
        Me.Controls.Add(Me.rtb_Avv_Send)
        Me.Controls.Add(Me.rdb_Ema)
        Me.Controls.Add(Me.rdb_Web)
        Me.Controls.Add(Me.lbl_Log_Use)
        Me.Controls.Add(Me.pgb_Stat)
        Me.Controls.Add(Me.lbl_Title_Ab)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.btn_Reg_L)
        Me.Controls.Add(Me.btn_Send)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Send_Log"
        Me.Text = "frm_Send_Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtb_Avv_Send As System.Windows.Forms.RichTextBox
    Friend WithEvents rdb_Ema As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Web As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Log_Use As System.Windows.Forms.Label
    Friend WithEvents btn_Send As System.Windows.Forms.Button
    Friend WithEvents pgb_Stat As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_Title_Ab As System.Windows.Forms.Label
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents lbl_Nl As System.Windows.Forms.Label
    Friend WithEvents btn_Reg_L As System.Windows.Forms.Button
    Friend WithEvents lbl_Send_Num As System.Windows.Forms.Label
    Friend WithEvents lbl_Spe As System.Windows.Forms.Label
End Class
