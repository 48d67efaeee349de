' Shows a points summary for the current log and computes its score. Load runs in a fixed order:
' it picks a panel, restores the saved window position, sets localized captions, then reads point
' values from Db_Gen.db.sdf into labels. Only then does it count rows in Wd.db.sdf's LOG_WD,
' because Calcolo_Score parses those labels. The score goes into this form's labels and into
' frm_Wd_Log.tst_Score. Closing saves the position, closes frm_Situa_Coun and frm_Situa_Qso, and
' disposes the form, while tim_Activ hands activation back to frm_Wd_Log.
Imports System.Data.SqlServerCe

Public Class frm_Situa_Point

    ''' <summary>
    ''' con_W holds the log rows and the saved form positions (LOG_WD, POS_FORM). con_D holds the
    ''' point table GEST_PUNTI. Each method opens the connection only if it is closed and closes it
    ''' again when done.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;" _
                       & "Password=YOUR_DB_PASSWORD")

    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;" _
                       & "Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Set only by the LocationChanged handler, together with X_Form_Pos_X/Y. Nothing in the form
    ''' reads this pair.
    ''' </summary>
    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer

    ''' <summary>
    ''' Position read by Legge_Pos and then applied to the form. If POS_FORM has no matching row,
    ''' these keep their default of zero and the form is placed at (0,0).
    ''' </summary>
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    ''' <summary>
    ''' Position written back by Salva_Pos. The query in Crea_sSQL case 11 embeds these values, so
    ''' they must be current when that case is built.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer


    ''' <summary>
    ''' Stays False until btn_Esc_Click sets it. While False, FormClosing cancels a user close.
    ''' </summary>
    Dim X_Esci As Boolean

    ''' <summary>
    ''' The key of this form's row in POS_FORM, used by both the read and the update.
    ''' </summary>
    Dim X_Form_Num As Integer = 30

    ''' <summary>
    ''' Each slot holds the SQL text built by the Crea_sSQL case with the same number.
    ''' </summary>
    Dim sSQL(15) As String

    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Slots 1 to 5 hold the HL, HH, LH and LL points and the new-country points, in that order, as
    ''' filled by Carica_Punti.
    ''' </summary>
    Dim X_Punt_C1(5) As Integer

    ''' <summary>
    ''' Starts the timer on every activation. Its first tick switches activation to frm_Wd_Log.
    ''' </summary>
    Private Sub frm_Situa_Point_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        tim_Activ.Enabled = True

    End Sub


    ''' <summary>
    ''' Saves the position first, then closes the two detail forms by calling their exit handlers,
    ''' then disposes this form.
    ''' </summary>
    Private Sub frm_Situa_Point_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Salva_Pos()

        frm_Situa_Coun.btn_Esc_Click(sender, e)

        frm_Situa_Qso.btn_Exi_Click(sender, e)

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' A user's close is refused unless X_Esci is set. Only btn_Esc_Click (button or F2) sets it, so
    ''' the title-bar close and Alt+F4 do nothing.
    ''' </summary>
    Private Sub frm_Situa_Point_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only UserClosing is checked, so a close for any other reason is let through even when
        ' X_Esci is False.
        If X_Esci = False AndAlso e.CloseReason = CloseReason.UserClosing Then

            e.Cancel = True

        End If

    End Sub

    ''' <summary>
    ''' Only F2 has an action, which is to close the form as the Esc button does. The other listed
    ''' keys are matched and ignored.
    ''' </summary>
    Private Sub frm_Situa_Point_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F1

            Case Keys.F2

                btn_Esc_Click(sender, e)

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

        End Select

    End Sub

    ''' <summary>
    ''' The order matters. Carica_Punti must fill the lbl_Punt_* labels before Calcolo_Score, which
    ''' converts their text with CInt.
    ''' </summary>
    Private Sub frm_Situa_Point_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Assign()

        Legge_Pos()

        Assegna_Stringhe()

        Carica_Punti()

        Calcolo_Score()

    End Sub

    ''' <summary>
    ''' X_Gen_Use = "F" shows pan_Lady. Any other value, including an empty one, shows pan_Hunter.
    ''' </summary>
    Public Sub Assign()

        If X_Gen_Use = "F" Then

            pan_Lady.Visible = True
            pan_Hunter.Visible = False

        Else

            pan_Lady.Visible = False
            pan_Hunter.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Keeps both position pairs in step with the form, so Salva_Pos writes wherever the form was
    ''' last moved. Setting Location in Legge_Pos also raises this event.
    ''' </summary>
    Private Sub frm_Situa_Point_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

    End Sub

    Private Sub frm_Situa_Point_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Fills the client area with a vertical gradient, cyan at the top and azure at the bottom,
        ' sized to the current height. The brush is disposed after each paint.
        If X_Gradient = True Then

            Dim ColorOne As Color = Color.Cyan
            Dim ColorTwo As Color = Color.Azure
            Dim FillBrush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), ColorOne, ColorTwo)

            e.Graphics.FillRectangle(FillBrush, 0, 0, Me.Width, Me.Height)
            FillBrush.Dispose()

        End If

    End Sub

    Private Sub frm_Situa_Point_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        ' Forces a repaint on resize, so the gradient is redrawn for the new height.
        Me.Invalidate()

    End Sub

    Public Sub btn_Esc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Esc.Click

        ' Must be set before Close(), or FormClosing would cancel the close.
        X_Esci = True

        Me.Close()

    End Sub

    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Select Case X_Sc

            Case 0

            Case 1

                ' Counts the rows with GEN_OPE 'M' and COL_ANN 'N' for the current year, call and
                ' log number.
                sSQL(1) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(1) = sSQL(1) & "WHERE GEN_OPE = 'M' "
                sSQL(1) = sSQL(1) & "AND COL_ANN = 'N' "
                sSQL(1) = sSQL(1) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(1) = sSQL(1) & "AND CALL_USER = @CALL_USER "
                sSQL(1) = sSQL(1) & "AND NUM_LOG = " & X_N_Log_Use

            Case 2

                sSQL(2) = "SELECT COUNT(*) AS X_Tot FROM LOG_WD "
                sSQL(2) = sSQL(2) & "WHERE GEN_OPE = 'F' "
                sSQL(2) = sSQL(2) & "AND COL_ANN = 'N' "
                sSQL(2) = sSQL(2) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(2) = sSQL(2) & "AND CALL_USER = @CALL_USER "
                sSQL(2) = sSQL(2) & "AND NUM_LOG = " & X_N_Log_Use

            Case 3

                ' Returns every row with COL_ANN 'Y'. Calcolo_Score counts them by reading through
                ' them.
                sSQL(3) = "SELECT * FROM LOG_WD "
                sSQL(3) = sSQL(3) & "WHERE COL_ANN = 'Y' "
                sSQL(3) = sSQL(3) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(3) = sSQL(3) & "AND CALL_USER = @CALL_USER "
                sSQL(3) = sSQL(3) & "AND NUM_LOG = " & X_N_Log_Use

            Case 4

                sSQL(4) = "SELECT * FROM GEST_PUNTI WHERE TYPE_CONT = 3"

            Case 5

                ' Returns one row per distinct PREFIX_COL among the rows with COL_ANN 'N'. The
                ' number of rows read becomes the count of prefixes.
                sSQL(5) = "SELECT DISTINCT PREFIX_COL FROM LOG_WD "
                sSQL(5) = sSQL(5) & "WHERE CALL_USER = @CALL_USER "
                sSQL(5) = sSQL(5) & "AND ANNO_LOG = " & X_Anno_Use & " "
                sSQL(5) = sSQL(5) & "AND NUM_LOG = " & X_N_Log_Use & " "
                sSQL(5) = sSQL(5) & "AND COL_ANN = 'N' "

            Case 6

            Case 7

            Case 8

            Case 9

            Case 10

                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num

            Case 11

                ' Filters on CONTEST_TIPO = 3 as well as NUM_FORM. If no row matches, the update
                ' changes nothing and no error is raised.
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"


        End Select

    End Sub

    Private Sub Legge_Pos()

        Crea_sSQL(10)

        Dim Rd As SqlCeDataReader

        cmd = New SqlCeCommand(sSQL(10), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If

        Rd = cmd.ExecuteReader

        ' If several rows match, the last one read wins.
        Do While Rd.Read

            X_Form_Pos_X = CInt(Rd("POS_X").ToString)
            X_Form_Pos_Y = CInt(Rd("POS_Y").ToString)

        Loop

        Rd.Close()
        con_W.Close()

        ' Moving the form raises LocationChanged, which copies this point into X_Pos_Form_X/Y.
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)

    End Sub

    Private Sub Salva_Pos()

        Crea_sSQL(11)

        cmd = New SqlCeCommand(sSQL(11), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If

        cmd.ExecuteNonQuery()

        con_W.Close()

    End Sub


    Sub Assegna_Stringhe()

        ' Each resource key is "String" plus a base number offset by X_Lang_V. Trim removes the
        ' leading space that Str puts before a non-negative number, so a base of 278 with X_Lang_V
        ' = 0 gives the key "String278".
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(278 + X_Lang_V)))

        lbl_Tp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(279 + X_Lang_V)))

        lbl_Tfp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(280 + X_Lang_V)))

        lbl_Tot.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(280 + X_Lang_V)))

        lbl_Mol_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(281 + X_Lang_V)))

        lbl_Mol_H.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(281 + X_Lang_V)))

        lbl_Tot_P.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(279 + X_Lang_V)))


        lbl_Tp.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(502 + X_Lang_V)))
        btn_Esc.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(140 + X_Lang_V)))

        btn_Annul_L.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(282 + X_Lang_V)))
        btn_Annul_H.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(282 + X_Lang_V)))

    End Sub

    ''' <summary>
    ''' With the gradient on, gives the panels solid pink and blue. With it off, sets them to
    ''' Transparent, so the form's background shows through.
    ''' </summary>
    Private Sub Controllo_Colore()

        If X_Gradient = True Then

            pan_Lady.BackColor = Color.LightPink
            pan_Hunter.BackColor = Color.LightSkyBlue

        Else

            pan_Lady.BackColor = Color.Transparent
            pan_Hunter.BackColor = Color.Transparent

        End If

    End Sub

    Sub Carica_Punti()

        Crea_sSQL(4)

        cmd = New SqlCeCommand(sSQL(4), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        Dim Rd As SqlCeDataReader

        Rd = cmd.ExecuteReader

        ' Reads the rows with TYPE_CONT = 3. If several rows match, the last one wins. If none
        ' match, the slots keep their previous values, which start at zero.
        Do While Rd.Read

            X_Punt_C1(1) = CInt(Rd("PU_WD_HL").ToString)
            X_Punt_C1(2) = CInt(Rd("PU_WD_HH").ToString)
            X_Punt_C1(3) = CInt(Rd("PU_WD_LH").ToString)
            X_Punt_C1(4) = CInt(Rd("PU_WD_LL").ToString)
            X_Punt_C1(5) = CInt(Rd("PU_WD_NEW_COUNTRY").ToString)

        Loop

        Rd.Close()
        con_D.Close()

        ' Each Integer is converted to text implicitly. Calcolo_Score later converts these labels
        ' back with CInt.
        lbl_Punt_Hl.Text = X_Punt_C1(1)
        lbl_Punt_Hh.Text = X_Punt_C1(2)
        lbl_Punt_Lh.Text = X_Punt_C1(3)
        lbl_Punt_Ll.Text = X_Punt_C1(4)

        ' The same new-country value goes to both panels' labels. Each panel's total reads its own
        ' label.
        lbl_Punt_Ch.Text = X_Punt_C1(5)
        lbl_P_Coun_L.Text = X_Punt_C1(5)

    End Sub

    ''' <summary>
    ''' Counts log rows into the QSO labels, multiplies each count by the point label beside it,
    ''' then combines the totals. The panel chosen by X_Gen_Use decides which labels form the score.
    ''' There is no Catch, so a failing query skips the score and the exception reaches Load after
    ''' Finally has closed the readers and the connection.
    ''' </summary>
    Sub Calcolo_Score()

        Dim X_Tot As Integer = 0

        Dim Rd1 As SqlCeDataReader = Nothing
        Dim Rd2 As SqlCeDataReader = Nothing
        Dim Rd3 As SqlCeDataReader = Nothing
        Dim Rd4 As SqlCeDataReader = Nothing

        Try

            Crea_sSQL(2)

            cmd = New SqlCeCommand(sSQL(2), con_W)
            ' If X_Call_Use is Nothing, an empty string is bound in its place.
            cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, ""))

            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If

            Rd1 = cmd.ExecuteReader

            Do While Rd1.Read

                ' COUNT(*) returns one row, so the loop leaves X_Tot holding that count, or zero
                ' if no row is read.
                X_Tot = CInt(Rd1("X_Tot").ToString)

            Loop

            ' The 'F' count fills both the HL and LL count labels. Each total uses its own point
            ' value, e.g. 4 rows at 2 points give "8".
            lbl_N_Qso_Hl.Text = Trim(Str(X_Tot))
            lbl_N_Qso_Ll.Text = Trim(Str(X_Tot))

            lbl_Tot_Hl.Text = Trim(Str(X_Tot * CInt(lbl_Punt_Hl.Text)))
            lbl_Tot_Ll.Text = Trim(Str(X_Tot * CInt(lbl_Punt_Ll.Text)))

            X_Tot = 0

            Crea_sSQL(1)

            cmd = New SqlCeCommand(sSQL(1), con_W)
            cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, ""))

            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If

            Rd2 = cmd.ExecuteReader

            Do While Rd2.Read

                X_Tot = CInt(Rd2("X_Tot").ToString)

            Loop

            con_W.Close()

            ' The 'M' count fills both the HH and LH labels, in the same way as the 'F' count.
            lbl_N_Qso_Hh.Text = Trim(Str(X_Tot))
            lbl_N_Qso_Lh.Text = Trim(Str(X_Tot))

            lbl_Tot_Hh.Text = Trim(Str(X_Tot * CInt(lbl_Punt_Hh.Text)))
            lbl_Tot_Lh.Text = Trim(Str(X_Tot * CInt(lbl_Punt_Lh.Text)))

            ' X_Tot2 is declared but never set or read.
            Dim X_Tot2 As Integer = 0
            X_Tot = 0

            Crea_sSQL(3)

            cmd = New SqlCeCommand(sSQL(3), con_W)
            cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, ""))

            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If

            Rd3 = cmd.ExecuteReader

            Do While Rd3.Read

                X_Tot = X_Tot + 1

            Loop

            con_W.Close()

            lbl_Qso_Ann_L.Text = Trim(Str(X_Tot))
            lbl_Qso_Ann_H.Text = Trim(Str(X_Tot))

            X_Tot = 0

            Crea_sSQL(5)

            cmd = New SqlCeCommand(sSQL(5), con_W)
            cmd.Parameters.AddWithValue("@CALL_USER", If(X_Call_Use, ""))

            If con_W.State = ConnectionState.Closed Then
                con_W.Open()
            End If

            Rd4 = cmd.ExecuteReader

            Do While Rd4.Read

                X_Tot = X_Tot + 1

            Loop
            con_W.Close()

            lbl_N_Qso_Cl.Text = Trim(Str(X_Tot))
            lbl_N_Qso_Ch.Text = Trim(Str(X_Tot))

            lbl_Tot_C_H.Text = Trim(Str(X_Tot * CInt(lbl_Punt_Ch.Text)))
            lbl_Tot_C_L.Text = Trim(Str(X_Tot * CInt(lbl_P_Coun_L.Text)))

        Finally
            ' Closes whichever readers were created, and the connection, even when a query fails
            ' part way through.
            If Rd1 IsNot Nothing Then Rd1.Close()
            If Rd2 IsNot Nothing Then Rd2.Close()
            If Rd3 IsNot Nothing Then Rd3.Close()
            If Rd4 IsNot Nothing Then Rd4.Close()
            con_W.Close()
        End Try

        X_Tot = 0

        Dim X_Punti_Q As Integer
        Dim X_Punti As Long
        Dim X_Tot_Hl As Integer
        Dim X_Tot_Hh As Integer
        Dim X_Tot_Cl As Integer

        ' Each multiplier is the 'F' row count plus zero. lbl_Molt_L and lbl_Molt_N end up with
        ' the same value.
        Dim X_Molt_L As Integer = CInt(lbl_N_Qso_Ll.Text)
        Dim X_Molt_C As Integer = 0

        lbl_Molt_L.Text = Trim(Str(X_Molt_L + X_Molt_C))

        X_Molt_L = CInt(lbl_N_Qso_Hl.Text)
        X_Molt_C = 0

        lbl_Molt_N.Text = Trim(Str(X_Molt_L + X_Molt_C))

        ' Worked example for the "F" panel: 3 'F' rows at 1 point, 2 'M' rows at 2 points and 4
        ' prefixes at 5 points give totals 3 + 4 + 20 = 27. With a multiplier of 3 the score is
        ' 81.
        If X_Gen_Use = "F" Then

            X_Tot_Hl = CInt(lbl_Tot_Ll.Text)
            X_Tot_Hh = CInt(lbl_Tot_Lh.Text)
            X_Tot_Cl = CInt(lbl_Tot_C_L.Text)

            X_Punti_Q = X_Tot_Hl + X_Tot_Hh + X_Tot_Cl

            lbl_Tot_P_L.Text = Trim(Str(X_Punti_Q))

            ' A multiplier of "0" would zero the score, so the summed points are used alone.
            If lbl_Molt_L.Text = "0" Then

                X_Punti = X_Punti_Q

            Else

                X_Punti = X_Punti_Q * CInt(lbl_Molt_L.Text)

            End If

            lbl_Score_L.Text = Trim(Str(X_Punti))

        Else

            ' The other panel does the same with the HL, HH and country-H totals and lbl_Molt_N.
            X_Tot_Hl = CInt(lbl_Tot_Hl.Text)
            X_Tot_Hh = CInt(lbl_Tot_Hh.Text)
            X_Tot_Cl = CInt(lbl_Tot_C_H.Text)

            X_Punti_Q = X_Tot_Hl + X_Tot_Hh + X_Tot_Cl
            lbl_Tot_P_H.Text = Trim(Str(X_Punti_Q))

            If lbl_Molt_N.Text = "0" Then

                X_Punti = X_Punti_Q

            Else

                X_Punti = X_Punti_Q * CInt(lbl_Molt_N.Text)

            End If

            lbl_Score_H.Text = Trim(Str(X_Punti))

        End If

        ' Copies the score to the main log form, so that form shows the same value as this form.
        frm_Wd_Log.tst_Score.Text = Trim(Str(X_Punti))

        X_Punti = 0

    End Sub

    ''' <summary>
    ''' X_Vis is set to 1, 2 or 3 before frm_Situa_Qso is shown or refreshed, and every handler of
    ''' this kind follows the same pattern. If Form_Stato returns True, the handler calls Visualizza
    ''' and Show_Data on the open form. Otherwise it calls Show.
    ''' </summary>
    Private Sub btn_Ll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ll.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 1
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 1
            frm_Situa_Qso.Show()

        End If

    End Sub

    ''' <summary>
    ''' Sets the same X_Vis value (2) as btn_Hh_Click.
    ''' </summary>
    Private Sub btn_Lh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Lh.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 2
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 2
            frm_Situa_Qso.Show()

        End If

    End Sub

    ''' <summary>
    ''' If Form_Stato returns True, refreshes the open frm_Situa_Coun through Show_Data. Otherwise
    ''' it calls Show. btn_Cou_H_Click does the same.
    ''' </summary>
    Private Sub btn_Cou_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cou_L.Click

        If Form_Stato("frm_Situa_Coun") = True Then

            frm_Situa_Coun.Show_Data()

        Else

            frm_Situa_Coun.Show()

        End If

    End Sub

    ''' <summary>
    ''' X_Vis = 3 is the value shared with btn_Annul_H_Click.
    ''' </summary>
    Private Sub btn_Annul_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Annul_L.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 3
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 3
            frm_Situa_Qso.Show()

        End If

    End Sub

    ''' <summary>
    ''' Sets the same X_Vis value (1) as btn_Ll_Click.
    ''' </summary>
    Private Sub btn_Hl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hl.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 1
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 1
            frm_Situa_Qso.Show()

        End If

    End Sub

    Private Sub btn_Hh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hh.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 2
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 2
            frm_Situa_Qso.Show()

        End If

    End Sub

    Private Sub btn_Cou_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cou_H.Click

        If Form_Stato("frm_Situa_Coun") = True Then

            frm_Situa_Coun.Show_Data()

        Else

            frm_Situa_Coun.Show()

        End If

    End Sub

    Private Sub btn_Annul_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Annul_H.Click

        If Form_Stato("frm_Situa_Qso") = True Then

            X_Vis = 3
            frm_Situa_Qso.Visualizza()
            frm_Situa_Qso.Show_Data()

        Else

            X_Vis = 3
            frm_Situa_Qso.Show()

        End If

    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer. It turns itself off before activating frm_Wd_Log, so each
    ''' activation of this form hands activation back only once.
    ''' </summary>
    Private Sub tim_Activ_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Activ.Tick

        tim_Activ.Enabled = False
        frm_Wd_Log.Activate()

    End Sub
End Class
