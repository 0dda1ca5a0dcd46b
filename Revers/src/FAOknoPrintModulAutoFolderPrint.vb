Imports System.IO

Module FAOknoPrintModulAutoFolderPrint

    ''' <summary>
    ''' True while a pass over the folder is running; the timer handler returns at once in that
    ''' state, so a tick during a pass never starts a second pass.
    ''' </summary>
    Private AutoFolderPrintRabotaet As Boolean = False

    'ТАЙМЕР ПЕЧАТИ ПАПКИ (FOknoNastrAutoFolderPrint): КАЖДЫЙ ЧЕРТЁЖ ПАПКИ ОТКРЫТЬ, НАЙТИ ФОРМАТЫ, НАПЕЧАТАТЬ ИЛИ ОПУБЛИКОВАТЬ,
    'ЗАКРЫТЬ И ПЕРЕНЕСТИ (ИЛИ УДАЛИТЬ), ЧТОБЫ НЕ НАПЕЧАТАТЬ ДВАЖДЫ
    Public Sub SubTimerAutoFolderPrint()
        On Error Resume Next

        If AutoFolderPrintRabotaet = True Then Exit Sub

        With FOknoNastrAutoFolderPrint

            ' The period is read in seconds on every tick and never drops below one second: "30"
            ' gives 30000 ms, and empty or non-numeric text gives Val 0 and so 1000 ms.
            FAOknoPrint.Timer_AutoFolderPrint.Interval = Math.Max(1, CInt(Val(.Text_PeriodProverka.Text))) * 1000

            Dim Papka As String = .Text_PutFolderPrint.Text
            If UnicodeNaitiPapku(Papka) = False Then Exit Sub
            Dim Faili As New List(Of String)
            ' Only .dwg and .dxf files lying directly in the folder are taken, .dwg first;
            ' subfolders are not searched.
            Faili.AddRange(Directory.GetFiles(Papka, "*.dwg"))
            Faili.AddRange(Directory.GetFiles(Papka, "*.dxf"))
            If Faili.Count = 0 Then Exit Sub
            ' The guard flag is raised only after files were found and the CAD started, so these
            ' early exits leave it False.
            If StartCAD() = False Then Exit Sub

            AutoFolderPrintRabotaet = True
            StartAutoPrint = True

            For Each PutFile As String In Faili
                ' Err is cleared first so the check below reflects only the Open call.
                Err.Clear()
                AppCAD.Documents.Open(PutFile)
                If Err.Number <> 0 Then Continue For 'НЕ ОТКРЫЛСЯ: НЕ ПЕЧАТАТЬ И НЕ ЗАКРЫВАТЬ ПРЕЖНИЙ ЧЕРТЁЖ, ФАЙЛ ОСТАЁТСЯ В ПАПКЕ
                Dim Doc As Object = AppCAD.ActiveDocument
                ' The opened drawing becomes ThisDrawing for the selection and output steps, and
                ' it is closed without saving before its file is moved or deleted.
                ThisDrawing = Doc
                FAOknoPrintModulPoisk.SubSelectAll()
                If .Option_KudaPrintPrint.Checked = True Then SubStartPrint()
                If .Option_KudaPrintNaPrinter.Checked = True Then SubPublishPrinter()
                If .Option_KudaPrintPublishPDF.Checked = True Then SubStartPUBLISH()
                Doc.Close(False)
                SubPerenestiFailAutoFolderPrint(PutFile, Papka)
            Next

            StartAutoPrint = False
            AutoFolderPrintRabotaet = False

        End With
    End Sub

    'ОТПЕЧАТАННЫЙ ЧЕРТЁЖ: УДАЛИТЬ, ЛИБО ПЕРЕНЕСТИ ВОЗЛЕ ПАПКИ ПЕЧАТИ, В ПАПКУ ИЛИ В ПОДПАПКУ ПАПКИ ПЕЧАТИ
    Private Sub SubPerenestiFailAutoFolderPrint(ByVal PutFile As String, ByVal Papka As String)
        On Error Resume Next
        With FOknoNastrAutoFolderPrint
            ' Deleting takes priority over every move option.
            If .Option_SaveFileDelete.Checked = True Then
                UnicodeDeleteFile(PutFile)
                Exit Sub
            End If
            ' The default target is the parent of the print folder; trimming a trailing slash
            ' first makes D:\Print\ give D:\ rather than D:\Print. If both folder options are
            ' ticked, the subfolder wins because it is applied last.
            Dim Kuda As String = Path.GetDirectoryName(Papka.TrimEnd("\"c, "/"c))
            If .Option_SaveFileToFolder.Checked = True Then Kuda = .Text_PutSaveKuda.Text
            If .Option_SaveFileToSubFolder.Checked = True Then Kuda = Papka & "\" & .Text_NamePapkaSave.Text
            If UnicodeNaitiPapku(Kuda) = False Then UnicodeSozdatFolder(Kuda)
            Dim NoviiPut As String = Kuda & "\" & Path.GetFileName(PutFile)
            ' A file of the same name at the target is deleted first so the move does not clash
            ' with it.
            UnicodeDeleteFile(NoviiPut)
            UnicodeMoveFile(PutFile, NoviiPut)
        End With
    End Sub

End Module
