<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Indir_Ut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Indir_Ut))
        Me.btn_Usit_02 = New System.Windows.Forms.Button()
        Me.lbl_Title_In = New System.Windows.Forms.Label()
        Me.dgv_Ind = New System.Windows.Forms.DataGridView()
        Me.btn_Vai = New System.Windows.Forms.Button()
        Me.lbl_Site = New System.Windows.Forms.Label()
        Me.lbl_Int = New System.Windows.Forms.Label()
        CType(Me.dgv_Ind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Usit_02
        '
        Me.btn_Usit_02.BackColor = System.Drawing.Color.White
        Me.btn_Usit_02.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_02.Image = My.Resources.Exit_07
        Me.btn_Usit_02.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_02.Location = New System.Drawing.Point(398, 232)
        Me.btn_Usit_02.Name = "btn_Usit_02"
        Me.btn_Usit_02.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_02.TabIndex = 262
        Me.btn_Usit_02.Text = "Exit"
        Me.btn_Usit_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_02.UseVisualStyleBackColor = False
        '
        'lbl_Title_In
        '
        Me.lbl_Title_In.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title_In.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title_In.ForeColor = System.Drawing.Color.Red
        Me.lbl_Title_In.Location = New System.Drawing.Point(12, -1)
        Me.lbl_Title_In.Name = "lbl_Title_In"
        Me.lbl_Title_In.Size = New System.Drawing.Size(438, 40)
        Me.lbl_Title_In.TabIndex = 263
        Me.lbl_Title_In.Text = "Indirizzi Utili"
        Me.lbl_Title_In.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgv_Ind
        '
        Me.dgv_Ind.AllowUserToAddRows = False
        Me.dgv_Ind.AllowUserToDeleteRows = False
        Me.dgv_Ind.AllowUserToResizeColumns = False
        Me.dgv_Ind.AllowUserToResizeRows = False
        Me.dgv_Ind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Ind.Location = New System.Drawing.Point(12, 42)
        Me.dgv_Ind.MultiSelect = False
        Me.dgv_Ind.Name = "dgv_Ind"
        Me.dgv_Ind.ReadOnly = True
        Me.dgv_Ind.RowHeadersWidth = 30
        Me.dgv_Ind.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv_Ind.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Ind.Size = New System.Drawing.Size(438, 184)
        Me.dgv_Ind.TabIndex = 264
        '
        'btn_Vai
        '
        Me.btn_Vai.BackColor = System.Drawing.Color.White
        Me.btn_Vai.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Vai.Image = My.Resources.Spunt_0432
        Me.btn_Vai.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Vai.Location = New System.Drawing.Point(12, 232)
        Me.btn_Vai.Name = "btn_Vai"
        Me.btn_Vai.Size = New System.Drawing.Size(52, 52)
        Me.btn_Vai.TabIndex = 265
        Me.btn_Vai.Text = "OK"
        Me.btn_Vai.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Vai.UseVisualStyleBackColor = False
        '
        'lbl_Site
        '
        Me.lbl_Site.BackColor = System.Drawing.Color.White
        Me.lbl_Site.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Site.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Site.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Site.Location = New System.Drawing.Point(70, 259)
        Me.lbl_Site.Name = "lbl_Site"
        Me.lbl_Site.Size = New System.Drawing.Size(322, 23)
        Me.lbl_Site.TabIndex = 266
        Me.lbl_Site.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Int
        '
        Me.lbl_Int.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Int.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Int.ForeColor = System.Drawing.Color.Red
        Me.lbl_Int.Location = New System.Drawing.Point(70, 232)
        Me.lbl_Int.Name = "lbl_Int"
        Me.lbl_Int.Size = New System.Drawing.Size(322, 23)
        Me.lbl_Int.TabIndex = 267
        Me.lbl_Int.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Int.Visible = False
        '
        'frm_Indir_Ut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 292)
        Me.Controls.Add(Me.lbl_Int)
        Me.Controls.Add(Me.lbl_Site)
        Me.Controls.Add(Me.btn_Vai)
        Me.Controls.Add(Me.dgv_Ind)
        Me.Controls.Add(Me.lbl_Title_In)
        Me.Controls.Add(Me.btn_Usit_02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Indir_Ut"
        Me.Text = "frm_Indir_Ut"
        Me.TopMost = True
        CType(Me.dgv_Ind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Usit_02 As System.Windows.Forms.Button
    Friend WithEvents lbl_Title_In As System.Windows.Forms.Label
    Friend WithEvents dgv_Ind As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Vai As System.Windows.Forms.Button
    Friend WithEvents lbl_Site As System.Windows.Forms.Label
    Friend WithEvents lbl_Int As System.Windows.Forms.Label
End Class
