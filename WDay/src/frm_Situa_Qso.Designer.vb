<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Situa_Qso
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Situa_Qso))
        Me.btn_Change = New System.Windows.Forms.Button()
        Me.btn_Exi = New System.Windows.Forms.Button()
        Me.dgv_Qso = New System.Windows.Forms.DataGridView()
        Me.tim_Activ = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dgv_Qso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Change
        '
        Me.btn_Change.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Change.Location = New System.Drawing.Point(1, 164)
        Me.btn_Change.Name = "btn_Change"
        Me.btn_Change.Size = New System.Drawing.Size(80, 23)
        Me.btn_Change.TabIndex = 0
        Me.btn_Change.Text = "Cambia"
        Me.btn_Change.UseVisualStyleBackColor = True
        '
        'btn_Exi
        '
        Me.btn_Exi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exi.Location = New System.Drawing.Point(83, 164)
        Me.btn_Exi.Name = "btn_Exi"
        Me.btn_Exi.Size = New System.Drawing.Size(80, 23)
        Me.btn_Exi.TabIndex = 1
        Me.btn_Exi.Text = "Exit"
        Me.btn_Exi.UseVisualStyleBackColor = True
        '
        'dgv_Qso
        '
        Me.dgv_Qso.AllowUserToAddRows = False
        Me.dgv_Qso.AllowUserToDeleteRows = False
        Me.dgv_Qso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Qso.Location = New System.Drawing.Point(3, 8)
        Me.dgv_Qso.MultiSelect = False
        Me.dgv_Qso.Name = "dgv_Qso"
        Me.dgv_Qso.ReadOnly = True
        Me.dgv_Qso.RowHeadersWidth = 25
        Me.dgv_Qso.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Qso.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Qso.Size = New System.Drawing.Size(158, 150)
        Me.dgv_Qso.TabIndex = 2
        '
        'tim_Activ
        '
        Me.tim_Activ.Interval = 250
        '
        'frm_Situa_Qso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(165, 189)
        Me.Controls.Add(Me.dgv_Qso)
        Me.Controls.Add(Me.btn_Exi)
        Me.Controls.Add(Me.btn_Change)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Situa_Qso"
        Me.Text = "Qso"
        Me.TopMost = True
        CType(Me.dgv_Qso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Change As System.Windows.Forms.Button
    Friend WithEvents btn_Exi As System.Windows.Forms.Button
    Friend WithEvents dgv_Qso As System.Windows.Forms.DataGridView
    Friend WithEvents tim_Activ As System.Windows.Forms.Timer
End Class
