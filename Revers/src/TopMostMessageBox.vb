' Shows a message box owned by a temporary 1x1 top-most form, so the dialog opens above other
' windows, then disposes that form.
Option Strict On
Module TopMostMessageBox
    Public Function Show(Message As String, Title As String, Buttons As MessageBoxButtons, Icon As MessageBoxIcon) As DialogResult
        Dim Top_Most As New Form() With {
                    .Size = New Size(1, 1),
                    .StartPosition = FormStartPosition.Manual
                    }
        Dim pc = Screen.FromHandle(FAOknoPrint.Handle)
        ' The owner sits 100 pixels right and down from the top-left of the screen that holds
        ' FAOknoPrint, so the box opens on that screen.
        Dim p = pc.Bounds.Location + CType(New Point(100, 100), Size)
        Top_Most.Location = p
        Top_Most.Focus()
        Top_Most.BringToFront()
        Top_Most.TopMost = True
        Dim Dialog = MessageBox.Show(Top_Most, Message, Title, Buttons, Icon)
        Top_Most.Dispose()
        Return Dialog
    End Function
End Module
