<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Agg_Soft_Man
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Agg_Soft_Man))
        Me.lbl_Agg_Tit = New System.Windows.Forms.Label
        Me.btn_Chiudi = New System.Windows.Forms.Button
        Me.btn_Download = New System.Windows.Forms.Button
        Me.rtb_Msg = New System.Windows.Forms.RichTextBox
        Me.btn_Help = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl_Agg_Tit
        '
        Me.lbl_Agg_Tit.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Agg_Tit.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Agg_Tit.ForeColor = System.Drawing.Color.Red
        Me.lbl_Agg_Tit.Location = New System.Drawing.Point(11, 3)
        Me.lbl_Agg_Tit.Name = "lbl_Agg_Tit"
        Me.lbl_Agg_Tit.Size = New System.Drawing.Size(406, 46)
        Me.lbl_Agg_Tit.TabIndex = 22
        Me.lbl_Agg_Tit.Text = "Agg. Software "
        Me.lbl_Agg_Tit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Chiudi
        '
        Me.btn_Chiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Chiudi.Location = New System.Drawing.Point(332, 227)
        Me.btn_Chiudi.Name = "btn_Chiudi"
        Me.btn_Chiudi.Size = New System.Drawing.Size(85, 23)
        Me.btn_Chiudi.TabIndex = 21
        Me.btn_Chiudi.Text = "Esci"
        Me.btn_Chiudi.UseVisualStyleBackColor = True
        '
        'btn_Download
        '
        Me.btn_Download.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Download.Location = New System.Drawing.Point(12, 227)
        Me.btn_Download.Name = "btn_Download"
        Me.btn_Download.Size = New System.Drawing.Size(85, 23)
        Me.btn_Download.TabIndex = 23
        Me.btn_Download.Text = "Download"
        Me.btn_Download.UseVisualStyleBackColor = True
        '
        'rtb_Msg
        '
        Me.rtb_Msg.BackColor = System.Drawing.Color.White
        Me.rtb_Msg.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Msg.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Msg.Location = New System.Drawing.Point(12, 40)
        Me.rtb_Msg.Name = "rtb_Msg"
        Me.rtb_Msg.ReadOnly = True
        Me.rtb_Msg.Size = New System.Drawing.Size(405, 176)
        Me.rtb_Msg.TabIndex = 24
        Me.rtb_Msg.Text = ""
        '
        'btn_Help
        '
        Me.btn_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Help.Location = New System.Drawing.Point(194, 227)
        Me.btn_Help.Name = "btn_Help"
        Me.btn_Help.Size = New System.Drawing.Size(46, 23)
        Me.btn_Help.TabIndex = 25
        Me.btn_Help.Text = "Help"
        Me.btn_Help.UseVisualStyleBackColor = True
        '
        'frm_Agg_Soft_Man
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 258)
        Me.Controls.Add(Me.btn_Help)
        Me.Controls.Add(Me.rtb_Msg)
        Me.Controls.Add(Me.lbl_Agg_Tit)
        Me.Controls.Add(Me.btn_Chiudi)
        Me.Controls.Add(Me.btn_Download)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Agg_Soft_Man"
        Me.Text = "frm_Agg_Soft_Man"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Agg_Tit As System.Windows.Forms.Label
    Friend WithEvents btn_Chiudi As System.Windows.Forms.Button
    Friend WithEvents btn_Download As System.Windows.Forms.Button
    Friend WithEvents rtb_Msg As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_Help As System.Windows.Forms.Button
End Class
