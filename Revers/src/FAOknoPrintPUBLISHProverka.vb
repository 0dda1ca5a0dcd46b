''' <summary>
''' Waiting window shown after PDF publishing. StartProverka stores the path list and starts the
''' timer, and each tick counts how many of the files exist. Once all exist, the timer stops, the
''' window hides, each PDF is optionally opened with its associated program, and SubZavershitPUBLISH
''' finishes the run. Cancel and closing by the user only stop the timer and hide the window, so the
''' run is then not finished and no log is written.
''' </summary>
Public Class FAOknoPrintPUBLISHProverka

    Private Faili As New List(Of String)

    'ОЖИДАНИЕ ПОЯВЛЕНИЯ ВСЕХ ФАЙЛОВ ПУБЛИКАЦИИ, ЗАТЕМ ОТКРЫТИЕ PDF (ЕСЛИ НАДО) И КОНЕЦ ПУБЛИКАЦИИ
    Public Sub StartProverka(ByVal SpisokFailov As List(Of String))
        On Error Resume Next
        Faili = SpisokFailov
        UserNewProgressBar.Maximum = Faili.Count
        Me.Show()
        TimerProverka.Enabled = True
    End Sub

    Private Sub TimerProverka_Tick(sender As Object, e As EventArgs) Handles TimerProverka.Tick
        On Error Resume Next
        Dim Gotovo As Integer = 0
        For Each PutFile As String In Faili
            If UnicodeNaitiFail(PutFile) Then Gotovo = Gotovo + 1
        Next
        TXT_Ozidanie.Text = Gotovo & " / " & Faili.Count
        UserNewProgressBar.Value = Gotovo
        ' The timer keeps polling until every path exists. A file that never appears keeps it
        ' running until Cancel.
        If Gotovo < Faili.Count Then Exit Sub
        TimerProverka.Enabled = False
        Me.Hide()
        If FOknoNastrPrintPUBLISH.Check_OpenFilePDF.Checked = True Then
            For Each PutFile As String In Faili
                Process.Start(PutFile)
            Next
        End If
        SubZavershitPUBLISH(Faili.Count)
    End Sub

    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        TimerProverka.Enabled = False
        Me.Hide()
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        TimerProverka.Enabled = False
        If e.CloseReason = CloseReason.UserClosing Then
            ' A close by the user is turned into a hide, so this form instance stays available for
            ' the next run.
            e.Cancel = True
            sender.Hide()
        End If
    End Sub

End Class
