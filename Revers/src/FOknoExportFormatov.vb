''' <summary>
''' Export dialog: its settings are loaded when it opens and saved when it closes, and the export
''' button runs SubExportFormatov, which reads its options straight from this form.
''' </summary>
Public Class FOknoExportFormatov

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SubPoluchitNastroikiOknoExportFormatov()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SubSohranitNastroikiOknoExportFormatov()
    End Sub

    Private Sub Button_Export_Click(sender As Object, e As EventArgs) Handles Button_Export.Click
        On Error Resume Next
        SubExportFormatov()
    End Sub

End Class
