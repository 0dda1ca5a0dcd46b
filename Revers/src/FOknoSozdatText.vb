''' <summary>
''' Lets the user start text creation, save this window's settings or ask to stop through a shared
''' flag. A user close only hides the form, and every close re-enables and activates the owner.
''' </summary>
Public Class FOknoSozdatText

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If Me.Owner IsNot Nothing Then Me.Owner.Enabled = True
        ' Only user closes are cancelled, so the instance and its values survive for reuse.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
        If Me.Owner IsNot Nothing Then Me.Owner.Activate()
    End Sub

    Private Sub Button_Start_Click(sender As Object, e As EventArgs) Handles Button_Start.Click
        On Error Resume Next
        SubStartSozdatText(False)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        FailININeZapisan = Nothing
        SubSohranitNastroikiOknoSozdatText()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        ' Stopping happens only where other code reads this flag.
        PrervatVstavitText = True
    End Sub
End Class
