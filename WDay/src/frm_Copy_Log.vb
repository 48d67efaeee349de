' Copies one contest log, read from ELENCO_LOG by the ID in lbl_Id_C, into a new log. The new log
' keeps the same call or takes another station looked up in the DIR_GEN directory database. Load
' fills X_Dat_Log_OLd and shows it. The user may then type prefix, club and unit, and
' btn_Find_Click checks that this station exists, is enabled and has no open log for the year,
' then puts its call, operator and gender on screen. btn_Copy_Click builds X_Dat_Log_New from the
' old slots, inserts a new ELENCO_LOG row numbered after the year's highest LOG_NUM, and copies
' the source log's QSO rows in LOG_WD under the new owner. Connections, the command object and the
' X_ arrays are form-level state, so each step relies on earlier ones having filled the slots it
' reads.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Data.SqlServerCe
Imports System.Math
Imports Ionic.Zip
Public Class frm_Copy_Log
    ''' <summary>
    ''' Two SQL Server Compact files under the data directory: con_W holds logs, QSOs and form
    ''' positions, and con_D the station directory, read only by Legge_Dir. Each is opened on first
    ''' use and stays open until FormClosed disposes it.
    ''' </summary>
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    ''' <summary>
    ''' Only btn_Uscit_Click sets this, and FormClosing cancels any close request while it is False.
    ''' </summary>
    Private X_Esci As Boolean
    Private X_Last_chr As String
    Private X_Rice_New As String = ""
    Private X_Rice_Cou As String
    ''' <summary>
    ''' Call tested by Control_Log: the typed call from btn_Find_Click, or the call label from
    ''' btn_Copy_Click.
    ''' </summary>
    Private X_Rice_S As String = ""
    Private X_Rice As String = ""
    Private X_Rice_pos As Integer
    ''' <summary>
    ''' Exact CALL value that Legge_Dir looks up in DIR_GEN.
    ''' </summary>
    Private X_Ricerca_Call As String = ""
    Private X_Pref_Str As Integer
    ''' <summary>
    ''' Key of this form's row in POS_FORM, used by both Legge_Pos and Salva_Pos.
    ''' </summary>
    Private X_Form_Num As Integer = 8
    ''' <summary>
    ''' Salva_Pos writes X_Pos_Form_X/Y back, Legge_Pos reads into X_Form_Pos_X/Y, and
    ''' LocationChanged keeps the two pairs equal.
    ''' </summary>
    Private X_Pos_Form_X As Integer
    Private X_Pos_Form_Y As Integer
    Private X_Form_Pos_X As Integer
    Private X_Form_Pos_Y As Integer
    ''' <summary>
    ''' One SQL text per Crea_sSQL case, stored at the index equal to the case number.
    ''' </summary>
    Dim sSQL(11) As String
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    ''' <summary>
    ''' Set by Control_Abil and Control_Log, each of which clears it first. X_Err_Num tells
    ''' btn_Find_Click which enablement check failed.
    ''' </summary>
    Private X_Error As Boolean = False
    Private X_Err_Num As Integer = 0
    ''' <summary>
    ''' Text of the prefix (0), club (1) and unit (2) boxes, which Nome_Log joins into the new log
    ''' name.
    ''' </summary>
    Private X_Lb(5) As String
    Private X_Log_Tipo As String
    ''' <summary>
    ''' Paper flag, "C" when chb_Cart is checked and "N" otherwise. It goes into the log name, the
    ''' contest check and the new CART_LOG value.
    ''' </summary>
    Private X_Log_Cart As String = "N"
    ''' <summary>
    ''' True after Legge_Dir finds no DIR_GEN row for the searched call.
    ''' </summary>
    Private X_No_Dir As Boolean = False
    ''' <summary>
    ''' Filled by Legge_Dir. Slots 0 call, 4 operator, 5 M_F, 12 suspension flag and 13 WD flag are
    ''' read here.
    ''' </summary>
    Private X_Dat_D(23) As String
    ''' <summary>
    ''' Columns of the source ELENCO_LOG row, in the slot order Legge_Dati_Log uses (slot 32 is
    ''' ID_LOG), and slot 40 is never filled. X_Dat_Log_New uses the same slot for each column, and
    ''' Crea_sSQL(4) and Scrive_Elenco_Log depend on that.
    ''' </summary>
    Private X_Dat_Log_OLd(40) As String
    Private X_Dat_Log_New(40) As String
    Private X_Dat_Trasp(30) As String
    ''' <summary>
    ''' LOG_NUM of the new log: the year's highest LOG_NUM plus one, set by Assegna_Dati_New_Log.
    ''' </summary>
    Private X_Log_Num As Integer
    ''' <summary>
    ''' "Y" when the club box holds exactly "AT", "N" otherwise.
    ''' </summary>
    Private X_AT_sn As String
    ''' <summary>
    ''' True when the copy goes to a different call than the source log.
    ''' </summary>
    Private X_Tipe_Copy As Boolean
    ''' <summary>
    ''' Saves the position before disposing the connections, because Salva_Pos still needs con_W.
    ''' </summary>
    Private Sub frm_Copy_Log_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salva_Pos()
        con_D.Dispose()
        con_W.Dispose()
        Me.Dispose()
    End Sub
    Private Sub frm_Copy_Log_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close request is cancelled until X_Esci is set.
        If X_Esci = False Then
            e.Cancel = True
        End If
    End Sub
    Private Sub frm_Copy_Log_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' e.Control is a Boolean, which VB turns into -1 or 0 for And. With Ctrl held this
            ' case value is Keys.F1 and matches; without Ctrl it is Keys.None, so plain F1 falls
            ' to the next case.
            Case Keys.F1 And e.Control
                'Help WDay
                If mod_Variabili.X_Lang_V = 0 Then
                    Call Apre_CHM("Introduzione.htm", Me)
                Else
                    Call Apre_CHM("Introduction.htm", Me)
                End If
            ' Plain F1 opens help only when X_Lang_V is 0. The other function keys and Escape do
            ' nothing.
            Case Keys.F1
                'Help Form
                If mod_Variabili.X_Lang_V = 0 Then
                    Call Apre_CHM("Introduzione.htm", Me)
                End If
            Case Keys.F2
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
                Exit Sub
            Case Keys.F10
                Exit Sub
            Case Keys.F11
                Exit Sub
            Case Keys.F12
                Exit Sub
            Case Keys.Escape
                Exit Sub
            Case (Keys.D And e.Alt And e.Shift)
        End Select
    End Sub
    ''' <summary>
    ''' Order matters: Legge_Dati_Log must fill X_Dat_Log_OLd before Assegna_Dati_Old shows it.
    ''' </summary>
    Private Sub frm_Copy_Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Assegna_Stringhe()
        Legge_Pos()
        Legge_Dati_Log()
        Assegna_Dati_Old()
    End Sub
    Private Sub frm_Copy_Log_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        ' Also raised when Legge_Pos moves the form to a different point, so the stored pairs
        ' start at the restored position.
        X_Pos_Form_X = Me.Location.X
        X_Pos_Form_Y = Me.Location.Y
        X_Form_Pos_X = X_Pos_Form_X
        X_Form_Pos_Y = X_Pos_Form_Y
    End Sub
    Private Sub frm_Copy_Log_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' X_Gradient is a program-wide setting. When it is set, the whole form gets a vertical
        ' cyan-to-blue fill.
        If X_Gradient = True Then
            Dim iStartColor As System.Drawing.Color = Color.Cyan
            Dim iEndColor As System.Drawing.Color = Color.Blue
            Dim iGradientBrush As New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), iStartColor, iEndColor)
            e.Graphics.FillRectangle(iGradientBrush, 0, 0, Me.Width, Me.Height)
            iGradientBrush.Dispose()
        End If
    End Sub
    Private Sub frm_Copy_Log_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Repaints after a resize so the gradient spans the new height.
        Me.Invalidate()
    End Sub
    Private Sub btn_Uscit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Uscit.Click
        X_Esci = True
        Me.Close()
    End Sub
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Leaves change-of-station mode, then reloads the labels and log name from the source log,
        ' undoing what btn_Find_Click put there.
        btn_CLea_C_Click(sender, e)
        Assegna_Dati_Old()
        pan_Cambia.Visible = False
        txt_Pref.Text = ""
        txt_Club.Text = ""
        txt_Uni.Text = ""
        btn_Copy.Enabled = True
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(5)))
    End Sub
    ''' <summary>
    ''' X_Rice_S is reset to the call the copy goes to (lbl_Call_C), so the check below tests it with
    ''' the paper flag now chosen.
    ''' </summary>
    Private Sub btn_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Copy.Click
        X_Rice_S = lbl_Call_C.Text
        If chb_Cart.Checked = True Then
            X_Log_Cart = "C"
        Else
            X_Log_Cart = "N"
        End If
        ' Control_Log looks for an open contest log of the year for this call and paper flag, and
        ' finding one blocks the copy.
        X_Error = False
        Control_Log()
        If X_Error = True Then
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(408 + X_Lang_V)))
            Exit Sub
        End If
        ' Disabled before inserting, so a second click cannot write a second copy.
        ' btn_Clear_Click, btn_CLea_C_Click and a successful search re-enable it.
        btn_Copy.Enabled = False
        ' Comparing the shown call with the source call picks the mode. The same call gives case
        ' 1, which copies QSOs only when the source has any; a call set by btn_Find_Click gives
        ' case 2.
        If lbl_Call_C.Text = X_Dat_Log_OLd(0) Then
            X_Tipe_Copy = False
        Else
            X_Tipe_Copy = True
        End If
        If X_Tipe_Copy = True Then
            Crea_Copia_Log(2)
        Else
            Crea_Copia_Log(1)
        End If
    End Sub
    Private Sub btn_Mod_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mod_C.Click
        ' Switches to change-of-station mode, and Copy stays disabled until btn_Find_Click accepts
        ' a station.
        btn_Mod_C.Visible = False
        btn_CLea_C.Visible = True
        pan_Cambia.Visible = True
        btn_Find.Enabled = True
        txt_Pref.Enabled = True
        txt_Club.Enabled = True
        txt_Uni.Enabled = True
        btn_Copy.Enabled = False
        txt_Pref.Text = ""
        txt_Club.Text = ""
        txt_Uni.Text = ""
        txt_Pref.Focus()
    End Sub
    Private Sub btn_CLea_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CLea_C.Click
        ' Leaves change mode without restoring the labels; btn_Clear_Click adds that restore.
        btn_Mod_C.Visible = True
        btn_CLea_C.Visible = False
        btn_Copy.Enabled = True
        pan_Cambia.Visible = False
        txt_Pref.Text = ""
        txt_Club.Text = ""
        txt_Uni.Text = ""
    End Sub
    Private Sub btn_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Find.Click
        lbl_Avvi.ForeColor = Color.Blue
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(5)))
        'SELEZIONE CALIFORNIO---------------------------------------------------------
        If txt_Pref.TextLength = 0 And txt_Club.TextLength = 0 And txt_Uni.TextLength = 0 Then
            txt_Pref.Focus()
            Exit Sub
        End If
        If txt_Pref.TextLength = 0 Then
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(6)))
            txt_Pref.Focus()
            Exit Sub
        End If
        If txt_Club.TextLength = 0 Then
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(7)))
            txt_Club.Focus()
            Exit Sub
        End If
        If txt_Uni.TextLength = 0 Then
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(8)))
            txt_Uni.Focus()
            Exit Sub
        End If
        Dim X_Pos_1 As Integer = 0
        ' With a stroke, only the part after the slash forms the call. For prefix "12/3", InStr
        ' gives 3 and Substring(3, 1) gives "3"; with club "AT" and unit "5" the call is "3AT5".
        If X_Stroke = True Then
            X_Pos_1 = InStr(1, txt_Pref.Text, "/", CompareMethod.Text)
            X_Rice_S = txt_Pref.Text.Substring(X_Pos_1, txt_Pref.TextLength - X_Pos_1) & Trim(txt_Club.Text) & Trim(txt_Uni.Text)
        Else
            X_Rice_S = Trim(txt_Pref.Text) & Trim(txt_Club.Text) & Trim(txt_Uni.Text)
        End If
        X_Rice = X_Rice_S
        X_Ricerca_Call = X_Rice
        '-----------------------------------GENERAZIONE DIRETTORIO--------------------------------------
        Legge_Dir()
        If X_No_Dir = True Then
            lbl_Avvi.ForeColor = Color.Red
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(249)))
            Exit Sub
        End If
        '-----------------------------------CONTROLLA ABILITAZIONI--------------------------------------
        Control_Abil()
        If X_Error = True Then
            'SP0% - SP1% - LA 1 - SP2%
            Select Case X_Err_Num
                Case 1
                    X_Err_Num = 0
                    lbl_Avvi.BackColor = Color.Yellow
                    lbl_Avvi.ForeColor = Color.Red
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(27)))
                    txt_Pref.Focus()
                    Exit Sub
                Case 2
                    X_Err_Num = 0
                    lbl_Avvi.BackColor = Color.Yellow
                    lbl_Avvi.ForeColor = Color.Red
                    lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(27)))
                    txt_Pref.Focus()
                    Exit Sub
            End Select
        End If
        '-------------------------------CONTROLLA ESISTENZA LOG ED ANNUALE CHIUSO---------------------
        Control_Log()
        If X_Error = True Then
            lbl_Avvi.BackColor = Color.Yellow
            lbl_Avvi.ForeColor = Color.Red
            lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(10)))
            Exit Sub
        End If
        ' Locks the search fields; btn_Mod_C_Click unlocks them again.
        btn_Find.Enabled = False
        txt_Pref.Enabled = False
        txt_Club.Enabled = False
        txt_Uni.Enabled = False
        ' Nome_Log runs twice. This call still sees the old gender in lbl_Gen, while the call
        ' after lbl_Gen is set uses the found station's gender for the LAD/HUN part of the name
        ' and for X_Log_Tipo.
        Nome_Log()
        lbl_Avvi.Text = lbl_Avvi.Text & vbCr & My.Resources.ResourceManager.GetString("String" & Trim(Str(472)))
        btn_Copy.Enabled = True
        ' When the station is another one, the shown call now differs from X_Dat_Log_OLd(0), which
        ' btn_Copy_Click tests to choose the copy mode.
        lbl_Call_C.Text = X_Dat_D(0)
        lbl_Ope.Text = X_Dat_D(4)
        lbl_Gen.Text = X_Dat_D(5)
        Nome_Log()
    End Sub
    Private Sub chb_Cart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Cart.CheckedChanged
        ' Also raised when Assegna_Dati_Old changes Checked.
        If chb_Cart.Checked = True Then
            chb_Cart.BackColor = Color.Red
            X_Log_Cart = "C"
        Else
            chb_Cart.BackColor = Color.White
            X_Log_Cart = "N"
        End If
        ' The new name ends with the paper flag, "_", the two-digit year and ".log", so the flag is
        ' the eighth character from the end.
        Dim X_Name As String = lbl_Name_New.Text
        ' Only the flag character is replaced, so the call and year parts of the name stay as
        ' built. Names of nine characters or fewer are left alone.
        If Len(X_Name) > 9 Then
            Mid(X_Name, Len(X_Name) - 7, 1) = X_Log_Cart
            lbl_Name_New.Text = X_Name
        End If
    End Sub
    Private Sub txt_Pref_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Pref.KeyPress
        ' Every key is uppercased first. A key that ends up as Chr(0) is not inserted into the
        ' box.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_S_2 As String
        Dim X_W As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Pref.TextLength = 0 Then 'Azzera '0' se inserito per primo
            X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' Enter moves on: straight to the unit box when the club already reads "AT", otherwise to
        ' the club box.
        If X_W = 13 And txt_Pref.TextLength > 0 Then
            X_W = 0
            e.KeyChar = Chr(X_W)
            If txt_Club.Text = "AT" Then
                txt_Uni.Focus()
                Exit Sub
            Else
                txt_Club.Focus()
            End If
            Exit Sub
        End If
        If X_W = 13 And txt_Pref.TextLength = 0 Then 'Azzera INVIO se PRIMO carattere
            X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        If X_W = 8 And txt_Pref.TextLength > 0 Then 'Se Carettere = CANC esce
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        If X_W = 47 Or X_W = 92 Then X_W = 47 ' Se presente BACKSLASH(/) o SLASH(\) lo setta a SLASH (\)
        If X_W = 47 And txt_Pref.TextLength = 0 Then 'Azzera SLASH se primo carattare
            X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' Before any stroke, a slash is accepted unless the last character was already a slash
        ' (X_Last_chr from TextChanged). Once X_Stroke is True, a further slash reaches the last
        ' line and is dropped, so the prefix holds at most one slash.
        If X_W = 47 And X_Stroke = False And txt_Pref.TextLength > 0 Then 'Se Stroke a 0 e digitato / NON accetta
            If X_Last_chr = Chr(X_W) Then X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' A letter ends the prefix. It becomes the club box text and the focus moves there, where
        ' GotFocus puts the caret after it.
        If X_W > 64 And X_W < 91 Then
            X_S_2 = Chr(X_W)
            X_W = 0
            txt_Club.Text = X_S_2
            txt_Club.Focus()
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' Digits pass, and every other key is dropped below.
        If X_W > 47 And X_W < 58 Then
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        X_W = 0
        e.KeyChar = Chr(X_W)
    End Sub
    ''' <summary>
    ''' Keeps the prefix free of a leading zero and records whether it has a stroke, the part before
    ''' the slash (X_Pref_Use) and the text used in the name.
    ''' </summary>
    Private Sub txt_Pref_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Pref.TextChanged
        If txt_Pref.TextLength = 0 Then Exit Sub
        If txt_Pref.Text = "0" And txt_Pref.TextLength < 2 Then
            txt_Pref.Text = ""
            Exit Sub
        End If
        Dim X_Pos_Use As Integer = 0
        Dim X_Pref_Rid As String
        Dim X_Pos_Last As Integer
        Dim X_Pos_Att As Integer
        Dim X_Str As Integer
        X_Pref_Rid = txt_Pref.Text
        X_Pos_Last = txt_Pref.TextLength - 1
        X_Str = txt_Pref.TextLength
        If txt_Pref.TextLength > 0 Then
            Dim X_Txt As String = Trim(txt_Pref.Text)
            If X_Txt = "0" Then
                txt_Pref.Text = ""
                Exit Sub
            End If
            ' One leading zero is removed, e.g. "012" becomes "12". Setting Text raises this
            ' handler again for the new text.
            If Len(X_Txt) > 1 Then
                If X_Txt.Substring(0, 1) = "0" Then
                    txt_Pref.Text = X_Txt.Substring(1, Len(X_Txt) - 1)
                End If
            End If
            ' For "12/3", X_Stroke becomes True and X_Pref_Use becomes "12", while X_Lb(0) keeps
            ' "12/3" for the log name.
            If InStr(txt_Pref.Text, "/") Then
                'Inserito stroke(/) quindi Stroke = 1
                X_Stroke = True
                X_Pos_Use = InStr(1, txt_Pref.Text, "/", CompareMethod.Text)
                X_Pos_Att = X_Pos_Use - 1
                X_Lb(0) = txt_Pref.Text
                X_Pref_Use = X_Pref_Rid.Substring(0, X_Pos_Att)
                X_Str = X_Str - X_Pos_Use
            Else
                X_Stroke = False
                X_Pref_Use = Trim(txt_Pref.Text)
                X_Lb(0) = X_Pref_Use
            End If
            ' Last character, which txt_Pref_KeyPress reads to refuse a second slash.
            X_Last_chr = X_Pref_Rid.Substring(X_Pos_Last, 1)
        End If
        If txt_Pref.TextLength > 0 Then X_Last_chr = X_Pref_Rid.Substring(X_Pos_Last, 1)
    End Sub
    Private Sub txt_Club_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Club.GotFocus
        ' Puts the caret after the first character, the letter txt_Pref_KeyPress moved here, so
        ' typing continues behind it.
        txt_Club.SelectionStart = 1
        txt_Club.SelectionLength = 0
    End Sub
    Private Sub txt_Club_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Club.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_W As Short = Asc(e.KeyChar)
        Dim X_Ch1 As String
        ' Enter on an empty box becomes Chr(0) and, with no Exit, falls through to the last line,
        ' which drops it.
        If X_W = 13 And txt_Club.TextLength = 0 Then 'Azzera INVIO se PRIMO carattere
            X_W = 0
            e.KeyChar = Chr(X_W)
        End If
        If X_W = 13 And txt_Club.TextLength > 0 Then
            X_W = 0
            e.KeyChar = Chr(X_W)
            txt_Uni.Focus()
        End If
        If X_W = 8 And txt_Club.TextLength > 0 Then 'Se Carettere = CANC esce
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        If X_W > 64 And X_W < 91 Then
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' A digit from 1 to 9 ends the club and starts the unit box. A 0 falls through and is
        ' dropped, matching the unit box, which refuses a leading zero.
        If X_W > 48 And X_W < 58 Then
            X_Ch1 = Chr(X_W)
            X_W = 0
            txt_Uni.Focus()
            txt_Uni.Text = X_Ch1
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        X_W = 0
        e.KeyChar = Chr(X_W)
    End Sub
    Private Sub txt_Club_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Club.TextChanged
        If txt_Club.Text = "AT" Then
            X_AT_sn = "Y"
        Else
            X_AT_sn = "N"
        End If
        X_Lb(1) = txt_Club.Text
    End Sub
    Private Sub txt_Uni_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Uni.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        Dim X_W As Short = Asc(e.KeyChar)
        If e.KeyChar = "0" And txt_Uni.TextLength = 0 Then 'Azzera '0' se inserito per primo
            X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        ' Enter in a non-empty unit box runs the search directly.
        If X_W = 13 And txt_Uni.TextLength > 0 Then
            X_W = 0
            e.KeyChar = Chr(X_W)
            btn_Find_Click(sender, e)
            Exit Sub
        End If
        If X_W = 13 And txt_Uni.TextLength = 0 Then 'Azzera INVIO se PRIMO carattere
            X_W = 0
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        If X_W = 8 And txt_Uni.TextLength > 0 Then 'Se Carettere = CANC esce
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        If X_W > 47 And X_W < 58 Then
            e.KeyChar = Chr(X_W)
            Exit Sub
        End If
        X_W = 0
        e.KeyChar = Chr(X_W)
    End Sub
    ''' <summary>
    ''' As in the prefix box, a lone "0" is cleared and one leading zero is stripped.
    ''' </summary>
    Private Sub txt_Uni_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Uni.TextChanged
        Dim X_Txt As String = Trim(txt_Uni.Text)
        If X_Txt = "0" Then
            txt_Uni.Text = ""
            Exit Sub
        End If
        If Len(X_Txt) > 1 Then
            If X_Txt.Substring(0, 1) = "0" Then
                txt_Uni.Text = X_Txt.Substring(1, Len(X_Txt) - 1)
            End If
        End If
        X_Lb(2) = txt_Uni.Text
        ' Setting Text from txt_Club_KeyPress leaves the caret at the start. Moving it to the end
        ' lets the next digit follow the first.
        txt_Uni.SelectionStart = txt_Uni.TextLength
        txt_Uni.SelectionLength = 0
    End Sub
    ''' <summary>
    ''' Builds the SQL text for step X_Sc into sSQL(X_Sc), and each caller then creates its command
    ''' from that slot. Numbers are concatenated into the text here, while text values go through @
    ''' parameters that the caller adds.
    ''' </summary>
    Private Sub Crea_sSQL(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 0
                'Legge dati LOG
                sSQL(0) = "SELECT * FROM ELENCO_LOG WHERE ID_LOG = " & CInt(lbl_Id_C.Text)
            Case 1
                'Legge dati DIR
                sSQL(1) = "SELECT * FROM DIR_GEN WHERE CALL = @CALL"
            Case 2
                'Controllo contest
                sSQL(2) = "SELECT COUNT(*) AS  X_Conta FROM ELENCO_LOG "
                sSQL(2) = sSQL(2) & "WHERE CALL_LOG = @CALL_LOG "
                sSQL(2) = sSQL(2) & "AND TIPO_CONTEST = 3 "
                sSQL(2) = sSQL(2) & "AND YEAR_LOG = " & X_Anno_Use & " "
                sSQL(2) = sSQL(2) & "AND LOG_ANNUL = 'N' "
                sSQL(2) = sSQL(2) & "AND LOG_SIN_MUL = 'S' "
                sSQL(2) = sSQL(2) & "AND CART_LOG = @CART_LOG"
            Case 3
                'Controllo log
                sSQL(3) = "SELECT COUNT(*) AS X_Cont FROM LOG_WD "
                sSQL(3) = sSQL(3) & "WHERE CALL_USER = '" & X_Dat_Log_OLd(0) & "' "
                sSQL(3) = sSQL(3) & "AND GEN_USE = '" & X_Dat_Log_OLd(22) & "' "
                sSQL(3) = sSQL(3) & "AND ANNO_LOG = " & CInt(X_Dat_Log_OLd(2))
            Case 4
                'Inserimento ELENCO_LOG
                sSQL(4) = "INSERT INTO ELENCO_LOG ("
                sSQL(4) = sSQL(4) & "LOG_NUM,"
                sSQL(4) = sSQL(4) & "CALL_LOG,"
                sSQL(4) = sSQL(4) & "OPER_LOG,"
                sSQL(4) = sSQL(4) & "YEAR_LOG,"
                sSQL(4) = sSQL(4) & "TIPO_CONTEST,"
                sSQL(4) = sSQL(4) & "PROG_LOG,"
                sSQL(4) = sSQL(4) & "CART_LOG,"
                sSQL(4) = sSQL(4) & "AT_NAT_LOG,"
                sSQL(4) = sSQL(4) & "KEY_LOG,"
                sSQL(4) = sSQL(4) & "ABBIN_LOG,"
                sSQL(4) = sSQL(4) & "NUM_ABBIN_LOG,"
                sSQL(4) = sSQL(4) & "LOG_SIN_MUL,"
                sSQL(4) = sSQL(4) & "NAME_LOG,"
                sSQL(4) = sSQL(4) & "LOG_USE,"
                sSQL(4) = sSQL(4) & "LOG_ANNUL,"
                sSQL(4) = sSQL(4) & "LOG_CODE_DT,"
                sSQL(4) = sSQL(4) & "PV_RES_SIG,"
                sSQL(4) = sSQL(4) & "PV_RTX_SIG,"
                sSQL(4) = sSQL(4) & "REG_RES_SIG,"
                sSQL(4) = sSQL(4) & "REG_RTX_SIG,"
                sSQL(4) = sSQL(4) & "COUNTRY_RES,"
                sSQL(4) = sSQL(4) & "COUNTRY_RTX,"
                sSQL(4) = sSQL(4) & "PREFIX_RES,"
                sSQL(4) = sSQL(4) & "PREFIX_RTX,"
                sSQL(4) = sSQL(4) & "LOG_STROKE,"
                sSQL(4) = sSQL(4) & "LOG_WD_YL_HUN,"
                sSQL(4) = sSQL(4) & "ABBIN_KEY,"
                sSQL(4) = sSQL(4) & "SCORE,"
                sSQL(4) = sSQL(4) & "PREF_LOG,"
                sSQL(4) = sSQL(4) & "CLUB_LOG,"
                sSQL(4) = sSQL(4) & "UNIT_LOG,"
                sSQL(4) = sSQL(4) & "STA_SP_AWC,"
                sSQL(4) = sSQL(4) & "TIPO_LOG,"
                sSQL(4) = sSQL(4) & "CALL_MAN_SSP,"
                sSQL(4) = sSQL(4) & "OPER_MAN_SSP,"
                sSQL(4) = sSQL(4) & "CALL_M1,"
                sSQL(4) = sSQL(4) & "OPER_M1,"
                sSQL(4) = sSQL(4) & "CALL_M2,"
                sSQL(4) = sSQL(4) & "OPER_M2,"
                sSQL(4) = sSQL(4) & "ITA_EST"
                sSQL(4) = sSQL(4) & ") VALUES ("
                ' X_Log_Num is set by Assegna_Dati_New_Log before this case is built.
                sSQL(4) = sSQL(4) & X_Log_Num & ","
                sSQL(4) = sSQL(4) & "@P0,"
                sSQL(4) = sSQL(4) & "@P1,"
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(2)) & ","
                sSQL(4) = sSQL(4) & CInt(3) & ","
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(4)) & ","
                sSQL(4) = sSQL(4) & "@P5,"
                sSQL(4) = sSQL(4) & "@P6,"
                sSQL(4) = sSQL(4) & "@P7,"
                sSQL(4) = sSQL(4) & "@P8,"
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(9)) & ","
                sSQL(4) = sSQL(4) & "@P10,"
                sSQL(4) = sSQL(4) & "@P11,"
                sSQL(4) = sSQL(4) & "@P12,"
                sSQL(4) = sSQL(4) & "@P13,"
                sSQL(4) = sSQL(4) & "@P14,"
                sSQL(4) = sSQL(4) & "@P15,"
                sSQL(4) = sSQL(4) & "@P16,"
                sSQL(4) = sSQL(4) & "@P17,"
                sSQL(4) = sSQL(4) & "@P18,"
                sSQL(4) = sSQL(4) & "@P19,"
                sSQL(4) = sSQL(4) & "@P20,"
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(21)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(22)) & ","
                sSQL(4) = sSQL(4) & "@P23,"
                sSQL(4) = sSQL(4) & "@P24,"
                sSQL(4) = sSQL(4) & "@P25,"
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(26)) & ","
                sSQL(4) = sSQL(4) & CInt(X_Dat_Log_New(27)) & ","
                sSQL(4) = sSQL(4) & "@P28,"
                sSQL(4) = sSQL(4) & "@P29,"
                sSQL(4) = sSQL(4) & "@P30,"
                sSQL(4) = sSQL(4) & "@P31,"
                sSQL(4) = sSQL(4) & "@P33,"
                sSQL(4) = sSQL(4) & "@P34,"
                sSQL(4) = sSQL(4) & "@P35,"
                sSQL(4) = sSQL(4) & "@P36,"
                sSQL(4) = sSQL(4) & "@P37,"
                sSQL(4) = sSQL(4) & "@P38,"
                sSQL(4) = sSQL(4) & "@P39)"
            Case 5
            Case 6
                'Conta tutti i record x determinare ultimo
                sSQL(6) = "SELECT MAX(LOG_NUM) AS X_Tot FROM ELENCO_LOG WHERE YEAR_LOG = " & X_Anno_Use
            Case 7
            Case 10
                sSQL(10) = "SELECT * FROM POS_FORM "
                sSQL(10) = sSQL(10) & "WHERE NUM_FORM = " & X_Form_Num
            Case 11
                ' Writes the last position. Unlike the SELECT of case 10, it also requires
                ' CONTEST_TIPO = 3.
                sSQL(11) = "UPDATE POS_FORM SET "
                sSQL(11) = sSQL(11) & "POS_X = " & X_Pos_Form_X & ", "
                sSQL(11) = sSQL(11) & "POS_Y = " & X_Pos_Form_Y & " "
                sSQL(11) = sSQL(11) & "WHERE NUM_FORM = " & X_Form_Num & " "
                sSQL(11) = sSQL(11) & "AND CONTEST_TIPO = 3"
        End Select
    End Sub
    Private Sub Assegna_Stringhe()
        ' Resource strings are chosen by a base number plus X_Lang_V, so each language's text sits
        ' at that offset.
        Me.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(466 + X_Lang_V)))
        rtf_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(466 + X_Lang_V)))
        lbl_Avvi.Text = My.Resources.ResourceManager.GetString("String" & Trim(Str(5)))
    End Sub
    ''' <summary>
    ''' Runs from FormClosed, before the connections are disposed.
    ''' </summary>
    Private Sub Salva_Pos()
        Crea_sSQL(11)
        cmd = New SqlCeCommand(sSQL(11), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
    End Sub
    Private Sub Legge_Pos()
        Dim reader As SqlCeDataReader
        Crea_sSQL(10)
        cmd = New SqlCeCommand(sSQL(10), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        reader = cmd.ExecuteReader()
        ' If several rows match, the last one read wins.
        While reader.Read
            ' The text is converted to Integer implicitly, so a non-numeric value throws.
            X_Form_Pos_X = ((reader("POS_X")).ToString())
            X_Form_Pos_Y = ((reader("POS_Y")).ToString())
        End While
        Me.Location = New Point(X_Form_Pos_X, X_Form_Pos_Y)
    End Sub
    ''' <summary>
    ''' Fills slots 0 to 39 of X_Dat_Log_OLd from the source row. If no row matches, the slots keep
    ''' their previous contents.
    ''' </summary>
    Private Sub Legge_Dati_Log()
        Dim reader As SqlCeDataReader
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        reader = cmd.ExecuteReader()
        While reader.Read()
            X_Dat_Log_OLd(0) = ((reader("CALL_LOG")).ToString())
            X_Dat_Log_OLd(1) = ((reader("OPER_LOG")).ToString())
            X_Dat_Log_OLd(2) = ((reader("YEAR_LOG")).ToString())
            X_Dat_Log_OLd(3) = ((reader("TIPO_CONTEST")).ToString())
            X_Dat_Log_OLd(4) = ((reader("PROG_LOG")).ToString())
            X_Dat_Log_OLd(5) = ((reader("CART_LOG")).ToString())
            X_Dat_Log_OLd(6) = ((reader("AT_NAT_LOG")).ToString())
            X_Dat_Log_OLd(7) = ((reader("KEY_LOG")).ToString())
            X_Dat_Log_OLd(8) = ((reader("ABBIN_LOG")).ToString())
            X_Dat_Log_OLd(9) = ((reader("NUM_ABBIN_LOG")).ToString())
            X_Dat_Log_OLd(10) = ((reader("LOG_SIN_MUL")).ToString())
            X_Dat_Log_OLd(11) = ((reader("NAME_LOG")).ToString())
            X_Dat_Log_OLd(12) = ((reader("LOG_USE")).ToString())
            X_Dat_Log_OLd(13) = ((reader("LOG_ANNUL")).ToString())
            X_Dat_Log_OLd(14) = ((reader("LOG_CODE_DT")).ToString())
            X_Dat_Log_OLd(15) = ((reader("PV_RES_SIG")).ToString())
            X_Dat_Log_OLd(16) = ((reader("PV_RTX_SIG")).ToString())
            X_Dat_Log_OLd(17) = ((reader("REG_RES_SIG")).ToString())
            X_Dat_Log_OLd(18) = ((reader("REG_RTX_SIG")).ToString())
            X_Dat_Log_OLd(19) = ((reader("COUNTRY_RES")).ToString())
            X_Dat_Log_OLd(20) = ((reader("COUNTRY_RTX")).ToString())
            X_Dat_Log_OLd(21) = ((reader("PREFIX_RES")).ToString())
            X_Dat_Log_OLd(22) = ((reader("PREFIX_RTX")).ToString())
            X_Dat_Log_OLd(23) = ((reader("LOG_STROKE")).ToString())
            X_Dat_Log_OLd(24) = ((reader("LOG_WD_YL_HUN")).ToString())
            X_Dat_Log_OLd(25) = ((reader("ABBIN_KEY")).ToString())
            X_Dat_Log_OLd(26) = ((reader("SCORE")).ToString())
            X_Dat_Log_OLd(27) = ((reader("PREF_LOG")).ToString())
            X_Dat_Log_OLd(28) = ((reader("CLUB_LOG")).ToString())
            X_Dat_Log_OLd(29) = ((reader("UNIT_LOG")).ToString())
            X_Dat_Log_OLd(30) = ((reader("STA_SP_AWC")).ToString())
            X_Dat_Log_OLd(31) = ((reader("TIPO_LOG")).ToString())
            X_Dat_Log_OLd(32) = ((reader("ID_LOG")).ToString())
            X_Dat_Log_OLd(33) = ((reader("CALL_MAN_SSP")).ToString())
            X_Dat_Log_OLd(34) = ((reader("OPER_MAN_SSP")).ToString())
            X_Dat_Log_OLd(35) = ((reader("CALL_M1")).ToString())
            X_Dat_Log_OLd(36) = ((reader("OPER_M1")).ToString())
            X_Dat_Log_OLd(37) = ((reader("CALL_M2")).ToString())
            X_Dat_Log_OLd(38) = ((reader("OPER_M2")).ToString())
            X_Dat_Log_OLd(39) = ((reader("ITA_EST")).ToString())
        End While
    End Sub
    ''' <summary>
    ''' Looks up X_Ricerca_Call exactly in DIR_GEN. X_No_Dir is set True first and turned False by
    ''' any row read, so it is cleared only by a match.
    ''' </summary>
    Private Sub Legge_Dir()
        Dim reader As SqlCeDataReader
        Crea_sSQL(1)
        cmd = New SqlCeCommand(sSQL(1), con_D)
        cmd.Parameters.AddWithValue("@CALL", If(X_Ricerca_Call, ""))
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        reader = cmd.ExecuteReader()
        X_No_Dir = True
        While reader.Read
            ' Slots are not in column order. 22, 15 and 17 hold the WD transmit province, region
            ' and country, and 6 and 9 hold the residence province and region;
            ' Assegna_Dati_New_Log(2) maps them to the log slots.
            X_Dat_D(0) = ((reader("CALL")).ToString())
            X_Dat_D(1) = ((reader("CLUB")).ToString())
            X_Dat_D(2) = ((reader("PREFIX")).ToString())
            X_Dat_D(3) = ((reader("UNIT")).ToString())
            X_Dat_D(4) = ((reader("OPER")).ToString())
            X_Dat_D(5) = ((reader("M_F")).ToString())
            X_Dat_D(22) = ((reader("PROV_RTX_SIG_WD")).ToString()) 'Provicia RTX WD
            X_Dat_D(6) = ((reader("PROV_RES_SIG")).ToString()) 'Provincia
            X_Dat_D(15) = ((reader("REG_RTX_SIG_WD")).ToString()) 'Regione RTX WD
            X_Dat_D(9) = ((reader("REG_RES_SIG")).ToString()) 'Regione
            X_Dat_D(10) = ((reader("PROV_RES_SIG")).ToString()) 'Provincia
            X_Dat_D(12) = ((reader("ABIL_SOSPESA")).ToString())
            X_Dat_D(13) = ((reader("ABIL_WD")).ToString())
            X_Dat_D(16) = ((reader("COUNTRY_RES")).ToString()) 'COUNTRY
            X_Dat_D(17) = ((reader("COUNTRY_RTX_WD")).ToString()) 'Sigla Nazione RTX WD
            X_Dat_D(18) = ((reader("E_MAIL_1")).ToString())
            X_Dat_D(19) = ((reader("E_MAIL_2")).ToString())
            X_Dat_D(14) = ((reader("ANNO_VAL")).ToString())
            X_Dat_D(20) = ((reader("ABIL_SOSPESA")).ToString())
            X_Dat_D(21) = ((reader("AT_NOAT")).ToString())
            X_Dat_D(23) = ((reader("ITA_ESTERO")).ToString())
            X_No_Dir = False
        End While
    End Sub
    ''' <summary>
    ''' A suspended call reports 1 even when ABIL_WD is also "N". X_Err_Num is cleared only by the
    ''' caller.
    ''' </summary>
    Private Sub Control_Abil()
        X_Error = False
        If X_Dat_D(12) = "Y" Then
            X_Err_Num = 1 : X_Error = True
        ElseIf X_Dat_D(13) = "N" Then
            X_Err_Num = 2 : X_Error = True
        End If
    End Sub
    ''' <summary>
    ''' Sets X_Error when ELENCO_LOG already holds an open contest log of X_Anno_Use for X_Rice_S
    ''' and X_Log_Cart, so the caller must set both first.
    ''' </summary>
    Private Sub Control_Log()
        'Preliminarmente controlla esistenza contest
        Dim X_Contest As Integer
        Dim reader As SqlCeDataReader
        Crea_sSQL(2)
        X_Error = False
        X_Contest = 0
        cmd = New SqlCeCommand(sSQL(2), con_W)
        cmd.Parameters.AddWithValue("@CALL_LOG", If(X_Rice_S, ""))
        cmd.Parameters.AddWithValue("@CART_LOG", If(X_Log_Cart, ""))
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        reader = cmd.ExecuteReader()
        While reader.Read
            ' COUNT returns one row, and its text converts implicitly to Integer.
            X_Contest = ((reader("X_Conta")).ToString())
        End While
        If X_Contest > 0 Then
            X_Error = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the source log and derives the default new name from it.
    ''' </summary>
    Private Sub Assegna_Dati_Old()
        lbl_Call_C.Text = X_Dat_Log_OLd(0)
        lbl_Ope.Text = X_Dat_Log_OLd(1)
        lbl_Year_C.Text = X_Dat_Log_OLd(2)
        ' PROG_LOG minus one is shown as the record count. A PROG_LOG of 1 shows 0, and in the
        ' same-call case Crea_Copia_Log then skips copying QSOs.
        Dim X_Num_Rec As Integer = X_Dat_Log_OLd(4)
        X_Num_Rec = X_Num_Rec - 1
        lbl_Num_Rec.Text = Trim(Str(X_Num_Rec))
        If X_Dat_Log_OLd(5) = "C" Then
            chb_Cart.Checked = True
            X_Log_Cart = "C"
        Else
            chb_Cart.Checked = False
            X_Log_Cart = "N"
        End If
        lbl_Name_Old.Text = X_Dat_Log_OLd(11)
        lbl_Gen.Text = X_Dat_Log_OLd(24)
        ' Gender "F" gives "LAD" and anything else gives "HUN" after the three-letter cut.
        If X_Dat_Log_OLd(24) = "F" Then X_Log_Tipo = "LADY" Else X_Log_Tipo = "HUNTER"
        X_Log_Tipo = X_Log_Tipo.Substring(0, 3)
        Dim X_ANN As String = ""
        ' Str puts a leading space before a non-negative number, so for a four-digit year
        ' Substring(3, 2) takes its last two digits.
        X_ANN = Str(X_Year_Utc)
        X_ANN = X_ANN.Substring(3, 2)
        If X_Dat_Log_OLd(12) = "Y" Then lbl_Call_C.BackColor = Color.Lime Else lbl_Call_C.BackColor = Color.White
        If X_Dat_Log_OLd(24) = "F" Then lbl_Ope.BackColor = Color.Pink Else lbl_Ope.BackColor = Color.White
        ' Example: call "3AT5", gender not "F" and no paper flag give "3AT5_C_WD_HUN_N_", then the
        ' two year digits and ".log".
        lbl_Name_New.Text = X_Dat_Log_OLd(0) & "_C_WD_" & X_Log_Tipo & "_" & X_Log_Cart & "_" & X_ANN & ".log"
    End Sub
    Private Sub Assegna_Dati_New_Log(ByVal X_Sc As Integer)
        Select Case X_Sc
            Case 1
                'Assegna dati New da altro log
                Dim X As Integer
                ' Copies slots 0 to 40, so every column not reset below keeps the source value,
                ' YEAR_LOG included.
                For X = 0 To 40
                    X_Dat_Log_New(X) = X_Dat_Log_OLd(X)
                Next
                ' Pairing and usage are reset (ABBIN_LOG "N", NUM_ABBIN_LOG "0", LOG_USE "N",
                ' LOG_ANNUL "N"), while the paper flag and the name come from the form.
                X_Dat_Log_New(8) = "N"
                If chb_Cart.Checked = True Then
                    X_Dat_Log_New(5) = "C"
                Else
                    X_Dat_Log_New(5) = "N"
                End If
                X_Dat_Log_New(9) = "0"
                X_Dat_Log_New(11) = Trim(lbl_Name_New.Text)
                X_Dat_Log_New(12) = "N"
                X_Dat_Log_New(13) = "N"
                ' X_Log_Num becomes the highest LOG_NUM of X_Anno_Use plus one, e.g. 0 + 1 = 1
                ' when that year has no logs.
                Conta_Log()
                X_Log_Num = X_Log_Num + 1
            Case 2
                ' As case 1, then the station found by btn_Find_Click (X_Dat_D) takes the old one's place.
                Assegna_Dati_New_Log(1)
                X_Dat_Log_New(0) = X_Dat_D(0)
                X_Dat_Log_New(1) = X_Dat_D(4)
                X_Dat_Log_New(15) = X_Dat_D(6)
                X_Dat_Log_New(16) = X_Dat_D(22)
                X_Dat_Log_New(17) = X_Dat_D(9)
                X_Dat_Log_New(18) = X_Dat_D(15)
                X_Dat_Log_New(19) = X_Dat_D(16)
                X_Dat_Log_New(20) = X_Dat_D(17)
                ' PREFIX_RES, PREFIX_RTX and PREF_LOG all take the directory prefix, which
                ' Crea_sSQL(4) then passes through CInt.
                X_Dat_Log_New(21) = X_Dat_D(2)
                X_Dat_Log_New(22) = X_Dat_D(2)
                X_Dat_Log_New(24) = X_Dat_D(5)
                X_Dat_Log_New(27) = X_Dat_D(2)
                X_Dat_Log_New(28) = X_Dat_D(1)
                X_Dat_Log_New(29) = X_Dat_D(3)
                ' Three-letter type set by the second Nome_Log call in btn_Find_Click.
                X_Dat_Log_New(31) = X_Log_Tipo
        End Select
    End Sub
    Private Sub Scrive_Elenco_Log()
        Crea_sSQL(4)
        cmd = New SqlCeCommand(sSQL(4), con_W)
        Dim X_Par As Integer
        ' This list must equal the @Pn placeholders of Crea_sSQL(4). A slot holding Nothing is
        ' sent as an empty string.
        For Each X_Par In New Integer() {0, 1, 5, 6, 7, 8, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 23, 24, 25, 28, 29, 30, 31, 33, 34, 35, 36, 37, 38, 39}
            cmd.Parameters.AddWithValue("@P" & X_Par, If(X_Dat_Log_New(X_Par), ""))
        Next
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Copies the QSOs of the source log (lbl_Id_C) into the new one, under its call, operator,
    ''' gender and number.
    ''' </summary>
    Private Sub Scrive_Dati_Log()
        ' The same column list is used for the insert and the SELECT, so each value lands in its
        ' own column. Only the owner columns and NUM_LOG are replaced.
        Dim X_Col As String = "PROG_INV,PROG_RIC,CALL_COL,NOME_OPER,GEN_OPE,COUNTRY_COL,DATA_COL,TIME_COL,COL_ANN,DATA_ANN," & _
            "ANNO_LOG,PROV_USER_SIG,DAT_TIM,DAT_MOD,COD_MOD,POINT_COL,NU_MOD,COLL_FT,PREFIX_COL,CLUB_COL,UNIT_COL,LOG_IMP_NUM," & _
            "STROKE,PREFIX_STROKE,QSO_RST,QSO_MODE,QSO_BAND,CQ_ZONE,AT_CONT,CONT_DESC,AT_NOAT,ITU_ZON"
        ' Picks the source log's QSO rows by the old call, the old year and the LOG_NUM of
        ' ELENCO_LOG row lbl_Id_C. The new rows carry X_Log_Num, so they do not match this filter
        ' themselves.
        cmd = New SqlCeCommand("INSERT INTO LOG_WD (" & X_Col & ",CALL_USER,NAME_USER,GEN_USE,NUM_LOG) SELECT " & X_Col & _
            ",@CALL,@OPER,@GEN,@NUM FROM LOG_WD WHERE CALL_USER = @OLD AND ANNO_LOG = @ANNO " & _
            "AND NUM_LOG IN (SELECT LOG_NUM FROM ELENCO_LOG WHERE ID_LOG = @ID)", con_W)
        cmd.Parameters.AddWithValue("@CALL", X_Dat_Log_New(0))
        cmd.Parameters.AddWithValue("@OPER", X_Dat_Log_New(1))
        cmd.Parameters.AddWithValue("@GEN", X_Dat_Log_New(24))
        cmd.Parameters.AddWithValue("@NUM", X_Log_Num)
        cmd.Parameters.AddWithValue("@OLD", X_Dat_Log_OLd(0))
        cmd.Parameters.AddWithValue("@ANNO", CInt(X_Dat_Log_OLd(2)))
        cmd.Parameters.AddWithValue("@ID", CInt(lbl_Id_C.Text))
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Builds the new name from the typed prefix, club and unit (X_Lb), not from the found call.
    ''' The gender in lbl_Gen picks LAD or HUN.
    ''' </summary>
    Private Sub Nome_Log()
        If lbl_Gen.Text = "F" Then X_Log_Tipo = "LADY" Else X_Log_Tipo = "HUNTER"
        If X_Log_Tipo = "" Then Exit Sub
        X_Log_Tipo = X_Log_Tipo.Substring(0, 3)
        Dim X_ANN As String = ""
        X_ANN = Str(X_Year_Utc)
        X_ANN = X_ANN.Substring(3, 2)
        lbl_Name_New.Text = X_Lb(0) & X_Lb(1) & X_Lb(2) & "_C_WD_" & X_Log_Tipo & "_" & X_Log_Cart & "_" & X_ANN & ".log"
    End Sub
    ''' <summary>
    ''' X_Rn 2 (another call) copies the QSO rows every time, and X_Rn 1 only when lbl_Num_Rec is
    ''' above zero. In both cases the ELENCO_LOG row is written first.
    ''' </summary>
    Private Sub Crea_Copia_Log(ByVal X_Rn As Integer)
        If X_Rn = 2 Then
            Assegna_Dati_New_Log(2)
            Scrive_Elenco_Log()
            Scrive_Dati_Log()
        Else
            Assegna_Dati_New_Log(1)
            Scrive_Elenco_Log()
            If CInt(lbl_Num_Rec.Text) > 0 Then Scrive_Dati_Log()
        End If
    End Sub
    Private Sub Conta_Log()
        Dim reader As SqlCeDataReader
        Crea_sSQL(6)
        cmd = New SqlCeCommand(sSQL(6), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        reader = cmd.ExecuteReader()
        While reader.Read()
            ' Val turns the empty text of a NULL maximum into 0.
            X_Log_Num = Val((reader("X_Tot")).ToString())
        End While
    End Sub
End Class
