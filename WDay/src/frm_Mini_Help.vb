' Shows a table of keyboard keys, read from the Wd.db SQL Server Compact database, in dgv_Help.
' The window title, the button and the column headers are localised through resource strings
' offset by X_Lang_V. Load places the form at X_Help_Pos_X/X_Help_Pos_Y and fills the strings,
' then runs Show_Data, which builds the language-specific query, fills a DataSet, binds the grid
' and styles its four columns. Closing is gated by X_Esci, which is set in btn_Chiudi_Click
' (reached by the button or F2), and the closed form disposes both connections. Each activation
' starts tim_Activ, which passes activation on to frm_Wd_Log.
Imports System.Data.SqlServerCe

Public Class frm_Mini_Help

    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<password>")     'Connessione con_W
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<password>") 'Connessione Database Generale
    '    //---------------------------------------------------Dichiaraz. Var Mouse
    Private X_Esci As Boolean           'False = rifiuta richiesta di chiusura
    Private X_Pos_X As Integer          'Coord. Pos X in cui avvenuto Click Mouse
    Private X_Pos_Y As Integer          'Coord. Pos Y in cui avvenuto Click Mouse
    Private X_Form_Pos_X As Integer     'Punto X Iniziale del Form
    Private X_Form_Pos_Y As Integer     'Punto Y Iniziale del Form
    Private X_Pos_Form_X As Integer     'Coordinata X Mouse in cui avvenuto il SpK
    Private X_Pos_Form_Y As Integer     'Coordinata Y Mouse in cui avvenuto il Spk
    ''' <summary>
    ''' Query texts indexed by the selector passed to Crea_sSQL; only slot 0 is filled, and
    ''' Show_Data reads it.
    ''' </summary>
    Private sSQL(12) As String          '(0)=Sql_Carr_Primo_Dgv
    Private X_sSQL(1) As String
    Private cmd As SqlCeCommand         'utilità
    Private myDA As SqlCeDataAdapter    'Utilita'
    Private myDataSet As DataSet        'Utilita'
    ''' <summary>
    ''' Holds the four cell texts (name, description, code, guide) of the row last clicked; slots 4
    ''' and 5 are not written here.
    ''' </summary>
    Private X_Row(5) As String          'Utilizzato nel Click del Mouse
    Private X_Form_Num As Integer = 21  'Id Form su Stringhe
    ''' <summary>
    ''' Header captions for grid columns 1 to 3, filled by Assegna_Stringhe before Show_Data applies
    ''' them.
    ''' </summary>
    Private X_Intest(3) As String       'Intestaz DataGridView


    ''' <summary>
    ''' Every activation arms tim_Activ, whose single tick then moves activation to frm_Wd_Log.
    ''' </summary>
    Private Sub frm_Mini_Help_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        tim_Activ.Enabled = True
    End Sub


    ''' <summary>
    ''' Runs only after FormClosing let the close through, and releases both database connections
    ''' together with the form.
    ''' </summary>
    Private Sub frm_Mini_Help_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        With Me
            con_D.Dispose()
            con_W.Dispose()
            .Dispose()
        End With
    End Sub

    Private Sub frm_Mini_Help_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every user close is cancelled unless X_Esci is set, which only btn_Chiudi_Click does (F2 goes
        ' through it). The title-bar close and Alt+F4 therefore do nothing.
        If X_Esci = False AndAlso e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            With e
                .Cancel = True
            End With
        End If
    End Sub

    Private Sub frm_Mini_Help_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Gestione Tasti Funzione
        'Uso coppia e.KeyCode e.control per la combinazione con il tasto funzione
        'Uso e.KeyCode - e.Shift - e.alt per tutti gli altri
        Select Case e.KeyCode
            ' Ctrl+F1 and plain F1 open the same page: Introduzione.htm when X_Lang_V is 0,
            ' Introduction.htm for any other value.
            Case Keys.F1 And e.Control 'e.Control è Boolean  -Boolean= -1      '-1 And Keys.F5 = Keys.F5 ,     '0 And Keys.F5 = 0
                If X_Lang_V = 0 Then Apre_CHM("Introduzione.htm", Me) Else Apre_CHM("Introduction.htm", Me)
            Case Keys.F1
                If X_Lang_V = 0 Then Apre_CHM("Introduzione.htm", Me) Else Apre_CHM("Introduction.htm", Me)
            Case Keys.F2
                ' Going through the button handler sets X_Esci first, so FormClosing does not
                ' cancel this close.
                btn_Chiudi_Click(sender, e)
            Case Keys.F3
            Case Keys.F4
            Case Keys.F5
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
            Case Keys.Escape
            ' Evaluates to Keys.D only while Alt and Shift are both held, because True is -1;
            ' otherwise the expression is 0.
            Case Keys.D And (e.Alt And e.Shift)
        End Select
    End Sub

    Private Sub frm_Mini_Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        With Me
            .Location = New Point(X_Help_Pos_X, X_Help_Pos_Y)
            ' KeyPreview lets frm_Mini_Help_KeyDown see keys even while the grid has focus.
            .KeyPreview = True
        End With
        ' The strings must be assigned first because Show_Data copies X_Intest into the column
        ' headers.
        Assegna_Stringhe()
        Show_Data()
    End Sub

    Private Sub frm_Mini_Help_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub frm_Mini_Help_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
    End Sub

    Private Sub frm_Mini_Help_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a full repaint after a resize.
        Invalidate()
    End Sub

    Public Sub btn_Chiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Chiudi.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub tim_Activ_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Activ.Tick
        With tim_Activ
            ' Disabling the timer before anything else makes it fire once per activation.
            .Enabled = False
            frm_Wd_Log.Activate()
        End With
    End Sub

    Private Sub dgv_Help_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Help.CellClick
        For X As Integer = 0 To 3
            ' Cell order follows the SELECT: KEY_NAME, localised description, KEY_CODE, KEY_GUIDE.
            X_Row(X) = dgv_Help.CurrentRow.Cells(X).Value.ToString
        Next
    End Sub

    Private Sub dgv_Help_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Help.CellDoubleClick
        For X As Integer = 0 To 3
            X_Row(X) = dgv_Help.CurrentRow.Cells(X).Value.ToString
        Next
        ' X_Row(2) holds the KEY_CODE text; VB converts it to a number to compare with these
        ' integer cases, so "7" selects Case 7.
        Select Case X_Row(2)
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6
            Case 7
            Case 8
            Case 9
            Case 10
            Case 11
            Case 12
            Case 13
            Case 17
            Case 18
            Case 19
        End Select

        ' Leaves no row highlighted after the double-click.
        dgv_Help.ClearSelection()
    End Sub

    Private Sub dgv_Help_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Help.CellContentClick

    End Sub

    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                ' X_Lang_V picks the description column in steps of 1000: 0 reads KEY_DESC, 1000
                ' KEY_DESC_EN, 2000 KEY_DESC_FR, 3000 KEY_DESC_SP and 4000 KEY_DESC_TE. Any other
                ' value leaves sSQL(0) as it was.
                Select Case X_Lang_V
                    Case 0
                        ' Every variant keeps the same four-column order sorted by KEY_CODE, which
                        ' Show_Data and the click handlers index by position.
                        sSQL(0) = "SELECT KEY_NAME,KEY_DESC,KEY_CODE,KEY_GUIDE FROM KEY_HELP ORDER BY KEY_CODE"
                    Case 1000
                        sSQL(0) = "SELECT KEY_NAME,KEY_DESC_EN,KEY_CODE,KEY_GUIDE FROM KEY_HELP ORDER BY KEY_CODE"
                    Case 2000
                        sSQL(0) = "SELECT KEY_NAME,KEY_DESC_FR,KEY_CODE,KEY_GUIDE FROM KEY_HELP ORDER BY KEY_CODE"
                    Case 3000
                        sSQL(0) = "SELECT KEY_NAME,KEY_DESC_SP,KEY_CODE,KEY_GUIDE FROM KEY_HELP ORDER BY KEY_CODE"
                    Case 4000
                        sSQL(0) = "SELECT KEY_NAME,KEY_DESC_TE,KEY_CODE,KEY_GUIDE FROM KEY_HELP ORDER BY KEY_CODE"
                End Select
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
        End Select
    End Sub

    Public Sub Assegna_Stringhe()
        ' Resource names are "String" plus a base index plus X_Lang_V. Str puts a leading space
        ' before positive numbers and Trim removes it, so base 456 with X_Lang_V 1000 reads
        ' String1456. The title and lbl_Guide share this entry.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(456 + X_Lang_V)))
        lbl_Guide.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(456 + X_Lang_V)))
        btn_Chiudi.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(28 + X_Lang_V)))
        X_Intest(0) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(457 + X_Lang_V)))
        X_Intest(1) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(458 + X_Lang_V)))
        ' Column 0's header is not taken from resources; Show_Data sets it to Key directly.
        X_Intest(2) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(190 + X_Lang_V)))
    End Sub

    Public Sub Show_Data()
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)          'Eseguire
        ' Opens the connection only when it is closed, so one that is already open is reused.
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        myDA = New SqlCeDataAdapter(cmd)                'Mostra Dati nel Dgv
        myDataSet = New DataSet
        myDA.Fill(myDataSet, "MyTable")
        'Salva i Dati in dgv_Help
        dgv_Help.RowTemplate.Height = 20
        ' Binding auto-generates the columns, so the styling below must come after it and relies
        ' on the query returning exactly four columns.
        dgv_Help.DataSource = myDataSet.Tables("MyTable").DefaultView
        'Ora Apporta le Modifiche Stilistiche come piace a noi
        With dgv_Help
            'Intestazione (Nome Colonne): Font e Allineam. Voluti
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            'END Intest
            ''Font e Allineamenti Voluti
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)
            ''END Font Allin
            'Colonne
            .Columns(0).HeaderText = "Key"
            .Columns(0).Width = 80
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).HeaderText = X_Intest(0)
            .Columns(1).Width = 200
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(2).HeaderText = X_Intest(1)
            .Columns(2).Width = 45
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(3).HeaderText = X_Intest(2)
            .Columns(3).Width = 300
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        ' The DataSet holds its own copy of the rows, so the grid keeps showing them after the
        ' connection closes.
        con_W.Close()
    End Sub

End Class
