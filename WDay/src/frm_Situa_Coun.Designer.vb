<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Situa_Coun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Situa_Coun))
        Me.btn_Esc = New System.Windows.Forms.Button()
        Me.dgv_Coun = New System.Windows.Forms.DataGridView()
        Me.tim_Activ = New System.Windows.Forms.Timer(Me.components)
        Me.dgv_Coun_Qso = New System.Windows.Forms.DataGridView()
        CType(Me.dgv_Coun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_Coun_Qso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Esc
        '
        Me.btn_Esc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Esc.Location = New System.Drawing.Point(5, 267)
        Me.btn_Esc.Name = "btn_Esc"
        Me.btn_Esc.Size = New System.Drawing.Size(177, 23)
        Me.btn_Esc.TabIndex = 0
        Me.btn_Esc.Text = "Exit"
        Me.btn_Esc.UseVisualStyleBackColor = True
        '
        'dgv_Coun
        '
        Me.dgv_Coun.AllowUserToAddRows = False
        Me.dgv_Coun.AllowUserToDeleteRows = False
        Me.dgv_Coun.AllowUserToResizeColumns = False
        Me.dgv_Coun.AllowUserToResizeRows = False
        Me.dgv_Coun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Coun.Location = New System.Drawing.Point(5, 9)
        Me.dgv_Coun.Name = "dgv_Coun"
        Me.dgv_Coun.ReadOnly = True
        Me.dgv_Coun.RowHeadersWidth = 25
        Me.dgv_Coun.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Coun.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Coun.Size = New System.Drawing.Size(177, 113)
        Me.dgv_Coun.TabIndex = 1
        '
        'tim_Activ
        '
        Me.tim_Activ.Interval = 250
        '
        'dgv_Coun_Qso
        '
        Me.dgv_Coun_Qso.AllowUserToAddRows = False
        Me.dgv_Coun_Qso.AllowUserToDeleteRows = False
        Me.dgv_Coun_Qso.AllowUserToResizeColumns = False
        Me.dgv_Coun_Qso.AllowUserToResizeRows = False
        Me.dgv_Coun_Qso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Coun_Qso.Location = New System.Drawing.Point(5, 128)
        Me.dgv_Coun_Qso.Name = "dgv_Coun_Qso"
        Me.dgv_Coun_Qso.ReadOnly = True
        Me.dgv_Coun_Qso.RowHeadersWidth = 25
        Me.dgv_Coun_Qso.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Coun_Qso.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Coun_Qso.Size = New System.Drawing.Size(177, 133)
        Me.dgv_Coun_Qso.TabIndex = 2
        '
        'frm_Situa_Coun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(189, 296)
        Me.Controls.Add(Me.dgv_Coun_Qso)
        Me.Controls.Add(Me.dgv_Coun)
        Me.Controls.Add(Me.btn_Esc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Situa_Coun"
        Me.Text = "Country"
        Me.TopMost = True
        CType(Me.dgv_Coun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_Coun_Qso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Esc As System.Windows.Forms.Button
    Friend WithEvents dgv_Coun As System.Windows.Forms.DataGridView
    Friend WithEvents tim_Activ As System.Windows.Forms.Timer
    Friend WithEvents dgv_Coun_Qso As System.Windows.Forms.DataGridView
End Class
