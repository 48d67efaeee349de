<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Ana_U_L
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Ana_U_L))
        Me.lbl_Sig_Con_I = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbl_Desc_Con_I = New System.Windows.Forms.Label()
        Me.lbl_Year = New System.Windows.Forms.Label()
        Me.lbl_ye = New System.Windows.Forms.Label()
        Me.lbl_As_M = New System.Windows.Forms.Label()
        Me.lbl_Aw_M = New System.Windows.Forms.Label()
        Me.lbl_Wd_M = New System.Windows.Forms.Label()
        Me.lbl_Ita_M = New System.Windows.Forms.Label()
        Me.lbl_Naz_M = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lbl_Countr_Re = New System.Windows.Forms.Label()
        Me.lbl_Onor = New System.Windows.Forms.Label()
        Me.lbl_Re_Tx = New System.Windows.Forms.Label()
        Me.lbl_Re_Re = New System.Windows.Forms.Label()
        Me.lbl_Abi = New System.Windows.Forms.Label()
        Me.lbl_Cr2 = New System.Windows.Forms.Label()
        Me.lbl_Ita_Est = New System.Windows.Forms.Label()
        Me.lbl_onor_St = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lbl_R_Tx = New System.Windows.Forms.Label()
        Me.lbl_pv = New System.Windows.Forms.Label()
        Me.lbl_Re = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lbl_Pv_tx = New System.Windows.Forms.Label()
        Me.lbl_Op = New System.Windows.Forms.Label()
        Me.lbl_Call = New System.Windows.Forms.Label()
        Me.lbl_Call_M1 = New System.Windows.Forms.Label()
        Me.btn_Usit_03 = New System.Windows.Forms.Button()
        Me.lbl_Tit_I = New System.Windows.Forms.Label()
        Me.lbl_Oper = New System.Windows.Forms.Label()
        Me.lbl_Gen = New System.Windows.Forms.Label()
        Me.lbl_Pv_r = New System.Windows.Forms.Label()
        Me.lbl_Pv_T = New System.Windows.Forms.Label()
        Me.lbl_Cap_R = New System.Windows.Forms.Label()
        Me.lbl_Cap_T = New System.Windows.Forms.Label()
        Me.lbl_I_Est = New System.Windows.Forms.Label()
        Me.lbl_Ema_2 = New System.Windows.Forms.Label()
        Me.lbl_Ema_1 = New System.Windows.Forms.Label()
        Me.lbl_Cqz = New System.Windows.Forms.Label()
        Me.lbl_Itu = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_coun_Rt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_Id = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_Anz = New System.Windows.Forms.Label()
        Me.lbl_Tit_Na = New System.Windows.Forms.Label()
        Me.lbl_Avvi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_Sig_Con_I
        '
        Me.lbl_Sig_Con_I.BackColor = System.Drawing.Color.White
        Me.lbl_Sig_Con_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Sig_Con_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sig_Con_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Sig_Con_I.Location = New System.Drawing.Point(398, 165)
        Me.lbl_Sig_Con_I.Name = "lbl_Sig_Con_I"
        Me.lbl_Sig_Con_I.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Sig_Con_I.TabIndex = 231
        Me.lbl_Sig_Con_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(442, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 13)
        Me.Label28.TabIndex = 230
        Me.Label28.Text = "Continent"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(251, 152)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 229
        Me.Label33.Text = "Cq Zone"
        '
        'lbl_Desc_Con_I
        '
        Me.lbl_Desc_Con_I.BackColor = System.Drawing.Color.White
        Me.lbl_Desc_Con_I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Desc_Con_I.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Desc_Con_I.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Desc_Con_I.Location = New System.Drawing.Point(444, 166)
        Me.lbl_Desc_Con_I.Name = "lbl_Desc_Con_I"
        Me.lbl_Desc_Con_I.Size = New System.Drawing.Size(156, 22)
        Me.lbl_Desc_Con_I.TabIndex = 226
        Me.lbl_Desc_Con_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Year
        '
        Me.lbl_Year.BackColor = System.Drawing.Color.White
        Me.lbl_Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Year.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Year.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Year.Location = New System.Drawing.Point(457, 211)
        Me.lbl_Year.Name = "lbl_Year"
        Me.lbl_Year.Size = New System.Drawing.Size(70, 22)
        Me.lbl_Year.TabIndex = 158
        Me.lbl_Year.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_ye
        '
        Me.lbl_ye.AutoSize = True
        Me.lbl_ye.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ye.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ye.Location = New System.Drawing.Point(478, 196)
        Me.lbl_ye.Name = "lbl_ye"
        Me.lbl_ye.Size = New System.Drawing.Size(36, 13)
        Me.lbl_ye.TabIndex = 157
        Me.lbl_ye.Text = "Anno"
        '
        'lbl_As_M
        '
        Me.lbl_As_M.BackColor = System.Drawing.Color.White
        Me.lbl_As_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_As_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_As_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_As_M.Location = New System.Drawing.Point(143, 166)
        Me.lbl_As_M.Name = "lbl_As_M"
        Me.lbl_As_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_As_M.TabIndex = 144
        Me.lbl_As_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Aw_M
        '
        Me.lbl_Aw_M.BackColor = System.Drawing.Color.White
        Me.lbl_Aw_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Aw_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Aw_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Aw_M.Location = New System.Drawing.Point(111, 166)
        Me.lbl_Aw_M.Name = "lbl_Aw_M"
        Me.lbl_Aw_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Aw_M.TabIndex = 143
        Me.lbl_Aw_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Wd_M
        '
        Me.lbl_Wd_M.BackColor = System.Drawing.Color.White
        Me.lbl_Wd_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Wd_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wd_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Wd_M.Location = New System.Drawing.Point(79, 166)
        Me.lbl_Wd_M.Name = "lbl_Wd_M"
        Me.lbl_Wd_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Wd_M.TabIndex = 142
        Me.lbl_Wd_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita_M
        '
        Me.lbl_Ita_M.BackColor = System.Drawing.Color.White
        Me.lbl_Ita_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ita_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ita_M.Location = New System.Drawing.Point(46, 166)
        Me.lbl_Ita_M.Name = "lbl_Ita_M"
        Me.lbl_Ita_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Ita_M.TabIndex = 141
        Me.lbl_Ita_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Naz_M
        '
        Me.lbl_Naz_M.BackColor = System.Drawing.Color.White
        Me.lbl_Naz_M.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Naz_M.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Naz_M.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Naz_M.Location = New System.Drawing.Point(12, 166)
        Me.lbl_Naz_M.Name = "lbl_Naz_M"
        Me.lbl_Naz_M.Size = New System.Drawing.Size(26, 22)
        Me.lbl_Naz_M.TabIndex = 140
        Me.lbl_Naz_M.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(110, 151)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 13)
        Me.Label55.TabIndex = 139
        Me.Label55.Text = "Awc"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(145, 151)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.TabIndex = 138
        Me.Label59.Text = "A.s."
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(76, 151)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(36, 13)
        Me.Label60.TabIndex = 137
        Me.Label60.Text = "W.D."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(48, 151)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 13)
        Me.Label61.TabIndex = 136
        Me.Label61.Text = "Ita"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(11, 151)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(29, 13)
        Me.Label64.TabIndex = 135
        Me.Label64.Text = "Naz"
        '
        'lbl_Countr_Re
        '
        Me.lbl_Countr_Re.BackColor = System.Drawing.Color.White
        Me.lbl_Countr_Re.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Countr_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Countr_Re.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Countr_Re.Location = New System.Drawing.Point(12, 113)
        Me.lbl_Countr_Re.Name = "lbl_Countr_Re"
        Me.lbl_Countr_Re.Size = New System.Drawing.Size(175, 22)
        Me.lbl_Countr_Re.TabIndex = 132
        Me.lbl_Countr_Re.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Onor
        '
        Me.lbl_Onor.BackColor = System.Drawing.Color.White
        Me.lbl_Onor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Onor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Onor.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Onor.Location = New System.Drawing.Point(398, 211)
        Me.lbl_Onor.Name = "lbl_Onor"
        Me.lbl_Onor.Size = New System.Drawing.Size(43, 23)
        Me.lbl_Onor.TabIndex = 126
        Me.lbl_Onor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Re_Tx
        '
        Me.lbl_Re_Tx.BackColor = System.Drawing.Color.White
        Me.lbl_Re_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Re_Tx.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re_Tx.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Re_Tx.Location = New System.Drawing.Point(429, 113)
        Me.lbl_Re_Tx.Name = "lbl_Re_Tx"
        Me.lbl_Re_Tx.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Re_Tx.TabIndex = 125
        Me.lbl_Re_Tx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Re_Re
        '
        Me.lbl_Re_Re.BackColor = System.Drawing.Color.White
        Me.lbl_Re_Re.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Re_Re.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re_Re.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Re_Re.Location = New System.Drawing.Point(409, 66)
        Me.lbl_Re_Re.Name = "lbl_Re_Re"
        Me.lbl_Re_Re.Size = New System.Drawing.Size(55, 22)
        Me.lbl_Re_Re.TabIndex = 121
        Me.lbl_Re_Re.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Abi
        '
        Me.lbl_Abi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Abi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Abi.Location = New System.Drawing.Point(45, 136)
        Me.lbl_Abi.Name = "lbl_Abi"
        Me.lbl_Abi.Size = New System.Drawing.Size(76, 14)
        Me.lbl_Abi.TabIndex = 117
        Me.lbl_Abi.Text = "Abilitazioni"
        Me.lbl_Abi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cr2
        '
        Me.lbl_Cr2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cr2.Location = New System.Drawing.Point(16, 97)
        Me.lbl_Cr2.Name = "lbl_Cr2"
        Me.lbl_Cr2.Size = New System.Drawing.Size(176, 16)
        Me.lbl_Cr2.TabIndex = 106
        Me.lbl_Cr2.Text = "Country"
        Me.lbl_Cr2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ita_Est
        '
        Me.lbl_Ita_Est.AutoSize = True
        Me.lbl_Ita_Est.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ita_Est.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ita_Est.ForeColor = System.Drawing.Color.Black
        Me.lbl_Ita_Est.Location = New System.Drawing.Point(190, 151)
        Me.lbl_Ita_Est.Name = "lbl_Ita_Est"
        Me.lbl_Ita_Est.Size = New System.Drawing.Size(59, 13)
        Me.lbl_Ita_Est.TabIndex = 104
        Me.lbl_Ita_Est.Text = "It. Estero"
        '
        'lbl_onor_St
        '
        Me.lbl_onor_St.AutoSize = True
        Me.lbl_onor_St.BackColor = System.Drawing.Color.Transparent
        Me.lbl_onor_St.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_onor_St.ForeColor = System.Drawing.Color.Black
        Me.lbl_onor_St.Location = New System.Drawing.Point(391, 194)
        Me.lbl_onor_St.Name = "lbl_onor_St"
        Me.lbl_onor_St.Size = New System.Drawing.Size(55, 13)
        Me.lbl_onor_St.TabIndex = 102
        Me.lbl_onor_St.Text = "Onorario"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(518, 97)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(52, 13)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "Cap Rtx"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(245, 195)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 13)
        Me.Label57.TabIndex = 96
        Me.Label57.Text = "Email 2"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(80, 194)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(37, 13)
        Me.Label58.TabIndex = 99
        Me.Label58.Text = "Email"
        '
        'lbl_R_Tx
        '
        Me.lbl_R_Tx.AutoSize = True
        Me.lbl_R_Tx.BackColor = System.Drawing.Color.Transparent
        Me.lbl_R_Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_R_Tx.ForeColor = System.Drawing.Color.Black
        Me.lbl_R_Tx.Location = New System.Drawing.Point(431, 97)
        Me.lbl_R_Tx.Name = "lbl_R_Tx"
        Me.lbl_R_Tx.Size = New System.Drawing.Size(57, 13)
        Me.lbl_R_Tx.TabIndex = 95
        Me.lbl_R_Tx.Text = "Reg. Rtx"
        '
        'lbl_pv
        '
        Me.lbl_pv.AutoSize = True
        Me.lbl_pv.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pv.ForeColor = System.Drawing.Color.Black
        Me.lbl_pv.Location = New System.Drawing.Point(357, 53)
        Me.lbl_pv.Name = "lbl_pv"
        Me.lbl_pv.Size = New System.Drawing.Size(48, 13)
        Me.lbl_pv.TabIndex = 89
        Me.lbl_pv.Text = "Pv Res"
        '
        'lbl_Re
        '
        Me.lbl_Re.AutoSize = True
        Me.lbl_Re.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Re.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Re.ForeColor = System.Drawing.Color.Black
        Me.lbl_Re.Location = New System.Drawing.Point(411, 53)
        Me.lbl_Re.Name = "lbl_Re"
        Me.lbl_Re.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Re.TabIndex = 87
        Me.lbl_Re.Text = "Reg. Res"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(515, 53)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 93
        Me.Label62.Text = "Cap Res"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(323, 53)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 13)
        Me.Label63.TabIndex = 86
        Me.Label63.Text = "M F"
        '
        'lbl_Pv_tx
        '
        Me.lbl_Pv_tx.AutoSize = True
        Me.lbl_Pv_tx.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Pv_tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_tx.ForeColor = System.Drawing.Color.Black
        Me.lbl_Pv_tx.Location = New System.Drawing.Point(380, 97)
        Me.lbl_Pv_tx.Name = "lbl_Pv_tx"
        Me.lbl_Pv_tx.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Pv_tx.TabIndex = 85
        Me.lbl_Pv_tx.Text = "Pv Rtx"
        '
        'lbl_Op
        '
        Me.lbl_Op.AutoSize = True
        Me.lbl_Op.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Op.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Op.ForeColor = System.Drawing.Color.Black
        Me.lbl_Op.Location = New System.Drawing.Point(198, 53)
        Me.lbl_Op.Name = "lbl_Op"
        Me.lbl_Op.Size = New System.Drawing.Size(63, 13)
        Me.lbl_Op.TabIndex = 84
        Me.lbl_Op.Text = "Operatore"
        '
        'lbl_Call
        '
        Me.lbl_Call.AutoSize = True
        Me.lbl_Call.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Call.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call.Location = New System.Drawing.Point(54, 53)
        Me.lbl_Call.Name = "lbl_Call"
        Me.lbl_Call.Size = New System.Drawing.Size(51, 13)
        Me.lbl_Call.TabIndex = 83
        Me.lbl_Call.Text = "Callsign"
        '
        'lbl_Call_M1
        '
        Me.lbl_Call_M1.BackColor = System.Drawing.Color.White
        Me.lbl_Call_M1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Call_M1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Call_M1.ForeColor = System.Drawing.Color.Red
        Me.lbl_Call_M1.Location = New System.Drawing.Point(12, 66)
        Me.lbl_Call_M1.Name = "lbl_Call_M1"
        Me.lbl_Call_M1.Size = New System.Drawing.Size(140, 22)
        Me.lbl_Call_M1.TabIndex = 153
        Me.lbl_Call_M1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_Usit_03
        '
        Me.btn_Usit_03.BackColor = System.Drawing.Color.White
        Me.btn_Usit_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Usit_03.Image = My.Resources.Resources.Exit_07
        Me.btn_Usit_03.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Usit_03.Location = New System.Drawing.Point(548, 245)
        Me.btn_Usit_03.Name = "btn_Usit_03"
        Me.btn_Usit_03.Size = New System.Drawing.Size(52, 52)
        Me.btn_Usit_03.TabIndex = 9
        Me.btn_Usit_03.Text = "Exit"
        Me.btn_Usit_03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Usit_03.UseVisualStyleBackColor = False
        '
        'lbl_Tit_I
        '
        Me.lbl_Tit_I.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_I.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_I.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tit_I.Location = New System.Drawing.Point(13, 4)
        Me.lbl_Tit_I.Name = "lbl_Tit_I"
        Me.lbl_Tit_I.Size = New System.Drawing.Size(587, 39)
        Me.lbl_Tit_I.TabIndex = 14
        Me.lbl_Tit_I.Text = "Intestatario Log"
        Me.lbl_Tit_I.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Oper
        '
        Me.lbl_Oper.BackColor = System.Drawing.Color.White
        Me.lbl_Oper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Oper.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Oper.ForeColor = System.Drawing.Color.Red
        Me.lbl_Oper.Location = New System.Drawing.Point(166, 66)
        Me.lbl_Oper.Name = "lbl_Oper"
        Me.lbl_Oper.Size = New System.Drawing.Size(140, 22)
        Me.lbl_Oper.TabIndex = 154
        Me.lbl_Oper.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Gen
        '
        Me.lbl_Gen.BackColor = System.Drawing.Color.White
        Me.lbl_Gen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Gen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Gen.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Gen.Location = New System.Drawing.Point(322, 66)
        Me.lbl_Gen.Name = "lbl_Gen"
        Me.lbl_Gen.Size = New System.Drawing.Size(29, 22)
        Me.lbl_Gen.TabIndex = 232
        Me.lbl_Gen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pv_r
        '
        Me.lbl_Pv_r.BackColor = System.Drawing.Color.White
        Me.lbl_Pv_r.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pv_r.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_r.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pv_r.Location = New System.Drawing.Point(360, 66)
        Me.lbl_Pv_r.Name = "lbl_Pv_r"
        Me.lbl_Pv_r.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Pv_r.TabIndex = 233
        Me.lbl_Pv_r.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Pv_T
        '
        Me.lbl_Pv_T.BackColor = System.Drawing.Color.White
        Me.lbl_Pv_T.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Pv_T.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Pv_T.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Pv_T.Location = New System.Drawing.Point(383, 113)
        Me.lbl_Pv_T.Name = "lbl_Pv_T"
        Me.lbl_Pv_T.Size = New System.Drawing.Size(40, 22)
        Me.lbl_Pv_T.TabIndex = 234
        Me.lbl_Pv_T.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cap_R
        '
        Me.lbl_Cap_R.BackColor = System.Drawing.Color.White
        Me.lbl_Cap_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cap_R.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cap_R.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cap_R.Location = New System.Drawing.Point(490, 66)
        Me.lbl_Cap_R.Name = "lbl_Cap_R"
        Me.lbl_Cap_R.Size = New System.Drawing.Size(110, 22)
        Me.lbl_Cap_R.TabIndex = 235
        Me.lbl_Cap_R.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cap_T
        '
        Me.lbl_Cap_T.BackColor = System.Drawing.Color.White
        Me.lbl_Cap_T.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cap_T.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cap_T.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cap_T.Location = New System.Drawing.Point(490, 113)
        Me.lbl_Cap_T.Name = "lbl_Cap_T"
        Me.lbl_Cap_T.Size = New System.Drawing.Size(110, 22)
        Me.lbl_Cap_T.TabIndex = 236
        Me.lbl_Cap_T.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_I_Est
        '
        Me.lbl_I_Est.BackColor = System.Drawing.Color.White
        Me.lbl_I_Est.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_I_Est.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I_Est.ForeColor = System.Drawing.Color.Blue
        Me.lbl_I_Est.Location = New System.Drawing.Point(198, 166)
        Me.lbl_I_Est.Name = "lbl_I_Est"
        Me.lbl_I_Est.Size = New System.Drawing.Size(37, 22)
        Me.lbl_I_Est.TabIndex = 237
        Me.lbl_I_Est.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ema_2
        '
        Me.lbl_Ema_2.BackColor = System.Drawing.Color.White
        Me.lbl_Ema_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ema_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ema_2.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ema_2.Location = New System.Drawing.Point(193, 212)
        Me.lbl_Ema_2.Name = "lbl_Ema_2"
        Me.lbl_Ema_2.Size = New System.Drawing.Size(165, 22)
        Me.lbl_Ema_2.TabIndex = 238
        Me.lbl_Ema_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Ema_1
        '
        Me.lbl_Ema_1.BackColor = System.Drawing.Color.White
        Me.lbl_Ema_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Ema_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ema_1.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Ema_1.Location = New System.Drawing.Point(12, 212)
        Me.lbl_Ema_1.Name = "lbl_Ema_1"
        Me.lbl_Ema_1.Size = New System.Drawing.Size(165, 22)
        Me.lbl_Ema_1.TabIndex = 239
        Me.lbl_Ema_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Cqz
        '
        Me.lbl_Cqz.BackColor = System.Drawing.Color.White
        Me.lbl_Cqz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cqz.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cqz.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Cqz.Location = New System.Drawing.Point(254, 166)
        Me.lbl_Cqz.Name = "lbl_Cqz"
        Me.lbl_Cqz.Size = New System.Drawing.Size(43, 23)
        Me.lbl_Cqz.TabIndex = 240
        Me.lbl_Cqz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Itu
        '
        Me.lbl_Itu.BackColor = System.Drawing.Color.White
        Me.lbl_Itu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Itu.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Itu.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Itu.Location = New System.Drawing.Point(327, 166)
        Me.lbl_Itu.Name = "lbl_Itu"
        Me.lbl_Itu.Size = New System.Drawing.Size(37, 22)
        Me.lbl_Itu.TabIndex = 242
        Me.lbl_Itu.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(319, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 241
        Me.Label3.Text = "Itu Zon"
        '
        'lbl_coun_Rt
        '
        Me.lbl_coun_Rt.BackColor = System.Drawing.Color.White
        Me.lbl_coun_Rt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_coun_Rt.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_coun_Rt.ForeColor = System.Drawing.Color.Blue
        Me.lbl_coun_Rt.Location = New System.Drawing.Point(198, 113)
        Me.lbl_coun_Rt.Name = "lbl_coun_Rt"
        Me.lbl_coun_Rt.Size = New System.Drawing.Size(175, 22)
        Me.lbl_coun_Rt.TabIndex = 244
        Me.lbl_coun_Rt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(202, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 16)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "Country Rtx"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Id
        '
        Me.lbl_Id.BackColor = System.Drawing.Color.White
        Me.lbl_Id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Id.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Id.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Id.Location = New System.Drawing.Point(536, 210)
        Me.lbl_Id.Name = "lbl_Id"
        Me.lbl_Id.Size = New System.Drawing.Size(64, 23)
        Me.lbl_Id.TabIndex = 246
        Me.lbl_Id.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(561, 197)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 245
        Me.Label2.Text = "Id"
        '
        'lbl_Anz
        '
        Me.lbl_Anz.BackColor = System.Drawing.Color.White
        Me.lbl_Anz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Anz.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Anz.ForeColor = System.Drawing.Color.Red
        Me.lbl_Anz.Location = New System.Drawing.Point(12, 266)
        Me.lbl_Anz.Name = "lbl_Anz"
        Me.lbl_Anz.Size = New System.Drawing.Size(58, 25)
        Me.lbl_Anz.TabIndex = 248
        Me.lbl_Anz.Text = "0"
        Me.lbl_Anz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Tit_Na
        '
        Me.lbl_Tit_Na.AutoSize = True
        Me.lbl_Tit_Na.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tit_Na.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tit_Na.Location = New System.Drawing.Point(9, 251)
        Me.lbl_Tit_Na.Name = "lbl_Tit_Na"
        Me.lbl_Tit_Na.Size = New System.Drawing.Size(60, 13)
        Me.lbl_Tit_Na.TabIndex = 249
        Me.lbl_Tit_Na.Text = "AT - Anni"
        '
        'lbl_Avvi
        '
        Me.lbl_Avvi.BackColor = System.Drawing.Color.White
        Me.lbl_Avvi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Avvi.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Avvi.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Avvi.Location = New System.Drawing.Point(193, 248)
        Me.lbl_Avvi.Name = "lbl_Avvi"
        Me.lbl_Avvi.Size = New System.Drawing.Size(334, 43)
        Me.lbl_Avvi.TabIndex = 250
        Me.lbl_Avvi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_Avvi.Visible = False
        '
        'frm_Ana_U_L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 300)
        Me.Controls.Add(Me.lbl_Avvi)
        Me.Controls.Add(Me.lbl_Tit_Na)
        Me.Controls.Add(Me.lbl_Anz)
        Me.Controls.Add(Me.lbl_Id)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_coun_Rt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_Itu)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.lbl_Cqz)
        Me.Controls.Add(Me.lbl_Ema_1)
        Me.Controls.Add(Me.lbl_Ema_2)
        Me.Controls.Add(Me.lbl_I_Est)
        Me.Controls.Add(Me.lbl_Sig_Con_I)
        Me.Controls.Add(Me.lbl_Year)
        Me.Controls.Add(Me.lbl_ye)
        Me.Controls.Add(Me.lbl_Cap_T)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lbl_Ita_Est)
        Me.Controls.Add(Me.lbl_Cap_R)
        Me.Controls.Add(Me.lbl_Pv_T)
        Me.Controls.Add(Me.btn_Usit_03)
        Me.Controls.Add(Me.lbl_Pv_r)
        Me.Controls.Add(Me.lbl_Desc_Con_I)
        Me.Controls.Add(Me.lbl_Gen)
        Me.Controls.Add(Me.lbl_Oper)
        Me.Controls.Add(Me.lbl_Call)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.lbl_Op)
        Me.Controls.Add(Me.lbl_Call_M1)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.lbl_As_M)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.lbl_Re_Re)
        Me.Controls.Add(Me.lbl_Aw_M)
        Me.Controls.Add(Me.lbl_pv)
        Me.Controls.Add(Me.lbl_Wd_M)
        Me.Controls.Add(Me.lbl_Re)
        Me.Controls.Add(Me.lbl_Ita_M)
        Me.Controls.Add(Me.lbl_Pv_tx)
        Me.Controls.Add(Me.lbl_Naz_M)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.lbl_R_Tx)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.lbl_Re_Tx)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.lbl_Countr_Re)
        Me.Controls.Add(Me.lbl_Cr2)
        Me.Controls.Add(Me.lbl_Onor)
        Me.Controls.Add(Me.lbl_onor_St)
        Me.Controls.Add(Me.lbl_Abi)
        Me.Controls.Add(Me.lbl_Tit_I)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Ana_U_L"
        Me.Text = "frm_Ana_U_L"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Sig_Con_I As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lbl_Desc_Con_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Year As System.Windows.Forms.Label
    Friend WithEvents lbl_ye As System.Windows.Forms.Label
    Friend WithEvents lbl_As_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Aw_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Wd_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita_M As System.Windows.Forms.Label
    Friend WithEvents lbl_Naz_M As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lbl_Countr_Re As System.Windows.Forms.Label
    Friend WithEvents lbl_Onor As System.Windows.Forms.Label
    Friend WithEvents lbl_Re_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Re_Re As System.Windows.Forms.Label
    Friend WithEvents lbl_Abi As System.Windows.Forms.Label
    Friend WithEvents lbl_Cr2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Ita_Est As System.Windows.Forms.Label
    Friend WithEvents lbl_onor_St As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Private WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lbl_R_Tx As System.Windows.Forms.Label
    Friend WithEvents lbl_pv As System.Windows.Forms.Label
    Friend WithEvents lbl_Re As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_tx As System.Windows.Forms.Label
    Friend WithEvents lbl_Op As System.Windows.Forms.Label
    Friend WithEvents lbl_Call As System.Windows.Forms.Label
    Friend WithEvents lbl_Call_M1 As System.Windows.Forms.Label
    Friend WithEvents btn_Usit_03 As System.Windows.Forms.Button
    Friend WithEvents lbl_Tit_I As System.Windows.Forms.Label
    Friend WithEvents lbl_Oper As System.Windows.Forms.Label
    Friend WithEvents lbl_Gen As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_r As System.Windows.Forms.Label
    Friend WithEvents lbl_Pv_T As System.Windows.Forms.Label
    Friend WithEvents lbl_Cap_R As System.Windows.Forms.Label
    Friend WithEvents lbl_Cap_T As System.Windows.Forms.Label
    Friend WithEvents lbl_I_Est As System.Windows.Forms.Label
    Friend WithEvents lbl_Ema_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Ema_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cqz As System.Windows.Forms.Label
    Friend WithEvents lbl_Itu As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_coun_Rt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Id As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Anz As System.Windows.Forms.Label
    Friend WithEvents lbl_Tit_Na As System.Windows.Forms.Label
    Friend WithEvents lbl_Avvi As System.Windows.Forms.Label
End Class
