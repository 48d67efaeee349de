<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Mini_Help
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Mini_Help))
        Me.lbl_Guide = New System.Windows.Forms.Label()
        Me.tim_Activ = New System.Windows.Forms.Timer(Me.components)
        Me.dgv_Help = New System.Windows.Forms.DataGridView()
        Me.btn_Chiudi = New System.Windows.Forms.Button()
        CType(Me.dgv_Help, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Guide
        '
        Me.lbl_Guide.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Guide.ForeColor = System.Drawing.Color.Red
        Me.lbl_Guide.Location = New System.Drawing.Point(3, 1)
        Me.lbl_Guide.Name = "lbl_Guide"
        Me.lbl_Guide.Size = New System.Drawing.Size(279, 28)
        Me.lbl_Guide.TabIndex = 5
        Me.lbl_Guide.Text = "Mini "
        Me.lbl_Guide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tim_Activ
        '
        Me.tim_Activ.Interval = 250
        '
        'dgv_Help
        '
        Me.dgv_Help.AllowUserToAddRows = False
        Me.dgv_Help.AllowUserToDeleteRows = False
        Me.dgv_Help.AllowUserToResizeColumns = False
        Me.dgv_Help.AllowUserToResizeRows = False
        Me.dgv_Help.BackgroundColor = System.Drawing.Color.White
        Me.dgv_Help.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Help.GridColor = System.Drawing.Color.DarkGray
        Me.dgv_Help.Location = New System.Drawing.Point(4, 32)
        Me.dgv_Help.MultiSelect = False
        Me.dgv_Help.Name = "dgv_Help"
        Me.dgv_Help.ReadOnly = True
        Me.dgv_Help.RowHeadersWidth = 25
        Me.dgv_Help.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Help.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Help.Size = New System.Drawing.Size(278, 379)
        Me.dgv_Help.TabIndex = 4
        '
        'btn_Chiudi
        '
        Me.btn_Chiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Chiudi.Location = New System.Drawing.Point(4, 417)
        Me.btn_Chiudi.Name = "btn_Chiudi"
        Me.btn_Chiudi.Size = New System.Drawing.Size(278, 23)
        Me.btn_Chiudi.TabIndex = 3
        Me.btn_Chiudi.Text = "Uscita"
        Me.btn_Chiudi.UseVisualStyleBackColor = True
        '
        'frm_Mini_Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 441)
        Me.Controls.Add(Me.lbl_Guide)
        Me.Controls.Add(Me.dgv_Help)
        Me.Controls.Add(Me.btn_Chiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Mini_Help"
        Me.Text = "Mini Help"
        CType(Me.dgv_Help, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Guide As System.Windows.Forms.Label
    Friend WithEvents tim_Activ As System.Windows.Forms.Timer
    Friend WithEvents dgv_Help As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Chiudi As System.Windows.Forms.Button
End Class
