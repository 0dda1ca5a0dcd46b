''' <summary>
''' Dialog form that centres itself over its owner on load and hands each button click to a matching
''' routine. Closing it by the user only hides it, while any other close reason lets it close, and
''' the owner is re-enabled and reactivated either way. Each handler uses On Error Resume Next, so
''' errors raised inside the called routines are ignored.
''' </summary>
Public Class FOknoReversObject
    '===============================================
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        ' With the owner at X=100 and 800 wide and this form 400 wide, X is 100+400-200=300. The
        ' same formula is used for Y.
        If Me.Owner IsNot Nothing Then Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)
    End Sub
    '===============================================
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' The owner is re-enabled for every close reason, before the reason is checked.
        If Me.Owner IsNot Nothing Then Me.Owner.Enabled = True
        ' Cancelling a user close keeps this instance and its control state for the next Show.
        ' Other reasons, such as application exit, let it close.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
        If Me.Owner IsNot Nothing Then Me.Owner.Activate()
    End Sub
    '===============================================
    Private Sub Button_AddReversObject_Click(sender As Object, e As EventArgs) Handles Button_AddReversObject.Click
        On Error Resume Next
        SubAddReversObject()
    End Sub
    Private Sub Button_RemoveReversObject_Click(sender As Object, e As EventArgs) Handles Button_RemoveReversObject.Click
        On Error Resume Next
        SubRemoveReversObject()
    End Sub
    Private Sub Button_ViewReversObject_Click(sender As Object, e As EventArgs) Handles Button_ViewReversObject.Click
        On Error Resume Next
        SubViewReversObject()
    End Sub
    Private Sub Button_AddTableReversObject_Click(sender As Object, e As EventArgs) Handles Button_AddTableReversObject.Click
        On Error Resume Next
        SubAddTableReversObject(False)
    End Sub
End Class
