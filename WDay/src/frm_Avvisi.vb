' Shows a notice window whose title, text and exit caption are loaded from localized resources,
' over an optional yellow-to-red background. Closing is gated by X_Esci: FormClosing cancels any
' close until btn_Exit sets the flag. After that, the form closes, disposes itself in FormClosed
' and the application ends.
Imports System.Text
Imports System
Public Class frm_Avvisi

    ''' <summary>
    ''' Stays False until btn_Exit_Click runs, so the system menu and any other close request are
    ''' cancelled.
    ''' </summary>
    Private X_Esci As Boolean
    Dim X_Form_Num As Integer = 6

    Private Sub frm_Avvisi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' *** Chiusura form
        Me.Dispose()

    End Sub

    Private Sub frm_Avvisi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' *** Aggancio Chiusura dal menu di sistema
        If X_Esci = False Then e.Cancel = True

    End Sub

    Private Sub frm_Avvisi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' *** Assegnazione stringhe alla lingua corrente
        Call Assegna_Stringhe()

    End Sub

    Private Sub frm_Avvisi_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' X_Gradient is read on each paint, so a change to it takes effect at the next repaint.
        If X_Gradient = True Then
            Dim s_Col_00 As Color
            Dim s_Col_01 As Color
            s_Col_00 = Color.Yellow
            s_Col_01 = Color.Red
            ' The gradient is vertical, and its end point sits at the form's height, so the
            ' bottom edge reaches full red.
            Using myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
                  New Point(0, 0), New Point(0, Me.Height), _
                  s_Col_00, s_Col_01)
                e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
            End Using
        End If

    End Sub

    Private Sub frm_Avvisi_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Invalidate forces a repaint, so the gradient, sized from Width and Height, is drawn
        ' again for the new size.
        Me.Invalidate()
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click

        ' *** Gestione uscita dal form
        WDay.frm_Main.btn_Exi_Click(sender, e)
        X_Esci = True
        ' After Close, End stops the whole application at once, so no later code in any caller
        ' runs.
        Me.Close()
        End

    End Sub

    Private Sub btn_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Help.Click

        ' *** Gestione richiesta Help
        System.Diagnostics.Process.Start("https://www.help-site.example/index.php/at/help-installazione-install")
    End Sub

    Private Sub Assegna_Stringhe()

        ' *** Assegnazione stringhe alla lingua corrente

        Me.lbl_Tit_Avv.Text = My.Resources.ResourceManager.GetString("String" + Trim(Str(215 + X_Lang_V)))
        ' *** Testo da Aggiornare
        Me.lbl_Avv_Avv.Text = My.Resources.ResourceManager.GetString("String" + Trim(Str(476 + X_Lang_V)))

        ' Every text on this form uses the same key scheme, "String" plus a base index plus
        ' X_Lang_V.
        Me.btn_Exit.Text = My.Resources.ResourceManager.GetString("String" + Trim(Str(28 + X_Lang_V)))

    End Sub

End Class
