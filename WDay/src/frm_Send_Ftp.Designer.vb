<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Send_Ftp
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
        Me.lbl_Title_Ab = New System.Windows.Forms.Label()
        Me.lbl_Log_Use = New System.Windows.Forms.Label()
        Me.lbl_Nl = New System.Windows.Forms.Label()
        Me.lbl_Name_Log = New System.Windows.Forms.Label()
        Me.lbl_Spe = New System.Windows.Forms.Label()
        Me.lbl_Send_Num = New System.Windows.Forms.Label()
        Me.lbl_Com = New System.Windows.Forms.Label()
        Me.rtb_Comment = New System.Windows.Forms.RichTextBox()
        Me.lbl_Ema = New System.Windows.Forms.Label()
        Me.txt_Ema = New System.Windows.Forms.TextBox()
        Me.rtb_Avv = New System.Windows.Forms.RichTextBox()
        Me.btn_Send = New System.Windows.Forms.Button()
        Me.btn_Send_Log = New System.Windows.Forms.Button()
        Me.btn_Uscit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_Title_Ab
        '
        Me.lbl_Title_Ab.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title_Ab.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title_Ab.ForeColor = System.Drawing.Color.Red
        Me.lbl_Title_Ab.Location = New System.Drawing.Point(7, -1)
        Me.lbl_Title_Ab.Name = "lbl_Title_Ab"
        Me.lbl_Title_Ab.Size = New System.Drawing.Size(426, 40)
        Me.lbl_Title_Ab.TabIndex = 0
        Me.lbl_Title_Ab.Text = "Invio Log al Contest Manager"
        Me.lbl_Title_Ab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Log_Use
        '
        Me.lbl_Log_Use.BackColor = System.Drawing.Color.White
        Me.lbl_Log_Use.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Log_Use.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Log_Use.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Log_Use.Location = New System.Drawing.Point(7, 42)
        Me.lbl_Log_Use.Name = "lbl_Log_Use"
        Me.lbl_Log_Use.Size = New System.Drawing.Size(426, 20)
        Me.lbl_Log_Use.TabIndex = 1
        Me.lbl_Log_Use.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Nl
        '
        Me.lbl_Nl.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Nl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nl.Location = New System.Drawing.Point(7, 68)
        Me.lbl_Nl.Name = "lbl_Nl"
        Me.lbl_Nl.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Nl.TabIndex = 2
        Me.lbl_Nl.Text = "Nome Log"
        Me.lbl_Nl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Name_Log
        '
        Me.lbl_Name_Log.BackColor = System.Drawing.Color.White
        Me.lbl_Name_Log.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Name_Log.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Name_Log.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Name_Log.Location = New System.Drawing.Point(110, 68)
        Me.lbl_Name_Log.Name = "lbl_Name_Log"
        Me.lbl_Name_Log.Size = New System.Drawing.Size(220, 20)
        Me.lbl_Name_Log.TabIndex = 3
        Me.lbl_Name_Log.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Spe
        '
        Me.lbl_Spe.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Spe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Spe.ForeColor = System.Drawing.Color.Black
        Me.lbl_Spe.Location = New System.Drawing.Point(340, 68)
        Me.lbl_Spe.Name = "lbl_Spe"
        Me.lbl_Spe.Size = New System.Drawing.Size(60, 20)
        Me.lbl_Spe.TabIndex = 4
        Me.lbl_Spe.Text = "Inviato"
        Me.lbl_Spe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Send_Num
        '
        Me.lbl_Send_Num.BackColor = System.Drawing.Color.White
        Me.lbl_Send_Num.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Send_Num.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Send_Num.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Send_Num.Location = New System.Drawing.Point(406, 68)
        Me.lbl_Send_Num.Name = "lbl_Send_Num"
        Me.lbl_Send_Num.Size = New System.Drawing.Size(27, 20)
        Me.lbl_Send_Num.TabIndex = 5
        Me.lbl_Send_Num.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Com
        '
        Me.lbl_Com.AutoSize = True
        Me.lbl_Com.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Com.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Com.Location = New System.Drawing.Point(7, 94)
        Me.lbl_Com.Name = "lbl_Com"
        Me.lbl_Com.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Com.TabIndex = 6
        Me.lbl_Com.Text = "Comment"
        '
        'rtb_Comment
        '
        Me.rtb_Comment.BackColor = System.Drawing.Color.White
        Me.rtb_Comment.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Comment.Location = New System.Drawing.Point(7, 110)
        Me.rtb_Comment.Name = "rtb_Comment"
        Me.rtb_Comment.Size = New System.Drawing.Size(426, 90)
        Me.rtb_Comment.TabIndex = 7
        Me.rtb_Comment.Text = ""
        '
        'lbl_Ema
        '
        Me.lbl_Ema.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ema.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ema.Location = New System.Drawing.Point(7, 208)
        Me.lbl_Ema.Name = "lbl_Ema"
        Me.lbl_Ema.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Ema.TabIndex = 8
        Me.lbl_Ema.Text = "New E-mail"
        Me.lbl_Ema.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Ema
        '
        Me.txt_Ema.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ema.Location = New System.Drawing.Point(110, 207)
        Me.txt_Ema.MaxLength = 100
        Me.txt_Ema.Name = "txt_Ema"
        Me.txt_Ema.Size = New System.Drawing.Size(323, 22)
        Me.txt_Ema.TabIndex = 9
        '
        'rtb_Avv
        '
        Me.rtb_Avv.BackColor = System.Drawing.Color.White
        Me.rtb_Avv.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_Avv.ForeColor = System.Drawing.Color.Blue
        Me.rtb_Avv.Location = New System.Drawing.Point(7, 236)
        Me.rtb_Avv.Name = "rtb_Avv"
        Me.rtb_Avv.ReadOnly = True
        Me.rtb_Avv.Size = New System.Drawing.Size(426, 76)
        Me.rtb_Avv.TabIndex = 10
        Me.rtb_Avv.TabStop = False
        Me.rtb_Avv.Text = ""
        '
        'btn_Send
        '
        Me.btn_Send.BackColor = System.Drawing.Color.White
        Me.btn_Send.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Send.Image = My.Resources.Resources.send_9
        Me.btn_Send.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Send.Location = New System.Drawing.Point(7, 318)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(54, 54)
        Me.btn_Send.TabIndex = 11
        Me.btn_Send.Text = "Ok"
        Me.btn_Send.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Send.UseVisualStyleBackColor = False
        '
        'btn_Send_Log
        '
        Me.btn_Send_Log.BackColor = System.Drawing.Color.White
        Me.btn_Send_Log.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Send_Log.Location = New System.Drawing.Point(70, 318)
        Me.btn_Send_Log.Name = "btn_Send_Log"
        Me.btn_Send_Log.Size = New System.Drawing.Size(300, 54)
        Me.btn_Send_Log.TabIndex = 12
        Me.btn_Send_Log.Text = "Pagina web - Email Personale"
        Me.btn_Send_Log.UseVisualStyleBackColor = False
        '
        'btn_Uscit
        '
        Me.btn_Uscit.BackColor = System.Drawing.Color.White
        Me.btn_Uscit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Uscit.Image = My.Resources.Resources.Exit_07
        Me.btn_Uscit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Uscit.Location = New System.Drawing.Point(379, 318)
        Me.btn_Uscit.Name = "btn_Uscit"
        Me.btn_Uscit.Size = New System.Drawing.Size(54, 54)
        Me.btn_Uscit.TabIndex = 13
        Me.btn_Uscit.Text = "Exit"
        Me.btn_Uscit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Uscit.UseVisualStyleBackColor = False
        '
        'frm_Send_Ftp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 378)
        Me.Controls.Add(Me.lbl_Title_Ab)
        Me.Controls.Add(Me.lbl_Log_Use)
        Me.Controls.Add(Me.lbl_Nl)
        Me.Controls.Add(Me.lbl_Name_Log)
        Me.Controls.Add(Me.lbl_Spe)
        Me.Controls.Add(Me.lbl_Send_Num)
        Me.Controls.Add(Me.lbl_Com)
        Me.Controls.Add(Me.rtb_Comment)
        Me.Controls.Add(Me.lbl_Ema)
        Me.Controls.Add(Me.txt_Ema)
        Me.Controls.Add(Me.rtb_Avv)
        Me.Controls.Add(Me.btn_Send)
        Me.Controls.Add(Me.btn_Send_Log)
        Me.Controls.Add(Me.btn_Uscit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frm_Send_Ftp"
        Me.Text = "frm_Send_Ftp"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title_Ab As System.Windows.Forms.Label
    Friend WithEvents lbl_Log_Use As System.Windows.Forms.Label
    Friend WithEvents lbl_Nl As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_Log As System.Windows.Forms.Label
    Friend WithEvents lbl_Spe As System.Windows.Forms.Label
    Friend WithEvents lbl_Send_Num As System.Windows.Forms.Label
    Friend WithEvents lbl_Com As System.Windows.Forms.Label
    Friend WithEvents rtb_Comment As System.Windows.Forms.RichTextBox
    Friend WithEvents lbl_Ema As System.Windows.Forms.Label
    Friend WithEvents txt_Ema As System.Windows.Forms.TextBox
    Friend WithEvents rtb_Avv As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_Send As System.Windows.Forms.Button
    Friend WithEvents btn_Send_Log As System.Windows.Forms.Button
    Friend WithEvents btn_Uscit As System.Windows.Forms.Button
End Class
