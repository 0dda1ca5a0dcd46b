'Общая основа панелей окна настроек FAOknoNastroika: место в рамке (0, 0) и кнопки "Сохранить" / "По умолчанию"
Public Class FOknoNastrPanel

    'сохраняет настройки панели (FOknoNastrModulINI)
    Protected Overridable Sub SubSohranit()
    End Sub

    'ставит настройки панели по умолчанию
    Protected Overridable Sub SubDefault()
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
        On Error Resume Next
        SubDefault()
        FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        On Error Resume Next
        FailININeZapisan = Nothing
        SubSohranit()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub
End Class
