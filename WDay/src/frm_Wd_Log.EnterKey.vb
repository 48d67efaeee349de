' Moves focus to the next control when Enter is pressed and any of three text boxes holds text.
Partial Public Class frm_Wd_Log
    Inherits System.Windows.Forms.Form

    Public Sub FuncKeysModule(ByVal value As Keys)
        Select Case value
            ' And applies after the comparison, so a non-empty box gives 13 And True(-1) = 13,
            ' which matches Enter, and an empty box gives 0.
            Case Int(Keys.Enter) And txt_Pre_N.TextLength > 0
                Me.ProcessTabKey(True)
            Case Int(Keys.Enter) And txt_Club.TextLength > 0
                Me.ProcessTabKey(True)
            Case Int(Keys.Enter) And txt_Unit.TextLength > 0
                Me.ProcessTabKey(True)
        End Select
    End Sub
End Class
