<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Log_Gest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Log_Gest))
        Me.btn_Uscit = New System.Windows.Forms.Button
        Me.btn_Sav = New System.Windows.Forms.Button
        Me.lbl_Avv_Lm = New System.Windows.Forms.Label
        Me.lbl_Tit_Mod_L = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl_Id_Log = New System.Windows.Forms.Label
        Me.lbl_N_Log = New System.Windows.Forms.Label
        Me.lbl_01 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_Cal = New System.Windows.Forms.Label
        Me.rdb_Abil = New System.Windows.Forms.RadioButton
        Me.rdb_Del = New System.Windows.Forms.RadioButton
        Me.rdb_Clear = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = Global.WDay.My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(366, 138)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 83
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'btn_Sav
        '
        Me.btn_Sav.BackColor = System.Drawing.Color.White
        Me.btn_Sav.Enabled = False
        Me.btn_Sav.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sav.Image = Global.WDay.My.Resources.Resources.Save_01
        Me.btn_Sav.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Sav.Location = New System.Drawing.Point(306, 138)
        Me.btn_Sav.Name = "btn_Sav"
        Me.btn_Sav.Size = New System.Drawing.Size(54, 54)
        Me.btn_Sav.TabIndex = 545
        Me.btn_Sav.Text = "Save"
        Me.btn_Sav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Sav.UseVisualStyleBackColor = False
        '
        'lbl_Avv_Lm
        '
        Me.lbl_Avv_Lm.BackColor = System.Drawing.Color.White
        Me.lbl_Avv_Lm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avv_Lm.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avv_Lm.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avv_Lm.Location = New System.Drawing.Point(12, 78)
        Me.lbl_Avv_Lm.Name = "lbl_Avv_Lm"
        Me.lbl_Avv_Lm.Size = New System.Drawing.Size(408, 52)
        Me.lbl_Avv_Lm.TabIndex = 547
        Me.lbl_Avv_Lm.Text = "Avvisi"
        Me.lbl_Avv_Lm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Tit_Mod_L
        '
        Me.lbl_Tit_Mod_L.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Mod_L.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Mod_L.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_Mod_L.Location = New System.Drawing.Point(9, -6)
        Me.lbl_Tit_Mod_L.Name = "lbl_Tit_Mod_L"
        Me.lbl_Tit_Mod_L.Size = New System.Drawing.Size(422, 40)
        Me.lbl_Tit_Mod_L.TabIndex = 546
        Me.lbl_Tit_Mod_L.Text = "Modifiche Log"
        Me.lbl_Tit_Mod_L.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 569
        Me.Label9.Text = "Id Log"
        '
        'lbl_Id_Log
        '
        Me.lbl_Id_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Id_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Id_Log.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id_Log.Location = New System.Drawing.Point(14, 48)
        Me.lbl_Id_Log.Name = "lbl_Id_Log"
        Me.lbl_Id_Log.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Id_Log.TabIndex = 568
        Me.lbl_Id_Log.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Log
        '
        Me.lbl_N_Log.BackColor = System.Drawing.Color.White
        Me.lbl_N_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_N_Log.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Log.Location = New System.Drawing.Point(89, 50)
        Me.lbl_N_Log.Name = "lbl_N_Log"
        Me.lbl_N_Log.Size = New System.Drawing.Size(243, 22)
        Me.lbl_N_Log.TabIndex = 567
        Me.lbl_N_Log.Text = "x"
        Me.lbl_N_Log.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_01
        '
        Me.lbl_01.BackColor = System.Drawing.Color.Transparent
        Me.lbl_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_01.Location = New System.Drawing.Point(89, 35)
        Me.lbl_01.Name = "lbl_01"
        Me.lbl_01.Size = New System.Drawing.Size(243, 15)
        Me.lbl_01.TabIndex = 566
        Me.lbl_01.Text = "Nome del Log"
        Me.lbl_01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(373, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 571
        Me.Label3.Text = "Call"
        '
        'lbl_Cal
        '
        Me.lbl_Cal.BackColor = System.Drawing.Color.White
        Me.lbl_Cal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cal.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cal.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cal.Location = New System.Drawing.Point(350, 50)
        Me.lbl_Cal.Name = "lbl_Cal"
        Me.lbl_Cal.Size = New System.Drawing.Size(70, 23)
        Me.lbl_Cal.TabIndex = 570
        Me.lbl_Cal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rdb_Abil
        '
        Me.rdb_Abil.AutoSize = True
        Me.rdb_Abil.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Abil.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Abil.ForeColor = System.Drawing.Color.Blue
        Me.rdb_Abil.Location = New System.Drawing.Point(12, 169)
        Me.rdb_Abil.Name = "rdb_Abil"
        Me.rdb_Abil.Size = New System.Drawing.Size(69, 20)
        Me.rdb_Abil.TabIndex = 572
        Me.rdb_Abil.Text = "Recupera"
        Me.rdb_Abil.UseVisualStyleBackColor = False
        '
        'rdb_Del
        '
        Me.rdb_Del.AutoSize = True
        Me.rdb_Del.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Del.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_Del.ForeColor = System.Drawing.Color.Blue
        Me.rdb_Del.Location = New System.Drawing.Point(12, 140)
        Me.rdb_Del.Name = "rdb_Del"
        Me.rdb_Del.Size = New System.Drawing.Size(61, 20)
        Me.rdb_Del.TabIndex = 573
        Me.rdb_Del.Text = "Elimina"
        Me.rdb_Del.UseVisualStyleBackColor = False
        '
        'rdb_Clear
        '
        Me.rdb_Clear.AutoSize = True
        Me.rdb_Clear.BackColor = System.Drawing.Color.Transparent
        Me.rdb_Clear.Location = New System.Drawing.Point(92, 143)
        Me.rdb_Clear.Name = "rdb_Clear"
        Me.rdb_Clear.Size = New System.Drawing.Size(49, 17)
        Me.rdb_Clear.TabIndex = 574
        Me.rdb_Clear.Text = "Clear"
        Me.rdb_Clear.UseVisualStyleBackColor = False
        '
        'frm_Log_Gest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 197)
        Me.Controls.Add(Me.rdb_Clear)
        Me.Controls.Add(Me.rdb_Del)
        Me.Controls.Add(Me.rdb_Abil)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_Cal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbl_Id_Log)
        Me.Controls.Add(Me.lbl_N_Log)
        Me.Controls.Add(Me.lbl_01)
        Me.Controls.Add(Me.lbl_Avv_Lm)
        Me.Controls.Add(Me.lbl_Tit_Mod_L)
        Me.Controls.Add(Me.btn_Sav)
        Me.Controls.Add(Me.btn_Uscit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Log_Gest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Log_Gest"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
    Friend WithEvents btn_Sav As System.Windows.Forms.Button
    Friend WithEvents lbl_Avv_Lm As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_Mod_L As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_Id_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_01 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cal As System.Windows.Forms.Label
    Friend WithEvents rdb_Abil As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Del As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Clear As System.Windows.Forms.RadioButton
End Class
