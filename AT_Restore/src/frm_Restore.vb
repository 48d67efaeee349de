Imports System.IO
Imports System.Drawing.Drawing2D
Imports Ionic.Zip


''' <summary>
''' Runs a restore wizard: on load it reads Rest.ini from the startup folder into X_Ini, picks the
''' language offset for resource strings and enables Restore only if the configured backup file
''' exists. Restore (or Find, which picks another zip) reveals Confirm, and Confirm kills the
''' running process named by X_Ini(5), extracts the zip into C:\ and copies a file. Then tim_Prb
''' fills the progress bar, tim_Ok hands over to tim_End, and tim_End counts down ten ticks and
''' closes the form, which may relaunch the program. X_Tic is shared by both counting timers, and
''' X_esc gates every close.
''' </summary>
Public Class frm_Restore
    Dim X_Name_Bak As String
    Dim X_Path As String = System.Windows.Forms.Application.StartupPath
    Dim X_Tic As Integer = 0
    Dim X_esc As Boolean
    Dim X_Start_New As Boolean
    Dim X_Source As String
    Dim X_Ini(10) As String
    Dim X_Error As Boolean
    Dim X_Lang_V As Integer
    Private Sub frm_Restore_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The relaunch path is folder X_Ini(4) joined with file X_Ini(5); it runs only if that
        ' file exists and the Open checkbox left X_Start_New set.
        Dim X_PathApp_1 As String = X_Ini(4) + X_Ini(5)

        If My.Computer.FileSystem.FileExists(X_PathApp_1) = True Then
            If X_Start_New = True Then
                System.Diagnostics.Process.Start(X_PathApp_1)
            End If
        End If
        Dispose()
    End Sub

    Private Sub frm_Restore_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close not begun by btn_Close or tim_End, such as the title-bar button, is cancelled
        ' because only those two set X_esc first.
        If X_esc = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frm_Restore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Legge_Ini must run first, since it sets X_Lang_V, which the string lookups in
        ' Assegna_Stringhe and Allinea's text depend on.
        Legge_Ini()
        Assegna_Stringhe()
        Allinea()
    End Sub

    Private Sub btn_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Restore.Click

        btn_Confirm.Visible = True
        ' Resource keys are "String" plus a base number plus the language offset; Str gives a
        ' leading space that Trim removes, so with X_Lang_V = 0 this reads "String542".
        rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(542 + X_Lang_V))) & vbLf)
        Allinea()
        btn_Restore.Enabled = False
        btn_Find.Enabled = False
    End Sub

    Private Sub btn_Confirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Confirm.Click
        Dim X_p As Process()
        Dim X_proc As String
        X_Error = False
        ' WDay is stopped before its databases are overwritten.
        For Each X_Wd As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(X_Ini(5)))
            X_Wd.Kill()
            X_Wd.WaitForExit()
        Next
        ' On an extraction failure the method returns before any controls are hidden, so Confirm
        ' stays visible and the user can retry.
        Estrae_Zip()
        If X_Error = True Then
            Exit Sub
        End If
        btn_Confirm.Visible = False
        btn_Find.Enabled = False
        btn_Close.Enabled = False
        X_proc = X_Ini(5)
        X_p = Process.GetProcessesByName(X_proc)
        prb_Rest.Maximum = 101
        prb_Rest.Visible = True
        lbl_Bac.Visible = False

        btn_Close.Enabled = False

        rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(543 + X_Lang_V))) & vbLf)
        Allinea()
        ' File_Restore sets X_Error on a copy failure; then Close is re-enabled and the progress
        ' timer never starts.
        File_Restore()
        If X_Error = True Then
            btn_Close.Enabled = True
            Exit Sub
        End If
        tim_Prb.Enabled = True

    End Sub
    Private Sub File_Restore()
        Dim X_PahtsDb_1 As String
        ' The source is X_Ini(5) joined with X_Ini(3), and the copy goes to the path held in
        ' X_Ini(7), overwriting any file already there.
        X_PahtsDb_1 = X_Ini(5) + X_Ini(3)
        If My.Computer.FileSystem.FileExists(X_PahtsDb_1) = True Then
            Try
                My.Computer.FileSystem.CopyFile(X_PahtsDb_1, X_Ini(7), True)
                ' X_Start_New is taken from the checkbox again here, so only a successful copy
                ' triggers the relaunch on close.
                X_Start_New = chb_Open.Checked
            Catch ex As Exception
                MsgBox("Error : " + ex.Message.ToString, MsgBoxStyle.Critical, My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(532 + X_Lang_V))))
                X_Error = True
            End Try
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        X_esc = True
        Close()
    End Sub

    Private Sub tim_Prb_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Prb.Tick
        ' The bar advances by one per tick from 0, so about 100 ticks pass before this branch
        ' runs. X_Tic is reset to 0 here so that tim_End's countdown starts from zero.
        If X_Tic = 100 Then

            tim_Prb.Enabled = False
            X_Tic = 0
            prb_Rest.Visible = False
            rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(544 + X_Lang_V))) & vbLf)
            Allinea()
            lbl_Avv_2.Text = ""
            tim_Ok.Enabled = True
            btn_Close.Enabled = True
            btn_Confirm.Visible = False
            Exit Sub
        Else
            X_Tic += 1
            prb_Rest.Value = X_Tic
        End If

    End Sub

    Private Sub tim_End_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_End.Tick
        ' Each tick shows 10 - X_Tic after incrementing: the first shows 9 and the ninth shows 1.
        ' The eleventh tick, with X_Tic at 10, sets X_esc so FormClosing allows the close.
        If X_Tic = 10 Then
            X_esc = True
            Close()
        Else
            X_Tic += 1
            lbl_Avv_2.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(420 + X_Lang_V))) + " " + Trim(Str(10 - X_Tic)) + " " + My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(421 + X_Lang_V)))
        End If
    End Sub

    Private Sub tim_Ok_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim_Ok.Tick
        ' This one-shot timer only inserts a delay between the end of the progress bar and the
        ' start of the countdown.
        tim_Ok.Enabled = False
        tim_End.Enabled = True
    End Sub

    Private Sub Assegna_Stringhe()
        rtb_Avv_1.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(215 + X_Lang_V))) + vbLf
        rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(540 + X_Lang_V))) + vbLf)
        rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(541 + X_Lang_V))) + vbLf)
        btn_Confirm.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(44 + X_Lang_V)))
        btn_Close.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(83 + X_Lang_V)))
        btn_Find.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(407 + X_Lang_V)))
        lbl_Bac.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(545 + X_Lang_V)))
        chb_Open.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(546 + X_Lang_V)))
    End Sub

    Private Sub Allinea()
        ' Selecting all the text applies centring to every line, including those appended earlier;
        ' ScrollToCaret then keeps the newest text in view.
        rtb_Avv_1.SelectAll()
        rtb_Avv_1.SelectionAlignment = HorizontalAlignment.Center
        rtb_Avv_1.ScrollToCaret()
    End Sub

    Private Sub Legge_Ini()
        Dim X_oldLine As String
        Dim Lines() As String
        Dim X_cont As Integer = 1
        X_Source = System.Windows.Forms.Application.StartupPath


        ' An exception from this constructor, for example when Rest.ini is missing, is not caught
        ' here and propagates out of the Load handler.
        Using X_sSource As System.IO.StreamReader = New System.IO.StreamReader(X_Source + "\Rest.ini")

            'Inizio leggere il  file di tutto sommato piccolino !!
            X_oldLine = ""
            While X_oldLine IsNot Nothing
                X_oldLine = X_sSource.ReadLine()
                ' Every line advances X_cont, so an ini line at position k fills X_Ini(k) with the
                ' text after its first ">". A line without ">" leaves its slot empty. The final
                ' null read makes InStr return 0, so nothing is stored for it.
                If InStr(X_oldLine, ">") Then
                    Lines = Split(X_oldLine, ">")
                    X_Ini(X_cont) = Lines(1)
                End If
                Application.DoEvents()
                X_cont = X_cont + 1
            End While
        End Using

        ' X_Ini(7) must hold an integer; CInt throws otherwise. Slot 8 is then overwritten with a
        ' Y/N flag for whether the backup X_Ini(6)\X_Ini(3) exists.
        X_Lang_V = CInt(X_Ini(7))
        If My.Computer.FileSystem.FileExists(X_Ini(6) + "\" + X_Ini(3)) = True Then
            X_Ini(8) = "Y"
        Else
            X_Ini(8) = "N"
            rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(547 + X_Lang_V))) & vbLf)
            Allinea()
        End If
        If X_Ini(8) = "N" Then
            btn_Restore.Enabled = False
            lbl_Avv_2.Text = ""
        Else
            btn_Restore.Enabled = True
            ' The label text is later the zip path read by Estrae_Zip, here X_Ini(6) joined with
            ' X_Ini(3) without a separator.
            lbl_Avv_2.Text = X_Ini(6) + X_Ini(3)
        End If
    End Sub

    Private Sub frm_Restore_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim c1 As Color = Color.Yellow
        Dim c2 As Color = Color.Red
        ' The gradient runs from yellow at the top edge to red at the form's current height.
        Using linGrBrush As New LinearGradientBrush(New Point(0, 0), New Point(0, Height), c1, c2)
            e.Graphics.FillRectangle(linGrBrush, 0, 0, Width, Height)
        End Using
    End Sub

    Private Sub frm_Restore_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The gradient endpoint depends on Height, so the whole form is repainted on resize.
        Invalidate()
    End Sub

    Private Sub btn_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find.Click

        opd_Back.InitialDirectory = X_Ini(6)

        opd_Back.Filter = "File  (.zip)|*.zip"
        opd_Back.FileName = ""

        opd_Back.FilterIndex = 2
        opd_Back.RestoreDirectory = True

        If (opd_Back.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            Try
                ' The chosen zip replaces the label text, which Estrae_Zip reads as its source.
                lbl_Avv_2.Text = opd_Back.FileName
                rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(547 + X_Lang_V))) & vbLf)
                Allinea()
                lbl_Bac.Text = My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(547 + X_Lang_V)))
            Catch ex As Exception
                rtb_Avv_1.AppendText(My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(261 + X_Lang_V))) & vbLf)
                Allinea()
            Finally
                ' Whatever the outcome, the file choice skips the Restore step and goes straight
                ' to Confirm.
                btn_Restore.Enabled = False
                btn_Confirm.Visible = True
            End Try

        End If
    End Sub

    Private Sub Estrae_Zip()
        Dim sDb_Sdf As String
        Dim sDb_Wd As String
        sDb_Sdf = System.Windows.Forms.Application.StartupPath + "\Db_Gen.db.sdf.tmp"
        sDb_Wd = System.Windows.Forms.Application.StartupPath + "\Wd.db.sdf.sdf.tmp"
        ' Leftover temporary database files in the startup folder are removed before extracting,
        ' so none from an earlier run remain.
        If My.Computer.FileSystem.FileExists(sDb_Sdf) = True Then
            My.Computer.FileSystem.DeleteFile(sDb_Sdf)
        End If
        If My.Computer.FileSystem.FileExists(sDb_Wd) = True Then
            My.Computer.FileSystem.DeleteFile(sDb_Wd)
        End If

        Try
            Using X_F As ZipFile = ZipFile.Read(lbl_Avv_2.Text)
                ' Entries are extracted using their stored paths under C:\, and existing files are
                ' replaced without prompting.
                X_F.ExtractAll("C:\", ExtractExistingFileAction.OverwriteSilently)
            End Using

        Catch ex As Exception
            MsgBox("Error : " + ex.Message.ToString, MsgBoxStyle.Critical, My.Resources.Resources.ResourceManager.GetString("String" + Trim(Str(532 + X_Lang_V))))
            X_Error = True
        End Try
    End Sub

    Private Sub chb_Open_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Open.CheckedChanged

        ' This keeps X_Start_New in step with the checkbox before any restore, so the FormClosed
        ' relaunch follows the user's latest choice.
        If chb_Open.Checked = True Then
            X_Start_New = True
        Else
            X_Start_New = False
        End If

    End Sub
End Class
