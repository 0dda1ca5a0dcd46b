Imports System.IO
Imports kdmnanover
Imports kdmupdate
Imports helpcommands
Imports System.Threading
Imports kdmnews

Module FOknoAutoPrintModul

    'КОЛОНКИ В ТАБЛИЦЕ АВТОПЕЧАТИ
    '1 = Check-box, 2 = Порядковый номер, 3 = Название, 4 = Путь

    Public StartAutoPrint As Boolean = False
    Public AutoPrintColumnNomer As Int32 = 0
    Public AutoPrintColumnNameFile As Int32 = 1
    Public AutoPrintColumnPutFile As Int32 = 2
    Public PrervatAutoPrint As Boolean 'ЕСЛИ TRUE - ПЕЧАТЬ ОСТАНОВЛЕНА


    Sub SubStartAutoPrint(Kuda As Integer)
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim Schetchik0 As Int32 = 0
        Dim Schetchik1 As Int32 = 0
        PrervatAutoPrint = False


        'СТАРТУЕМ ПРОГРАММУ
        StartAutoPrint = True
        Dim Otvet As Object = Nothing
        If Not ModulStart.StartCAD(Otvet) Then Exit Sub 'ЕСЛИ ПРИЛОЖЕНИЕ НЕ НАЙДЕНО ТО ВЫХОДИМ ИЗ ПРОЦЕДУРЫ

        'ЕСЛИ ПРИШЛА КОМАНДА ОТКРЫТЬ-НАЙТИ-ПЕЧАТЬ И ОТКРЫТЬ-НАЙТИ-ПУБЛИКОВАТЬ ТО ЗАКРЫВАЕМ ВСЕ ДОКУМЕНТЫ
        If Kuda = 2 Or Kuda = 3 Then
            DocCloseAllDoc(False)
        End If


        'ПЕЧАТАЕМ
        For Stroka As Int32 = 0 To FOknoAutoPrint.Tablica.Rows.Count - 1

            If PrervatAutoPrint Then 'ЕСЛИ TRUE ПРЕРВАТЬ ПЕЧАТЬ
                StartAutoPrint = False
                TopMostMessageBox.Show(FOknoAutoPrint.TXT_OtmenaPrint.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit For
            End If


            Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents()

            'ВЫДЕЛЯЕМ СТРОКУ В ТАБЛИЦЕ КОТОРУЮ ИЗДЕЛЯЕМ
            SubVidelitStroku(FOknoAutoPrint.Tablica, Stroka)

            'ЗАПОМИНАЕМ ИМЯ ФАЙЛА
            Dim NameFile As String = FOknoAutoPrint.Tablica.Item(AutoPrintColumnNameFile, Stroka).Value

            'ЗАПОМИНАЕМ ПУТЬ К ФАЙЛУ
            Dim PutFile As String = FOknoAutoPrint.Tablica.Item(AutoPrintColumnPutFile, Stroka).Value

            'ОТКРЫВАЕМ НАШ ДОКУМЕНТ И ДЕЛАЕМ ЕГО АКТИВНЫМ, А ТАКЖЕ ПЕРЕМЕННОЙ ThisDrawing ПРИСВАИВАЕМ ЭТОТ ДОКУМЕНТ
            Err.Clear()
            AppCAD.Application.Documents.Open(PutFile)
            If Err.Number <> 0 Then Continue For 'ФАЙЛ НЕ ОТКРЫЛСЯ - НЕ ПЕЧАТАЕМ ПРЕЖНИЙ ЧЕРТЁЖ
            ModulStart.ThisDrawing = AppCAD.ActiveDocument


            SubActivationProgram(FAOknoPrint)

            'НАЖИМАЕМ КНОПКУ СТАРТ и PUBLISH
            'ЕСЛИ НАДО ТО СТАРТУЕМ ПЕЧАТЬ
            If Kuda = 1 Then
                'ВЫДЕЕЛЯЕМ ВСЕ
                FAOknoPrintModulPoisk.SubSelectAll()
                FAOknoPrintModulPrint.SubStartPrint()
                ThisDrawing.Regen(False)
            End If
            'ЕСЛИ НУЖНО ТО СТАРТУЕМ КОМАНДУ ПУБЛИКОВАТЬ В PDF

            If Kuda = 2 Then

                'ВЫДЕЛЯЕМ ВСЕ
                FAOknoPrintModulPoisk.SubSelectAll()
                'ЗАПУСКАЕМ КОМАНДУ ПЕЧАТАТЬ
                FAOknoPrintModulPrintPUBLISHPrinter.SubPublishPrinter()
                'ЖДЁМ 3 СЕКУНД
                System.Threading.Thread.Sleep(3000)

                Schetchik1 = 0
Timer10:        ThisDrawing.Regen(False)

                'ЖДЁМ 3 СЕКУНДЫ
                System.Threading.Thread.Sleep(3000)
                'ЕСЛИ КОМАНДА PUBLISH ДЕЙСТВИТЕЛЬНО ЗАВЕРШЕНА ТО ИДЁМ ДАЛЬШЕ
                If AppCAD.Documents.Count = 0 Then GoTo Timer11
                Schetchik1 = Schetchik1 + 1
                If Schetchik1 < 100 Then GoTo Timer10

Timer11:
            End If

            'ЕСЛИ НАДО ТО СТАРТУЕМ КОМАНДУ PUBLISH ДЕФОЛТ
            If Kuda = 3 Then
                'ВЫДЕЛЯЕМ ВСЕ
                FAOknoPrintModulPoisk.SubSelectAll()

                'ЗАПУСКАЕМ ОБНОВЛЁННУЮ КОМАНДУ PUBLISH
                FAOknoPrintModulPrintPUBLISH.SubStartPUBLISH()
                'ЖДЁМ 3 СЕКУНД
                System.Threading.Thread.Sleep(3000)

                Schetchik1 = 0
Timer20:        ThisDrawing.Regen(False)

                'ЖДЁМ 3 СЕКУНДЫ
                System.Threading.Thread.Sleep(3000)
                'ЕСЛИ КОМАНДА PUBLISH ДЕЙСТВИТЕЛЬНО ЗАВЕРШЕНА ТО ИДЁМ ДАЛЬШЕ
                If AppCAD.Documents.Count = 0 Then GoTo Timer21
                Schetchik1 = Schetchik1 + 1
                If Schetchik1 < 100 Then GoTo Timer20

Timer21:
            End If


            Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents()


            If PrervatAutoPrint Then 'ЕСЛИ TRUE ПРЕРВАТЬ ПЕЧАТЬ
                StartAutoPrint = False
                TopMostMessageBox.Show(FOknoAutoPrint.TXT_OtmenaPrint.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit For
            End If

            Application.DoEvents() : Application.DoEvents() : Application.DoEvents() : Application.DoEvents()

            Schetchik0 = Schetchik0 + 1
        Next Stroka

        PrervatAutoPrint = False
        StartAutoPrint = False

        TopMostMessageBox.Show(FOknoAutoPrint.TXT_PrintComplete.Text & Environment.NewLine & Environment.NewLine & FOknoAutoPrint.TXT_PrintOtpravleno.Text & " " & Schetchik0 & " " & FOknoAutoPrint.TXT_PrintFileOtpravleno.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        'ВОЗВРАЩАЕМ ПРОГРАММЕ ЕЁ ОКНО ПЕЧАТИ
        ModulAPI.SubActivationProgram(FAOknoPrint)
    End Sub

    Sub SubPoiskDublikatovTablNameFile()
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim Schetchik As Int32 = 0
        Dim Schetchik1 As Int32 = 0
        Dim Najdeno As Boolean = False
        Dim ImenaFail As String = ""

        With FOknoAutoPrint
            For Schetchik = 0 To .Tablica.Rows.Count - 1
                For Schetchik1 = .Tablica.Rows.Count - 1 To Schetchik + 1 Step -1

                    'ЕСЛИ В ПУТИ НАЙДЕНЫ ДУБЛИКАТЫ
                    If .Tablica.Item(AutoPrintColumnPutFile, Schetchik).Value = .Tablica.Item(AutoPrintColumnPutFile, Schetchik1).Value Then
                        ImenaFail = ImenaFail & .Tablica.Item(AutoPrintColumnNameFile, Schetchik1).Value & Environment.NewLine

                        FOknoAutoPrint.Tablica.Rows.RemoveAt(Schetchik1)

                        Najdeno = True
                    End If

                Next Schetchik1

            Next Schetchik

            'ВЫДЕЛЯЕМ ПОСЛЕДНЮЮ ПОЗИЦИЮ
            SubVidelitStroku(FOknoAutoPrint.Tablica, .Tablica.Rows.Count - 1)

            If Najdeno Then TopMostMessageBox.Show(FOknoAutoPrint.TXT_IsklucheniDublicati.Text & Environment.NewLine & Environment.NewLine & ImenaFail, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End With
    End Sub

    Sub SubTablDobavitFaili()
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        If FOknoAutoPrint.Check_GetDXFfile.Checked = True Then
            'ОТКРЫВАЕМ ОКНО ПРОВОДНИКА ДЛЯ ВЫБОРА НУЖНОГО ФАЙЛА
            SubOtkritOknoDialogViborFail(FOknoAutoPrint.Tablica, "Файлы DXF (*.dxf)|*.dxf|Все файлы (*.*)|*.*")
        Else
            'ОТКРЫВАЕМ ОКНО ПРОВОДНИКА ДЛЯ ВЫБОРА НУЖНОГО ФАЙЛА
            SubOtkritOknoDialogViborFail(FOknoAutoPrint.Tablica, "Файлы LT (*.dwg)|*.dwg|Все файлы (*.*)|*.*")
        End If

        SubPereNumerovatStolbec(FOknoAutoPrint.Tablica, AutoPrintColumnNomer)

    End Sub


    Sub SubOtkritOknoDialogViborFail(Grid As DataGridView, XYZ As String)
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim ofdFileBrowser As New OpenFileDialog
        With ofdFileBrowser
            .Filter = XYZ

            'МОЖНО ВЫБИРАТЬ НЕСКОЛЬКО ФАЙЛОВ
            .Multiselect = True
        End With

        If ofdFileBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then
            If ofdFileBrowser.FileNames.Length = 1 Then
                'ДОБАВЛЯЕМ НАЙДЕНЫЙ ЕДИНСТВЕННЫЙ ФАЙЛ В НАШУ ТАБЛИЦУ
                Grid.Rows.Add("", System.IO.Path.GetFileName(ofdFileBrowser.FileNames(0)), ofdFileBrowser.FileNames(0))
            Else
                Dim Schetchik1 As Integer

                'ПРОХОДИМ ПО ВСЕМ НАЙДЕНЫМ ФАЙЛАМ
                For Schetchik1 = 0 To ofdFileBrowser.FileNames.Length - 1 'ПЕРЕМЕННАЯ ДЛЯ НОМЕРА ФАЙЛА
                    'ДОБАВЛЯЕМ НАЙДЕНЫЙ ФАЙЛ В НАШУ ТАБЛИЦУ
                    Grid.Rows.Add("", System.IO.Path.GetFileName(ofdFileBrowser.FileNames(Schetchik1)), ofdFileBrowser.FileNames(Schetchik1))
                Next Schetchik1
            End If
        End If
    End Sub

    Sub SubPoluchitVseFailiVPapke()
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim VlozeniiPapki As Boolean = FOknoAutoPrint.Check_VlozeniiPapki.Checked

        If FOknoAutoPrint.Check_GetDXFfile.Checked = True Then
            SubVpisatVseFailiVPapke(FOknoAutoPrint.Tablica, "*.dxf", VlozeniiPapki) 'ВСЕ ФАЙЛЫ DXF
        Else
            SubVpisatVseFailiVPapke(FOknoAutoPrint.Tablica, "*.dwg", VlozeniiPapki) 'ВСЕ ФАЙЛЫ LT И DWG
        End If
        SubPereNumerovatStolbec(FOknoAutoPrint.Tablica, AutoPrintColumnNomer)
    End Sub


    Sub SubVpisatVseFailiVPapke(Grid As DataGridView, Filter As String, VlozeniiPapki As Boolean)
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim Load1 As String = "Укажите папку для переформатирования чертежей AUTOCAD"
        Dim Papka As String = ClassFolderSelectDialog.Show(FOknoAutoPrint.Handle, "", Load1).FileName

        If Papka = "" Then Exit Sub

        'ЕСЛИ ПАПКА СУЩЕСТВУЕТ
        If UnicodeNaitiPapku(Papka) = False Then
            Exit Sub
        End If

        'ОБЪЯВЛЕНИЕ МАССИВА
        Dim PutiFailov() As String

        Dim AllFormats() As String = Filter.Split(New String() {"|"}, StringSplitOptions.None)
        For Each AllFormats_Element As String In AllFormats

            If VlozeniiPapki Then
                PutiFailov = Directory.GetFiles(Papka, AllFormats_Element, SearchOption.AllDirectories)
            Else
                PutiFailov = Directory.GetFiles(Papka, AllFormats_Element, SearchOption.TopDirectoryOnly)
            End If

            For Schetchik1 As Integer = 0 To PutiFailov.Length - 1
                'ДОБАВЛЯЕМ НАЙДЕНЫЙ ФАЙЛ В НАШУ ТАБЛИЦУ
                Grid.Rows.Add("", System.IO.Path.GetFileName(PutiFailov(Schetchik1)), PutiFailov(Schetchik1))
            Next
        Next
    End Sub


    Sub SubTablDobavitFileDrop(File_names As String(), NameOkno As String)
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        Dim Schetchik1 As Int32 = 1
        Dim PutiFailov() As String

        For Each File_names_element As String In File_names 'ДОБАВЛЯЕМ ФАЙЛЫ В ТАБЛИЦУ

            'ЕСЛИ ЭТО ФАЙЛЫ
            If System.IO.File.Exists(File_names_element) Then
                Select Case System.IO.Path.GetExtension(File_names_element)
                    Case ".dwg", ".dxf"
                        'ДОБАВЛЯЕМ ФАЙЫЛ В ТАБЛИЦУ
                        FOknoAutoPrint.Tablica.Rows.Add("", System.IO.Path.GetFileName(File_names_element), File_names_element)
                End Select
                Schetchik1 = Schetchik1 + 1
            Else
                'ЕСЛИ ЭТО ПАПКИ
                If System.IO.Directory.Exists(File_names_element) Then

                    Dim VlozeniiPapki As Boolean = FOknoAutoPrint.Check_VlozeniiPapki.Checked
                    Dim Filter As String = "*.dwg|*.dxf"
                    Dim Papka As String = File_names_element

                    Dim AllFormats() As String = Filter.Split(New Char() {"|"c})
                    For Each AllFormats_Element As String In AllFormats

                        If VlozeniiPapki Then
                            PutiFailov = Directory.GetFiles(Papka, AllFormats_Element, SearchOption.AllDirectories)
                        Else
                            PutiFailov = Directory.GetFiles(Papka, AllFormats_Element, SearchOption.TopDirectoryOnly)
                        End If

                        For Schetchik2 As Integer = 0 To PutiFailov.Length - 1
                            Dim ExtensionImaFaila As String = System.IO.Path.GetExtension(PutiFailov(Schetchik2))
                            Select Case ExtensionImaFaila
                                Case ".dwg", ".dxf"
                                    FOknoAutoPrint.Tablica.Rows.Add("", System.IO.Path.GetFileName(PutiFailov(Schetchik2)), PutiFailov(Schetchik2))
                            End Select
                        Next
                    Next
                End If
            End If
        Next

        SubPereNumerovatStolbec(FOknoAutoPrint.Tablica, AutoPrintColumnNomer)

        If NameOkno = "FOknoAutoPrint" Then
            'ЕСЛИ МЫ ПЕРЕТАСКИВАЕМ В ОКНЕ АВТОПЕЧАТАЕМ ТО ЕСЛИ ЕСТЬ СТАВИМ ГАЛОЧКУ ОТКРЫТЬ-НАЙТИ-ПЕЧАТАТЬ ТО ВЫЗЫВАЕМ ЭТУ ОПЕРАЦИЮ
            TablDragDropActiv()
        End If
    End Sub

    Sub TablDragDropActiv()
        On Error Resume Next 'ПРОДОЛЖАТЬ ДАЛЬШЕ В СЛУЧАЕ ВОЗНИКНОВЕНИЯ ОШИБКИ

        'ЕСЛИ НАДО ТО ЗАПУСТИТЕ ПРОЦЕСС АВТОПЕЧАТИ ЧТОБЫ ВСЁ ОТКРЫВАЛОСЬ И ПЕЧАТАЛОСЬ
        If FOknoNastrObshii.Check_TablDragDropActiv.Checked = True Then
            If FOknoNastrObshii.Radio_TablDragDropOpenFindPrint.Checked = True Then
                SubStartAutoPrint(1)
            End If

            If FOknoNastrObshii.Radio_TablDragDropOpenFindPublish.Checked = True Then
                SubStartAutoPrint(3)
            End If

            'УДАЛЯЕМ ТАБЛИЦУ
            FOknoAutoPrint.Tablica.Rows.Clear()
        End If

    End Sub


End Module
