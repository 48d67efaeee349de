<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Restore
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Restore))
        Me.tim_Ok = New System.Windows.Forms.Timer(Me.components)
        Me.opd_Back = New System.Windows.Forms.OpenFileDialog()
        Me.tim_Prb = New System.Windows.Forms.Timer(Me.components)
        Me.tim_End = New System.Windows.Forms.Timer(Me.components)
        Me.btn_Confirm = New System.Windows.Forms.Button()
        Me.lbl_Avv_2 = New System.Windows.Forms.Label()
        Me.prb_Rest = New System.Windows.Forms.ProgressBar()
        Me.lbl_Tit_R = New System.Windows.Forms.Label()
        Me.btn_Restore = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.btn_Find = New System.Windows.Forms.Button()
        Me.lbl_Bac = New System.Windows.Forms.Label()
        Me.chb_Open = New System.Windows.Forms.CheckBox()
        Me.rtb_Avv_1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'tim_Ok
        '
        Me.tim_Ok.Interval = 2000
        '
        'opd_Back
        '
        Me.opd_Back.FileName = "OpenFileDialog1"
        '
        'tim_Prb
        '
        Me.tim_Prb.Interval = 30
        '
        'tim_End
        '
        Me.tim_End.Interval = 500
        '
        'btn_Confirm
        '
        Me.btn_Confirm.BackColor = System.Drawing.Color.Yellow
        Me.btn_Confirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Confirm.ForeColor = System.Drawing.Color.Black
        Me.btn_Confirm.Location = New System.Drawing.Point(73, 227)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(229, 32)
        Me.btn_Confirm.TabIndex = 13
        Me.btn_Confirm.Text = "Conferma"
        Me.btn_Confirm.UseVisualStyleBackColor = False
        Me.btn_Confirm.Visible = False
        '
        'lbl_Avv_2
        '
        Me.lbl_Avv_2.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Avv_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_2.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_2.Location = New System.Drawing.Point(8, 159)
        Me.lbl_Avv_2.Name = "lbl_Avv_2"
        Me.lbl_Avv_2.Size = New System.Drawing.Size(415, 38)
        Me.lbl_Avv_2.TabIndex = 12
        Me.lbl_Avv_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'prb_Rest
        '
        Me.prb_Rest.Location = New System.Drawing.Point(7, 146)
        Me.prb_Rest.Name = "prb_Rest"
        Me.prb_Rest.Size = New System.Drawing.Size(416, 10)
        Me.prb_Rest.TabIndex = 11
        Me.prb_Rest.Visible = False
        '
        'lbl_Tit_R
        '
        Me.lbl_Tit_R.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_R.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_R.Location = New System.Drawing.Point(5, -3)
        Me.lbl_Tit_R.Name = "lbl_Tit_R"
        Me.lbl_Tit_R.Size = New System.Drawing.Size(420, 36)
        Me.lbl_Tit_R.TabIndex = 9
        Me.lbl_Tit_R.Text = "Restore"
        Me.lbl_Tit_R.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Restore
        '
        Me.btn_Restore.BackColor = System.Drawing.Color.White
        Me.btn_Restore.Enabled = False
        Me.btn_Restore.Font = New System.Drawing.Font("Arial Narrow", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Restore.Image = CType(resources.GetObject("btn_Restore.Image"), System.Drawing.Image)
        Me.btn_Restore.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Restore.Location = New System.Drawing.Point(6, 208)
        Me.btn_Restore.Name = "btn_Restore"
        Me.btn_Restore.Size = New System.Drawing.Size(53, 53)
        Me.btn_Restore.TabIndex = 8
        Me.btn_Restore.Text = "Restore"
        Me.btn_Restore.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Restore.UseVisualStyleBackColor = False
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.White
        Me.btn_Close.Font = New System.Drawing.Font("Arial Narrow", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Image = CType(resources.GetObject("btn_Close.Image"), System.Drawing.Image)
        Me.btn_Close.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Close.Location = New System.Drawing.Point(372, 208)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(53, 53)
        Me.btn_Close.TabIndex = 7
        Me.btn_Close.Text = "Esci"
        Me.btn_Close.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Close.UseVisualStyleBackColor = False
        '
        'btn_Find
        '
        Me.btn_Find.BackColor = System.Drawing.Color.White
        Me.btn_Find.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Find.Image = CType(resources.GetObject("btn_Find.Image"), System.Drawing.Image)
        Me.btn_Find.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Find.Location = New System.Drawing.Point(317, 208)
        Me.btn_Find.Name = "btn_Find"
        Me.btn_Find.Size = New System.Drawing.Size(53, 53)
        Me.btn_Find.TabIndex = 14
        Me.btn_Find.Text = "Cerca"
        Me.btn_Find.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Find.UseVisualStyleBackColor = False
        '
        'lbl_Bac
        '
        Me.lbl_Bac.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Bac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Bac.Location = New System.Drawing.Point(114, 143)
        Me.lbl_Bac.Name = "lbl_Bac"
        Me.lbl_Bac.Size = New System.Drawing.Size(172, 13)
        Me.lbl_Bac.TabIndex = 15
        Me.lbl_Bac.Text = "Ultimo Backup"
        Me.lbl_Bac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chb_Open
        '
        Me.chb_Open.BackColor = System.Drawing.Color.Transparent
        Me.chb_Open.Checked = True
        Me.chb_Open.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chb_Open.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chb_Open.ForeColor = System.Drawing.Color.Black
        Me.chb_Open.Location = New System.Drawing.Point(79, 204)
        Me.chb_Open.Name = "chb_Open"
        Me.chb_Open.Size = New System.Drawing.Size(219, 20)
        Me.chb_Open.TabIndex = 16
        Me.chb_Open.Text = "Riavvio Automatico Programma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chb_Open.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chb_Open.UseVisualStyleBackColor = False
        '
        'rtb_Avv_1
        '
        Me.rtb_Avv_1.BackColor = System.Drawing.Color.White
        Me.rtb_Avv_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Avv_1.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Avv_1.Location = New System.Drawing.Point(6, 35)
        Me.rtb_Avv_1.Name = "rtb_Avv_1"
        Me.rtb_Avv_1.ReadOnly = True
        Me.rtb_Avv_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtb_Avv_1.Size = New System.Drawing.Size(417, 103)
        Me.rtb_Avv_1.TabIndex = 34
        Me.rtb_Avv_1.Text = ""
        '
        'frm_Restore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(431, 266)
        Me.Controls.Add(Me.rtb_Avv_1)
        Me.Controls.Add(Me.lbl_Bac)
        Me.Controls.Add(Me.btn_Find)
        Me.Controls.Add(Me.btn_Confirm)
        Me.Controls.Add(Me.lbl_Avv_2)
        Me.Controls.Add(Me.prb_Rest)
        Me.Controls.Add(Me.lbl_Tit_R)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.chb_Open)
        Me.Controls.Add(Me.btn_Restore)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Restore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AT Restore"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tim_Ok As System.Windows.Forms.Timer
    Friend WithEvents opd_Back As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tim_Prb As System.Windows.Forms.Timer
    Friend WithEvents tim_End As System.Windows.Forms.Timer
    Friend WithEvents btn_Confirm As System.Windows.Forms.Button
    Friend WithEvents lbl_Avv_2 As System.Windows.Forms.Label
    Friend WithEvents prb_Rest As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_Tit_R As System.Windows.Forms.Label
    Friend WithEvents btn_Restore As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents btn_Find As System.Windows.Forms.Button
    Friend WithEvents lbl_Bac As System.Windows.Forms.Label
    Friend WithEvents chb_Open As System.Windows.Forms.CheckBox
    Friend WithEvents rtb_Avv_1 As System.Windows.Forms.RichTextBox

End Class
