' Export, import, print and send of the log in use, through the forms' own buttons.
Public Class FilesTests
    ' mod_Int_Log makes its connection once, on first use: the tests that reach it keep one data folder.
    Private Shared ReadOnly Dir_W As String = TestDb.Fresh()
    ' The program's default form instances, that its own code reaches too.
    Private Shared ReadOnly F As WDay.My.MyProject.MyForms = WDay.My.MyProject.Forms
    Private Const Qso As String = "WITH RECURSIVE Q(N) AS (SELECT 1 UNION ALL SELECT N + 1 FROM Q WHERE N < @MAX) " &
        "INSERT INTO LOG_WD (PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,GEN_OPE,COUNTRY_COL,DATA_COL,TIME_COL,COL_ANN,DATA_ANN,ANNO_LOG," &
        "CALL_USER,NAME_USER,PROV_USER_SIG,NUM_LOG,DAT_TIM,DAT_MOD,COD_MOD,POINT_COL,NU_MOD,COLL_FT,PREFIX_COL,CLUB_COL,UNIT_COL," &
        "LOG_IMP_NUM,GEN_USE,STROKE,PREFIX_STROKE,QSO_RST,QSO_MODE,QSO_BAND,CQ_ZONE,AT_CONT,CONT_DESC,AT_NOAT,ITU_ZON) " &
        "SELECT N,7,'2AT' || N,'ANNA','F','ITALY','08/03/2026','10:15:00','N','',2026,'IZ0ABC','MARIA','RM',1,'10:15:00'," &
        "'08/03/2026','N',3,0,'N',2,'AT',N,0,'F','N',0,'5-9','USB','40','15','EU','Europa','AT','28' FROM Q"

    ' The log in use as frm_Crea_Log writes it, with N_Qso QSOs as frm_Wd_Log.Salva_Qso writes them.
    Private Shared Sub Log_In_Use(ByVal N_Qso As Integer)
        ' Connection strings that use |DataDirectory| resolve against this AppDomain value, so it
        ' is set back to the shared folder before the log is written.
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir_W)
        ' This clears the QSOs and log 1, marks every other log as not in use, and writes log 1 as
        ' the only log in use. Its PROG_LOG is one past the QSO count, so 3 for two QSOs.
        TestDb.Scalar("Wd.db", "DELETE FROM LOG_WD; DELETE FROM ELENCO_LOG WHERE LOG_NUM = 1; UPDATE ELENCO_LOG SET LOG_USE = 'N';" &
            "INSERT INTO ELENCO_LOG (LOG_NUM,CALL_LOG,OPER_LOG,YEAR_LOG,TIPO_CONTEST,PROG_LOG,CART_LOG,AT_NAT_LOG,KEY_LOG,ABBIN_LOG," &
            "NUM_ABBIN_LOG,LOG_SIN_MUL,NAME_LOG,LOG_USE,LOG_ANNUL,LOG_CODE_DT,PV_RES_SIG,PV_RTX_SIG,REG_RES_SIG,REG_RTX_SIG,COUNTRY_RES," &
            "COUNTRY_RTX,PREFIX_RES,PREFIX_RTX,LOG_STROKE,LOG_WD_YL_HUN,ABBIN_KEY,SCORE,PREF_LOG,CLUB_LOG,UNIT_LOG,TIPO_LOG,SEND_LOG," &
            "NUM_SEND,CHL,EMAIL) VALUES (1,'IZ0ABC','MARIA',2026,3," & (N_Qso + 1) & ",'N','Y','N','N',0,'S','IZ0ABC_WD_LAD_N_26.log'," &
            "'Y','N','20260308101500','RM','RM','LAZ','LAZ','ITALY','ITALY',1,1,'N','F','N',0,1,'AT','0','LAD','N',0,'N','m@x.org')")
        ' Zero is skipped because the CTE's anchor row would always add one QSO.
        If N_Qso > 0 Then TestDb.Scalar("Wd.db", Qso.Replace("@MAX", N_Qso.ToString))
        ' The globals are given the same call, operator, log number and year as the row just
        ' written.
        X_Call_Use = "IZ0ABC" : X_Name_Use = "MARIA" : X_N_Log_Use = 1 : X_Anno_Use = 2026 : X_Lang_V = 0
        Data_Time_Utc()
        ' The log's ID_LOG comes from the database, so it is read back after the insert.
        X_Id_Log_Use = CInt(TestDb.Scalar("Wd.db", "SELECT ID_LOG FROM ELENCO_LOG WHERE LOG_NUM = 1"))
        X_Log_Name_Use = "IZ0ABC_WD_LAD_N_26.log"
        ' CreateDirectory also succeeds when the folder already exists, so each call reuses the
        ' same Export and Logs folders.
        X_Per_Export = IO.Directory.CreateDirectory(IO.Path.Combine(Dir_W, "Export")).FullName
        X_Per_Log = IO.Directory.CreateDirectory(IO.Path.Combine(Dir_W, "Logs")).FullName
    End Sub

    ' Answers the modal dialogs that open next as a user does: types each answer (if any) in the box that has
    ' the focus and presses the dialog's default button (or closes it). Gives back the titles of the dialogs answered.
    Private Shared Function Answer(ByVal ParamArray X_Answers() As String) As List(Of String)
        Dim X_Seen As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so its ticks run inside the modal loop of
        ' whichever dialog the caller's next click opens.
        Dim X_Tim As New Timer With {.Interval = 500}
        AddHandler X_Tim.Tick, Sub()
                                   Dim X_Dlg As Form = Nothing
                                   For Each X_F As Form In Application.OpenForms
                                       ' If several forms are modal, the last one in OpenForms is
                                       ' answered.
                                       If X_F.Modal Then X_Dlg = X_F
                                   Next
                                   ' No dialog is open yet, so the tick waits for the next one.
                                   If X_Dlg Is Nothing Then Exit Sub
                                   ' An empty answer leaves the focused box as it is, and the
                                   ' dialog's button is only pressed.
                                   If X_Answers(X_Seen.Count) <> "" Then X_Dlg.ActiveControl.Text = X_Answers(X_Seen.Count)
                                   X_Seen.Add(X_Dlg.Text)
                                   ' The timer is disposed once the last answer is used, so any
                                   ' later dialog is left open and no tick reads past the end of
                                   ' the answers.
                                   If X_Seen.Count = X_Answers.Length Then X_Tim.Dispose()
                                   ' A dialog without a default button is closed, as its close box
                                   ' would do.
                                   If X_Dlg.AcceptButton Is Nothing Then X_Dlg.Close() Else X_Dlg.AcceptButton.PerformClick()
                               End Sub
        X_Tim.Start()
        ' The list is returned at once and fills as the dialogs are answered, so callers read it
        ' after the click that opens them has returned.
        Return X_Seen
    End Function

    <Fact>
    Public Sub Export_then_import_into_a_new_database_gives_back_the_log()
        Log_In_Use(2)
        F.frm_Export.Show()
        ' F9 before a format is chosen leaves the choices and Exit on.
        F.frm_Export.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.frm_Export, {New KeyEventArgs(Keys.F9)})
        Assert.True(F.frm_Export.rdb_Tras.Enabled And F.frm_Export.btn_Exi.Enabled)
        F.frm_Export.rdb_Tras.Checked = True
        F.frm_Export.btn_Exp.PerformClick()
        F.frm_Export.btn_Exi.PerformClick()
        Dim X_File As String = IO.Path.Combine(X_Per_Export, "IZ0ABC_WD_LAD_N_26.exp")
        Assert.Equal("INT", IO.File.ReadAllLines(X_File)(0))

        ' The new, empty database means the import has to rebuild both the log row and its QSOs.
        TestDb.Fresh()
        F.frm_Import_Log.Show()
        ' The answer is set up before the click, because the file dialog opens inside Find and
        ' blocks until it is answered.
        Answer(X_File)
        F.frm_Import_Log.btn_Find.PerformClick()
        ' Import pumps events as it goes: a second click on it meanwhile is no second import.
        Dim X_Again As New Timer With {.Interval = 100}
        AddHandler X_Again.Tick, Sub()
                                     ' The timer is disposed in its own tick, so exactly one extra
                                     ' click is sent.
                                     X_Again.Dispose()
                                     F.frm_Import_Log.btn_Imp.PerformClick()
                                 End Sub
        X_Again.Start()
        F.frm_Import_Log.btn_Imp.PerformClick()
        F.frm_Import_Log.btn_Exi.PerformClick()
        Assert.Equal("IZ0ABC MARIA 2026 3 N Y IZ0ABC_WD_LAD_N_26.log Y m@x.org", TestDb.Scalar("Wd.db",
            "SELECT CALL_LOG||' '||OPER_LOG||' '||YEAR_LOG||' '||PROG_LOG||' '||CART_LOG||' '||AT_NAT_LOG||' '||NAME_LOG||' '||LOG_USE||' '||EMAIL FROM ELENCO_LOG WHERE LOG_NUM = 1"))
        ' group_concat joins the two QSO rows with a comma; each row gives PROG_INV, call,
        ' operator and unit.
        Assert.Equal("1 2AT1 ANNA 1,2 2AT2 ANNA 2", TestDb.Scalar("Wd.db",
            "SELECT group_concat(PROG_INV||' '||CALL_COL||' '||NOME_OPER||' '||UNIT_COL) FROM LOG_WD WHERE NUM_LOG = 1 ORDER BY PROG_INV"))
    End Sub

    <Fact>
    Public Sub Excel_export_holds_the_header_rows_and_both_QSOs()
        Log_In_Use(2)
        F.frm_Export.Show()
        F.frm_Export.rdb_Exc.Checked = True
        F.frm_Export.btn_Exp.PerformClick()
        F.frm_Export.btn_Exi.PerformClick()
        ' The year comes from Data_Time_Utc. Str puts a leading space before a positive number,
        ' and Trim removes it.
        Dim X_Rows() As String = IO.File.ReadAllLines(IO.Path.Combine(X_Per_Export, "IZ0ABC_MARIA_WD_" & Trim(Str(X_Year_Utc)) & ".xls"))
        Assert.Equal(4, X_Rows.Length)
        Assert.StartsWith("Pi" & vbTab & "Pr" & vbTab & "Call", X_Rows(1))
        Assert.StartsWith("1" & vbTab & "7" & vbTab & "2AT1" & vbTab & "ANNA", X_Rows(2))
        Assert.StartsWith("2" & vbTab & "7" & vbTab & "2AT2" & vbTab & "ANNA", X_Rows(3))
    End Sub

    <Fact>
    Public Sub Export_of_a_log_without_QSOs_keeps_its_choices_off()
        Log_In_Use(0)
        F.frm_Export.Show()
        ' The export choices and the Export button stay disabled for a log with no QSOs.
        Assert.False(F.frm_Export.rdb_Exc.Enabled Or F.frm_Export.rdb_Tras.Enabled Or F.frm_Export.btn_Exp.Enabled)
        F.frm_Export.btn_Exi.PerformClick()
    End Sub

    <Fact>
    Public Sub Import_refuses_a_log_already_there_and_a_file_that_is_not_a_log()
        Log_In_Use(1)
        ' The export file is made by the module routines, in this order: read the header, write
        ' it, then write the body.
        Legge_Intest_Log()
        Scrive_Intest_Log(2)
        Scrive_Corpo_Log()
        Dim X_Notes As String = IO.Path.Combine(Dir_W, "notes.txt")
        IO.File.WriteAllText(X_Notes, "shopping list" & vbCrLf & "milk" & vbCrLf)
        F.frm_Import_Log.Show()
        ' The file of log 1 is imported while log 1 is still in the database, so Find refuses it
        ' with resource 408.
        Answer(IO.Path.Combine(X_Per_Export, "IZ0ABC_WD_LAD_N_26.exp"))
        F.frm_Import_Log.btn_Find.PerformClick()
        Assert.Equal(WDay.My.Resources.Resources.ResourceManager.GetString("String408"), F.frm_Import_Log.lbl_Avvi_Imp.Text)
        F.frm_Import_Log.btn_Clear.PerformClick()
        ' For the non-log file, two dialogs are expected: the file dialog, then one more that is
        ' answered by its default button.
        Dim X_Dialogs As List(Of String) = Answer(X_Notes, "")
        F.frm_Import_Log.btn_Find.PerformClick()
        Assert.Equal(2, X_Dialogs.Count)
        Assert.False(F.frm_Import_Log.btn_Imp.Enabled)
        F.frm_Import_Log.btn_Exi.PerformClick()
        ' Neither refused import adds a row to ELENCO_LOG.
        Assert.Equal(2L, TestDb.Scalar("Wd.db", "SELECT COUNT(*) FROM ELENCO_LOG"))
    End Sub

    <Fact>
    Public Sub Print_counts_the_pages_of_each_layout_and_previews_its_document()
        Log_In_Use(100)
        X_error = True    ' as another window may leave it, e.g. the export of an empty log
        F.frm_Print.Show()
        ' 100 QSOs take 4 pages in the first layout. Each radio button recounts at once: 3 pages
        ' with rdb_Print02 and 5 with rdb_Print00.
        Assert.Equal("100 4", F.frm_Print.lbl_Qso.Text & " " & F.frm_Print.lbl_Page.Text)
        F.frm_Print.rdb_Print02.Checked = True
        Assert.Equal("3", F.frm_Print.lbl_Page.Text)
        F.frm_Print.rdb_Print00.Checked = True
        Assert.Equal("5", F.frm_Print.lbl_Page.Text)
        ' Printed without a preview, the full layout is landscape from its first page. With no printer here,
        ' printing stops as it begins, where the page settings are read (Mono's Landscape wants a printer).
        Dim X_Land As Object = Nothing
        AddHandler F.frm_Print.print_Dc.BeginPrint, Sub(s, a)
                                                        ' BeginPrint reads the private landscape field
                                                        ' instead of the Landscape property, then Cancel
                                                        ' stops the job before any page is printed.
                                                        X_Land = GetType(Drawing.Printing.PageSettings).GetField("landscape", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F.frm_Print.print_Dc.DefaultPageSettings)
                                                        a.Cancel = True
                                                    End Sub
        ' Print opens one dialog, which is answered with its default button.
        Answer("")
        F.frm_Print.btn_Print.PerformClick()
        Assert.True(X_Land)
        F.frm_Print.chb_Ante.Checked = True
        ' The preview opens two dialogs, and both are answered with their default buttons.
        Answer("", "")
        F.frm_Print.btn_Ante_P.PerformClick()
        ' The preview shows the same PrintDocument that direct printing uses.
        Assert.Same(F.frm_Print.print_Dc, F.frm_Print.print_PD.Document)
        F.frm_Print.btn_Exi.PerformClick()
    End Sub

    <Fact>
    Public Sub Sending_the_log_writes_its_file_with_the_comment_and_uploads_it()
        Log_In_Use(2)
        ' Port 0 makes the system choose a free port. The TcpListener is stopped before
        ' HttpListener binds the port, so the port is known and free.
        Dim X_Port As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        X_Port.Start()
        Dim X_Server As New Net.HttpListener
        X_Server.Prefixes.Add("http://127.0.0.1:" & CType(X_Port.LocalEndpoint, Net.IPEndPoint).Port & "/")
        X_Port.Stop()
        X_Server.Start()
        ' FTP_SITE points at the local server, so the form's upload reaches it.
        TestDb.Scalar("Wd.db", "UPDATE OPTION_PROG SET FTP_SITE = '" & X_Server.Prefixes(0) & "'")
        ' The server waits for one request on a pool thread while the UI thread is busy inside the
        ' Send click.
        Dim X_Upload = Threading.Tasks.Task.Run(Function()
                                                     Dim X_Ctx As Net.HttpListenerContext = X_Server.GetContext()
                                                     Dim X_Body As String = New IO.StreamReader(X_Ctx.Request.InputStream).ReadToEnd()
                                                     X_Ctx.Response.Close()
                                                     Return X_Ctx.Request.Url.AbsolutePath & " " & X_Body
                                                 End Function)
        F.frm_Send_Ftp.Show()
        Assert.True(X_Internet, "Internet_Test needs www.contestnet.example pointed at this machine (hosts line)")
        F.frm_Send_Ftp.rtb_Comment.Text = "73 de IZ0ABC"
        F.frm_Send_Ftp.btn_Send.PerformClick()
        F.frm_Send_Ftp.btn_Uscit.PerformClick()
        X_Server.Stop()
        Dim NL As String = Environment.NewLine
        Dim X_Text As String = IO.File.ReadAllText(IO.Path.Combine(X_Per_Log, "IZ0ABC_WD_LAD_N_26.log"))
        Assert.StartsWith("INT" & NL & "Export from", X_Text)
        ' QSO fields are separated by '>'; the first two are PROG_INV and PROG_RIC, then the call
        ' and the operator.
        Assert.Contains(NL & "LOG" & NL & "1>7>2AT1>ANNA>", X_Text)
        Assert.Contains(NL & "2>7>2AT2>ANNA>", X_Text)
        Assert.Contains(NL & "END_LOG" & NL & "COMMENT" & NL & "73 de IZ0ABC" & NL & "END" & NL, X_Text)
        ' The request path is /Log/ plus the file name, and the body contains the whole log file.
        Assert.StartsWith("/Log/IZ0ABC_WD_LAD_N_26.log ", X_Upload.Result)
        Assert.Contains(X_Text, X_Upload.Result)
        ' NUM_SEND goes from 0 to 1 after one send.
        Assert.Equal(1L, TestDb.Scalar("Wd.db", "SELECT NUM_SEND FROM ELENCO_LOG WHERE LOG_NUM = 1"))
    End Sub
End Class
