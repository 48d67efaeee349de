<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Volume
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
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Volume))
        Me.btn_Sav = New System.Windows.Forms.Button()
        Me.lbl_Tit_Vol = New System.Windows.Forms.Label()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.btn_Stop_A = New System.Windows.Forms.Button()
        Me.btn_Meno = New System.Windows.Forms.Button()
        Me.btn_Aumen = New System.Windows.Forms.Button()
        Me.lbl_Vol = New System.Windows.Forms.Label()
        Me.tim_Rit_P = New System.Windows.Forms.Timer(Me.components)
        Me.tim_Rit_M = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btn_Sav
        '
        Me.btn_Sav.BackColor = System.Drawing.Color.White
        Me.btn_Sav.Enabled = False
        Me.btn_Sav.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav.Image = My.Resources.Save_01
        Me.btn_Sav.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav.Location = New System.Drawing.Point(187, 41)
        Me.btn_Sav.Name = "btn_Sav"
        Me.btn_Sav.Size = New System.Drawing.Size(54, 50)
        Me.btn_Sav.TabIndex = 599
        Me.btn_Sav.Text = "Salva"
        Me.btn_Sav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav.UseVisualStyleBackColor = False
        '
        'lbl_Tit_Vol
        '
        Me.lbl_Tit_Vol.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Vol.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Vol.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Vol.Location = New System.Drawing.Point(16, 2)
        Me.lbl_Tit_Vol.Name = "lbl_Tit_Vol"
        Me.lbl_Tit_Vol.Size = New System.Drawing.Size(281, 36)
        Me.lbl_Tit_Vol.TabIndex = 595
        Me.lbl_Tit_Vol.Text = "Controllo Volume"
        Me.lbl_Tit_Vol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(243, 41)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 50)
        Me.btn_Uscit.TabIndex = 594
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Stop_A
        '
        Me.btn_Stop_A.BackColor = System.Drawing.Color.White
        Me.btn_Stop_A.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Stop_A.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Stop_A.Location = New System.Drawing.Point(68, 67)
        Me.btn_Stop_A.Name = "btn_Stop_A"
        Me.btn_Stop_A.Size = New System.Drawing.Size(54, 25)
        Me.btn_Stop_A.TabIndex = 600
        Me.btn_Stop_A.Text = "Stop/Go"
        Me.btn_Stop_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Stop_A.UseVisualStyleBackColor = False
        '
        'btn_Meno
        '
        Me.btn_Meno.BackColor = System.Drawing.Color.White
        Me.btn_Meno.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Meno.Image = My.Resources.Volume_02
        Me.btn_Meno.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Meno.Location = New System.Drawing.Point(12, 42)
        Me.btn_Meno.Name = "btn_Meno"
        Me.btn_Meno.Size = New System.Drawing.Size(54, 50)
        Me.btn_Meno.TabIndex = 596
        Me.btn_Meno.Text = "Meno"
        Me.btn_Meno.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Meno.UseVisualStyleBackColor = False
        '
        'btn_Aumen
        '
        Me.btn_Aumen.BackColor = System.Drawing.Color.White
        Me.btn_Aumen.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aumen.Image = My.Resources.Volume_01
        Me.btn_Aumen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Aumen.Location = New System.Drawing.Point(124, 42)
        Me.btn_Aumen.Name = "btn_Aumen"
        Me.btn_Aumen.Size = New System.Drawing.Size(54, 50)
        Me.btn_Aumen.TabIndex = 597
        Me.btn_Aumen.Text = "Più"
        Me.btn_Aumen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Aumen.UseVisualStyleBackColor = False
        '
        'lbl_Vol
        '
        Me.lbl_Vol.BackColor = System.Drawing.Color.White
        Me.lbl_Vol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Vol.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Vol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Vol.Location = New System.Drawing.Point(77, 41)
        Me.lbl_Vol.Name = "lbl_Vol"
        Me.lbl_Vol.Size = New System.Drawing.Size(37, 23)
        Me.lbl_Vol.TabIndex = 601
        Me.lbl_Vol.Text = "100"
        Me.lbl_Vol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tim_Rit_P
        '
        Me.tim_Rit_P.Interval = 200
        '
        'tim_Rit_M
        '
        Me.tim_Rit_M.Interval = 200
        '
        'frm_Volume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 94)
        Me.Controls.Add(Me.lbl_Vol)
        Me.Controls.Add(Me.btn_Stop_A)
        Me.Controls.Add(Me.btn_Sav)
        Me.Controls.Add(Me.btn_Aumen)
        Me.Controls.Add(Me.btn_Meno)
        Me.Controls.Add(Me.btn_Uscit)
        Me.Controls.Add(Me.lbl_Tit_Vol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Volume"
        Me.Text = "frm_Volume"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Sav As System.Windows.Forms.Button
    Friend WithEvents lbl_Tit_Vol As System.Windows.Forms.Label
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Stop_A As System.Windows.Forms.Button
    Friend WithEvents btn_Meno As System.Windows.Forms.Button
    Friend WithEvents btn_Aumen As System.Windows.Forms.Button
    Friend WithEvents lbl_Vol As System.Windows.Forms.Label
    Friend WithEvents tim_Rit_P As System.Windows.Forms.Timer
    Friend WithEvents tim_Rit_M As System.Windows.Forms.Timer
End Class
