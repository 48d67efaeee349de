' Shows a two-level view of the LOG_WD table in SQL Server Compact for the current log, year and
' user. The left grid lists each distinct prefix and country. Clicking a row there fills the right
' grid with that prefix's entries, and the rows are coloured by two flag columns. Crea_sSql writes
' one query into the shared sSQL array, and the caller then runs it on con_W, opening it if needed
' and closing it afterwards. The window's position is read from POS_FORM when the form loads and
' written back when it closes.
Imports System.Drawing.Drawing2D

Public Class frm_Situa_Coun
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' con_W is the only connection used by the queries here.
    ''' </summary>
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer

    ''' <summary>
    ''' X_Form_Pos_X/Y hold the position read from POS_FORM and applied on load, while
    ''' X_Pos_Form_X/Y, below, hold the live location that Salva_Pos writes back.
    ''' </summary>
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer

    ''' <summary>
    ''' Set only by btn_Esc_Click, and checked in FormClosing to let the close go through.
    ''' </summary>
    Dim X_Esci As Boolean

    ''' <summary>
    ''' Key of this window's row in POS_FORM, used by both the read and the update of its position.
    ''' </summary>
    Dim X_Form_Num As Integer = 29
    ''' <summary>
    ''' Each query sits in the slot matching its Crea_sSql case, so only indexes 0, 1, 10 and 11 are
    ''' ever filled.
    ''' </summary>
    Dim sSQL(15) As String

    Dim cmd As SqlServerCe.SqlCeCommand
    Dim myDA As SqlServerCe.SqlCeDataAdapter
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Prefix value that filters the right grid: 1 at load, then column 0 of the clicked left-grid
    ''' row.
    ''' </summary>
    Dim X_Row_Dgv As Integer
    ''' <summary>
    ''' Only index 3 is filled, by Assegna_Stringhe, as the header text for the right grid's fourth
    ''' column.
    ''' </summary>
    Dim X_Dgv_Intest(3) As String

    Sub New()
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
    End Sub

    Public Sub btn_Esc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Esc.Click
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each activation starts tim_Activ, whose tick turns itself off and activates frm_Wd_Log, so
    ''' focus goes back to that window after one tick.
    ''' </summary>
    Private Sub frm_Situa_Coun_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.tim_Activ.Enabled = True
    End Sub


    Private Sub frm_Situa_Coun_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A user's close is refused unless X_Esci is set, so the title-bar close box and Alt+F4 do
    ''' nothing; only the Exit button or F2 can close this window.
    ''' </summary>
    Private Sub frm_Situa_Coun_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ATTENZIONE!!!!
        'PER VEDERE IL PRINCIPALE COMMENTARE TUTTE LE RIGHE SEGUENTI
        If Not X_Esci AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Only F2 does anything, acting like the Exit button. The other keys have empty branches.
    ''' </summary>
    Private Sub frm_Situa_Coun_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Is = Keys.F1

            Case Is = Keys.F2
                Call btn_Esc_Click(sender, e)

            Case Is = Keys.F3

            Case Is = Keys.F4

            Case Is = Keys.F5

            Case Is = Keys.F6

            Case Is = Keys.F7

            Case Is = Keys.F8

            Case Is = Keys.F9

            Case Is = Keys.F10

            Case Is = Keys.F11

            Case Is = Keys.F12

            Case Is = Keys.Escape

        End Select

    End Sub

    ''' <summary>
    ''' Assegna_Stringhe must run before Show_Data_Q, because the right grid's fourth header comes
    ''' from X_Dgv_Intest(3). X_Row_Dgv must also be set before Show_Data_Q builds its WHERE clause.
    ''' </summary>
    Private Sub frm_Situa_Coun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Assegna_Stringhe()
        Call Legge_Pos()
        Call Show_Data()
        X_Row_Dgv = 1
        Call Show_Data_Q()
    End Sub


    ''' <summary>
    ''' When Legge_Pos sets Me.Location to a new point, this handler also fires, so both pairs match
    ''' the loaded position before the user moves the window.
    ''' </summary>
    Private Sub frm_Situa_Coun_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub

    ''' <summary>
    ''' When X_Gradient is set, the whole client area is painted with a vertical blend from Aqua at
    ''' the top to Azure at the bottom.
    ''' </summary>
    Private Sub frm_Situa_Coun_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient Then
            Using myBrush As LinearGradientBrush = New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Aqua, Color.Azure)
                e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub

    Private Sub frm_Situa_Coun_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
    End Sub

    Private Sub Crea_sSql(ByVal X_Sc As Integer)

        Select Case X_Sc

            Case Is = 0
                'qui per leggere GLI NDXES
                sSQL(0) = "SELECT DISTINCT PREFIX_COL,COUNTRY_COL FROM LOG_WD "
                ' Only the left list filters on COL_ANN = 'N'. The right-grid query has no such
                ' filter, so its rows can carry 'Y' and be coloured yellow.
                sSQL(0) = sSQL(0) & "WHERE COL_ANN = 'N' "
                sSQL(0) = sSQL(0) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(0) = sSQL(0) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(0) = sSQL(0) & "AND CALL_USER = @CALL_USER "
                sSQL(0) = sSQL(0) & "ORDER BY PREFIX_COL"

            Case Is = 1
                sSQL(1) = "SELECT PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,GEN_OPE,COL_ANN FROM LOG_WD "
                ' With X_Row_Dgv = 1 this gives "WHERE PREFIX_COL = 1 ".
                sSQL(1) = sSQL(1) & "WHERE PREFIX_COL = " & X_Row_Dgv & " "
                sSQL(1) = sSQL(1) & "AND  NUM_LOG = " & X_N_Log_Use & " "
                sSQL(1) = sSQL(1) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(1) = sSQL(1) & "AND CALL_USER = @CALL_USER "
                sSQL(1) = sSQL(1) & "ORDER BY PROG_INV"


            Case Is = 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case Is = 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                ' CONTEST_TIPO = 3 limits only the update. The read in case 10 does not filter on
                ' it.
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"


        End Select

    End Sub

    ''' <summary>
    ''' If no row matches, X_Form_Pos_X/Y keep their earlier values (0 on first load). If several
    ''' rows match, the last row read wins.
    ''' </summary>
    Private Sub Legge_Pos()
        Call Crea_sSql(10)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        Dim X_Rd_Pos As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
        While X_Rd_Pos.Read
            X_Form_Pos_X = CInt(X_Rd_Pos("POS_X").ToString)
            X_Form_Pos_Y = CInt(X_Rd_Pos("POS_Y").ToString)
        End While
        X_Rd_Pos.Close()
        con_W.Close()
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    ''' <summary>
    ''' Updates only an existing POS_FORM row. If none matches, nothing is stored and no error is
    ''' raised.
    ''' </summary>
    Private Sub Salva_Pos()
        Call Crea_sSql(11)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    Public Sub Assegna_Stringhe()
        ' Str puts a leading space before a positive number, which Trim removes. With X_Lang_V = 0
        ' the key is "String33", and the next line's key is "String140".
        X_Dgv_Intest(3) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        btn_Esc.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(140 + X_Lang_V)))

    End Sub

    ''' <summary>
    ''' Fills a new DataSet from the case-0 query and binds its default view to dgv_Coun. The
    ''' columns exist only after binding, so they are styled afterwards.
    ''' </summary>
    Public Sub Show_Data()
        Call Crea_sSql(0)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
        cmd.Parameters.AddWithValue("@CALL_USER", X_Call_Use)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myDA = New SqlServerCe.SqlCeDataAdapter(cmd)
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")

        dgv_Coun.RowTemplate.Height = 20

        dgv_Coun.DataSource = myDataSet.Tables("MyTable").DefaultView

        ' Freezing column 1 also freezes column 0 to its left, so prefix and country stay in view
        ' when the grid scrolls sideways.
        dgv_Coun.Columns(1).Frozen = True
        With dgv_Coun

            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)
            .Columns(0).HeaderText = "Pr"
            .Columns(0).Width = 35
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).HeaderText = "Country"
            .Columns(1).Width = 100
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue
        End With

        con_W.Close()
        dgv_Coun.ClearSelection()
    End Sub

    ''' <summary>
    ''' Runs again on every left-grid click. It replaces myDataSet and re-binds dgv_Coun_Qso, so the
    ''' styling and colouring below are applied again each time.
    ''' </summary>
    Public Sub Show_Data_Q()
        Call Crea_sSql(1)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(1), con_W)
        cmd.Parameters.AddWithValue("@CALL_USER", X_Call_Use)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myDA = New SqlServerCe.SqlCeDataAdapter(cmd)
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")

        dgv_Coun_Qso.RowTemplate.Height = 20

        dgv_Coun_Qso.DataSource = myDataSet.Tables("MyTable").DefaultView

        dgv_Coun_Qso.Columns(1).Frozen = True
        With dgv_Coun_Qso

            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)
            .Columns(0).HeaderText = "Pi"
            .Columns(0).Width = 30
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).HeaderText = "Pr"
            .Columns(1).Width = 30
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(2).HeaderText = "Call"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).HeaderText = X_Dgv_Intest(3)
            .Columns(3).Width = 85
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).HeaderText = "Gen"
            .Columns(4).Width = 35
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).HeaderText = "An"
            .Columns(5).Width = 35
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With

        con_W.Close()
        dgv_Coun_Qso.ClearSelection()
        ' Must follow the binding, because colouring reads the cell values of the newly bound
        ' rows.
        Call Colora_Dgv()
    End Sub

    ''' <summary>
    ''' Both checks run in order, so a row with "F" in column 4 and "Y" in column 5 ends up yellow,
    ''' not pink.
    ''' </summary>
    Private Sub Colora_Dgv()
        Dim X_Ind As Integer
        For X_Ind = 0 To dgv_Coun_Qso.RowCount - 1
            If dgv_Coun_Qso.Item(4, X_Ind).Value = "F" Then
                dgv_Coun_Qso.Rows(X_Ind).DefaultCellStyle.BackColor = Color.LightPink
            End If
            If dgv_Coun_Qso.Item(5, X_Ind).Value = "Y" Then
                dgv_Coun_Qso.Rows(X_Ind).DefaultCellStyle.BackColor = Color.Yellow
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turning the timer off first makes each activation give exactly one tick.
    ''' </summary>
    Private Sub tim_Activ_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tim_Activ.Tick
        tim_Activ.Enabled = False
        frm_Wd_Log.Activate()
    End Sub

    ''' <summary>
    ''' The guard stops the click from reading CurrentRow when the grid is empty. Column 0 holds
    ''' PREFIX_COL, and CInt turns it into the next filter value.
    ''' </summary>
    Private Sub dgv_Coun_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Coun.CellClick
        If dgv_Coun.RowCount < 1 Then
            Exit Sub
        End If

        X_Row_Dgv = CInt(dgv_Coun.CurrentRow.Cells(0).Value.ToString)
        Call Show_Data_Q()
        dgv_Coun.ClearSelection()
    End Sub

    Private Sub dgv_Coun_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Coun.CellContentClick

    End Sub

    ''' <summary>
    ''' Clearing the selection keeps the selection highlight from covering the row colours set by
    ''' Colora_Dgv.
    ''' </summary>
    Private Sub dgv_Coun_Qso_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Coun_Qso.CellClick
        dgv_Coun_Qso.ClearSelection()
    End Sub

    Private Sub dgv_Coun_Qso_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Coun_Qso.CellContentClick

    End Sub
End Class
