Public Class FOknoImportFile

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SubPoluchitNastroikiOknoImportFile()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SubSohranitNastroikiOknoImportFile()
    End Sub

End Class
