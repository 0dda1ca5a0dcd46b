''' <summary>
''' Sheet-creation window. Its settings are loaded when it opens and saved when it closes. The
''' Create button runs SubSozdatListi, which reads this form's options directly.
''' </summary>
Public Class FOknoSozdatListi

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SubPoluchitNastroikiOknoSozdatListi()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SubSohranitNastroikiOknoSozdatListi()
    End Sub

    Private Sub Button_Sozdat_Click(sender As Object, e As EventArgs) Handles Button_Sozdat.Click
        On Error Resume Next
        SubSozdatListi()
    End Sub

End Class
