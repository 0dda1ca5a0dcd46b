''' <summary>
''' For each row of FAOknoPrint.Print1Tablica, activates the row's drawing and layout and selects
''' what lies inside the frame corners stored in that row. That selection is written to its own .dwg
''' file, named from the form's prefix and the row number. The file name and target folder come from
''' FOknoExportFormatov options. The objects can be moved temporarily so that the first frame corner
''' sits at the origin in the written file.
''' </summary>
Module FOknoExportFormatovModul

    'Экспорт форматов: каждая рамка таблицы печати со всем, что лежит в ней, в свой файл чертежа
    Public Sub SubExportFormatov()
        On Error Resume Next
        ' The origin, used as the move target.
        Dim Nol() As Double = {0, 0, 0}
        Dim Obj As Object
        Dim FormatNomera As String = "0"
        With FOknoExportFormatov
            ' Later options override earlier ones; the default "0" gives no padding.
            If .Option_Format00Nomer.Checked = True Then FormatNomera = "00"
            If .Option_Format000Nomer.Checked = True Then FormatNomera = "000"
            If .Option_Format0000Nomer.Checked = True Then FormatNomera = "0000"

            For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
                Dim Stroka As DataGridViewRow = FAOknoPrint.Print1Tablica.Rows(i)
                DocActivate(Stroka.Cells(StolbecDrawingFullPut).Value)
                LayoutActivate(CStr(Stroka.Cells(StolbecNameVkladka).Value))
                Dim Tochka1() As Double = {CDbl_Text(Stroka.Cells(StolbecPrintPointX1).Value), CDbl_Text(Stroka.Cells(StolbecPrintPointY1).Value), 0}
                Dim Tochka2() As Double = {CDbl_Text(Stroka.Cells(StolbecPrintPointX2).Value), CDbl_Text(Stroka.Cells(StolbecPrintPointY2).Value), 0}

                ' The 1-based row number is padded per the chosen format, e.g. row 7 with "000"
                ' becomes the prefix followed by "007".
                Dim NameFile As String = .Text_StrokaNameFile.Text & (i + 1).ToString(FormatNomera)
                If .Text_NameZamenitShto.Text <> "" Then NameFile = NameFile.Replace(.Text_NameZamenitShto.Text, .Text_NameZamenitNa.Text)
                If .Check_TranslitGOST52535.Checked = True Then NameFile = FunctionTranslitGOST52535(NameFile)
                If .Check_TranslitZakaz1.Checked = True Then NameFile = FunctionTranslitZakaz1(NameFile)
                ' Special character replacement runs last, so it also covers text produced by the
                ' replacement and transliteration steps.
                NameFile = ZamenitCpecSimvolWindows(NameFile)

                Dim Papka As String = Stroka.Cells(StolbecDrawingFolder).Value
                ' The default folder is the drawing's own. The fixed-folder option replaces it,
                ' and the subfolder option appends a name to whichever was chosen and creates that
                ' folder if absent.
                If .Option_SaveFileToFolder.Checked = True Then Papka = .Text_PutSaveKuda.Text
                If .Option_SaveFileToSubFolder.Checked = True Then
                    Papka = Papka & "\" & .Text_NamePapkaSave.Text
                    If UnicodeNaitiPapku(Papka) = False Then UnicodeSozdatFolder(Papka)
                End If

                'Всё, что внутри рамки; перенос в ноль - на время записи файла
                SelectionSetsDelete("ExportFormatov")
                ' Any earlier set with this name is deleted first, because Add fails when the name
                ' already exists.
                Dim Nabor As Object = ThisDrawing.SelectionSets.Add("ExportFormatov")
                ' Mode 0 with two corners is a window selection, so only objects lying entirely
                ' inside the frame are taken.
                Nabor.Select(0, Tochka1, Tochka2)
                If .Check_PeremestitVNoli.Checked = True Then
                    ' Each object is shifted by the displacement from Tochka1 to the origin.
                    For Each Obj In Nabor : Obj.Move(Tochka1, Nol) : Next
                End If
                ' Wblock writes only the selected objects to the new file.
                ThisDrawing.Wblock(Papka & "\" & NameFile & ".dwg", Nabor)
                If .Check_PeremestitVNoli.Checked = True Then
                    ' Objects are moved back by the reverse displacement, so the source drawing
                    ' keeps its original positions.
                    For Each Obj In Nabor : Obj.Move(Nol, Tochka1) : Next
                End If
            Next
        End With
    End Sub

End Module
