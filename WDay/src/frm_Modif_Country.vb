' Lets the user edit one COUNTRY row, chosen by the number in lbl_Prefix_M, across two SQL Server
' Compact databases. Load reads the row into X_Old_Cou, fills the combo lists, copies the values
' into the controls and into X_New_Cou, and restores the form's saved position. Each M button
' unlocks one field, and its C button locks it again and puts back the loaded value. Save recounts
' matching DIR_GEN rows, then writes the controls' current values back with one UPDATE. Every
' query text is built by Crea_sSQL into the sSQL slot named by its case number, and each
' connection is opened for one query and closed after it.
Imports System.Data.SqlServerCe

Public Class frm_Modif_Country

    ''' <summary>
    ''' con_W serves only the POS_FORM position queries; con_D serves COUNTRY, AT_CONTINENT and
    ''' DIR_GEN.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer

    ''' <summary>
    ''' While this is False, FormClosing cancels every close; only btn_Uscit_Click sets it, whether
    ''' reached by the button or by F2.
    ''' </summary>
    Dim X_Esci As Boolean

    ''' <summary>
    ''' X_Pos_Form_X/Y is the pair Salva_Pos writes on close.
    ''' </summary>
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer

    ''' <summary>
    ''' X_Form_Pos_X/Y is the pair Legge_Pos reads into; LocationChanged keeps both pairs equal.
    ''' </summary>
    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer

    ''' <summary>
    ''' Slot i holds the text built by Crea_sSQL(i), for i from 0 to 13.
    ''' </summary>
    Dim sSQL(13) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Key of this form's rows in POS_FORM, used by both the position read and the position write.
    ''' </summary>
    Dim X_Form_Num As Integer = 9

    Dim X_AT_Num As Integer

    ''' <summary>
    ''' Slots 1 to 10 follow COUNTRY_NAME, AT_NUM, PREF_DEL, CONT_AT, DESC_CON, ZONE_CQ, OM_PREFIX,
    ''' CQ_ZON_DEF, ITU_ZONE, ITU_DEF in that order, and slot 0 is not used; X_Old_Cou keeps the
    ''' loaded row that every cancel restores from.
    ''' </summary>
    Dim X_Old_Cou(10) As String
    Dim X_New_Cou(10) As String

    ''' <summary>
    ''' True from btn_Del until btn_Undel or Clear runs.
    ''' </summary>
    Dim X_Del_Und As Boolean = False

    Private Sub frm_Country_Modif_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Salva_Pos must run before the connections are disposed, because it queries through
        ' con_W.
        Salva_Pos()

        con_D.Dispose()
        con_W.Dispose()

        Me.Dispose()

    End Sub

    Private Sub frm_Country_Modif_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If X_Esci = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub frm_Country_Modif_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' F1 opens this form's help page, with the file name picked by X_Lang_V (0 gives the first
        ' name, any other value the second); F2 exits the same way the exit button does; F3 to F12
        ' and Escape leave the handler with no action.
        Select Case e.KeyCode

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

            Case e.Alt And e.Shift And Keys.D

        End Select

    End Sub

    Private Sub frm_Country_Modif_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Legge_dati must run before Assegna_Old, which copies X_Old_Cou into the controls, and
        ' Carica_Cmb runs before it so the combos already hold their lists; lbl_Prefix_M must
        ' already hold a number, since these queries pass it through CInt.
        Legge_dati()
        Carica_Cmb()
        Assegna_Old()
        Assegna_Stringhe()
        Legge_Pos()


        pic_Static.Image = My.Resources.Resources.ResourceManager.GetObject("_1")

        ' The picture resource name comes from the numeric prefix: text "007" gives CInt 7 and the
        ' name "_7".
        pic_Coll.Image = My.Resources.Resources.ResourceManager.GetObject("_" & CStr(CInt(lbl_Prefix_M.Text)))

    End Sub

    Private Sub frm_Country_Modif_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        ' This also fires when Legge_Pos sets Location, so if the user never moves the form, the
        ' position saved on close is the one that was loaded.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

    End Sub

    Private Sub frm_Country_Modif_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' The gradient runs from orange at the top edge to yellow at the bottom and covers the
        ' whole form.
        If X_Gradient Then

            Dim myBrush As System.Drawing.Drawing2D.LinearGradientBrush

            Dim color1 As Color = Color.Orange

            Dim color2 As Color = Color.Yellow

            myBrush = New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), color1, color2)

            e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            myBrush.Dispose()

        End If

    End Sub

    Private Sub frm_Country_Modif_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        ' Repainting is needed so the gradient is stretched to the new height.
        Invalidate()

    End Sub

    ''' <summary>
    ''' Save writes ZONE_CQ from lbl_Zone, a comma list such as 3,4,5: the picked zone goes at its end.
    ''' </summary>
    Private Sub btn_Add_Zon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_Zon.Click

        ' An empty label takes the value alone, so the list never starts with a comma; nothing
        ' checks for repeats, so "3,5" plus 5 gives "3,5,5".
        If lbl_Zone.Text = "" Then

            lbl_Zone.Text = cmb_Zon_Cer.Text

        Else

            lbl_Zone.Text &= "," & cmb_Zon_Cer.Text

        End If

    End Sub

    Private Sub btn_Zon_Def_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Zon_Def.Click

        ' Overwrites the default with the combo's current text; the value is not checked against
        ' lbl_Zone.
        lbl_Zon_Def.Text = cmb_Zon_Cer.Text

    End Sub

    ''' <summary>
    ''' As btn_Add_Zon, for ITU_ZONE from lbl_Itu.
    ''' </summary>
    Private Sub btn_Itu_Ad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Itu_Ad.Click

        ' An empty label takes the value alone, and repeats are appended again, the same as for
        ' the CQ zones.
        If lbl_Itu.Text = "" Then

            lbl_Itu.Text = cmb_Itu.Text

        Else

            lbl_Itu.Text &= "," & cmb_Itu.Text

        End If

    End Sub

    Private Sub btn_Itu_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Itu_D.Click

        lbl_Itu_Def.Text = cmb_Itu.Text

    End Sub

    Private Sub btn_M02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M02.Click


        ' Unlocks the CQ zone combo and both of its buttons, then swaps M for C so that only one
        ' of the pair shows.
        cmb_Zon_Cer.BackColor = Color.Yellow
        cmb_Zon_Cer.Enabled = True

        btn_Add_Zon.Enabled = True
        btn_Zon_Def.Enabled = True

        btn_M02.Visible = False
        btn_C02.Visible = True

        cmb_Zon_Cer.Focus()

    End Sub

    Private Sub btn_M03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M03.Click

        cmb_Itu.BackColor = Color.Yellow
        cmb_Itu.Enabled = True

        btn_Itu_Ad.Enabled = True
        btn_Itu_D.Enabled = True

        btn_M03.Visible = False
        btn_C03.Visible = True

        cmb_Itu.Focus()

    End Sub

    Private Sub btn_M04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M04.Click

        ' The OM prefix box becomes writable; btn_C04 makes it read-only again and restores slot
        ' 7.
        txt_OM_Pref.BackColor = Color.Yellow
        txt_OM_Pref.ReadOnly = False

        btn_M04.Visible = False
        btn_C04.Visible = True

        txt_OM_Pref.Focus()

    End Sub

    Private Sub btn_M05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_M05.Click

        ' The continent combo is unlocked here; picking an item refreshes lbl_Continent through
        ' SelectedIndexChanged.
        cmb_Cont_S.BackColor = Color.Yellow
        cmb_Cont_S.Enabled = True

        btn_M05.Visible = False
        btn_C05.Visible = True

        cmb_Cont_S.Focus()

    End Sub

    Private Sub btn_C02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C02.Click

        cmb_Zon_Cer.BackColor = Color.White
        cmb_Zon_Cer.Enabled = False

        btn_Add_Zon.Enabled = False
        btn_Zon_Def.Enabled = False

        btn_C02.Visible = False
        btn_M02.Visible = True

        ' Index 8 is CQ_ZON_DEF, the value the combo was loaded with; the labels Save writes go back too.
        cmb_Zon_Cer.Text = X_Old_Cou(8)
        lbl_Zone.Text = X_Old_Cou(6)
        lbl_Zon_Def.Text = X_Old_Cou(8)

        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_C03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C03.Click

        cmb_Itu.BackColor = Color.White
        cmb_Itu.Enabled = False

        btn_Itu_Ad.Enabled = False
        btn_Itu_D.Enabled = False

        btn_C03.Visible = False
        btn_M03.Visible = True

        ' Index 10 is ITU_DEF, the value the combo was loaded with; the labels Save writes go back too.
        cmb_Itu.Text = X_Old_Cou(10)
        lbl_Itu.Text = X_Old_Cou(9)
        lbl_Itu_Def.Text = X_Old_Cou(10)

        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_C04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C04.Click

        txt_OM_Pref.BackColor = Color.White
        txt_OM_Pref.ReadOnly = True

        btn_M04.Visible = True
        btn_C04.Visible = False

        ' Slot 7 holds the OM_PREFIX value as it was loaded.
        txt_OM_Pref.Text = X_Old_Cou(7)

        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_C05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_C05.Click

        cmb_Cont_S.BackColor = Color.White
        cmb_Cont_S.Enabled = False

        btn_M05.Visible = True
        btn_C05.Visible = False

        ' Slot 4 holds the CONT_AT value as it was loaded.
        cmb_Cont_S.Text = X_Old_Cou(4)

        btn_Sav_M.Focus()

    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click

        X_Esci = True

        Me.Close()

    End Sub

    Private Sub btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Del.Click

        ' The deletion is marked only on screen; Save writes PREF_DEL from lbl_Dele, so nothing
        ' reaches the database until Save runs.
        X_Del_Und = True

        lbl_Dele.Text = "Y"

        btn_Del.Visible = False
        btn_Undel.Visible = True

        X_New_Cou(3) = "Y"

    End Sub

    Private Sub btn_Undel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Undel.Click

        ' Clearing the mark also takes effect only when Save writes lbl_Dele.
        X_Del_Und = False
        lbl_Dele.Text = "N"

        btn_Del.Visible = True
        btn_Undel.Visible = False

        X_New_Cou(3) = "N"

    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click

        ' Clear triggers the four cancel buttons, then sets the delete flag back to the loaded
        ' PREF_DEL.
        btn_C02.PerformClick()
        btn_C03.PerformClick()
        btn_C04.PerformClick()
        btn_C05.PerformClick()

        If X_Del_Und Then

            X_Del_Und = False
            lbl_Dele.Text = X_Old_Cou(3)

            btn_Del.Visible = True
            btn_Undel.Visible = False

        Else

            lbl_Dele.Text = X_Old_Cou(3)
            ' When no delete was pending, the button shown follows the loaded flag: "N" shows
            ' Delete, and any other value shows Undelete.
            btn_Del.Visible = (X_Old_Cou(3) = "N")
            btn_Undel.Visible = (X_Old_Cou(3) <> "N")

        End If

    End Sub

    Private Sub btn_Sav_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav_M.Click

        ' Conta_AT runs first so that the AT_NUM stored is a fresh count, placed in lbl_AT_n,
        ' which Crea_sSQL(1) reads; the UPDATE takes every field from the controls, whether or not
        ' its M button was pressed.
        Conta_AT()

        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        cmd.ExecuteNonQuery()
        con_D.Close()

    End Sub

    Private Sub btn_AT_n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AT_n.Click

        ' The label stays blank until the first tick of tim_Rit, which stops the timer and
        ' recounts.
        lbl_AT_n.Text = ""

        tim_Rit.Enabled = True


    End Sub

    Private Sub cmb_Cont_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Cont_S.KeyPress

        ' Each key typed in the combo is replaced by character code 0, so the value comes from
        ' picking a list item rather than from typing.
        e.KeyChar = UCase(e.KeyChar)
        Dim vKey As Short = Asc(e.KeyChar)
        vKey = 0

        e.KeyChar = Chr(vKey)

    End Sub

    Private Sub cmb_Cont_S_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Cont_S.SelectedIndexChanged

        Crea_sSQL(5)

        cmd = New SqlCeCommand(sSQL(5), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()

        End If

        Dim rea As SqlCeDataReader = cmd.ExecuteReader()
        While rea.Read()

            ' If several rows match, the description of the last one stays; if none match, the
            ' label keeps its previous text.
            lbl_Continent.Text = rea.Item("CONT_DESC").ToString()

        End While

        rea.Close()
        con_D.Close()

    End Sub

    Private Sub cmb_Zon_Cer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon_Cer.KeyPress

        ' Typed keys are swapped for character code 0, as in the continent combo.
        e.KeyChar = UCase(e.KeyChar)

        Dim vKey As Short = Asc(e.KeyChar)

        vKey = 0

        e.KeyChar = Chr(vKey)

    End Sub

    Private Sub cmb_Zon_Cer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Zon_Cer.SelectedIndexChanged

    End Sub

    Private Sub cmb_Itu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Itu.KeyPress

        ' Typed keys are swapped for character code 0 here as well.
        e.KeyChar = UCase(e.KeyChar)

        Dim vKey As Short = Asc(e.KeyChar)
        vKey = 0

        e.KeyChar = Chr(vKey)

    End Sub

    Private Sub cmb_Itu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Itu.SelectedIndexChanged


    End Sub

    Private Function Sql_Txt(ByVal X_Val As String) As String

        ' Doubles each single quote so the text can sit inside a quoted SQL literal: a'b becomes
        ' a''b.
        Return Replace(X_Val, "'", "''")

    End Function

    Private Sub Crea_sSQL(ByVal X_Sc As Integer)

        Dim X_Sql As Integer

        ' Each case writes only its own slot, and callers read back the same index; numbers go
        ' through CInt, so a non-numeric lbl_Prefix_M throws here, and text goes through Sql_Txt.
        Select Case X_Sc

            Case 0
                sSQL(0) = "SELECT * FROM COUNTRY " & _
                          "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 1
                sSQL(1) = "UPDATE COUNTRY SET "
                ' AT_NUM comes from lbl_AT_n, which Conta_AT fills just before; a prefix of "007"
                ' gives WHERE PREFIX = 7.
                sSQL(1) &= "AT_NUM = " & CInt(lbl_AT_n.Text) & ","
                sSQL(1) &= "PREF_DEL = '" & Sql_Txt(lbl_Dele.Text) & "',"
                sSQL(1) &= "CONT_AT = '" & Sql_Txt(cmb_Cont_S.Text) & "',"
                sSQL(1) &= "DESC_CON = '" & Sql_Txt(lbl_Continent.Text) & "',"
                sSQL(1) &= "ZONE_CQ = '" & Sql_Txt(lbl_Zone.Text) & "',"
                sSQL(1) &= "OM_PREFIX = '" & Sql_Txt(Trim(txt_OM_Pref.Text)) & "',"
                sSQL(1) &= "CQ_ZON_DEF = '" & Sql_Txt(lbl_Zon_Def.Text) & "',"
                sSQL(1) &= "ITU_ZONE = '" & Sql_Txt(lbl_Itu.Text) & "',"
                sSQL(1) &= "ITU_DEF = '" & Sql_Txt(lbl_Itu_Def.Text) & "' "

                sSQL(1) &= "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 2


            Case 3
                ' COUNT(*) returns one row even when nothing matches, so Conta_AT always gets a
                ' value, 0 at the least.
                sSQL(3) = "SELECT COUNT(*) AS X_Tot FROM DIR_GEN "
                sSQL(3) &= "WHERE AT_NOAT = 'A' "
                sSQL(3) &= "AND UNIT > 0 "
                sSQL(3) &= "AND ABIL_WD = 'Y' "
                sSQL(3) &= "AND ABIL_SOSPESA = 'N' "
                sSQL(3) &= "AND PREFIX = " & CInt(lbl_Prefix_M.Text)

            Case 4
                sSQL(4) = "SELECT * FROM AT_CONTINENT"

            Case 5
                sSQL(5) = "SELECT * FROM AT_CONTINENT WHERE CONT_SIG = '" & Sql_Txt(cmb_Cont_S.Text) & "'"

            Case 6
                sSQL(6) = "UPDATE COUNTRY SET "

                sSQL(6) &= "COUNTRY_NAME = '" & Sql_Txt(Trim(X_New_Cou(1))) & "',"
                sSQL(6) &= "AT_NUM = " & CInt(X_New_Cou(2)) & ","
                sSQL(6) &= "PREF_DEL = '" & Sql_Txt(Trim(X_New_Cou(3))) & "',"
                sSQL(6) &= "CONT_AT = '" & Sql_Txt(Trim(X_New_Cou(4))) & "',"
                sSQL(6) &= "DESC_CON = '" & Sql_Txt(Trim(X_New_Cou(5))) & "',"
                sSQL(6) &= "ZONE_CQ = '" & Sql_Txt(Trim(X_New_Cou(6))) & "',"
                sSQL(6) &= "OM_PREFIX = '" & Sql_Txt(Trim(X_New_Cou(7))) & "',"
                sSQL(6) &= "CQ_ZON_DEF = '" & Sql_Txt(Trim(X_New_Cou(8))) & "',"
                sSQL(6) &= "ITU_ZONE = '" & Sql_Txt(Trim(X_New_Cou(9))) & "',"
                sSQL(6) &= "ITU_DEF = '" & Sql_Txt(Trim(X_New_Cou(10))) & "' "

                sSQL(6) &= "WHERE PREFIX = " & CInt(lbl_Prefix_M.Text)


            Case 7

            Case 8

            Case 9

            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "

                ' The read filters only on NUM_FORM, so it sees rows of any CONTEST_TIPO.
                sSQL(10) &= "WHERE NUM_FORM = " & X_Form_Num

            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "

                sSQL(11) &= "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) &= "POS_Y = " & X_Pos_Form_Y & " "

                sSQL(11) &= "WHERE NUM_FORM = " & X_Form_Num & " "
                ' The write also requires CONTEST_TIPO = 3, so it changes only that row, and
                ' changes nothing if no such row exists.
                sSQL(11) &= "AND CONTEST_TIPO = 3"

            Case 12

            Case 13

        End Select

    End Sub

    Private Sub Legge_Pos()

        Crea_sSQL(10)

        cmd = New SqlCeCommand(sSQL(10), con_W)

        If con_W.State = ConnectionState.Closed Then

            con_W.Open()

        End If
        Dim rea1 As SqlCeDataReader = cmd.ExecuteReader()
        ' The last matching row wins; with no row the two fields keep their previous values, and
        ' the form still moves to them.
        While rea1.Read()

            X_Form_Pos_X = rea1.Item("POS_X").ToString()
            X_Form_Pos_Y = rea1.Item("POS_Y").ToString()

        End While

        rea1.Close()
        con_W.Close()

        ' Setting Location fires LocationChanged, which copies these values into X_Pos_Form_X/Y
        ' for the later save.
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

    Private Sub Conta_AT()

        Crea_sSQL(3)

        cmd = New SqlCeCommand(sSQL(3), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()

        End If

        Dim rea As SqlCeDataReader = cmd.ExecuteReader()
        While rea.Read()

            ' The same count goes to the label, to X_AT_Num (converted to Integer) and to slot 2
            ' of X_New_Cou.
            lbl_AT_n.Text = rea.Item("X_Tot").ToString()
            X_AT_Num = rea.Item("X_Tot").ToString()

            X_New_Cou(2) = rea.Item("X_Tot").ToString()

        End While

        rea.Close()
        con_D.Close()

    End Sub

    Private Sub Assegna_Stringhe()

        ' Str puts a leading space before a positive number, which Trim removes; each language
        ' adds its offset, so X_Lang_V 1 gives the key "String517".
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(516 + X_Lang_V)))
        lbl_Tit_Coun_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(516 + X_Lang_V)))
        lbl_Avvi_M.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(357 + X_Lang_V)))


    End Sub

    Private Sub Legge_dati()

        Crea_sSQL(0)

        cmd = New SqlCeCommand(sSQL(0), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()

        End If

        Dim rea As SqlCeDataReader = cmd.ExecuteReader()
        ' With no matching row the slots keep their previous contents, Nothing on first load; a
        ' NULL column becomes an empty string through ToString.
        While rea.Read()

            X_Old_Cou(1) = rea.Item("COUNTRY_NAME").ToString()
            X_Old_Cou(2) = rea.Item("AT_NUM").ToString()
            X_Old_Cou(3) = rea.Item("PREF_DEL").ToString()
            X_Old_Cou(4) = rea.Item("CONT_AT").ToString()
            X_Old_Cou(5) = rea.Item("DESC_CON").ToString()
            X_Old_Cou(6) = rea.Item("ZONE_CQ").ToString()
            X_Old_Cou(7) = rea.Item("OM_PREFIX").ToString()
            X_Old_Cou(8) = rea.Item("CQ_ZON_DEF").ToString()
            X_Old_Cou(9) = rea.Item("ITU_ZONE").ToString()
            X_Old_Cou(10) = rea.Item("ITU_DEF").ToString()


        End While

        rea.Close()
        con_D.Close()

    End Sub

    Private Sub Carica_Cmb()

        Dim i1, i2, i3 As Integer
        Dim X_Can As String

        cmb_Zon_Cer.Items.Clear()

        ' The zone lists are fixed at 1 to 40 for CQ and 1 to 75 for ITU; Trim removes the space
        ' that Str puts before each number.
        For i1 = 1 To 40

            cmb_Zon_Cer.Items.Add(Trim(Str(i1)))

        Next

        cmb_Itu.Items.Clear()

        For i2 = 1 To 75

            cmb_Itu.Items.Add(Trim(Str(i2)))

        Next

        Crea_sSQL(4)

        cmd = New SqlCeCommand(sSQL(4), con_D)

        If con_D.State = ConnectionState.Closed Then
            con_D.Open()

        End If

        ' cmb_Cont_S is not cleared first, so each call appends the signs again; Load calls this
        ' method once.
        Dim rea As SqlCeDataReader = cmd.ExecuteReader()
        While rea.Read()

            X_Can = rea.Item("CONT_SIG").ToString()
            cmb_Cont_S.Items.Add(X_Can)

        End While

        rea.Close()
        con_D.Close()

    End Sub

    Private Sub Assegna_Old()

        Dim i1 As Integer

        ' X_New_Cou starts as a copy of slots 1 to 10 of the loaded row.
        For i1 = 1 To 10

            X_New_Cou(i1) = X_Old_Cou(i1)

        Next

        lbl_Cou_Name.Text = X_Old_Cou(1)
        lbl_AT_n.Text = X_Old_Cou(2)
        lbl_Dele.Text = X_Old_Cou(3)
        cmb_Cont_S.Text = X_Old_Cou(4)
        lbl_Continent.Text = X_Old_Cou(5)
        lbl_Zone.Text = X_Old_Cou(6)
        txt_OM_Pref.Text = X_Old_Cou(7)
        lbl_Zon_Def.Text = X_Old_Cou(8)
        ' The combo and the default label both show slot 8, the same slot btn_C02 restores.
        cmb_Zon_Cer.Text = X_Old_Cou(8)
        lbl_Itu.Text = X_Old_Cou(9)
        lbl_Itu_Def.Text = X_Old_Cou(10)
        cmb_Itu.Text = X_Old_Cou(10)

        ' Only one of Delete and Undelete is made visible here: "N" shows Delete, and any other
        ' value shows Undelete.
        If X_Old_Cou(3) = "N" Then

            btn_Del.Visible = True

        Else

            btn_Undel.Visible = True

        End If

    End Sub


    Private Sub tim_Rit_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tim_Rit.Tick

        ' Switching the timer off on its first tick makes it fire once for each click of btn_AT_n.
        tim_Rit.Enabled = False

        Conta_AT()

    End Sub
End Class
