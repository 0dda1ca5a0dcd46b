''' <summary>
''' Form for importing files into the drawing. It loads its settings on opening and saves them on
''' closing, and the import button runs SubImportFile only when StartCAD returns True.
''' </summary>
Public Class FOknoImportFile

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SubPoluchitNastroikiOknoImportFile()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SubSohranitNastroikiOknoImportFile()
    End Sub

    Private Sub Button_Import_Click(sender As Object, e As EventArgs) Handles Button_Import.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        SubImportFile()
    End Sub

End Class
