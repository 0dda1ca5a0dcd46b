''' <summary>
''' Template editor window. On load, the template, printer and style lists are filled, and the
''' template chosen in the print window is selected, which loads it through the text-change handler.
''' Printer, sheet and style cells are edited with a combo box placed over the double-clicked cell.
''' The sheet list is rebuilt for the row's printer. Saving writes the settings, reselects the
''' template in the print window while IzmenitShablon is held False, and then rebuilds the print
''' table.
''' </summary>
Public Class FAOknoShablon

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
        SubPoluchitSpisokShablonov()
        SubPoluchitSpisokPrinterov()
        SubPoluchitSpisokStiley()
        ' Setting Text raises Combo_Shabloni_TextChanged, which loads this template into the
        ' table.
        Combo_Shabloni.Text = FAOknoPrint.Combo_Shabloni.Text
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        SubOknoZakritVladelec(Me, e)
    End Sub

    Private Sub Combo_Shabloni_TextChanged(sender As Object, e As EventArgs) Handles Combo_Shabloni.TextChanged, Combo_Shabloni.SelectedIndexChanged
        On Error Resume Next
        SubZagruzitShablon(Combo_Shabloni.Text)
    End Sub

    'РЕДАКТИРОВАНИЕ ПРИНТЕРА, ЛИСТА И СТИЛЯ ВЫПАДАЮЩИМ СПИСКОМ ПОВЕРХ ЯЧЕЙКИ
    Private Sub Tablica_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Tablica.CellDoubleClick
        On Error Resume Next
        ' A negative row index means the header was clicked, which is not edited.
        If e.RowIndex < 0 Then Exit Sub
        Dim Combo As ComboBox = Nothing
        If e.ColumnIndex = ShabColumnPrinter Then Combo = Combo_NamePrinter
        If e.ColumnIndex = ShabColumnList Then
            ' The sheet list depends on the row's printer, so it is refilled before the combo is
            ' shown.
            SubPoluchitSpisokFormatov(CStr(Tablica.Item(ShabColumnPrinter, e.RowIndex).Value))
            Combo = Combo_FormatLista
        End If
        If e.ColumnIndex = ShabColumnStyle Then Combo = Combo_StilPeshati
        If Combo Is Nothing Then Exit Sub
        ' The cell rectangle is relative to the grid. Adding the grid's Left and Top places the
        ' combo in the grid parent's coordinates, exactly over the cell.
        Dim CellRect As Rectangle = Tablica.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
        Combo.SetBounds(Tablica.Left + CellRect.X, Tablica.Top + CellRect.Y, CellRect.Width, CellRect.Height)
        ' If the cell value is not in the list, IndexOf gives -1 and nothing is preselected.
        Combo.SelectedIndex = Combo.Items.IndexOf(CStr(Tablica.Item(e.ColumnIndex, e.RowIndex).Value))
        Combo.Visible = True
        Combo.BringToFront()
        Combo.Focus()
        Combo.DroppedDown = True
    End Sub

    Private Sub Combo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Combo_NamePrinter.SelectionChangeCommitted, Combo_FormatLista.SelectionChangeCommitted, Combo_StilPeshati.SelectionChangeCommitted
        On Error Resume Next
        ' The choice is written to the current cell, which is the cell that was double-clicked.
        Tablica.CurrentCell.Value = sender.SelectedItem.ToString
        If sender Is Combo_NamePrinter Then
            'НОВЫЙ ПРИНТЕР - ПЕРВЫЙ ЕГО ЛИСТ
            SubPoluchitSpisokFormatov(Combo_NamePrinter.SelectedItem.ToString)
            ' Changing the printer resets the row's sheet to the new printer's first sheet, so the
            ' row does not keep a sheet from the previous printer.
            Tablica.Item(ShabColumnList, Tablica.CurrentCell.RowIndex).Value = Combo_FormatLista.Items(0).ToString
        End If
        sender.Visible = False
        Tablica.Focus()
    End Sub

    Private Sub Combo_Leave(sender As Object, e As EventArgs) Handles Combo_NamePrinter.Leave, Combo_FormatLista.Leave, Combo_StilPeshati.Leave
        On Error Resume Next
        ' Leaving the combo hides it without writing anything, so clicking away cancels the edit.
        sender.Visible = False
    End Sub

    Private Sub Tablica_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Tablica.CellEndEdit
        On Error Resume Next
        SubShablonMassivVsehDlin()
    End Sub

    Private Sub Button_Vibor_Click(sender As Object, e As EventArgs) Handles Button_Vibor.Click
        On Error Resume Next
        FAOknoShablonVibor.ShowDialog(Me)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Cleared before saving. If SubSohranitOknoAShablon leaves it set, the message is shown
        ' and the print window is left untouched.
        FailININeZapisan = Nothing
        SubSohranitOknoAShablon()
        If FailININeZapisan IsNot Nothing Then FOknoMSG.MessageSetingsSave(Me.Text) : Exit Sub
        'ТАБЛИЦА ПЕЧАТИ ПЕРЕСТРАИВАЕТСЯ ПО СОХРАНЁННОМУ ШАБЛОНУ
        Dim BiloIzmenitShablon As Boolean = IzmenitShablon
        IzmenitShablon = False
        FAOknoPrint.Combo_Shabloni.SelectedIndex = FAOknoPrint.Combo_Shabloni.Items.IndexOf(Combo_Shabloni.Text)
        IzmenitShablon = BiloIzmenitShablon
        SubObnovitTablPoShablonu()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    Private Sub Button_AddStroka_Click(sender As Object, e As EventArgs) Handles Button_AddStroka.Click
        On Error Resume Next
        ' A new row copies the current row's values, or blank strings if there is no current row.
        ' It is then selected.
        Dim Stroka As New List(Of Object)
        For j As Integer = 0 To Tablica.ColumnCount - 1
            Stroka.Add("")
            If Tablica.CurrentRow IsNot Nothing Then Stroka(j) = Tablica.CurrentRow.Cells(j).Value
        Next
        Tablica.Rows.Add(Stroka.ToArray)
        SubVidelitStroku(Tablica, Tablica.RowCount - 1)
    End Sub

    Private Sub Button_UdalitStroku_Click(sender As Object, e As EventArgs) Handles Button_UdalitStroku.Click
        On Error Resume Next
        SubDeleteRows(Tablica)
        SubShablonMassivVsehDlin()
    End Sub

    Private Sub Button_Standart_Click(sender As Object, e As EventArgs) Handles Button_Standart.Click
        On Error Resume Next
        SubZapolnitTablicuStandart()
    End Sub

    Private Sub Button_ObnovitPrinteri_Click(sender As Object, e As EventArgs) Handles Button_ObnovitPrinteri.Click
        On Error Resume Next
        ' The printer list is read from the active layout, so the CAD host must be running first.
        If StartCAD() = False Then Exit Sub
        SubSozdatSpisokPrinterov(ThisDrawing.ActiveLayout)
        SubPoluchitSpisokPrinterov()
        SubPoluchitSpisokStiley()
    End Sub

    Private Sub Button_Proverka_Click(sender As Object, e As EventArgs) Handles Button_Proverka.Click
        On Error Resume Next
        SubProveritSpisokPrinterovFormatov()
    End Sub

    Private Sub Button_PoPerviiStroke_Click(sender As Object, e As EventArgs) Handles Button_PoPerviiStroke.Click
        On Error Resume Next
        FAOknoShablonPoPerviiStroke.ShowDialog(Me)
    End Sub

End Class
