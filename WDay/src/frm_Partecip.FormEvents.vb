' Runs the participant form's lifecycle. On load it restores the saved window position from con_W,
' fills the data either from query 0 or through the find handler, and shows the update number read
' from con_D. Every move records the position, and on close that position is written back to con_W
' before both connections are disposed. Closing is refused unless X_Esci is set, and key shortcuts
' open help pages or trigger the exit, find and clear buttons.
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D

Partial Public Class frm_Partecip
    Inherits System.Windows.Forms.Form

    Private Sub frm_Partecip_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Salva_Pos uses con_W, so it has to run before the connection is disposed.
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Partecip_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With X_Esci False the window's close box does nothing, and only code that sets X_Esci
        ' first can let the form close.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Partecip_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' If Control is held, True (-1) And Keys.F1 equals Keys.F1, so this case matches
            ' first. Otherwise the value is 0 and plain F1 falls through to the next case.
            Case e.Control And Keys.F1
                ' X_Lang_V 0 picks the first page name, and any other value picks the second.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If
            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("ElencoPartecipanti.htm", Me)
                Else
                    Apre_CHM("ListofParticipants.htm", Me)
                End If
            Case Keys.F2
                btn_Exi_Click(sender, e)
            Case Keys.F9
                btn_Find_P_Click(sender, e)
            Case Keys.Escape
                btn_Cle_Click(sender, e)
        End Select
    End Sub

    Private Sub frm_Partecip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y

        Legge_Pos()

        Assegna_Stringhe()

        ' Query 0 is saved in X_sSQL(0) before Show_Data runs. Otherwise the find handler loads
        ' the data.
        If X_Country_Vis = False Then
            Crea_sSQL(0)
            X_sSQL(0) = sSQL(0)
            Show_Data()
        Else
            btn_Find_P_Click(sender, e)
        End If

        Legge_Aggior()
        Me.txt_Pref.Focus()
    End Sub

    Private Sub frm_Partecip_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        Me.X_Pos_Form_X = Me.Location.X
        Me.X_Pos_Form_Y = Me.Location.Y
        Me.X_Form_Pos_X = Me.X_Pos_Form_X
        Me.X_Form_Pos_Y = Me.X_Pos_Form_Y
        ' The same coordinates also go into X_Agg_Pos_X/Y.
        X_Agg_Pos_X = Me.Location.X
        X_Agg_Pos_Y = Me.Location.Y
    End Sub

    Private Sub frm_Partecip_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim X_Col_Top As Color = Color.Yellow
        Dim X_Col_Bottom As Color = Color.Green
        Dim X_Gr As LinearGradientBrush

        If X_Gradient = True Then
            ' The end point takes Me.Height as its y value, so the gradient runs yellow to green
            ' downwards over Height pixels and reaches full green at the bottom edge.
            X_Gr = New LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), X_Col_Top, X_Col_Bottom)
            e.Graphics.FillRectangle(X_Gr, 0, 0, Me.Width, Me.Height)
            X_Gr.Dispose()
        End If

    End Sub

    Private Sub frm_Partecip_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' This forces a repaint, so the gradient is redrawn to the new Height.
        Me.Invalidate()
    End Sub

    Private Sub Legge_Pos()
        Dim dtrP As SqlCeDataReader

        Crea_sSQL(10)

        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then
            con_W.Open()
        End If
        dtrP = cmd.ExecuteReader

        ' If several rows come back, the last one wins. If no row comes back, X_Form_Pos_X/Y keep
        ' their earlier values.
        While dtrP.Read = True
            X_Form_Pos_X = dtrP.Item("POS_X").ToString
            X_Form_Pos_Y = dtrP.Item("POS_Y").ToString
        End While
        con_W.Close()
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

    Private Sub Legge_Aggior()
        Dim dtrA As SqlCeDataReader
        ' Str puts a leading space before positive numbers, and Trim removes it. For example,
        ' X_Lang_V 1 gives the key "String13".
        Dim sR As String = My.Resources.ResourceManager.GetString("String" & Trim(Str(12 + X_Lang_V)))
        Dim G_Agg_N As String = ""
        Dim G_Agg_L As String = ""
        Dim G_Agg_A As String = ""

        Crea_sSQL(12)

        cmd = New SqlCeCommand(sSQL(12), con_D)
        If con_D.State = ConnectionState.Closed Then
            con_D.Open()
        End If
        dtrA = cmd.ExecuteReader
        While dtrA.Read = True
            G_Agg_N = dtrA.Item("AGG_NUM_D").ToString
            G_Agg_L = dtrA.Item("AGG_NUM_L").ToString
            G_Agg_A = dtrA.Item("AGG_YEAR").ToString
        End While
        con_D.Close()
        ' If query 12 returns no row, the three parts stay empty and the text ends in "..".
        tst_Agg.Text = sR & " " & G_Agg_N & "." & G_Agg_L & "." & G_Agg_A
    End Sub

End Class
