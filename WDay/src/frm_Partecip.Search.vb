' Loads records from a SQL Server Compact connection into the dgv_Part grid and lets the user
' filter them by prefix, club letters, unit number and operator name, or by radio-button
' categories. The text boxes and clickable labels only record state in shared fields: presence
' flags (X_p_C, X_c_C, X_u_C, X_o_C), comparison operators (X_Ma_Mp, X_Ma_Mu), pattern flags
' (X_Like_A, X_Like_B) and category codes (X_Rdb, X_Select). A search sets a combination code in
' X_Val_Cer and calls Crea_sSQL(n), which must run before sSQL(n) is copied into X_sSQL(0), and
' then Show_Data runs that query and formats the grid. Double-clicking a row copies its values
' into labels and can enable editing in frm_Anag_Mod_Ins, after which the list is reset and
' reloaded.
Imports System.Data.SqlServerCe

Partial Public Class frm_Partecip
    Inherits System.Windows.Forms.Form

#Region "Tutto il Form"
    ''' <summary>
    ''' Runs whatever query is in X_sSQL(0), so every caller must store the SQL there first; the
    ''' fixed column indexes below assume the query returns at least 20 columns in this order.
    ''' </summary>
    Private Sub Show_Data()
        cmd = New SqlCeCommand(X_sSQL(0), con_D)

        ' Opens the connection only when it is closed, so an already open connection is reused
        ' rather than opened twice; it is closed again after the fill.
        If con_D.State = ConnectionState.Closed Then con_D.Open()

        myDA = New SqlCeDataAdapter(cmd)
        ' A new DataSet is built on every call, so each refresh replaces the grid's previous
        ' binding instead of adding rows to it.
        myDataSet = New DataSet
        myDA.Fill(myDataSet, "MyTable")
        ' Row height is set before binding because the template only shapes rows created
        ' afterwards.
        dgv_Part.RowTemplate.Height = 20
        ' Binding creates the grid columns, so every Columns(n) setting below has to come after
        ' this line.
        dgv_Part.DataSource = myDataSet.Tables("MyTable").DefaultView
        ' Freezing column 2 also keeps columns 0 and 1 fixed while the grid scrolls horizontally.
        dgv_Part.Columns(2).Frozen = True

        With dgv_Part
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = New Font("Arial", 8, FontStyle.Italic)

            .Columns(0).HeaderText = "Call"
            .Columns(0).Width = 70
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red

            ' The header text comes from the resource table by computed key: with X_Lang_V = 2,
            ' Str(35) gives " 35", Trim removes the leading space and the key becomes "String35".
            .Columns(1).HeaderText = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(33 + X_Lang_V)))
            .Columns(1).Width = 110
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue

            .Columns(2).HeaderText = "Gen"
            .Columns(2).Width = 35
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(3).HeaderText = "P.Rtx"
            .Columns(3).Width = 35
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(4).HeaderText = "R.Rtx"
            .Columns(4).Width = 40
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(5).HeaderText = "Country"
            .Columns(5).Width = 130
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(6).HeaderText = "A.a"
            .Columns(6).Width = 30
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(7).HeaderText = "A.s"
            .Columns(7).Width = 30
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(8).HeaderText = "Ie"
            .Columns(8).Width = 30
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(9).HeaderText = "On"
            .Columns(9).Width = 30
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(10).HeaderText = "Cq Z"
            .Columns(10).Width = 40
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(11).HeaderText = "Itu Z"
            .Columns(11).Width = 45
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(12).HeaderText = "C.s"
            .Columns(12).Width = 40
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(13).HeaderText = "C d"
            .Columns(13).Width = 150
            .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(14).HeaderText = "Year"
            .Columns(14).Width = 40
            .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(15).HeaderText = "Prefix"
            .Columns(15).Width = 40
            .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Columns 15 to 19 stay in the data but are hidden; the double-click handler still
            ' reads them to fill lbl_Pr, lbl_Ca and lbl_Un and to decide whether btn_Mod is
            ' enabled.
            .Columns(15).Visible = False

            .Columns(16).HeaderText = "Call"
            .Columns(16).Width = 40
            .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(16).Visible = False

            .Columns(17).HeaderText = "Unit"
            .Columns(17).Width = 40
            .Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(17).Visible = False

            .Columns(18).HeaderText = "A WD"
            .Columns(18).Width = 40
            .Columns(18).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(18).Visible = False

            .Columns(19).HeaderText = "A SO"
            .Columns(19).Width = 40
            .Columns(19).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(19).Visible = False

        End With
        con_D.Close()
        ' The row count is converted implicitly to text for the status label.
        tst_Part.Text = dgv_Part.Rows.Count
        ' Colouring runs after every load because a fresh binding creates new rows without the
        ' previous styles.
        Colora_Dgv_Part()
    End Sub

    ''' <summary>
    ''' Reads the bound values row by row: "F" in column 2 tints the whole row, "Y" in column 8
    ''' tints only that cell; a DBNull value turns into an empty string and matches neither.
    ''' </summary>
    Private Sub Colora_Dgv_Part()
        Dim i As Integer
        For i = 0 To dgv_Part.RowCount - 1
            If dgv_Part(2, i).Value.ToString = "F" Then dgv_Part.Rows(i).DefaultCellStyle.BackColor = Color.Pink
            If dgv_Part.Item(8, i).Value.ToString = "Y" Then dgv_Part.Rows(i).Cells(8).Style.BackColor = Color.Cyan
        Next
    End Sub

    ''' <summary>
    ''' Assumes Crea_sSQL(1) has just been called so that sSQL(1) holds the filter query to run.
    ''' </summary>
    Private Sub Cerca_Nomin()
        X_sSQL(0) = sSQL(1)
        Show_Data()
    End Sub

    ''' <summary>
    ''' Passes the hidden key values of the double-clicked row, held in lbl_Pr, lbl_Ca and lbl_Un,
    ''' to the edit form and lets it look the record up before showing it.
    ''' </summary>
    Private Sub btn_Mod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Mod.Click

        frm_Anag_Mod_Ins.txt_Pref_I.Text = lbl_Pr.Text
        frm_Anag_Mod_Ins.txt_Club_I.Text = lbl_Ca.Text
        frm_Anag_Mod_Ins.txt_Uni_I.Text = lbl_Un.Text

        ' X_Modif stays True only while the modal edit form is open and is reset as soon as it
        ' closes.
        X_Modif = True
        frm_Anag_Mod_Ins.btn_Find_M_Click(sender, e)
        ' This form is hidden during the modal dialog and shown again when ShowDialog returns.
        Me.Visible = False
        frm_Anag_Mod_Ins.ShowDialog()
        Me.Visible = True
        X_Modif = False
        ' Clearing resets the filters and the selected-row labels, so after an edit the user sees
        ' the full unfiltered list.
        btn_Cle.PerformClick()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Resets every search input, the selected-row labels and the presence flags, then reloads the
    ''' full list built by Crea_sSQL(0).
    ''' </summary>
    Private Sub btn_Cle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cle.Click

        lbl_Staz.Text = ""
        lbl_Ope_St.Text = ""
        lbl_Gen_St.Text = ""
        lbl_Pv_R.Text = ""
        lbl_Re_R.Text = ""
        lbl_Coun.Text = ""
        lbl_Abil.Text = ""
        lbl_Abil_Sos.Text = ""
        lbl_Onor.Text = ""
        lbl_Ie.Text = ""
        lbl_Con.Text = ""
        lbl_Desc.Text = ""
        lbl_Zone.Text = ""

        ' The flags are cleared directly as well as through the TextChanged handlers that fire
        ' when the boxes below are emptied.
        X_p_C = False : X_c_C = False : X_u_C = False : X_o_C = False

        txt_Pref.Text = ""
        txt_Club.Text = ""
        txt_Uni_L.Text = ""
        txt_Ope_P.Text = ""
        ' X_Val_Cer 0 marks that no combined search is active; btn_Mod stays disabled until a row
        ' is double-clicked again.
        X_Val_Cer = 0
        btn_Mod.Enabled = False

        ' Checking rdb_all fires its handler only when the state actually changes, and that
        ' handler reloads only when a category filter was active (X_Rdb > 0).
        rdb_all.Checked = True
        Crea_sSQL(0)
        X_sSQL(0) = sSQL(0)
        Show_Data()
        txt_Pref.Focus()
    End Sub

    ''' <summary>
    ''' Public so the unit and operator text boxes can start a search with Enter; it chooses a query
    ''' variant from which inputs are filled.
    ''' </summary>
    Public Sub btn_Find_P_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Find_P.Click

        ' Nothing is searched when all boxes are empty; a lone operator name also needs at least
        ' two characters, so typing just "A" in txt_Ope_P does nothing.
        If txt_Pref.TextLength = 0 And txt_Club.TextLength = 0 And txt_Uni_L.TextLength = 0 And txt_Ope_P.TextLength < 2 Then Exit Sub

        ' A text search always goes back to the "all" category, clearing any radio-button filter
        ' before the new query is built.
        rdb_all.Checked = True
        'se sta cercando nomi senza associazione azzero il campo Club
        If txt_Club.Text = "NOAT" Then
            ' Typing "NOAT" as the club selects the separate query variant 2 instead of the flag
            ' combinations below.
            Crea_sSQL(2)
            X_sSQL(0) = sSQL(2)
            Show_Data()
            ' Emptying the club box also clears X_c_C through txt_Club_TextChanged, so the special
            ' value is not reused by the next search.
            txt_Club.Text = ""
        Else
            X_Val_Cer = 0
            lbl_Staz.Text = ""
            lbl_Ope_St.Text = ""
            lbl_Gen_St.Text = ""
            lbl_Pv_R.Text = ""
            lbl_Re_R.Text = ""
            lbl_Coun.Text = ""
            lbl_Abil.Text = ""
            lbl_Abil_Sos.Text = ""
            lbl_Onor.Text = ""
            lbl_Ie.Text = ""
            ' The checks run from the largest combination of filled inputs to the smallest, and
            ' each ends the method, so the first match wins; with prefix, club and operator filled
            ' but no unit, 202 and 206 fail and 210 sets X_Val_Cer to 6.
            If X_p_C And X_c_C And X_u_C And X_o_C Then
                X_Val_Cer = 1 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_p_C And X_c_C And X_u_C Then
                X_Val_Cer = 2 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_p_C And X_c_C And X_o_C Then
                X_Val_Cer = 6 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_p_C And X_c_C Then
                X_Val_Cer = 3 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_p_C And X_u_C And X_o_C Then
                X_Val_Cer = 5 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_p_C And X_o_C Then
                X_Val_Cer = 4 : Crea_sSQL(1) : Cerca_Nomin()
                Exit Sub
            End If

            ' Prefix with unit only reaches this point when the operator is empty, because with
            ' all three filled the check at 218 has already set 5.
            If X_p_C And X_u_C Then
                X_Val_Cer = 15 : Crea_sSQL(1) : Cerca_Nomin()
                Exit Sub
            End If

            If X_c_C And X_u_C And X_o_C Then
                X_Val_Cer = 7 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_c_C And X_u_C Then
                X_Val_Cer = 8 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_c_C And X_o_C Then
                X_Val_Cer = 9 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_u_C And X_o_C Then
                X_Val_Cer = 10 : Crea_sSQL(1) : Cerca_Nomin()
                Exit Sub
            End If

            If X_p_C Then
                X_Val_Cer = 11 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_c_C Then
                X_Val_Cer = 12 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_u_C Then
                X_Val_Cer = 13 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If

            If X_o_C Then
                X_Val_Cer = 14 : Crea_sSQL(1) : Cerca_Nomin() : Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The shared X_Esci flag is set before Close, so code that reads it while the form closes
    ''' already sees True.
    ''' </summary>
    Private Sub btn_Exi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Exi.Click
        X_Esci = True
        Me.Close()
    End Sub

    Private Sub rdb_all_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdb_all.CheckedChanged
        ' CheckedChanged also fires when the button is unchecked, so the Checked test limits the
        ' work to the button being selected; X_Rdb > 0 skips the reload when no category filter
        ' was active.
        If rdb_all.Checked = True And X_Rdb > 0 Then
            X_Rdb = 0
            X_Select = False
            Crea_sSQL(0)
            X_sSQL(0) = sSQL(0) : Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Each category button stores its own code in X_Rdb (La = 1, On = 2, Ie = 3) and sets X_Select
    ''' before building query 1 and running it.
    ''' </summary>
    Private Sub rdb_La_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdb_La.CheckedChanged
        If rdb_La.Checked = True Then
            X_Rdb = 1
            X_Select = True
            Crea_sSQL(1)
            Cerca_Nomin()
        End If
    End Sub

    Private Sub rdb_Ie_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdb_Ie.CheckedChanged
        If rdb_Ie.Checked = True Then
            X_Rdb = 3
            X_Select = True
            Crea_sSQL(1)
            Cerca_Nomin()
        End If
    End Sub

    Private Sub rdb_On_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdb_On.CheckedChanged
        If rdb_On.Checked = True Then
            X_Rdb = 2
            X_Select = True
            Crea_sSQL(1)
            Cerca_Nomin()
        End If
    End Sub

    ''' <summary>
    ''' The three prefix labels act as one radio group shown by blue background: exactly one is
    ''' blue, and clicking the blue one does nothing; the chosen operator string is stored in
    ''' X_Ma_Mp.
    ''' </summary>
    Private Sub lbl_P_Ma_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_P_Ma.Click
        If lbl_P_Ma.BackColor = Color.Blue Then Exit Sub
        lbl_P_Ma.BackColor = Color.Blue
        lbl_P_U.BackColor = Color.White
        lbl_P_Mi.BackColor = Color.White
        X_Ma_Mp = ">"
    End Sub

    Private Sub lbl_P_U_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_P_U.Click
        If lbl_P_U.BackColor = Color.Blue Then Exit Sub
        lbl_P_Ma.BackColor = Color.White
        lbl_P_U.BackColor = Color.Blue
        lbl_P_Mi.BackColor = Color.White
        X_Ma_Mp = "="
    End Sub

    Private Sub lbl_P_Mi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_P_Mi.Click
        If lbl_P_Mi.BackColor = Color.Blue Then Exit Sub
        lbl_P_Ma.BackColor = Color.White
        lbl_P_U.BackColor = Color.White
        lbl_P_Mi.BackColor = Color.Blue
        X_Ma_Mp = "<"
    End Sub

    ''' <summary>
    ''' Pr and D can be blue together, setting both X_Like_A and X_Like_B; clicking a blue one turns
    ''' only that one off, which can leave all three labels white.
    ''' </summary>
    Private Sub lbl_C_Pr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_C_Pr.Click
        If lbl_C_Pr.BackColor = Color.Blue Then
            lbl_C_Pr.BackColor = Color.White
            X_Like_A = False
        Else
            lbl_C_U.BackColor = Color.White
            lbl_C_Pr.BackColor = Color.Blue
            X_Like_A = True
        End If
    End Sub

    ''' <summary>
    ''' Selecting U turns Pr and D off and clears both pattern flags.
    ''' </summary>
    Private Sub lbl_C_U_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_C_U.Click
        If lbl_C_U.BackColor = Color.Blue Then Exit Sub
        lbl_C_U.BackColor = Color.Blue
        lbl_C_Pr.BackColor = Color.White
        lbl_C_D.BackColor = Color.White
        X_Like_A = False : X_Like_B = False
    End Sub

    Private Sub lbl_C_D_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_C_D.Click
        If lbl_C_D.BackColor = Color.Blue Then
            lbl_C_D.BackColor = Color.White
            X_Like_B = False
        Else
            lbl_C_U.BackColor = Color.White
            lbl_C_D.BackColor = Color.Blue
            X_Like_B = True
        End If
    End Sub

    ''' <summary>
    ''' Same three-way group as the prefix labels, storing the operator string for the unit in
    ''' X_Ma_Mu.
    ''' </summary>
    Private Sub lbl_Uni_M_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Uni_M.Click
        If lbl_Uni_M.BackColor = Color.Blue Then Exit Sub
        lbl_Uni_M.BackColor = Color.Blue
        lbl_Uni_U.BackColor = Color.White
        lbl_Uni_Mi.BackColor = Color.White
        X_Ma_Mu = ">"
    End Sub

    Private Sub lbl_Uni_U_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Uni_U.Click
        If lbl_Uni_U.BackColor = Color.Blue Then Exit Sub
        lbl_Uni_M.BackColor = Color.White
        lbl_Uni_U.BackColor = Color.Blue
        lbl_Uni_Mi.BackColor = Color.White
        X_Ma_Mu = "="
    End Sub

    Private Sub lbl_Uni_Mi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Uni_Mi.Click
        If lbl_Uni_Mi.BackColor = Color.Blue Then Exit Sub
        lbl_Uni_M.BackColor = Color.White
        lbl_Uni_U.BackColor = Color.White
        lbl_Uni_Mi.BackColor = Color.Blue
        X_Ma_Mu = "<"
    End Sub

    ''' <summary>
    ''' These operator labels write the same X_Like_A and X_Like_B flags as the club labels, so a
    ''' click here also changes the flags behind the club labels while their colours stay as they
    ''' were.
    ''' </summary>
    Private Sub lbl_Ope_Pr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Ope_Pr.Click
        If lbl_Ope_Pr.BackColor = Color.Blue Then
            lbl_Ope_Pr.BackColor = Color.White
            X_Like_A = False
        Else
            lbl_Ope_U.BackColor = Color.White
            lbl_Ope_Pr.BackColor = Color.Blue
            X_Like_A = True
        End If
    End Sub

    Private Sub lbl_Ope_U_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Ope_U.Click
        If lbl_Ope_U.BackColor = Color.Blue Then Exit Sub
        lbl_Ope_U.BackColor = Color.Blue
        lbl_Ope_Pr.BackColor = Color.White
        lbl_Ope_D.BackColor = Color.White
        X_Like_A = False : X_Like_B = False
    End Sub

    Private Sub lbl_Ope_D_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_Ope_D.Click
        If lbl_Ope_D.BackColor = Color.Blue Then
            lbl_Ope_D.BackColor = Color.White
            X_Like_B = False
        Else
            lbl_Ope_U.BackColor = Color.White
            lbl_Ope_D.BackColor = Color.Blue
            X_Like_B = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits only, blocks a leading zero, moves to the club box on Enter and lets
    ''' Backspace through only when there is text; a rejected key is replaced by character 0 so
    ''' nothing visible is inserted.
    ''' </summary>
    Private Sub txt_Pref_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_Pref.KeyPress
        Dim X_Key As Short = Asc(e.KeyChar)

        ' A zero typed into an empty box is dropped, so a prefix can never start with 0 from the
        ' keyboard.
        If e.KeyChar = "0" And txt_Pref.TextLength = 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key) : Exit Sub
        End If

        ' Enter with text moves on to the club box instead of searching.
        If X_Key = 13 And txt_Pref.TextLength > 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key)
            txt_Club.Focus() : Exit Sub
        End If

        If X_Key = 13 And txt_Pref.TextLength = 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key) : Exit Sub
        End If

        ' Backspace on an empty box is not accepted here and falls through to the rejection at the
        ' end.
        If X_Key = 8 And txt_Pref.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub

        ' Codes 48 to 57 are the characters "0" to "9".
        If X_Key > 47 And X_Key < 58 Then e.KeyChar = Chr(X_Key) : Exit Sub

        X_Key = 0 : e.KeyChar = Chr(X_Key)
    End Sub

    ''' <summary>
    ''' Covers text that arrives without key presses, such as pasted text: a single "0" is cleared
    ''' and one leading zero is removed per pass.
    ''' </summary>
    Private Sub txt_Pref_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Pref.TextChanged
        Dim X_Ricerca As String = Trim(txt_Pref.Text)

        If X_Ricerca = "0" Then txt_Pref.Text = "" : Exit Sub

        ' Setting Text raises TextChanged again, so "0012" becomes "012" and then "12" through
        ' repeated calls.
        If Len(X_Ricerca) > 1 Then
            If X_Ricerca.Substring(0, 1) = "0" Then
                txt_Pref.Text = X_Ricerca.Substring(1, Len(X_Ricerca) - 1)
            End If
        End If

        ' X_p_C follows whether the box has text; btn_Find_P_Click reads it to pick the query
        ' variant.
        If txt_Pref.TextLength > 0 Then X_p_C = True Else X_p_C = False
    End Sub

    ''' <summary>
    ''' Converts the key to upper case before checking it, so a lower-case letter is accepted as its
    ''' capital; only A to Z (codes 65 to 90), Backspace and Enter are kept.
    ''' </summary>
    Private Sub txt_Club_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_Club.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)

        ' Enter on an empty box is cleared here without leaving; the later checks then see code 0
        ' and reject it at the end.
        If X_Key = 13 And txt_Club.TextLength = 0 Then X_Key = 0 : e.KeyChar = Chr(X_Key)

        If X_Key = 13 And txt_Club.TextLength > 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key)
            txt_Uni_L.Focus() : Exit Sub
        End If

        If X_Key = 8 And txt_Club.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub

        If X_Key > 64 And X_Key < 91 Then e.KeyChar = Chr(X_Key) : Exit Sub

        X_Key = 0 : e.KeyChar = Chr(X_Key)
    End Sub

    Private Sub txt_Club_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Club.TextChanged
        If txt_Club.TextLength > 0 Then X_c_C = True Else X_c_C = False
    End Sub

    ''' <summary>
    ''' Unit input follows the prefix rules (digits only, no leading zero), but Enter with text
    ''' starts the search directly, passing the key event as the EventArgs.
    ''' </summary>
    Private Sub txt_Uni_L_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_Uni_L.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)

        If e.KeyChar = "0" And txt_Uni_L.TextLength = 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key) : Exit Sub
        End If

        If X_Key = 13 And txt_Uni_L.TextLength > 0 Then
            X_Key = 0 : e.KeyChar = Chr(X_Key)
            btn_Find_P_Click(sender, e)
            Exit Sub
        End If

        If X_Key = 13 And txt_Uni_L.TextLength = 0 Then X_Key = 0 : e.KeyChar = Chr(X_Key) : Exit Sub

        If X_Key = 8 And txt_Uni_L.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub

        If X_Key > 47 And X_Key < 58 Then e.KeyChar = Chr(X_Key) : Exit Sub

        X_Key = 0 : e.KeyChar = Chr(X_Key)
    End Sub

    Private Sub txt_Uni_L_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Uni_L.TextChanged
        Dim X_Ricerca As String = Trim(txt_Uni_L.Text)

        If X_Ricerca = "0" Then txt_Uni_L.Text = "" : Exit Sub

        If Len(X_Ricerca) > 1 Then
            If X_Ricerca.Substring(0, 1) = "0" Then
                txt_Uni_L.Text = X_Ricerca.Substring(1, Len(X_Ricerca) - 1)
            End If
        End If

        If txt_Uni_L.TextLength > 0 Then X_u_C = True Else X_u_C = False
    End Sub

    ''' <summary>
    ''' Accepts capital letters after upper-casing, Backspace with text, and six fixed codes above
    ''' 127; any other key becomes character 0.
    ''' </summary>
    Private Sub txt_Ope_P_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_Ope_P.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Short = Asc(e.KeyChar)

        If X_Key = 8 And txt_Ope_P.TextLength > 0 Then e.KeyChar = Chr(X_Key) : Exit Sub

        ' Enter runs the search, which still does nothing when the name has fewer than two
        ' characters and the other boxes are empty.
        If X_Key = 13 And txt_Ope_P.TextLength > 0 Then btn_Find_P_Click(sender, e) : Exit Sub

        If X_Key > 64 And X_Key < 91 Then e.KeyChar = Chr(X_Key) : Exit Sub

        If X_Key = 200 Or X_Key = 201 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = 192 Or X_Key = 204 Then e.KeyChar = Chr(X_Key) : Exit Sub
        If X_Key = 210 Or X_Key = 217 Then e.KeyChar = Chr(X_Key) : Exit Sub
        X_Key = 0 : e.KeyChar = Chr(X_Key)
    End Sub

    Private Sub txt_Ope_P_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Ope_P.TextChanged
        If txt_Ope_P.TextLength > 0 Then X_o_C = True Else X_o_C = False
    End Sub

    Private Sub dgv_Part_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_Part.CellClick

    End Sub

    Private Sub dgv_Part_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_Part.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies all 20 cells of the current row as text into the shared X_Row array and shows them in
    ''' the detail labels; an empty grid is skipped.
    ''' </summary>
    Private Sub dgv_Part_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_Part.CellDoubleClick
        Dim i As Integer
        If dgv_Part.RowCount < 1 Then Exit Sub

        For i = 0 To 19
            X_Row(i) = dgv_Part.CurrentRow.Cells(i).Value.ToString
        Next

        lbl_Staz.Text = X_Row(0)
        lbl_Ope_St.Text = X_Row(1)
        lbl_Gen_St.Text = X_Row(2)
        lbl_Pv_R.Text = X_Row(3)
        lbl_Re_R.Text = X_Row(4)
        lbl_Coun.Text = X_Row(5)
        lbl_Abil.Text = X_Row(6)
        lbl_Abil_Sos.Text = X_Row(7)
        ' The labels do not follow column order: Onor takes column 9, Ie column 8, Zone column 10
        ' and Itu column 11.
        lbl_Onor.Text = X_Row(9)
        lbl_Ie.Text = X_Row(8)
        lbl_Con.Text = X_Row(12)
        lbl_Desc.Text = X_Row(13)
        lbl_Zone.Text = X_Row(10)
        lbl_Itu.Text = X_Row(11)
        lbl_Y.Text = X_Row(14)
        ' The hidden columns 15 to 17 go into lbl_Pr, lbl_Ca and lbl_Un, which btn_Mod_Click
        ' passes to the edit form.
        lbl_Pr.Text = X_Row(15)
        lbl_Ca.Text = X_Row(16)
        lbl_Un.Text = X_Row(17)

        ' Editing is allowed only when column 18 is not "N" and column 19 is not "Y"; for example
        ' "Y" and "N" enable btn_Mod, while "N" in column 18 disables it whatever column 19 holds.
        If X_Row(18) = "N" Or X_Row(19) = "Y" Then btn_Mod.Enabled = False Else btn_Mod.Enabled = True
    End Sub
#End Region

End Class
