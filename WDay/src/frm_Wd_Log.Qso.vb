' Logs contacts on this form: combo boxes are filled with hours, minutes, contest dates, modes and
' report values, and the log grid is loaded from the con_W database, then styled and coloured.
' Most database steps follow one pattern: call Crea_sSQL with an index, build cmd from the
' matching sSQL entry, call Carica_Parametri, open the connection if it is closed, run the
' command, then close it. Clicking a grid row copies its cells into the shared X_Row array and
' puts the form into edit mode. The insert button hands the typed call to frm_Insert_Log and
' refreshes afterwards through btn_Find_Click. Validation routines report through the shared
' X_Error flag, X_Err_Num and the lbl_Avvi warning label.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic
Imports System.IO.File


Partial Public Class frm_Wd_Log
    Inherits System.Windows.Forms.Form
#Region "Subs e funzioni"

    ''' <summary>
    ''' Fills the time, date, mode and report combo boxes. Hours and minutes are built as two-digit
    ''' text so they match the "00" defaults set further down.
    ''' </summary>
    Private Sub Carica_Cmb()
        Dim k As Integer
        Dim X_Ora As String
        Dim X_Minuti As String

        cmb_Ora.Items.Clear()
        cmb_Time.Items.Clear()
        k = 0
        Do
            ' Str puts a leading space before non-negative numbers, and Trim removes it. A single
            ' digit is then zero-padded, so 7 becomes "07".
            X_Ora = Trim(Str(k))
            If X_Ora.Length = 1 Then X_Ora = "0" & X_Ora
            cmb_Ora.Items.Add(X_Ora)
            k += 1
        Loop Until k > 23

        k = 0
        Do
            X_Minuti = Trim(Str(k))
            If X_Minuti.Length = 1 Then X_Minuti = "0" & X_Minuti
            cmb_Time.Items.Add(X_Minuti)
            k += 1
        Loop Until k > 59

        ' The date list holds exactly two choices, X_Date_Contest(1) and X_Date_Contest(2). The
        ' prompt text is set as Text and is not one of the items.
        cmb_Date.Items.Clear()
        cmb_Date.Items.Add(X_Date_Contest(1))
        cmb_Date.Items.Add(X_Date_Contest(2))
        cmb_Date.Text = "Select Date"

        cmb_Ora.Text = "00"
        cmb_Time.Text = "00"

        ' The hour, minute and date lists are cleared first, but these mode and report lists are
        ' not, so each call to this routine appends another copy of their items.
        cmb_Mode.Items.Add("USB")
        cmb_Mode.Items.Add("LSB")
        cmb_Mode.Items.Add("AM")
        cmb_Mode.Items.Add("FM")
        cmb_R.Items.Add("5")
        cmb_R.Items.Add("4")
        cmb_R.Items.Add("3")
        cmb_R.Items.Add("2")
        cmb_R.Items.Add("1")
        ' Signal values run from 9 down to 0, then from "9+" up through the over-nine steps.
        ' dgv_Log_CellClick sets cmb_S.Text from the part of a stored report that follows its
        ' first two characters.
        cmb_S.Items.Add("9")
        cmb_S.Items.Add("8")
        cmb_S.Items.Add("7")
        cmb_S.Items.Add("6")
        cmb_S.Items.Add("5")
        cmb_S.Items.Add("4")
        cmb_S.Items.Add("3")
        cmb_S.Items.Add("2")
        cmb_S.Items.Add("1")
        cmb_S.Items.Add("0")
        cmb_S.Items.Add("9+")
        cmb_S.Items.Add("9+5")
        cmb_S.Items.Add("9+10")
        cmb_S.Items.Add("9+15")
        cmb_S.Items.Add("9+20")
        cmb_S.Items.Add("9+25")
        cmb_S.Items.Add("9+30")
        cmb_S.Items.Add("9+35")
        cmb_S.Items.Add("9+40")
        cmb_S.Items.Add("9+50")
        cmb_S.Items.Add("9+60")

    End Sub

    ''' <summary>
    ''' X_Error is set here when the query returns at least one row, not when something fails. After
    ''' the loop, X_Prog_Inv, X_Prog_Ric and X_Row(17) hold the values of the last row read.
    ''' </summary>
    Private Sub Legge_Log()
        Dim MyReader As SqlCeDataReader
        Dim X_Oper As String
        Dim X_Prog_Inv As String = ""
        Dim X_Prog_Ric As String = ""
        Dim X_Msg As String

        X_Error = False
        Crea_sSQL(8)

        ' cmd is built only after Crea_sSQL(8) has run, because it reads sSQL(8). Carica_Parametri
        ' is called after cmd exists.
        cmd = New SqlCeCommand(sSQL(8), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        MyReader = cmd.ExecuteReader
        Do While MyReader.Read
            X_Error = True

            X_Prog_Inv = MyReader("PROG_INV").ToString
            X_Prog_Ric = MyReader("PROG_RIC").ToString
            X_Oper = MyReader("NOME_OPER").ToString
            X_Row(17) = MyReader("ID_COL").ToString

        Loop

        con_W.Close()
        ' The warning joins three resource strings. Each name is "String" plus a base number plus
        ' X_Lang_V, so base 245 with X_Lang_V = 100 gives "String345". The progressive pair of the
        ' last row read sits between the first string and the rest.
        If X_Error Then
            X_Msg = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(245 + X_Lang_V))) & " " & X_Prog_Inv & "-" & X_Prog_Ric & vbCr
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(246 + X_Lang_V))) & vbCr
            X_Msg = X_Msg & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(247 + X_Lang_V))) & vbCr
            lbl_Avvi.Text = X_Msg
            lbl_Avvi.BackColor = Color.Yellow
            lbl_Avvi.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Reads country data from con_D, not con_W. When several rows come back, the labels and
    ''' X_Pref_Del keep the last row's values. When no row comes back, they keep whatever they held
    ''' before, which affects the length check on lbl_Coun_L in Controllo_Errori.
    ''' </summary>
    Private Sub Legge_Country()
        Dim myReader As SqlCeDataReader

        Crea_sSQL(5)
        cmd = New SqlCeCommand(sSQL(5), con_D)
        Carica_Parametri()


        If con_D.State = ConnectionState.Closed Then con_D.Open()

        myReader = cmd.ExecuteReader

        Do While myReader.Read

            lbl_Coun_L.Text = myReader("COUNTRY_NAME").ToString
            lbl_Cq_Z.Text = myReader("CQ_ZON_DEF").ToString
            lbl_Cq_C.Text = myReader("CONT_AT").ToString
            lbl_Desc_Contin.Text = myReader("DESC_CON").ToString
            X_Pref_Del = myReader("PREF_DEL").ToString
        Loop
        con_D.Close()


    End Sub

    ''' <summary>
    ''' Runs the save statement, then advances the in-memory progressive by one and shows it.
    ''' Agg_Db_Use runs last, after con_W has been closed and is reopened there.
    ''' </summary>
    Private Sub Salva_Qso()

        Crea_sSQL(2)
        cmd = New SqlCeCommand(sSQL(2), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        cmd.ExecuteNonQuery()

        con_W.Close()
        X_Log_Prog += 1
        lbl_Prog_I.Text = Trim(Str(X_Log_Prog))
        Agg_Db_Use()

    End Sub

    ''' <summary>
    ''' Toggles the three summary forms together. The X_Situa_open flag alone decides whether they
    ''' are shown or closed through their own exit handlers, and it changes only here.
    ''' </summary>
    Public Sub Situazione(sender As System.Object, e As System.EventArgs) Handles tsm_Gener.Click
        If X_Situa_open = False Then
            X_Situa_open = True
            frm_Situa_Point.Show()
            frm_Situa_Coun.Show()
            frm_Situa_Qso.Show()
        Else
            frm_Situa_Point.btn_Esc_Click(sender, e)
            frm_Situa_Coun.btn_Esc_Click(sender, e)
            frm_Situa_Qso.btn_Exi_Click(sender, e)
            X_Situa_open = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike Salva_Qso, the progressive here is reset to the current grid row count instead of
    ''' being incremented.
    ''' </summary>
    Private Sub Salva_Ann_Qso()

        Crea_sSQL(6)
        cmd = New SqlCeCommand(sSQL(6), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        cmd.ExecuteNonQuery()

        con_W.Close()
        X_Log_Prog = dgv_Log.RowCount
        lbl_Prog_I.Text = Trim(Str(X_Log_Prog))
        Agg_Db_Use()

    End Sub

    ''' <summary>
    ''' Runs sSQL(4) on con_W. It is called at the end of both Salva_Qso and Salva_Ann_Qso.
    ''' </summary>
    Private Sub Agg_Db_Use()

        Crea_sSQL(4)
        cmd = New SqlCeCommand(sSQL(4), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        cmd.ExecuteNonQuery()
        con_W.Close()

    End Sub

    ''' <summary>
    ''' Loads the whole log into a new DataSet on each call and binds the grid to its default view.
    ''' The column settings below address columns 0 to 18 by position, so the query must return at
    ''' least 19 columns in that order.
    ''' </summary>
    Private Sub Show_Data()

        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        myDA = New SqlCeDataAdapter(cmd)
        myDataSet = New DataSet

        myDA.Fill(myDataSet, "MyTable")

        dgv_Log.RowTemplate.Height = 20
        dgv_Log.DataSource = myDataSet.Tables("MyTable").DefaultView
        ' Freezing column 3 also keeps the columns to its left in view during horizontal
        ' scrolling.
        dgv_Log.Columns(3).Frozen = True
        With dgv_Log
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
            .Columns(4).HeaderText = "Gen"
            .Columns(4).Width = 35
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).HeaderText = "Country"
            .Columns(5).Width = 120
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).HeaderText = "Date"
            .Columns(6).Width = 70
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).HeaderText = "Time"
            .Columns(7).Width = 55
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).HeaderText = "Rst"
            .Columns(8).Width = 55
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).HeaderText = "Mode"
            .Columns(9).Width = 45
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).HeaderText = "Band"
            .Columns(10).Width = 40
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(11).HeaderText = "Cqz"
            .Columns(11).Width = 40
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(12).HeaderText = "Itu"
            .Columns(12).Width = 50
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(13).HeaderText = "Con"
            .Columns(13).Width = 50
            .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(14).HeaderText = "Desc"
            .Columns(14).Width = 150
            .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(15).HeaderText = "An"
            .Columns(15).Width = 30
            .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(16).HeaderText = "D.An"
            .Columns(16).Width = 60
            .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(17).HeaderText = "AT"
            .Columns(17).Width = 40
            .Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(18).HeaderText = "Id"
            .Columns(18).Width = 40
            .Columns(18).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With
        con_W.Close()
        ' Setting CurrentCell to the first cell of the last row scrolls the grid to the newest
        ' entry. ClearSelection then leaves no row highlighted.
        If dgv_Log.Rows.Count > 0 Then
            dgv_Log.CurrentCell = dgv_Log(0, dgv_Log.RowCount - 1)
            dgv_Log.CurrentRow.Selected = True
            dgv_Log.ClearSelection()
        End If
        con_W.Close()
        ' Colouring runs after binding because it reads the bound cell values.
        Colora_Dgv_Log()

    End Sub

    ''' <summary>
    ''' Colours whole rows: column 4 equal to "F" gives pink, and column 15 equal to "Y" gives
    ''' yellow. Because the yellow test runs second, a row that matches both ends up yellow.
    ''' </summary>
    Private Sub Colora_Dgv_Log()
        Dim k As Integer

        With dgv_Log
            For k = 0 To dgv_Log.RowCount - 1
                If .Item(4, k).Value = "F" Then .Rows(k).DefaultCellStyle.BackColor = Color.LightPink
                If .Item(15, k).Value = "Y" Then .Rows(k).DefaultCellStyle.BackColor = Color.Yellow

            Next
        End With


    End Sub

    ''' <summary>
    ''' N keeps the X_Tot value of the last row read. With no rows, or a total of zero, the
    ''' tst_New_cou button turns red. This routine never sets that colour back.
    ''' </summary>
    Private Sub Controllo_News()
        Dim N As Integer = 0
        Dim myReader As SqlCeDataReader


        Crea_sSQL(13)
        cmd = New SqlCeCommand(sSQL(13), con_W)
        Carica_Parametri()

        If con_W.State = ConnectionState.Closed Then con_W.Open()
        myReader = cmd.ExecuteReader

        Do While myReader.Read


            N = CInt(myReader("X_Tot").ToString)

        Loop
        con_W.Close()

        If N = 0 Then tst_New_cou.BackColor = Color.Red

    End Sub

    ''' <summary>
    ''' Multi-log controls appear only when X_Multilog is True and the key is not "N". In that case
    ''' the three X_Abb_Num entries are reloaded. Otherwise those controls are hidden and entries 1
    ''' to 3 are zeroed. lbl_F_Abb shows the key in both cases.
    ''' </summary>
    Public Sub Controllo_Multilog()


        If (X_Multilog = True And X_Log_abb_Key <> "N") Then
            tsm_Log.Visible = True
            lbl_F_Abb.Visible = True
            lbl_K_Log.Visible = True
            lbl_mlog.Visible = True
            lbl_F_Abb.Text = X_Log_abb_Key
            Aggiorna_Multi_Log()

        Else

            tsm_Log.Visible = False
            lbl_F_Abb.Visible = False
            lbl_K_Log.Visible = False
            lbl_mlog.Visible = False
            lbl_F_Abb.Text = X_Log_abb_Key
            X_Abb_Num(1) = 0
            X_Abb_Num(2) = 0
            X_Abb_Num(3) = 0

        End If

    End Sub

    ''' <summary>
    ''' Runs sSQL(17) without calling Carica_Parametri. The last row read sets X_Abb_Num(1) to (3),
    ''' and if no row comes back they keep their earlier values.
    ''' </summary>
    Public Sub Aggiorna_Multi_Log()

        Dim myReader As SqlCeDataReader
        Crea_sSQL(17)

        cmd = New SqlCeCommand(sSQL(17), con_W)

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        myReader = cmd.ExecuteReader

        Do While myReader.Read

            X_Abb_Num(1) = CInt(myReader("ID_F10").ToString)
            X_Abb_Num(2) = CInt(myReader("ID_F11").ToString)
            X_Abb_Num(3) = CInt(myReader("ID_F12").ToString)

        Loop
        con_W.Close()

    End Sub

    ''' <summary>
    ''' Checks the typed number against the limit X_Impos(0). Empty text returns at once without
    ''' resetting X_Error, so the flag keeps its earlier value.
    ''' </summary>
    Private Sub Controllo_Prefix()
        Dim X_Pref_Txt As String
        Dim X_Parti() As String

        If txt_Pre_N.TextLength = 0 Then Exit Sub
        X_Error = False
        X_Pref_Txt = Trim(txt_Pre_N.Text)

        If InStr(X_Pref_Txt, "/") <> 0 Then
            ' Only the first two parts are checked, so in "1/2/3" the "3" is ignored. CInt raises
            ' an error when a part is not numeric.
            X_Parti = X_Pref_Txt.Split("/"c)
            ' A trailing stroke such as "12/" leaves an empty second part, which is refused.
            If X_Parti(1) = "" Then
                lbl_Avvi.Visible = True
                lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                X_Error = True
                Exit Sub
            End If
            ' A stroke between two equal numbers, such as "12/12", is refused with its own
            ' message.
            If X_Parti(0) = X_Parti(1) Then
                lbl_Avvi.Visible = True
                lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(509 + X_Lang_V)))
                X_Error = True
                Exit Sub
            End If
            ' With X_Impos(0) = 50, "60/12" fails here and gets the message prefixed with "Stroke
            ' ". "12/60" passes this test and fails at the next one, without the prefix.
            If CInt(X_Parti(0)) > X_Impos(0) Then
                lbl_Avvi.Visible = True
                lbl_Avvi.Text = "Stroke " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                X_Error = True
                Exit Sub
            End If

            If CInt(X_Parti(1)) > X_Impos(0) Then
                lbl_Avvi.Visible = True
                lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                X_Error = True
                Exit Sub
            End If
        Else

            If CInt(txt_Pre_N.Text) > X_Impos(0) Then
                lbl_Avvi.Visible = True
                lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(18 + X_Lang_V)))
                X_Error = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure. X_Err_Num then holds 1 to 4 for that
    ''' check, and 0 means every check passed.
    ''' </summary>
    Private Sub Controllo_Errori()
        X_Err_Num = 0
        X_Error = False

        If txt_Prog_R.TextLength < 1 Then
            X_Err_Num = 1
            X_Error = True
            Exit Sub
        End If
        ' The country name must be at least 3 characters long.
        If Len(lbl_Coun_L.Text) < 3 Then
            X_Err_Num = 2
            X_Error = True
            Exit Sub
        End If
        ' The date label must hold at least three characters.
        If Len(lbl_Data.Text) < 3 Then
            X_Err_Num = 3
            X_Error = True
            Exit Sub
        End If
        ' The gender must be exactly "F" or "M". Any other text, including an empty label, sets
        ' error 4.
        If lbl_Gen.Text <> "F" And lbl_Gen.Text <> "M" Then
            X_Err_Num = 4
            X_Error = True
        End If

    End Sub

    ''' <summary>
    ''' Copies all 19 cells of the clicked row into the shared X_Row array, then loads the row into
    ''' the edit controls. Legge_Log also writes X_Row(17), so the order of those calls decides
    ''' which value it holds.
    ''' </summary>
    Private Sub dgv_Log_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellClick
        Dim X_Rst, X_Rst_R As String
        Dim k As Integer


        Dim X_Img_Key As String
        Dim X_Rst_S As String
        Dim X_Col As Integer
        Dim X_Len_Pref As Integer
        Dim i As Integer

        Dim X_Chr As String

        If dgv_Log.RowCount < 1 Then Exit Sub
        lbl_Avvi.Visible = False
        For X_Col = 0 To 18
            X_Row(X_Col) = dgv_Log.CurrentRow.Cells(X_Col).Value.ToString
        Next

        Lady(X_Row(4))


        ' When column 8 holds "Y", the click stops after the warning and its timer, so the row is
        ' not loaded for editing.
        If X_Row(8) = "Y" Then
            lbl_Avvi.Visible = True
            lbl_Avvi.ForeColor = Color.Red
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(111 + X_Lang_V)))
            tim_Avv_2.Enabled = True
            Exit Sub
        End If

        ' The delete button appears only when the row's progressive equals the grid row count,
        ' which is true only for the highest progressive.
        If X_Row(0) = dgv_Log.RowCount Then
            btn_Del.Visible = True
        Else
            btn_Del.Visible = False
        End If
        btn_Mod.Visible = True
        X_Mod_Log = True
        X_Img_Key = ""

        X_Rst_S = ""
        X_Len_Pref = 0
        ' A callsign with no stroke takes its leading digits as the key: "12ABC" gives "_12", and
        ' a call that starts with a letter gives just "_". ResourceManager.GetObject returns
        ' Nothing for a key with no resource, which clears the picture.
        If InStr(X_Row(2), "/") <> 0 Then
            ' InStr counts from 1, so X_Len_Pref is the length of the text before the stroke.
            ' "IK/ABC" gives the image key "_IK".
            X_Len_Pref = InStr(X_Row(2), "/", CompareMethod.Text) - 1
            X_Img_Key = "_" + X_Row(2).Substring(0, X_Len_Pref)
            pic_Coll.Image = My.Resources.Resources.ResourceManager.GetObject(X_Img_Key)
        Else
            For i = 0 To Len((X_Row(2))) - 1
                X_Chr = X_Row(2).Substring(i, 1)
                If Asc(X_Chr) > 47 And Asc(X_Chr) < 58 Then
                    X_Img_Key = X_Img_Key & X_Chr
                Else
                    Exit For
                End If


            Next
            X_Img_Key = "_" & X_Img_Key
            pic_Coll.Image = My.Resources.Resources.ResourceManager.GetObject(X_Img_Key)
        End If


        ' A row whose column 15 is "Y" gets only the warning. Any other row switches the form to
        ' edit mode, hiding the entry fields and showing the stored values.
        If X_Row(15) = "Y" Then
            lbl_Avvi.Visible = True
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(111 + X_Lang_V)))
        Else

            lbl_Avvi.Visible = False
            lbl_Avvi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(5 + X_Lang_V)))
            lbl_Prog_I.Visible = False
            lbl_Prog_Mod.Visible = True
            btn_Find.Enabled = False
            lbl_Call_M.Visible = True
            txt_Pre_N.Visible = False
            txt_Club.Visible = False
            txt_Unit.Visible = False
            btn_Cambia_Data.Enabled = False
            lbl_Prog_Mod.Text = X_Row(0)
            txt_Prog_R.Text = X_Row(1)
            lbl_Call_M.Text = X_Row(2)
            lbl_Oper_L.Text = X_Row(3)
            lbl_Gen.Text = X_Row(4)
            lbl_Coun_L.Text = X_Row(5)
            lbl_Cq_Z.Text = X_Row(11)
            lbl_Itu.Text = X_Row(12)
            lbl_Cq_C.Text = X_Row(13)
            lbl_Desc_Contin.Text = X_Row(14)
            frm_Modif_Log.lbl_Prog_Mm.Text = X_Row(0)
            frm_Modif_Log.lbl_Id_Col.Text = X_Row(18)
            lbl_Id_Qso.Text = X_Row(18)
            lbl_AT_N.Text = X_Row(17)
            ' The report is split by position: its first character goes to cmb_R, and everything
            ' after its second character goes to cmb_S. "5 9+10" gives R "5" and S "9+10", and a
            ' two-character "59" gives an empty S.
            X_Rst = Trim(X_Row(8))
            k = Len(Trim(X_Rst)) - 2
            X_Rst_R = X_Rst.Substring(0, 1)
            X_Rst_S = X_Rst.Substring(2, k)
            cmb_R.Text = X_Rst_R
            cmb_S.Text = X_Rst_S
        End If


    End Sub

    Private Sub dgv_Log_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_Log.CellContentClick

    End Sub

    ''' <summary>
    ''' Splits the typed text around X_Rice_pos before opening the insert dialog. With X_Rice_pos =
    ''' 3, "IK/123" gives the prefix "IK" (the first two characters) and the call "123" (from index
    ''' 3 on). With 0, both are the whole text.
    ''' </summary>
    Private Sub btn_Inserim_Click(sender As System.Object, e As System.EventArgs) Handles btn_Inserim.Click
        Dim x_Len As Integer
        Dim x_Call As String
        Dim x_Prefix As String

        If txt_Pre_N.TextLength < 1 Then Exit Sub
        x_Call = txt_Pre_N.Text
        x_Len = txt_Pre_N.TextLength - X_Rice_pos
        x_Prefix = ""
        If X_Rice_pos > 0 Then
            x_Prefix = x_Call.Substring(0, X_Rice_pos - 1)
        Else
            x_Prefix = x_Call
        End If
        x_Call = x_Call.Substring(X_Rice_pos, x_Len)
        ' When X_Stroke is set, the call part goes into the dialog and the prefix is sent apart
        ' from it. Otherwise the whole typed text fills both fields.
        If X_Stroke Then
            frm_Insert_Log.lbl_Call_Log.Text = x_Call + txt_Club.Text + txt_Unit.Text
            frm_Insert_Log.lbl_Pre_I.Text = x_Call
            frm_Insert_Log.lbl_Stroke.Text = "Y"
            frm_Insert_Log.lbl_Pre_S.Text = x_Prefix
            frm_Insert_Log.lbl_CLub_I.Text = txt_Club.Text
            frm_Insert_Log.lbl_Uni_I.Text = txt_Unit.Text
        Else
            frm_Insert_Log.lbl_Call_Log.Text = txt_Pre_N.Text + txt_Club.Text + txt_Unit.Text
            frm_Insert_Log.lbl_Stroke.Text = "N"
            frm_Insert_Log.lbl_Pre_S.Text = txt_Pre_N.Text
            frm_Insert_Log.lbl_Pre_I.Text = txt_Pre_N.Text
            frm_Insert_Log.lbl_CLub_I.Text = txt_Club.Text
            frm_Insert_Log.lbl_Uni_I.Text = txt_Unit.Text
        End If

        frm_Insert_Log.lbl_C_i.Text = txt_Club.Text
        frm_Insert_Log.lbl_U_I.Text = txt_Unit.Text
        If txt_Club.Text = "AT" Then
            frm_Insert_Log.lbl_AT_N_M.Text = "A"
        Else
            frm_Insert_Log.lbl_AT_N_M.Text = "N"
        End If
        lbl_Avvi.Visible = False
        btn_Inserim.Visible = False
        ' DoEvents lets the hidden label and button repaint before the modal dialog blocks the
        ' form.
        Application.DoEvents()
        frm_Insert_Log.ShowDialog()
        ' ShowDialog is modal, so the refresh through btn_Find_Click and the reset of both flags
        ' happen only after the dialog closes.
        btn_Find_Click(sender, e)

        X_Modif = False
        X_Insert = False

    End Sub


#End Region


End Class
