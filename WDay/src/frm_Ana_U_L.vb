' Shows a read-only card for one callsign, looked up in the DIR_GEN table of the Db_Gen database,
' and keeps the window position in the POS_FORM table of the Wd database. On load, the captions
' are filled first. Then the callsign is chosen, either from X_first_Call or from the part of
' X_Call_Use after its first slash, and the record is read. Last, the saved position is applied.
' Moving the form updates the position fields. Closing is refused until the exit button sets
' X_Esci, and FormClosed then writes the position back before the connections are disposed.
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D

Public Class frm_Ana_U_L
    ''' <summary>
    ''' con_W holds form positions; con_D holds the callsign directory. Each is opened on demand and
    ''' closed again after every query.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")

    Dim X_Esci As Boolean
    Dim X_Pos_X As Integer
    Dim X_Pos_Y As Integer

    Dim X_Form_Pos_X As Integer
    Dim X_Form_Pos_Y As Integer
    Dim X_Pos_Form_X As Integer
    Dim X_Pos_Form_Y As Integer
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by both the read and the update of the position.
    ''' </summary>
    Dim X_Form_Num As Integer = 4

    Dim sSQL(11) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Callsign actually looked up in DIR_GEN. It can differ from X_Call_Use when that value
    ''' carries a prefix before a slash.
    ''' </summary>
    Dim X_Ric_Call As String

    Private Sub frm_Ana_U_L_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs before the connections are disposed, because Salva_Pos still needs con_W.
        Call Salva_Pos()

        con_D.Dispose()
        con_W.Dispose()

        Me.Dispose()
    End Sub

    Private Sub frm_Ana_U_L_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only btn_Usit_03 (directly or through F2) sets X_Esci, so any other close request is
        ' cancelled.
        If X_Esci = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub frm_Ana_U_L_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Call Apre_CHM("Introduzione.htm", Me)
                Else
                    Call Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.H : Exit Sub
            ' F1 opens the help topic in the language chosen by X_Lang_V, and F2 behaves like the
            ' exit button.
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Call Apre_CHM("CallLoginUso.htm", Me)
                Else
                    Call Apre_CHM("CallLoginUse.htm", Me)
                End If
            Case Keys.F2
                Call btn_Usit_03_Click(sender, e)

        End Select

    End Sub

    Private Sub frm_Ana_U_L_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim X_Len_Ric As Integer
        Dim X_Pos_Slash As Integer

        ' Sets the window title and fixed captions before the record is read.
        Call Assegna_Stringhe()
        If X_Anag = 1 Then
            X_Ric_Call = X_first_Call
            Call Assegna_Dati()
        Else
            ' Keeps only what follows the first slash. For example, with "XX/YYY", InStr returns 3
            ' (1-based), the length is 6 - 3 = 3, and the 0-based Substring(3, 3) yields "YYY".
            ' Any later slashes stay in the result.
            If InStr(X_Call_Use, "/") <> 0 Then
                X_Pos_Slash = InStr(1, X_Call_Use, "/", vbTextCompare)
                X_Len_Ric = (Trim(Len(X_Call_Use)) - X_Pos_Slash)

                X_Ric_Call = X_Call_Use.Substring(X_Pos_Slash, X_Len_Ric)
            Else
                X_Ric_Call = X_Call_Use
            End If

            Call Assegna_Dati()
        End If

        ' Setting Location here raises LocationChanged, which copies the restored position into
        ' the fields that Salva_Pos later writes.
        Call Legge_Pos()

    End Sub

    Private Sub frm_Ana_U_L_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y

        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y

        ' Also publishes the current position to the shared X_Agg_Pos_X/Y values outside this
        ' form.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Ana_U_L_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim L1 As LinearGradientBrush

        Dim L2 As LinearGradientBrush

        ' The vertical gradient is drawn only when X_Gradient is set. Its bottom colour
        ' distinguishes the logged-in owner (green) from another station (cyan).
        If X_Gradient Then
            If X_Anag = 1 Then
                L1 = New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Green)

                e.Graphics.FillRectangle(L1, 0, 0, Me.Width, Me.Height)
                L1.Dispose()
            Else
                L2 = New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Cyan)

                e.Graphics.FillRectangle(L2, 0, 0, Me.Width, Me.Height)
                L2.Dispose()
            End If
        End If

    End Sub

    Private Sub frm_Ana_U_L_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The gradient spans the form height, so a resize must repaint the whole surface.
        Me.Invalidate()
    End Sub

    Private Sub btn_Usit_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Usit_03.Click
        X_Esci = True
        Me.Close()
    End Sub

#Region "Stored Procedures"

    Private Sub Crea_Ssql(ByVal X_Sc As Integer)
        ' Cases 1 to 3 build nothing. Cases 10 and 11 embed the integer position and form number
        ' directly in the text, while case 0 takes the callsign as a parameter.
        Select Case X_Sc
            Case 0
                sSQL(0) = "SELECT * FROM DIR_GEN WHERE CALL = @CALL "
            Case 1
            Case 2
            Case 3
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                ' The update is limited to CONTEST_TIPO = 3 rows, whereas Legge_Pos reads any row
                ' with this NUM_FORM. If no such row exists, nothing is saved.
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
        End Select
    End Sub

#End Region

#Region "Stored Procedures"
#Region "Aggiornamento Dati"

    Private Sub Assegna_Dati()
        Call Crea_Ssql(0)

        cmd = New SqlCeCommand(sSQL(0), con_D)
        ' A Nothing callsign is sent as an empty string, so the parameter always has a value.
        cmd.Parameters.AddWithValue("@CALL", If(X_Ric_Call, ""))
        Dim dr As SqlCeDataReader = Nothing

        Try
            If con_D.State = ConnectionState.Closed Then con_D.Open()

            dr = cmd.ExecuteReader
            ' Every returned row overwrites the labels, so the last row wins. With no match, the
            ' labels keep their designer text.
            While dr.Read()
                lbl_Call_M1.Text = dr("CALL").ToString()
                lbl_Oper.Text = dr("OPER").ToString()
                lbl_Gen.Text = dr("M_F").ToString()
                lbl_Pv_r.Text = dr("PROV_RES_SIG").ToString()
                lbl_Re_Re.Text = dr("REG_RES_SIG").ToString()
                lbl_Cap_R.Text = dr("CAP_RES").ToString()
                lbl_Countr_Re.Text = dr("COUNTRY_RES").ToString()
                lbl_coun_Rt.Text = dr("COUNTRY_RTX_WD").ToString()
                lbl_Pv_T.Text = dr("PROV_RTX_SIG_WD").ToString()
                lbl_Re_Tx.Text = dr("REG_RTX_SIG_WD").ToString()
                lbl_Cap_T.Text = dr("CAP_RTX_WD").ToString()
                lbl_Naz_M.Text = dr("ABIL_NAZ").ToString()
                lbl_Ita_M.Text = dr("ABIL_ITA").ToString()
                lbl_Wd_M.Text = dr("ABIL_WD").ToString()
                lbl_Aw_M.Text = dr("ABIL_AWC").ToString()
                lbl_As_M.Text = dr("ABIL_SOSPESA").ToString()
                lbl_I_Est.Text = dr("ITA_ESTERO").ToString()
                lbl_Cqz.Text = dr("CQ_ZONE").ToString()
                lbl_Itu.Text = dr("ITU_ZON").ToString()
                lbl_Sig_Con_I.Text = dr("AT_CONT").ToString()
                lbl_Desc_Con_I.Text = dr("CONT_DESC").ToString()
                lbl_Ema_1.Text = dr("E_MAIL_1").ToString()
                lbl_Ema_2.Text = dr("E_MAIL_2").ToString()
                lbl_Onor.Text = dr("STAZ_ONOR").ToString()
                lbl_Year.Text = dr("ANNO_VAL").ToString()
                lbl_Anz.Text = dr("YEAR_OLD").ToString()
                lbl_Id.Text = dr("ID_DIR").ToString()

            End While

        Finally
            ' Runs even if opening or reading fails, so the reader and command are released and
            ' con_D is closed.
            If dr IsNot Nothing Then dr.Dispose()
            cmd.Dispose()
            con_D.Close()
        End Try
    End Sub

    Private Sub Assegna_Stringhe()

        ' Each caption is a numbered resource string "String" & n. X_Lang_V is added to the base
        ' number to select the language variant.
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(181 + X_Lang_V)))

        If X_Anag = 1 Then
            lbl_Tit_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(296 + X_Lang_V))) 'Titolare Log
        Else
            ' For another station the title shows the full X_Call_Use, prefix included, not the
            ' trimmed X_Ric_Call.
            lbl_Tit_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(375 + X_Lang_V))) & " " & X_Call_Use ' Intestatario
        End If

        lbl_Call.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(98 + X_Lang_V))) 'Call
        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V))) 'Operatore
        lbl_Abi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(338 + X_Lang_V))) 'Abilitazioni Emissione
        lbl_Cr2.Text = "Country " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(317 + X_Lang_V))) 'Residenza
        lbl_Tit_Na.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(508 + X_Lang_V))) ' Anni
    End Sub

#End Region
#Region "Gestione Posizioni"

    Private Sub Legge_Pos()
        Call Crea_Ssql(10)

        cmd = New SqlCeCommand(sSQL(10), con_W)
        Dim dr As SqlCeDataReader

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        dr = cmd.ExecuteReader
        ' The string columns are converted implicitly to Integer. If no row matches, the fields
        ' keep their current values and the form is placed there.
        While dr.Read()
            X_Form_Pos_X = dr("POS_X").ToString()
            X_Form_Pos_Y = dr("POS_Y").ToString()
        End While

        dr.Close()
        cmd.Dispose()
        con_W.Close()

        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)

    End Sub

    Private Sub Salva_Pos()
        Call Crea_Ssql(11)

        cmd = New SqlCeCommand(sSQL(11), con_W)

        If con_W.State = ConnectionState.Closed Then con_W.Open()

        ' Uses X_Pos_Form_X/Y, which LocationChanged keeps current, so the saved point is where
        ' the form was last moved.
        cmd.ExecuteNonQuery()

        con_W.Close()

    End Sub

#End Region
#End Region

End Class
