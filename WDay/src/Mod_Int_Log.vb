' Writes a text export of the current contest log: a header block, one line per contact, then
' optional comment and new e-mail blocks. Legge_Intest_Log fills X_Dat_Str from the ELENCO_LOG row
' chosen by the shared call, contest type, log number and year, and adds run-time details.
' Scrive_Intest_Log turns those slots into labelled lines, picks the file and sets X_Percorso.
' Scrive_Corpo_Log, Scrive_Comment and Scrive_New_Ema only append to X_Percorso, so
' Scrive_Intest_Log must run before them, and Legge_Intest_Log before it.
Imports System
Imports System.IO
Imports System.IO.File
Imports System.Data
Imports System.Data.SqlServerCe
Module mod_Int_Log


#Region "D I C H I A R A Z I O N I     V A R I A B I L I"
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    Dim X_sSQL, X_sSQL_1 As String
    ''' <summary>
    ''' Header values: slot 0 is the fixed title, slots 1 to 49 are filled by Legge_Intest_Log and
    ''' read by Scrive_Intest_Log.
    ''' </summary>
    Dim X_Dat_Str(50) As String
    Dim X_Line(50) As String
    ''' <summary>
    ''' Full path of the export file, set by Scrive_Intest_Log and used by every later append.
    ''' </summary>
    Dim X_Percorso As String

#End Region

    Public Sub Legge_Intest_Log()

        X_Dat_Str(0) = "Export from A.T. Contest - Womans Day"
        X_sSQL = "SELECT * FROM ELENCO_LOG "
        X_sSQL = X_sSQL & "WHERE CALL_LOG = @CALL_LOG "
        X_sSQL = X_sSQL & "AND LOG_USE = " & "'" & "Y" & "' "
        ' Contest type, log number and year are numeric and concatenated without quotes; only the
        ' call sign goes in as a parameter.
        X_sSQL = X_sSQL & "AND TIPO_CONTEST = " & X_Contest_Type & " "
        X_sSQL = X_sSQL & "AND LOG_NUM = " & X_N_Log_Use & " "
        X_sSQL = X_sSQL & "AND YEAR_LOG = " & X_Anno_Use

        cmd = New SqlCeCommand(X_sSQL, con_W)
        ' A Nothing call sign is sent as an empty string.
        cmd.Parameters.AddWithValue("@CALL_LOG", If(X_Call_Use, ""))

        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim myreader As SqlCeDataReader = cmd.ExecuteReader

        ' Slots 1 to 45 are blanked first, so when no row matches they stay empty instead of
        ' keeping values from an earlier export; with several matching rows the last one read
        ' fills them.
        For K As Integer = 1 To 45
            X_Dat_Str(K) = ""
        Next

        While myreader.Read()

            X_Dat_Str(1) = myreader("LOG_NUM").ToString
            X_Dat_Str(2) = myreader("CALL_LOG").ToString
            X_Dat_Str(3) = myreader("OPER_LOG").ToString
            X_Dat_Str(4) = myreader("YEAR_LOG").ToString
            X_Dat_Str(5) = myreader("TIPO_CONTEST").ToString
            X_Dat_Str(6) = myreader("PROG_LOG").ToString
            X_Dat_Str(7) = myreader("CART_LOG").ToString 'nosig
            X_Dat_Str(8) = myreader("AT_NAT_LOG").ToString 'nosig
            X_Dat_Str(9) = myreader("KEY_LOG").ToString
            X_Dat_Str(10) = myreader("ABBIN_LOG").ToString 'nosig
            X_Dat_Str(11) = myreader("NUM_ABBIN_LOG").ToString
            X_Dat_Str(12) = myreader("LOG_SIN_MUL").ToString 'nosig
            X_Dat_Str(13) = myreader("NAME_LOG").ToString
            X_Dat_Str(14) = myreader("LOG_USE").ToString
            X_Dat_Str(15) = myreader("LOG_ANNUL").ToString
            X_Dat_Str(16) = myreader("LOG_CODE_DT").ToString
            X_Dat_Str(17) = myreader("PV_RES_SIG").ToString
            X_Dat_Str(18) = myreader("PV_RTX_SIG").ToString
            X_Dat_Str(19) = myreader("REG_RES_SIG").ToString
            X_Dat_Str(20) = myreader("REG_RTX_SIG").ToString
            X_Dat_Str(21) = myreader("COUNTRY_RES").ToString
            X_Dat_Str(22) = myreader("COUNTRY_RTX").ToString
            X_Dat_Str(23) = myreader("PREFIX_RES").ToString
            X_Dat_Str(24) = myreader("PREFIX_RTX").ToString
            X_Dat_Str(25) = myreader("LOG_STROKE").ToString
            X_Dat_Str(26) = myreader("LOG_WD_YL_HUN").ToString
            X_Dat_Str(27) = myreader("ABBIN_KEY").ToString
            X_Dat_Str(28) = myreader("SCORE").ToString
            X_Dat_Str(29) = myreader("PREF_LOG").ToString
            X_Dat_Str(30) = myreader("CLUB_LOG").ToString
            X_Dat_Str(31) = myreader("UNIT_LOG").ToString
            X_Dat_Str(32) = myreader("STA_SP_AWC").ToString
            X_Dat_Str(33) = myreader("TIPO_LOG").ToString
            X_Dat_Str(34) = myreader("ID_LOG").ToString
            X_Dat_Str(35) = myreader("CALL_MAN_SSP").ToString
            X_Dat_Str(36) = myreader("OPER_MAN_SSP").ToString
            X_Dat_Str(37) = myreader("CALL_M1").ToString
            X_Dat_Str(38) = myreader("OPER_M1").ToString
            X_Dat_Str(39) = myreader("CALL_M2").ToString
            X_Dat_Str(40) = myreader("OPER_M2").ToString
            X_Dat_Str(41) = myreader("ITA_EST").ToString
            X_Dat_Str(42) = myreader("SEND_LOG").ToString
            X_Dat_Str(43) = myreader("NUM_SEND").ToString
            X_Dat_Str(44) = myreader("CHL").ToString
            X_Dat_Str(45) = myreader("EMAIL").ToString

        End While


        con_W.Close()

        ' NUM_SEND falls back to "0" when no row was found or the column is empty.
        If X_Dat_Str(43) = "" Then
            X_Dat_Str(43) = "0"
        End If

        X_Dat_Str(46) = X_Dat_Utc & " " & X_Time_Utc

        Dim Bit64 As Boolean = False
        Dim Win_bit As String

        Bit64 = Environment.Is64BitOperatingSystem

        ' Win_bit is a String; Str converts it back to a number and adds a leading space for the
        ' sign, so slot 47 reads "S.O. Ver.  64 Bit  " with two spaces before 64.
        If Bit64 = True Then
            'windows 64 bit
            Win_bit = 64
        Else
            'windows 32 bit
            Win_bit = 32

        End If

        X_Dat_Str(47) = "S.O. Ver. " & Str(Win_bit) & " Bit  "
        X_Dat_Str(48) = "Versione: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision & " Build " & My.Application.Info.Version.Build

        ' Legge_Aggior runs first so lbl_agg holds current text before it is copied.
        frm_Init.Legge_Aggior()
        X_Dat_Str(49) = frm_Init.lbl_agg.Text

        ' Keeps the last nine characters of the label: for a 20-character text X_N is 11 and
        ' Substring(11, 9) takes characters 11 to 19. Trim turns the length into text, which is
        ' converted back for the subtraction. The label needs at least nine characters, or the
        ' negative start index throws.
        Dim X_N As Integer = (Trim(Len(frm_Init.lbl_agg.Text)) - 9)
        X_Dat_Str(49) = Trim(X_Dat_Str(49).Substring(X_N, 9))

    End Sub

    ''' <summary>
    ''' X_Sc chooses the output: 1 writes a .log file in X_Per_Log, 2 an .exp file in X_Per_Export;
    ''' any other value leaves the folder empty and keeps the name with its original extension.
    ''' </summary>
    Public Sub Scrive_Intest_Log(ByVal X_Sc As Integer)

        Dim X_Cartella As String = ""
        Select Case X_Sc
            Case 1
                X_Cartella = X_Per_Log
            Case 2
                X_Cartella = X_Per_Export
        End Select

        Dim X_K1 As Integer = 0
        ' The name is NAME_LOG from Legge_Intest_Log, or the shared X_Log_Name when that is blank;
        ' with both blank no file is written.
        Dim X_Name As String = X_Dat_Str(13)
        If X_Name = "" Then

            X_Name = X_Log_Name

        End If

        ' Esco se il nome è vuoto
        If X_Name = "" Then
            Exit Sub
        End If

        Dim X_K As Integer = 0
        ' InStr is 1-based, so subtracting one gives the length of the part before the first dot:
        ' "ABC.txt" gives 4, then 3, and the new name is "ABC.log". A name without a dot gives -1
        ' and Substring throws.
        X_K = InStr(X_Name, ".", CompareMethod.Text)
        X_K = X_K - 1

        Select Case X_Sc
            Case 1
                X_Name = X_Name.Substring(0, X_K) & ".log"
            Case 2
                X_Name = X_Name.Substring(0, X_K) & ".exp"
        End Select

        ' A slash would be read as a folder separator in the path, so it becomes a dash.
        X_Name = X_Name.Replace("/", "-")
        X_Percorso = X_Cartella & "\" & X_Name

        X_Line(0) = X_Dat_Str(0)
        X_Line(1) = "Log Numero   :" & X_Dat_Str(1)
        X_Line(2) = "Call User    :" & X_Dat_Str(2)
        X_Line(3) = "Operatore    :" & X_Dat_Str(3)
        X_Line(4) = "Year Log     :" & X_Dat_Str(4)
        X_Line(5) = "Tipo Contest :" & X_Dat_Str(5)
        X_Line(6) = "Progressivo  :" & X_Dat_Str(6)
        X_Line(7) = "Log Cartaceo :" & X_Dat_Str(7)

        X_Line(8) = "Stazione AT  :" & X_Dat_Str(8)
        X_Line(9) = "Key Log      :" & X_Dat_Str(9)
        X_Line(10) = "Log Abbinato :" & X_Dat_Str(10)
        X_Line(11) = "Abbinamen. n.:" & X_Dat_Str(11)
        X_Line(12) = "Singolo Multi:" & X_Dat_Str(12)
        X_Line(13) = "Nome Log     :" & X_Dat_Str(13)
        X_Line(14) = "Log in Uso   :" & X_Dat_Str(14)
        X_Line(15) = "Log Annullato:" & X_Dat_Str(15)

        X_Line(16) = "Data Time Cod:" & X_Dat_Str(16)

        X_Line(17) = "Pv residenza :" & X_Dat_Str(17)
        X_Line(18) = "Pv Rtx       :" & X_Dat_Str(18)
        X_Line(19) = "Reg Residenza:" & X_Dat_Str(19)
        X_Line(20) = "Reg Rtx      :" & X_Dat_Str(20)

        X_Line(21) = "Country Res. :" & X_Dat_Str(21)
        X_Line(22) = "Country Rtx  :" & X_Dat_Str(22)
        X_Line(23) = "Prefix Res   :" & X_Dat_Str(23)
        X_Line(24) = "Prefix Rtx   :" & X_Dat_Str(24)

        X_Line(25) = "Log Stroke   :" & X_Dat_Str(25)
        X_Line(26) = "Wd Lady Hun. :" & X_Dat_Str(26)
        X_Line(27) = "Abbin Key    :" & X_Dat_Str(27)
        X_Line(28) = "Score        :" & X_Dat_Str(28)
        X_Line(29) = "Prefix Log   :" & X_Dat_Str(29)
        X_Line(30) = "Club Log     :" & X_Dat_Str(30)
        X_Line(31) = "Unit Log     :" & X_Dat_Str(31)
        X_Line(32) = "Staz. Spec.  :" & X_Dat_Str(32)
        X_Line(33) = "Tipo Log     :" & X_Dat_Str(33)
        X_Line(34) = "Id Log       :" & X_Dat_Str(34)

        X_Line(35) = "Man. ssp     :" & X_Dat_Str(35)
        X_Line(36) = "Oper man. ssp:" & X_Dat_Str(36)
        X_Line(37) = "Call M1      :" & X_Dat_Str(37)
        X_Line(38) = "Operatore M1 :" & X_Dat_Str(38)
        X_Line(39) = "Call M2      :" & X_Dat_Str(39)
        X_Line(40) = "Operatore M2 :" & X_Dat_Str(40)
        X_Line(41) = "Ital. Estero :" & X_Dat_Str(41)

        X_Line(42) = "Log Inviato  :" & X_Dat_Str(42)
        X_Line(43) = "Numero Invii :" & X_Dat_Str(43)
        X_Line(44) = "Check Log    :" & X_Dat_Str(44)

        X_Line(45) = "E-mail       :" & X_Dat_Str(45)

        X_Line(46) = "R-1          :" & X_Dat_Str(46)

        X_Line(47) = "Sistema Op.  :" & X_Dat_Str(47)
        X_Line(48) = "Prog. Vers.  :" & X_Dat_Str(48)

        X_Line(49) = "Aggiornamento:" & X_Dat_Str(49)

        X_K1 = 49


        ' CreateText replaces any file already at this path, so each export starts fresh and the
        ' later subs append after the LOG marker.
        Dim X_Log_Sw As StreamWriter = CreateText(X_Percorso)

        X_Log_Sw.WriteLine("INT")

        For K = 0 To X_K1
            X_Log_Sw.WriteLine(X_Line(K))
        Next

        X_Log_Sw.WriteLine("LOG")

        X_Log_Sw.Close()

    End Sub

    ''' <summary>
    ''' Appends one line per contact of the current log from LOG_WD, in PROG_INV order, then an
    ''' END_LOG marker.
    ''' </summary>
    Public Sub Scrive_Corpo_Log()

        Dim X_Line_Export As String = ""
        Dim X_Riga As String = ""

        Dim X_N_End As Integer = 1
        Dim myreader As SqlCeDataReader

        ' azzero l'array
        For K = 0 To 35
            X_Line(K) = ""
        Next


        X_sSQL = "SELECT * FROM LOG_WD "
        X_sSQL = X_sSQL & "WHERE NUM_LOG = " & X_N_Log_Use & " "
        X_sSQL = X_sSQL & "AND ANNO_LOG = " & X_Anno_Use & " "
        X_sSQL = X_sSQL & "AND CALL_USER = @CALL_USER "
        X_sSQL = X_sSQL & "ORDER BY PROG_INV"


        cmd = New SqlCeCommand(X_sSQL, con_W)
        cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, ""))

        If con_W.State = ConnectionState.Closed Then con_W.Open()
        myreader = cmd.ExecuteReader

        While myreader.Read()
            'log
            X_Line(0) = myreader("PROG_INV").ToString
            X_Line(1) = myreader("PROG_RIC").ToString
            X_Line(2) = myreader("CALL_COL").ToString
            X_Line(3) = myreader("NOME_OPER").ToString
            X_Line(4) = myreader("GEN_OPE").ToString
            X_Line(5) = myreader("COUNTRY_COL").ToString

            X_Line(6) = myreader("DATA_COL").ToString
            X_Line(7) = myreader("TIME_COL").ToString
            X_Line(8) = myreader("COL_ANN").ToString
            X_Line(9) = myreader("DATA_ANN").ToString
            X_Line(10) = myreader("ANNO_LOG").ToString
            X_Line(11) = myreader("CALL_USER").ToString

            X_Line(12) = myreader("NAME_USER").ToString
            X_Line(13) = myreader("PROV_USER_SIG").ToString
            X_Line(14) = myreader("NUM_LOG").ToString
            X_Line(15) = myreader("DAT_TIM").ToString
            X_Line(16) = myreader("DAT_MOD").ToString
            X_Line(17) = myreader("COD_MOD").ToString

            X_Line(18) = myreader("POINT_COL").ToString
            X_Line(19) = myreader("NU_MOD").ToString
            X_Line(20) = myreader("COLL_FT").ToString

            X_Line(21) = myreader("PREFIX_COL").ToString
            X_Line(22) = myreader("CLUB_COL").ToString
            X_Line(23) = myreader("UNIT_COL").ToString
            X_Line(24) = myreader("LOG_IMP_NUM").ToString
            X_Line(25) = myreader("GEN_USE").ToString
            X_Line(26) = myreader("STROKE").ToString
            X_Line(27) = myreader("PREFIX_STROKE").ToString
            X_Line(28) = myreader("QSO_RST").ToString
            X_Line(29) = myreader("QSO_MODE").ToString
            X_Line(30) = myreader("QSO_BAND").ToString

            X_Line(31) = myreader("CQ_ZONE").ToString
            X_Line(32) = myreader("AT_CONT").ToString
            X_Line(33) = myreader("CONT_DESC").ToString
            X_Line(34) = myreader("AT_NOAT").ToString
            X_Line(35) = myreader("ITU_ZON").ToString
            X_Line(36) = myreader("ID_COL").ToString

            ' Fields 0 to 35 are joined, each followed by ">", so a row with PROG_INV 1, PROG_RIC
            ' 2 and call ABC starts "1>2>ABC>" and the line ends in ">".
            For K = 0 To 35
                X_Line_Export = X_Line_Export & X_Line(K) & ">"
            Next

            ' The file is opened and closed for each row, so rows already written stay in the file
            ' even if a later read fails.
            Using X_Log_Sw As StreamWriter = File.AppendText(X_Percorso)
                X_Log_Sw.WriteLine(X_Line_Export)
            End Using

            ' Reset so the next contact starts a new line instead of extending this one.
            X_Line_Export = ""

            X_N_End += 1

        End While

        con_W.Close()

        ' END_LOG is written even when no contacts matched, so the body block is closed in every
        ' case that reaches here.
        Using X_Log_Sw As StreamWriter = File.AppendText(X_Percorso)
            X_Log_Sw.WriteLine("END_LOG")
        End Using


    End Sub

    ''' <summary>
    ''' Appends a COMMENT block with the trimmed text of frm_Send_Ftp.rtb_Comment; line breaks
    ''' inside that text stay, so the block ends only at the END line.
    ''' </summary>
    Public Sub Scrive_Comment()

        ' The path is the file written by Scrive_Intest_Log.
        Using X_Log_Sw As StreamWriter = File.AppendText(X_Percorso)
            X_Log_Sw.WriteLine("COMMENT")
            X_Log_Sw.WriteLine(Trim(frm_Send_Ftp.rtb_Comment.Text))
            X_Log_Sw.WriteLine("END")
        End Using

    End Sub

    ''' <summary>
    ''' Appends a NEW_EMA block; the address from frm_Send_Ftp.txt_Ema is included only when
    ''' X_New_Ema is True, otherwise NEW_EMA is followed directly by END.
    ''' </summary>
    Public Sub Scrive_New_Ema()

        Using X_Log_Sw As StreamWriter = File.AppendText(X_Percorso)
            X_Log_Sw.WriteLine("NEW_EMA")
            If X_New_Ema = True Then
                X_Log_Sw.WriteLine(Trim(frm_Send_Ftp.txt_Ema.Text))
            End If

            X_Log_Sw.WriteLine("END")
        End Using

    End Sub


End Module
