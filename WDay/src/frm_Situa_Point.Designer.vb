<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Situa_Point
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Situa_Point))
        Me.btn_Esc = New System.Windows.Forms.Button()
        Me.pan_Lady = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_Mol_L = New System.Windows.Forms.Label()
        Me.lbl_Score_L = New System.Windows.Forms.Label()
        Me.lbl_Tfp = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_Annul_L = New System.Windows.Forms.Button()
        Me.lbl_Qso_Ann_L = New System.Windows.Forms.Label()
        Me.lbl_Tp = New System.Windows.Forms.Label()
        Me.lbl_Tot_P_L = New System.Windows.Forms.Label()
        Me.btn_Cou_L = New System.Windows.Forms.Button()
        Me.lbl_Molt_L = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbl_P_Coun_L = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Cl = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl_Tot_C_L = New System.Windows.Forms.Label()
        Me.btn_Ll = New System.Windows.Forms.Button()
        Me.btn_Lh = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Punt_Lh = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Lh = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_Tot_Lh = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_Punt_Ll = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Ll = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Tot_Ll = New System.Windows.Forms.Label()
        Me.pan_Hunter = New System.Windows.Forms.Panel()
        Me.lbl_Mol_H = New System.Windows.Forms.Label()
        Me.lbl_Score_H = New System.Windows.Forms.Label()
        Me.lbl_Tot = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_Annul_H = New System.Windows.Forms.Button()
        Me.lbl_Qso_Ann_H = New System.Windows.Forms.Label()
        Me.lbl_Tot_P = New System.Windows.Forms.Label()
        Me.lbl_Tot_P_H = New System.Windows.Forms.Label()
        Me.btn_Cou_H = New System.Windows.Forms.Button()
        Me.lbl_Molt_N = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_Punt_Ch = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Ch = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_Tot_C_H = New System.Windows.Forms.Label()
        Me.btn_Hl = New System.Windows.Forms.Button()
        Me.btn_Hh = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_Punt_Hh = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Hh = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_Tot_Hh = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl_Punt_Hl = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbl_Tot_Hl = New System.Windows.Forms.Label()
        Me.lbl_N_Qso_Hl = New System.Windows.Forms.Label()
        Me.tim_Activ = New System.Windows.Forms.Timer(Me.components)
        Me.pan_Lady.SuspendLayout()
        Me.pan_Hunter.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Esc
        '
        Me.btn_Esc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Esc.Location = New System.Drawing.Point(3, 226)
        Me.btn_Esc.Name = "btn_Esc"
        Me.btn_Esc.Size = New System.Drawing.Size(225, 23)
        Me.btn_Esc.TabIndex = 0
        Me.btn_Esc.Text = "Exit"
        Me.btn_Esc.UseVisualStyleBackColor = True
        '
        'pan_Lady
        '
        Me.pan_Lady.BackColor = System.Drawing.Color.LightPink
        Me.pan_Lady.Controls.Add(Me.Label4)
        Me.pan_Lady.Controls.Add(Me.lbl_Mol_L)
        Me.pan_Lady.Controls.Add(Me.lbl_Score_L)
        Me.pan_Lady.Controls.Add(Me.lbl_Tfp)
        Me.pan_Lady.Controls.Add(Me.Label2)
        Me.pan_Lady.Controls.Add(Me.Label1)
        Me.pan_Lady.Controls.Add(Me.btn_Annul_L)
        Me.pan_Lady.Controls.Add(Me.lbl_Qso_Ann_L)
        Me.pan_Lady.Controls.Add(Me.lbl_Tp)
        Me.pan_Lady.Controls.Add(Me.lbl_Tot_P_L)
        Me.pan_Lady.Controls.Add(Me.btn_Cou_L)
        Me.pan_Lady.Controls.Add(Me.lbl_Molt_L)
        Me.pan_Lady.Controls.Add(Me.Label25)
        Me.pan_Lady.Controls.Add(Me.lbl_P_Coun_L)
        Me.pan_Lady.Controls.Add(Me.lbl_N_Qso_Cl)
        Me.pan_Lady.Controls.Add(Me.Label28)
        Me.pan_Lady.Controls.Add(Me.lbl_Tot_C_L)
        Me.pan_Lady.Controls.Add(Me.btn_Ll)
        Me.pan_Lady.Controls.Add(Me.btn_Lh)
        Me.pan_Lady.Controls.Add(Me.Label7)
        Me.pan_Lady.Controls.Add(Me.lbl_Punt_Lh)
        Me.pan_Lady.Controls.Add(Me.lbl_N_Qso_Lh)
        Me.pan_Lady.Controls.Add(Me.Label10)
        Me.pan_Lady.Controls.Add(Me.lbl_Tot_Lh)
        Me.pan_Lady.Controls.Add(Me.Label6)
        Me.pan_Lady.Controls.Add(Me.lbl_Punt_Ll)
        Me.pan_Lady.Controls.Add(Me.lbl_N_Qso_Ll)
        Me.pan_Lady.Controls.Add(Me.Label3)
        Me.pan_Lady.Controls.Add(Me.lbl_Tot_Ll)
        Me.pan_Lady.Location = New System.Drawing.Point(6, 10)
        Me.pan_Lady.Name = "pan_Lady"
        Me.pan_Lady.Size = New System.Drawing.Size(223, 209)
        Me.pan_Lady.TabIndex = 1
        Me.pan_Lady.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(153, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "="
        '
        'lbl_Mol_L
        '
        Me.lbl_Mol_L.AutoSize = True
        Me.lbl_Mol_L.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Mol_L.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mol_L.Location = New System.Drawing.Point(3, 156)
        Me.lbl_Mol_L.Name = "lbl_Mol_L"
        Me.lbl_Mol_L.Size = New System.Drawing.Size(80, 15)
        Me.lbl_Mol_L.TabIndex = 104
        Me.lbl_Mol_L.Text = "Moltiplicatori"
        '
        'lbl_Score_L
        '
        Me.lbl_Score_L.BackColor = System.Drawing.Color.White
        Me.lbl_Score_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Score_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Score_L.Location = New System.Drawing.Point(114, 179)
        Me.lbl_Score_L.Name = "lbl_Score_L"
        Me.lbl_Score_L.Size = New System.Drawing.Size(108, 22)
        Me.lbl_Score_L.TabIndex = 74
        Me.lbl_Score_L.Text = "0"
        Me.lbl_Score_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Tfp
        '
        Me.lbl_Tfp.AutoSize = True
        Me.lbl_Tfp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tfp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tfp.Location = New System.Drawing.Point(3, 187)
        Me.lbl_Tfp.Name = "lbl_Tfp"
        Me.lbl_Tfp.Size = New System.Drawing.Size(96, 15)
        Me.lbl_Tfp.TabIndex = 73
        Me.lbl_Tfp.Text = "Totale Presunto"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(153, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 22)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "*"
        '
        'btn_Annul_L
        '
        Me.btn_Annul_L.BackColor = System.Drawing.Color.White
        Me.btn_Annul_L.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Annul_L.Location = New System.Drawing.Point(-1, 88)
        Me.btn_Annul_L.Name = "btn_Annul_L"
        Me.btn_Annul_L.Size = New System.Drawing.Size(83, 24)
        Me.btn_Annul_L.TabIndex = 70
        Me.btn_Annul_L.Text = "Qso Annulati"
        Me.btn_Annul_L.UseVisualStyleBackColor = False
        '
        'lbl_Qso_Ann_L
        '
        Me.lbl_Qso_Ann_L.BackColor = System.Drawing.Color.White
        Me.lbl_Qso_Ann_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Qso_Ann_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Qso_Ann_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Qso_Ann_L.Location = New System.Drawing.Point(171, 88)
        Me.lbl_Qso_Ann_L.Name = "lbl_Qso_Ann_L"
        Me.lbl_Qso_Ann_L.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Qso_Ann_L.TabIndex = 69
        Me.lbl_Qso_Ann_L.Text = "0"
        Me.lbl_Qso_Ann_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Tp
        '
        Me.lbl_Tp.AutoSize = True
        Me.lbl_Tp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tp.Location = New System.Drawing.Point(1, 123)
        Me.lbl_Tp.Name = "lbl_Tp"
        Me.lbl_Tp.Size = New System.Drawing.Size(90, 15)
        Me.lbl_Tp.TabIndex = 68
        Me.lbl_Tp.Text = "Totale Parziale"
        '
        'lbl_Tot_P_L
        '
        Me.lbl_Tot_P_L.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_P_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_P_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_P_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_P_L.Location = New System.Drawing.Point(171, 119)
        Me.lbl_Tot_P_L.Name = "lbl_Tot_P_L"
        Me.lbl_Tot_P_L.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_P_L.TabIndex = 67
        Me.lbl_Tot_P_L.Text = "0"
        Me.lbl_Tot_P_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Cou_L
        '
        Me.btn_Cou_L.BackColor = System.Drawing.Color.White
        Me.btn_Cou_L.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cou_L.Location = New System.Drawing.Point(0, 60)
        Me.btn_Cou_L.Name = "btn_Cou_L"
        Me.btn_Cou_L.Size = New System.Drawing.Size(54, 24)
        Me.btn_Cou_L.TabIndex = 65
        Me.btn_Cou_L.Text = "Country"
        Me.btn_Cou_L.UseVisualStyleBackColor = False
        '
        'lbl_Molt_L
        '
        Me.lbl_Molt_L.BackColor = System.Drawing.Color.White
        Me.lbl_Molt_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Molt_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Molt_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Molt_L.Location = New System.Drawing.Point(171, 149)
        Me.lbl_Molt_L.Name = "lbl_Molt_L"
        Me.lbl_Molt_L.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Molt_L.TabIndex = 64
        Me.lbl_Molt_L.Text = "0"
        Me.lbl_Molt_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(153, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "="
        '
        'lbl_P_Coun_L
        '
        Me.lbl_P_Coun_L.BackColor = System.Drawing.Color.White
        Me.lbl_P_Coun_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_P_Coun_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_P_Coun_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_P_Coun_L.Location = New System.Drawing.Point(114, 61)
        Me.lbl_P_Coun_L.Name = "lbl_P_Coun_L"
        Me.lbl_P_Coun_L.Size = New System.Drawing.Size(39, 22)
        Me.lbl_P_Coun_L.TabIndex = 62
        Me.lbl_P_Coun_L.Text = "0"
        Me.lbl_P_Coun_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Cl
        '
        Me.lbl_N_Qso_Cl.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Cl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Cl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Cl.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Cl.Location = New System.Drawing.Point(59, 61)
        Me.lbl_N_Qso_Cl.Name = "lbl_N_Qso_Cl"
        Me.lbl_N_Qso_Cl.Size = New System.Drawing.Size(39, 22)
        Me.lbl_N_Qso_Cl.TabIndex = 61
        Me.lbl_N_Qso_Cl.Text = "0"
        Me.lbl_N_Qso_Cl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(100, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 15)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "X"
        '
        'lbl_Tot_C_L
        '
        Me.lbl_Tot_C_L.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_C_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_C_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_C_L.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_C_L.Location = New System.Drawing.Point(171, 61)
        Me.lbl_Tot_C_L.Name = "lbl_Tot_C_L"
        Me.lbl_Tot_C_L.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_C_L.TabIndex = 59
        Me.lbl_Tot_C_L.Text = "0"
        Me.lbl_Tot_C_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Ll
        '
        Me.btn_Ll.BackColor = System.Drawing.Color.White
        Me.btn_Ll.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ll.Location = New System.Drawing.Point(0, 5)
        Me.btn_Ll.Name = "btn_Ll"
        Me.btn_Ll.Size = New System.Drawing.Size(54, 24)
        Me.btn_Ll.TabIndex = 58
        Me.btn_Ll.Text = "Qso L"
        Me.btn_Ll.UseVisualStyleBackColor = False
        '
        'btn_Lh
        '
        Me.btn_Lh.BackColor = System.Drawing.Color.White
        Me.btn_Lh.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Lh.Location = New System.Drawing.Point(0, 33)
        Me.btn_Lh.Name = "btn_Lh"
        Me.btn_Lh.Size = New System.Drawing.Size(54, 24)
        Me.btn_Lh.TabIndex = 57
        Me.btn_Lh.Text = "Qso H"
        Me.btn_Lh.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(153, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "="
        '
        'lbl_Punt_Lh
        '
        Me.lbl_Punt_Lh.BackColor = System.Drawing.Color.White
        Me.lbl_Punt_Lh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Punt_Lh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Punt_Lh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Punt_Lh.Location = New System.Drawing.Point(114, 34)
        Me.lbl_Punt_Lh.Name = "lbl_Punt_Lh"
        Me.lbl_Punt_Lh.Size = New System.Drawing.Size(39, 22)
        Me.lbl_Punt_Lh.TabIndex = 55
        Me.lbl_Punt_Lh.Text = "0"
        Me.lbl_Punt_Lh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Lh
        '
        Me.lbl_N_Qso_Lh.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Lh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Lh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Lh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Lh.Location = New System.Drawing.Point(59, 34)
        Me.lbl_N_Qso_Lh.Name = "lbl_N_Qso_Lh"
        Me.lbl_N_Qso_Lh.Size = New System.Drawing.Size(39, 22)
        Me.lbl_N_Qso_Lh.TabIndex = 54
        Me.lbl_N_Qso_Lh.Text = "0"
        Me.lbl_N_Qso_Lh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(99, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "X"
        '
        'lbl_Tot_Lh
        '
        Me.lbl_Tot_Lh.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_Lh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_Lh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_Lh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_Lh.Location = New System.Drawing.Point(171, 34)
        Me.lbl_Tot_Lh.Name = "lbl_Tot_Lh"
        Me.lbl_Tot_Lh.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_Lh.TabIndex = 52
        Me.lbl_Tot_Lh.Text = "0"
        Me.lbl_Tot_Lh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(153, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "="
        '
        'lbl_Punt_Ll
        '
        Me.lbl_Punt_Ll.BackColor = System.Drawing.Color.White
        Me.lbl_Punt_Ll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Punt_Ll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Punt_Ll.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Punt_Ll.Location = New System.Drawing.Point(114, 5)
        Me.lbl_Punt_Ll.Name = "lbl_Punt_Ll"
        Me.lbl_Punt_Ll.Size = New System.Drawing.Size(39, 22)
        Me.lbl_Punt_Ll.TabIndex = 50
        Me.lbl_Punt_Ll.Text = "0"
        Me.lbl_Punt_Ll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Ll
        '
        Me.lbl_N_Qso_Ll.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Ll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Ll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Ll.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Ll.Location = New System.Drawing.Point(59, 5)
        Me.lbl_N_Qso_Ll.Name = "lbl_N_Qso_Ll"
        Me.lbl_N_Qso_Ll.Size = New System.Drawing.Size(39, 22)
        Me.lbl_N_Qso_Ll.TabIndex = 49
        Me.lbl_N_Qso_Ll.Text = "0"
        Me.lbl_N_Qso_Ll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 15)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "X"
        '
        'lbl_Tot_Ll
        '
        Me.lbl_Tot_Ll.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_Ll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_Ll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_Ll.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_Ll.Location = New System.Drawing.Point(171, 5)
        Me.lbl_Tot_Ll.Name = "lbl_Tot_Ll"
        Me.lbl_Tot_Ll.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_Ll.TabIndex = 47
        Me.lbl_Tot_Ll.Text = "0"
        Me.lbl_Tot_Ll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pan_Hunter
        '
        Me.pan_Hunter.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pan_Hunter.Controls.Add(Me.lbl_Mol_H)
        Me.pan_Hunter.Controls.Add(Me.lbl_Score_H)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot)
        Me.pan_Hunter.Controls.Add(Me.Label8)
        Me.pan_Hunter.Controls.Add(Me.Label9)
        Me.pan_Hunter.Controls.Add(Me.btn_Annul_H)
        Me.pan_Hunter.Controls.Add(Me.lbl_Qso_Ann_H)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot_P)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot_P_H)
        Me.pan_Hunter.Controls.Add(Me.btn_Cou_H)
        Me.pan_Hunter.Controls.Add(Me.lbl_Molt_N)
        Me.pan_Hunter.Controls.Add(Me.Label15)
        Me.pan_Hunter.Controls.Add(Me.lbl_Punt_Ch)
        Me.pan_Hunter.Controls.Add(Me.lbl_N_Qso_Ch)
        Me.pan_Hunter.Controls.Add(Me.Label18)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot_C_H)
        Me.pan_Hunter.Controls.Add(Me.btn_Hl)
        Me.pan_Hunter.Controls.Add(Me.btn_Hh)
        Me.pan_Hunter.Controls.Add(Me.Label20)
        Me.pan_Hunter.Controls.Add(Me.lbl_Punt_Hh)
        Me.pan_Hunter.Controls.Add(Me.lbl_N_Qso_Hh)
        Me.pan_Hunter.Controls.Add(Me.Label23)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot_Hh)
        Me.pan_Hunter.Controls.Add(Me.Label26)
        Me.pan_Hunter.Controls.Add(Me.lbl_Punt_Hl)
        Me.pan_Hunter.Controls.Add(Me.Label30)
        Me.pan_Hunter.Controls.Add(Me.lbl_Tot_Hl)
        Me.pan_Hunter.Controls.Add(Me.lbl_N_Qso_Hl)
        Me.pan_Hunter.Location = New System.Drawing.Point(6, 10)
        Me.pan_Hunter.Name = "pan_Hunter"
        Me.pan_Hunter.Size = New System.Drawing.Size(222, 209)
        Me.pan_Hunter.TabIndex = 2
        Me.pan_Hunter.Visible = False
        '
        'lbl_Mol_H
        '
        Me.lbl_Mol_H.AutoSize = True
        Me.lbl_Mol_H.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Mol_H.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mol_H.Location = New System.Drawing.Point(4, 153)
        Me.lbl_Mol_H.Name = "lbl_Mol_H"
        Me.lbl_Mol_H.Size = New System.Drawing.Size(80, 15)
        Me.lbl_Mol_H.TabIndex = 103
        Me.lbl_Mol_H.Text = "Moltiplicatori"
        '
        'lbl_Score_H
        '
        Me.lbl_Score_H.BackColor = System.Drawing.Color.White
        Me.lbl_Score_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Score_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Score_H.ForeColor = System.Drawing.Color.Red
        Me.lbl_Score_H.Location = New System.Drawing.Point(110, 179)
        Me.lbl_Score_H.Name = "lbl_Score_H"
        Me.lbl_Score_H.Size = New System.Drawing.Size(110, 22)
        Me.lbl_Score_H.TabIndex = 102
        Me.lbl_Score_H.Text = "0"
        Me.lbl_Score_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Tot
        '
        Me.lbl_Tot.AutoSize = True
        Me.lbl_Tot.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot.Location = New System.Drawing.Point(3, 187)
        Me.lbl_Tot.Name = "lbl_Tot"
        Me.lbl_Tot.Size = New System.Drawing.Size(96, 15)
        Me.lbl_Tot.TabIndex = 101
        Me.lbl_Tot.Text = "Totale Presunto"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(154, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(153, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 22)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "*"
        '
        'btn_Annul_H
        '
        Me.btn_Annul_H.BackColor = System.Drawing.Color.White
        Me.btn_Annul_H.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Annul_H.Location = New System.Drawing.Point(0, 86)
        Me.btn_Annul_H.Name = "btn_Annul_H"
        Me.btn_Annul_H.Size = New System.Drawing.Size(83, 24)
        Me.btn_Annul_H.TabIndex = 98
        Me.btn_Annul_H.Text = "Qso Annulati"
        Me.btn_Annul_H.UseVisualStyleBackColor = False
        '
        'lbl_Qso_Ann_H
        '
        Me.lbl_Qso_Ann_H.BackColor = System.Drawing.Color.White
        Me.lbl_Qso_Ann_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Qso_Ann_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Qso_Ann_H.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Qso_Ann_H.Location = New System.Drawing.Point(170, 86)
        Me.lbl_Qso_Ann_H.Name = "lbl_Qso_Ann_H"
        Me.lbl_Qso_Ann_H.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Qso_Ann_H.TabIndex = 97
        Me.lbl_Qso_Ann_H.Text = "0"
        Me.lbl_Qso_Ann_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Tot_P
        '
        Me.lbl_Tot_P.AutoSize = True
        Me.lbl_Tot_P.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Tot_P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_P.Location = New System.Drawing.Point(4, 121)
        Me.lbl_Tot_P.Name = "lbl_Tot_P"
        Me.lbl_Tot_P.Size = New System.Drawing.Size(90, 15)
        Me.lbl_Tot_P.TabIndex = 96
        Me.lbl_Tot_P.Text = "Totale Parziale"
        '
        'lbl_Tot_P_H
        '
        Me.lbl_Tot_P_H.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_P_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_P_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_P_H.ForeColor = System.Drawing.Color.Red
        Me.lbl_Tot_P_H.Location = New System.Drawing.Point(171, 117)
        Me.lbl_Tot_P_H.Name = "lbl_Tot_P_H"
        Me.lbl_Tot_P_H.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_P_H.TabIndex = 95
        Me.lbl_Tot_P_H.Text = "0"
        Me.lbl_Tot_P_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Cou_H
        '
        Me.btn_Cou_H.BackColor = System.Drawing.Color.White
        Me.btn_Cou_H.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cou_H.Location = New System.Drawing.Point(0, 58)
        Me.btn_Cou_H.Name = "btn_Cou_H"
        Me.btn_Cou_H.Size = New System.Drawing.Size(54, 24)
        Me.btn_Cou_H.TabIndex = 93
        Me.btn_Cou_H.Text = "Country"
        Me.btn_Cou_H.UseVisualStyleBackColor = False
        '
        'lbl_Molt_N
        '
        Me.lbl_Molt_N.BackColor = System.Drawing.Color.White
        Me.lbl_Molt_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Molt_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Molt_N.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Molt_N.Location = New System.Drawing.Point(171, 147)
        Me.lbl_Molt_N.Name = "lbl_Molt_N"
        Me.lbl_Molt_N.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Molt_N.TabIndex = 92
        Me.lbl_Molt_N.Text = "0"
        Me.lbl_Molt_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(156, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "="
        '
        'lbl_Punt_Ch
        '
        Me.lbl_Punt_Ch.BackColor = System.Drawing.Color.White
        Me.lbl_Punt_Ch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Punt_Ch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Punt_Ch.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Punt_Ch.Location = New System.Drawing.Point(114, 59)
        Me.lbl_Punt_Ch.Name = "lbl_Punt_Ch"
        Me.lbl_Punt_Ch.Size = New System.Drawing.Size(39, 22)
        Me.lbl_Punt_Ch.TabIndex = 90
        Me.lbl_Punt_Ch.Text = "0"
        Me.lbl_Punt_Ch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Ch
        '
        Me.lbl_N_Qso_Ch.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Ch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Ch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Ch.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Ch.Location = New System.Drawing.Point(59, 59)
        Me.lbl_N_Qso_Ch.Name = "lbl_N_Qso_Ch"
        Me.lbl_N_Qso_Ch.Size = New System.Drawing.Size(34, 22)
        Me.lbl_N_Qso_Ch.TabIndex = 89
        Me.lbl_N_Qso_Ch.Text = "0"
        Me.lbl_N_Qso_Ch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(97, 63)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 15)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "X"
        '
        'lbl_Tot_C_H
        '
        Me.lbl_Tot_C_H.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_C_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_C_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_C_H.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_C_H.Location = New System.Drawing.Point(171, 59)
        Me.lbl_Tot_C_H.Name = "lbl_Tot_C_H"
        Me.lbl_Tot_C_H.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_C_H.TabIndex = 87
        Me.lbl_Tot_C_H.Text = "0"
        Me.lbl_Tot_C_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Hl
        '
        Me.btn_Hl.BackColor = System.Drawing.Color.White
        Me.btn_Hl.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Hl.Location = New System.Drawing.Point(0, 3)
        Me.btn_Hl.Name = "btn_Hl"
        Me.btn_Hl.Size = New System.Drawing.Size(54, 24)
        Me.btn_Hl.TabIndex = 86
        Me.btn_Hl.Text = "Qso L"
        Me.btn_Hl.UseVisualStyleBackColor = False
        '
        'btn_Hh
        '
        Me.btn_Hh.BackColor = System.Drawing.Color.White
        Me.btn_Hh.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Hh.Location = New System.Drawing.Point(0, 31)
        Me.btn_Hh.Name = "btn_Hh"
        Me.btn_Hh.Size = New System.Drawing.Size(54, 24)
        Me.btn_Hh.TabIndex = 85
        Me.btn_Hh.Text = "Qso H"
        Me.btn_Hh.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(156, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "="
        '
        'lbl_Punt_Hh
        '
        Me.lbl_Punt_Hh.BackColor = System.Drawing.Color.White
        Me.lbl_Punt_Hh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Punt_Hh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Punt_Hh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Punt_Hh.Location = New System.Drawing.Point(114, 32)
        Me.lbl_Punt_Hh.Name = "lbl_Punt_Hh"
        Me.lbl_Punt_Hh.Size = New System.Drawing.Size(39, 22)
        Me.lbl_Punt_Hh.TabIndex = 83
        Me.lbl_Punt_Hh.Text = "0"
        Me.lbl_Punt_Hh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Hh
        '
        Me.lbl_N_Qso_Hh.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Hh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Hh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Hh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Hh.Location = New System.Drawing.Point(59, 32)
        Me.lbl_N_Qso_Hh.Name = "lbl_N_Qso_Hh"
        Me.lbl_N_Qso_Hh.Size = New System.Drawing.Size(34, 22)
        Me.lbl_N_Qso_Hh.TabIndex = 82
        Me.lbl_N_Qso_Hh.Text = "0"
        Me.lbl_N_Qso_Hh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(97, 36)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 15)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "X"
        '
        'lbl_Tot_Hh
        '
        Me.lbl_Tot_Hh.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_Hh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_Hh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_Hh.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_Hh.Location = New System.Drawing.Point(171, 32)
        Me.lbl_Tot_Hh.Name = "lbl_Tot_Hh"
        Me.lbl_Tot_Hh.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_Hh.TabIndex = 80
        Me.lbl_Tot_Hh.Text = "0"
        Me.lbl_Tot_Hh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(156, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 16)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "="
        '
        'lbl_Punt_Hl
        '
        Me.lbl_Punt_Hl.BackColor = System.Drawing.Color.White
        Me.lbl_Punt_Hl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Punt_Hl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Punt_Hl.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Punt_Hl.Location = New System.Drawing.Point(114, 3)
        Me.lbl_Punt_Hl.Name = "lbl_Punt_Hl"
        Me.lbl_Punt_Hl.Size = New System.Drawing.Size(39, 22)
        Me.lbl_Punt_Hl.TabIndex = 78
        Me.lbl_Punt_Hl.Text = "0"
        Me.lbl_Punt_Hl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(97, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "X"
        '
        'lbl_Tot_Hl
        '
        Me.lbl_Tot_Hl.BackColor = System.Drawing.Color.White
        Me.lbl_Tot_Hl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Tot_Hl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Tot_Hl.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tot_Hl.Location = New System.Drawing.Point(171, 3)
        Me.lbl_Tot_Hl.Name = "lbl_Tot_Hl"
        Me.lbl_Tot_Hl.Size = New System.Drawing.Size(50, 22)
        Me.lbl_Tot_Hl.TabIndex = 75
        Me.lbl_Tot_Hl.Text = "0"
        Me.lbl_Tot_Hl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N_Qso_Hl
        '
        Me.lbl_N_Qso_Hl.BackColor = System.Drawing.Color.White
        Me.lbl_N_Qso_Hl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N_Qso_Hl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_N_Qso_Hl.ForeColor = System.Drawing.Color.Blue
        Me.lbl_N_Qso_Hl.Location = New System.Drawing.Point(59, 3)
        Me.lbl_N_Qso_Hl.Name = "lbl_N_Qso_Hl"
        Me.lbl_N_Qso_Hl.Size = New System.Drawing.Size(34, 22)
        Me.lbl_N_Qso_Hl.TabIndex = 77
        Me.lbl_N_Qso_Hl.Text = "0"
        Me.lbl_N_Qso_Hl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tim_Activ
        '
        Me.tim_Activ.Interval = 250
        '
        'frm_Situa_Point
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 252)
        Me.Controls.Add(Me.btn_Esc)
        Me.Controls.Add(Me.pan_Hunter)
        Me.Controls.Add(Me.pan_Lady)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Situa_Point"
        Me.TopMost = True
        Me.pan_Lady.ResumeLayout(False)
        Me.pan_Lady.PerformLayout()
        Me.pan_Hunter.ResumeLayout(False)
        Me.pan_Hunter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Esc As System.Windows.Forms.Button
    Friend WithEvents pan_Lady As System.Windows.Forms.Panel
    Friend WithEvents lbl_Score_L As System.Windows.Forms.Label
    Friend WithEvents lbl_Tfp As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Annul_L As System.Windows.Forms.Button
    Friend WithEvents lbl_Qso_Ann_L As System.Windows.Forms.Label
    Friend WithEvents lbl_Tp As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_P_L As System.Windows.Forms.Label
    Friend WithEvents btn_Cou_L As System.Windows.Forms.Button
    Friend WithEvents lbl_Molt_L As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lbl_P_Coun_L As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Cl As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_C_L As System.Windows.Forms.Label
    Friend WithEvents btn_Ll As System.Windows.Forms.Button
    Friend WithEvents btn_Lh As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Punt_Lh As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Lh As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_Lh As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Punt_Ll As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Ll As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_Ll As System.Windows.Forms.Label
    Friend WithEvents pan_Hunter As System.Windows.Forms.Panel
    Friend WithEvents lbl_Score_H As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_Annul_H As System.Windows.Forms.Button
    Friend WithEvents lbl_Qso_Ann_H As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_P As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_P_H As System.Windows.Forms.Label
    Friend WithEvents btn_Cou_H As System.Windows.Forms.Button
    Friend WithEvents lbl_Molt_N As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_Punt_Ch As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Ch As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_C_H As System.Windows.Forms.Label
    Friend WithEvents btn_Hl As System.Windows.Forms.Button
    Friend WithEvents btn_Hh As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl_Punt_Hh As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Hh As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_Hh As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lbl_Punt_Hl As System.Windows.Forms.Label
    Friend WithEvents lbl_N_Qso_Hl As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lbl_Tot_Hl As System.Windows.Forms.Label
    Friend WithEvents lbl_Mol_L As System.Windows.Forms.Label
    Friend WithEvents lbl_Mol_H As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tim_Activ As System.Windows.Forms.Timer
End Class
