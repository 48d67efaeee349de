' Filters keystrokes and moves focus through the data-entry fields of frm_Anag_Mod_Ins, and fills
' its captions from resource strings. Each KeyPress handler uppercases or filters the typed
' character and replaces rejected ones with Chr(0). On Enter it moves focus onward once the field
' holds text, giving a fixed order: txt_Cap_Re_I, txt_Cap_Rt_I, txt_Ema_1_I, txt_Ema_2_I,
' cmb_Country_I, txt_Ita_Est_I, cmb_Zon, cmb_Itu, btn_Salv_02, with cmb_Pvre and cmb_Pvrt leading
' into txt_Cap_Re_I. The two e-mail boxes share X_Last_chr and X_Control_Ema with their
' TextChanged handlers to refuse a second "@" and repeated punctuation. The province combos pass
' their code to Legge_Region through X_Reg_Cer and, on mouse hover, read PROV_NAM over con_D into
' a tooltip.
Imports System.Data.SqlServerCe

Partial Public Class frm_Anag_Mod_Ins
    Inherits System.Windows.Forms.Form

    Private Sub txt_Cap_Re_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Re_I.KeyPress

        ' Uppercasing first means lowercase letters reach the 65–90 test as capitals, so "a"
        ' arrives as "A" (65) and is kept.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16 = Asc(e.KeyChar)
        ' Enter (13) is swallowed as Chr(0) and moves focus to txt_Cap_Rt_I only when the box
        ' already holds text, so an empty field cannot be skipped with Enter.
        If X_Key = 13 And txt_Cap_Re_I.TextLength > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            txt_Cap_Rt_I.Focus()
        ElseIf X_Key = 13 And txt_Cap_Re_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 8 And txt_Cap_Re_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Cap_Re_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 47 And X_Key < 58 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 32 And txt_Cap_Re_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 32 And txt_Cap_Re_I.TextLength > 1 Then
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key > 64 And X_Key < 91 Then
            e.KeyChar = Chr(X_Key)

        Else
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        End If


    End Sub

    Private Sub txt_Cap_Re_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Cap_Re_I.TextChanged

    End Sub
    Private Sub txt_Cap_Rt_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Cap_Rt_I.KeyPress

        ' Same rules as txt_Cap_Re_I_KeyPress; only the Enter target differs, here txt_Ema_1_I.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16 = Asc(e.KeyChar)
        If X_Key = 13 And txt_Cap_Rt_I.TextLength > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            txt_Ema_1_I.Focus()
        ElseIf X_Key = 13 And txt_Cap_Rt_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 8 And txt_Cap_Rt_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Cap_Rt_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 47 And X_Key < 58 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 32 And txt_Cap_Rt_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 32 And txt_Cap_Rt_I.TextLength > 1 Then
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key > 64 And X_Key < 91 Then
            e.KeyChar = Chr(X_Key)

        Else
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        End If


    End Sub

    Private Sub txt_Cap_Rt_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Cap_Rt_I.TextChanged

    End Sub
    Private Sub txt_Ema_1_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema_1_I.KeyPress

        ' X_Control_Ema is recomputed from the text before the key is applied, so it tells whether
        ' an "@" is already present; InStr returns the position, and any nonzero position counts
        ' as True.
        If InStr(txt_Ema_1_I.Text, "@") Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If

        ' No uppercasing here, so lowercase letters (97–122) are accepted as typed.
        Dim X_Key As Int16 = Asc(e.KeyChar)

        If X_Key = 13 And txt_Ema_1_I.TextLength > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            txt_Ema_2_I.Focus()
        ElseIf X_Key = 13 And txt_Ema_1_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 8 And txt_Ema_1_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 95 And txt_Ema_1_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 95 And txt_Ema_1_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Ema_1_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Ema_1_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 46 And txt_Ema_1_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 46 And txt_Ema_1_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 64 And txt_Ema_1_I.TextLength > 0 And X_Control_Ema = False Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 64 And txt_Ema_1_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 64 And X_Key < 91 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 96 And X_Key < 123 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 47 And X_Key < 58 Then
            e.KeyChar = Chr(X_Key)
        Else
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        End If

    End Sub
    Private Sub txt_Ema_1_I_LostFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_1_I.LostFocus
        ' The flag is reset on leaving, since txt_Ema_2_I uses the same field.
        X_Control_Ema = False
    End Sub
    Private Sub txt_Ema_1_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Ema_1_I.TextChanged
        ' Keeps X_Last_chr equal to the last character of the text, e.g. "ab." gives "."; when the
        ' box becomes empty the previous value stays. txt_Ema_2_I_TextChanged writes the same
        ' field.
        Dim X_Mystr As String = Me.txt_Ema_1_I.Text
        Dim My_Pos As Integer = Me.txt_Ema_1_I.TextLength - 1
        If Me.txt_Ema_1_I.TextLength > 0 Then X_Last_chr = X_Mystr.Substring(My_Pos, 1)

        ' Also sets X_Control_Ema when the text ends in "@", including text set from code rather
        ' than typed.
        If X_Last_chr = "@" Then X_Control_Ema = True

    End Sub

    Private Sub txt_Ema_2_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ema_2_I.KeyPress

        ' Same filtering as txt_Ema_1_I_KeyPress, with the branches in a different order.
        If InStr(txt_Ema_2_I.Text, "@") Then
            X_Control_Ema = True
        Else
            X_Control_Ema = False
        End If

        Dim X_Key As Int16 = Asc(e.KeyChar)

        If X_Key = 8 And txt_Ema_2_I.TextLength > 0 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 13 And txt_Ema_2_I.TextLength > 0 Then
            cmb_Country_I.Focus()

        ElseIf X_Key = 64 And txt_Ema_2_I.TextLength > 0 And X_Control_Ema = False Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 64 And txt_Ema_2_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 46 And txt_Ema_2_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 46 And txt_Ema_2_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Ema_2_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 45 And txt_Ema_2_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 95 And txt_Ema_2_I.TextLength > 0 Then
            If X_Last_chr = Chr(X_Key) Then
                X_Key = 0
            End If
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key = 95 And txt_Ema_2_I.TextLength = 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key > 64 And X_Key < 91 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 96 And X_Key < 123 Then
            e.KeyChar = Chr(X_Key)
        ElseIf X_Key > 47 And X_Key < 58 Then
            e.KeyChar = Chr(X_Key)
        Else
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        End If
    End Sub
    Private Sub txt_Ema_2_I_LostFocus(sender As Object, e As System.EventArgs) Handles txt_Ema_2_I.LostFocus
        X_Control_Ema = False
    End Sub

    Private Sub txt_Ema_2_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Ema_2_I.TextChanged
        Dim X_Mystr As String = Me.txt_Ema_2_I.Text
        Dim My_Pos As Integer = Me.txt_Ema_2_I.TextLength - 1
        If Me.txt_Ema_2_I.TextLength > 0 Then X_Last_chr = X_Mystr.Substring(My_Pos, 1)

        If X_Last_chr = "@" Then X_Control_Ema = True

    End Sub
    Private Sub txt_Ita_Est_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Ita_Est_I.KeyPress

        ' After uppercasing, only N (78) and Y (89) are kept, and the box is emptied first so it
        ' holds one letter, e.g. typing "y" over "N" leaves "Y".
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)
        If X_Key = 78 Or X_Key = 89 Then
            txt_Ita_Est_I.Text = ""
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And txt_Ita_Est_I.TextLength = 0 Then
            Exit Sub
        ElseIf X_Key = 13 And txt_Ita_Est_I.TextLength > 0 Then
            cmb_Zon.Focus()
            X_Key = 0
            e.KeyChar = Chr(X_Key)
        Else
            X_Key = 0

            e.KeyChar = Chr(X_Key)
        End If

    End Sub
    Private Sub txt_Ita_Est_I_TextChanged(sender As Object, e As System.EventArgs) Handles txt_Ita_Est_I.TextChanged

        ' Emptying the text in txt_Ita_Est_I_KeyPress raises this handler once with "" and again
        ' with the new letter, so the four fields are first cleared and then set, and
        ' Assegna_Abilitazioni runs twice per accepted key.
        If txt_Ita_Est_I.Text = "Y" Then
            ' Only the exact text "Y" fills both province combos with "IE" and both region labels
            ' with "ITE"; any other value, "N" included, blanks all four.
            cmb_Pvre.Text = "IE"
            cmb_Pvrt.Text = "IE"
            lbl_Reg_Re_I.Text = "ITE"
            lbl_Reg_Rt_I.Text = "ITE"

        Else
            cmb_Pvre.Text = ""
            cmb_Pvrt.Text = ""
            lbl_Reg_Re_I.Text = ""
            lbl_Reg_Rt_I.Text = ""
        End If

        ' Runs on every text change, with the current values of txt_Pref_I, txt_Club_I, txt_Uni_I,
        ' txt_Ita_Est_I and lbl_Onor.
        Assegna_Abilitazioni(txt_Pref_I.Text, txt_Club_I.Text, txt_Uni_I.Text, txt_Ita_Est_I.Text, lbl_Onor.Text)
    End Sub
    Private Sub cmb_Pvre_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvre.KeyPress

        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)

        ' Enter is always swallowed; it calls Legge_Region(1) and moves on only when the text is
        ' exactly two characters, and with more than two it falls to the last branch and is
        ' dropped.
        If X_Key = 13 And Len(cmb_Pvre.Text) < 2 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And Len(cmb_Pvre.Text) = 2 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            ' The "" & form turns a Nothing text into an empty string, so X_Reg_Cer is never
            ' Nothing.
            X_Reg_Cer = "" & cmb_Pvre.Text
            Legge_Region(1)
            cmb_Pvrt.Focus()

        ElseIf X_Key > 64 And X_Key < 91 Then

            ' Each letter first empties the box, so typing leaves a single letter; a two-letter
            ' code comes from picking a list item or from text set in code, such as "IE".
            cmb_Pvre.Text = ""
            e.KeyChar = Chr(X_Key)
        Else

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        End If

    End Sub
    Private Sub cmb_Pvre_MouseHover(sender As Object, e As System.EventArgs) Handles cmb_Pvre.MouseHover

        ' Hovering over an empty combo does nothing; otherwise X_Prov_Cer is set before
        ' Crea_sSQL(0) runs and sSQL(0) is executed on con_D.
        X_Prov_Cer = "" & cmb_Pvre.Text
        If X_Prov_Cer = "" Then Exit Sub

        Dim myReader As SqlCeDataReader


        Dim X_Province As String = ""


        ' provincia
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        myReader = Nothing
        Try
            myReader = cmd.ExecuteReader()
            ' Only the last row's PROV_NAM survives the loop; with no rows the tooltip is set to
            ' an empty string.
            Do While myReader.Read
                X_Province = "" & myReader("PROV_NAM").ToString
            Loop
        Finally
            ' The reader and command are disposed and con_D is closed even when ExecuteReader
            ' throws, and also when con_D was already open before this handler.
            If myReader IsNot Nothing Then myReader.Dispose()
            cmd.Dispose()
            con_D.Close()
        End Try
        toolTip2.SetToolTip(cmb_Pvre, X_Province)
    End Sub
    Private Sub cmb_Pvre_I_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Pvre.SelectedIndexChanged
        ' Picking a list item does what Enter does in cmb_Pvre_I_KeyPress and also copies the code
        ' into cmb_Pvrt.
        X_Reg_Cer = "" & cmb_Pvre.Text
        Legge_Region(1)
        cmb_Pvrt.Text = cmb_Pvre.Text
        cmb_Pvrt.Focus()
    End Sub
    Private Sub cmb_Pvrt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Pvrt.KeyPress

        ' Same rules as cmb_Pvre_I_KeyPress, but it calls Legge_Region(2) and moves to
        ' txt_Cap_Re_I.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)

        If X_Key = 13 And Len(cmb_Pvrt.Text) < 2 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And Len(cmb_Pvrt.Text) = 2 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            X_Reg_Cer = "" & cmb_Pvrt.Text
            Legge_Region(2)
            txt_Cap_Re_I.Focus()

        ElseIf X_Key > 64 And X_Key < 91 Then

            cmb_Pvrt.Text = ""
            e.KeyChar = Chr(X_Key)
        Else

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        End If
    End Sub
    Private Sub cmb_Pvrt_MouseHover(sender As Object, e As System.EventArgs) Handles cmb_Pvrt.MouseHover

        ' Same lookup as cmb_Pvre_MouseHover, shown through toolTip3 on cmb_Pvrt.
        X_Prov_Cer = "" & cmb_Pvrt.Text
        If X_Prov_Cer = "" Then Exit Sub
        Dim myReader As SqlCeDataReader

        Dim X_Province As String = ""

        ' provincia
        Crea_sSQL(0)
        cmd = New SqlCeCommand(sSQL(0), con_D)
        If con_D.State = ConnectionState.Closed Then con_D.Open()
        myReader = Nothing
        Try
            myReader = cmd.ExecuteReader()
            Do While myReader.Read
                X_Province = "" & myReader("PROV_NAM").ToString
            Loop
        Finally
            If myReader IsNot Nothing Then myReader.Dispose()
            cmd.Dispose()
            con_D.Close()
        End Try
        toolTip3.SetToolTip(cmb_Pvrt, X_Province)

    End Sub
    Private Sub cmb_Pvrt_I_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Pvrt.SelectedIndexChanged
        ' Selecting an item calls Legge_Region(2) without copying the code anywhere.
        X_Reg_Cer = "" & cmb_Pvrt.Text
        Legge_Region(2)
        txt_Cap_Re_I.Focus()
    End Sub
    Private Sub cmb_Country_I_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Country_I.KeyPress
        ' Only Enter is handled: it is always swallowed and moves to txt_Ita_Est_I only when the
        ' box has text, while every other key passes through uppercased.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)

        If X_Key = 13 And Len(cmb_Country_I.Text) = 0 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And Len(cmb_Country_I.Text) > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            txt_Ita_Est_I.Focus()
        End If
    End Sub
    Private Sub cmb_Country_I_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Country_I.SelectedIndexChanged

        ' A blank entry only clears lbl_Coun_Rtx_I and leaves X_Pref_C and lbl_Pw as they were.
        If Trim(cmb_Country_I.Text) = "" Then
            lbl_Coun_Rtx_I.Text = ""
        Else
            ' CInt expects numeric text, e.g. "39" gives 39; non-numeric text raises
            ' InvalidCastException here.
            X_Pref_C = CInt(cmb_Country_I.Text)
            lbl_Pw.Text = "" & cmb_Country_I.Text
            Legge_Country(2)
        End If
    End Sub
    Private Sub cmb_Zon_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Zon.KeyPress
        ' Same Enter handling as cmb_Country_I_KeyPress, moving on to cmb_Itu.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)

        If X_Key = 13 And Len(cmb_Zon.Text) = 0 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And Len(cmb_Zon.Text) > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            cmb_Itu.Focus()
        End If
    End Sub
    Private Sub cmb_Zon_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Zon.SelectedIndexChanged

    End Sub
    Private Sub cmb_Itu_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmb_Itu.KeyPress
        ' Same pattern; Enter with text moves focus to btn_Salv_02.
        e.KeyChar = UCase(e.KeyChar)
        Dim X_Key As Int16
        X_Key = Asc(e.KeyChar)

        If X_Key = 13 And Len(cmb_Itu.Text) = 0 Then

            X_Key = 0
            e.KeyChar = Chr(X_Key)

        ElseIf X_Key = 13 And Len(cmb_Itu.Text) > 0 Then
            X_Key = 0
            e.KeyChar = Chr(X_Key)
            btn_Salv_02.Focus()
        End If
    End Sub
    Private Sub cmb_Itu_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmb_Itu.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Each caption's resource key is "String" followed by a base number plus X_Lang_V, and Trim
    ''' removes the leading space Str gives positive numbers, e.g. base 181 with X_Lang_V = 0 gives
    ''' " 181" and the key "String181". A key that is not found makes GetString return Nothing,
    ''' which &amp; joins as an empty string.
    ''' </summary>
    Private Sub Assegna_Stringhe()

        ' The window title and lbl_Ins_Mod get the same text, whose second part uses base 572 when
        ' X_Modif is True and 311 otherwise.
        If X_Modif = True Then
            Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(181 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(572 + X_Lang_V)))

            lbl_Ins_Mod.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(181 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(572 + X_Lang_V)))
        Else
            Me.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(181 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))
            lbl_Ins_Mod.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(181 + X_Lang_V))) & " - " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(311 + X_Lang_V)))

        End If

        lbl_Op.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V)))
        lbl_Call.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(98 + X_Lang_V)))
        'label Chiamata nella maschera 1
        lbl_Call_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(98 + X_Lang_V)))
        ' Some captions add fixed English text to the resource string, here " Contest" and, for
        ' lbl_Cr, the "Country " prefix.
        lbl_Abi.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(338 + X_Lang_V))) & " Contest"
        lbl_Avvi_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(237 + X_Lang_V)))


        lbl_Cr.Text = "Country " & My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(317 + X_Lang_V)))
        lbl_Anno.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(351 + X_Lang_V)))

        lbl_Contin.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(381 + X_Lang_V)))

        ' Reuses lbl_Op's base 33 and appends the Ctrl + O hint.
        btn_oper_I.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(33 + X_Lang_V))) & "  Ctrl + O"

        btn_Delet.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(158 + X_Lang_V)))

        btn_Salv_02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(85 + X_Lang_V)))

        btn_Usit_02.Text = My.Resources.Resources.ResourceManager.GetString("String" & Trim(Str(83 + X_Lang_V)))

    End Sub
End Class
