Public Class frm_Info_Pc
    Dim X_Form_Num As Integer = 17 '-- Numero di Form ( Unico )
    ''' <summary>
    ''' Set to True only by btn_Close_Click; until then FormClosing cancels every close request, so
    ''' the window's own close box is ignored.
    ''' </summary>
    Dim X_esci As Boolean
    ''' <summary>
    ''' Holds labels indexed 0 to 7; Assegna_Stringhe fills only slots 3 to 7, and Scrive_Dati reads
    ''' only those.
    ''' </summary>
    Dim X_Dat(7) As String


    ''' <summary>
    ''' Runs only after FormClosing let the close go through, so the form is disposed once the user
    ''' has exited through btn_Close_Click.
    ''' </summary>
    Private Sub frm_Info_Pc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub frm_Info_Pc_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If X_esci = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' F1 opens the help page in the current language, chosen by X_Lang_V (0 gives the Italian
    ''' page). F2 closes the form the same way the Close button does.
    ''' </summary>
    Private Sub frm_Info_Pc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case e.Control And Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            Case Keys.F1
                If X_Lang_V = 0 Then
                    Apre_CHM("Introduzione.htm", Me)
                Else
                    Apre_CHM("Introduction.htm", Me)
                End If

            Case Keys.F2
                btn_Close_Click(sender, e)
                Exit Sub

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

            Case Keys.F10
                Exit Sub

            Case Keys.F11
                Exit Sub

            Case Keys.F12
                Exit Sub

            Case Keys.Escape
                Exit Sub

            Case e.Alt And e.Shift And Keys.D


            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Assegna_Stringhe must run before Scrive_Dati, because the report uses the labels it loads
    ''' into X_Dat. KeyPreview lets the form's KeyDown handler see keys pressed while the text box
    ''' has focus.
    ''' </summary>
    Private Sub frm_Info_Pc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Assegna_Stringhe()
        Scrive_Dati()
        Me.ResizeRedraw = True
        Me.KeyPreview = True
    End Sub

    Private Sub frm_Info_Pc_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub

    Private Sub frm_Info_Pc_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '-- Colla le Gradient Brushes ----------------------------------------------------------------------
        If X_Gradient = True Then
            Dim X_Col1 As Color = Color.Yellow
            Dim X_Col2 As Color = Color.Lime
            ' x Gradient brush
            Dim X_Brush As System.Drawing.Drawing2D.LinearGradientBrush

            ' The brush runs vertically from yellow at the top to lime at the bottom and spans the
            ' current height. It is rebuilt on every paint, so the fill always matches the form's
            ' current size.
            X_Brush = New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), X_Col1, X_Col2)
            e.Graphics.FillRectangle(X_Brush, 0, 0, Me.Width, Me.Height)
            X_Brush.Dispose()

        End If
    End Sub

    Private Sub frm_Info_Pc_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Forces a repaint so the gradient is stretched again to the new size.
        Me.Invalidate()
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        X_esci = True
        Me.Close()
    End Sub

    Private Sub Assegna_Stringhe()

        Me.Text = "Pc Info"
        ' The resource name is "String" plus an offset shifted by X_Lang_V, for example 342 + 0
        ' gives "String342". Trim removes the leading space that Str puts before positive numbers.
        Me.btn_Close.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(28 + X_Lang_V)))
        X_Dat(7) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(342 + X_Lang_V)))
        X_Dat(6) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(343 + X_Lang_V)))
        X_Dat(5) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(344 + X_Lang_V)))
        X_Dat(4) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(345 + X_Lang_V)))
        X_Dat(3) = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(346 + X_Lang_V)))

    End Sub

    Private Sub Scrive_Dati()
        ' Builds one "label = value" line per item, ending each line with vbCr. Values come from
        ' environment variables and My.Computer, and the labels are the strings held in X_Dat.
        rtb_Info.Text = "Cpu N. = "
        rtb_Info.AppendText(Environ("NUMBER_OF_PROCESSORS") & vbCr)
        rtb_Info.AppendText(X_Dat(4) & " = ")
        rtb_Info.AppendText(Environ("PROCESSOR_ARCHITECTURE") & vbCr)
        rtb_Info.AppendText("Cpu " & X_Dat(3) & " = ")
        rtb_Info.AppendText(Environ("PROCESSOR_IDENTIFIER") & vbCr)
        rtb_Info.AppendText(X_Dat(5) & " = ")
        rtb_Info.AppendText(My.Computer.Info.OSFullName & " ")
        ' Adds the OS bitness, because OSFullName does not state it.
        If System.Environment.Is64BitOperatingSystem = True Then
            rtb_Info.AppendText("64 bit" & vbCr)
        Else
            rtb_Info.AppendText("32 bit" & vbCr)
        End If

        rtb_Info.AppendText(X_Dat(6) & " = " & My.Computer.Name & vbCr)
        rtb_Info.AppendText(X_Dat(7) & " = ")
        rtb_Info.AppendText(Environ("UserName") & vbCr)

    End Sub

    Private Sub tim_Close_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tim_Close.Tick
        ' Stops the timer before closing, so the close runs only once.
        tim_Close.Enabled = False
        btn_Close_Click(sender, e)
    End Sub
End Class
