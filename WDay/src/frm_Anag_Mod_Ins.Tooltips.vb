' Shows localized tooltips for the controls on this form and keeps its Y/N flag labels, its years
' combo and its seniority label in step. Each text comes from the resource manager under the key
' "String" plus a base index shifted by X_Lang_V, so every message follows the same offset. The
' Y/N labels are state shared between handlers: Chb_Abil_CheckedChanged writes them, and the hover
' handlers read them each time the pointer rests on a label. The tooltip therefore matches the
' label's value at the moment of the hover.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Drawing.Image
Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the other flag labels, this one is tested against "N" rather than "Y", and each value
    ''' has its own text instead of a shared prefix.
    ''' </summary>
    Private Sub lbl_As_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_As.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Accesso all'Attività sportiva derivante dall'Appartenenza al Club *** S/N *******************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        If Me.lbl_As.Text = "N" Then
            ' Str of a positive number starts with a space, so Trim is needed to form the key;
            ' with X_Lang_V at 0, Str(395) is " 395", trimmed to "395", giving "String395".
            A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(395 + X_Lang_V)))
        Else
            A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(394 + X_Lang_V)))
        End If
        ' SetToolTip replaces any earlier text for this control, so repeated hovers don't stack
        ' messages.
        Me.toolTip0.SetToolTip(Me.lbl_As, A_Msg1)
    End Sub

    Private Sub lbl_Awc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Awc.Click

    End Sub

    ''' <summary>
    ''' lbl_Wd, lbl_Ita and lbl_Naz share this pattern, and only the base index and the ToolTip
    ''' component differ between them.
    ''' </summary>
    Private Sub lbl_Awc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Awc.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Associazione WDay Club *** S/N *******************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        Dim A_Msg2 As String
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(392 + X_Lang_V)))
        ' A_Msg2 is the text at index 396 followed by a space and then the flag's own text, so
        ' both variants name the same activity.
        A_Msg2 = My.Resources.ResourceManager.GetString("String" + Trim(Str(396 + X_Lang_V))) + " " + A_Msg1
        ' The comparison is exact and case-sensitive, so "y", "N" or an empty label all get the
        ' prefixed message.
        If Me.lbl_Awc.Text = "Y" Then
            Me.toolTip9.SetToolTip(Me.lbl_Awc, A_Msg1)
        Else
            Me.toolTip9.SetToolTip(Me.lbl_Awc, A_Msg2)
        End If
    End Sub

    Private Sub lbl_Wd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Wd.Click

    End Sub

    Private Sub lbl_Wd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Wd.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Attività di Wind Surf S/N *******************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        Dim A_Msg2 As String
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(391 + X_Lang_V)))
        A_Msg2 = My.Resources.ResourceManager.GetString("String" + Trim(Str(396 + X_Lang_V))) + " " + A_Msg1
        ' Chb_Abil_CheckedChanged sets this label to "N" when the box is checked, so the prefixed
        ' text is shown after that.
        If Me.lbl_Wd.Text = "Y" Then
            Me.toolTip8.SetToolTip(Me.lbl_Wd, A_Msg1)
        Else
            Me.toolTip8.SetToolTip(Me.lbl_Wd, A_Msg2)
        End If
    End Sub

    Private Sub lbl_Ita_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Ita.Click

    End Sub

    Private Sub lbl_Ita_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Ita.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Accesso all'Attività Agonistica Italiana S/N *******************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        Dim A_Msg2 As String
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(390 + X_Lang_V)))
        A_Msg2 = My.Resources.ResourceManager.GetString("String" + Trim(Str(396 + X_Lang_V))) + " " + A_Msg1
        If Me.lbl_Ita.Text = "Y" Then
            Me.toolTip7.SetToolTip(Me.lbl_Ita, A_Msg1)
        Else
            Me.toolTip7.SetToolTip(Me.lbl_Ita, A_Msg2)
        End If
    End Sub

    Private Sub lbl_Naz_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Naz.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Accesso all'Attività Agonistica Nazionale S/N *******************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        Dim A_Msg2 As String
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(389 + X_Lang_V)))
        A_Msg2 = My.Resources.ResourceManager.GetString("String" + Trim(Str(396 + X_Lang_V))) + " " + A_Msg1
        ' lbl_Naz shares toolTip6 with btn_Abil and btn_Delet.
        If Me.lbl_Naz.Text = "Y" Then
            Me.toolTip6.SetToolTip(Me.lbl_Naz, A_Msg1)
        Else
            Me.toolTip6.SetToolTip(Me.lbl_Naz, A_Msg2)
        End If
    End Sub

    Private Sub btn_Abil_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Abil.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Pulsante associa Abilitazioni *****************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(397 + X_Lang_V)))
        ' One ToolTip component keeps a separate text for each control, so reusing toolTip6 here
        ' does not overwrite the text of lbl_Naz or btn_Delet.
        Me.toolTip6.SetToolTip(Me.btn_Abil, A_Msg1)
    End Sub

    Private Sub btn_Delet_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Delet.MouseHover
        ' ************************************************************************************************************************************************
        ' *** Messaggio Tooltips per Pulsante rimozione del record corrente *****************
        ' ************************************************************************************************************************************************
        Dim A_Msg1 As String
        ' The resource text is followed by the literal " Record", which is appended the same way
        ' whatever the value of X_Lang_V.
        A_Msg1 = My.Resources.ResourceManager.GetString("String" + Trim(Str(158 + X_Lang_V))) + " Record"
        Me.toolTip6.SetToolTip(Me.btn_Delet, A_Msg1)
    End Sub

    ''' <summary>
    ''' Rebuilds the country description from whatever prefix code is in txt_Pref_I at the time of
    ''' the click.
    ''' </summary>
    Private Sub lbl_Coun_Res_I_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Coun_Res_I.Click

        ' *** Attivazione popolamento Descrizione del Paese di Residenza
        Legge_Country(Me.txt_Pref_I.Text)

    End Sub

    Private Sub cmb_Anni_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Anni.KeyPress

        ' *** Blocca la digitazione sulla combo numero di anni
        ' Replacing the key with Chr(0) discards every keystroke. The year can then only be picked
        ' from the list, which keeps the text numeric for CInt.
        e.KeyChar = Chr(0)

    End Sub

    Private Sub cmb_Anni_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Anni.SelectedIndexChanged

        ' *** costruisce l'etichetta con l'anzianità associato agli anni di iscrizione
        Me.lbl_Anz.Text = Trim(Str(X_Year_Utc - CInt(Me.cmb_Anni.Text)))

    End Sub

    ''' <summary>
    ''' Checking fixes the four activity flags at "N" and lbl_As at "Y" and locks btn_Abil;
    ''' unchecking unlocks it and has Assegna_Abilitazioni set the flags from the form fields.
    ''' </summary>
    Private Sub Chb_Abil_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chb_Abil.CheckedChanged
        ' *** Associazione a Abilitazione o meno Persona di Sistema
        If Me.Chb_Abil.Checked = True Then

            ' *** Persona Abilitata
            Me.Chb_Abil.BackColor = Color.Red
            Me.btn_Abil.Enabled = False
            ' These are the values the hover handlers read next, so after checking, the four
            ' activity tooltips show their prefixed form and lbl_As shows the text at index 394.
            Me.lbl_Naz.Text = "N"
            Me.lbl_Ita.Text = "N"
            Me.lbl_Wd.Text = "N"
            Me.lbl_Awc.Text = "N"
            Me.lbl_As.Text = "Y"
            ' *** Variabile non Utilizzata
            X_Riprist = False

        Else

            ' *** Persona  non abilitata o successivamente riabilitata
            Me.Chb_Abil.BackColor = System.Drawing.Color.Transparent
            Me.btn_Abil.Enabled = True

            ' Receives the current text of txt_Pref_I, txt_Club_I, txt_Uni_I, txt_Ita_Est_I and
            ' lbl_Onor, so edits made to those fields before unchecking are passed in.
            Call Assegna_Abilitazioni(Me.txt_Pref_I.Text, Me.txt_Club_I.Text, Me.txt_Uni_I.Text, Me.txt_Ita_Est_I.Text, Me.lbl_Onor.Text)
            ' *** Variabile non utilizzata
            X_Riprist = True
            ' Saving is switched on only in this branch; checking the box leaves btn_Salv_02 as it
            ' was.
            Me.btn_Salv_02.Enabled = True

        End If

    End Sub


End Class
