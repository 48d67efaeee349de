' Shows a list of web addresses read from the Db_Gen database in a grid, lets the user pick one
' and open it through the shell, and keeps the window's position in the Wd database between
' sessions. On load, Legge_Pos places the form from its POS_FORM row, the Internet check may block
' the grid, Assegna_Stringhe fills the caption and headers in the current language, and Show_Data
' binds the query built by Crea_sSQL. Clicking a row stores its address in X_Site, which
' btn_Vai_Click launches. The form closes only through btn_Usit_02, and closing saves the position
' with Salva_Pos before both connections are disposed.
Imports System.Data.Common
Imports System.Data.SqlServerCe

Public Class frm_Indir_Ut

    ''' <summary>
    ''' con_W holds the position table POS_FORM and con_D holds the address table; each method opens
    ''' its connection when it is closed and closes it again when done.
    ''' </summary>
    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;" & "Password=YOUR_DB_PASSWORD")
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;" & "Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Set only by the exit button; while it is False, FormClosing cancels every close request.
    ''' </summary>
    Private X_Esci As Boolean = False
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by both the read and the update.
    ''' </summary>
    Private X_Form_Num As Integer = 41
    ''' <summary>
    ''' X_Pos_Form_X/Y follow the live location and are what Salva_Pos writes; X_Form_Pos_X/Y
    ''' receive the stored position in Legge_Pos.
    ''' </summary>
    Private X_Pos_Form_X As Integer
    Private X_Pos_Form_Y As Integer
    Private X_Form_Pos_X As Integer
    Private X_Form_Pos_Y As Integer
    '
    Private cmd As SqlCeCommand
    Private myDA As SqlCeDataAdapter
    Private myDataSet As DataSet
    ''' <summary>
    ''' Statement texts indexed by the case number given to Crea_sSQL: index 0 is the address query,
    ''' 10 the position read and 11 the position update.
    ''' </summary>
    Private sSQL(11) As String
    ''' <summary>
    ''' Address of the last clicked row; empty until a row is clicked, and cleared again after a
    ''' failed launch.
    ''' </summary>
    Private X_Site As String

    Private Sub frm_Indir_Ut_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saving runs before the connections are disposed, because Salva_Pos needs con_W.
        Salva_Pos()
        'distrugge il form
        Me.con_D.Dispose()
        Me.con_W.Dispose()
        Me.Dispose()
    End Sub
    Private Sub frm_Indir_Ut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'richiama la chiusura
        If X_Esci = False Then
            e.Cancel = True
        End If

    End Sub
    Private Sub frm_Indir_Ut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyEvent = e
        Select Case KeyEvent.KeyCode
            Case Keys.F1 And KeyEvent.Control
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            ' F1 opens this form's help page; language value 0 picks the Italian page, any other
            ' value the English one.
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("IndirizziUtili.htm", Me)
                Else
                    Apre_CHM("UsefulAddresses.htm", Me)
                End If
            ' These keys are caught but have no action.
            Case Keys.F2
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
            Case Keys.Escape
            Case Keys.C And (KeyEvent.Alt And KeyEvent.Shift)
        End Select
    End Sub
    Private Sub frm_Indir_Ut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs first so the form is placed at its stored position before it is shown.
        Legge_Pos()
        '
        Call Internet_Test()
        If X_Internet = False Then
            dgv_Ind.Enabled = False
            btn_Vai.Enabled = False
            lbl_Int.Visible = True
            ' Resource keys are built as "String" plus an offset plus the language value; Str
            ' leaves a leading space that Trim removes, so with X_Lang_V = 1000 the key is
            ' "String1474".
            lbl_Int.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(474 + X_Lang_V)))
        End If
        Call Assegna_Stringhe()
        ' The list is still loaded without a connection; only clicking in the grid and launching
        ' are blocked.
        Show_Data()
    End Sub
    Private Sub frm_Indir_Ut_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        ' The same position is also copied into X_Agg_Pos_X/Y, which are declared outside this
        ' class.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub
    Private Sub frm_Indir_Ut_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Fills a rectangle the size of the window, cyan at the top fading to dark blue at the
        ' bottom.
        If X_Gradient = True Then
            Dim C2 As Color = System.Drawing.Color.Cyan
            Dim C1 As Color = System.Drawing.Color.DarkBlue
            Using LGBrush As New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), C2, C1)
                e.Graphics.FillRectangle(LGBrush, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub
    Private Sub frm_Indir_Ut_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is stretched to the new height.
        Me.Invalidate()
    End Sub
    Private Sub btn_Usit_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_02.Click
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub dgv_Ind_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Ind.CellClick
        If dgv_Ind.RowCount < 1 Then Exit Sub
        ' Cells(1) is the address column, second in the SELECT list.
        X_Site = dgv_Ind.CurrentRow.Cells(1).Value.ToString()
        lbl_Site.Text = X_Site
    End Sub
    Private Sub btn_Vai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Vai.Click
        ' Len gives the character count, so an address shorter than three characters, including an
        ' empty X_Site, is ignored.
        If Trim(Len(X_Site)) < 3 Then Exit Sub
        Try
            ' Process.Start hands the address to the shell, which opens it with the associated
            ' program, such as the default browser for a URL.
            System.Diagnostics.Process.Start(X_Site)
        Catch ex As System.Exception
            ' On failure the address is cleared, so another click does nothing until a new row is
            ' chosen, and the label shows an error text built from two resource strings.
            X_Site = ""
            lbl_Site.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(576 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(578 + X_Lang_V)))
        End Try
    End Sub
    '
    Private Sub Crea_sSQL(ByVal X_c As Integer)
        Select Case X_c
            Case Is = 0
                ' The description column follows the language value (0, 1000, 2000 or 3000); for
                ' any other value sSQL(0) keeps its previous text.
                Select Case X_Lang_V
                    Case 0
                        sSQL(0) = "SELECT WEB_DESC,WEB_ADD_00,ID_WEB FROM WEB_ADDRESS_1 ORDER BY WEB_ORD "
                    Case 1000
                        sSQL(0) = "SELECT WEB_DE_EN,WEB_ADD_00,ID_WEB FROM WEB_ADDRESS_1 ORDER BY WEB_ORD "
                    Case 2000
                        sSQL(0) = "SELECT WEB_DE_FR,WEB_ADD_00,ID_WEB FROM WEB_ADDRESS_1 ORDER BY WEB_ORD "
                    Case 3000
                        sSQL(0) = "SELECT WEB_DE_SP,WEB_ADD_00,ID_WEB FROM WEB_ADDRESS_1 ORDER BY WEB_ORD "
                End Select
            Case Is = 1
            Case Is = 2
            Case Is = 3
            Case Is = 4
            Case Is = 5
            Case Is = 6
            Case Is = 8
            Case Is = 9
                sSQL(9) = "UPDATE OPTION_PROG SET PER_LOG = '', PER_BACKUP = '', PER_EXPORT = '',PER_DOW = '' "
            Case Is = 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                ' With X_Form_Num = 41 the text ends in "WHERE NUM_FORM = 41".
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & CStr(X_Form_Num)
            Case Is = 11
                ' Writes the current position and form name into the row for this form number with
                ' CONTEST_TIPO = 3; if no such row exists, nothing is stored.
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & CStr(X_Pos_Form_X) & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & CStr(X_Pos_Form_Y) & ", "
                sSQL(11) = sSQL(11) & "FORM_NAME = '" & Me.Name & "' "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & CStr(X_Form_Num) & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
            Case Is = 12
        End Select
    End Sub
    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(577 + X_Lang_V)))
        lbl_Title_In.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(577 + X_Lang_V)))
        ' Header texts are kept in a shared array and applied by Show_Data, where index 1 goes to
        ' column 0 and index 0 goes to column 1.
        X_Dgv_Intest(0) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(576 + X_Lang_V)))
        X_Dgv_Intest(1) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(457 + X_Lang_V)))
        X_Dgv_Intest(2) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(488 + X_Lang_V)))
    End Sub

    Private Sub Legge_Pos()
        Call Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim X_rd As SqlCeDataReader = Nothing
        Try
            X_rd = cmd.ExecuteReader()
            ' If several rows match, the last one read wins; if none match, the fields keep their
            ' previous values.
            While X_rd.Read()
                X_Form_Pos_X = CInt(X_rd("POS_X").ToString)
                X_Form_Pos_Y = CInt(X_rd("POS_Y").ToString)
            End While
        Finally
            If X_rd IsNot Nothing Then X_rd.Dispose()
            cmd.Dispose()
            con_W.Close()
        End Try
        ' Setting Location raises LocationChanged when the point differs, which copies it into the
        ' fields that Salva_Pos writes.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    Private Sub Salva_Pos()
        Call Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub
    Private Sub Show_Data()
        Call Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        ' The connection is opened explicitly, so Fill leaves it open, and it is closed only after
        ' the grid is set up.
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        myDA = New SqlCeDataAdapter(cmd)
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")
        dgv_Ind.RowTemplate.Height = 20
        ' Binding to the table's default view makes the grid generate its columns in SELECT order
        ' (description, address, ID), which the fixed indexes below rely on.
        dgv_Ind.DataSource = myDataSet.Tables("MyTable").DefaultView
        '
        dgv_Ind.Columns(0).Frozen = True
        With dgv_Ind
            '
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '
            .DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8, FontStyle.Italic)
            '
            .Columns(0).HeaderText = X_Dgv_Intest(1)
            .Columns(0).Width = 170
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(0).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            '
            .Columns(1).HeaderText = X_Dgv_Intest(0)
            .Columns(1).Width = 300
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).DefaultCellStyle.ForeColor = Color.Black
            '
            .Columns(2).HeaderText = X_Dgv_Intest(2)
            .Columns(2).Width = 50
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        con_D.Close()
        If dgv_Ind.Rows.Count > 0 Then
            ' Clears the automatic first-row selection, so nothing looks chosen before the user
            ' clicks.
            dgv_Ind.ClearSelection()
        End If
    End Sub
    Private Sub dgv_Ind_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_Ind.CellContentClick

    End Sub
End Class
