Partial Public Class FOknoNastrShtampFUser2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both handlers run under On Error Resume Next, so a failing step is skipped and the remaining
    ''' calls still run.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        Location = New Point(0, 0)
        SubPoliaTolkoCifri(Me)
    End Sub

    Private Sub Button_Default_Click(sender As Object, e As EventArgs) Handles Button_Default.Click
        On Error Resume Next
        ' The same routine is called with False here and with True before saving. The confirmation
        ' message follows either way, because any failure is skipped.
        SubShtampPoUmolchaniu(Me, False)
        FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        SubShtampPoUmolchaniu(Me, True)
        ' This is reset before each save, the same order that the save handlers in the other
        ' settings forms follow.
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampUser2()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub
End Class
