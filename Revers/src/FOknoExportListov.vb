''' <summary>
''' Form that lists layouts and starts their export. Loading centers it over its owner and fills the
''' table, and refresh refills it. Export clears the shared flag PrervatExportListov before running.
''' Cancel and closing set that flag, and the export loop checks it before each row.
''' </summary>
Public Class FOknoExportListov

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
        SubExportListovPoTablicaZapolnitTablicu()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing during an export sets the flag, so the loop stops before its next row instead of
        ' working on a closed form.
        PrervatExportListov = True
    End Sub

    Private Sub Button_Obnovit_Click(sender As Object, e As EventArgs) Handles Button_Obnovit.Click
        On Error Resume Next
        SubExportListovPoTablicaZapolnitTablicu()
    End Sub

    Private Sub Button_Export_Click(sender As Object, e As EventArgs) Handles Button_Export.Click
        On Error Resume Next
        PrervatExportListov = False
        SubExportPoTablicaLeyouts()
    End Sub

    Private Sub Button_Otmena_Click(sender As Object, e As EventArgs) Handles Button_Otmena.Click
        PrervatExportListov = True
    End Sub

End Class
