<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Elenco_Country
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Elenco_Country))
        Me.lbl_Titol = New System.Windows.Forms.Label()
        Me.dgv_Coun = New System.Windows.Forms.DataGridView()
        Me.btn_Mod = New System.Windows.Forms.Button()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        CType(Me.dgv_Coun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Titol
        '
        Me.lbl_Titol.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Titol.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Titol.ForeColor = System.Drawing.Color.Red
        Me.lbl_Titol.Location = New System.Drawing.Point(11, 1)
        Me.lbl_Titol.Name = "lbl_Titol"
        Me.lbl_Titol.Size = New System.Drawing.Size(458, 47)
        Me.lbl_Titol.TabIndex = 0
        Me.lbl_Titol.Text = "Elenco Country"
        Me.lbl_Titol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgv_Coun
        '
        Me.dgv_Coun.AllowUserToAddRows = False
        Me.dgv_Coun.AllowUserToDeleteRows = False
        Me.dgv_Coun.AllowUserToResizeColumns = False
        Me.dgv_Coun.AllowUserToResizeRows = False
        Me.dgv_Coun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Coun.Location = New System.Drawing.Point(11, 51)
        Me.dgv_Coun.MultiSelect = False
        Me.dgv_Coun.Name = "dgv_Coun"
        Me.dgv_Coun.ReadOnly = True
        Me.dgv_Coun.RowHeadersWidth = 25
        Me.dgv_Coun.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Coun.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Coun.Size = New System.Drawing.Size(458, 208)
        Me.dgv_Coun.TabIndex = 1
        '
        'btn_Mod
        '
        Me.btn_Mod.BackColor = System.Drawing.Color.White
        Me.btn_Mod.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mod.Image = My.Resources.Resources.Scrivi_02
        Me.btn_Mod.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Mod.Location = New System.Drawing.Point(357, 265)
        Me.btn_Mod.Name = "btn_Mod"
        Me.btn_Mod.Size = New System.Drawing.Size(54, 54)
        Me.btn_Mod.TabIndex = 2
        Me.btn_Mod.Text = "Modif."
        Me.btn_Mod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Mod.UseVisualStyleBackColor = False
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(415, 265)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 3
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'frm_Elenco_Country
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.lbl_Titol)
        Me.Controls.Add(Me.dgv_Coun)
        Me.Controls.Add(Me.btn_Mod)
        Me.Controls.Add(Me.btn_Uscit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Elenco_Country"
        Me.Text = "frm_Elenco_Country"
        CType(Me.dgv_Coun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Titol As System.Windows.Forms.Label
    Friend WithEvents dgv_Coun As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Mod As System.Windows.Forms.Button
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
End Class
