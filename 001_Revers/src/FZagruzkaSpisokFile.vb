Public Class FZagruzkaSpisokFile

    'ОСТАНОВИТЬ СОХРАНЕНИЕ ИЛИ ОТКРЫТИЕ СПИСКА ФОРМАТОВ
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        PrervSpisokFile = True
    End Sub

End Class
