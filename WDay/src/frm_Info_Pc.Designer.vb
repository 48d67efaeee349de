<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Info_Pc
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Info_Pc))
        Me.rtb_Info = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_Close = New System.Windows.Forms.Button
        Me.tim_Close = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'rtb_Info
        '
        Me.rtb_Info.BackColor = System.Drawing.Color.White
        Me.rtb_Info.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Info.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Info.Location = New System.Drawing.Point(6, 32)
        Me.rtb_Info.Name = "rtb_Info"
        Me.rtb_Info.ReadOnly = True
        Me.rtb_Info.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtb_Info.Size = New System.Drawing.Size(362, 118)
        Me.rtb_Info.TabIndex = 5
        Me.rtb_Info.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(6, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(362, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "PC Info"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Close
        '
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Location = New System.Drawing.Point(6, 156)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(362, 23)
        Me.btn_Close.TabIndex = 3
        Me.btn_Close.Text = "Exit"
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'tim_Close
        '
        Me.tim_Close.Enabled = True
        Me.tim_Close.Interval = 10000
        '
        'frm_Info_Pc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 183)
        Me.Controls.Add(Me.rtb_Info)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Info_Pc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Info_Pc"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtb_Info As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents tim_Close As System.Windows.Forms.Timer
End Class
