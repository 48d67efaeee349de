' Shows a manual software-update window. On load it places itself at a shared position and fills
' its title, label, message box and close button with language-specific resource strings, plus the
' running version number. The download button checks connectivity and then either reports that no
' connection is available or opens the software address through the shell. Closing is gated by the
' X_Esci flag, so the form closes only through btn_Chiudi_Click, which F2 also reaches.
Option Explicit On

Imports System.Resources
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data

Public Class frm_Agg_Soft_Man

    Private con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Private con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Set to True only in btn_Chiudi_Click; while it is False, the FormClosing handler cancels
    ''' every close request.
    ''' </summary>
    Private X_Esci As Boolean
    Private X_Pos_X, X_Pos_Y As Integer
    Private X_Form_Pos_X, X_Form_Pos_Y As Integer
    Private X_Pos_Form_X, X_Pos_Form_Y As Integer
    Private X_Form_Num As Integer = 3

    Private Sub frm_Agg_Soft_Man_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs only after a permitted close, and releases both database connections and the form
        ' itself.
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Agg_Soft_Man_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Rejects closes from the title-bar button or Alt+F4 unless X_Esci was set first.
        If Not X_Esci Then
            e.Cancel = True
        End If
    End Sub


    Private Sub frm_Agg_Soft_Man_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Is = (Keys.F1 And e.Control)
                ' Language value 0 selects the first topic name, and any other value selects the
                ' second.
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            Case Is = (Keys.F1)
                If X_Lang_V = 0 Then
                    Apre_CHM("SoftwareManuale.htm", Me)
                Else
                    Apre_CHM("ManualSoftwareUpdate.htm", Me)
                End If

            Case Is = (Keys.F2)
                ' F2 goes through the close-button handler, so X_Esci is set before Close and the
                ' close is not cancelled.
                btn_Chiudi_Click(sender, e)

            Case Is = (Keys.F3)
            Case Is = (Keys.F4)
            Case Is = (Keys.F5)
            Case Is = (Keys.F6)
            Case Is = (Keys.F7)
            Case Is = (Keys.F8)
            Case Is = (Keys.F9)
            Case Is = (Keys.F10)
            Case Is = (Keys.F11)
            Case Is = (Keys.F12)
            Case Is = (Keys.Escape)
            Case Is = (e.Alt And e.Shift And Keys.D)
        End Select
    End Sub


    Private Sub frm_Agg_Soft_Man_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The position comes from shared X_Agg_Pos_X/Y, and all texts are assigned before the form
        ' is first shown.
        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)
        Assegna_Stringhe()
    End Sub

    Private Sub frm_Agg_Soft_Man_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
    End Sub

    Private Sub frm_Agg_Soft_Man_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Fills the form with a vertical gradient, yellow at the top shading to red at Me.Height,
        ' and disposes the brush right after use.
        If X_Gradient Then
            Dim color1 As New System.Drawing.Color
            Dim color2 As New System.Drawing.Color
            color1 = Drawing.Color.Yellow
            color2 = Drawing.Color.Red
            Dim brush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), color1, color2)
            e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
            brush.Dispose()
        End If
    End Sub

    Private Sub frm_Agg_Soft_Man_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Forces a repaint so the gradient is redrawn to the new height instead of leaving stale
        ' bands.
        Me.Invalidate()
    End Sub


    Private Sub btn_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btn_Download.Enabled = False
        X_Manual = True
        Process.Start(Application.StartupPath & "\" & "Agg_Soft_Gen")
        btn_Chiudi_Click(sender, e)
    End Sub

    Private Sub btn_Chiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Chiudi.Click
        X_Esci = True
        Me.Close()
    End Sub


    Private Sub Assegna_Stringhe()
        ' Each key is "String" plus a base index offset by X_Lang_V. Str adds a leading space for
        ' non-negative numbers, so Trim is needed. For example, with X_Lang_V = 1, 528 + 1 gives "
        ' 529", and the key becomes "String529".
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(528 + X_Lang_V)))
        lbl_Agg_Tit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(254 + X_Lang_V)))

        rtb_Msg.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(255 + X_Lang_V))) & vbLf
        rtb_Msg.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(584 + X_Lang_V))) & vbLf)
        rtb_Msg.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(585 + X_Lang_V))) & vbLf)
        ' The version is written as Major.Minor.MinorRevision.Build, in that order.
        rtb_Msg.AppendText(My.Application.Info.Version.Major & "." & _
                                My.Application.Info.Version.Minor & "." & _
                                My.Application.Info.Version.MinorRevision & "." & _
                                My.Application.Info.Version.Build & vbLf)
        rtb_Msg.AppendText(My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(582 + X_Lang_V))) & vbLf)
        btn_Chiudi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))

        ' Centring applies to the selection that exists when Allinea runs, so it is called after
        ' all text is in place.
        Allinea()
    End Sub

    Private Sub Allinea()
        rtb_Msg.SelectAll()
        rtb_Msg.SelectionAlignment = HorizontalAlignment.Center
        rtb_Msg.ScrollToCaret()
    End Sub

    Private Sub btn_Download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download.Click
        Dim Msg_Aggiorna As String = ""

        ' X_Internet is read immediately after Internet_Test runs.
        Internet_Test()

        If X_Internet = False Then
            ' When offline, the message box shows two resource strings joined by a line feed, and
            ' the handler returns without opening anything.
            Msg_Aggiorna = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(474 + X_Lang_V))) & vbLf
            Msg_Aggiorna &= My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(252 + X_Lang_V)))
            rtb_Msg.Text = Msg_Aggiorna
            Exit Sub
        End If
        ' Process.Start with an address lets the shell open it in its default handler.
        ' Msg_Aggiorna is still empty at this point, so the next assignment clears the message
        ' box.
        Process.Start(X_Web_Addr(3)) 'SOFTWARE

        rtb_Msg.Text = Msg_Aggiorna

    End Sub

    Private Sub btn_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Help.Click
        ' Uses the same topic choice as plain F1 in the key handler.
        If X_Lang_V = 0 Then
            Apre_CHM("SoftwareManuale.htm", Me)
        Else
            Apre_CHM("ManualSoftwareUpdate.htm", Me)
        End If
    End Sub


End Class
