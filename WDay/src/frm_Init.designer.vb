<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Init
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Init))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tn_Exi = New System.Windows.Forms.Button()
        Me.lbl_Version = New System.Windows.Forms.Label()
        Me.lbl_Tim_End = New System.Windows.Forms.Label()
        Me.lbl_Tim_In = New System.Windows.Forms.Label()
        Me.lbl_agg = New System.Windows.Forms.Label()
        Me.lbl_In_1 = New System.Windows.Forms.Label()
        Me.lbl_Tit_1 = New System.Windows.Forms.Label()
        Me.lbl_cont = New System.Windows.Forms.Label()
        Me.lbl_Fin_1 = New System.Windows.Forms.Label()
        Me.lbl_So = New System.Windows.Forms.Label()
        Me.lbl_Copy = New System.Windows.Forms.Label()
        Me.lbl_Regist = New System.Windows.Forms.Label()
        Me.tim_Exit = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_Day = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WDay.My.Resources.Resources.AT_Logo_02
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 177)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'tn_Exi
        '
        Me.tn_Exi.BackColor = System.Drawing.Color.White
        Me.tn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tn_Exi.Image = Global.WDay.My.Resources.Resources.Exit_07
        Me.tn_Exi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tn_Exi.Location = New System.Drawing.Point(362, 181)
        Me.tn_Exi.Name = "tn_Exi"
        Me.tn_Exi.Size = New System.Drawing.Size(54, 54)
        Me.tn_Exi.TabIndex = 6
        Me.tn_Exi.Text = "Exit"
        Me.tn_Exi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tn_Exi.UseVisualStyleBackColor = False
        '
        'lbl_Version
        '
        Me.lbl_Version.AutoSize = True
        Me.lbl_Version.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Version.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Version.Location = New System.Drawing.Point(111, 100)
        Me.lbl_Version.Name = "lbl_Version"
        Me.lbl_Version.Size = New System.Drawing.Size(32, 16)
        Me.lbl_Version.TabIndex = 68
        Me.lbl_Version.Text = "Vers."
        '
        'lbl_Tim_End
        '
        Me.lbl_Tim_End.AutoSize = True
        Me.lbl_Tim_End.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tim_End.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tim_End.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tim_End.Location = New System.Drawing.Point(213, 192)
        Me.lbl_Tim_End.Name = "lbl_Tim_End"
        Me.lbl_Tim_End.Size = New System.Drawing.Size(31, 16)
        Me.lbl_Tim_End.TabIndex = 76
        Me.lbl_Tim_End.Text = "Fine"
        '
        'lbl_Tim_In
        '
        Me.lbl_Tim_In.AutoSize = True
        Me.lbl_Tim_In.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tim_In.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tim_In.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tim_In.Location = New System.Drawing.Point(43, 192)
        Me.lbl_Tim_In.Name = "lbl_Tim_In"
        Me.lbl_Tim_In.Size = New System.Drawing.Size(37, 16)
        Me.lbl_Tim_In.TabIndex = 75
        Me.lbl_Tim_In.Text = "Inizio"
        '
        'lbl_agg
        '
        Me.lbl_agg.AutoSize = True
        Me.lbl_agg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_agg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_agg.ForeColor = System.Drawing.Color.Black
        Me.lbl_agg.Location = New System.Drawing.Point(111, 163)
        Me.lbl_agg.Name = "lbl_agg"
        Me.lbl_agg.Size = New System.Drawing.Size(29, 15)
        Me.lbl_agg.TabIndex = 74
        Me.lbl_agg.Text = "Agg"
        '
        'lbl_In_1
        '
        Me.lbl_In_1.AutoSize = True
        Me.lbl_In_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_In_1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_In_1.Location = New System.Drawing.Point(3, 192)
        Me.lbl_In_1.Name = "lbl_In_1"
        Me.lbl_In_1.Size = New System.Drawing.Size(30, 16)
        Me.lbl_In_1.TabIndex = 73
        Me.lbl_In_1.Text = "Start"
        '
        'lbl_Tit_1
        '
        Me.lbl_Tit_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_1.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_1.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_1.Location = New System.Drawing.Point(102, 6)
        Me.lbl_Tit_1.Name = "lbl_Tit_1"
        Me.lbl_Tit_1.Size = New System.Drawing.Size(297, 53)
        Me.lbl_Tit_1.TabIndex = 66
        Me.lbl_Tit_1.Text = "Woman's Day"
        '
        'lbl_cont
        '
        Me.lbl_cont.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cont.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cont.ForeColor = System.Drawing.Color.Red
        Me.lbl_cont.Location = New System.Drawing.Point(168, 48)
        Me.lbl_cont.Name = "lbl_cont"
        Me.lbl_cont.Size = New System.Drawing.Size(255, 48)
        Me.lbl_cont.TabIndex = 67
        Me.lbl_cont.Text = "Contest 2019"
        '
        'lbl_Fin_1
        '
        Me.lbl_Fin_1.AutoSize = True
        Me.lbl_Fin_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Fin_1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Fin_1.Location = New System.Drawing.Point(179, 192)
        Me.lbl_Fin_1.Name = "lbl_Fin_1"
        Me.lbl_Fin_1.Size = New System.Drawing.Size(30, 16)
        Me.lbl_Fin_1.TabIndex = 72
        Me.lbl_Fin_1.Text = "Stop"
        '
        'lbl_So
        '
        Me.lbl_So.AutoSize = True
        Me.lbl_So.BackColor = System.Drawing.Color.Transparent
        Me.lbl_So.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_So.Location = New System.Drawing.Point(111, 120)
        Me.lbl_So.Name = "lbl_So"
        Me.lbl_So.Size = New System.Drawing.Size(26, 16)
        Me.lbl_So.TabIndex = 71
        Me.lbl_So.Text = "S.O"
        '
        'lbl_Copy
        '
        Me.lbl_Copy.AutoSize = True
        Me.lbl_Copy.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Copy.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Copy.Location = New System.Drawing.Point(3, 216)
        Me.lbl_Copy.Name = "lbl_Copy"
        Me.lbl_Copy.Size = New System.Drawing.Size(32, 16)
        Me.lbl_Copy.TabIndex = 69
        Me.lbl_Copy.Text = "Copy"
        '
        'lbl_Regist
        '
        Me.lbl_Regist.AutoSize = True
        Me.lbl_Regist.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Regist.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Regist.Location = New System.Drawing.Point(111, 140)
        Me.lbl_Regist.Name = "lbl_Regist"
        Me.lbl_Regist.Size = New System.Drawing.Size(26, 16)
        Me.lbl_Regist.TabIndex = 70
        Me.lbl_Regist.Text = "Reg"
        '
        'tim_Exit
        '
        Me.tim_Exit.Interval = 3000
        '
        'lbl_Day
        '
        Me.lbl_Day.BackColor = System.Drawing.Color.White
        Me.lbl_Day.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Day.ForeColor = System.Drawing.Color.Red
        Me.lbl_Day.Location = New System.Drawing.Point(356, 136)
        Me.lbl_Day.Name = "lbl_Day"
        Me.lbl_Day.Size = New System.Drawing.Size(60, 36)
        Me.lbl_Day.TabIndex = 77
        Me.lbl_Day.Text = "- 99"
        Me.lbl_Day.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_Init
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 241)
        Me.Controls.Add(Me.lbl_Day)
        Me.Controls.Add(Me.lbl_Version)
        Me.Controls.Add(Me.lbl_Tim_End)
        Me.Controls.Add(Me.lbl_Tim_In)
        Me.Controls.Add(Me.lbl_agg)
        Me.Controls.Add(Me.lbl_In_1)
        Me.Controls.Add(Me.lbl_Fin_1)
        Me.Controls.Add(Me.lbl_So)
        Me.Controls.Add(Me.lbl_Copy)
        Me.Controls.Add(Me.lbl_Regist)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tn_Exi)
        Me.Controls.Add(Me.lbl_Tit_1)
        Me.Controls.Add(Me.lbl_cont)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Init"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Init"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_Exi As System.Windows.Forms.Button
    Friend WithEvents lbl_Version As System.Windows.Forms.Label
    Friend WithEvents lbl_Tim_End As System.Windows.Forms.Label
    Friend WithEvents lbl_Tim_In As System.Windows.Forms.Label
    Friend WithEvents lbl_agg As System.Windows.Forms.Label
    Friend WithEvents lbl_In_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_cont As System.Windows.Forms.Label
    Friend WithEvents lbl_Fin_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_So As System.Windows.Forms.Label
    Friend WithEvents lbl_Copy As System.Windows.Forms.Label
    Friend WithEvents lbl_Regist As System.Windows.Forms.Label
    Friend WithEvents tim_Exit As System.Windows.Forms.Timer
    Friend WithEvents lbl_Day As System.Windows.Forms.Label
End Class
