''' <summary>
''' Saves the print table to a tab-separated text file, one line per row with each cell's text in
''' column order, and reads such a file back as table rows. Each loop calls FunctionProcess before
''' every row; it shows this window over FAOknoPrint, moves the bar and returns the shared
''' PrervSpisokFile flag. The Cancel button sets that flag, and each method resets it to False
''' before its loop and hides the window after it.
''' </summary>
Public Class FZagruzkaSpisokFile
    'ФАЙЛ СПИСКА ФОРМАТОВ: СТРОКА ТАБЛИЦЫ ПЕЧАТИ НА СТРОКУ ФАЙЛА, ЗНАЧЕНИЯ ВСЕХ СТОЛБЦОВ ЧЕРЕЗ ТАБУЛЯЦИЮ
    Const FiltrSpisokFile As String = "*.txt|*.txt"

    'ОСТАНОВИТЬ СОХРАНЕНИЕ ИЛИ ОТКРЫТИЕ СПИСКА ФОРМАТОВ
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        PrervSpisokFile = True
    End Sub

    'ХОД РАБОТЫ; True - ПОЛЬЗОВАТЕЛЬ ОСТАНОВИЛ
    Private Function FunctionProcess(ByVal Vsego As Integer, ByVal Nomer As Integer) As Boolean
        On Error Resume Next
        If Me.Visible = False Then Me.Show(FAOknoPrint)
        UserNewProgressBar.Maximum = Vsego
        UserNewProgressBar.Value = Nomer
        Application.DoEvents()
        ' Because DoEvents lets a pending Cancel click run first, the returned flag already
        ' reflects a click made during this step.
        Return PrervSpisokFile
    End Function

    'СОХРАНИТЬ СПИСОК ФОРМАТОВ ТАБЛИЦЫ В ФАЙЛ
    Public Sub SubSaveSpisokFile()
        On Error Resume Next
        Dim Tablica As DataGridView = FAOknoPrint.Print1Tablica
        If Tablica.RowCount = 0 Then
            TopMostMessageBox.Show(FAOknoPrint.TXT_FormatiNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Dialog As New SaveFileDialog With {.Filter = FiltrSpisokFile}
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The shared flag is reset here because a Cancel from an earlier run leaves it True.
        PrervSpisokFile = False
        Dim Stroki As New List(Of String)
        For i As Integer = 0 To Tablica.RowCount - 1
            If FunctionProcess(Tablica.RowCount, i + 1) = True Then Exit For
            Stroki.Add(String.Join(vbTab, Tablica.Rows(i).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value))))
        Next
        Me.Hide()
        ' After a cancel the collected lines are dropped and no file is written.
        If PrervSpisokFile = True Then Exit Sub
        System.IO.File.WriteAllLines(Dialog.FileName, Stroki)
        TopMostMessageBox.Show(FAOknoPrint.TXT_SpisokFormatovSaved.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    'ОТКРЫТЬ СПИСОК ФОРМАТОВ ИЗ ФАЙЛА В ТАБЛИЦУ (ДОБАВИТЬ, ЕСЛИ ОТМЕЧЕНО "ДОБАВЛЯТЬ В ТАБЛИЦУ")
    Public Sub SubOpenSpisokFile()
        On Error Resume Next
        Dim Dialog As New OpenFileDialog With {.Filter = FiltrSpisokFile}
        If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Stroki() As String = System.IO.File.ReadAllLines(Dialog.FileName)
        Dim Tablica As DataGridView = FAOknoPrint.Print1Tablica
        If FAOknoPrint.Check_DobavitVtablicu.Checked = False Then Tablica.Rows.Clear()
        PrervSpisokFile = False
        For i As Integer = 0 To Stroki.Length - 1
            ' A cancel stops adding rows, but rows already added stay and the success message is
            ' still shown.
            If FunctionProcess(Stroki.Length, i + 1) = True Then Exit For
            Dim Stroka As DataGridViewRow = Tablica.Rows(Tablica.Rows.Add(Stroki(i).Split(CChar(vbTab))))
            ' Cells arrive as text, so the print flag is turned into a Boolean; the text True
            ' becomes True, and a value CBool rejects leaves the cell text unchanged.
            Stroka.Cells(StolbecPechatIliNet).Value = CBool(Stroka.Cells(StolbecPechatIliNet).Value)
        Next
        Me.Hide()
        ' Row numbers are rewritten after loading because the number column is filled from the
        ' file like every other column.
        Call SubPereNumerovatStolbec(Tablica, StolbecNomerStroka)
        TopMostMessageBox.Show(FAOknoPrint.TXT_SpisokFormatovOpen.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
