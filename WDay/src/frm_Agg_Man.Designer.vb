<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Agg_Man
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Agg_Man))
        Me.btn_Eseg = New System.Windows.Forms.Button()
        Me.lbl_File = New System.Windows.Forms.Label()
        Me.btn_Find_File = New System.Windows.Forms.Button()
        Me.btn_Down = New System.Windows.Forms.Button()
        Me.ofd_Agg = New System.Windows.Forms.OpenFileDialog()
        Me.lbl_Tit_Agg = New System.Windows.Forms.Label()
        Me.rtb_Text = New System.Windows.Forms.RichTextBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.txt_01 = New System.Windows.Forms.TextBox()
        Me.cmb_Yea = New System.Windows.Forms.ComboBox()
        Me.tim_Close = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btn_Eseg
        '
        Me.btn_Eseg.BackColor = System.Drawing.Color.White
        Me.btn_Eseg.Enabled = False
        Me.btn_Eseg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Eseg.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Eseg.Location = New System.Drawing.Point(8, 234)
        Me.btn_Eseg.Name = "btn_Eseg"
        Me.btn_Eseg.Size = New System.Drawing.Size(85, 23)
        Me.btn_Eseg.TabIndex = 39
        Me.btn_Eseg.Text = "Esegui"
        Me.btn_Eseg.UseVisualStyleBackColor = False
        '
        'lbl_File
        '
        Me.lbl_File.BackColor = System.Drawing.Color.Transparent
        Me.lbl_File.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_File.ForeColor = System.Drawing.Color.Blue
        Me.lbl_File.Location = New System.Drawing.Point(8, 175)
        Me.lbl_File.Name = "lbl_File"
        Me.lbl_File.Size = New System.Drawing.Size(385, 16)
        Me.lbl_File.TabIndex = 37
        Me.lbl_File.Text = "Label1"
        Me.lbl_File.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Find_File
        '
        Me.btn_Find_File.BackColor = System.Drawing.Color.White
        Me.btn_Find_File.Enabled = False
        Me.btn_Find_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find_File.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Find_File.Location = New System.Drawing.Point(214, 234)
        Me.btn_Find_File.Name = "btn_Find_File"
        Me.btn_Find_File.Size = New System.Drawing.Size(85, 23)
        Me.btn_Find_File.TabIndex = 36
        Me.btn_Find_File.Text = "Find"
        Me.btn_Find_File.UseVisualStyleBackColor = False
        '
        'btn_Down
        '
        Me.btn_Down.BackColor = System.Drawing.Color.White
        Me.btn_Down.Enabled = False
        Me.btn_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Down.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Down.Location = New System.Drawing.Point(102, 234)
        Me.btn_Down.Name = "btn_Down"
        Me.btn_Down.Size = New System.Drawing.Size(85, 23)
        Me.btn_Down.TabIndex = 35
        Me.btn_Down.Text = "Download"
        Me.btn_Down.UseVisualStyleBackColor = False
        Me.btn_Down.Visible = False
        '
        'ofd_Agg
        '
        Me.ofd_Agg.Filter = "File Aggiornamento((.dat)|""*.dat)"
        '
        'lbl_Tit_Agg
        '
        Me.lbl_Tit_Agg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Agg.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Agg.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Agg.Location = New System.Drawing.Point(7, -2)
        Me.lbl_Tit_Agg.Name = "lbl_Tit_Agg"
        Me.lbl_Tit_Agg.Size = New System.Drawing.Size(386, 36)
        Me.lbl_Tit_Agg.TabIndex = 32
        Me.lbl_Tit_Agg.Text = "Aggiornamenti  Manuali"
        Me.lbl_Tit_Agg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rtb_Text
        '
        Me.rtb_Text.BackColor = System.Drawing.Color.White
        Me.rtb_Text.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Text.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Text.Location = New System.Drawing.Point(8, 41)
        Me.rtb_Text.Name = "rtb_Text"
        Me.rtb_Text.ReadOnly = True
        Me.rtb_Text.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtb_Text.Size = New System.Drawing.Size(385, 131)
        Me.rtb_Text.TabIndex = 33
        Me.rtb_Text.Text = ""
        '
        'btn_End
        '
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_End.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_End.Location = New System.Drawing.Point(308, 234)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(85, 23)
        Me.btn_End.TabIndex = 31
        Me.btn_End.Text = "Esci"
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'txt_01
        '
        Me.txt_01.BackColor = System.Drawing.Color.White
        Me.txt_01.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_01.ForeColor = System.Drawing.Color.Red
        Me.txt_01.Location = New System.Drawing.Point(8, 194)
        Me.txt_01.Name = "txt_01"
        Me.txt_01.Size = New System.Drawing.Size(233, 22)
        Me.txt_01.TabIndex = 40
        '
        'cmb_Yea
        '
        Me.cmb_Yea.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Yea.ForeColor = System.Drawing.Color.Blue
        Me.cmb_Yea.FormattingEnabled = True
        Me.cmb_Yea.Location = New System.Drawing.Point(247, 194)
        Me.cmb_Yea.Name = "cmb_Yea"
        Me.cmb_Yea.Size = New System.Drawing.Size(146, 24)
        Me.cmb_Yea.TabIndex = 41
        '
        'tim_Close
        '
        Me.tim_Close.Interval = 1000
        '
        'frm_Agg_Man
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 261)
        Me.Controls.Add(Me.cmb_Yea)
        Me.Controls.Add(Me.txt_01)
        Me.Controls.Add(Me.btn_Eseg)
        Me.Controls.Add(Me.lbl_File)
        Me.Controls.Add(Me.btn_Find_File)
        Me.Controls.Add(Me.btn_Down)
        Me.Controls.Add(Me.lbl_Tit_Agg)
        Me.Controls.Add(Me.rtb_Text)
        Me.Controls.Add(Me.btn_End)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Agg_Man"
        Me.Text = "frm_Agg_Man"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Eseg As System.Windows.Forms.Button
    Friend WithEvents lbl_File As System.Windows.Forms.Label
    Friend WithEvents btn_Find_File As System.Windows.Forms.Button
    Friend WithEvents btn_Down As System.Windows.Forms.Button
    Friend WithEvents ofd_Agg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbl_Tit_Agg As System.Windows.Forms.Label
    Friend WithEvents rtb_Text As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents txt_01 As System.Windows.Forms.TextBox
    Friend WithEvents cmb_Yea As System.Windows.Forms.ComboBox
    Friend WithEvents tim_Close As System.Windows.Forms.Timer
End Class
