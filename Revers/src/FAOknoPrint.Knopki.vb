' Event handlers for the print form's buttons, menus, floating combo boxes, check box, timer and
' text boxes. Some handlers edit, reorder and delete rows of the grid Print1Tablica. Others hand
' work to selection, printing, publishing, export and other forms. The combo boxes write the
' chosen text into the grid's current cell and then hide. Most handlers start with On Error Resume
' Next, so a failing statement is skipped and the next one runs. Several handlers return early
' while UserFormInitialize or ZapuskProgrammi is False, so those flags must be set before these
' handlers can act.
Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    Private Sub Menu_ZRazdelit_Click(sender As Object, e As EventArgs) Handles Menu_ZRazdelit.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        ' A grid with only one row exits here, so the numbering below always needs at least two
        ' rows.
        If Not Print1Tablica.Rows.Count > 1 Then Exit Sub
        ' Only cells in the current cell's column are renamed, even if cells in other columns are
        ' also selected.
        Dim nColumn As Integer = Print1Tablica.CurrentCell.ColumnIndex
        Dim List As New List(Of Integer)
        ' Rows are scanned by index, so the suffixes follow the grid's top-to-bottom order, not
        ' the order in which the cells were selected.
        For nRow = 0 To Print1Tablica.Rows.Count - 1
            If (Print1Tablica.Rows(nRow).Cells(nColumn).Selected) Then
                List.Add(nRow)
            End If
        Next
        For nn = 0 To List.Count - 1
            Dim tekstCell As String = Print1Tablica.Item(nColumn, List(nn)).Value
            ' Each cell keeps its text and gets the StringHolder string plus a 1-based counter
            ' appended. For example, selected cells "A" in rows 2 and 5 become "A" + that string +
            ' "1" and "A" + that string + "2".
            Print1Tablica.Item(nColumn, List(nn)).Value = tekstCell & StringHolder.GetString(821, 1879067448, "잚") & (nn + 1)
        Next
    End Sub
    Private Sub Button_Name_Printer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_NamePrinter.SelectedIndexChanged
        On Error Resume Next
        If UserFormInitialize = False Then Exit Sub
        ' A selection change while the combo is hidden does not write to the grid.
        If Combo_NamePrinter.Visible = False Then Exit Sub
        Print1Tablica.Item(Print1Tablica.CurrentCell.ColumnIndex, Print1Tablica.CurrentRow.Index).Value = Combo_NamePrinter.Text
        Combo_NamePrinter.Visible = False
        SubPoluchitSpisokFormatov(Combo_NamePrinter.Text)
        SubDobavitFormatiRazbivkiNaListi(Combo_FormatLista)
        ' The default format is written one column to the right of the printer cell, so the format
        ' column must sit directly after the printer column. If the combo has no items, this
        ' statement fails and is skipped.
        Print1Tablica.Item(Print1Tablica.CurrentCell.ColumnIndex + 1, Print1Tablica.CurrentRow.Index).Value = Combo_FormatLista.Items.Item(0).ToString
        ' СТАВИМ ФОКУС на ТАБЛИЦУ
        Print1Tablica.Focus()
    End Sub
    ''' <summary>
    ''' Leaving only hides the combo and writes nothing, so moving focus away leaves the cell
    ''' unchanged.
    ''' </summary>
    Private Sub Button_Name_Printer_Leave(sender As Object, e As EventArgs) Handles Combo_NamePrinter.Leave
        Combo_NamePrinter.Visible = False
    End Sub
    Private Sub Button_Format_Lista_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_FormatLista.SelectedIndexChanged
        On Error Resume Next
        If UserFormInitialize = False Then Exit Sub
        If Combo_FormatLista.Visible = False Then Exit Sub
        ' Like the printer combo, this writes to whichever cell is current when the selection
        ' changes.
        Print1Tablica.Item(Print1Tablica.CurrentCell.ColumnIndex, Print1Tablica.CurrentRow.Index).Value = Combo_FormatLista.Text
        Combo_FormatLista.Visible = False

    End Sub
    Private Sub Button_Format_Lista_Leave(sender As Object, e As EventArgs) Handles Combo_FormatLista.Leave
        On Error Resume Next
        Combo_FormatLista.Visible = False
    End Sub
    Private Sub Button_Stil_Peshati_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_StilPeshati.SelectedIndexChanged
        On Error Resume Next
        If UserFormInitialize = False Then Exit Sub
        If Combo_StilPeshati.Visible = False Then Exit Sub
        ' The chosen plot style goes into the current cell, and the combo then hides until it is
        ' shown again.
        Print1Tablica.Item(Print1Tablica.CurrentCell.ColumnIndex, Print1Tablica.CurrentRow.Index).Value = Combo_StilPeshati.Text
        Combo_StilPeshati.Visible = False
    End Sub
    Private Sub Button_Stil_Peshati_Leave(sender As Object, e As EventArgs) Handles Combo_StilPeshati.Leave
        On Error Resume Next
        Combo_StilPeshati.Visible = False
    End Sub
    Private Sub Combo_PerevorotLista_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_PerevorotLista.SelectedIndexChanged
        On Error Resume Next
        If UserFormInitialize = False Then Exit Sub
        If Combo_PerevorotLista.Visible = False Then Exit Sub
        ' The chosen rotation goes into the current cell, following the same write-then-hide
        ' pattern as the other floating combos.
        Print1Tablica.Item(Print1Tablica.CurrentCell.ColumnIndex, Print1Tablica.CurrentRow.Index).Value = Combo_PerevorotLista.Text
        Combo_PerevorotLista.Visible = False
    End Sub
    Private Sub Combo_PerevorotLista_Leave(sender As Object, e As EventArgs) Handles Combo_PerevorotLista.Leave
        On Error Resume Next
        Combo_PerevorotLista.Visible = False
    End Sub
    Private Sub Button_UdalitStroku_Click(sender As Object, e As EventArgs) Handles Button_UdalitStroku.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        ' The confirmation prompt appears only when this setting on FOknoNastrProgramm is checked.
        ' Otherwise the rows are deleted at once.
        If FOknoNastrProgramm.Check_PredupreditUdalitStroka.Checked = True Then
            If TopMostMessageBox.Show(TXT_DeleteRowsTabl.Text, NamePrograma, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then SubDeleteRows(Print1Tablica)
        Else
            SubDeleteRows(Print1Tablica)
        End If
        ' Renumbering runs even when the user answers No, which leaves the number column unchanged
        ' in order.
        SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
    End Sub

    Private Sub Button_PeremestitStrokuVniz_Click(sender As Object, e As EventArgs) Handles Button_MoveDown.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        SubDownRows(Print1Tablica)
        ' Each move is followed by renumbering StolbecNomerStroka, so the number column matches
        ' the new row order. The other three move handlers do the same.
        SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
    End Sub

    Private Sub Button_PeremestitStrokuVverh_Click(sender As Object, e As EventArgs) Handles Button_MoveUP.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        SubUpRows(Print1Tablica)
        SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
    End Sub

    Private Sub Button_PeremestitStrokuNaPervii_Click(sender As Object, e As EventArgs) Handles Button_MoveFullUp.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        SubFullUpRows(Print1Tablica)
        SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
    End Sub

    Private Sub Button_PeremestitStrokuVkonec_Click(sender As Object, e As EventArgs) Handles Button_MoveFullDown.Click
        On Error Resume Next
        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        SubFullDownRows(Print1Tablica)
        SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
    End Sub

    Private Sub Button_PokazatRamku_Click(sender As Object, e As EventArgs) Handles Button_PokazatRamku.Click
        On Error Resume Next
        If Print1Tablica.RowCount = 0 Then Exit Sub
        ' The frame is shown first and then the same row is highlighted, both using the current
        ' row's index.
        SubPokazatVibranuyRamku(Print1Tablica.CurrentRow.Index)
        SubVidelitStroku(Print1Tablica, Print1Tablica.CurrentRow.Index)
    End Sub
    ''' <summary>
    ''' Unlike Check_Zadanie_Click, this has no UserFormInitialize guard, so it can set the column's
    ''' visibility from the check box during setup. It also does not re-sort the grid.
    ''' </summary>
    Public Sub StartProgrProverkaZadanie()
        On Error Resume Next
        If Check_Zadanie.Checked = True Then
            Print1Tablica.Columns(StolbecZadanie).Visible = True
        Else
            Print1Tablica.Columns(StolbecZadanie).Visible = False
        End If
    End Sub

    Private Sub Check_Zadanie_Click(sender As Object, e As EventArgs) Handles Check_Zadanie.Click
        On Error Resume Next
        ' Clicks before initialization are ignored, so programmatic changes during setup do not
        ' trigger sorting.
        If UserFormInitialize = False Then Exit Sub
        If Check_Zadanie.Checked = True Then
            Print1Tablica.Columns(StolbecZadanie).Visible = True
        Else
            Print1Tablica.Columns(StolbecZadanie).Visible = False
        End If

        ' After the column is shown or hidden, the grid is re-sorted and row 0 is highlighted.
        SubSortirovkaPrint1Tablica()
        SubVidelitStroku(Print1Tablica, 0)
    End Sub
    Private Sub Button_VibratNaitiFormati_Click(sender As Object, e As EventArgs) Handles Button_VibratNaitiFormati.Click
        On Error Resume Next
        SubSelectWindow()
    End Sub
    Private Sub Button_NaitiFormatiVnutriPolyline_Click(sender As Object, e As EventArgs) Handles Button_NaitiFormatiVnutriPolyline.Click
        On Error Resume Next
        If ZapuskProgrammi = False Then Exit Sub
        SubSelectPolyline()
    End Sub
    Private Sub Button_NaitiFormati_Click(sender As Object, e As EventArgs) Handles Button_NaitiFormati.Click
        On Error Resume Next
        If ZapuskProgrammi = False Then Exit Sub
        SubSelectAll()
    End Sub
    Private Sub Button_Print_Click(sender As Object, e As EventArgs) Handles Button_Print.Click
        On Error Resume Next
        SubStartPrint()
    End Sub
    Private Sub Button_PublishPrinter_Click(sender As Object, e As EventArgs) Handles Button_PublishPrinter.Click
        On Error Resume Next
        SubPublishPrinter()
    End Sub

    Private Sub Button_MiniNastrPublishPDF_Click(sender As Object, e As EventArgs) Handles Button_MiniNastrPublishPDF.Click
        On Error Resume Next
        FOknoMiniNastrPublishPDF.StartMiniNastrPublishPDF()
        ' This form is disabled while the owned mini PDF settings window is shown, blocking input
        ' here.
        Me.Enabled = False
        FOknoMiniNastrPublishPDF.Show(Me)
    End Sub
    Private Sub Button_PUBLISH_Click(sender As Object, e As EventArgs) Handles Button_PUBLISH.Click
        On Error Resume Next
        SubStartPUBLISH()
    End Sub
    Private Sub TimerAutoFolderPrint_Tick(sender As Object, e As EventArgs) Handles Timer_AutoFolderPrint.Tick
        On Error Resume Next
        ' Each timer tick delegates to SubTimerAutoFolderPrint, and any error it raises is
        ' suppressed here.
        SubTimerAutoFolderPrint()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so no event is bound to it in this file.
    ''' </summary>
    Private Sub Command1_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        FOknoSplitListi.ShowDialog()
    End Sub

    Private Sub Mnu_SelAll_Click(sender As Object, e As EventArgs) Handles Mnu_SelAll.Click
        On Error Resume Next
        If ZapuskProgrammi = False Then Exit Sub
        SubSelectAll()
    End Sub
    Private Sub Mnu_SelWindow_Click(sender As Object, e As EventArgs) Handles Mnu_SelWindow.Click
        On Error Resume Next
        SubSelectWindow()
    End Sub
    Private Sub Button_VidelitRamki_Click(sender As Object, e As EventArgs) Handles Button_VidelitRamki.Click, Mnu_VidelitRamki.Click
        On Error Resume Next
        SubVidelitRamki(True)
    End Sub
    Private Sub Button_NeVidelitRamki_Click(sender As Object, e As EventArgs) Handles Button_NeVidelitRamki.Click, Mnu_NeVidelitRamki.Click
        On Error Resume Next
        SubVidelitRamki(False)
    End Sub
    Private Sub Button_CountA4_Click(sender As Object, e As EventArgs) Handles Button_CountA4.Click
        On Error Resume Next
        ' The A4 count runs only when GetGalochkaPrint returns True. The counting happens before
        ' Show, so the window opens with the result already computed.
        If GetGalochkaPrint() = False Then Exit Sub
        FOknoVsegoA4.SubPodschitatA4()
        FOknoVsegoA4.Show(Me)
    End Sub
    ''' <summary>
    ''' The button and the menu item share one handler, so both save the list through
    ''' FZagruzkaSpisokFile.
    ''' </summary>
    Private Sub Button_SaveSpisokFile_Click(sender As Object, e As EventArgs) Handles Button_SaveSpisokFile.Click, Mnu_SaveListFormat.Click
        On Error Resume Next
        FZagruzkaSpisokFile.SubSaveSpisokFile()
    End Sub
    Private Sub Button_OpenSpisokFile_Click(sender As Object, e As EventArgs) Handles Button_OpenSpisokFile.Click, Mnu_OpenListFormat.Click
        On Error Resume Next
        FZagruzkaSpisokFile.SubOpenSpisokFile()
    End Sub
    Private Sub Button_ExportExcel_Click(sender As Object, e As EventArgs) Handles Button_ExportExcel.Click, Mnu_ExportExcel.Click
        On Error Resume Next
        ' The whole Print1Tablica grid is passed to the export routine.
        SubExportExcel(Print1Tablica)
    End Sub
    Private Sub Button_SobratVfail_Click(sender As Object, e As EventArgs) Handles Button_SobratVfail.Click
        On Error Resume Next
        FOknoImportFile.Show(Me)
    End Sub
    Private Sub Mnu_LineToFormat_Click(sender As Object, e As EventArgs) Handles Mnu_LineToFormat.Click
        On Error Resume Next
        ' This form is disabled before the settings window opens as its owned child. Entry 18 of
        ' its list is selected after Show.
        Me.Enabled = False
        FAOknoNastroika.Show(Me)
        FAOknoNastroika.List_ViborNastroika.SelectedIndex = 18
    End Sub
    Private Sub Text_ActivMashtab_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_ActivMashtab.KeyPress
        On Error Resume Next
        ' Key filtering for the scale box passes both sender and e, while the copies box below
        ' passes only e to AutoTolkoCifra.
        AutoTolkoCifraOdinZapitai(sender, e)
    End Sub
    Private Sub Text_PrintCopy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_PrintCopy.KeyPress
        On Error Resume Next
        AutoTolkoCifra(e)
    End Sub
End Class
