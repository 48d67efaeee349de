' Edits one COUNTRY row in Db_Gen.db.sdf, chosen by the prefix number shown in lbl_Prefix_M. On
' load, Legge_dati reads the row's ten columns into X_Old_Cou(1..10). Assegna_Old then copies them
' into X_New_Cou and onto the labels, combos and text box, so it must run after Legge_dati. Each M
' button unlocks one field, and the matching C button locks it again and restores its stored
' value; Delete/Undelete only toggle the PREF_DEL flag in memory. Save recounts the matching
' DIR_GEN rows with Conta_AT, then writes an UPDATE built from the controls' texts. The form can
' only be closed after btn_Uscit_Click sets X_Esci.
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Partial Public Class frm_Country_Modif

    ''' <summary>
    ''' Disposes both connections and the form; any database call has to happen before this point,
    ''' because a disposed connection cannot be reopened.
    ''' </summary>
    Private Sub frm_Country_Modif_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancels every close request, whether from the title bar or Alt+F4, until X_Esci is True,
    ''' which in this form only btn_Uscit_Click sets, through the exit button or F2.
    ''' </summary>
    Private Sub frm_Country_Modif_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_Esci = False Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' F1 opens a help page whose name depends on X_Lang_V, where 0 picks the first name and any
    ''' other value the second, and F2 acts as the exit button; the other listed keys match but do
    ''' nothing.
    ''' </summary>
    Private Sub frm_Country_Modif_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            ' Here e.Control is a Boolean, so True And Keys.F1 gives Keys.F1 and False gives 0.
            ' With Ctrl held and F1 pressed, KeyCode (112) matches this case first; without Ctrl
            ' the case value is 0, so plain F1 falls through to the next case.
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)

                End If

            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ModificheCountry.htm", Me)
                Else
                    Apre_CHM("CountryChanges.htm", Me)

                End If

            Case Keys.F2
                btn_Uscit_Click(sender, e)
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

            ' Evaluates to Keys.D only while both Alt and Shift are held, and to 0 otherwise; a
            ' match runs an empty branch.
            Case e.Alt And e.Shift And Keys.D

        End Select

    End Sub

    Private Sub frm_Country_Modif_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    ''' <summary>
    ''' Order matters: Legge_dati fills X_Old_Cou, and Assegna_Old copies it into X_New_Cou and the
    ''' controls.
    ''' </summary>
    Private Sub frm_Country_Modif_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Legge_dati()
        Assegna_Old()
        Assegna_Stringhe()
        pic_Static.Image = My.Resources.Resources.ResourceManager.GetObject("_1")
        ' The picture resource is named "_" plus the prefix, for example prefix 39 gives "_39".
        ' CInt throws if the label is not numeric, and GetObject returns Nothing when no such
        ' resource exists, which leaves the box empty.
        pic_Coll.Image = My.Resources.Resources.ResourceManager.GetObject("_" & CInt(lbl_Prefix_M.Text))

    End Sub

    ''' <summary>
    ''' Both coordinate pairs follow the current location; Salva_Pos writes X_Pos_Form_X/Y through
    ''' Crea_sSQL(11).
    ''' </summary>
    Private Sub frm_Country_Modif_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

    End Sub

    ''' <summary>
    ''' When X_Gradient is set, fills the whole form with a vertical gradient, orange at the top and
    ''' yellow at the bottom; the brush is disposed after each paint.
    ''' </summary>
    Private Sub frm_Country_Modif_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim X_Col_01 As Color = Color.Orange
        Dim X_Col_02 As Color = Color.Yellow

        If X_Gradient = True Then

            Dim X_Lin As LinearGradientBrush = New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), X_Col_01, X_Col_02)

            e.Graphics.FillRectangle(X_Lin, 0, 0, Me.Width, Me.Height)
            X_Lin.Dispose()

        End If


    End Sub

    ''' <summary>
    ''' Forces a full repaint so the gradient is recomputed for the new height instead of only the
    ''' newly exposed strip being painted.
    ''' </summary>
    Private Sub frm_Country_Modif_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Invalidate()

    End Sub

    Private Sub btn_Add_Zon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_Zon.Click

    End Sub

    Private Sub btn_Zon_Def_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Zon_Def.Click

    End Sub
    Private Sub btn_Itu_Ad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Itu_Ad.Click

    End Sub

    Private Sub btn_Itu_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Itu_D.Click

    End Sub
    ''' <summary>
    ''' Each M button follows the same pattern: highlight the field in yellow, make it editable,
    ''' swap itself for its C button, and focus the field.
    ''' </summary>
    Private Sub btn_M01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M01.Click
        cmb_Prefix.BackColor = Color.Yellow
        cmb_Prefix.Enabled = True
        btn_C01.Visible = True
        btn_M01.Visible = False
        cmb_Prefix.Focus()

    End Sub

    Private Sub btn_M02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M02.Click
        cmb_Zon_Cer.BackColor = Color.Yellow
        cmb_Zon_Cer.Enabled = True
        btn_M02.Visible = False
        btn_C02.Visible = True
        cmb_Zon_Cer.Focus()
    End Sub

    Private Sub btn_M03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M03.Click
        cmb_Itu.BackColor = Color.Yellow
        cmb_Itu.Enabled = True
        btn_M03.Visible = False
        btn_C03.Visible = True
        cmb_Itu.Focus()
    End Sub

    Private Sub btn_M04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M04.Click
        txt_OM_Pref.BackColor = Color.Yellow
        txt_OM_Pref.ReadOnly = False
        btn_M04.Visible = False
        btn_C04.Visible = True
        txt_OM_Pref.Focus()
    End Sub

    Private Sub btn_M05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M05.Click
        cmb_Cont_S.BackColor = Color.Yellow
        cmb_Cont_S.Enabled = True
        btn_M05.Visible = False
        btn_C05.Visible = True
        cmb_Cont_S.Focus()

    End Sub
    ''' <summary>
    ''' Each C button reverses its M button and restores the field from X_Old_Cou. The indexes are 1
    ''' for the name, 8, 10, 7 for txt_OM_Pref and 4 for cmb_Cont_S, matching the column order in
    ''' Legge_dati.
    ''' </summary>
    Private Sub btn_C01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C01.Click
        cmb_Prefix.BackColor = Color.White
        cmb_Prefix.Enabled = False
        cmb_Prefix.Text = X_Old_Cou(1)
        btn_C01.Visible = False
        btn_M01.Visible = True
        btn_Sav_M.Focus()
    End Sub

    Private Sub btn_C02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C02.Click
        cmb_Zon_Cer.BackColor = Color.White
        cmb_Zon_Cer.Enabled = False
        btn_C02.Visible = False
        btn_M02.Visible = True
        cmb_Zon_Cer.Text = X_Old_Cou(8)
        btn_Sav_M.Focus()
    End Sub

    Private Sub btn_C03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C03.Click
        cmb_Itu.BackColor = Color.White
        cmb_Itu.Enabled = False
        btn_C03.Visible = False
        btn_M03.Visible = True
        cmb_Itu.Text = X_Old_Cou(10)
        btn_Sav_M.Focus()
    End Sub

    Private Sub btn_C04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C04.Click
        txt_OM_Pref.BackColor = Color.White
        txt_OM_Pref.ReadOnly = True
        btn_M04.Visible = True
        btn_C04.Visible = False
        txt_OM_Pref.Text = X_Old_Cou(7)
        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_C05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C05.Click

        cmb_Cont_S.BackColor = Color.White
        cmb_Cont_S.Enabled = False
        btn_M05.Visible = True
        btn_C05.Visible = False
        cmb_Cont_S.Text = X_Old_Cou(4)
        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click

        X_Esci = True

        Close()

    End Sub

    ''' <summary>
    ''' Only marks the row as deleted in memory. Saving reads lbl_Dele, so nothing reaches the
    ''' database until btn_Sav_M is clicked.
    ''' </summary>
    Private Sub btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del.Click
        X_Del_Und = True
        lbl_Dele.Text = "Y"
        btn_Del.Visible = False
        btn_Undel.Visible = True
        X_New_Cou(3) = "Y"
    End Sub

    Private Sub btn_Undel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Undel.Click
        X_Del_Und = False
        lbl_Dele.Text = "N"
        btn_Del.Visible = True
        btn_Undel.Visible = False
        X_New_Cou(3) = "N"

    End Sub

    ''' <summary>
    ''' Runs all five cancel handlers to restore the fields, then resets the delete flag to the
    ''' value read at load.
    ''' </summary>
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click

        btn_C01.PerformClick()
        btn_C02.PerformClick()
        btn_C03.PerformClick()
        btn_C04.PerformClick()
        btn_C05.PerformClick()

        ' X_Del_Und is True only after btn_Del. Otherwise visibility follows the stored flag: "N"
        ' shows Delete, and any other value, including empty, shows Undelete.
        If X_Del_Und = True Then
            X_Del_Und = False
            lbl_Dele.Text = X_Old_Cou(3)
            btn_Del.Visible = True
            btn_Undel.Visible = False

        Else
            lbl_Dele.Text = X_Old_Cou(3)
            btn_Del.Visible = (X_Old_Cou(3) = "N")
            btn_Undel.Visible = (X_Old_Cou(3) <> "N")

        End If
        X_New_Cou(3) = X_Old_Cou(3)


    End Sub

    ''' <summary>
    ''' Conta_AT runs first because the UPDATE takes AT_NUM from lbl_AT_n through CInt. After a
    ''' refresh the label holds the live count; an empty label, as left by btn_AT_n before its timer
    ''' fires, would throw.
    ''' </summary>
    Private Sub btn_Sav_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav_M.Click

        Conta_AT()
        ' Case 1 reads the labels, cmb_Cont_S and txt_OM_Pref directly, not X_New_Cou.
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        cmd.ExecuteNonQuery()
        con_D.Close()

    End Sub

    ''' <summary>
    ''' Blanks the count and starts tim_Rit; its Tick handler refills the label once, so the new
    ''' number appears after one timer interval.
    ''' </summary>
    Private Sub btn_AT_n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AT_n.Click
        lbl_AT_n.Text = ""
        tim_Rit.Enabled = True
    End Sub

    Private Sub cmb_Prefix_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Prefix.KeyPress

    End Sub

    ''' <summary>
    ''' The chosen name goes into lbl_Cou_Name because the save statement reads COUNTRY_NAME from
    ''' that label.
    ''' </summary>
    Private Sub cmb_Prefix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Prefix.SelectedIndexChanged
        lbl_Cou_Name.Text = Trim(cmb_Prefix.Text)
        X_New_Cou(1) = Trim(cmb_Prefix.Text)
        btn_Sav_M.Focus()
    End Sub

    Private Sub cmb_Cont_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Cont_S.KeyPress

    End Sub

    Private Sub cmb_Cont_S_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Cont_S.SelectedIndexChanged

    End Sub

    Private Sub cmb_Zon_Cer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon_Cer.KeyPress

    End Sub

    ''' <summary>
    ''' Records the chosen zone only in X_New_Cou(8).
    ''' </summary>
    Private Sub cmb_Zon_Cer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Zon_Cer.SelectedIndexChanged
        X_New_Cou(8) = cmb_Zon_Cer.Text
    End Sub

#Region "Database"
    ''' <summary>
    ''' con_W serves the POS_FORM position table; con_D serves COUNTRY and DIR_GEN. Each method
    ''' opens its connection only if it is closed, and closes it afterwards.
    ''' </summary>
    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

#End Region

#Region "Variabili"
    Private X_Pos_X, X_Pos_Y As Integer
    Private X_Esci As Boolean
    Private X_Pos_Form_X, X_Pos_Form_Y As Integer
    Private X_Form_Pos_X, X_Form_Pos_Y As Integer
    ''' <summary>
    ''' Has 14 slots, 0 to 13; slot n holds the statement that Crea_sSQL(n) builds.
    ''' </summary>
    Private sSQL(13) As String
    Private cmd As SqlCeCommand
    Private myDA As SqlCeDataAdapter
    Private myDataSet As DataSet
    ''' <summary>
    ''' Selects this form's row in POS_FORM.
    ''' </summary>
    Private X_Form_Num As Integer = 9
    Private X_AT_Num As Integer
    ''' <summary>
    ''' Indexes 1 to 10 follow the column order read in Legge_dati; index 0 is never used.
    ''' </summary>
    Private X_Old_Cou(10) As String
    Private X_New_Cou(10) As String
    ''' <summary>
    ''' True only between btn_Del and btn_Undel or btn_Clear.
    ''' </summary>
    Private X_Del_Und As Boolean = False

#End Region

#Region "Sub e Function"
    ''' <summary>
    ''' Writes only sSQL(X_Sc); cases with no body leave that slot unchanged. Text values have
    ''' single quotes doubled, so O'Brien becomes 'O''Brien'. Numbers pass through CInt, which
    ''' throws on non-numeric text. With lbl_Prefix_M holding "39", case 0 gives SELECT * FROM
    ''' COUNTRY WHERE PREFIX = 39.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Select Case X_Sc

            Case 0
                sSQL(0) = "SELECT * FROM COUNTRY " & _
                    "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 1

                sSQL(1) = "UPDATE COUNTRY SET COUNTRY_NAME = '" & Replace(Trim(lbl_Cou_Name.Text), "'", "''") & "',"

                sSQL(1) = sSQL(1) & "AT_NUM = " & CInt(lbl_AT_n.Text) & ","

                sSQL(1) = sSQL(1) & "PREF_DEL = '" & Replace(lbl_Dele.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "CONT_AT = '" & Replace(cmb_Cont_S.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "DESC_CON = '" & Replace(lbl_Continent.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "ZONE_CQ = '" & Replace(lbl_Zone.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "OM_PREFIX = '" & Replace(Trim(txt_OM_Pref.Text), "'", "''") & "',"

                sSQL(1) = sSQL(1) & "CQ_ZON_DEF = '" & Replace(lbl_Zon_Def.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "ITU_ZONE = '" & Replace(lbl_Itu.Text, "'", "''") & "',"

                sSQL(1) = sSQL(1) & "ITU_DEF = '" & Replace(lbl_Itu_Def.Text, "'", "''") & "' "

                ' The row is located by the prefix from lbl_Prefix_M, which this form never edits,
                ' so the same row that was loaded is updated.
                sSQL(1) = sSQL(1) & "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 2

            Case 3
                ' Counts DIR_GEN rows for this prefix that have AT_NOAT 'A', UNIT above 0, ABIL_WD
                ' 'Y' and ABIL_SOSPESA 'N'; the count comes back as column X_Tot.
                sSQL(3) = "SELECT COUNT(*) AS X_Tot FROM DIR_GEN "
                sSQL(3) = sSQL(3) & "WHERE AT_NOAT = 'A' "
                sSQL(3) = sSQL(3) & "AND UNIT > 0 "
                sSQL(3) = sSQL(3) & "AND ABIL_WD = 'Y' "
                sSQL(3) = sSQL(3) & "AND ABIL_SOSPESA = 'N' "
                sSQL(3) = sSQL(3) & "AND PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 4

            Case 5

            Case 6

                ' Same UPDATE as case 1, but built from X_New_Cou(1..10) in column order; AT_NUM
                ' goes through CInt, so index 2 must hold a number.
                sSQL(6) = "UPDATE COUNTRY SET "
                sSQL(6) = sSQL(6) & "COUNTRY_NAME = '" & Replace(Trim(X_New_Cou(1)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "AT_NUM = " & CInt(X_New_Cou(2)) & ","
                sSQL(6) = sSQL(6) & "PREF_DEL = '" & Replace(Trim(X_New_Cou(3)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "CONT_AT = '" & Replace(Trim(X_New_Cou(4)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "DESC_CON = '" & Replace(Trim(X_New_Cou(5)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "ZONE_CQ = '" & Replace(Trim(X_New_Cou(6)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "OM_PREFIX = '" & Replace(Trim(X_New_Cou(7)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "CQ_ZON_DEF = '" & Replace(Trim(X_New_Cou(8)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "ITU_ZONE = '" & Replace(Trim(X_New_Cou(9)), "'", "''") & "',"
                sSQL(6) = sSQL(6) & "ITU_DEF = '" & Replace(Trim(X_New_Cou(10)), "'", "''") & "' "
                sSQL(6) = sSQL(6) & "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 7
            Case 8
            Case 9

            Case 10

                sSQL(10) = "SELECT * FROM POS_FORM " _
                           & "WHERE NUM_FORM = " & X_Form_Num

            Case 11

                ' Adds a CONTEST_TIPO = 3 filter that the read in case 10 does not use.
                sSQL(11) = "UPDATE POS_FORM SET " & _
                           "POS_X = " & X_Pos_Form_X & ", " & _
                           "POS_Y = " & X_Pos_Form_Y & " " & _
                           "WHERE NUM_FORM = " & X_Form_Num & " " & _
                           "AND CONTEST_TIPO = 3"

            Case 12

            Case 13

        End Select

    End Sub

    ''' <summary>
    ''' When several POS_FORM rows match, the last one read sets the position; when none match, the
    ''' form moves to the previously held values, which are 0,0 at start.
    ''' </summary>
    Private Sub Legge_Pos()

        Dim rd As SqlCeDataReader

        Crea_sSQL(10)

        cmd = New SqlCeCommand(sSQL(10), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()

        End If

        rd = cmd.ExecuteReader

        Do While rd.Read = True
            X_Form_Pos_X = CInt(rd("POS_X").ToString)
            X_Form_Pos_Y = CInt(rd("POS_Y").ToString)

        Loop

        con_W.Close()

        Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)

    End Sub

    ''' <summary>
    ''' Saves the last position recorded by the LocationChanged handler.
    ''' </summary>
    Private Sub Salva_Pos()

        Crea_sSQL(11)

        cmd = New SqlCeCommand(sSQL(11), con_W)

        If con_W.State = ConnectionState.Closed Then
            con_W.Open()

        End If

        cmd.ExecuteNonQuery()

        con_W.Close()


    End Sub

    ''' <summary>
    ''' COUNT(*) always returns exactly one row, so the loop runs once, setting the label, X_AT_Num
    ''' and X_New_Cou(2) to the same total. The Finally block closes the reader, disposes the
    ''' command and closes the connection even if the query throws.
    ''' </summary>
    Private Sub Conta_AT()
        Dim rd As SqlCeDataReader = Nothing

        Crea_sSQL(3)

        cmd = New SqlCeCommand(sSQL(3), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        Try
            rd = cmd.ExecuteReader

            Do While rd.Read = True
                lbl_AT_n.Text = (rd("X_Tot").ToString)
                X_AT_Num = CInt(rd("X_Tot").ToString)
                X_New_Cou(2) = (rd("X_Tot").ToString)

            Loop

        Finally
            If rd IsNot Nothing Then rd.Close()
            cmd.Dispose()
            con_D.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Resource keys are "String" plus the base number plus X_Lang_V. For X_Lang_V = 1, Str(517)
    ''' gives " 517", Trim removes the leading sign space, and the key becomes "String517". The
    ''' caption and the title label share the same string.
    ''' </summary>
    Private Sub Assegna_Stringhe()

        With Me
            Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(516 + X_Lang_V)))
            lbl_Tit_Coun_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(516 + X_Lang_V)))
            lbl_Avvi_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(357 + X_Lang_V)))
        End With

    End Sub

    ''' <summary>
    ''' When several rows match, the last one's values remain. When none match, X_Old_Cou keeps its
    ''' earlier contents, which are Nothing on first load. NULL columns become empty strings,
    ''' because DBNull.ToString returns an empty string.
    ''' </summary>
    Private Sub Legge_dati()
        Dim rd As SqlCeDataReader

        Crea_sSQL(0)

        cmd = New SqlCeCommand(sSQL(0), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If

        rd = cmd.ExecuteReader

        Do While rd.Read = True
            X_Old_Cou(1) = (rd("COUNTRY_NAME").ToString)
            X_Old_Cou(2) = (rd("AT_NUM").ToString)
            X_Old_Cou(3) = (rd("PREF_DEL").ToString)
            X_Old_Cou(4) = (rd("CONT_AT").ToString)
            X_Old_Cou(5) = (rd("DESC_CON").ToString)
            X_Old_Cou(6) = (rd("ZONE_CQ").ToString)
            X_Old_Cou(7) = (rd("OM_PREFIX").ToString)
            X_Old_Cou(8) = (rd("CQ_ZON_DEF").ToString)
            X_Old_Cou(9) = (rd("ITU_ZONE").ToString)
            X_Old_Cou(10) = (rd("ITU_DEF").ToString)

        Loop

        rd.Close()
        con_D.Close()

    End Sub

    ''' <summary>
    ''' Copying old values into X_New_Cou first means untouched fields keep their stored values. The
    ''' combos for name, CQ zone and ITU also show the same values as their labels.
    ''' </summary>
    Private Sub Assegna_Old()
        Dim I As Integer

        For I = 1 To 10
            X_New_Cou(I) = X_Old_Cou(I)
        Next I

        lbl_Cou_Name.Text = X_Old_Cou(1)
        cmb_Prefix.Text = X_Old_Cou(1)
        lbl_AT_n.Text = X_Old_Cou(2)
        lbl_Dele.Text = X_Old_Cou(3)
        cmb_Cont_S.Text = X_Old_Cou(4)
        lbl_Continent.Text = X_Old_Cou(5)
        lbl_Zone.Text = X_Old_Cou(6)
        txt_OM_Pref.Text = X_Old_Cou(7)
        lbl_Zon_Def.Text = X_Old_Cou(8)
        cmb_Zon_Cer.Text = X_Old_Cou(8)
        lbl_Itu.Text = X_Old_Cou(9)
        lbl_Itu_Def.Text = X_Old_Cou(10)
        cmb_Itu.Text = X_Old_Cou(10)

        ' Only one of the two buttons is made visible: "N" shows Delete, and anything else shows
        ' Undelete.
        If X_Old_Cou(3) = "N" Then
            btn_Del.Visible = True
        Else
            btn_Undel.Visible = True
        End If

    End Sub
#End Region

    ''' <summary>
    ''' The timer disables itself before counting, so each btn_AT_n click triggers exactly one
    ''' refresh.
    ''' </summary>
    Private Sub tim_Rit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Rit.Tick
        tim_Rit.Enabled = False
        Conta_AT()

    End Sub

End Class
