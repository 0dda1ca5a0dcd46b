''' <summary>
''' Window for batch printing. The grid Tablica collects drawing files from a file dialog, a folder
''' or drag and drop, with a duplicate search after each addition. The print buttons start
''' SubStartAutoPrint with mode 1, 2 or 3.
''' </summary>
Public Class FOknoAutoPrint

    'ОКНО ПЕЧАТИ ПАПКИ: СПИСОК ЧЕРТЕЖЕЙ - ОТКРЫТЬ, НАЙТИ, НАПЕЧАТАТЬ ИЛИ ОПУБЛИКОВАТЬ (FOknoAutoPrintModul)
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        SubOknoZakritVladelec(Me, e)
    End Sub

    Private Sub Button_DobavitFaili_Click(sender As Object, e As EventArgs) Handles Button_DobavitFaili.Click
        On Error Resume Next
        SubTablDobavitFaili()
        SubPoiskDublikatovTablNameFile()
    End Sub

    Private Sub Button_DobavitPapku_Click(sender As Object, e As EventArgs) Handles Button_DobavitPapku.Click
        On Error Resume Next
        SubPoluchitVseFailiVPapke()
        SubPoiskDublikatovTablNameFile()
    End Sub

    Private Sub Tablica_DragEnter(sender As Object, e As DragEventArgs) Handles Tablica.DragEnter
        On Error Resume Next
        ' The copy effect is set only for file drops; other data keeps the default no-drop effect,
        ' so DragDrop is not raised for it.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub Tablica_DragDrop(sender As Object, e As DragEventArgs) Handles Tablica.DragDrop
        On Error Resume Next
        If e.Data.GetDataPresent(DataFormats.FileDrop) = False Then Exit Sub
        ' Dropped paths arrive as a string array.
        SubTablDobavitFileDrop(CType(e.Data.GetData(DataFormats.FileDrop), String()), "")
        SubPoiskDublikatovTablNameFile()
    End Sub

    Private Sub Button_UdalitStroku_Click(sender As Object, e As EventArgs) Handles Button_UdalitStroku.Click
        On Error Resume Next
        SubDeleteRows(Tablica)
        ' After deletion the AutoPrintColumnNomer column is renumbered so the numbers stay
        ' consecutive.
        SubPereNumerovatStolbec(Tablica, AutoPrintColumnNomer)
    End Sub

    Private Sub Button_Ochistit_Click(sender As Object, e As EventArgs) Handles Button_Ochistit.Click
        On Error Resume Next
        Tablica.Rows.Clear()
    End Sub

    Private Sub Button_Print_Click(sender As Object, e As EventArgs) Handles Button_Print.Click
        On Error Resume Next
        ' Button_Print passes mode 1, Button_PublishPrinter passes 2 and Button_PUBLISH passes 3.
        SubStartAutoPrint(1)
    End Sub

    Private Sub Button_PublishPrinter_Click(sender As Object, e As EventArgs) Handles Button_PublishPrinter.Click
        On Error Resume Next
        SubStartAutoPrint(2)
    End Sub

    Private Sub Button_PUBLISH_Click(sender As Object, e As EventArgs) Handles Button_PUBLISH.Click
        On Error Resume Next
        SubStartAutoPrint(3)
    End Sub

    Private Sub Button_Stop_Click(sender As Object, e As EventArgs) Handles Button_Stop.Click
        On Error Resume Next
        ' Only sets the shared flag PrervatAutoPrint; nothing is stopped here directly.
        PrervatAutoPrint = True
    End Sub

End Class
