''' <summary>
''' Helpers for owned forms: one centres a form over its owner, and the other turns a user close
''' into a hide while re-enabling and re-activating the owner. The form instance therefore survives
''' for later reuse.
''' </summary>
Module ModulOknoVladelec

    'ОКНО ПО ЦЕНТРУ ОКНА-ВЛАДЕЛЬЦА
    Public Sub SubOknoPoCentruVladelca(ByVal Frm As Form)
        On Error Resume Next
        ' Example: owner X 100 and width 800 with form width 200 gives X = 100 + 400 - 100 = 400.
        If Frm.Owner IsNot Nothing Then Frm.Location = New Point(Frm.Owner.Location.X + Frm.Owner.Width / 2 - Frm.Width / 2, Frm.Owner.Location.Y + Frm.Owner.Height / 2 - Frm.Height / 2)
    End Sub

    'ЗАКРЫТИЕ ПОЛЬЗОВАТЕЛЕМ ТОЛЬКО СКРЫВАЕТ ОКНО; ВЛАДЕЛЕЦ СНОВА ДОСТУПЕН
    Public Sub SubOknoZakritVladelec(ByVal Frm As Form, ByVal e As FormClosingEventArgs)
        On Error Resume Next
        If Frm.Owner IsNot Nothing Then Frm.Owner.Enabled = True
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Frm.Hide()
        End If
        If Frm.Owner IsNot Nothing Then Frm.Owner.Activate()
    End Sub

End Module
