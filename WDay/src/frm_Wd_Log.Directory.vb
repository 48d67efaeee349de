' Event handlers of frm_Wd_Log for editing a station's registry data, copying country data into
' DIR_GEN, showing a tooltip for the gender label and blocking typed input in the date and time
' combos. The registry edit hands prefix, club and unit to frm_Anag, opens it modally with the
' shared mode flags set, then reruns the search on return.
#Region "Imports"
Imports System
Imports System.Data
Imports System.Data.SqlServerCe
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Threading.Thread

#End Region

Partial Public Class frm_Wd_Log
    Inherits System.Windows.Forms.Form

#Region "Dichiarazione Variabili"

#End Region


    ''' <summary>
    ''' When X_Stroke is set, the prefix passed on is the text from X_Rice_pos to the end: for 7
    ''' characters and X_Rice_pos 4, Substring(4, 3) keeps the last three.
    ''' </summary>
    Private Sub btn_Mod_Anag_Click(sender As System.Object, e As System.EventArgs) Handles btn_Mod_Anag.Click
        btn_Mod_Anag.Visible = False
        If X_Stroke = True Then
            Dim X_Rice_Tot As String = txt_Pre_N.Text
            Dim X_Rice_Length As Integer = txt_Pre_N.TextLength - X_Rice_pos

            X_Rice_Tot = X_Rice_Tot.Substring(X_Rice_pos, X_Rice_Length)
            frm_Anag.txt_Pref_I.Text = X_Rice_Tot
        Else
            frm_Anag.txt_Pref_I.Text = txt_Pre_N.Text
        End If

        frm_Anag.txt_Club_I.Text = txt_Club.Text
        frm_Anag.txt_Uni_I.Text = txt_Unit.Text
        ' The mode flags and X_Anag are set before frm_Anag searches and opens, and the flags are
        ' reset once it closes.
        X_Insert = False
        X_Modif = True
        X_Anag = 2
        btn_Inserim.Visible = False

        frm_Anag.btn_Find_M_Click(sender, e)
        ' This form is hidden while the modal dialog is open and shown again afterwards;
        ' btn_Find_Click then reloads the data that may have changed.
        Me.Visible = False
        frm_Anag.ShowDialog()
        Me.Visible = True

        btn_Find_Click(sender, e)
        X_Modif = False
        X_Insert = False


    End Sub

    Private Sub lbl_Gen_MouseHover(sender As System.Object, e As System.EventArgs) Handles lbl_Gen.MouseHover

        If Len(Trim(lbl_Gen.Text)) > 0 Then
            If Len(Trim(lbl_Gen.Text)) > 0 Then

                ' "F" shows Lady and any other non-blank text shows Hunter; a blank label leaves
                ' the tooltip as it was.
                If lbl_Gen.Text = "F" Then
                    toolTip1.SetToolTip(lbl_Gen, "Lady")
                Else
                    toolTip1.SetToolTip(lbl_Gen, "Hunter")
                End If
            End If
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim X_Dat_Vet(5) As String
        Dim X_sSQL, X_sSQL1 As String
        Dim myreader As SqlCeDataReader

        ' For each prefix from 1 to 352, reads CONT_AT, DESC_CON and CQ_ZON_DEF from COUNTRY and
        ' writes them to AT_CONT, CONT_DESC and CQ_ZONE of every DIR_GEN row with that prefix.
        For X_Prefix = 1 To 352
            ' Clearing the array means a prefix with no COUNTRY row writes empty strings, since
            ' the If operators turn Nothing into "".
            Array.Clear(X_Dat_Vet, 0, X_Dat_Vet.Length)


            X_sSQL = "SELECT * FROM COUNTRY WHERE PREFIX = " & X_Prefix

            cmd = New SqlCeCommand(X_sSQL, con_D)

            If con_D.State = ConnectionState.Closed Then con_D.Open()
            myreader = cmd.ExecuteReader

            While myreader.Read()
                'leggo i dati paese
                X_Dat_Vet(0) = myreader("CONT_AT").ToString
                X_Dat_Vet(1) = myreader("DESC_CON").ToString
                X_Dat_Vet(2) = myreader("CQ_ZON_DEF").ToString

            End While


            con_D.Close()

            ' AGGIORNO I DATI ANAGRAFICI DEI PAESI

            X_sSQL1 = "UPDATE DIR_GEN SET "
            X_sSQL1 = X_sSQL1 & "AT_CONT = @AT_CONT,"
            X_sSQL1 = X_sSQL1 & "CONT_DESC = @CONT_DESC,"
            X_sSQL1 = X_sSQL1 & "CQ_ZONE = @CQ_ZONE "

            X_sSQL1 = X_sSQL1 & "WHERE PREFIX = " & X_Prefix

            cmd = New SqlCeCommand(X_sSQL1, con_D)
            cmd.Parameters.AddWithValue("@AT_CONT", If(X_Dat_Vet(0), ""))
            cmd.Parameters.AddWithValue("@CONT_DESC", If(X_Dat_Vet(1), ""))
            cmd.Parameters.AddWithValue("@CQ_ZONE", If(X_Dat_Vet(2), ""))

            If con_D.State = ConnectionState.Closed Then con_D.Open()
            cmd.ExecuteNonQuery()
            con_D.Close()

        Next

        MsgBox("Eseguito")


    End Sub


    Private Sub cmb_Date_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Date.KeyPress
        ' Replacing the typed character with Chr(0) keeps keyboard input out of the combo, so a
        ' value can only come from its list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub cmb_Date_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Date.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The same keyboard block for cmb_Ora.
    ''' </summary>
    Private Sub cmb_Ora_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Ora.KeyPress
        e.KeyChar = Chr(0)

    End Sub

    Private Sub cmb_Ora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Ora.SelectedIndexChanged

    End Sub

    Private Sub cmb_Time_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Time.KeyPress

        ' The same keyboard block for cmb_Time.
        e.KeyChar = Chr(0)
    End Sub
End Class
