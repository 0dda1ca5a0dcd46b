Public Class FOknoMSG

    Public Sub MessageSetingsSave(ByVal NameForm As String)
        'запись в файл INI не удалась - вместо сообщения о сохранении показать этот файл
        If FailININeZapisan IsNot Nothing Then
            MsgBox(FailININeZapisan, MsgBoxStyle.Critical, NameForm)
            Exit Sub
        End If
        TopMostMessageBox.Show(TXT_SetingsSave.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub MessageSetingsDefault(ByVal NameForm As String)
        TopMostMessageBox.Show(TXT_SetingsDefault.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
