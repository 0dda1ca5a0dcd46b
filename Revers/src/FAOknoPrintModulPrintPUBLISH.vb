Imports System.IO

Module FAOknoPrintModulPrintPUBLISH

    'ПУБЛИКАЦИЯ В PDF: КАЖДЫЙ ОТМЕЧЕННЫЙ ЛИСТ В СВОЙ ФАЙЛ PDF (УСТРОЙСТВО И ПАПКА - ИЗ FOknoNastrPrintPUBLISH)
    Public Sub SubStartPUBLISH()
        On Error Resume Next

        ' The order of these checks matters: the host, then the ticks, then GetCheckSaveDoc, which
        ' the print path does not call.
        If StartCAD() = False Then Exit Sub
        If GetGalochkaPrint() = False Then Exit Sub
        If GetCheckSaveDoc() = False Then Exit Sub

        ' An empty device name means no plot device with "PDF" in its name was found. Publishing
        ' stops here, before any state is changed.
        Dim UstroistvoPDF As String = FunctionUstroistvoPDF()
        If UstroistvoPDF = "" Then
            TopMostMessageBox.Show(FAOknoPrint.TXT_ErrorPDFOnlyAutoCAD2010.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        PrervatPUBLISH = False
        ' The cached sheet-size table is cleared, so FunctionListPoRazmeru rebuilds it from the
        ' device used in this run.
        ListNANOformatPDF = Nothing
        SetVariableFONPUBLISH()
        SetVariableAddSHX()

        Dim Stroki As List(Of Integer) = FunctionOtmechennieStroki()
        Dim Faili As New List(Of String)

        For Nomer As Integer = 0 To Stroki.Count - 1
            ' A cancel leaves the sub here. The progress window stays as it is, and
            ' SubZavershitPUBLISH is not called.
            If PrervatPUBLISHProverka() = True Then Exit Sub
            FAOknoPrintPUBLISHPodgotovka.StartPodgotovkaProcess(FAOknoPrint.TXT_PrintFormatov.Text, Stroki.Count, Nomer)
            ' Nomer + 1 is the one-based running number that code 40 puts into the file name.
            Dim PutFile As String = FunctionPublishPutFile(Stroki(Nomer), Nomer + 1)
            ' Each row is published as one copy to its own file. Only paths whose plot reported
            ' success are collected for the waiting window.
            If FunctionPlotStroka(Stroki(Nomer), UstroistvoPDF, CStr(FAOknoPrint.Print1Tablica.Item(StolbecPechatNaListe, Stroki(Nomer)).Value), 1, PutFile) Then Faili.Add(PutFile)
        Next

        'ОКНО ПРОВЕРКИ ЖДЁТ ПОЯВЛЕНИЯ ФАЙЛОВ И ЗАВЕРШАЕТ ПУБЛИКАЦИЮ
        If StartAutoPrint = True Or Faili.Count = 0 Then
            SubZavershitPUBLISH(Faili.Count)
        Else
            FAOknoPrintPUBLISHPodgotovka.EndProcess()
            FAOknoPrintPUBLISHProverka.StartProverka(Faili)
        End If
    End Sub

    'КОНЕЦ ПУБЛИКАЦИИ: ЖУРНАЛ, В АВТОПЕЧАТИ ЗАКРЫТЬ ЧЕРТЁЖ (АВТОПЕЧАТЬ ЖДЁТ ЗАКРЫТИЯ), ИНАЧЕ СООБЩЕНИЕ
    Public Sub SubZavershitPUBLISH(ByVal Kolvo As Integer)
        On Error Resume Next
        ' The progress window is hidden here, because this sub is reached from three places, and
        ' not every one of them has hidden it.
        FAOknoPrintPUBLISHPodgotovka.EndProcess()
        SubSohranitLogPUBLISH(Kolvo)
        If StartAutoPrint = True Then
            ' Close(False) closes the drawing without saving it.
            ThisDrawing.Close(False)
        Else
            TopMostMessageBox.Show(FAOknoPrint.TXT_PublishComplete.Text & Environment.NewLine & Environment.NewLine & FAOknoPrint.TXT_VsegoFormatov.Text & " " & Kolvo, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        SubActivationProgram(FAOknoPrint)
    End Sub

    'УСТРОЙСТВО PDF: ВСТРОЕННОЕ - ФАЙЛ НАСТРОЙКИ .pc3, ИНАЧЕ ПРИНТЕР PDF; ЕСЛИ НУЖНОГО НЕТ - ЛЮБОЕ PDF
    Private Function FunctionUstroistvoPDF() As String
        On Error Resume Next
        Dim Vstroennoe As Boolean = FOknoNastrPrintPUBLISH.Option_NanoVstroeniiPDF.Checked
        Dim Zapas As String = ""
        ThisDrawing.ActiveLayout.RefreshPlotDeviceInfo()
        ' Only names containing "PDF" in any letter case are considered. The first whose ".pc3"
        ' ending matches the Vstroennoe option is returned at once. Example: with the option
        ' ticked and devices "A PDF" and "B PDF.pc3", "B PDF.pc3" is returned; unticked, "A PDF".
        For Each Imia In ThisDrawing.ActiveLayout.GetPlotDeviceNames
            If CStr(Imia).ToUpper.Contains("PDF") Then
                If CStr(Imia).ToLower.EndsWith(".pc3") = Vstroennoe Then Return CStr(Imia)
                ' Zapas keeps the first PDF device seen, for when none matches the option. It
                ' stays "" if there is no PDF device at all.
                If Zapas = "" Then Zapas = CStr(Imia)
            End If
        Next
        Return Zapas
    End Function

    'ЛИСТ УСТРОЙСТВА PDF С РАЗМЕРАМИ РАМКИ (ListNANOformatPDF - РАЗМЕРЫ ЛИСТОВ УСТРОЙСТВА), ИНАЧЕ ЛИСТ СТРОКИ
    Public Function FunctionListPoRazmeru(ByVal Layout As Object, ByVal Shirina As Double, ByVal Visota As Double, ByVal NameList As String) As String
        On Error Resume Next
        ' The table is built only once per run. Building it sets each canonical media on the
        ' layout in turn, so the layout's sheet is changed, and FunctionPlotStroka sets
        ' CanonicalMediaName again afterwards.
        If ListNANOformatPDF Is Nothing Then
            Dim Imena = Layout.GetCanonicalMediaNames
            Dim Formati As New List(Of FormatPDF)
            For Each Imia In Imena
                Dim D As Double = 0
                Dim V As Double = 0
                Layout.CanonicalMediaName = Imia
                Layout.GetPaperSize(D, V)
                Dim Format As FormatPDF
                ' Storing the short side and the long side makes the match independent of
                ' orientation.
                Format.FormatDlina = Math.Min(D, V)
                Format.FormatVisota = Math.Max(D, V)
                Format.MediaNames = CStr(Imia)
                Formati.Add(Format)
            Next
            ListNANOformatPDF = Formati.ToArray
        End If
        Dim S As Double = Math.Min(Shirina, Visota)
        Dim L As Double = Math.Max(Shirina, Visota)
        For Each Format As FormatPDF In ListNANOformatPDF
            ' Both sides must be within 2 units. A 420×297 frame matches a 297×420 sheet, and so
            ' does 419×298. The first sheet in device order that fits wins.
            If Math.Abs(Format.FormatDlina - S) <= 2 And Math.Abs(Format.FormatVisota - L) <= 2 Then Return Format.MediaNames
        Next
        Return NameList
    End Function

    'ПУТЬ ФАЙЛА PDF: ВОЗЛЕ ЧЕРТЕЖА, В ПАПКУ ИЛИ В ПОДПАПКУ; БЕЗ ЗАМЕНЫ ФАЙЛОВ - НОВОЕ ИМЯ "(1)", "(2)"...
    Private Function FunctionPublishPutFile(ByVal Stroka As Integer, ByVal Nomer As Integer) As String
        On Error Resume Next
        With FOknoNastrPrintPUBLISH
            ' The default folder is the drawing's own folder. Trailing backslashes are trimmed so
            ' that joining with "\" does not double them.
            Dim Papka As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingFolder, Stroka).Value).TrimEnd("\"c)
            If .Option_SaveFileToFolder.Checked = True Then Papka = .Text_PutSaveKuda.Text.TrimEnd("\"c)
            ' The subfolder is appended to whichever base folder was chosen above.
            If .Option_SaveFileToSubFolder.Checked = True Then Papka = Papka & "\" & .Text_NamePapkaSavePDF.Text
            If UnicodeNaitiPapku(Papka) = False Then UnicodeSozdatFolder(Papka)

            Dim NameFile As String = ZamenitCpecSimvolWindows(FunctionPublishNameFile(Stroka, Nomer))
            Dim PutFile As String = Papka & "\" & NameFile & ".pdf"
            ' With replacing on, an existing file is deleted first. Otherwise a counter is added:
            ' if "A.pdf" exists, "A(1).pdf" is tried, then "A(2).pdf", until a free name is found.
            If .Check_ZamenaFailov.Checked = True Then
                UnicodeDeleteFile(PutFile)
            Else
                Dim i As Integer = 1
                While UnicodeNaitiFail(PutFile)
                    PutFile = Papka & "\" & NameFile & "(" & i & ").pdf"
                    i = i + 1
                End While
            End If
            Return PutFile
        End With
    End Function

    'ИМЯ ФАЙЛА ПО СТРОКЕ НОМЕРОВ (Text_StrokaNameFile, НОМЕРА ЧЕРЕЗ "-") С РАЗДЕЛИТЕЛЕМ Text_Razdelitel:
    '1 ЧЕРТЁЖ, 10 ШИФР, 11 НОМЕР ЛИСТА, 12 НАИМЕНОВАНИЕ, 13 НОМЕР СТРАНИЦЫ, 14 ФОРМАТ, 20 ВКЛАДКА,
    '30-32 ПОЛЬЗОВАТЕЛЬ 0-2, 40 № П/П, 41 ВСЕГО ЛИСТОВ, 42 РЕВИЗИЯ, 50 ДАТА (Text_DataTime)
    Private Function FunctionPublishNameFile(ByVal Stroka As Integer, ByVal Nomer As Integer) As String
        On Error Resume Next
        Dim NameFile As String = ""
        Dim NameDrawing As String = Path.GetFileNameWithoutExtension(CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingName, Stroka).Value))
        With FOknoNastrPrintPUBLISH
            ' Codes are split on "-" and trimmed, and unknown codes add nothing. With "1-11-12"
            ' and separator "_", drawing "Plan", sheet 3 and title "Facade" give "Plan_3_Facade".
            For Each Kod As String In .Text_StrokaNameFile.Text.Split("-"c)
                Dim Chast As String = Nothing
                Select Case Kod.Trim
                    Case "1" : Chast = NameDrawing
                    Case "10" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecShifr, Stroka).Value
                    Case "11" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, Stroka).Value
                    Case "12" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecNaimenovanie, Stroka).Value
                    Case "13" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, Stroka).Value
                    Case "14" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecFormatLista, Stroka).Value
                    Case "20" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, Stroka).Value
                    Case "30" : Chast = .Text_Polzovatel0.Text
                    Case "31" : Chast = .Text_Polzovatel1.Text
                    Case "32" : Chast = .Text_Polzovatel2.Text
                    Case "40" : Chast = CStr(Nomer)
                    Case "41" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, Stroka).Value
                    Case "42" : Chast = FAOknoPrint.Print1Tablica.Item(StolbecRevizia, Stroka).Value
                    ' Code 50 formats the current time with the pattern typed in Text_DataTime.
                    Case "50" : Chast = Format(Date.Now, .Text_DataTime.Text)
                End Select
                ' Parts that are Nothing are skipped, such as unknown codes or empty cells. An
                ' empty string still adds a separator.
                If Chast IsNot Nothing Then
                    If NameFile <> "" Then NameFile = NameFile & .Text_Razdelitel.Text
                    ' Line breaks in cell text become spaces, so the file name stays on one line.
                    NameFile = NameFile & Chast.Replace(vbCrLfChr, " ")
                End If
            Next
        End With
        ' If every part was blank, the drawing name and the number are used instead: "Plan-3".
        If NameFile.Trim = "" Then NameFile = NameDrawing & "-" & Nomer
        Return NameFile
    End Function

End Module
