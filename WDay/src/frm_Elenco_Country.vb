Imports System.Data.SqlServerCe

Public Class frm_Elenco_Country

    ''' <summary>
    ''' con_W holds the POS_FORM table, read by Legge_Pos and written by Salva_Pos. con_D holds the
    ''' COUNTRY table shown in the grid. Each method opens its connection only when it is closed and
    ''' closes it when done, so neither stays open between calls.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Set only by btn_Uscit_Click. Until then FormClosing cancels every close request.
    ''' </summary>
    Dim X_Esci As Boolean

    ''' <summary>
    ''' Key of this window's row in POS_FORM, used by both the read (case 10) and the update (case
    ''' 11).
    ''' </summary>
    Dim X_Form_Num As Integer = 11    'Numero della form in POS_FORM
    ''' <summary>
    ''' X_Pos_Form_X and X_Pos_Form_Y feed the UPDATE in Salva_Pos. X_Form_Pos_X and X_Form_Pos_Y
    ''' receive the position read by Legge_Pos. LocationChanged sets both pairs to the same value
    ''' after every move.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    ''' <summary>
    ''' Each slot is indexed by the query number passed to Crea_sSQL. Only slots 0, 10 and 11 are
    ''' filled in this window.
    ''' </summary>
    Dim sSQL(11) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    Private Sub frm_Elenco_Country_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Salva_Pos uses con_W, so it runs before the connections are disposed.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Elenco_Country_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only btn_Uscit (also F2) sets X_Esci, so the title-bar close button does nothing.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Elenco_Country_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' F2 takes the same path as the exit button, so X_Esci is set before Close and
                ' FormClosing lets the window go.
                btn_Uscit_Click(sender, e)
        End Select
    End Sub

    Private Sub frm_Elenco_Country_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The saved position is applied before the captions and the grid are filled. When
        ' Legge_Pos moves the window, LocationChanged copies the restored position into the fields
        ' that Salva_Pos writes back on close.
        Legge_Pos()
        Assegna_Stringhe()
        Show_Data()
    End Sub

    Private Sub frm_Elenco_Country_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub

    Private Sub frm_Elenco_Country_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' With X_Gradient on, the whole window is filled with a vertical orange-to-yellow gradient
        ' sized from the current Height. SizeChanged invalidates the window so the gradient is
        ' redrawn at the new size.
        If X_Gradient = True Then
            Dim myBrush As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Orange, Color.Yellow)
            e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            myBrush.Dispose()
        End If
    End Sub

    Private Sub frm_Elenco_Country_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub

    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        ' Builds the SQL text for query X_Sc into sSQL(X_Sc). Any other number leaves the array
        ' untouched. Integers are concatenated straight into the text.
        Select Case X_Sc
            Case 0      'Elenco country; the grid columns follow this order
                sSQL(0) = "SELECT PREFIX,COUNTRY_NAME,CONT_AT,ZONE_CQ,ITU_ZONE,PREF_DEL FROM COUNTRY ORDER BY PREFIX"
            Case 10     'Legge posizione
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) &= "WHERE NUM_FORM = " & X_Form_Num
            Case 11     'Aggiorna posizione
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) &= "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) &= "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) &= "WHERE NUM_FORM = " & X_Form_Num & " "
                ' The read in case 10 matches on NUM_FORM alone, but this update also needs
                ' CONTEST_TIPO = 3, so a row with another CONTEST_TIPO is restored but not saved.
                sSQL(11) &= "AND CONTEST_TIPO = 3"
        End Select
    End Sub

    Private Sub Assegna_Stringhe()
        ' Each caption is looked up as "String" plus a base number plus the language offset
        ' X_Lang_V. The window title and lbl_Titol share one entry.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(378 + X_Lang_V)))
        lbl_Titol.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(378 + X_Lang_V)))
        btn_Mod.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(214 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))
    End Sub

    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim rdr As SqlCeDataReader = cmd.ExecuteReader()
        ' If several POS_FORM rows match, the last one read wins. With no row, the fields keep
        ' their current values, which are 0 on first load.
        While rdr.Read()
            X_Form_Pos_X = CInt((rdr("POS_X")).ToString)
            X_Form_Pos_Y = CInt((rdr("POS_Y")).ToString)
        End While
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    Private Sub Salva_Pos()
        ' Called from FormClosed, so it stores the position last recorded by LocationChanged.
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    Private Sub Show_Data()
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        myDA = New SqlCeDataAdapter(cmd)
        ' A new DataSet is filled on every call. Calling Show_Data again after an edit therefore
        ' rebinds the grid to freshly read rows.
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")
        dgv_Coun.RowTemplate.Height = 20
        dgv_Coun.DataSource = myDataSet.Tables("MyTable").DefaultView
        con_D.Close()

        ' Columns are addressed by index, so headers, widths and colours depend on the column
        ' order of the SELECT in Crea_sSQL(0).
        With dgv_Coun
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)

            .Columns(0).HeaderText = "Prefix"
            .Columns(0).Width = 45
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red

            .Columns(1).HeaderText = "Country"
            .Columns(1).Width = 140
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue

            .Columns(2).HeaderText = "Cont."
            .Columns(2).Width = 45
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(3).HeaderText = "Cq Z"
            .Columns(3).Width = 65
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(4).HeaderText = "Itu Z"
            .Columns(4).Width = 75
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(5).HeaderText = "Del"
            .Columns(5).Width = 35
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' frm_Modif_Country loads the country whose prefix it finds in lbl_Prefix_M; the grid is read
    ''' again when it closes, so the changes show.
    ''' </summary>
    Private Sub btn_Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mod.Click
        ' With an empty grid there is no row to edit, so nothing opens.
        If dgv_Coun.RowCount < 1 Then
            Exit Sub
        End If
        ' Cell 0 is PREFIX, the first column of the SELECT.
        frm_Modif_Country.lbl_Prefix_M.Text = dgv_Coun.CurrentRow.Cells(0).Value.ToString
        ' The list is hidden while the modal editor is open and shown again when it closes.
        Me.Visible = False
        frm_Modif_Country.ShowDialog()
        Me.Visible = True
        Show_Data()
    End Sub

    Private Sub dgv_Coun_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Coun.CellDoubleClick
        ' Double-clicking a cell edits the current row in the same way as btn_Mod.
        btn_Mod_Click(sender, e)
    End Sub

End Class
