''' <summary>
''' Shows a waiting window while a drawing-side process runs, polling the drawing variable USERS3
''' with a timer. Each time the form becomes visible it re-centres itself on its owner and calls
''' SubExportListovProverkaDostupnostiCAD, which resets the tick counter, takes a first USERS3
''' reading and starts the timer. Each tick counts up in TXT_NomerExport until USERS3 reads empty or
''' the shared PrervatExportListov flag is set, and then hides the form and stops the timer. The
''' Cancel button sets that flag and hides the form.
''' </summary>
Public Class FOknoExportListovProverka

    Private TXT_NomerExportNomer As Integer = 0
    Private MODEMACRO As String = CType("", String)
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On Error Resume Next
        If Owner IsNot Nothing Then
            Me.Location = New Point(Owner.Location.X + Owner.Width / 2 - Me.Width / 2, Owner.Location.Y + Owner.Height / 2 - Me.Height / 2)
        End If
        Me.Hide()
    End Sub
    Private Sub FOknoExportListovProverka_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' On Error Resume Next
        If Owner IsNot Nothing Then
            Owner.Enabled = True
        End If
        If e.CloseReason = CloseReason.UserClosing Then
            ' Cancelling a user close keeps the form instance alive, so the same window can be
            ' shown again later.
            e.Cancel = True
            sender.Hide()
        End If
        If Owner IsNot Nothing Then
            Owner.Activate()
        End If
    End Sub
    Private Sub FZagruzka_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' On Error Resume Next
        If Owner IsNot Nothing Then
            Me.Location = New Point(Owner.Location.X + Owner.Width / 2 - Me.Width / 2, Owner.Location.Y + Owner.Height / 2 - Me.Height / 2)
        End If
        SubExportListovProverkaDostupnostiCAD()
    End Sub

    Public Sub SubExportListovProverkaDostupnostiCAD()
        ' On Error Resume Next
        TXT_NomerExportNomer = 0
        ' Takes the first reading before the timer starts, because an empty value is what stops
        ' the polling.
        MODEMACRO = ThisDrawing.GetVariable(CType("USERS3", String))
        UserNewProgressBar.Enabled = True
        TimerProverka.Enabled = True

        Application.DoEvents()
        Application.DoEvents()

        SubActivationProgram(Me)
        SubPoverhVsehProgram(Me, True)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles TimerProverka.Tick
        ' On Error Resume Next
        If TimerProverka.Enabled = False Then
            Exit Sub
        End If
        If MODEMACRO = CType("", String) Then
            UserNewProgressBar.Enabled = False
            Me.Hide()
            TimerProverka.Enabled = False
        Else
            TXT_NomerExportNomer = TXT_NomerExportNomer + 1
            TXT_NomerExport.Text = CType(TXT_NomerExportNomer, String)
            TXT_NomerExport.Update()
            Me.Refresh()
            UserNewProgressBar.Refresh()

            If PrervatExportListov = True Then
                Me.Hide()
                TimerProverka.Enabled = False
            End If
        End If

        ' Reads after the checks, so the next tick tests a value that is one interval old.
        MODEMACRO = ThisDrawing.GetVariable(CType("USERS3", String))

        UserNewProgressBar.Refresh()
    End Sub
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        ' On Error Resume Next
        PrervatExportListov = True
        Application.DoEvents()
        Application.DoEvents()
        Me.Hide()
    End Sub
End Class
