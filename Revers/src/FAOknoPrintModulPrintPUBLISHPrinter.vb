''' <summary>
''' Sends the ticked rows to their printers with one plot call per row, folding the sets into the
''' copy count. For example, 2 copies with 3 sets gives 6 copies in one job, whereas SubStartPrint
''' loops over the sets. It uses the publish progress window and the PrervatPUBLISH flag, and it
''' finishes through SubZavershitPUBLISH, which writes the publish log and in auto-print mode closes
''' the drawing.
''' </summary>
Module FAOknoPrintModulPrintPUBLISHPrinter

    'ПУБЛИКАЦИЯ НА ПРИНТЕРЫ СТРОК: ОДНИМ ЗАДАНИЕМ, ВСЕ ЭКЗЕМПЛЯРЫ ЛИСТА СРАЗУ (КОМПЛЕКТЫ x ЭКЗЕМПЛЯРЫ СТРОКИ)
    Public Sub SubPublishPrinter()
        On Error Resume Next

        If StartCAD() = False Then Exit Sub
        If GetGalochkaPrint() = False Then Exit Sub

        PrervatPUBLISH = False
        SetVariableFONPUBLISH()

        Dim Stroki As List(Of Integer) = FunctionOtmechennieStroki()
        Dim Komplekti As Integer = FunctionKolichestvo(FAOknoPrint.Text_PrintCopy.Text)
        Dim Otpravleno As Integer = 0

        For Nomer As Integer = 0 To Stroki.Count - 1
            ' A cancel leaves here without calling SubZavershitPUBLISH, so no log is written.
            If PrervatPUBLISHProverka() = True Then Exit Sub
            FAOknoPrintPUBLISHPodgotovka.StartPodgotovkaProcess(FAOknoPrint.TXT_PrintFormatov.Text, Stroki.Count, Nomer)
            With FAOknoPrint.Print1Tablica
                Dim Kopii As Integer = FunctionKolichestvo(CStr(.Item(StolbecKolichestvo, Stroki(Nomer)).Value)) * Komplekti
                If FunctionPlotStroka(Stroki(Nomer), CStr(.Item(StolbecPrinter, Stroki(Nomer)).Value), CStr(.Item(StolbecPechatNaListe, Stroki(Nomer)).Value), Kopii, "") Then Otpravleno = Otpravleno + Kopii
            End With
        Next

        SubZavershitPUBLISH(Otpravleno)
    End Sub

End Module
