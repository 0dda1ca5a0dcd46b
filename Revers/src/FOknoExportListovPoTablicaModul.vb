Imports System.IO

Module FOknoExportListovPoTablicaModul

    ''' <summary>
    ''' Column indexes of FOknoExportListov.Tablica; every read and write of that table in this
    ''' module goes through these, so they must match the grid's column order.
    ''' </summary>
    Public ExpListColumnNomer As Integer = 0
    Public ExpListColumnDrawingNameSave As Integer = 1
    Public ExpListColumnPutFailaSave As Integer = 2
    Public ExpListColumnDrawingName As Integer = 3
    Public ExpListColumnNameVkladka As Integer = 4
    Public ExpListColumnTabNomer As Integer = 5
    Public ExpListColumnDrawingFullPut As Integer = 6

    ''' <summary>
    ''' Shared duplicate-suffix counter. It is reset to 0 before each ProverkaSushestvovaniaImeni
    ''' call and incremented by that function and its recursive calls. Their return values are
    ''' discarded, so the final suffix reaches the outer call only through this field.
    ''' </summary>
    Private NomerKopiiNameLeyout As Integer = 0

#Region " Заполняем таблицу. "
    ''' <summary>
    ''' Заполняем таблицу Export_Lists.
    ''' </summary>
    Public Sub SubExportListovPoTablicaZapolnitTablicu()
        On Error Resume Next
        Dim NomerVkladkiName As Integer = 1
        ' Index of the next export-table row. It falls behind i whenever a source row is skipped:
        ' source rows 0 to 2 with row 1 blank give export rows 0 and 1, holding numbers 0 and 2.
        Dim NomerVkladki As Integer = 0

        ' The table is rebuilt from scratch on every refresh. The path column is later extended in
        ' place with the file name, so reusing old rows would extend it a second time.
        FOknoExportListov.Tablica.Rows.Clear() ' Очищаем таблицу.

        Dim StrokaNameFile As String
        Dim Razdelitel As String

        Dim i As Integer
        ' First pass copies each non-blank row of FAOknoPrint.Print1Tablica into the export table
        ' with a placeholder file name; real names are filled in by the second pass.
        For i = 0 To FAOknoPrint.Print1Tablica.RowCount - 1 ' Выбираем строки таблицы по количеству чертежей.

            ' Если пустая строка то, пропускаем её.
            If FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecNameVkladka, i).Value = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then Continue For

            ' StolbecDrawingFullPut is kept so the export can activate the drawing later, and
            ' StolbecDrawingFolder is the default save folder.
            Dim Sdelat As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingName, i).Value
            Dim NameDYMY As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingFullPut, i).Value
            Dim PutFailaDYMY As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingFolder, i).Value
            Dim NameVkladka As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecNameVkladka, i).Value

            ' Путь для сохранения.
            If FOknoExportListov.Option_SaveFileToFolder.Checked = True Then
                ' A chosen target folder replaces the drawing's own folder for this row.
                PutFailaDYMY = FOknoExportListov.Text_PutSaveKuda.Text
            End If

            ' Путь для сохранения в подпапку.
            If FOknoExportListov.Option_SaveFileToSubFolder.Checked = True Then
                ' This runs after the folder choice above, so the subfolder goes under whichever
                ' folder is current. It is created during table filling, before any export, so
                ' every refresh can create it.
                PutFailaDYMY = PutFailaDYMY & Chr(&H2F) & FOknoExportListov.Text_NamePapkaSave.Text ' символ " / ".

                ' Если папка не существует, то мы её создаём.
                If UnicodeNaitiPapku(PutFailaDYMY) = False Then UnicodeSozdatFolder(PutFailaDYMY)
            End If

            ' Adds one row whose first cell gets the marker value. The cells are then written
            ' through NomerVkladki, which equals the new row's index because the table was cleared
            ' and both grow together.
            FOknoExportListov.Tablica.Rows.Add(Chr34 & Chr34 & Chr34 & Chr34 & Chr34)

            ' Stores the source row index i. The second pass hands it to
            ' GetNameFileVseListiPoTablica to read that row's attributes, and the column is
            ' renumbered only after names are built.
            FOknoExportListov.Tablica.Item(ExpListColumnNomer, NomerVkladki).Value = i ' № п.п.
            ' Placeholder until the second pass. ProverkaSushestvovaniaImeni scans this column, so
            ' rows not yet named hold this value and match only a built name equal to it.
            FOknoExportListov.Tablica.Item(ExpListColumnDrawingNameSave, NomerVkladki).Value = "ИмяФайла" ' Имя DWG.
            FOknoExportListov.Tablica.Item(ExpListColumnPutFailaSave, NomerVkladki).Value = PutFailaDYMY ' Путь для сохранения.
            FOknoExportListov.Tablica.Item(ExpListColumnDrawingName, NomerVkladki).Value = Sdelat ' Имя чертежа.
            FOknoExportListov.Tablica.Item(ExpListColumnNameVkladka, NomerVkladki).Value = NameVkladka ' Имя вкладки.
            FOknoExportListov.Tablica.Item(ExpListColumnTabNomer, NomerVkladki).Value = CStr(NomerVkladkiName) ' № вкладки.
            FOknoExportListov.Tablica.Item(ExpListColumnDrawingFullPut, NomerVkladki).Value = NameDYMY ' Полное имя.

            NomerVkladki = NomerVkladki + 1
        Next i

        ' If CInt fails on the start-number text, the error is skipped and the assignment below
        ' does not happen, so numbering falls back to this 1.
        NomerVkladkiName = 1
        NomerVkladkiName = CInt(FOknoExportListov.Text_StartNomer.Text) ' Стартовый номер.
        ' The template and separator are read once and used for every row.
        StrokaNameFile = FOknoExportListov.Text_StrokaNameFile.Text
        Razdelitel = FOknoExportListov.Text_Razdelitel.Text

        Dim NewNameFile As String
        Dim NewFivePath As String

        ' Заполняем новые имена файлов.
        Dim z As Integer
        ' Second pass: each non-blank row gets a number from NomerVkladkiName, which grows by one
        ' per named row. With start number 5 and three rows, the numbers are 5, 6 and 7.
        For z = 0 To FOknoExportListov.Tablica.Rows.Count - 1 ' Выбираем строки таблицы по количеству чертежей.

            ' Если пустая строка то, пропускаем её.
            If FOknoExportListov.Tablica.Item(ExpListColumnNameVkladka, z).Value = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then Continue For

            ' Новое имя файла.
            NewNameFile = Chr34 & Chr34 & Chr34 & Chr34 & Chr34
            ' Builds the base name from the template, using the source row index stored in the
            ' number column and this row's sequential number.
            NewNameFile = GetNameFileVseListiPoTablica(StrokaNameFile, CInt(FOknoExportListov.Tablica.Item(ExpListColumnNomer, z).Value), NomerVkladkiName, Razdelitel)
            ' Если новое имя пустое то, заменяем его.
            If NewNameFile = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then NewNameFile = "НЕТ_имени" ''' Пишем новое имя файла.

            ' Must be reset before each check because the counter is module-level and every check
            ' adds to it.
            NomerKopiiNameLeyout = 0
            ' The same name serves as base and first candidate. The result is the name unchanged
            ' or NameVkladki_N plus a trailing space, where N counts collisions: if rows already
            ' hold A.dwg and A_1 .dwg, a new A becomes "A_2 ".
            NewNameFile = ProverkaSushestvovaniaImeni(NewNameFile, NewNameFile)

            ' The extension is added only after the duplicate check, which appends it itself when
            ' comparing.
            NewNameFile = NewNameFile & ".dwg"

            FOknoExportListov.Tablica.Item(ExpListColumnDrawingNameSave, z).Value = NewNameFile
            NewFivePath = FOknoExportListov.Tablica.Item(ExpListColumnPutFailaSave, z).Value
            ' The path column changes from the folder to the folder plus the file name, and the
            ' export reads it as the complete target path.
            Dim FileFivePutPlusNewName As String = NewFivePath & Chr(&H2F) & NewNameFile ' символ " / ".
            FOknoExportListov.Tablica.Item(ExpListColumnPutFailaSave, z).Value = FileFivePutPlusNewName

            NomerVkladkiName = NomerVkladkiName + 1
        Next z

        ' Renumbering overwrites the source indexes held in this column, so it must come after the
        ' second pass that reads them.
        ModulDataGridView.SubPereNumerovatStolbec(FOknoExportListov.Tablica, ExpListColumnNomer) ' Перенумеровываем столбец №п.п.
        ModulDataGridView.SubVidelitStroku(FOknoExportListov.Tablica, 0) ' Выделяем первую строку в таблице.

    End Sub

    ''' <summary>
    ''' Получаем имя Файла из таблицы.
    ''' </summary>
    Private Function GetNameFileVseListiPoTablica(ByVal StrokaNomerov As String, ByVal StrokaTablica As Integer, ByVal NomerPoPoradku As Integer, ByVal Razdelitel As String) As String
        On Error Resume Next
        ' Starts from the same marker value the module treats as blank; each matched token then
        ' appends Razdelitel and one value.
        Dim NewFileName As String = Chr34 & Chr34 & Chr34 & Chr34 & Chr34

        ' Cell values come from FAOknoPrint.Print1Tablica at the source row StrokaTablica, not
        ' from the export table. Only the three Text_Polzovatel boxes come from the export form.
        Dim tablicaObject As DataGridView = FAOknoPrint.Print1Tablica

        ' Splits the template text at a fixed two-character separator; each piece is one token.
        Dim NomerDaDet() As String = StrokaNomerov.Split(New String() {Chr(&HA) & Chr(&HD)}, StringSplitOptions.None)
        ' The sequential number alone becomes the name only when the split yields no tokens.
        If NomerDaDet.Length - 1 < 0 Then
            NewFileName = NomerPoPoradku
        Else

            ' Tokens are handled in template order, so the pieces of the file name follow that
            ' order; a token matching no Case adds nothing.
            For i = 0 To NomerDaDet.Length - 1
                ' Each Case code selects one source: StolbecAtribut1 to StolbecAtribut9,
                ' StolbecNameDoc without its extension, StolbecNameVkladka, StolbecFormatLista,
                ' StolbecPechatNaListe, StolbecStilPechati, the sequential number,
                ' Text_Polzovatel0 to Text_Polzovatel2, StolbecNomerLista, StolbecNaimenovanie,
                ' StolbecShifr, StolbecNomerStranici, StolbecVsegoListov or StolbecRevizia.
                Select Case NomerDaDet(i)
                    Case Chr34 & Chr34 & Chr34 & Chr34 & Chr34
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut1, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut2, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HE1)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut3, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HE5)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut4, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HE9)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut5, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HED)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut6, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF1)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut7, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF5)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut8, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF9)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecAtribut9, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HD)
                        NewFileName = NewFileName & Razdelitel & Path.GetFileNameWithoutExtension(tablicaObject.Item(StolbecNameDoc, StrokaTablica).Value)
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HDF)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecNameVkladka, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HE2)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecFormatLista, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HE6)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecPechatNaListe, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HEA)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecStilPechati, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HEE)
                        NewFileName = NewFileName & Razdelitel & CStr(NomerPoPoradku)
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF7)
                        NewFileName = NewFileName & Razdelitel & FOknoExportListov.Text_Polzovatel0.Text
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF8)
                        NewFileName = NewFileName & Razdelitel & FOknoExportListov.Text_Polzovatel1.Text
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HF9)
                        NewFileName = NewFileName & Razdelitel & FOknoExportListov.Text_Polzovatel2.Text
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HFA)
                        ' When StolbecNomerLista holds the blank marker, the sequential number
                        ' with a prefixed separator character stands in for it.
                        If tablicaObject.Item(StolbecNomerLista, StrokaTablica).Value = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then
                            NewFileName = NewFileName & Razdelitel & Chr(&H2D) ' символ " - ".
                            NewFileName = NewFileName & CStr(NomerPoPoradku) ' Номер по порядку.
                        Else
                            NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecNomerLista, StrokaTablica).Value
                        End If
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HEB)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecNaimenovanie, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HEC)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecShifr, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HFB)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecNomerStranici, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HFC)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecVsegoListov, StrokaTablica).Value
                    Case Chr(&HDE) & Chr(&HDE) & Chr(&HDE) & Chr(&HFD)
                        NewFileName = NewFileName & Razdelitel & tablicaObject.Item(StolbecRevizia, StrokaTablica).Value
                End Select
                ' After the first token only, leading copies of Razdelitel's first character are
                ' trimmed, since CChar takes just one character; later tokens keep their
                ' separator.
                If Razdelitel <> Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then
                    If i = 0 Then
                        ' Отрезаем символ из начала строки - от [Разделитель] до любого символа.
                        NewFileName = NewFileName.TrimStart(CChar(Razdelitel))
                    End If
                End If
            Next i
        End If

        ' This runs after all tokens, so the sequence is also replaced where it came from inside
        ' cell values.
        NewFileName = NewFileName.Replace(vbCrLfChr, "_") ' Окончание строки "VBCrLF" (Чтобы был один символ).

        ' Both transliterations may apply: GOST first, then Zakaz1 on its result.
        If FOknoExportListov.Check_TranslitGOST52535.Checked = True Then
            NewFileName = ModulTranslit.FunctionTranslitGOST52535(NewFileName) ' Переименовываем файл - Делаем транслит.
        End If
        If FOknoExportListov.Check_TranslitZakaz1.Checked = True Then
            NewFileName = ModulTranslit.FunctionTranslitZakaz1(NewFileName) ' Переименовываем файл.
        End If

        ' Заменяем спец символы на простые.
        NewFileName = ModulAPI.ZamenitCpecSimvolWindows(NewFileName)

        ' Returned without an extension; the caller adds .dwg after its duplicate check.
        Return NewFileName
    End Function

    ''' <summary>
    ''' Проверка нового имени на дубликаты.
    ''' </summary>
    Private Function ProverkaSushestvovaniaImeni(ByVal NameVkladki As String, ByVal KopiaNameLeyout As String) As String
        On Error Resume Next
        If NameVkladki = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then NameVkladki = "НЕТ_Имени"
        If KopiaNameLeyout = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then KopiaNameLeyout = "НЕТ_Имени"

        Dim i As Integer
        ' Scans all export rows, including those still holding the placeholder. On a match it
        ' bumps the shared counter, forms the next candidate NameVkladki_N with a trailing space
        ' and recurses, which rescans from the top. Recursion ends when a candidate matches no
        ' row.
        For i = 0 To FOknoExportListov.Tablica.Rows.Count - 1 ' Выбираем строки таблицы по количеству чертежей.

            If FOknoExportListov.Tablica.Item(ExpListColumnDrawingNameSave, i).Value = KopiaNameLeyout & ".dwg" Then ' Если файл с таким названием существует.
                NomerKopiiNameLeyout = NomerKopiiNameLeyout + 1
                KopiaNameLeyout = NameVkladki & Chr(&H5F) & CStr(NomerKopiiNameLeyout) & Chr(&H20) ' Название Вкладки_№ и символ " ".
                ' The return value is not used; the outcome is read from the shared counter below.
                ProverkaSushestvovaniaImeni(NameVkladki, KopiaNameLeyout) ' Проверяем название на существование.
                Exit For
            End If
        Next i
        ' A counter of 0 means no row collided, so the name is returned as given.
        If NomerKopiiNameLeyout = 0 Then
            Return NameVkladki
        Else
            Return NameVkladki & Chr(&H5F) & CStr(NomerKopiiNameLeyout) & Chr(&H20)
        End If
    End Function


#End Region '+++++++++++++++++++++++++++++++++++++++++++++++++++++  Заполняем таблицу.  к оглавлению


#Region " Экспортируем все листы по таблице. "

    ''' <summary>
    ''' Экспортируем все листы по таблице.
    ''' </summary>
    Public Sub SubExportPoTablicaLeyouts()
        On Error Resume Next
        ' Last row index. With an empty table it is -1 and the loop below does not run.
        Dim NomerStrockiVkladki As Integer = FOknoExportListov.Tablica.Rows.Count - 1 ' Перебираем все строки.
        Dim NomerVkladki As Integer = 0

        ' The maximum equals the last index, so the bar reaches it on the final row.
        FOknoExportListov.UserNewProgressBar.Maximum = NomerStrockiVkladki ' Полоса загрузки.

        ' Новая переменная.
        Dim ComandNewPut As String

        ' FILEDIA 0 makes the CAD read file names from the command line instead of a dialog, which
        ' the sent command relies on; it is set back to 1 after the loop.
        SetVariableFILEDIA(0)

        ' Brings the CAD window forward, then the form back; the DoEvents calls let pending window
        ' messages run between these steps.
        SubActivateCAD() ' Активируем AutoCAD.
        Application.DoEvents()
        Application.DoEvents()

        SubActivationProgram(FOknoExportListov) ' Активируем форму.
        Application.DoEvents()
        Application.DoEvents()

        Dim y As Integer
        For y = 0 To NomerStrockiVkladki
            ' Cancellation is checked once per row before it starts, so a row already under way
            ' finishes. PrervatExportListov is set by the form's cancel button and on closing, and
            ' cleared by its export button.
            If PrervatExportListovProverka() = True Then Exit For

            FOknoExportListov.UserNewProgressBar.Value = y ' Полоса загрузки.

            ' Blank rows are skipped but still advance the progress bar.
            If FOknoExportListov.Tablica.Item(ExpListColumnNameVkladka, y).Value = Chr34 & Chr34 & Chr34 & Chr34 & Chr34 Then Continue For

            ' Highlights the row being exported so progress is visible in the table.
            ModulDataGridView.SubVidelitStroku(FOknoExportListov.Tablica, y)

            Dim NameDrawing As String = FOknoExportListov.Tablica.Item(ExpListColumnDrawingName, y).Value
            Dim NameLayout As String = FOknoExportListov.Tablica.Item(ExpListColumnNameVkladka, y).Value
            Dim PutFalaSave As String = FOknoExportListov.Tablica.Item(ExpListColumnPutFailaSave, y).Value
            ' The full drawing path from the first pass identifies which open document to
            ' activate.
            Dim FullPutCADNoZifre As String = FOknoExportListov.Tablica.Item(ExpListColumnDrawingFullPut, y).Value

            ' The drawing must be active before its layout can be activated by name.
            DocActivate(FullPutCADNoZifre) ' Активируем чертёж.
            LayoutActivate(NameLayout) ' Активируем вкладку.

            ''' Делаем перезапись файла при переименовании.
            If UnicodeNaitiFail(PutFalaSave) = True Then
                For i = 1 To 10000
                    If UnicodeNaitiFail(PutFalaSave & Chr(&H5F) & CStr(i) & ".dwg") = True Then
                        PutFalaSave = PutFalaSave & Chr(&H5F) & CStr(i) & ".dwg"
                        Exit For
                    End If
                Next i
            End If
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            ''' Окончание Перезаписи файла при переименовании.

            PutFalaSave = PutFalaSave.Replace(Chr(&H2F), Chr(&H5C)) ' символ " / " на символ "\".

            'Пересохраняем чертеж.
            ThisDrawing.KdmSavePlot("", "")

            ' КОМАНДА_НОВАЯ
            ComandNewPut = vbNewLine & Chr34 & Chr34 & Chr34 & Chr34 & _
                           Chr(&H5F) & Chr(&H5F) & Chr(&H5F) & Chr(&H4D) & "S" & Chr(&H5F) & "S" & "a" & "v" & "e" & _
                           Chr(&H5F) & "A" & "s" & Chr(&H5F) & "-" & Chr(&H5F) & Chr34 & vbCrChr13 & _
                           Chr34 & PutFalaSave & Chr34 & vbCrChr13 & Chr34 & Chr34 & Chr34

            ' Sends the command string built above, which embeds the target path, to the CAD.
            SendCommand(ComandNewPut) ' Активизируем команду.

            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()

            ''' На всякий ставим слошную проверку экспорта.
            ''' Даже после остановки проверки, будем проверять.
            FOknoExportListovProverka.ShowDialog(FOknoExportListov)

            ' ShowDialog is modal, so this runs only after FOknoExportListovProverka closes, and
            ' the next row starts only then.
            ThisDrawing.KdmSavePlot("", "")

            ' Counts only rows actually processed, not skipped ones; the final message reports
            ' this count, also after a cancel.
            NomerVkladki = NomerVkladki + 1
        Next y

        ' Reached on both a normal end and a cancel, so FILEDIA is restored either way.
        SetVariableFILEDIA(1)

        FOknoExportListov.UserNewProgressBar.Value = 0 ' Полоса загрузки.

        ' The summary message appears only if the export notification setting in
        ' FOknoNastrUvedomlenie is checked.
        If FOknoNastrUvedomlenie.Check_UvedomlenieExport.Checked = True Then
            TopMostMessageBox.Show(FOknoExportListov.TXT_ExportComplete.Text & Environment.NewLine & Environment.NewLine & _
                              FOknoExportListov.TXT_Exportirovano.Text & Chr34 & NomerVkladki & Chr34 & FOknoExportListov.TXT_ExportListov.Text, _
                              NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region '++++++++++++++++++++++++++++++++++  Экспортируем все листы по таблице.   к оглавлению

End Module
