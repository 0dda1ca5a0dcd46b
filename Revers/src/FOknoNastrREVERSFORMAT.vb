''' <summary>
''' Settings panel for REVERS string formats, placed at the top-left of its container on load. Save
''' clears FailININeZapisan, writes the formats through FOknoNastrModulINI and shows a saved
''' message. The add, remove and view buttons each call a module routine.
''' </summary>
Public Class FOknoNastrREVERSFORMAT

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Cleared before each save, as in the other settings panels.
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrREVERSStringFormat()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    Private Sub Button_AddREVERSStringFormat_Click(sender As Object, e As EventArgs) Handles Button_AddREVERSStringFormat.Click
        On Error Resume Next
        SubAddREVERSStringFormat()
    End Sub

    Private Sub Button_RemoveREVERSStringFormat_Click(sender As Object, e As EventArgs) Handles Button_RemoveREVERSStringFormat.Click
        On Error Resume Next
        SubRemoveREVERSStringFormat()
    End Sub

    Private Sub Button_ViewREVERSStringFormat_Click(sender As Object, e As EventArgs) Handles Button_ViewREVERSStringFormat.Click
        On Error Resume Next
        SubViewREVERSStringFormat()
    End Sub

End Class
