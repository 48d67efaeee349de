<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Agg_Soft
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Agg_Soft))
        Me.lbl_Agg_Tit = New System.Windows.Forms.Label
        Me.btn_Chiudi = New System.Windows.Forms.Button
        Me.lbl_Msg = New System.Windows.Forms.Label
        Me.tim_Close = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_1 = New System.Windows.Forms.Label
        Me.lbl_2 = New System.Windows.Forms.Label
        Me.btn_Download = New System.Windows.Forms.Button
        Me.btn_Vai = New System.Windows.Forms.Button
        Me.btn_Man = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl_Agg_Tit
        '
        Me.lbl_Agg_Tit.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Agg_Tit.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Agg_Tit.ForeColor = System.Drawing.Color.Red
        Me.lbl_Agg_Tit.Location = New System.Drawing.Point(10, -1)
        Me.lbl_Agg_Tit.Name = "lbl_Agg_Tit"
        Me.lbl_Agg_Tit.Size = New System.Drawing.Size(328, 46)
        Me.lbl_Agg_Tit.TabIndex = 18
        Me.lbl_Agg_Tit.Text = "Agg. Software "
        Me.lbl_Agg_Tit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Chiudi
        '
        Me.btn_Chiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Chiudi.Location = New System.Drawing.Point(253, 179)
        Me.btn_Chiudi.Name = "btn_Chiudi"
        Me.btn_Chiudi.Size = New System.Drawing.Size(85, 23)
        Me.btn_Chiudi.TabIndex = 17
        Me.btn_Chiudi.Text = "Più Tardi"
        Me.btn_Chiudi.UseVisualStyleBackColor = True
        '
        'lbl_Msg
        '
        Me.lbl_Msg.BackColor = System.Drawing.Color.White
        Me.lbl_Msg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Msg.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Msg.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Msg.Location = New System.Drawing.Point(10, 45)
        Me.lbl_Msg.Name = "lbl_Msg"
        Me.lbl_Msg.Size = New System.Drawing.Size(328, 125)
        Me.lbl_Msg.TabIndex = 16
        Me.lbl_Msg.Text = "Label1"
        Me.lbl_Msg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tim_Close
        '
        Me.tim_Close.Interval = 1000
        '
        'lbl_1
        '
        Me.lbl_1.AutoSize = True
        Me.lbl_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_1.ForeColor = System.Drawing.Color.Blue
        Me.lbl_1.Location = New System.Drawing.Point(156, 98)
        Me.lbl_1.Name = "lbl_1"
        Me.lbl_1.Size = New System.Drawing.Size(14, 19)
        Me.lbl_1.TabIndex = 19
        Me.lbl_1.Text = "-"
        Me.lbl_1.Visible = False
        '
        'lbl_2
        '
        Me.lbl_2.AutoSize = True
        Me.lbl_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_2.ForeColor = System.Drawing.Color.Blue
        Me.lbl_2.Location = New System.Drawing.Point(167, 98)
        Me.lbl_2.Name = "lbl_2"
        Me.lbl_2.Size = New System.Drawing.Size(27, 19)
        Me.lbl_2.TabIndex = 20
        Me.lbl_2.Text = "10"
        Me.lbl_2.Visible = False
        '
        'btn_Download
        '
        Me.btn_Download.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Download.Location = New System.Drawing.Point(10, 179)
        Me.btn_Download.Name = "btn_Download"
        Me.btn_Download.Size = New System.Drawing.Size(85, 23)
        Me.btn_Download.TabIndex = 24
        Me.btn_Download.Text = "Download"
        Me.btn_Download.UseVisualStyleBackColor = True
        '
        'btn_Vai
        '
        Me.btn_Vai.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Vai.Location = New System.Drawing.Point(10, 179)
        Me.btn_Vai.Name = "btn_Vai"
        Me.btn_Vai.Size = New System.Drawing.Size(85, 23)
        Me.btn_Vai.TabIndex = 25
        Me.btn_Vai.Text = "Esegui"
        Me.btn_Vai.UseVisualStyleBackColor = True
        Me.btn_Vai.Visible = False
        '
        'btn_Man
        '
        Me.btn_Man.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Man.Location = New System.Drawing.Point(130, 179)
        Me.btn_Man.Name = "btn_Man"
        Me.btn_Man.Size = New System.Drawing.Size(85, 23)
        Me.btn_Man.TabIndex = 26
        Me.btn_Man.Text = "Manuale"
        Me.btn_Man.UseVisualStyleBackColor = True
        Me.btn_Man.Visible = False
        '
        'frm_Agg_Soft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 206)
        Me.Controls.Add(Me.btn_Man)
        Me.Controls.Add(Me.lbl_2)
        Me.Controls.Add(Me.lbl_Agg_Tit)
        Me.Controls.Add(Me.btn_Chiudi)
        Me.Controls.Add(Me.lbl_1)
        Me.Controls.Add(Me.lbl_Msg)
        Me.Controls.Add(Me.btn_Vai)
        Me.Controls.Add(Me.btn_Download)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Agg_Soft"
        Me.Text = "frm_Agg_Soft"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Agg_Tit As System.Windows.Forms.Label
    Friend WithEvents btn_Chiudi As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents tim_Close As System.Windows.Forms.Timer
    Friend WithEvents lbl_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_2 As System.Windows.Forms.Label
    Friend WithEvents btn_Download As System.Windows.Forms.Button
    Friend WithEvents btn_Vai As System.Windows.Forms.Button
    Friend WithEvents btn_Man As System.Windows.Forms.Button
End Class
