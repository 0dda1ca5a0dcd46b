''' <summary>
''' A helper dialog that copies the values of the first row of FAOknoShablon.Tablica into every
''' later row, one column per button or seven columns at once with Button_All. It re-centres itself
''' over its owner when loaded and whenever it is shown or hidden. A user close hides it rather than
''' closing it, and the owner is re-enabled and activated. Every handler runs under On Error Resume
''' Next, so a failing cell assignment is skipped and the loop goes on to the next row.
''' </summary>
Public Class FAOknoShablonPoPerviiStroke

    Private Sub Form_Load(sender As Object, E As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Centres the dialog over the owner. For example, owner X 100 and width 800 with dialog
        ' width 200 gives 100 + 400 - 100 = 400; the Y coordinate is worked out the same way from
        ' the heights.
        If Me.Owner Is Nothing = False Then Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)

    End Sub

    Private Sub Form_FormClosing(sender As Object, E As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        ' The owner is re-enabled for every close reason, before the close reason is even checked.
        If Me.Owner Is Nothing = False Then Me.Owner.Enabled = True
        ' Only a user close is cancelled and turned into Hide, so this instance stays usable for
        ' the next show; other close reasons let the form actually close.
        If E.CloseReason = CloseReason.UserClosing Then
            E.Cancel = True
            sender.hide()
        End If
        If Me.Owner Is Nothing = False Then Me.Owner.Activate()
    End Sub

    Private Sub Form_VisibleChanged(sender As Object, E As EventArgs) Handles Me.VisibleChanged
        On Error Resume Next
        ' Centres the dialog again on every visibility change, so it follows the owner if the
        ' owner has moved since the last time.
        If Me.Owner Is Nothing = False Then Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)
    End Sub

    Private Sub Button_Print_Click(sender As Object, E As EventArgs) Handles Button_Print.Click
        On Error Resume Next
        Dim i As Integer
        ' The counter starts at 1 because row 0 is the source. With a RowCount of 0 or 1 the loop
        ' body never runs and nothing changes.
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnPrinter, i).Value = FAOknoShablon.Tablica.Item(ShabColumnPrinter, 0).Value
        Next i
    End Sub

    Private Sub Button_List_Click(sender As Object, E As EventArgs) Handles Button_List.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            ' Each copy button follows the same pattern: row 0's cell in one column is assigned to
            ' that column in each later row.
            FAOknoShablon.Tablica.Item(ShabColumnList, i).Value = FAOknoShablon.Tablica.Item(ShabColumnList, 0).Value
        Next i
    End Sub

    Private Sub Button_Stil_Click(sender As Object, E As EventArgs) Handles Button_Stil.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnStyle, i).Value = FAOknoShablon.Tablica.Item(ShabColumnStyle, 0).Value
        Next i
    End Sub

    Private Sub Button_Mashtab_Click(sender As Object, E As EventArgs) Handles Button_Mashtab.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnScale, i).Value = FAOknoShablon.Tablica.Item(ShabColumnScale, 0).Value
        Next i
    End Sub

    Private Sub Button_Smeshenie_Click(sender As Object, E As EventArgs) Handles Button_Smeshenie.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnSmechenie, i).Value = FAOknoShablon.Tablica.Item(ShabColumnSmechenie, 0).Value
        Next i
    End Sub

    Private Sub Button_Perevorot_Click(sender As Object, E As EventArgs) Handles Button_Perevorot.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnPerevorot, i).Value = FAOknoShablon.Tablica.Item(ShabColumnPerevorot, 0).Value
        Next i
    End Sub

    Private Sub Button_Prirost_Click(sender As Object, E As EventArgs) Handles Button_Prirost.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To FAOknoShablon.Tablica.RowCount - 1
            FAOknoShablon.Tablica.Item(ShabColumnPrirost, i).Value = FAOknoShablon.Tablica.Item(ShabColumnPrirost, 0).Value
        Next i
    End Sub

    Private Sub Button_All_Click(sender As Object, E As EventArgs) Handles Button_All.Click
        On Error Resume Next
        Dim i As Integer
        With FAOknoShablon.Tablica
            ' In each row, all seven columns are copied in one pass, which gives the same result
            ' as pressing the seven single-column buttons in turn.
            For i = 1 To FAOknoShablon.Tablica.RowCount - 1
                .Item(ShabColumnPrinter, i).Value = .Item(ShabColumnPrinter, 0).Value
                .Item(ShabColumnList, i).Value = .Item(ShabColumnList, 0).Value
                .Item(ShabColumnStyle, i).Value = .Item(ShabColumnStyle, 0).Value
                .Item(ShabColumnScale, i).Value = .Item(ShabColumnScale, 0).Value
                .Item(ShabColumnSmechenie, i).Value = .Item(ShabColumnSmechenie, 0).Value
                .Item(ShabColumnPerevorot, i).Value = .Item(ShabColumnPerevorot, 0).Value
                .Item(ShabColumnPrirost, i).Value = .Item(ShabColumnPrirost, 0).Value
            Next i
        End With
    End Sub
End Class
