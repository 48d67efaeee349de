' Shows and adjusts the program's audio level. The form stores that level in the OPTION_PROG table
' of a local SQL Server CE file. On load, Carica_Value reads the stored level, then Sincro_Audio
' replays WM_APPCOMMAND messages to the form's own handle to match it. Each plus or minus click
' changes the displayed level by 2 at once. It then starts a one-shot timer, whose tick sends a
' single adjustment message and re-enables the button. Saving writes the displayed level back, and
' only the exit path can close the form.
Imports System.Runtime.InteropServices
Public Class frm_Volume
    Const WM_APPCOMMAND As UInteger = &H319
    Const APPCOMMAND_VOLUME_UP As UInteger = 10
    Const APPCOMMAND_VOLUME_DOWN As UInteger = 9
    Const APPCOMMAND_VOLUME_MUTE As UInteger = 8

    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInteger, _
        ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function


    ''' <summary>
    ''' Shared by Carica_Value and btn_Sav_Click, which each open it only if closed and close it
    ''' after use; disposed in FormClosed.
    ''' </summary>
    Dim X_Con_D As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Closing gate: FormClosing cancels every close until btn_Uscit_Click sets this to True.
    ''' </summary>
    Dim X_Esci As Boolean
    Dim X_Pos_Form_X, X_Pos_Form_Y, X_Form_Pos_X, X_Form_Pos_Y As Integer
    Dim X_Form_Num As Integer = 30
    ''' <summary>
    ''' X_Vol_Old is the level last read from the database; X_Vol_New is the level shown in lbl_Vol
    ''' and written on save.
    ''' </summary>
    Dim X_Vol_New, X_Vol_Old As Integer
    Dim X_Value_Rif As Integer = 0
    Dim cmd As SqlServerCe.SqlCeCommand
    Dim X_Stop_Audio As String

    Private Sub frm_Volume_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The connection is disposed here, so nothing on this form may touch the database after
        ' closing.
        X_Con_D.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frm_Volume_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closes from the title bar or Alt+F4 are refused; only btn_Uscit_Click (also reached
        ' through F2 and saving) sets the flag first.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Volume_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim keyCode As System.Windows.Forms.Keys = e.KeyCode

        If keyCode = (e.Control And Keys.F1) Then
            ' X_Lang_V selects the help page; 0 gives the first page name, any other value the
            ' second.
            If X_Lang_V = 0 Then
                Apre_CHM("Introduzione.htm", Me)
            Else
                Apre_CHM("Introduction.htm", Me)
            End If
            Exit Sub
        End If

        If keyCode = Keys.F1 Then
            If X_Lang_V = 0 Then
                Apre_CHM("VolumeAudio.htm", Me)
            Else
                Apre_CHM("AudioLevel.htm", Me)
            End If
            Exit Sub
        End If

        If keyCode = Keys.F2 Then
            ' Goes through the exit button handler so the closing gate is set before Close runs.
            Call btn_Uscit_Click(sender, e)
            Exit Sub
        End If

        If keyCode = Keys.F3 Then
            Exit Sub
        End If

        If keyCode = Keys.F4 Then
            Exit Sub
        End If

        If keyCode = Keys.F5 Then
            Exit Sub
        End If

        If keyCode = Keys.F6 Then
            Exit Sub
        End If

        If keyCode = Keys.F7 Then
            Exit Sub
        End If

        If keyCode = Keys.F8 Then
            Exit Sub
        End If

        If keyCode = Keys.F9 Then
            Exit Sub
        End If

        If keyCode = Keys.F10 Then
            Exit Sub
        End If

        If keyCode = Keys.F11 Then
            Exit Sub
        End If

        If keyCode = Keys.F12 Then
            Exit Sub
        End If

        If keyCode = Keys.Escape Then
            Exit Sub
        End If

        If keyCode = (e.Control And e.Shift And Keys.M) Then
            Exit Sub
        End If


        If keyCode = (e.Control And e.Shift And Keys.Up) Then
            ' Checking Enabled keeps the key from stacking a second step while the previous timer
            ' step is still pending.
            If btn_Aumen.Enabled Then Call btn_Aumen_Click(sender, e)
            Exit Sub
        End If

        If keyCode = (e.Control And e.Shift And Keys.Down) Then
            If btn_Meno.Enabled Then Call btn_Meno_Click(sender, e)
            Exit Sub
        End If

    End Sub

    Private Sub frm_Volume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' X_Agg_Pos_X and X_Agg_Pos_Y are defined outside this class.
        Me.Location = New Point(X_Agg_Pos_X, X_Agg_Pos_Y)

        Call Assegna_Stringhe()
        ' Carica_Value must run before Sincro_Audio, which reads X_Vol_Old, and before the label,
        ' which shows X_Vol_New.
        Call Carica_Value()
        Call Sincro_Audio()

        lbl_Vol.Text = Trim(Str(X_Vol_New))
        btn_Stop_A.Focus()
    End Sub

    Private Sub frm_Volume_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub frm_Volume_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If X_Gradient = True Then
            ' Fills from yellow at the top to red at the bottom, using the current height.
            Using colors As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.Yellow, Color.Red)
                e.Graphics.FillRectangle(colors, 0, 0, Me.Width, Me.Height)
            End Using
        End If
    End Sub

    Private Sub frm_Volume_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Repaints so the gradient is rebuilt at the new size.
        Me.Invalidate()
    End Sub

    Private Sub btn_Uscit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub

    Public Sub btn_Sav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sav.Click
        Dim S_Str As String
        ' No WHERE clause, so VAL_AUDIO is set on every row of OPTION_PROG.
        S_Str = "UPDATE OPTION_PROG SET VAL_AUDIO = @VAL_AUDIO"
        cmd = New SqlServerCe.SqlCeCommand(S_Str, X_Con_D)
        cmd.Parameters.AddWithValue("@VAL_AUDIO", X_Vol_New)
        If X_Con_D.State = ConnectionState.Closed Then
            X_Con_D.Open()
        End If
        cmd.ExecuteNonQuery()
        X_Con_D.Close()
        ' Reloads so X_Vol_Old, X_Vol_New and X_Value_Rif all match the saved value before the
        ' form closes.
        Call Carica_Value()
        btn_Sav.Enabled = False
        Call btn_Uscit_Click(sender, e)
    End Sub

    Public Sub btn_Aumen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Aumen.Click
        ' The bound is checked before the step, so from 98 one more click reaches 100 and further
        ' clicks do nothing.
        If X_Vol_New >= 100 Then
            Exit Sub
        End If

        ' Stays disabled until tim_Rit_P ticks, so each click sends exactly one adjustment
        ' message.
        btn_Aumen.Enabled = False

        btn_Sav.Enabled = True

        X_Value_Rif = X_Value_Rif + 2

        X_Vol_New = X_Vol_New + 2

        lbl_Vol.Text = Trim(Str(X_Vol_New))
        ' Lets the label repaint now, before the timer's message is sent.
        System.Windows.Forms.Application.DoEvents()

        btn_Sav.Enabled = True
        tim_Rit_P.Enabled = True

    End Sub

    Public Sub btn_Meno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Meno.Click
        ' Same pattern as the up button: 2 reaches 0, then clicks stop.
        If X_Vol_New <= 0 Then
            Exit Sub
        End If

        btn_Meno.Enabled = False

        btn_Sav.Enabled = True

        X_Value_Rif = X_Value_Rif - 2

        X_Vol_New = X_Vol_New - 2

        lbl_Vol.Text = Trim(Str(X_Vol_New))
        System.Windows.Forms.Application.DoEvents()

        btn_Sav.Enabled = True
        tim_Rit_M.Enabled = True

    End Sub

    Public Sub btn_Stop_A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Stop_A.Click
        ' Sends a fixed pair of message parameters to this form's own handle; the stored level is
        ' not changed.
        SendMessage(Me.Handle, WM_APPCOMMAND, 2100912, 524288)
    End Sub

    Private Sub Assegna_Stringhe()
        ' Resource keys are "String" plus base number plus X_Lang_V, e.g. X_Lang_V = 1 gives
        ' "String594" here.
        lbl_Tit_Vol.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(593 + X_Lang_V)))
        Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(592 + X_Lang_V)))

        btn_Meno.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(590 + X_Lang_V)))
        btn_Aumen.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(591 + X_Lang_V)))
        btn_Sav.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))
        btn_Uscit.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(28 + X_Lang_V)))
    End Sub

    Public Sub Sincro_Audio()
        ' The first loop runs for I = 100, 98, …, 0, which is 51 sends of the message that
        ' Regola_Audio(2) sends.
        Dim I As Integer = 100
        Do
            SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 589824)
            I -= 2
        Loop While I >= 0
        ' Sends one Regola_Audio(1) message per 2 units of stored level, e.g. X_Vol_Old = 30 gives
        ' I = 1, 3, …, 29, which is 15 sends.
        For I = 1 To X_Vol_Old Step 2
            SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 655360)
        Next
    End Sub

    Private Sub Regola_Audio(ByVal X_Va As Integer)
        ' Any value other than 1 or 2 sends nothing.
        Select Case X_Va
            Case 1 ' Aumenta
                SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 655360)
            Case 2 ' Diminuisce
                SendMessage(Me.Handle, WM_APPCOMMAND, 197266, 589824)
        End Select
    End Sub

    Public Sub Carica_Value()
        Dim S_Str As String = "SELECT * FROM OPTION_PROG "
        Dim soundf As String = ""

        cmd = New SqlServerCe.SqlCeCommand(S_Str, X_Con_D)
        If X_Con_D.State = ConnectionState.Closed Then
            X_Con_D.Open()
        End If
        Try
            Using rdr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader()
                ' Every row is read and the last one wins; on an empty table X_Vol_Old keeps its
                ' previous value and soundf stays "", giving False.
                While rdr.Read()
                    ' CInt throws on a non-numeric value; the Finally block still closes the
                    ' connection.
                    Me.X_Vol_Old = CInt(rdr("VAL_AUDIO").ToString)
                    soundf = rdr("PREF_SOUND").ToString
                End While
            End Using

            If soundf = "Y" Then
                X_Stato_Vol = True
            Else
                X_Stato_Vol = False
            End If

            ' Both the running reference and the displayed level restart from the stored value,
            ' which discards any unsaved steps.
            X_Value_Rif = X_Vol_Old
            X_Vol_New = X_Vol_Old
        Finally
            X_Con_D.Close()
        End Try
    End Sub

    Private Sub tim_Rit_P_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Rit_P.Tick
        ' One-shot: the timer disables itself after sending one step and hands the button back.
        Call Regola_Audio(1)
        tim_Rit_P.Enabled = False
        btn_Aumen.Enabled = True
        btn_Aumen.Focus()
    End Sub

    Private Sub tim_Rit_M_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Rit_M.Tick
        Call Regola_Audio(2)
        tim_Rit_M.Enabled = False
        btn_Meno.Enabled = True
        btn_Meno.Focus()
    End Sub
End Class
