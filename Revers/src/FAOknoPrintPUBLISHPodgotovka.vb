''' <summary>
''' Progress window for the publish loops. Callers pass a zero-based index before each row, and the
''' window shows it one-based as "n / total". Cancel sets PrervatPUBLISH, which the loops check
''' before each row. DoEvents lets the window repaint and take the click while the loop runs on the
''' same thread.
''' </summary>
Public Class FAOknoPrintPUBLISHPodgotovka

    'ОКНО ХОДА ПУБЛИКАЦИИ, ОТМЕНА - PrervatPUBLISH
    Public Sub StartPodgotovkaProcess(ByVal Titul As String, ByVal BarMax As Integer, ByVal BarValue As Integer)
        On Error Resume Next
        If Me.Visible = False Then Me.Show()
        TXT_Process.Text = Titul & " " & (BarValue + 1) & " / " & BarMax
        UserNewProgressBar.Maximum = BarMax
        UserNewProgressBar.Value = BarValue
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Public Sub EndProcess()
        On Error Resume Next
        Me.Hide()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        PrervatPUBLISH = True
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
