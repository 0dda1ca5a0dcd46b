''' <summary>
''' Keeps the sheet templates of the print window. Each template is a table in FAOknoShablon.Tablica
''' whose eight columns are indexed by the ShabColumn constants. It is stored in an INI file as one
''' section per template, with keys 1..99 each holding one row's fields joined by a separator
''' string, while a second INI lists the template names under "Printers". Format names such as "A3",
''' "A4x3" or "297x420" are turned into sides in millimetres, and from those the module builds the
''' global arrays MassivVsehDlinPOLYLINE, MassivDlinaSravnenie and MinIzVsehDlinPOLYLINE that frame
''' recognition compares against. The routines that replace or save the table contents end by
''' recomputing those arrays. Saving or deleting a template rewrites the name list and then
''' refreshes the template combo boxes of both the template and print windows.
''' </summary>
Module FAOknoShablonModul

    'КОЛОНКИ ТАБЛИЦЫ ШАБЛОНА (FAOknoShablon.Tablica)
    Public Const ShabColumnFormat As Integer = 0
    ''' <summary>
    ''' These indexes are also the field positions inside each stored row string, and
    ''' SubZagruzitShablon and SubProveritSpisokPrinterovFormatov read fields by position, so
    ''' reordering them changes the meaning of templates already saved.
    ''' </summary>
    Public Const ShabColumnPrinter As Integer = 1
    Public Const ShabColumnList As Integer = 2
    Public Const ShabColumnStyle As Integer = 3
    Public Const ShabColumnScale As Integer = 4
    Public Const ShabColumnSmechenie As Integer = 5
    Public Const ShabColumnPerevorot As Integer = 6
    Public Const ShabColumnPrirost As Integer = 7

    ''' <summary>
    ''' Last fallback name used by SubSohranitOknoAShablon when neither combo box supplies one.
    ''' </summary>
    Public Const ShablonNameStandart As String = "ShablonNameStandart"

    'ДОПУСК СТОРОНЫ РАМКИ (ММ ЛИСТА)
    Private Const ShabDopusk As Double = 2

    'СТОРОНЫ ФОРМАТОВ ГОСТ 2.301: A(k) = Storoni(k + 1) x Storoni(k)
    Private ReadOnly Storoni() As Double = {1189, 841, 594, 420, 297, 210, 148}

    'ФОРМАТЫ СТАНДАРТНОГО ШАБЛОНА
    Private ReadOnly FormatiStandart() As String = {"A4", "A3", "A2", "A1", "A0", "A4x3", "A4x4", "A4x5", "A3x3", "A3x4"}

    'ФАЙЛ СТРОК ШАБЛОНОВ (РАЗДЕЛ = ИМЯ ШАБЛОНА, КЛЮЧИ 1..99 = СТРОКИ) И ФАЙЛ СПИСКА ШАБЛОНОВ
    Private Function FunctionShablonFail() As String
        ' The same path literal is read directly by SubProveritSpisokPrinterovFormatov, so both
        ' must change together.
        Return PutPapkaSaveOpenINI & "吮吠吜吔吔君吗吗吮吚吞向呐吖哮哨"
    End Function
    Private Function FunctionShablonFailSpisok() As String
        ' SubZapisatSpisokShablonov creates the \Revers folder under PutPapkaSaveOpenINI before
        ' writing here, and SubProveritSpisokPrinterovFormatov reads this same path literally.
        Return PutPapkaSaveOpenINI & "\Revers\Printers"
    End Function

    'РАЗМЕРЫ ФОРМАТА (МЕНЬШАЯ И БОЛЬШАЯ СТОРОНЫ) ПО ЕГО ИМЕНИ: "A3", "A4x3" ИЛИ "297x420"
    Public Function FunctionShablonRazmerFormata(ByVal Format As String, ByRef Shirina As Double, ByRef Visota As Double) As Boolean
        On Error Resume Next
        ' The name is split on Latin x or X, so "A4x3" gives the parts "A4" and "3". A
        ' two-character first part starting with a Latin or Cyrillic A is read as a GOST name;
        ' anything else needs exactly two numeric parts.
        Shirina = 0
        Visota = 0
        Dim Chasti() As String = Format.Trim.Split(New Char() {"x"c, "X"c})
        If (Chasti(0).StartsWith("A") Or Chasti(0).StartsWith("А")) And Chasti(0).Length = 2 Then
            ' k is limited to 0..5 so that Storoni(k + 1) stays inside the seven listed sides.
            Dim k As Integer = CInt(Val(Chasti(0).Substring(1)))
            If k < 0 Or k > 5 Then Return False
            If Chasti.Length = 1 Then
                ' For a plain format the next entry is the short side, e.g. A3 with k = 3 gives
                ' Storoni(4) x Storoni(3) = 297 x 420.
                Shirina = Storoni(k + 1)
                Visota = Storoni(k)
            Else
                ' For a multiple format the long side of A(k) stays the width and its short side
                ' is multiplied, e.g. A4x3 gives 297 x (210 * 3) = 297 x 630.
                Shirina = Storoni(k)
                Visota = Storoni(k + 1) * Val(Chasti(1))
            End If
        ElseIf Chasti.Length = 2 Then
            ' A free size is sorted, so "420x297" and "297x420" both give width 297 and height
            ' 420.
            Shirina = Math.Min(Val(Chasti(0)), Val(Chasti(1)))
            Visota = Math.Max(Val(Chasti(0)), Val(Chasti(1)))
        End If
        ' A zero or non-numeric multiplier or side makes Val return 0, so the result is False.
        Return Shirina > 0 And Visota > 0
    End Function

    Private Function FunctionRazmerSovpadaet(ByVal Format As String, ByVal Shirina As Double, ByVal Visota As Double) As Boolean
        On Error Resume Next
        Dim S As Double, V As Double
        If FunctionShablonRazmerFormata(Format, S, V) = False Then Return False
        ' Each side may differ by at most ShabDopusk (2 mm) from the named format, e.g. a 296 x
        ' 421 frame still matches "A3".
        Return Math.Abs(S - Shirina) <= ShabDopusk And Math.Abs(V - Visota) <= ShabDopusk
    End Function

    'ЗАПОЛНЯЕТ MassivVsehDlinPOLYLINE (ПЕРИМЕТРЫ ФОРМАТОВ ШАБЛОНА), MassivDlinaSravnenie (ИХ ИМЕНА), MinIzVsehDlinPOLYLINE
    Public Sub SubShablonMassivVsehDlin()
        On Error Resume Next
        Dim Dlini As New List(Of Double)
        Dim Imena As New List(Of String)
        Dim S As Double, V As Double
        For i As Integer = 0 To FAOknoShablon.Tablica.RowCount - 1
            Dim Format As String = CStr(FAOknoShablon.Tablica.Item(ShabColumnFormat, i).Value)
            ' Rows whose format does not parse (including empty rows) are skipped, so the two
            ' arrays stay index-aligned with each other but not with the table rows.
            If FunctionShablonRazmerFormata(Format, S, V) Then
                ' Perimeter of the sheet, e.g. A3 gives 2 * (297 + 420) = 1434.
                Dlini.Add(2 * (S + V))
                Imena.Add(Format)
            End If
        Next
        MassivVsehDlinPOLYLINE = Dlini.ToArray
        MassivDlinaSravnenie = Imena.ToArray
        ' With no valid rows the minimum stays 0, because Min would raise an error on an empty
        ' list.
        MinIzVsehDlinPOLYLINE = 0
        If Dlini.Count > 0 Then MinIzVsehDlinPOLYLINE = Dlini.Min
    End Sub

    'ЕСТЬ ЛИ В ШАБЛОНЕ ФОРМАТ С ТАКИМ ПЕРИМЕТРОМ РАМКИ (С УЧЁТОМ МАСШТАБА РАМКИ)
    Public Function FunctionShablonGetMassivVsehDlinPOLYLINE(ByVal DlinaPolilinii As Double, ByVal MasshtabRamki As Double) As Boolean
        On Error Resume Next
        ' A zero or negative scale is treated as 1, so neither the expected length nor the
        ' tolerance collapses to zero.
        If MasshtabRamki <= 0 Then MasshtabRamki = 1
        ' The arrays are rebuilt from the current table on each call, so unsaved edits in the
        ' table already count.
        SubShablonMassivVsehDlin()
        For Each Dlina As Double In MassivVsehDlinPOLYLINE
            ' The tolerance is four sides times ShabDopusk, scaled. An A3 frame at scale 100 has
            ' an expected perimeter of 143400 and matches within ±800.
            If Math.Abs(DlinaPolilinii - Dlina * MasshtabRamki) <= 4 * ShabDopusk * MasshtabRamki Then Return True
        Next
        Return False
    End Function

    'ИМЯ ФОРМАТА РАМКИ: ФОРМАТ ШАБЛОНА С ТАКИМИ СТОРОНАМИ, ИНАЧЕ ФОРМАТ ГОСТ, ИНАЧЕ "ШИРИНАxВЫСОТА"
    Public Function FunctionShablonGetStringFormat(ByVal DlinaPolilinii As Double, ByVal RamkaFormatX As Double, ByVal RamkaFormatY As Double, ByVal RamkaOrientacia As String, ByVal MasshtabRamki As Double) As String
        On Error Resume Next
        If MasshtabRamki <= 0 Then MasshtabRamki = 1
        ' Frame sides are divided back to sheet millimetres and sorted, so a 42000 x 29700 frame
        ' at scale 100 is checked as 297 x 420.
        Dim Shirina As Double = Math.Min(RamkaFormatX, RamkaFormatY) / MasshtabRamki
        Dim Visota As Double = Math.Max(RamkaFormatX, RamkaFormatY) / MasshtabRamki
        ' Template formats are tried first, in row order, so a name in the table wins over the
        ' GOST name of the same size.
        For i As Integer = 0 To FAOknoShablon.Tablica.RowCount - 1
            Dim Format As String = CStr(FAOknoShablon.Tablica.Item(ShabColumnFormat, i).Value)
            If FunctionRazmerSovpadaet(Format, Shirina, Visota) Then Return Format
        Next
        ' GOST names A0..A5 with multipliers 1..9 are tried next, with multiplier 1 written
        ' without "x" and k as the outer loop. A 297 x 420 frame therefore yields "A3" (k = 3)
        ' before the equal-sized "A4x2" (k = 4).
        For k As Integer = 0 To 5
            For n As Integer = 1 To 9
                Dim Format As String = "A" & k
                If n > 1 Then Format = Format & "x" & n
                If FunctionRazmerSovpadaet(Format, Shirina, Visota) Then Return Format
            Next
        Next
        ' When nothing matches, the rounded sides are returned, e.g. 300.4 x 500.6 becomes
        ' "300x501".
        Return CStr(Math.Round(Shirina)) & "x" & CStr(Math.Round(Visota))
    End Function

    'СТАНДАРТНАЯ ТАБЛИЦА ШАБЛОНА: ФОРМАТЫ ГОСТ НА ПЕРВОМ ПРИНТЕРЕ, ЛИСТ ПО РАЗМЕРУ ФОРМАТА, ПЕРВЫЙ СТИЛЬ
    Public Sub SubZapolnitTablicuStandart()
        On Error Resume Next
        ' Order matters: printers, then styles, then the papers of whichever printer
        ' SubPoluchitSpisokPrinterov left in the combo text, because each row takes its printer,
        ' style and sheet from those lists.
        SubPoluchitSpisokPrinterov()
        SubPoluchitSpisokStiley()
        Dim Printer As String = FAOknoShablon.Combo_NamePrinter.Text
        SubPoluchitSpisokFormatov(Printer)
        Dim Stil As String = ""
        If FAOknoShablon.Combo_StilPeshati.Items.Count > 0 Then Stil = FAOknoShablon.Combo_StilPeshati.Items(0).ToString
        Dim Perevorot As String = ""
        ' The ShabColumnPerevorot value is the first entry of FAOknoPrint.Combo_PerevorotLista,
        ' not of a template window control.
        If FAOknoPrint.Combo_PerevorotLista.Items.Count > 0 Then Perevorot = FAOknoPrint.Combo_PerevorotLista.Items(0).ToString
        FAOknoShablon.Tablica.Rows.Clear()
        For Each Format As String In FormatiStandart
            Dim S As Double, V As Double
            FunctionShablonRazmerFormata(Format, S, V)
            Dim List As String = ""
            ' The sheet is the first paper name containing both side numbers as text, e.g. "297"
            ' and "420" for A3. If no name contains both, the first paper is used, and the sheet
            ' stays empty when the printer has no papers.
            If FAOknoShablon.Combo_FormatLista.Items.Count > 0 Then List = FAOknoShablon.Combo_FormatLista.Items(0).ToString
            For Each Imia As Object In FAOknoShablon.Combo_FormatLista.Items
                If Imia.ToString.Contains(CStr(S)) And Imia.ToString.Contains(CStr(V)) Then
                    List = Imia.ToString
                    Exit For
                End If
            Next
            ' Field order follows the ShabColumn constants; the scale, ShabColumnSmechenie and
            ' ShabColumnPrirost columns start as "0".
            FAOknoShablon.Tablica.Rows.Add(Format, Printer, List, Stil, "0", "0", Perevorot, "0")
        Next
        SubShablonMassivVsehDlin()
    End Sub

    Private Function FunctionImenaShablonov() As List(Of String)
        On Error Resume Next
        Dim Imena As New List(Of String)
        ' Keys 0..200 are scanned so that gaps in numbering are tolerated. Missing keys return the
        ' sentinel default and, like empty values, are skipped.
        For i As Integer = 0 To 200
            Dim Imia As String = UniGetINI(FunctionShablonFailSpisok(), "Printers", i, "䊖")
            If Imia <> "䊖" And Imia <> "" Then Imena.Add(Imia)
        Next
        Return Imena
    End Function

    'СПИСОК ШАБЛОНОВ В ShabloniPamiat И В СПИСКИ ОКОН ШАБЛОНА И ПЕЧАТИ (БЕЗ ОБНОВЛЕНИЯ ТАБЛИЦЫ ПЕЧАТИ)
    Public Sub SubPoluchitSpisokShablonov()
        On Error Resume Next
        Dim Imena As List(Of String) = FunctionImenaShablonov()
        ' With no names this makes an empty array with upper bound -1, so loops over
        ' ShabloniPamiat run zero times.
        ReDim ShabloniPamiat(Imena.Count - 1)
        For i As Integer = 0 To Imena.Count - 1
            ShabloniPamiat(i).ShablonName = Imena(i)
        Next
        ' IzmenitShablon is switched off while the print window combo is refilled and reselected,
        ' then restored to its previous value, so code that reads the flag sees these selection
        ' changes with it off.
        Dim BiloIzmenitShablon As Boolean = IzmenitShablon
        IzmenitShablon = False
        Dim Tekushii As String = FAOknoPrint.Combo_Shabloni.Text
        FAOknoPrint.Combo_Shabloni.Items.Clear()
        FAOknoPrint.Combo_Shabloni.Items.AddRange(Imena.ToArray)
        ' The previous selection is kept when its name still exists. Otherwise the first name is
        ' selected, or none when the list is empty.
        FAOknoPrint.Combo_Shabloni.SelectedIndex = FAOknoPrint.Combo_Shabloni.Items.IndexOf(Tekushii)
        If FAOknoPrint.Combo_Shabloni.SelectedIndex < 0 And Imena.Count > 0 Then FAOknoPrint.Combo_Shabloni.SelectedIndex = 0
        IzmenitShablon = BiloIzmenitShablon
        ' This combo is refilled without restoring a selection; SubStartShablon and
        ' SubSohranitOknoAShablon set its text afterwards.
        FAOknoShablon.Combo_Shabloni.Items.Clear()
        FAOknoShablon.Combo_Shabloni.Items.AddRange(Imena.ToArray)
    End Sub

    Private Sub SubZapisatSpisokShablonov(ByVal Imena As List(Of String))
        On Error Resume Next
        If UnicodeNaitiPapku(PutPapkaSaveOpenINI & "\Revers") = False Then UnicodeSozdatFolder(PutPapkaSaveOpenINI & "\Revers")
        If UnicodeNaitiFail(FunctionShablonFailSpisok()) = False Then UnicodeSozdatFile(FunctionShablonFailSpisok())
        ' The whole section is deleted and rewritten with keys 0..Count-1, so keys are renumbered
        ' without gaps and removed names disappear. The combos are then refreshed from the file
        ' just written.
        SubDeleteSectionINI(FunctionShablonFailSpisok(), "Printers")
        For i As Integer = 0 To Imena.Count - 1
            UniWriteINI(FunctionShablonFailSpisok(), "Printers", i, Imena(i))
        Next
        SubPoluchitSpisokShablonov()
    End Sub

    'ПРИ ЗАПУСКЕ: СПИСОК ШАБЛОНОВ И ШАБЛОН ОКНА ПЕЧАТИ В ТАБЛИЦУ ШАБЛОНА
    Public Sub SubStartShablon()
        On Error Resume Next
        SubPoluchitSpisokShablonov()
        ' The template window starts on the template the print window has selected.
        FAOknoShablon.Combo_Shabloni.Text = FAOknoPrint.Combo_Shabloni.Text
    End Sub

    'ЗАГРУЖАЕТ ШАБЛОН В ТАБЛИЦУ ОКНА ШАБЛОНА (ЕСЛИ У НЕГО ЕСТЬ СТРОКИ)
    Public Sub SubZagruzitShablon(ByVal NameShablon As String)
        On Error Resume Next
        If NameShablon = "" Then Exit Sub
        Dim Stroki As New List(Of String)
        ' Only keys 1..99 are read, and blank or missing keys are skipped, so gaps in the
        ' numbering close up on load.
        For l As Integer = 1 To 99
            Dim ZnachenieStr As String = UniGetINI(FunctionShablonFail(), NameShablon, l, "")
            If ZnachenieStr <> "" Then Stroki.Add(ZnachenieStr)
        Next
        ' A name with no stored rows leaves the current table untouched instead of clearing it.
        If Stroki.Count = 0 Then Exit Sub
        With FAOknoShablon.Tablica
            .Rows.Clear()
            For Each ZnachenieStr As String In Stroki
                Dim Polia() As String = ZnachenieStr.Split(New String() {"摧摧摥"}, StringSplitOptions.None)
                ' Resizing to the column count pads short rows with Nothing and drops extra
                ' fields, so a row stored with fewer fields still loads.
                ReDim Preserve Polia(.ColumnCount - 1)
                .Rows.Add(Polia)
            Next
        End With
        SubShablonMassivVsehDlin()
    End Sub

    'СОХРАНЯЕТ ТАБЛИЦУ ОКНА ШАБЛОНА ПОД ИМЕНЕМ ИЗ FAOknoShablon.Combo_Shabloni
    Public Sub SubSohranitOknoAShablon()
        On Error Resume Next
        ' The name falls back from the trimmed template combo text, to the first template of the
        ' print window, to ShablonNameStandart.
        Dim NameShablon As String = FAOknoShablon.Combo_Shabloni.Text.Trim
        If NameShablon = "" And FAOknoPrint.Combo_Shabloni.Items.Count > 0 Then NameShablon = FAOknoPrint.Combo_Shabloni.Items(0).ToString
        If NameShablon = "" Then NameShablon = ShablonNameStandart
        If UnicodeNaitiFail(FunctionShablonFail()) = False Then UnicodeSozdatFile(FunctionShablonFail())
        ' The old section is removed first so that rows deleted from the table do not survive in
        ' the file.
        SubDeleteSectionINI(FunctionShablonFail(), NameShablon)
        With FAOknoShablon.Tablica
            For i As Integer = 0 To .RowCount - 1
                ' The grid's placeholder row for new entries is not stored.
                If .Rows(i).IsNewRow = False Then
                    Dim Polia(.ColumnCount - 1) As String
                    For j As Integer = 0 To .ColumnCount - 1
                        Polia(j) = CStr(.Item(j, i).Value)
                    Next
                    ' The key is the 1-based row index, matching the 1..99 range
                    ' SubZagruzitShablon reads. Fields are joined with the same separator it
                    ' splits on.
                    UniWriteINI(FunctionShablonFail(), NameShablon, i + 1, String.Join("摧摧摥", Polia))
                End If
            Next
        End With
        Dim Imena As List(Of String) = FunctionImenaShablonov()
        ' A new name is appended to the end of the list; an existing name keeps its position.
        If Imena.Contains(NameShablon) = False Then Imena.Add(NameShablon)
        SubZapisatSpisokShablonov(Imena)
        ' This is set after SubZapisatSpisokShablonov, which clears and refills this combo's
        ' items.
        FAOknoShablon.Combo_Shabloni.Text = NameShablon
        SubShablonMassivVsehDlin()
    End Sub

    Public Sub SubUdalitShablon(ByVal NameShablon As String)
        On Error Resume Next
        ' The row section is removed before the name. Remove drops only the first occurrence and
        ' does nothing when the name is absent.
        SubDeleteSectionINI(FunctionShablonFail(), NameShablon)
        Dim Imena As List(Of String) = FunctionImenaShablonov()
        Imena.Remove(NameShablon)
        SubZapisatSpisokShablonov(Imena)
    End Sub

End Module
