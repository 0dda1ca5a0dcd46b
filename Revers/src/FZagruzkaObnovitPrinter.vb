''' <summary>
''' Progress window that the caller drives step by step: StartObnovitPrinterProcess shows it on
''' first use and updates its title and bar, and EndProcess hides it again.
''' </summary>
Public Class FZagruzkaObnovitPrinter

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
    End Sub

    'ОКНО ХОДА ОБНОВЛЕНИЯ СПИСКОВ ПРИНТЕРОВ, ФОРМАТОВ И ПРОВЕРКИ ШАБЛОНОВ
    Public Sub StartObnovitPrinterProcess(ByVal Titul As String, ByVal BarMax As Integer, ByVal BarValue As Integer)
        On Error Resume Next
        If Me.Visible = False Then Me.Show()
        TXT_Process.Text = Titul
        UserNewProgressBar.Maximum = BarMax
        UserNewProgressBar.Value = BarValue
        ' Pumps pending window messages so the new title and bar value are painted before control
        ' returns to the caller.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Public Sub EndProcess()
        On Error Resume Next
        Me.Hide()
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
