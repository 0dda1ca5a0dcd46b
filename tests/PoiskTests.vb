Imports Revers.FAOknoPrintModul

'Помощники поиска рамок для тестов (их берут и другие тесты, которым нужна таблица рамок)
Friend Module ShtampTestov
    'Координаты текстов штампа (Форма 5), как их вводит пользователь в окне настроек штампа (заводские
    'значения там скрыты); тексты чертежей data/ стоят по этим координатам от правого нижнего угла рамки
    Public Sub NastroitShtamp()
        With Revers.My.MyProject.Forms.FOknoNastrShtampF5
            ' Each text gets an X,Y offset, plus RadX 5 and RadY 3. Naimenovanie and Shifr share X
            ' 120 and differ only in Y (20 and 40).
            .Check_NomerLista.Checked = True : .Text_NomerListaX.Text = "15" : .Text_NomerListaY.Text = "8" : .Text_NomerListaRadX.Text = "5" : .Text_NomerListaRadY.Text = "3"
            .Check_Naimenovanie.Checked = True : .Text_NaimenovanieX.Text = "120" : .Text_NaimenovanieY.Text = "20" : .Text_NaimenovanieRadX.Text = "5" : .Text_NaimenovanieRadY.Text = "3"
            .Check_Shifr.Checked = True : .Text_ShifrX.Text = "120" : .Text_ShifrY.Text = "40" : .Text_ShifrRadX.Text = "5" : .Text_ShifrRadY.Text = "3"
        End With
    End Sub

    'Запустить программу на чертеже и найти в нём рамки кнопкой "Найти форматы"
    Public Function NaitiRamki(ByVal Chertezh As String) As Revers.FAOknoPrint
        OtkritChertezh(Chertezh)
        Dim Okno = Zapustit()
        ' The stamp settings are entered before the search click so that the search can fill the
        ' stamp columns. Unlike PechatTests.NaitiRamki, the plot records and messages are left as
        ' they are.
        NastroitShtamp()
        Okno.Button_NaitiFormati.PerformClick()
        Podozhdat()
        Return Okno
    End Function

    Public Function Stolbec(ByVal Okno As Revers.FAOknoPrint, ByVal Nomer As Integer) As String()
        ' Only the column with index Nomer is read, for each row and in row order. Each value goes
        ' through CStr.
        Return Okno.Print1Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Nomer).Value)).ToArray()
    End Function

    'Вся таблица печати текстом (пустая ячейка - "")
    Public Function Tablica(ByVal Okno As Revers.FAOknoPrint) As String()()
        ' Cells are read in column index order, not display order, so two snapshots are comparable
        ' even after columns have been moved on screen.
        Return Okno.Print1Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)).ToArray()).ToArray()
    End Function

    'Подсвечена ли рамка в чертеже CAD
    Public Function Podsvechena(ByVal Handle As String) As Boolean
        ' The handle is resolved in the active document of the running CAD application. The
        ' non-public instance field "Podsvetka" of the returned object is then read through
        ' reflection.
        Dim Obj As Object = CreateObject("AutoCAD.Application").ActiveDocument.HandleToObject(Handle)
        Return CBool(Obj.GetType().GetField("Podsvetka", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Obj))
    End Function
End Module

Public Class PoiskTests
    'Рамки листа (ramkiL.dxf: A3 и A4 на листе "Лист1"): форматы и тексты штампа в таблице
    <Fact>
    Public Sub NaitiFormati()
        VPotoke(
            Sub()
                Soobsheniya.Clear()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Assert.Equal({"A3", "A4"}, Stolbec(Okno, StolbecFormatLista))
                Assert.Equal({"1", "2"}, Stolbec(Okno, StolbecNomerLista))
                Assert.Equal({"План этажа", "Разрез 1-1"}, Stolbec(Okno, StolbecNaimenovanie))
                Assert.Equal({"РВ-001", "РВ-002"}, Stolbec(Okno, StolbecShifr))
                ' Last is used because the total count is the final message of the search.
                Assert.Contains("TXT_VsegoFormatov 2", Soobsheniya.Last())
            End Sub)
    End Sub

    'Где искать: только на листах - в ramki2 рамок нет (TXT_FormatiNotFound); только в слое "Рамки" - обе;
    'повторный поиск с добавлением в таблицу не добавляет те же рамки (новых нет); нет открытого чертежа
    <Fact>
    Public Sub PoiskPravila()
        VPotoke(
            Sub()
                OtkritChertezh("ramki2.dxf")
                Dim Okno = Zapustit()
                Okno.Check_VModeli.Checked = False
                Soobsheniya.Clear()
                Okno.Button_NaitiFormati.PerformClick()
                ' Message 0 is TXT_FormatiNotFound from this search, because with Check_VModeli
                ' off, ramki2 gives no frames.
                Assert.Equal(0, Okno.Print1Tablica.RowCount)
                Okno.Check_VModeli.Checked = True
                Okno.Check_VSloe.Checked = True
                Okno.Combo_ImiaSloyRamka.Text = "Рамки"
                ' Mnu_SelAll searches with the layer filter "Рамки". This adds message 1, which is
                ' not checked, and finds both frames.
                Okno.Mnu_SelAll.PerformClick()
                Assert.Equal(2, Okno.Print1Tablica.RowCount)
                Okno.Check_DobavitVtablicu.Checked = True
                Okno.Button_NaitiFormati.PerformClick()
                ' With Check_DobavitVtablicu on, the second search finds the same two frames and
                ' adds none. It reports TXT_FormatiNotFound as message 2.
                Assert.Equal(2, Okno.Print1Tablica.RowCount)
                CreateObject("AutoCAD.Application").Documents.Close()
                ' With all documents closed, the search reports TXT_NotOpenDrawing as message 3.
                Okno.Button_NaitiFormati.PerformClick()
                Assert.Equal("TXT_FormatiNotFound", Soobsheniya(0))
                Assert.Equal("TXT_FormatiNotFound", Soobsheniya(2))
                Assert.Equal("TXT_NotOpenDrawing", Soobsheniya(3))
            End Sub)
    End Sub

    'Рамки в указанной области: только A3 (0..420), область без рамок - TXT_NotFormanInOblast
    <Fact>
    Public Sub NaitiFormatiVOkne()
        VPotoke(
            Sub()
                OtkritChertezh("ramki2.dxf")
                Dim Okno = Zapustit()
                ' The window from -10,-10 to 430,300 encloses the A3 frame (0..420 by 0..297) but
                ' not the A4 frame, which starts at x 500.
                OtvetiCAD("-10,-10", "430,300")
                Okno.Button_VibratNaitiFormati.PerformClick()
                Assert.Equal({"A3"}, Stolbec(Okno, StolbecFormatLista))
                Soobsheniya.Clear()
                OtvetiCAD("1000,1000", "2000,2000")
                Okno.Mnu_SelWindow.PerformClick()
                Assert.Equal(0, Okno.Print1Tablica.RowCount)
                ' Assert.Equal on the whole list means the empty area gives exactly one message
                ' and nothing else.
                Assert.Equal({"TXT_NotFormanInOblast"}, Soobsheniya)
            End Sub)
    End Sub

    'Подсветить и погасить рамки отмеченных строк; ничего не отмечено - TXT_NotOtmechenihFormatov
    <Fact>
    Public Sub VidelitRamki()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Button_VidelitRamki.PerformClick()
                ' And and Or do not short-circuit, so both handles are always looked up.
                Assert.True(Podsvechena("2A") And Podsvechena("2B"))
                Okno.Mnu_NeVidelitRamki.PerformClick()
                Assert.False(Podsvechena("2A") Or Podsvechena("2B"))
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value = False
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 1).Value = False
                Soobsheniya.Clear()
                Okno.Mnu_VidelitRamki.PerformClick()
                Assert.False(Podsvechena("2A") Or Podsvechena("2B"))
                ' The expected message is the message key with the check-column name appended, and
                ' it must be the only message.
                Assert.Equal({"TXT_NotOtmechenihFormatovCheck_StolbecPechatIliNet"}, Soobsheniya)
            End Sub)
    End Sub

    'A3 + A4 = 3 листа A4; без отмеченной A3 - 1
    <Fact>
    Public Sub CountA4()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                ' A3 is 420 by 297, twice the 210 by 297 A4 area, so A3 plus A4 counts as 2 + 1 =
                ' 3 sheets of A4.
                Okno.Button_CountA4.PerformClick()
                Assert.Equal("3", Revers.My.MyProject.Forms.FOknoVsegoA4.Text_VsegoA4.Text)
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value = False
                Okno.Button_CountA4.PerformClick()
                ' Unchecking row 0 drops the A3 frame, so only the A4 frame is counted, giving 1.
                Assert.Equal("1", Revers.My.MyProject.Forms.FOknoVsegoA4.Text_VsegoA4.Text)
            End Sub)
    End Sub

    'Список форматов в файл и обратно в таблицу
    <Fact>
    Public Sub SpisokFile()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Dim Bilo = Tablica(Okno)
                Dim Fail = Path.Combine(Dom, "spisok.txt")
                Soobsheniya.Clear()
                ' A file answer is queued before each click that asks for a file: one for saving
                ' and one for opening.
                OtvetitFailom(Fail)
                Okno.Button_SaveSpisokFile.PerformClick()
                ' The saved list has one line for each of the two table rows.
                Assert.Equal(2, File.ReadAllLines(Fail).Length)
                Okno.Print1Tablica.Rows.Clear()
                OtvetitFailom(Fail)
                Okno.Mnu_OpenListFormat.PerformClick()
                Assert.Equal(Bilo, Tablica(Okno))
                ' The print flag must come back as a Boolean value, not as the text read from the
                ' file.
                Assert.IsType(Of Boolean)(Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value)
                Assert.Equal({"TXT_SpisokFormatovSaved", "TXT_SpisokFormatovOpen"}, Soobsheniya)
            End Sub)
    End Sub

    'Таблица в Excel: книга .xlsx с заголовками и строками таблицы
    <Fact>
    Public Sub ExportExcel()
        VPotoke(
            Sub()
                Dim Papka = Path.Combine(Dom, "excel")
                ' The export folder is set before the window starts. Kniga1.xlsx is then opened
                ' from that folder in read-only mode.
                Environment.SetEnvironmentVariable("REVERS_EXCEL_DIR", Papka)
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Okno.Button_ExportExcel.PerformClick()
                Using Kniga = DocumentFormat.OpenXml.Packaging.SpreadsheetDocument.Open(Path.Combine(Papka, "Kniga1.xlsx"), False)
                    ' InnerText joins the texts of the first sheet, so both header and row values
                    ' can be searched in one string.
                    Dim List = Kniga.WorkbookPart.WorksheetParts.First().Worksheet.InnerText
                    Assert.Contains("Check_StolbecFormatLista", List)
                    Assert.Contains("План этажа", List)
                    Assert.Contains("РВ-002", List)
                End Using
            End Sub)
    End Sub

    'Собрать в файл: окно импорта файлов
    <Fact>
    Public Sub SobratVfail()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Okno.Button_SobratVfail.PerformClick()
                Assert.True(Revers.My.MyProject.Forms.FOknoImportFile.Visible)
            End Sub)
    End Sub

    'Правка таблицы: сортировка по номеру листа после правки номера, перенос строки вверх, удаление строки;
    'файл, брошенный из проводника на строку после щелчка по другой строке, строк таблицы не трогает
    <Fact>
    Public Sub StrokiTablici()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Dim T = Okno.Print1Tablica
                ' Yacheika gives a point 3 pixels inside the top-left corner of the format cell in
                ' the given row, in table client coordinates.
                Dim Yacheika = Function(Stroka As Integer) T.GetCellDisplayRectangle(StolbecFormatLista, Stroka, False).Location + New Drawing.Size(3, 3)
                Dim Sobitie = Function(Imia As String) GetType(Control).GetMethod(Imia, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Sobitie("OnMouseDown").Invoke(T, {New MouseEventArgs(MouseButtons.Left, 1, Yacheika(0).X, Yacheika(0).Y, 0)})
                ' DragEventArgs carries screen coordinates, so the target point is converted with
                ' PointToScreen.
                Dim Kuda = T.PointToScreen(Yacheika(1))
                Sobitie("OnDragDrop").Invoke(T, {New DragEventArgs(New DataObject(DataFormats.FileDrop, {Dannie("ramki2.dxf")}), 0, Kuda.X, Kuda.Y, DragDropEffects.All, DragDropEffects.Move)})
                Assert.Equal({"A3", "A4"}, Stolbec(Okno, StolbecFormatLista))
                ' Assigning Nothing through My.Forms disposes the default instance, so the
                ' auto-print window holding the dropped file is not reused.
                Revers.My.MyProject.Forms.FOknoAutoPrint = Nothing 'брошенный файл ушёл в таблицу автопечати
                T.Item(StolbecNomerLista, 0).Value = "5"
                Okno.Option_SortirovkaList.PerformClick()
                ' Sorting by sheet number puts the A4 row (number 2) before the A3 row, now
                ' numbered 5.
                Assert.Equal({"A4", "A3"}, Stolbec(Okno, StolbecFormatLista))
                T.CurrentCell = T.Item(StolbecFormatLista, 1)
                Okno.Button_MoveUP.PerformClick()
                Assert.Equal({"A3", "A4"}, Stolbec(Okno, StolbecFormatLista))
                ' Moving the A3 row up restores the order, and the row-number column is renumbered
                ' 1, 2.
                Assert.Equal({"1", "2"}, Stolbec(Okno, StolbecNomerStroka))
                ' Yes answers the delete confirmation. The answer is set back to OK right after
                ' the deletion.
                Otvet = DialogResult.Yes
                T.CurrentCell = T.Item(StolbecFormatLista, 0)
                Okno.Button_UdalitStroku.PerformClick()
                Otvet = DialogResult.OK
                Assert.Equal({"A4"}, Stolbec(Okno, StolbecFormatLista))
                ' After row 0 is deleted, the remaining A4 row is renumbered 1.
                Assert.Equal({"1"}, Stolbec(Okno, StolbecNomerStroka))
            End Sub)
    End Sub

    'Контекстное меню таблицы: копировать ячейку, вставить в выделенные, пронумеровать выделенные
    <Fact>
    Public Sub MenuZColumn()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Dim T = Okno.Print1Tablica
                T.ClearSelection()
                T.CurrentCell = T.Item(StolbecShifr, 0)
                T.CurrentCell.Selected = True
                Okno.Menu_ZCopy.PerformClick()
                ' Row 0 stays selected, so the paste and the numbering both act on the two
                ' selected Shifr cells.
                T.Item(StolbecShifr, 1).Selected = True
                Okno.Menu_ZPaste.PerformClick()
                Assert.Equal({"РВ-001", "РВ-001"}, Stolbec(Okno, StolbecShifr))
                Okno.Menu_ZRazdelit.PerformClick()
                ' Each selected cell gets the separator returned by StringHolder.GetString and
                ' then its position, 1 or 2.
                Assert.Equal({"РВ-001" & Revers.StringHolder.GetString(821, 1879067448, "") & "1", "РВ-001" & Revers.StringHolder.GetString(821, 1879067448, "") & "2"}, Stolbec(Okno, StolbecShifr))
                'копировать пустую ячейку: обработчик не падает
                T.ClearSelection()
                T.Item(StolbecRevizia, 0).Selected = True
                ' The Revizia cell is empty because this search set no revision coordinates. The
                ' step passes as long as no exception is thrown.
                Okno.Menu_CopyPasteCopy.PerformClick()
            End Sub)
    End Sub

    'Окно столбцов: скрыть столбец и поставить его первым, затем сбросить; масштаб и копии - только цифры
    <Fact>
    Public Sub Stolbci()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Okno.Button_PokazatStolbci.PerformClick()
                Dim F = Revers.My.MyProject.Forms.FOknoStolbci
                ' The row is found by ColumnID, so it does not matter where the Shifr column
                ' currently sits in the list.
                Dim Stroka = F.Tablica.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(F.ColumnID.Index).Value) = StolbecShifr)
                Stroka.Cells(F.ColumnVibor.Index).Value = False
                F.Tablica.CurrentCell = Stroka.Cells(F.ColumnName.Index)
                ' A For bound is evaluated once, so the loop runs the row's starting index times
                ' even as the row moves. A row at index 7 gets 7 clicks and ends at 0.
                For i = 1 To Stroka.Index
                    F.Button_PeremestitVverh.PerformClick()
                Next
                F.Button_Primenit.PerformClick()
                Assert.False(Okno.Print1Tablica.Columns(StolbecShifr).Visible)
                Assert.Equal(0, Okno.Print1Tablica.Columns(StolbecShifr).DisplayIndex)
                ' Okno.Enabled is checked to confirm that the main window is usable again after
                ' Apply.
                Assert.True(Okno.Enabled)
                Okno.Button_PokazatStolbci.PerformClick()
                F.Button_Reset.PerformClick()
                Assert.True(Okno.Print1Tablica.Columns(StolbecShifr).Visible)
                ' Reset makes the column visible again and sets its display index back to its
                ' column index.
                Assert.Equal(StolbecShifr, Okno.Print1Tablica.Columns(StolbecShifr).DisplayIndex)
                'последняя строка при переносе вниз остаётся на месте
                Dim Posledni = F.Tablica.Rows(Okno.Print1Tablica.ColumnCount - 1)
                F.Tablica.CurrentCell = Posledni.Cells(F.ColumnName.Index)
                F.Button_PeremestitVniz.PerformClick()
                Assert.Same(Posledni, F.Tablica.Rows(Okno.Print1Tablica.ColumnCount - 1))
                For Each Pole In {Okno.Text_PrintCopy, Okno.Text_ActivMashtab}
                    ' SelectAll means each accepted character replaces the selection, so the field
                    ' ends up holding only the typed result.
                    Pole.SelectAll()
                    For Each Znak In "2a,5"
                        Dim Klavisha As New KeyPressEventArgs(Znak)
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Pole, {Klavisha})
                        ' If the handler does not mark the key as handled, the character is
                        ' inserted as the default key press would insert it.
                        If Not Klavisha.Handled Then Pole.SelectedText = Klavisha.KeyChar
                    Next
                Next
                Assert.Equal("25", Okno.Text_PrintCopy.Text)
                ' The scale field keeps the separator and accepts either a dot or a comma. The
                ' copies field keeps only the digits, giving "25".
                Assert.Matches("^2[.,]5$", Okno.Text_ActivMashtab.Text)
            End Sub)
    End Sub

    'Имя блока выбором на экране: выбранная вставка рамки даёт своё имя в поле имён блоков
    <Fact>
    Public Sub ViborImeniBloka()
        VPotoke(
            Sub()
                OtkritChertezh("bloki3.dxf")
                Dim Okno = Zapustit()
                ' The queued answer picks the block insert with handle 6A, and its block name is
                ' shown in Text_NameBlock.
                OtvetiCAD("6A")
                Okno.Button_ViborNameBlock.PerformClick()
                Assert.Equal("РАМКА_А4", Okno.Text_NameBlock.Text)
            End Sub)
    End Sub

    'Тексты штампа: ревизия по координатам Формы 5 (там, где шифр); номер листа из атрибута отдельного
    'блока штампа (рамка на листе - полилиния поверх вставки блока с атрибутом ЛИСТ)
    <Fact>
    Public Sub ReviziaIShtampOtdelnimBlokom()
        VPotoke(
            Sub()
                OtkritChertezh("ramkiL.dxf")
                Dim Okno = Zapustit()
                NastroitShtamp()
                With Revers.My.MyProject.Forms.FOknoNastrShtampF5
                    ' The revision uses the same 120,40 offset as Shifr, so the revision column
                    ' must equal the Shifr values.
                    .Check_Revizia.Checked = True : .Text_ReviziaX.Text = "120" : .Text_ReviziaY.Text = "40" : .Text_ReviziaRadX.Text = "5" : .Text_ReviziaRadY.Text = "3"
                End With
                Okno.Button_NaitiFormati.PerformClick()
                Assert.Equal({"РВ-001", "РВ-002"}, Stolbec(Okno, StolbecRevizia))
                Zakrit()

                OtkritChertezh("bloki3.dxf")
                Okno = Zapustit()
                Dim Dok As Object = CreateObject("AutoCAD.Application").ActiveDocument
                ' The coordinates are x,y pairs (0,0), (210,0), (210,297), (0,297), giving a
                ' closed 210 by 297 A4 outline in paper space.
                Dok.PaperSpace.AddLightWeightPolyline(New Double() {0, 0, 210, 0, 210, 297, 0, 297}).Closed = True
                ' The block is inserted at the origin with scale 1 and rotation 0, and its first
                ' attribute is set to "7".
                Dok.PaperSpace.InsertBlock(New Double() {0, 0, 0}, "РАМКА_А4", 1, 1, 1, 0).GetAttributes()(0).TextString = "7"
                ' The Form 5 settings are entered again after the new start. Then the
                ' separate-block stamp reads the sheet number from the attribute tagged ЛИСТ.
                NastroitShtamp()
                With Revers.My.MyProject.Forms.FOknoNastrShtampBlock
                    .Check_ShtampOtdelnimBlokom.Checked = True
                    .Check_NomerLista.Checked = True : .Text_NomerListaAtribut4.Text = "ЛИСТ"
                End With
                Okno.Button_NaitiFormati.PerformClick()
                ' One row is expected, and its sheet number is the attribute value "7", not a text
                ' found by coordinates.
                Assert.Equal({"7"}, Stolbec(Okno, StolbecNomerLista))
            End Sub)
    End Sub

    'Объекты REVERS: пометить объект рамкой, подсветить помеченные, внести их в таблицу, снять пометку
    <Fact>
    Public Sub ReversObject()
        VPotoke(
            Sub()
                OtkritChertezh("ramki2.dxf")
                Dim Okno = Zapustit()
                Okno.Button_ReversObject.PerformClick()
                Dim F = Revers.My.MyProject.Forms.FOknoReversObject
                OtvetiCAD("2B")
                F.Button_AddReversObject.PerformClick()
                F.Button_ViewReversObject.PerformClick()
                Assert.True(Podsvechena("2B"))
                Assert.False(Podsvechena("2A"))
                F.Button_AddTableReversObject.PerformClick()
                ' Only the marked frame 2B is entered into the table, and it gives the A4 row.
                Assert.Equal({"A4"}, Stolbec(Okno, StolbecFormatLista))
                Soobsheniya.Clear()
                ' Two answers are queued: the handle to unmark and a cancel. Exactly two
                ' TXT_ObjectProcessNotFound messages are expected from the next three clicks.
                OtvetiCAD("2B", "cancel")
                F.Button_RemoveReversObject.PerformClick()
                F.Button_ViewReversObject.PerformClick()
                F.Button_AddReversObject.PerformClick()
                Assert.Equal({"TXT_ObjectProcessNotFound", "TXT_ObjectProcessNotFound"}, Soobsheniya)
            End Sub)
    End Sub

    'Строку в формат: страница REVERS FORMAT окна настроек; пометить тексты чертежа и подсветить помеченные
    <Fact>
    Public Sub LineToFormat()
        VPotoke(
            Sub()
                OtkritChertezh("ramki2.dxf")
                Dim Okno = Zapustit()
                Okno.Mnu_LineToFormat.PerformClick()
                Dim F = Revers.My.MyProject.Forms.FOknoNastrREVERSFORMAT
                Assert.True(F.Visible)
                Soobsheniya.Clear()
                F.Button_AddREVERSStringFormat.PerformClick()
                F.Button_ViewREVERSStringFormat.PerformClick()
                ' The add and the view each report the same count of 6 text objects.
                Assert.Equal({"Обработано текстовых обьектов 6", "Обработано текстовых обьектов 6"}, Soobsheniya)
                Assert.True(Podsvechena("2C"))
                ' Only the marked text 2C is highlighted, and the frame 2A is not.
                Assert.False(Podsvechena("2A"))
            End Sub)
    End Sub
End Class
