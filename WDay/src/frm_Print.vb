' A Windows Forms dialog that prints the open contest log from a SQL Server Compact database in
' one of three layouts: a landscape full-detail sheet, a portrait normal sheet, or a portrait
' two-column minimal sheet. On load it does four things: it restores the saved window position,
' shows the default printer, counts the log's QSOs to set the page total, and loads localized
' labels and summary counts. Choosing a radio button sets the rows per page and recounts. The
' print or preview button then hands one of three PrintDocument objects to a dialog, whose
' PrintPage handler fetches each row by its PROG_INV number through Legge_Qso and draws it. The
' handlers share form-level counters and the X_str buffer, keep requesting pages until the total
' shown in lbl_Page minus one is reached, then draw one summary page and reset their counters.
Imports System.Drawing.Printing
Imports System.IO.IsolatedStorage

Public Class frm_Print 
    ''' <summary>
    ''' Every query in this form runs on con_W. Each helper opens it only when it is closed and
    ''' closes it after reading, so the helpers can be called in any order.
    ''' </summary>
    Dim con_W As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=<db-password>")
    Dim con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=<db-password>")

    Private WithEvents docToPrint As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used both by the position read (Crea_sSQL case 10) and
    ''' by the save (case 11).
    ''' </summary>
    Dim X_Form_Num As Integer = 25
    ''' <summary>
    ''' Gate checked by FormClosing. It stays False until btn_Exi_Click runs, so every other close
    ''' request is cancelled.
    ''' </summary>
    Private X_Esci As Boolean
    ''' <summary>
    ''' Latest on-screen location, kept current by LocationChanged and written to the database by
    ''' Salva_Pos.
    ''' </summary>
    Dim X_Pos_Form_X, X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Position read from POS_FORM by Legge_Pos before it is applied to the form. Both fields start
    ''' at zero.
    ''' </summary>
    Dim X_Form_Pos_X, X_Form_Pos_Y As Integer
    Dim cmd As SqlServerCe.SqlCeCommand
    Dim myDA As SqlServerCe.SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim cmd_G As SqlServerCe.SqlCeCommand
    Dim myDA_G As SqlServerCe.SqlCeDataAdapter
    Dim myDataSet_G As DataSet
    ''' <summary>
    ''' One SQL text slot per query kind: Crea_sSQL(n) fills slot n. Indices 0 to 7, 10 and 11 are
    ''' the ones it fills.
    ''' </summary>
    Dim sSQL(12) As String
    Dim X_Per_Print As String = X_Path
    Dim X_Ante As Boolean
    ''' <summary>
    ''' Taken from program-wide values when the form is constructed, so later changes to them are
    ''' not seen here. X_Name is printed after "LOG By" in every page header.
    ''' </summary>
    Dim X_Name As String = X_Call_Use & " " & X_Name_Use
    ''' <summary>
    ''' Layout choice: 0 is full landscape, 1 is normal portrait, 2 is two-column minimal. The radio
    ''' buttons set it; Conta_Qso, Legge_Qso and both print buttons read it.
    ''' </summary>
    Dim X_Scelta As Integer
    ''' <summary>
    ''' PROG_INV value looked up by the case-0 query. It must be set before Crea_sSQL(0) is called,
    ''' because the number is concatenated into the text at that moment.
    ''' </summary>
    Dim X_Prog_cerc As Integer
    ''' <summary>
    ''' Number of QSOs in the open log, refreshed by Conta_Qso. Requested record numbers above it
    ''' are treated as past the end of the log.
    ''' </summary>
    Dim X_Tot_Rec As Integer
    ''' <summary>
    ''' Records per page, used only for the page count. It starts at 0 until a radio button sets it
    ''' to 30 or 48.
    ''' </summary>
    Dim X_Page_Rec As Integer = 0
    Dim X_Pag_Num As Integer = 1
    Dim X_Dual As Boolean
    Dim X_Line As Integer = 0
    ''' <summary>
    ''' Rows drawn by each PrintPage call. In layout 2 it is also the distance between the
    ''' left-column and right-column record numbers.
    ''' </summary>
    Dim X_Lin_Pag As Integer = 48
    ''' <summary>
    ''' Set by Legge_Qso once a requested record is past X_Tot_Rec. The page handlers then stop
    ''' drawing row separators. It is cleared again by the summary page of layouts 0 and 1.
    ''' </summary>
    Dim X_Fine_Log As Boolean
    Dim X_cent As New StringFormat()
    Dim X_Left As New StringFormat()
    Dim X_Right As New StringFormat()
    ''' <summary>
    ''' When True, the next PrintPage call draws the summary page instead of data rows. It is set
    ''' after the last data page and cleared by the summary page.
    ''' </summary>
    Dim X_Fine_Doc As Boolean = False
    ''' <summary>
    ''' Eighteen localized labels for page headers and the summary page, filled by Assegna_Stringhe.
    ''' </summary>
    Dim X_String_Print(17) As String
    Dim Font1 As New Font("Arial Black", 18)
    Dim Font2 As New Font("Arial", 18, FontStyle.Bold)
    Dim Font3 As New Font("Arial", 12, FontStyle.Bold)
    Dim Font4 As New Font("Arial", 9, FontStyle.Bold)
    Dim Font5 As New Font("Arial", 12)
    Dim Font6 As New Font("Arial", 9)
    Dim Font7 As New Font("Arial", 14, FontStyle.Bold)
    ''' <summary>
    ''' Shared text buffer. Slots 0 to 15 hold the record last read by Legge_Qso; layout 2 packs two
    ''' records into slots 0 to 11. Slots 30 to 39 hold the log header and totals gathered by
    ''' Legge_Dati_Log.
    ''' </summary>
    Dim X_str(40) As String
    Dim X_Parz As Double
    ''' <summary>
    ''' Page and record counters, one pair per document. They persist between PrintPage calls so
    ''' each page continues where the previous one stopped, and the summary page zeroes them.
    ''' </summary>
    Dim X_Pag_Dc, X_Pag_Dn, X_Pag_Dm, X_Qso_Dc, X_Qso_Dn, X_Qso_Dm As Integer

    ''' <summary>
    ''' Runs only after the close was allowed. It saves the window position first, while con_W still
    ''' exists, then disposes both connections.
    ''' </summary>
    Private Sub frm_Print_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Cancelling here keeps the form open against the window close box and Alt+F4. btn_Exi_Click
    ''' sets X_Esci before calling Close, so its request passes.
    ''' </summary>
    Private Sub frm_Print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' With Ctrl held, F1 matches the first case and opens the introduction page; plain F1 opens
    ''' the print help page. X_Lang_V 0 picks the Italian page and any other value the English one.
    ''' F2 acts as the exit button, and the remaining function keys and Escape do nothing.
    ''' </summary>
    Private Sub frm_Print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 And e.Control
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Stampe.htm", Me)
                Else
                    Apre_CHM("Print.htm", Me)
                End If
            Case Keys.F2
                btn_Exi_Click(sender, e)
            Case Keys.F3
                Exit Sub
            Case Keys.F4
                Exit Sub
            Case Keys.F5
                Exit Sub
            Case Keys.F6
                Exit Sub
            Case Keys.F7
                Exit Sub
            Case Keys.F8
                Exit Sub
            Case Keys.F9
                Exit Sub
            Case Keys.F10
                Exit Sub
            Case Keys.F11
                Exit Sub
            Case Keys.F12
                Exit Sub
            Case Keys.Escape
                Exit Sub
            Case Keys.D And e.Alt = True And e.Shift = True
        End Select
    End Sub

    ''' <summary>
    ''' Order matters. Position and printer are shown first, then Conta_Qso sets X_error when the
    ''' log holds no QSOs. In that case every print control is disabled and both counters read 0.
    ''' Strings and summary data are loaded in either case.
    ''' </summary>
    Private Sub frm_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_Log.Text = X_Log_Name_Use
        Legge_Pos()
        Stampanti_Inst()
        Conta_Qso()
        If X_error = True Then
            btn_Ante_P.Enabled = False
            btn_Print.Enabled = False
            rdb_Print00.Enabled = False
            rdb_Print01.Enabled = False
            rdb_Print02.Enabled = False
            chb_Ante.Enabled = False
            ' Resource keys are built as "String" followed by a base number plus the language
            ' index X_Lang_V, the same scheme used for every caption in this form.
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(438 + X_Lang_V)))
            lbl_Qso.Text = "0"
            lbl_Page.Text = "0"
        End If
        Assegna_Stringhe()
        Legge_Dati_Log()
    End Sub

    ''' <summary>
    ''' Keeps the current location in the fields Salva_Pos writes and in the program-wide X_Agg_Pos
    ''' values. It also fires when Legge_Pos moves the form during load.
    ''' </summary>
    Private Sub frm_Print_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub

    ''' <summary>
    ''' When X_Gradient is set, fills the form with a vertical gradient, yellow at the top and red
    ''' at the form's height. A new brush is made and disposed on each paint.
    ''' </summary>
    Private Sub frm_Print_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            Dim lineGradientBrush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Red)
            e.Graphics.FillRectangle(lineGradientBrush, 0, 0, Me.Width, Me.Height)
            lineGradientBrush.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Forces a full repaint on every resize, so the gradient is recomputed for the new height
    ''' instead of only the newly exposed strip.
    ''' </summary>
    Private Sub frm_Print_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' X_Esci becomes True only here. This handler, reached directly or through F2, is therefore
    ''' the only way past the FormClosing check.
    ''' </summary>
    Private Sub btn_Exi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exi.Click
        X_Esci = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new PageSettings reports the system default printer. The loop shows that name only if it
    ''' also appears among the installed printers; otherwise lbl_Printer keeps its previous text.
    ''' </summary>
    Private Sub Stampanti_Inst()
        Dim stazione As New PageSettings
        Dim stamp As PrinterSettings.StringCollection = PrinterSettings.InstalledPrinters
        Dim x As String
        For cont_1 As Integer = 0 To stamp.Count - 1
            x = stamp(cont_1)
            If stamp(cont_1) = stazione.PrinterSettings.PrinterName Then
                lbl_Printer.Text = stamp(cont_1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Counts every row of the open log, shows the count, and derives the page total for the
    ''' current layout. The total always includes one extra page for the summary. X_error is cleared
    ''' on entry and set when the count is below 1.
    ''' </summary>
    Private Sub Conta_Qso()
        Dim X_Pag_Nuo As Integer = 0
        Dim X_mul As Integer
        Dim X_Resto As Integer
        X_error = False
        Crea_sSQL(1)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(1), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        ' COUNT(*) returns a single row. X_Tot_Rec receives its text, converted implicitly to
        ' Integer.
        Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
        While dr.Read
            X_Tot_Rec = dr("X_Tot").ToString
            lbl_Qso.Text = dr("X_Tot").ToString
        End While
        con_W.Close()
        Select Case X_Tot_Rec
            ' With an empty log, lbl_Page is left as it was and the method returns early. The Load
            ' handler then disables all printing.
            Case Is < 1
                X_error = True
                Exit Sub
        End Select

        Select Case X_Scelta
            Case 0
                ' Fewer records than one page still needs one data page plus the summary page,
                ' hence 2.
                If X_Tot_Rec < X_Page_Rec Then
                    lbl_Page.Text = "2"
                Else
                    ' Ceiling of records over records per page. For 100 records at 30 per page,
                    ' 100/30 converts to the Integer 3, 30*3 = 90 < 100 raises it to 4, and the
                    ' summary page makes 5. Because the conversion to Integer rounds, the product
                    ' check adds a page only when records remain.
                    X_Pag_Nuo = X_Tot_Rec / X_Page_Rec
                    X_Pag_Nuo = Int(X_Pag_Nuo)
                    If (X_Page_Rec * X_Pag_Nuo) < X_Tot_Rec Then
                        X_Pag_Nuo = X_Pag_Nuo + 1
                    End If
                    X_Pag_Nuo = X_Pag_Nuo + 1
                    lbl_Page.Text = Trim(Str(X_Pag_Nuo))
                End If
            Case 1
                If X_Tot_Rec < X_Page_Rec Then
                    lbl_Page.Text = "2"
                    X_Pag_Num = 1
                Else
                    X_Pag_Nuo = X_Tot_Rec / X_Page_Rec
                    X_Pag_Nuo = Int(X_Pag_Nuo)
                    If (X_Page_Rec * X_Pag_Nuo) < X_Tot_Rec Then
                        X_Pag_Nuo = X_Pag_Nuo + 1
                    End If
                    X_Pag_Nuo = X_Pag_Nuo + 1
                    X_Pag_Num = X_Pag_Nuo
                    lbl_Page.Text = Trim(Str(X_Pag_Nuo))
                End If
            Case 2
                ' Layout 2 prints two records per row, so one page holds twice X_Page_Rec. For
                ' example, with 48 rows and 200 records, X_mul is 96, 200/96 gives 2, 192 < 200
                ' raises it to 3, and the summary page makes 4.
                X_mul = X_Page_Rec * 2
                If X_Tot_Rec < X_mul Then
                    lbl_Page.Text = "2"
                Else
                    X_Pag_Nuo = X_Tot_Rec / X_mul
                    X_Pag_Nuo = Int(X_Pag_Nuo)
                    If X_Pag_Nuo < 1 Then
                        X_Pag_Nuo = 1
                    End If
                    If (X_mul * X_Pag_Nuo) < X_Tot_Rec Then
                        X_Pag_Nuo = X_Pag_Nuo + 1
                    End If
                    X_Pag_Nuo = X_Pag_Nuo + 1
                    lbl_Page.Text = Trim(Str(X_Pag_Nuo))
                End If
        End Select
        Crea_sSQL(7)
    End Sub

    ''' <summary>
    ''' Each radio handler sets the layout and makes records per page equal to rows per page. It
    ''' then recounts so lbl_Page matches the new layout before anything is printed. Landscape
    ''' layout 0 uses 30 rows.
    ''' </summary>
    Private Sub rdb_Print00_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Print00.CheckedChanged
        If rdb_Print00.Checked = True Then
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(434 + X_Lang_V)))
            X_Scelta = 0
            X_Page_Rec = 30
            X_Lin_Pag = 30
            X_Dual = False
            Conta_Qso()
        End If
    End Sub

    Private Sub rdb_Print01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Print01.CheckedChanged
        If rdb_Print01.Checked = True Then
            ' Layout 1 is the portrait single-record sheet with 48 rows per page.
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(432 + X_Lang_V)))
            X_Scelta = 1
            X_Page_Rec = 48
            X_Lin_Pag = 48
            X_Dual = False
            Conta_Qso()
        End If
    End Sub

    Private Sub rdb_Print02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_Print02.CheckedChanged
        If rdb_Print02.Checked = True Then
            ' Layout 2 puts two records side by side on 48 rows, covering 96 records per page.
            lbl_Avvi_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(433 + X_Lang_V)))
            X_Scelta = 2
            X_Page_Rec = 48
            X_Lin_Pag = 48
            X_Dual = True
            Conta_Qso()
        End If
    End Sub

    ''' <summary>
    ''' Switches between preview and direct printing, keeping exactly one of the two buttons
    ''' visible.
    ''' </summary>
    Private Sub chb_Ante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Ante.CheckedChanged
        If chb_Ante.Checked = True Then
            X_Ante = True
            btn_Ante_P.Visible = True
            btn_Print.Visible = False
        Else
            X_Ante = False
            btn_Ante_P.Visible = False
            btn_Print.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Recounts first, because the PrintPage handlers read X_Tot_Rec and lbl_Page. Landscape is set
    ''' on the full layout's document before it is shown. Unchecking chb_Ante afterwards brings the
    ''' print button back through its CheckedChanged handler.
    ''' </summary>
    Private Sub btn_Ante_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ante_P.Click
        Conta_Qso()
        Select Case X_Scelta
            Case 0
                print_Dc.DefaultPageSettings.Landscape = True
                print_PD.Document = print_Dc
                print_PD.ShowDialog()
            Case 1
                print_PD.Document = print_Dn
                print_PD.ShowDialog()
            Case 2
                print_PD.Document = print_Dm
                print_PD.ShowDialog()
        End Select
        chb_Ante.Checked = False
    End Sub

    ''' <summary>
    ''' Same recount and document choice as the preview. The document goes to the printer only when
    ''' the print dialog returns OK; cancelling returns without printing.
    ''' </summary>
    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Conta_Qso()
        Select Case X_Scelta
            Case 0
                print_Dc.DefaultPageSettings.Landscape = True
                prd_Log.Document = print_Dc
                If prd_Log.ShowDialog() = DialogResult.OK Then
                    prd_Log.Document.Print()
                Else
                    Return
                End If
            Case 1
                prd_Log.Document = print_Dn
                If prd_Log.ShowDialog() = DialogResult.OK Then
                    prd_Log.Document.Print()
                Else
                    Return
                End If
            Case 2
                prd_Log.Document = print_Dm
                If prd_Log.ShowDialog() = DialogResult.OK Then
                    prd_Log.Document.Print()
                Else
                    Return
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Builds the SQL text for query kind X_Sc into sSQL(X_Sc), concatenating the current
    ''' program-wide log year and number, plus X_Prog_cerc or the window position where needed. Call
    ''' it just before creating the command, so it picks up current values. An X_Sc not listed
    ''' leaves every slot unchanged.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                ' One log row selected by its PROG_INV number; Legge_Qso sets X_Prog_cerc first.
                sSQL(0) = "SELECT * FROM LOG_WD "
                sSQL(0) = sSQL(0) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(0) = sSQL(0) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(0) = sSQL(0) & "AND PROG_INV = " & X_Prog_cerc & " "
            Case 1
                '------------- TOT Record su LOG_WD-------------------
                sSQL(1) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(1) = sSQL(1) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(1) = sSQL(1) & "AND NUM_LOG = " & X_N_Log_Use & " "
            Case 2
                'Dati per Carica Log
                sSQL(2) = "SELECT * FROM ELENCO_LOG "
                sSQL(2) = sSQL(2) & "WHERE YEAR_LOG = " & X_Anno_Use & " "
                sSQL(2) = sSQL(2) & "AND LOG_NUM = " & X_N_Log_Use & " "
                sSQL(2) = sSQL(2) & "AND ID_LOG = " & X_Id_Log_Use
            Case 3
                '------------- Lady Fisso ------------------------
                sSQL(3) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(3) = sSQL(3) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(3) = sSQL(3) & "AND NUM_LOG = " & X_N_Log_Use & " "
                ' Counts GEN_OPE 'F' rows, excluding cancelled ones. Case 4 counts GEN_OPE 'M'
                ' rows in the same way.
                sSQL(3) = sSQL(3) & "AND GEN_OPE = 'F' "
                sSQL(3) = sSQL(3) & "AND COL_ANN = 'N'"
            Case 4
                '------------- HUNTER Mobile ---------------------
                sSQL(4) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(4) = sSQL(4) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(4) = sSQL(4) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(4) = sSQL(4) & "AND GEN_OPE = 'M' "
                sSQL(4) = sSQL(4) & "AND COL_ANN = 'N'"
            Case 5
                '------------- Qso Annullati ---------------------
                sSQL(5) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(5) = sSQL(5) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(5) = sSQL(5) & "AND NUM_LOG = " & X_N_Log_Use & " "
                ' COL_ANN 'Y' marks a cancelled QSO; the other counts filter on 'N'.
                sSQL(5) = sSQL(5) & "AND COL_ANN = 'Y'"
            Case 6
                '------------- TOT Country  ---------------------
                sSQL(6) = "SELECT DISTINCT PREFIX_COL FROM LOG_WD "
                sSQL(6) = sSQL(6) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(6) = sSQL(6) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(6) = sSQL(6) & "AND COL_ANN = 'N'"
            Case 7
                '------------- TOT Record su LOG_WD DIVERSO DA ANNULLATI-------------------
                sSQL(7) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(7) = sSQL(7) & "WHERE ANNO_LOG = " & X_Anno_Use & " "
                sSQL(7) = sSQL(7) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(7) = sSQL(7) & "AND COL_ANN = 'N'"
            Case 10
                '------------- Recupero Ultima Posizione Maschera nel DB------------
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                '------------- Salva Ultima Posizione Maschera nel DB--------------
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & ", "
                sSQL(11) = sSQL(11) & "FORM_NAME = '" & Me.Name & "' "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
        End Select
    End Sub

    ''' <summary>
    ''' Reads the saved position. If several rows match, the last one read wins. If none match, the
    ''' form moves to 0,0, because X_Form_Pos_X/Y start at zero.
    ''' </summary>
    Private Sub Legge_Pos()
        Crea_sSQL(10)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(10), con_W)
        Dim dr As SqlServerCe.SqlCeDataReader
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_Form_Pos_X = dr("POS_X").ToString
            X_Form_Pos_Y = dr("POS_Y").ToString
        End While
        con_W.Close()
        ' Setting Location here raises LocationChanged, which copies the restored position into
        ' the fields used when saving.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub

    ''' <summary>
    ''' Called from FormClosed. It runs the UPDATE built from the position fields and expects no
    ''' result rows.
    ''' </summary>
    Private Sub Salva_Pos()
        'Salva posizione maschera sul DB
        Crea_sSQL(11)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        cmd.ExecuteNonQuery()
        con_W.Close()
    End Sub

    ''' <summary>
    ''' Loads all captions and the eighteen print labels from resources using the language offset.
    ''' It must run before any printing, because the page handlers draw X_String_Print directly.
    ''' Label 17 appears only on the summary page, and only when the F-operator count is zero.
    ''' </summary>
    Private Sub Assegna_Stringhe()
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(308 + X_Lang_V))) & " Log"
        lbl_Tit_Ex.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(308 + X_Lang_V))) & " Log"
        rdb_Print00.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(435 + X_Lang_V)))
        rdb_Print01.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(436 + X_Lang_V)))
        rdb_Print02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(437 + X_Lang_V)))
        chb_Ante.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(492 + X_Lang_V)))
        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(68 + X_Lang_V)))
        lbl_Stamp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(493 + X_Lang_V)))
        lbl_Pagin.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(494 + X_Lang_V)))

        X_String_Print(0) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(439 + X_Lang_V)))
        X_String_Print(1) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(445 + X_Lang_V)))
        X_String_Print(2) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        X_String_Print(3) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(441 + X_Lang_V)))
        X_String_Print(4) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(442 + X_Lang_V)))
        X_String_Print(5) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(440 + X_Lang_V)))
        X_String_Print(6) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(443 + X_Lang_V)))
        X_String_Print(7) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(356 + X_Lang_V)))
        X_String_Print(8) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(444 + X_Lang_V)))
        X_String_Print(9) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(281 + X_Lang_V)))
        X_String_Print(10) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(279 + X_Lang_V)))
        X_String_Print(11) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(446 + X_Lang_V)))
        X_String_Print(12) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(447 + X_Lang_V)))
        X_String_Print(13) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(381 + X_Lang_V)))
        X_String_Print(14) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(448 + X_Lang_V)))
        X_String_Print(15) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(449 + X_Lang_V)))
        X_String_Print(16) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(450 + X_Lang_V)))
        X_String_Print(17) = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(495 + X_Lang_V)))
    End Sub

    ''' <summary>
    ''' Gathers summary data once per form load. CALL_LOG, OPER_LOG, NAME_LOG and SCORE go into
    ''' slots 30, 31, 32 and 34. Counts go into 35 (F operators), 36 (M operators), 37 (cancelled),
    ''' 38 (distinct prefixes) and 39 (non-cancelled QSOs). The connection is opened once and closed
    ''' at the end; the later open checks skip while it stays open.
    ''' </summary>
    Private Sub Legge_Dati_Log()
        ' Blanks slots 30 to 40 first, so a query that returns no row leaves empty text on the
        ' summary page.
        For X_x = 30 To 40
            X_str(X_x) = ""
        Next
        '------------------------------------------------------------
        'Recupera principali dati  del LOG per usi Vari
        Crea_sSQL(2)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(2), con_W)
        Dim dr As SqlServerCe.SqlCeDataReader
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_str(30) = dr("CALL_LOG").ToString
            X_str(31) = dr("OPER_LOG").ToString
            X_str(32) = dr("NAME_LOG").ToString
            X_str(34) = dr("SCORE").ToString
        End While
        '------------------------------------------------------------
        'Conta Qso Lady su LOG_WD 
        Crea_sSQL(3)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(3), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_str(35) = dr("X_Tot").ToString
        End While

        '------------------------------------------------------------
        'Conta Qso HUNTER Mobile su LOG_WD 
        Crea_sSQL(4)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(4), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_str(36) = dr("X_Tot").ToString
        End While

        '------------------------------------------------------------
        'Conta Qso Annullati su LOG_WD 
        Crea_sSQL(5)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(5), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_str(37) = dr("X_Tot").ToString
        End While

        '------------------------------------------------------------
        'Conta Prefissi lavorati 
        Crea_sSQL(6)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(6), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        ' Starts at zero and gains one per distinct prefix row, so a log with no valid QSOs shows
        ' 0.
        Dim X_Tot_Country As Integer
        dr = cmd.ExecuteReader()
        While dr.Read
            X_Tot_Country += 1
        End While
        X_str(38) = Trim(Str(X_Tot_Country))

        '------------------------------------------------------------
        'Conta Qso su LOG_WD 
        Crea_sSQL(7)
        cmd = New SqlServerCe.SqlCeCommand(sSQL(7), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dr = cmd.ExecuteReader()
        While dr.Read
            X_str(39) = dr("X_Tot").ToString
        End While

        con_W.Close()
    End Sub

    ''' <summary>
    ''' Loads the record(s) for row number X_r into X_str after blanking slots 0 to 15, so a missing
    ''' record prints as empty cells. Layouts 0 and 1 read the LOG_WD row whose PROG_INV equals X_r.
    ''' Layout 2 reads that row plus the one X_Lin_Pag further on. A number past X_Tot_Rec skips the
    ''' query and sets X_Fine_Log; if no row carries a number within range, the slots simply stay
    ''' blank.
    ''' </summary>
    Private Sub Legge_Qso(ByVal X_p As Integer, ByVal X_r As Integer, ByVal X_Sc As Integer)
        For X_n As Integer = 0 To 15
            X_str(X_n) = ""
        Next
        Dim X_mul As Integer
        Select Case X_Scelta
            Case 0          'Stampa Completa Pagina - Riga - Colonna
                Select Case X_p
                    Case 0
                        X_Prog_cerc = X_r
                    Case 1
                        X_Prog_cerc = X_r + X_Lin_Pag
                    Case Is > 1
                        X_Prog_cerc = (X_r + X_Lin_Pag) * X_p
                End Select
                X_Prog_cerc = X_r
                If X_Prog_cerc <= X_Tot_Rec Then
                    Crea_sSQL(0)
                    cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
                    If con_W.State = ConnectionState.Closed Then
                        con_W.Open()
                    End If
                    Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                    While dr.Read
                        X_str(0) = dr("PROG_INV").ToString
                        X_str(1) = dr("PROG_RIC").ToString
                        X_str(2) = dr("CALL_COL").ToString
                        X_str(3) = dr("NOME_OPER").ToString
                        X_str(4) = dr("GEN_OPE").ToString
                        X_str(5) = dr("COUNTRY_COL").ToString
                        X_str(6) = dr("QSO_MODE").ToString
                        X_str(7) = dr("QSO_RST").ToString
                        X_str(8) = dr("DATA_COL").ToString
                        X_str(9) = dr("TIME_COL").ToString
                        X_str(10) = dr("COL_ANN").ToString
                        ' Slots 11 to 14 are filled only for layout 0, because only the landscape
                        ' page has columns for zone, AT fields, description and ID.
                        X_str(11) = dr("CQ_ZONE").ToString
                        X_str(12) = dr("AT_CONT").ToString
                        X_str(13) = dr("CONT_DESC").ToString
                        X_str(14) = dr("ID_COL").ToString
                    End While
                    con_W.Close()
                    ' TIME_COL is cut to its first six characters. Non-empty values must be at
                    ' least that long for Substring to succeed.
                    If X_str(9) <> "" Then
                        X_str(9) = X_str(9).Substring(0, 6)
                    End If
                Else
                    X_Fine_Log = True
                End If
            Case 1          'Stampa Normale Pagina - Riga - Colonna
                Select Case X_p
                    Case 0
                        X_Prog_cerc = X_r
                    Case 1
                        X_Prog_cerc = X_r + X_Lin_Pag
                    Case Is > 1
                        X_Prog_cerc = (X_r + X_Lin_Pag) * X_p
                End Select
                X_Prog_cerc = X_r
                If X_Prog_cerc <= X_Tot_Rec Then
                    Crea_sSQL(0)
                    cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
                    If con_W.State = ConnectionState.Closed Then
                        con_W.Open()
                    End If
                    Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                    While dr.Read
                        X_str(0) = dr("PROG_INV").ToString
                        X_str(1) = dr("PROG_RIC").ToString
                        X_str(2) = dr("CALL_COL").ToString
                        X_str(3) = dr("NOME_OPER").ToString
                        X_str(4) = dr("GEN_OPE").ToString
                        X_str(5) = dr("COUNTRY_COL").ToString
                        X_str(6) = dr("QSO_MODE").ToString
                        X_str(7) = dr("QSO_RST").ToString
                        X_str(8) = dr("DATA_COL").ToString
                        X_str(9) = dr("TIME_COL").ToString
                        X_str(10) = dr("COL_ANN").ToString
                    End While
                    con_W.Close()
                    If X_str(9) <> "" Then
                        X_str(9) = X_str(9).Substring(0, 6)
                    End If
                Else
                    X_Fine_Log = True
                End If
            Case 2          'Stampa Minima Pagina - Riga - Colonna
                X_Prog_cerc = X_r
                If X_Prog_cerc <= X_Tot_Rec Then
                    Crea_sSQL(0)
                    cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
                    If con_W.State = ConnectionState.Closed Then
                        con_W.Open()
                    End If
                    Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                    While dr.Read
                        X_str(0) = dr("PROG_INV").ToString
                        X_str(1) = dr("PROG_RIC").ToString
                        X_str(2) = dr("CALL_COL").ToString
                        X_str(3) = dr("NOME_OPER").ToString
                        ' In this layout COL_ANN goes to slot 4 and GEN_OPE to slot 5 (10 and 11
                        ' for the right-hand record), matching the tests in print_Dm_PrintPage.
                        X_str(4) = dr("COL_ANN").ToString
                        X_str(5) = dr("GEN_OPE").ToString
                    End While
                    con_W.Close()
                    '============================================================================
                    X_Prog_cerc = X_Prog_cerc + X_Lin_Pag
                    If X_Prog_cerc <= X_Tot_Rec Then
                        Crea_sSQL(0)
                        cmd = New SqlServerCe.SqlCeCommand(sSQL(0), con_W)
                        If con_W.State = ConnectionState.Closed Then
                            con_W.Open()
                        End If
                        Dim dr_2 As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                        While dr_2.Read
                            X_str(6) = dr_2("PROG_INV").ToString
                            X_str(7) = dr_2("PROG_RIC").ToString
                            X_str(8) = dr_2("CALL_COL").ToString
                            X_str(9) = dr_2("NOME_OPER").ToString
                            X_str(10) = dr_2("COL_ANN").ToString
                            X_str(11) = dr_2("GEN_OPE").ToString
                        End While
                        con_W.Close()
                    Else
                        ' X_Fine_Log is set here only for the right-hand record. A left-hand
                        ' number past the end simply leaves its slots blank.
                        X_Fine_Log = True
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Draws one landscape page of the full layout each time the document asks for a page. A data
    ''' page draws the header, a grid and X_Lin_Pag rows read through Legge_Qso, advancing X_Qso_Dc
    ''' so the next call continues at the following record. After the last data page, X_Fine_Doc is
    ''' set and HasMorePages stays True, so one more call draws the summary page, which ends the
    ''' document.
    ''' </summary>
    Private Sub print_Dc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles print_Dc.PrintPage
        Dim X_Step As Double = 0
        Dim X_Segna As Integer

        ' These StringFormat objects are form fields shared by all three handlers, so their
        ' alignment is set again on every page.
        X_cent.Alignment = StringAlignment.Center
        X_Left.Alignment = StringAlignment.Near
        X_Right.Alignment = StringAlignment.Far

        print_Dc.DefaultPageSettings.Landscape = True
        ' logoup.png is loaded from the application folder on every page. Coordinates here use the
        ' printer graphics' default unit of hundredths of an inch.
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/logoup.png"), 50, 35, 90, 80)
        e.Graphics.DrawString("LOG By " & X_Name, Font2, Brushes.Blue, 480 / 2 + 32, 50, X_cent)

        ' X_Gen_Use 'F' titles the log as Lady; any other value titles it Hunter.
        If X_Gen_Use = "F" Then
            e.Graphics.DrawString(X_String_Print(0) & " Lady ", Font2, Brushes.Red, 480 / 2 + 32, 75, X_cent)
        Else
            e.Graphics.DrawString(X_String_Print(0) & " Hunter", Font2, Brushes.Red, 480 / 2 + 32, 75, X_cent)
        End If
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/logoup.png"), 1030, 35, 90, 80)

        ' Summary page, built from the counts Legge_Dati_Log gathered at load. Slot 35 appears
        ' both on the Lady line and beside label 9. Label 17 is added when that count, compared as
        ' a number, is below 1.
        If X_Fine_Doc = True Then
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 1050, 400)
            e.Graphics.DrawString(X_String_Print(6) & ":", Font2, Brushes.Black, 70, 170)
            e.Graphics.DrawString("Qso Lady :", Font3, Brushes.Black, 70, 210)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 210)
            e.Graphics.DrawString("Qso Hunter :", Font3, Brushes.Black, 70, 235)
            e.Graphics.DrawString(X_str(36), Font5, Brushes.Red, 250, 235)
            e.Graphics.DrawString("Qso " & X_String_Print(7) & " :", Font3, Brushes.Black, 70, 260)
            e.Graphics.DrawString(X_str(37), Font5, Brushes.Red, 250, 260)
            e.Graphics.DrawString("Country :", Font3, Brushes.Black, 70, 285)
            e.Graphics.DrawString(X_str(38), Font5, Brushes.Red, 250, 285)
            e.Graphics.DrawString(X_String_Print(8) & " :", Font3, Brushes.Black, 70, 310)
            e.Graphics.DrawString(X_str(39), Font5, Brushes.Red, 250, 310)
            e.Graphics.DrawString(X_String_Print(9) & " :", Font3, Brushes.Black, 70, 335)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 335)
            e.Graphics.DrawString(X_String_Print(10) & " :", Font3, Brushes.Black, 70, 360)
            e.Graphics.DrawString(X_str(34), Font5, Brushes.Red, 250, 360)
            e.Graphics.DrawString(X_String_Print(14), Font3, Brushes.Black, 70, 385)
            e.Graphics.DrawString(X_String_Print(15), Font3, Brushes.Blue, 70, 410)
            e.Graphics.DrawString(X_String_Print(16), Font3, Brushes.Red, 70, 435)
            If X_str(35) < 1 Then
                e.Graphics.DrawString(X_String_Print(17), Font7, Brushes.Red, 70, 460)
            End If
            e.Graphics.DrawString(X_String_Print(11), Font7, Brushes.Red, 70, 490)
            e.Graphics.DrawString(X_String_Print(12), Font7, Brushes.Red, 70, 520)
            ' The summary takes the next page number. The counters and end flags are then reset,
            ' so a later preview or print starts again from record 1 and page 1.
            X_Pag_Dc += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dc, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            e.HasMorePages = False
            X_Pag_Dc = 0
            X_Qso_Dc = 0
            X_Fine_Doc = False
            X_Fine_Log = False
        Else
            ' Grid box 600 high. Thirty rows of 19 units starting at 177 put the last row at 177 +
            ' 29*19 = 728, inside the bottom edge at 750. The vertical lines are column borders
            ' measured from the left edge at 62.
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 950, 600)
            e.Graphics.DrawLine(Pens.Blue, 62 + 30, 150, 62 + 30, 750)              'Riga verticale P.i.1
            e.Graphics.DrawLine(Pens.Blue, 62 + 60, 150, 62 + 60, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 130, 150, 62 + 130, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 260, 150, 62 + 260, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 300, 150, 62 + 300, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 450, 150, 62 + 450, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 500, 150, 62 + 500, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 550, 150, 62 + 550, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 680, 150, 62 + 680, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 730, 150, 62 + 730, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 893, 150, 62 + 893, 750)
            e.Graphics.DrawLine(Pens.Blue, 62 + 928, 150, 62 + 928, 750)           'Riga verticale D
            e.Graphics.DrawString("P.i", Font3, Brushes.Black, 65, 155)
            e.Graphics.DrawString("P.r", Font3, Brushes.Black, 95, 155)
            e.Graphics.DrawString(X_String_Print(1), Font3, Brushes.Black, 62 + 62, 155)
            e.Graphics.DrawString(X_String_Print(2), Font3, Brushes.Black, 62 + 132, 155)
            e.Graphics.DrawString("LH", Font3, Brushes.Black, 62 + 262, 155)
            e.Graphics.DrawString("Country", Font3, Brushes.Black, 62 + 302, 155)
            e.Graphics.DrawString(X_String_Print(3), Font3, Brushes.Black, 62 + 452, 155)
            e.Graphics.DrawString("Rst", Font3, Brushes.Black, 62 + 502, 155)
            e.Graphics.DrawString(X_String_Print(4), Font3, Brushes.Black, 62 + 552, 155)
            e.Graphics.DrawString("CQz", Font3, Brushes.Black, 62 + 690, 155)
            e.Graphics.DrawString(X_String_Print(13), Font3, Brushes.Black, 62 + 768, 155)
            e.Graphics.DrawString("Id", Font3, Brushes.Black, 62 + 903, 155)
            e.Graphics.DrawString("D", Font3, Brushes.Black, 62 + 933, 155)
            ' Each pass advances the shared record counter before reading, so with 30 rows, row x
            ' of page p shows record (p-1)*30 + x.
            For x = 1 To X_Lin_Pag                     'Sono le righe per Pagina
                X_Qso_Dc += 1                           'Conta i Qso Passati
                Legge_Qso(1, X_Qso_Dc, 0)
                X_Segna = 177 + X_Step
                ' Non-cancelled M-operator rows print black, in the regular font for most columns.
                ' All other rows, including empty rows past the end, print blue bold.
                If X_str(4) = "M" And X_str(10) = "N" Then
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Black, 77, 177 + X_Step, X_cent)                 'P.i.1
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Black, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font6, Brushes.Black, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font6, Brushes.Black, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font6, Brushes.Black, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font6, Brushes.Black, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font6, Brushes.Black, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font6, Brushes.Black, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font6, Brushes.Black, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font6, Brushes.Black, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(11), Font6, Brushes.Black, 62 + 695, 177 + X_Step)
                    e.Graphics.DrawString(X_str(12), Font6, Brushes.Black, 62 + 738, 177 + X_Step)
                    e.Graphics.DrawString(X_str(13), Font6, Brushes.Black, 62 + 768, 177 + X_Step)
                    e.Graphics.DrawString(X_str(14), Font6, Brushes.Black, 62 + 898, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font6, Brushes.Black, 62 + 933, 177 + X_Step)
                Else
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Blue, 77, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Blue, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font4, Brushes.Blue, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font4, Brushes.Blue, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font4, Brushes.Blue, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font4, Brushes.Blue, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font4, Brushes.Blue, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font4, Brushes.Blue, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font4, Brushes.Blue, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font4, Brushes.Blue, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(11), Font6, Brushes.Blue, 62 + 695, 177 + X_Step)
                    e.Graphics.DrawString(X_str(12), Font6, Brushes.Blue, 62 + 738, 177 + X_Step)
                    e.Graphics.DrawString(X_str(13), Font6, Brushes.Blue, 62 + 768, 177 + X_Step)
                    e.Graphics.DrawString(X_str(14), Font6, Brushes.Blue, 62 + 898, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font6, Brushes.Blue, 62 + 933, 177 + X_Step)
                End If
                ' Cancelled rows are drawn again in red on top of the blue text.
                If X_str(10) = "Y" Then
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Red, 77, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Red, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font4, Brushes.Red, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font4, Brushes.Red, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font4, Brushes.Red, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font4, Brushes.Red, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font4, Brushes.Red, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font4, Brushes.Red, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font4, Brushes.Red, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font4, Brushes.Red, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(11), Font6, Brushes.Red, 62 + 695, 177 + X_Step)
                    e.Graphics.DrawString(X_str(12), Font6, Brushes.Red, 62 + 738, 177 + X_Step)
                    e.Graphics.DrawString(X_str(13), Font6, Brushes.Red, 62 + 768, 177 + X_Step)
                    e.Graphics.DrawString(X_str(14), Font6, Brushes.Red, 62 + 898, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font6, Brushes.Red, 62 + 933, 177 + X_Step)
                End If

                ' A separator is drawn at the top of each row until the end of the log is reached,
                ' so the blank rows after the last record get no lines.
                If X_Fine_Log = False Then
                    e.Graphics.DrawLine(Pens.Black, 62, X_Segna, 62 + 950, X_Segna)         'Riga "Line"
                End If
                X_Step += 19
            Next
            X_Pag_Dc += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dc, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            ' lbl_Page counts the summary page too. With 5 pages, data pages 1 to 3 request more;
            ' after page 4, X_Pag_Dc equals 4, X_Fine_Doc is set, and the fifth call prints the
            ' summary.
            If X_Pag_Dc < CInt(lbl_Page.Text) - 1 Then
                e.HasMorePages = True
            Else
                X_Fine_Doc = True
                e.HasMorePages = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same page flow as the landscape handler, but portrait with 48 rows. The zone, AT,
    ''' description and ID columns are dropped, and the cancelled flag column D moves to offset 683.
    ''' </summary>
    Private Sub print_Dn_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles print_Dn.PrintPage
        Dim X_Step As Double = 0
        Dim X_Segna As Integer

        X_cent.Alignment = StringAlignment.Center
        X_Left.Alignment = StringAlignment.Near
        X_Right.Alignment = StringAlignment.Far

        print_Dn.DefaultPageSettings.Landscape = False
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/logoup.png"), 50, 35, 90, 80)
        e.Graphics.DrawString("LOG By " & X_Name, Font2, Brushes.Blue, 460 / 2 + 32, 50, X_Left)

        If X_Gen_Use = "F" Then
            e.Graphics.DrawString(X_String_Print(0) & " Lady ", Font2, Brushes.Red, 480 / 2 + 32, 80, X_Left)
        Else
            e.Graphics.DrawString(X_String_Print(0) & " Hunter", Font2, Brushes.Red, 480 / 2 + 32, 80, X_Left)
        End If
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/logoup.png"), 675, 35, 90, 80)

        If X_Fine_Doc = True Then
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 700, 400)
            e.Graphics.DrawString(X_String_Print(6) & ":", Font2, Brushes.Black, 70, 170)
            e.Graphics.DrawString("Qso Lady :", Font3, Brushes.Black, 70, 210)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 210)
            e.Graphics.DrawString("Qso Hunter :", Font3, Brushes.Black, 70, 235)
            e.Graphics.DrawString(X_str(36), Font5, Brushes.Red, 250, 235)
            e.Graphics.DrawString("Qso " & X_String_Print(7) & " :", Font3, Brushes.Black, 70, 260)
            e.Graphics.DrawString(X_str(37), Font5, Brushes.Red, 250, 260)
            e.Graphics.DrawString("Country :", Font3, Brushes.Black, 70, 285)
            e.Graphics.DrawString(X_str(38), Font5, Brushes.Red, 250, 285)
            e.Graphics.DrawString(X_String_Print(8) & " :", Font3, Brushes.Black, 70, 310)
            e.Graphics.DrawString(X_str(39), Font5, Brushes.Red, 250, 310)
            e.Graphics.DrawString(X_String_Print(9) & " :", Font3, Brushes.Black, 70, 335)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 335)
            e.Graphics.DrawString(X_String_Print(10) & " :", Font3, Brushes.Black, 70, 360)
            e.Graphics.DrawString(X_str(34), Font5, Brushes.Red, 250, 360)
            e.Graphics.DrawString(X_String_Print(14), Font3, Brushes.Black, 70, 385)
            e.Graphics.DrawString(X_String_Print(15), Font3, Brushes.Blue, 70, 410)
            e.Graphics.DrawString(X_String_Print(16), Font3, Brushes.Red, 70, 435)
            If X_str(35) < 1 Then
                e.Graphics.DrawString(X_String_Print(17), Font7, Brushes.Red, 70, 460)
            End If
            e.Graphics.DrawString(X_String_Print(11), Font7, Brushes.Red, 70, 490)
            e.Graphics.DrawString(X_String_Print(12), Font7, Brushes.Red, 70, 520)
            X_Pag_Dn += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dn, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            e.HasMorePages = False
            X_Pag_Dn = 0
            X_Qso_Dn = 0
            X_Fine_Doc = False
            X_Fine_Log = False
        Else
            ' Grid 938 high, from 150 to 1088. Forty-eight rows of 19 starting at 177 place the
            ' last row at 177 + 47*19 = 1070.
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 700, 938)
            e.Graphics.DrawLine(Pens.Blue, 62 + 30, 150, 62 + 30, 1088)              'Riga verticale P.i.1
            e.Graphics.DrawLine(Pens.Blue, 62 + 60, 150, 62 + 60, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 130, 150, 62 + 130, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 260, 150, 62 + 260, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 300, 150, 62 + 300, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 450, 150, 62 + 450, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 500, 150, 62 + 500, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 550, 150, 62 + 550, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 680, 150, 62 + 680, 1088)          'RIGA VERTICALE "D"
            e.Graphics.DrawString("P.i", Font3, Brushes.Black, 65, 155)
            e.Graphics.DrawString("P.r", Font3, Brushes.Black, 95, 155)
            e.Graphics.DrawString(X_String_Print(1), Font3, Brushes.Black, 62 + 62, 155)
            e.Graphics.DrawString(X_String_Print(2), Font3, Brushes.Black, 62 + 132, 155)
            e.Graphics.DrawString("LH", Font3, Brushes.Black, 62 + 262, 155)
            e.Graphics.DrawString("Country", Font3, Brushes.Black, 62 + 302, 155)
            e.Graphics.DrawString(X_String_Print(3), Font3, Brushes.Black, 62 + 452, 155)
            e.Graphics.DrawString("Rst", Font3, Brushes.Black, 62 + 502, 155)
            e.Graphics.DrawString(X_String_Print(4), Font3, Brushes.Black, 62 + 552, 155)
            e.Graphics.DrawString("D", Font3, Brushes.Black, 62 + 683, 155)
            For x = 1 To X_Lin_Pag                     'Sono le righe per Pagina
                X_Qso_Dn += 1                           'Conta i Qso Passati
                Legge_Qso(1, X_Qso_Dn, 0)
                X_Segna = 177 + X_Step
                ' Same colouring as the landscape page: black for non-cancelled M-operator rows,
                ' blue otherwise, and a red overprint for cancelled rows.
                If X_str(4) = "M" And X_str(10) = "N" Then
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Black, 77, 177 + X_Step, X_cent)                 'P.i.1
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Black, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font6, Brushes.Black, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font6, Brushes.Black, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font6, Brushes.Black, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font6, Brushes.Black, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font6, Brushes.Black, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font6, Brushes.Black, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font6, Brushes.Black, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font6, Brushes.Black, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font6, Brushes.Black, 62 + 683, 177 + X_Step)
                Else
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Blue, 77, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Blue, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font4, Brushes.Blue, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font4, Brushes.Blue, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font4, Brushes.Blue, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font4, Brushes.Blue, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font4, Brushes.Blue, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font4, Brushes.Blue, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font4, Brushes.Blue, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font4, Brushes.Blue, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font4, Brushes.Blue, 62 + 683, 177 + X_Step)
                End If
                If X_str(10) = "Y" Then
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Red, 77, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Red, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font4, Brushes.Red, 62 + 63, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font4, Brushes.Red, 62 + 133, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font4, Brushes.Red, 62 + 263, 177 + X_Step)
                    e.Graphics.DrawString(X_str(5), Font4, Brushes.Red, 62 + 303, 177 + X_Step)
                    e.Graphics.DrawString(X_str(6), Font4, Brushes.Red, 62 + 453, 177 + X_Step)
                    e.Graphics.DrawString(X_str(7), Font4, Brushes.Red, 62 + 503, 177 + X_Step)
                    e.Graphics.DrawString(X_str(8), Font4, Brushes.Red, 62 + 553, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font4, Brushes.Red, 62 + 623, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font4, Brushes.Red, 62 + 683, 177 + X_Step)
                End If
                If X_Fine_Log = False Then
                    e.Graphics.DrawLine(Pens.Black, 62, X_Segna, 62 + 700, X_Segna)         'Riga "Line"
                End If
                X_Step += 19
            Next
            X_Pag_Dn += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dn, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            ' Same page-total rule as the landscape handler, using X_Pag_Dn.
            If X_Pag_Dn < CInt(lbl_Page.Text) - 1 Then
                e.HasMorePages = True
            Else
                X_Fine_Doc = True
                e.HasMorePages = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two-column minimal layout. Each row shows one record on the left and, on the right, the
    ''' record X_Lin_Pag further on, so a 48-row page covers 96 records. The right header image is
    ''' AT_Logo.jpg. The summary page resets X_Pag_Dm, X_Qso_Dm and X_Fine_Doc.
    ''' </summary>
    Private Sub print_Dm_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles print_Dm.PrintPage
        ' Defaults to no more pages; both branches below then set it explicitly.
        e.HasMorePages = False
        Dim X_Step As Double = 0
        Dim X_Segna As Integer

        X_cent.Alignment = StringAlignment.Center
        X_Left.Alignment = StringAlignment.Near
        X_Right.Alignment = StringAlignment.Far

        print_Dn.DefaultPageSettings.Landscape = False
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/logoup.png"), 50, 35, 90, 80)
        e.Graphics.DrawString("LOG By " & X_Name, Font2, Brushes.Blue, 480 / 2 + 32, 50, X_cent)

        If X_Gen_Use = "F" Then
            e.Graphics.DrawString(X_String_Print(0) & " Lady ", Font2, Brushes.Red, 480 / 2 + 32, 75, X_cent)
        Else
            e.Graphics.DrawString(X_String_Print(0) & " Hunter", Font2, Brushes.Red, 480 / 2 + 32, 75, X_cent)
        End If
        e.Graphics.DrawImage(Image.FromFile(Application.StartupPath & "/AT_Logo.jpg"), 675, 35, 95, 85)

        If X_Fine_Doc = True Then
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 700, 400)
            e.Graphics.DrawString(X_String_Print(6) & ":", Font2, Brushes.Black, 70, 170)
            e.Graphics.DrawString("Qso Lady :", Font3, Brushes.Black, 70, 210)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 210)
            e.Graphics.DrawString("Qso Hunter :", Font3, Brushes.Black, 70, 235)
            e.Graphics.DrawString(X_str(36), Font5, Brushes.Red, 250, 235)
            e.Graphics.DrawString("Qso " & X_String_Print(7) & " :", Font3, Brushes.Black, 70, 260)
            e.Graphics.DrawString(X_str(37), Font5, Brushes.Red, 250, 260)
            e.Graphics.DrawString("Country :", Font3, Brushes.Black, 70, 285)
            e.Graphics.DrawString(X_str(38), Font5, Brushes.Red, 250, 285)
            e.Graphics.DrawString(X_String_Print(8) & " :", Font3, Brushes.Black, 70, 310)
            e.Graphics.DrawString(X_str(39), Font5, Brushes.Red, 250, 310)
            e.Graphics.DrawString(X_String_Print(9) & " :", Font3, Brushes.Black, 70, 335)
            e.Graphics.DrawString(X_str(35), Font5, Brushes.Red, 250, 335)
            e.Graphics.DrawString(X_String_Print(10) & " :", Font3, Brushes.Black, 70, 360)
            e.Graphics.DrawString(X_str(34), Font5, Brushes.Red, 250, 360)
            e.Graphics.DrawString(X_String_Print(14), Font3, Brushes.Black, 70, 385)
            e.Graphics.DrawString(X_String_Print(15), Font3, Brushes.Blue, 70, 410)
            e.Graphics.DrawString(X_String_Print(16), Font3, Brushes.Red, 70, 435)
            If X_str(35) < 1 Then
                e.Graphics.DrawString(X_String_Print(17), Font7, Brushes.Red, 70, 460)
            End If
            e.Graphics.DrawString(X_String_Print(11), Font7, Brushes.Red, 70, 490)
            e.Graphics.DrawString(X_String_Print(12), Font7, Brushes.Red, 70, 520)
            X_Pag_Dm += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dm, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            e.HasMorePages = False
            X_Pag_Dm = 0
            X_Qso_Dm = 0
            X_Fine_Doc = False
        Else
            e.Graphics.DrawRectangle(Pens.Blue, 62, 150, 700, 938)
            e.Graphics.DrawLine(Pens.Blue, 62 + 30, 150, 62 + 30, 1088)              'Riga verticale P.i.1
            e.Graphics.DrawLine(Pens.Blue, 62 + 60, 150, 62 + 60, 1088)

            e.Graphics.DrawLine(Pens.Blue, 62 + 160, 150, 62 + 160, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 332, 150, 62 + 332, 1088)

            ' Three adjacent lines form a thick divider between the left and right halves of the
            ' page.
            e.Graphics.DrawLine(Pens.Blue, 62 + 362, 150, 62 + 362, 1088)           'Qso - & +
            e.Graphics.DrawLine(Pens.Blue, 62 + 363, 150, 62 + 363, 1088)           'Qso - & +
            e.Graphics.DrawLine(Pens.Blue, 62 + 364, 150, 62 + 364, 1088)           'Qso - & +
            e.Graphics.DrawLine(Pens.Blue, 62 + 394, 150, 62 + 394, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 424, 150, 62 + 424, 1088)

            e.Graphics.DrawLine(Pens.Blue, 62 + 526, 150, 62 + 526, 1088)
            e.Graphics.DrawLine(Pens.Blue, 62 + 670, 150, 62 + 670, 1088)

            e.Graphics.DrawString("P.i", Font3, Brushes.Black, 65, 155)
            e.Graphics.DrawString("P.r", Font3, Brushes.Black, 95, 155)
            e.Graphics.DrawString(X_String_Print(1), Font3, Brushes.Black, 62 + 66, 155)
            e.Graphics.DrawString(X_String_Print(2), Font3, Brushes.Black, 62 + 166, 155)
            e.Graphics.DrawString("An", Font3, Brushes.Black, 62 + 335, 155)

            e.Graphics.DrawString("P.i.", Font3, Brushes.Black, 62 + 366, 155)
            e.Graphics.DrawString("P.r", Font3, Brushes.Black, 62 + 396, 155)
            e.Graphics.DrawString(X_String_Print(1), Font3, Brushes.Black, 62 + 430, 155)
            e.Graphics.DrawString(X_String_Print(2), Font3, Brushes.Black, 62 + 542, 155)
            e.Graphics.DrawString("An", Font3, Brushes.Black, 62 + 673, 155)

            For x = 1 To X_Lin_Pag                     'Sono le righe per Pagina
                X_Qso_Dm += 1                           'Conta i Qso Passati
                Legge_Qso(1, X_Qso_Dm, 0)
                X_Segna = 177 + X_Step
                ' For the left record, slot 4 is COL_ANN and slot 5 is GEN_OPE. Non-cancelled M
                ' rows print black, other non-cancelled rows blue, and everything else red, which
                ' includes cancelled rows and empty rows past the end.
                If X_str(4) = "N" Then                 'QSO SINISTRA
                    If X_str(5) = "M" Then          'NORMALE
                        e.Graphics.DrawString(X_str(0), Font4, Brushes.Black, 77, 177 + X_Step, X_cent)                 'P.i.1
                        e.Graphics.DrawString(X_str(1), Font4, Brushes.Black, 107, 177 + X_Step, X_cent)
                        e.Graphics.DrawString(X_str(2), Font6, Brushes.Black, 62 + 68, 177 + X_Step)
                        e.Graphics.DrawString(X_str(3), Font6, Brushes.Black, 62 + 163, 177 + X_Step)
                        e.Graphics.DrawString(X_str(4), Font6, Brushes.Black, 62 + 335, 177 + X_Step)
                    Else        'STATO DI AT
                        e.Graphics.DrawString(X_str(0), Font4, Brushes.Blue, 77, 177 + X_Step, X_cent)                 'P.i.1
                        e.Graphics.DrawString(X_str(1), Font4, Brushes.Blue, 107, 177 + X_Step, X_cent)
                        e.Graphics.DrawString(X_str(2), Font4, Brushes.Blue, 62 + 68, 177 + X_Step)
                        e.Graphics.DrawString(X_str(3), Font4, Brushes.Blue, 62 + 163, 177 + X_Step)
                        e.Graphics.DrawString(X_str(4), Font4, Brushes.Blue, 62 + 335, 177 + X_Step)
                    End If
                Else
                    e.Graphics.DrawString(X_str(0), Font4, Brushes.Red, 77, 177 + X_Step, X_cent)                 'P.i.1
                    e.Graphics.DrawString(X_str(1), Font4, Brushes.Red, 107, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(2), Font4, Brushes.Red, 62 + 68, 177 + X_Step)
                    e.Graphics.DrawString(X_str(3), Font4, Brushes.Red, 62 + 163, 177 + X_Step)
                    e.Graphics.DrawString(X_str(4), Font4, Brushes.Red, 62 + 335, 177 + X_Step)
                End If

                ' The right record uses slots 6 to 11 with the same colour rules.
                If X_str(10) = "N" Then                 'QSO DESTRA
                    If X_str(11) = "M" Then          'NORMALE
                        e.Graphics.DrawString(X_str(6), Font6, Brushes.Black, 62 + 379, 177 + X_Step, X_cent)             'P.i.1
                        e.Graphics.DrawString(X_str(7), Font6, Brushes.Black, 62 + 409, 177 + X_Step, X_cent)
                        e.Graphics.DrawString(X_str(8), Font6, Brushes.Black, 62 + 433, 177 + X_Step)
                        e.Graphics.DrawString(X_str(9), Font6, Brushes.Black, 62 + 545, 177 + X_Step)
                        e.Graphics.DrawString(X_str(10), Font6, Brushes.Black, 62 + 676, 177 + X_Step)
                    Else        'STATO DI AT
                        e.Graphics.DrawString(X_str(6), Font4, Brushes.Blue, 62 + 379, 177 + X_Step, X_cent)             'P.i.1
                        e.Graphics.DrawString(X_str(7), Font4, Brushes.Blue, 62 + 409, 177 + X_Step, X_cent)
                        e.Graphics.DrawString(X_str(8), Font4, Brushes.Blue, 62 + 433, 177 + X_Step)
                        e.Graphics.DrawString(X_str(9), Font4, Brushes.Blue, 62 + 545, 177 + X_Step)
                        e.Graphics.DrawString(X_str(10), Font4, Brushes.Blue, 62 + 676, 177 + X_Step)
                    End If
                Else
                    e.Graphics.DrawString(X_str(6), Font4, Brushes.Red, 62 + 379, 177 + X_Step, X_cent)             'P.i.1
                    e.Graphics.DrawString(X_str(7), Font4, Brushes.Red, 62 + 409, 177 + X_Step, X_cent)
                    e.Graphics.DrawString(X_str(8), Font4, Brushes.Red, 62 + 433, 177 + X_Step)
                    e.Graphics.DrawString(X_str(9), Font4, Brushes.Red, 62 + 545, 177 + X_Step)
                    e.Graphics.DrawString(X_str(10), Font4, Brushes.Red, 62 + 676, 177 + X_Step)
                End If

                ' Unlike the other two layouts, the separator is drawn on every row, whether or
                ' not the end of the log has been reached.
                e.Graphics.DrawLine(Pens.Black, 62, X_Segna, 62 + 700, X_Segna)         'Riga "Line"
                X_Step += 19
            Next
            ' The loop already advanced X_Qso_Dm by 48 for the left column. Adding another 48
            ' skips the records printed on the right, so page 1 covers records 1 to 96 and page 2
            ' starts with left 97 paired with right 145.
            X_Qso_Dm += X_Lin_Pag
            X_Pag_Dm += 1
            e.Graphics.DrawString(X_String_Print(5) & " n." & X_Pag_Dm, Font6, Brushes.Black, 1000 - 350, 1250 - 150)
            ' The page total from Conta_Qso counts 96 records per page plus the summary page. When
            ' it is reached, the next call draws the summary.
            If X_Pag_Dm < CInt(lbl_Page.Text) - 1 Then
                e.HasMorePages = True
            Else
                X_Fine_Doc = True
                e.HasMorePages = True
            End If
        End If
    End Sub

End Class
