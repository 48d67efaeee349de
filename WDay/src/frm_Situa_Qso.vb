' Lists QSO records from the LOG_WD table of a SQL Server Compact database in a grid, filtered by
' one of three views chosen by X_Vis, and remembers the form's screen position in POS_FORM. On
' load it reads localized labels, moves the form to its saved position, sets the caption and fills
' the grid. The change button or F9 cycles the view and refills the grid. All database work shares
' one connection and one command field, and the connection is opened and closed on each call.
Imports System.Data.SqlTypes
Imports System.Text
Imports System.Data.SqlServerCe

Public Class frm_Situa_Qso

    '/////////////////////////////////////////////////////////////////////////////////

    '  SITUAZIONE QSO 

    '/////////////////////////////////////////////////////////////////////////////////

    '----------------   Sezione le dichiarazioni generali -------------------------

    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim X_Pos_X, X_Pos_Y As Integer
    ''' <summary>
    ''' X_Form_Pos_* holds the position read from POS_FORM and applied on load, while X_Pos_Form_*
    ''' holds the position written back on close.
    ''' </summary>
    Dim X_Form_Pos_X, X_Form_Pos_Y As Integer
    Dim X_Pos_Form_X, X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Set only by btn_Exi_Click, so FormClosing lets a user-initiated close through only after the
    ''' exit button or F2.
    ''' </summary>
    Dim X_Esci As Boolean

    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by both the read and the write query.
    ''' </summary>
    Dim X_Form_Num As Integer = 31

    ''' <summary>
    ''' Indexed by the case number passed to Crea_sSQL: 0 is the grid query, 10 reads the position
    ''' and 11 writes it.
    ''' </summary>
    Dim sSQL(15) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Only index 3 is filled, with the localized header for the NOME_OPER column.
    ''' </summary>
    Dim X_Dgv_Intest(3) As String

    '----------------  eventi ----------------------------
    Private Sub frm_Situa_Qso_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The timer's first tick gives focus back to frm_Wd_Log.
        tim_Activ.Enabled = True
    End Sub

    Private Sub frm_Situa_Qso_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Salva_Pos()
        Dispose()

    End Sub

    Private Sub frm_Situa_Qso_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If X_Esci = False AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Only F2 (exit) and F9 (next view) do anything; every other listed key is a no-op.
    ''' </summary>
    Private Sub frm_Situa_Qso_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.F1

                Exit Select

            Case Keys.F2

                btn_Exi_Click(sender, e)

                Exit Select

            Case Keys.F3

                Exit Select

            Case Keys.F4

                Exit Select

            Case Keys.F5

                Exit Select

            Case Keys.F6

                Exit Select

            Case Keys.F7

                Exit Select

            Case Keys.F8

                Exit Select

            Case Keys.F9

                btn_Change_Click(sender, e)

                Exit Select

            Case Keys.F10

                Exit Select

            Case Keys.F11

                Exit Select

            Case Keys.F12

                Exit Select

            Case Keys.Escape


        End Select

    End Sub

    Private Sub frm_Situa_Qso_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Strings must be assigned before Show_Data, because it reads X_Dgv_Intest(3) for a column
        ' header.
        Assegna_Stringhe()
        Legge_Pos()

        Visualizza()
        Show_Data()

    End Sub

    Private Sub frm_Situa_Qso_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged

        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        ' Keeps the loaded-position fields in step, so both pairs always hold the current
        ' location.
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

    End Sub

    Private Sub tim_Activ_Tick(sender As Object, e As EventArgs) Handles tim_Activ.Tick

        ' The timer is disabled first, so it fires once per activation.
        tim_Activ.Enabled = False

        frm_Wd_Log.Activate()


    End Sub


#Region "Funzioni"

    '------------------- Crea la stringa -------------------------------------------
    Private Sub Crea_sSQL(X_Sc As Integer)

        Select Case X_Sc

            Case 0

                sSQL(0) = "SELECT PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,COL_ANN FROM LOG_WD "

                ' X_Vis must be 1 to 3, because the clauses added after this block begin with AND.
                ' For example, X_Vis = 2 gives "WHERE GEN_OPE = 'M' AND NUM_LOG = ...".
                Select Case X_Vis

                    Case 1

                        sSQL(0) &= "WHERE GEN_OPE = 'F' "

                    Case 2

                        sSQL(0) &= "WHERE GEN_OPE = 'M' "

                    Case 3

                        sSQL(0) &= "WHERE COL_ANN = 'Y' "

                End Select

                ' The log number and year are concatenated as text, while the call sign is bound
                ' as the @CALL_USER parameter in Show_Data.
                sSQL(0) &= "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(0) &= "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(0) &= "AND CALL_USER = @CALL_USER "
                sSQL(0) &= "ORDER BY PROG_INV"


            ' Cases 1 and 2 build no string.
            Case 1


            Case 2


            Case 10   ' Legge posizione form

                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) &= "WHERE NUM_FORM = " & X_Form_Num


            Case 11  ' Scrive Posizione Form

                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) &= "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) &= "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) &= "WHERE NUM_FORM = " & X_Form_Num & " "
                ' Unlike the read in case 10, the update also requires CONTEST_TIPO = 3.
                sSQL(11) &= "AND CONTEST_TIPO = 3"

        End Select


    End Sub

    Private Sub Salva_Pos()

        ' Runs from FormClosed and writes the last location recorded by LocationChanged.
        Call Crea_sSQL(11)

        cmd = New SqlCeCommand(sSQL(11), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If

        ' If no row matches, the UPDATE changes nothing and creates no row.
        cmd.ExecuteNonQuery()

        con_W.Close()

    End Sub

    Private Sub Legge_Pos()

        Call Crea_sSQL(10)

        cmd = New SqlCeCommand(sSQL(10), con_W)

        Dim Dim_datareader_W As SqlCeDataReader

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If

        Dim_datareader_W = cmd.ExecuteReader()

        ' If several rows match, the last one read wins. If none match, the fields keep their
        ' earlier values.
        While Dim_datareader_W.Read()

            ' The string is assigned to an Integer field through implicit conversion.
            X_Form_Pos_X = Dim_datareader_W("POS_X").ToString
            X_Form_Pos_Y = Dim_datareader_W("POS_Y").ToString

        End While

        Dim_datareader_W.Close()
        cmd.Dispose()

        con_W.Close()

        ' Setting Location raises LocationChanged, so closing without moving the form writes the
        ' same position back.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)


    End Sub

    Public Sub Assegna_Stringhe()

        ' The key is "String" followed by the base number plus X_Lang_V; for example, X_Lang_V = 1
        ' gives "String334". Trim removes the leading space that Str adds to positive numbers.
        Me.btn_Change.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(333 + X_Lang_V)))

        Me.X_Dgv_Intest(3) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))

        Me.btn_Exi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(140 + X_Lang_V)))

    End Sub

    Public Sub btn_Exi_Click(sender As Object, e As EventArgs) Handles btn_Exi.Click

        X_Esci = True

        Me.Close()

    End Sub

    Public Sub btn_Change_Click(sender As Object, e As EventArgs) Handles btn_Change.Click

        X_Vis += 1

        ' Cycles the view 1 → 2 → 3 → 1.
        If X_Vis > 3 Then X_Vis = 1

        Visualizza()
        Show_Data()

    End Sub

    Public Sub Visualizza()

        Select Case X_Vis

            Case 1

                Me.Text = "Qso Lady"

            Case 2

                Me.Text = "Qso Hunter"

            Case 3

                ' The view 3 caption joins "Qso " with a localized word.
                Me.Text = "Qso " & My.Resources.ResourceManager.GetString("String" & Trim(Str(356 + X_Lang_V)))


        End Select

    End Sub

    Public Sub Show_Data()

        Call Crea_sSQL(0)

        cmd = New SqlCeCommand(sSQL(0), con_W)
        ' When X_Call_Use is Nothing, an empty string is bound instead.
        cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, String.Empty))

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If


        myDA = New SqlCeDataAdapter(cmd)

        ' A new DataSet is created on every call, so a refresh replaces the previous rows rather
        ' than appending to them.
        myDataSet = New DataSet()
        myDA.Fill(myDataSet, "MyTable")

        dgv_Qso.RowTemplate.Height = 20

        ' Grid columns follow the SELECT order (0 PROG_INV, 1 PROG_RIC, 2 CALL_COL, 3 NOME_OPER, 4
        ' COL_ANN), which the index-based styling below relies on.
        dgv_Qso.DataSource = myDataSet.Tables("MyTable").DefaultView

        ' Freezing column 1 keeps the first two columns in view during horizontal scrolling.
        dgv_Qso.Columns(1).Frozen = True

        With dgv_Qso

            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)

            .Columns(0).HeaderText = "P.i"
            .Columns(0).Width = 35
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red


            .Columns(1).HeaderText = "P.r"
            .Columns(1).Width = 35
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue


            .Columns(2).HeaderText = "Call"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(3).HeaderText = X_Dgv_Intest(3)
            .Columns(3).Width = 85
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(4).HeaderText = "An"
            .Columns(4).Width = 35
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With

        con_W.Close()

        ' Coloring has to run after binding, because it reads the bound cell values.
        Call Colora_Dgv()

        dgv_Qso.ClearSelection()

    End Sub

    Private Sub Colora_Dgv()

        For i As Integer = 0 To dgv_Qso.RowCount - 1

            ' Rows whose COL_ANN value is "Y" get a yellow background, so in view 3 every row is
            ' yellow.
            If dgv_Qso(4, i).Value = "Y" Then

                dgv_Qso.Rows(i).DefaultCellStyle.BackColor = Color.Yellow

            End If

        Next

    End Sub

#End Region

    Private Sub frm_Situa_Qso_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        If X_Gradient = True Then

            Dim clr1 As Color = Color.Cyan
            Dim clr2 As Color = Color.Azure

            ' Fills the whole form with a vertical gradient, cyan at the top and azure at the
            ' bottom.
            Dim lgBrush As New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), clr1, clr2)
            e.Graphics.FillRectangle(lgBrush, 0, 0, Me.Width, Me.Height)
            lgBrush.Dispose()

        End If


    End Sub

    Private Sub frm_Situa_Qso_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ' Repaints on resize, so the gradient is redrawn to the new height.
        Me.Invalidate()

    End Sub
End Class
