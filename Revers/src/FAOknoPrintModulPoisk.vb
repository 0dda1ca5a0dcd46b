' Finds drawing frames in the open CAD documents and adds them as rows to the print window's
' table. A search starts with FunctionNachatPoisk, which loads the stamp settings, resets the
' module counters and may clear the table. SubNaitiFormati then walks documents and layouts, and
' SubPoiskVoVkladke builds a filtered selection set and passes each entity to SubObrabotatObject.
' That method appends records to the shared array SpisokLWPOLYLINE, where NomerLWPOLYLINE is both
' the count of finished records and the index of the next one. SubObrabotatNaidennie hands the
' records to the table, and SubZavershitPoisk checks duplicates, sorts, renumbers and reports. The
' module also marks objects as REVERS frames with extended data, picks a stamp form by its height,
' and highlights the frames of table rows; Option Compare Text makes every string "=" and Select
' Case comparison here case-insensitive.
Option Compare Text

Module FAOknoPrintModulPoisk

    'ИМЯ ПРИЛОЖЕНИЯ РАСШИРЕННЫХ ДАННЫХ, КОТОРЫМ ПОМЕЧАЮТСЯ ОБЪЕКТЫ REVERS
    Public Const NameXDataReversObject As String = "REVERS_OBJECT"
    'НАБОР ВЫБОРА ПОИСКА (НЕ СОВПАДАЕТ С НАБОРОМ ВЫБОРА ПОЛЬЗОВАТЕЛЯ MySelectionSet)
    Const NaborPoiska As String = "FPD_POISK"

    ''' <summary>
    ''' Start time of the current search, used for the elapsed seconds in the final message.
    ''' </summary>
    Dim VremiaStartPoiska As Date
    ''' <summary>
    ''' Table row count before the search, so that in append mode the report counts only rows added
    ''' by this search.
    ''' </summary>
    Dim VsegoStrokDoPoiska As Integer
    Dim ActivMashtab As Double = 1
    ''' <summary>
    ''' Data of the drawing being searched, filled by SubDannieChertega and copied into every new
    ''' frame record.
    ''' </summary>
    Dim DrawingSave, DrawingFolder, DrawingFullPut, DrawingNameRashirenie, DrawingName, DrawingRashirenie, NomerNameDoc As String
    ''' <summary>
    ''' Name and tab order of the layout being searched, as text; each record copies them.
    ''' </summary>
    Dim NameVkladki, NomerVkladki As String

#Region "Запуск поиска"
    'КНОПКА "НАЙТИ ФОРМАТЫ": ВСЕ РАМКИ ПО НАСТРОЙКАМ ОКНА ПЕЧАТИ
    Public Sub SubSelectAll()
        ' Every method here uses On Error Resume Next, so a failing COM call skips only its own
        ' statement and execution continues with the next one.
        On Error Resume Next
        If FunctionNachatPoisk(True) = False Then Exit Sub
        ' Mode 1 searches all chosen layouts, and True makes this the final call, which fills the
        ' table and shows the report.
        Call SubNaitiFormati(1, Nothing, Nothing, True)
    End Sub

    'КНОПКА "ВЫБРАТЬ И НАЙТИ": РАМКИ ВНУТРИ УКАЗАННОЙ ОБЛАСТИ
    Public Sub SubSelectWindow()
        On Error Resume Next
        If FunctionNachatPoisk(True) = False Then Exit Sub
        Call SubActivateCAD()
        Dim Point1 As Object = Nothing
        ' If GetPoint fails, for example because the user cancels, the assignment is skipped and
        ' Point1 stays Nothing, which the check below relies on.
        Point1 = ThisDrawing.Utility.GetPoint(, Environment.NewLine & My.Resources.Strings.Str45)
        If Point1 IsNot Nothing Then
            Dim Point2 As Object = Nothing
            Point2 = ThisDrawing.Utility.GetCorner(Point1, Environment.NewLine & My.Resources.Strings.Str45)
            If Point2 IsNot Nothing Then
                ' Mode 0 searches only the active layout inside the window defined by the two
                ' picked corners.
                Call SubNaitiFormati(0, Point1, Point2, True)
                Exit Sub
            End If
        End If
        ' Reached only when a corner was not picked; the search path returns focus itself through
        ' SubZavershitPoisk.
        Call SubActivationProgram(FAOknoPrint)
    End Sub

    'КНОПКА "НАЙТИ ВНУТРИ ПОЛИЛИНИИ": РАМКИ ВНУТРИ ВЫБРАННЫХ ПОЛИЛИНИЙ
    Public Sub SubSelectPolyline()
        On Error Resume Next
        If FunctionNachatPoisk(True) = False Then Exit Sub
        ' Polyline picking and the search inside the picked polylines run in
        ' FAOknoPrintModulPoiskSelectPolyline.
        Call FAOknoPrintModulPoiskSelectPolyline.SubPoiskSelectPolyline()
        Call SubActivationProgram(FAOknoPrint)
    End Sub

    'ПОДГОТОВКА ПОИСКА: НАСТРОЙКИ ШТАМПОВ В ПАМЯТЬ, ОЧИСТКА ТАБЛИЦЫ И СПИСКА РАМОК
    Private Function FunctionNachatPoisk(ByVal OchistitTablicu As Boolean) As Boolean
        On Error Resume Next
        ' Without a running CAD application nothing else is prepared and the caller must stop.
        If StartCAD() = False Then Return False
        PrervatPoisk = False
        VremiaStartPoiska = Now
        ' The scale is set to 1 first, so if the conversion below raises an error the skipped
        ' assignment leaves 1 in place.
        ActivMashtab = 1
        ActivMashtab = CDbl_Text(FAOknoPrint.Text_ActivMashtab.Text)
        ' A zero or negative scale from the text box also falls back to 1.
        If ActivMashtab <= 0 Then ActivMashtab = 1

        Call SubGetAllParamShtampCoordinati()
        Call SubGetFormaParamBlockAtributi()
        Call SubGetAllParamForma()
        Call SubPoluchitSPDSAtributi()

        ' The table and the temporary polyline list are cleared only when the caller asks for it
        ' and the "add to table" box is unchecked; otherwise new rows are appended after the
        ' existing ones.
        If OchistitTablicu = True And FAOknoPrint.Check_DobavitVtablicu.Checked = False Then
            FAOknoPrint.Print1Tablica.Rows.Clear()
            ReDim TempSpisokLWPOLYLINE(0)
            NomerTempPOLYLINE = 0
            PublicNomerZadanie = 0
        End If
        ' Guarantees that the temporary list exists in append mode even if it was never created.
        If TempSpisokLWPOLYLINE Is Nothing Then ReDim TempSpisokLWPOLYLINE(0)
        ' Each search gets the next task number; right after a clear the first search gets 1.
        PublicNomerZadanie = PublicNomerZadanie + 1
        VsegoStrokDoPoiska = FAOknoPrint.Print1Tablica.RowCount

        ' The record array is reset to one empty slot and the counter to 0 at the start of every
        ' search.
        ReDim SpisokLWPOLYLINE(0)
        NomerLWPOLYLINE = 0
        Return True
    End Function
#End Region

#Region "Поиск рамок"
    'Rezhim = 1 - ВСЕ РАМКИ ЧЕРТЕЖЕЙ, 0 - РАМКИ ВНУТРИ ОБЛАСТИ Point1-Point2 АКТИВНОГО ЧЕРТЕЖА
    'Zavershit = True - ПОСЛЕДНИЙ ВЫЗОВ: НАЙДЕННОЕ ЗАНОСИТСЯ В ТАБЛИЦУ
    Public Sub SubNaitiFormati(ByVal Rezhim As Integer, ByVal Point1 As Object, ByVal Point2 As Object, ByVal Zavershit As Boolean)
        On Error Resume Next
        ' The active document is kept so it can be restored after other documents were activated.
        Dim AktivniiDoc As Object = ThisDrawing
        Dim ImiaAktivnogo As String = ""
        ImiaAktivnogo = AktivniiDoc.Name
        Dim Dokumenti As Object = AppCAD.Documents
        If Dokumenti Is Nothing Then Exit Sub

        For Each Doc As Object In Dokumenti
            Dim ImiaDoc As String = ""
            ImiaDoc = Doc.Name
            ' In mode 1 with "all documents" selected every open document is searched; otherwise
            ' only the document whose name matches the active one is.
            If (Rezhim = 1 And FAOknoPrint.Option_DokumentAll.Checked = True) Or ImiaDoc = ImiaAktivnogo Then
                ' ThisDrawing is switched because every helper below reads the current drawing
                ' from it.
                ThisDrawing = Doc
                If ImiaDoc <> ImiaAktivnogo Then ThisDrawing.Activate()
                Call SubDannieChertega()
                If Rezhim = 1 Then
                    For Each Vkladka As Object In ThisDrawing.Layouts
                        ' Mode 5 selects every entity of the layout that passes the filter;
                        ' layouts rejected by FunctionIskatVoVkladke are skipped.
                        If FunctionIskatVoVkladke(Vkladka) = True Then Call SubPoiskVoVkladke(Vkladka, 5, Nothing, Nothing)
                        If PrervatPoisk = True Then Exit For
                    Next
                    ' In mode 1 the records are flushed after each document, so the array holds
                    ' one document's frames at a time when passed on.
                    Call SubObrabotatNaidennie()
                Else
                    ' Window mode searches only the active layout of the current document.
                    Call SubPoiskVoVkladke(ThisDrawing.ActiveLayout, 0, Point1, Point2)
                End If
                If PrervatPoisk = True Then Exit For
            End If
        Next

        ' Restores and reactivates the document that was active before the loop.
        If ThisDrawing IsNot AktivniiDoc Then
            ThisDrawing = AktivniiDoc
            ThisDrawing.Activate()
        End If

        ' On abort the collected records are discarded, the table keeps its earlier rows and no
        ' report is shown.
        If PrervatPoisk = True Then
            ReDim SpisokLWPOLYLINE(0)
            NomerLWPOLYLINE = 0
            Call SubActivationProgram(FAOknoPrint)
            Exit Sub
        End If

        ' When Zavershit is False the records stay in SpisokLWPOLYLINE for a later call to flush;
        ' in mode 0 they are flushed only here.
        If Zavershit = True Then
            Call SubObrabotatNaidennie()
            Call SubZavershitPoisk(Rezhim, True)
        End If
    End Sub

    'ДАННЫЕ ТЕКУЩЕГО ЧЕРТЕЖА ДЛЯ СТРОК ТАБЛИЦЫ
    Private Sub SubDannieChertega()
        On Error Resume Next
        ' Fields are cleared first so a failing property read leaves empty text rather than the
        ' previous drawing's values.
        DrawingSave = "" : DrawingFolder = "" : DrawingFullPut = "" : NomerNameDoc = ""
        DrawingNameRashirenie = "" : DrawingName = "" : DrawingRashirenie = ""
        DrawingNameRashirenie = ThisDrawing.Name
        DrawingName = System.IO.Path.GetFileNameWithoutExtension(DrawingNameRashirenie)
        DrawingRashirenie = System.IO.Path.GetExtension(DrawingNameRashirenie)
        DrawingFolder = DocGetFolder()
        DrawingFullPut = DocGetFullPut()
        ' The saved flag is stored as the text of a Boolean.
        DrawingSave = CStr(ThisDrawing.Saved)
        Dim Nomer As Integer = 0
        ' NomerNameDoc becomes the 1-based position of this drawing in the Documents collection,
        ' e.g. "3" for the third one; with duplicate names the last match wins.
        For Each Doc As Object In AppCAD.Documents
            Nomer = Nomer + 1
            Dim ImiaDoc As String = ""
            ImiaDoc = Doc.Name
            If ImiaDoc = DrawingNameRashirenie Then NomerNameDoc = CStr(Nomer)
        Next
    End Sub

    'ИСКАТЬ ЛИ НА ЭТОЙ ВКЛАДКЕ (МОДЕЛЬ, ЛИСТЫ, ТОЛЬКО АКТИВНАЯ)
    Private Function FunctionIskatVoVkladke(ByVal Vkladka As Object) As Boolean
        On Error Resume Next
        Dim Imia As String = ""
        Imia = Vkladka.Name
        ' The "active layout only" option overrides the model and sheet checkboxes.
        If FAOknoPrint.Check_VAktivnoiVkladke.Checked = True Then Return Imia = CStr(ThisDrawing.ActiveLayout.Name)
        ' Model space is recognised by its layout name, compared case-insensitively.
        If Imia = "Model" Then Return FAOknoPrint.Check_VModeli.Checked
        Return FAOknoPrint.Check_VListe.Checked
    End Function

    'ПЕРЕБОР ОБЪЕКТОВ ВКЛАДКИ (SelRezhim = 5 - ВСЕ, 0 - ВНУТРИ ОБЛАСТИ)
    Private Sub SubPoiskVoVkladke(ByVal Vkladka As Object, ByVal SelRezhim As Integer, ByVal Point1 As Object, ByVal Point2 As Object)
        On Error Resume Next
        NameVkladki = "" : NomerVkladki = ""
        NameVkladki = Vkladka.Name
        NomerVkladki = CStr(Vkladka.TabOrder)

        ' Any earlier set with the same name is deleted first, because adding a selection set
        ' under an existing name fails.
        Call SelectionSetsDelete(NaborPoiska)
        Dim Nabor As Object = ThisDrawing.SelectionSets.Add(NaborPoiska)
        If Nabor Is Nothing Then Exit Sub
        Dim FilterType(0) As Short
        Dim FilterData(0) As Object
        ' DXF group 410 restricts the selection to entities whose layout name matches this layout,
        ' in both the "all" and the window mode.
        FilterType(0) = 410
        FilterData(0) = NameVkladki
        If FAOknoPrint.Check_VSloe.Checked = True Then
            ReDim Preserve FilterType(1)
            ReDim Preserve FilterData(1)
            ' DXF group 8 adds a layer-name condition taken from the layer combo box.
            FilterType(1) = 8
            FilterData(1) = FAOknoPrint.Combo_ImiaSloyRamka.Text
        End If
        If SelRezhim = 5 Then
            ' Mode 5 selects all matching entities, so no corner points are passed.
            Nabor.Select(SelRezhim, , , FilterType, FilterData)
        Else
            Nabor.Select(SelRezhim, Point1, Point2, FilterType, FilterData)
        End If

        Dim Vsego As Integer = Nabor.Count
        Dim Nomer As Integer = 0
        For Each Ent As Object In Nabor
            ' The abort flag is checked before each entity, so a long layout can be stopped part
            ' way.
            If PrervatPoiskProverka() = True Then Exit For
            Nomer = Nomer + 1
            FZagruzka.StartZagruzkaProcess(FAOknoPrint.TXT_PoiskFormatov.Text, Vsego, Nomer, DrawingNameRashirenie, NameVkladki, "")
            Call SubObrabotatObject(Ent)
        Next
        ' The search set is removed again, leaving the name free for the next layout.
        Call SelectionSetsDelete(NaborPoiska)
    End Sub

    'РАЗБОР ОДНОГО ОБЪЕКТА ЧЕРТЕЖА ПО ЕГО ТИПУ
    Private Sub SubObrabotatObject(ByVal Ent As Object)
        On Error Resume Next
        ' A REVERS mark takes precedence over the object type: a marked object gets one
        ' bounding-box frame and is never handled by the type cases below.
        If FAOknoPrint.Check_PoiskReversObject.Checked = True Then
            If FunctionEtoReversObject(Ent) = True Then
                If FunctionDobavitPoGabaritu(Ent, ObjAutoCAD, ActivMashtab) = True Then NomerLWPOLYLINE = NomerLWPOLYLINE + 1
                Exit Sub
            End If
        End If

        Dim Tip As String = ""
        Tip = Ent.ObjectName
        Select Case Tip
            ' Only polylines that FunctionTochkiRamki accepts as rectangles become frames.
            Case "AcDbPolyline", "AcDb2dPolyline"
                If FAOknoPrint.Check_PoiskPoliLinii.Checked = False Then Exit Sub
                Dim T() As Double = FunctionTochkiRamki(Ent)
                If T Is Nothing Then Exit Sub
                Call SubNovayaRamka(Ent, T, ObjAutoCAD, ActivMashtab)
                NomerLWPOLYLINE = NomerLWPOLYLINE + 1

            Case "AcDbBlockReference"
                Call SubDobavitBlock(Ent)

            Case "AcDbViewport"
                If FAOknoPrint.Check_PoiskVIEWPORT.Checked = False Then Exit Sub
                Dim HandleLista As String = ""
                ' The handle of the first entity in the layout's block is read so that this one
                ' viewport can be excluded.
                HandleLista = ThisDrawing.Layouts.Item(NameVkladki).Block.Item(0).Handle
                If CStr(Ent.Handle) = HandleLista Then Exit Sub
                ' The slot at NomerLWPOLYLINE is reserved before DobavitViewport receives the
                ' viewport, and the counter is advanced afterward regardless of its result.
                Call SubNovaiaZapis()
                Call DobavitViewport(Ent, Ent.OwnerID, NameVkladki, NomerNameDoc, ActivMashtab, DrawingSave, DrawingFolder, DrawingFullPut, DrawingNameRashirenie, DrawingName, DrawingRashirenie)
                NomerLWPOLYLINE = NomerLWPOLYLINE + 1

            ' Proxy entities are recorded by their bounding box when proxy search is enabled.
            Case "AcDbZombieEntity"
                If FAOknoPrint.Check_PoiskProxy.Checked = False Then Exit Sub
                If FunctionDobavitPoGabaritu(Ent, ObjAutoCAD, ActivMashtab) = True Then NomerLWPOLYLINE = NomerLWPOLYLINE + 1

            Case Else
                ' Any other type is checked for SPDS stamp attributes when either SPDS option is
                ' on.
                If FAOknoPrint.Check_UchetSPDS.Checked = True Or FAOknoPrint.Check_UchetSPDSExtension.Checked = True Then Call SubDobavitSPDS(Ent)
        End Select
    End Sub

    'ЗАНОСИТ НАЙДЕННЫЕ РАМКИ ЧЕРТЕЖА В ТАБЛИЦУ И ОЧИЩАЕТ СПИСОК
    Private Sub SubObrabotatNaidennie()
        On Error Resume Next
        ' The array is trimmed to exactly NomerLWPOLYLINE records before the table is filled; with
        ' no records or after an abort nothing is passed.
        If NomerLWPOLYLINE > 0 And PrervatPoisk = False Then
            ReDim Preserve SpisokLWPOLYLINE(NomerLWPOLYLINE - 1)
            Call ObrabotatParametryLWPOLYLINE(False)
        End If
        ' The array and counter are reset in every case, so the next document starts empty.
        ReDim SpisokLWPOLYLINE(0)
        NomerLWPOLYLINE = 0
    End Sub

    'ДУБЛИКАТЫ, СОРТИРОВКА И ИТОГ ПОИСКА
    Private Sub SubZavershitPoisk(ByVal Rezhim As Integer, ByVal Soobshenie As Boolean)
        On Error Resume Next
        ' The number of duplicate rows is kept only for the report.
        Dim Dublicati As Integer = FunctionPoiskKopiiVtablice()
        Call SubSortirovkaPrint1Tablica()
        Call SubPereNumerovatStolbec(FAOknoPrint.Print1Tablica, StolbecNomerStroka)
        Call SubVidelitStroku(FAOknoPrint.Print1Tablica, 0)
        FZagruzka.SubEndProcess()

        ' Rows found are counted after the duplicate check and sort, e.g. 10 rows before and 14
        ' after gives 4.
        Dim Naideno As Integer = FAOknoPrint.Print1Tablica.RowCount - VsegoStrokDoPoiska
        ' The report is skipped on automatic printing, after an abort, and when the caller passes
        ' False.
        If Soobshenie = True And StartAutoPrint = False And PrervatPoisk = False Then
            If Naideno <= 0 Then
                ' Mode 1 and the area search use different "nothing found" texts.
                TopMostMessageBox.Show(If(Rezhim = 1, FAOknoPrint.TXT_FormatiNotFound.Text, FAOknoPrint.TXT_NotFormanInOblast.Text), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                TopMostMessageBox.Show(FAOknoPrint.TXT_PoiskComplete.Text & Environment.NewLine & Environment.NewLine &
                                       FAOknoPrint.TXT_VsegoFormatov.Text & " " & Naideno & Environment.NewLine &
                                       FAOknoPrint.TXT_IgnorirovanoDublicati.Text & " " & Dublicati & Environment.NewLine &
                                       FAOknoPrint.TXT_VremiaPoisk.Text & " " & CInt((Now - VremiaStartPoiska).TotalSeconds),
                                       NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Call SubActivationProgram(FAOknoPrint)
    End Sub
#End Region

#Region "Рамки по видам объектов"
    'НОВАЯ ЗАПИСЬ В СПИСКЕ РАМОК ПОД НОМЕРОМ NomerLWPOLYLINE
    Private Sub SubNovaiaZapis()
        On Error Resume Next
        ' ReDim Preserve grows the array to include the index NomerLWPOLYLINE while keeping the
        ' earlier records, and the new slot is cleared.
        ReDim Preserve SpisokLWPOLYLINE(NomerLWPOLYLINE)
        SpisokLWPOLYLINE(NomerLWPOLYLINE) = Nothing
    End Sub

    'ЗАПИСЬ РАМКИ ПО 4 ТОЧКАМ T = {X1, Y1, X2, Y2, X3, Y3, X4, Y4}
    Private Sub SubNovayaRamka(ByVal Ent As Object, ByVal T() As Double, ByVal RamkaObject As String, ByVal Mashtab As Double)
        On Error Resume Next
        Call SubNovaiaZapis()
        ' The record is written at NomerLWPOLYLINE but the counter is not advanced here; the
        ' caller or SubZapisatBlock does that.
        With SpisokLWPOLYLINE(NomerLWPOLYLINE)
            .PointX1 = T(0) : .PointY1 = T(1)
            .PointX2 = T(2) : .PointY2 = T(3)
            .PointX3 = T(4) : .PointY3 = T(5)
            .PointX4 = T(6) : .PointY4 = T(7)
            ' Perimeter of a rectangle from its first two sides, e.g. T = {0,0, 0,297, 420,297,
            ' 420,0} gives 2 × (297 + 420) = 1434.
            .DlinaPolilinii = 2 * (Math.Sqrt((T(2) - T(0)) ^ 2 + (T(3) - T(1)) ^ 2) + Math.Sqrt((T(4) - T(2)) ^ 2 + (T(5) - T(3)) ^ 2))
            .RamkaObject = RamkaObject
            .MashtabRamki = Mashtab
            .NameDoc = DrawingNameRashirenie
            .AktivProstranstvo = NameVkladki
            .NomerNameDoc = NomerNameDoc
            .NomerVkladka = NomerVkladki
            .DrawingSave = DrawingSave
            .DrawingFolder = DrawingFolder
            .DrawingFullPut = DrawingFullPut
            .DrawingNameRashirenie = DrawingNameRashirenie
            .DrawingName = DrawingName
            .DrawingRashirenie = DrawingRashirenie
            .RamkaSloi = Ent.Layer
            ' The entity handle serves as both the object ID and the frame ID.
            .ObjectID = Ent.Handle
            .IDRamka = Ent.Handle
        End With
    End Sub

    'РАМКА ПО ГАБАРИТАМ ОБЪЕКТА
    Private Function FunctionDobavitPoGabaritu(ByVal Ent As Object, ByVal RamkaObject As String, ByVal Mashtab As Double) As Boolean
        On Error Resume Next
        Dim Min As Object = Nothing
        Dim Max As Object = Nothing
        ' GetBoundingBox fills Min and Max by reference; if it fails they stay Nothing and no
        ' record is made.
        Ent.GetBoundingBox(Min, Max)
        If Min Is Nothing Or Max Is Nothing Then Return False
        ' Corners in the order lower-left, upper-left, upper-right, lower-right of the
        ' axis-aligned box, e.g. Min (10,20) and Max (430,317) give {10,20, 10,317, 430,317,
        ' 430,20}.
        Dim T() As Double = {Min(0), Min(1), Min(0), Max(1), Max(0), Max(1), Max(0), Min(1)}
        If T Is Nothing Then Return False
        Call SubNovayaRamka(Ent, T, RamkaObject, Mashtab)
        Return True
    End Function

    'ВЕРШИНЫ ПРЯМОУГОЛЬНОЙ ПОЛИЛИНИИ ИЗ 4 ТОЧЕК, ИНАЧЕ Nothing
    Private Function FunctionTochkiRamki(ByVal Pl As Object) As Double()
        On Error Resume Next
        Dim Koord As Object = Nothing
        ' Coordinates is a flat array of vertex values.
        Koord = Pl.Coordinates
        If Koord Is Nothing Then Return Nothing
        Dim Shag As Integer = 3
        ' A lightweight polyline stores X,Y per vertex and the older 2D polyline X,Y,Z, so the
        ' step between vertices is 2 or 3.
        If CStr(Pl.ObjectName) = "AcDbPolyline" Then Shag = 2
        Dim Vsego As Integer = 0
        ' Number of vertices, e.g. 8 values with step 2 give 4.
        Vsego = (UBound(Koord) + 1) \ Shag
        Dim Zamknuta As Boolean = False
        Zamknuta = Pl.Closed
        ' A polyline of five vertices whose last vertex repeats the first exactly in X and Y is
        ' treated as a closed four-vertex one.
        If Vsego = 5 Then
            If Koord(0) = Koord(4 * Shag) And Koord(1) = Koord(4 * Shag + 1) Then Vsego = 4 : Zamknuta = True
        End If
        If Vsego <> 4 Then Return Nothing
        ' With "closed only" enabled, open four-vertex polylines are rejected.
        If FAOknoPrint.Check_TolkoZamknutai.Checked = True And Zamknuta = False Then Return Nothing

        Dim T(7) As Double
        ' Copies X and Y of the four vertices into T, dropping Z.
        For i As Integer = 0 To 3
            T(2 * i) = Koord(i * Shag)
            T(2 * i + 1) = Koord(i * Shag + 1)
        Next
        'СТОРОНЫ ДОЛЖНЫ БЫТЬ ПЕРПЕНДИКУЛЯРНЫ
        Dim Dopusk As Double = 0.001 * ((T(4) - T(0)) ^ 2 + (T(5) - T(1)) ^ 2)
        For i As Integer = 0 To 3
            Dim a As Integer = 2 * i, b As Integer = 2 * ((i + 1) Mod 4), c As Integer = 2 * ((i + 2) Mod 4)
            ' For consecutive vertices a, b, c the dot product of edges a-b and b-c is zero at a
            ' right angle; any corner beyond the tolerance rejects the polyline.
            If Math.Abs((T(b) - T(a)) * (T(c) - T(b)) + (T(b + 1) - T(a + 1)) * (T(c + 1) - T(b + 1))) > Dopusk Then Return Nothing
        Next
        ' A zero diagonal means vertices 0 and 2 coincide; such a shape would pass the corner test
        ' with a zero tolerance, so it is rejected here.
        If Dopusk = 0 Then Return Nothing
        Return T
    End Function

    'БЛОК: ПО ГАБАРИТУ ИЛИ ПО ПРЯМОУГОЛЬНЫМ ПОЛИЛИНИЯМ ВНУТРИ БЛОКА
    Private Sub SubDobavitBlock(ByVal Blk As Object)
        On Error Resume Next
        ' A REVERS FORMAT block takes precedence: a slot is reserved,
        ' SubGetParametryREVERSStringFormat is given the block, the counter is advanced, and the
        ' other block options are not applied.
        If FAOknoPrint.Check_PoiskReversFormat.Checked = True Then
            If FunctionEtoREVERSFORMAT(Blk) = True Then
                Call SubNovaiaZapis()
                Call SubGetParametryREVERSStringFormat(Blk, Blk.OwnerID, "", Blk.Name, Blk.EffectiveName, NameVkladki, NomerNameDoc, ActivMashtab,
                                                       DrawingSave, DrawingFolder, DrawingFullPut, DrawingNameRashirenie, DrawingName, DrawingRashirenie)
                NomerLWPOLYLINE = NomerLWPOLYLINE + 1
                Exit Sub
            End If
        End If

        Dim Dinamic As Boolean = False
        ' The dynamic flag decides which checkbox enables the block and which object kind the
        ' record gets.
        Dinamic = Blk.IsDynamicBlock
        Dim RamkaObject As String = ObjBlock
        If Dinamic = True Then
            If FAOknoPrint.Check_UchetDinamicBloki.Checked = False Then Exit Sub
            RamkaObject = ObjDinamicBlock
        ElseIf FAOknoPrint.Check_UchetBloki.Checked = False Then
            Exit Sub
        End If

        Dim NameBlok As String = ""
        ' The effective name is preferred so dynamic blocks match by their definition name; Name
        ' is the fallback when it is empty.
        NameBlok = Blk.EffectiveName
        If NameBlok = "" Then NameBlok = Blk.Name
        If FAOknoPrint.Check_TolkoSNameBlock.Checked = True Then
            Dim Est As Boolean = False
            ' The allowed names are split on a fixed separator character, and each name is
            ' compared case-insensitively.
            For Each Imia As String In FAOknoPrint.Text_NameBlock.Text.Split("㼋"c)
                If Imia = NameBlok Then Est = True
            Next
            If Est = False Then Exit Sub
        End If
        Dim SAtributami As Boolean = False
        SAtributami = Blk.HasAttributes
        If FAOknoPrint.Check_TolkoSAtributami.Checked = True And SAtributami = False Then Exit Sub

        Dim Mashtab As Double = ActivMashtab
        ' With "scale from block" the absolute X scale is used, so a mirrored insert with scale -2
        ' gives 2.
        If FAOknoPrint.Check_MashtabPoBlock.Checked = True Then Mashtab = Math.Abs(CDbl(Blk.XScaleFactor))

        Call SubGetAllAttribut(Blk)
        ' Either the whole insert becomes one frame by its bounding box, or every rectangular
        ' polyline in its definition becomes a separate frame.
        If FAOknoPrint.Check_BlockPoGabaritu.Checked = True Then
            If FunctionDobavitPoGabaritu(Blk, RamkaObject, Mashtab) = True Then Call SubZapisatBlock(Blk, NameBlok)
        Else
            ' The top-level insert has no parent, so its own matrix maps definition coordinates to
            ' the drawing.
            Call SubPoiskVBloke(Blk, ThisDrawing.Blocks.Item(Blk.Name), FunctionMatricaBloka(Blk, Nothing), RamkaObject, Mashtab, NameBlok)
        End If
    End Sub

    'ПОЛИЛИНИИ ОПРЕДЕЛЕНИЯ БЛОКА (И ВЛОЖЕННЫХ БЛОКОВ) В КООРДИНАТАХ ЧЕРТЕЖА
    Private Sub SubPoiskVBloke(ByVal Blk As Object, ByVal Opredelenie As Object, ByVal M() As Double, ByVal RamkaObject As String, ByVal Mashtab As Double, ByVal NameBlok As String)
        On Error Resume Next
        ' Nothing is searched if the definition could not be found or the matrix was not built.
        If Opredelenie Is Nothing Or M Is Nothing Then Exit Sub
        For Each Ent As Object In Opredelenie
            Dim Tip As String = ""
            Tip = Ent.ObjectName
            If Tip = "AcDbPolyline" Or Tip = "AcDb2dPolyline" Then
                Dim T() As Double = FunctionTochkiRamki(Ent)
                If T IsNot Nothing Then
                    ' Each of the four vertices is mapped by the affine matrix; X is saved first
                    ' because T(i) is overwritten before Y is computed. With M = {1,0,0,1,100,50}
                    ' the vertex (0,0) becomes (100,50).
                    For i As Integer = 0 To 6 Step 2
                        Dim X As Double = T(i)
                        T(i) = M(0) * X + M(1) * T(i + 1) + M(4)
                        T(i + 1) = M(2) * X + M(3) * T(i + 1) + M(5)
                    Next
                    Call SubNovayaRamka(Ent, T, RamkaObject, Mashtab)
                    ' SubZapisatBlock advances the counter, so each polyline found gets its own
                    ' record carrying the outer block's name and handle.
                    Call SubZapisatBlock(Blk, NameBlok)
                End If
            ElseIf Tip = "AcDbBlockReference" And FAOknoPrint.Check_UchetVlojeniiBloki.Checked = True Then
                ' Nested inserts are searched with the composed matrix, while Blk and NameBlok
                ' remain those of the outermost insert.
                Call SubPoiskVBloke(Blk, ThisDrawing.Blocks.Item(Ent.Name), FunctionMatricaBloka(Ent, M), RamkaObject, Mashtab, NameBlok)
            End If
        Next
    End Sub

    'МАТРИЦА ВСТАВКИ БЛОКА: X' = M(0)*X + M(1)*Y + M(4), Y' = M(2)*X + M(3)*Y + M(5), С УЧЁТОМ РОДИТЕЛЯ
    Private Function FunctionMatricaBloka(ByVal Blk As Object, ByVal Roditel() As Double) As Double()
        On Error Resume Next
        Dim Ugol As Double = 0
        Dim Sx As Double = 1
        Dim Sy As Double = 1
        ' Defaults stand in if property reads fail, leaving a zero insertion point and base point.
        Dim Vstavka As Object = New Double() {0, 0, 0}
        Dim Baza As Object = New Double() {0, 0, 0}
        Ugol = Blk.Rotation
        Sx = Blk.XScaleFactor
        Sy = Blk.YScaleFactor
        Vstavka = Blk.InsertionPoint
        ' The definition's base point is subtracted so that it lands on the insertion point.
        Baza = ThisDrawing.Blocks.Item(Blk.Name).Origin
        Dim M(5) As Double
        ' Scale then rotation by the angle in radians. Example: angle π/2, scales 2, insertion
        ' (100,0), base (0,0) give M = {0,-2, 2,0, 100,0}, so point (1,0) maps to (100,2).
        M(0) = Sx * Math.Cos(Ugol) : M(1) = -Sy * Math.Sin(Ugol)
        M(2) = Sx * Math.Sin(Ugol) : M(3) = Sy * Math.Cos(Ugol)
        M(4) = Vstavka(0) - (M(0) * Baza(0) + M(1) * Baza(1))
        M(5) = Vstavka(1) - (M(2) * Baza(0) + M(3) * Baza(1))
        ' A top-level insert returns its own matrix.
        If Roditel Is Nothing Then Return M
        Dim R(5) As Double
        ' R = Roditel applied after M: a point is first mapped into the parent's definition space
        ' by M, then into the drawing by Roditel; Z is ignored throughout.
        R(0) = Roditel(0) * M(0) + Roditel(1) * M(2) : R(1) = Roditel(0) * M(1) + Roditel(1) * M(3)
        R(2) = Roditel(2) * M(0) + Roditel(3) * M(2) : R(3) = Roditel(2) * M(1) + Roditel(3) * M(3)
        R(4) = Roditel(0) * M(4) + Roditel(1) * M(5) + Roditel(4)
        R(5) = Roditel(2) * M(4) + Roditel(3) * M(5) + Roditel(5)
        Return R
    End Function

    'ДАННЫЕ БЛОКА И ЕГО АТРИБУТОВ В ЗАПИСЬ РАМКИ
    Private Sub SubZapisatBlock(ByVal Blk As Object, ByVal NameBlok As String)
        On Error Resume Next
        ' Adds block data to the record just written at NomerLWPOLYLINE by SubNovayaRamka, before
        ' the counter moves.
        With SpisokLWPOLYLINE(NomerLWPOLYLINE)
            .NameBlok = NameBlok
            .NameBlokU = Blk.Name
            .IDRamkaBlock = Blk.Handle
        End With
        ' SubNaitiTekstVAttribut receives the record index, the block handle and the block name.
        Call SubNaitiTekstVAttribut(NomerLWPOLYLINE, SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaBlock, SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokU)
        ' Advancing here completes the record, so callers of SubZapisatBlock must not increment
        ' the counter again.
        NomerLWPOLYLINE = NomerLWPOLYLINE + 1
    End Sub

    'БЛОК REVERS FORMAT: ДИНАМИЧЕСКИЙ БЛОК С ПАРАМЕТРОМ ДЛИНЫ ИЗ НАСТРОЕК
    Private Function FunctionEtoREVERSFORMAT(ByVal Blk As Object) As Boolean
        On Error Resume Next
        ' The length parameter name comes from the REVERS FORMAT settings; when it is empty no
        ' block is treated as REVERS FORMAT.
        Dim ImiaDlina As String = FOknoNastrREVERSFORMAT.Text_DlinaParametr.Text
        If ImiaDlina = "" Then Return False
        Dim Svoistva As Object = Nothing
        Svoistva = Blk.GetDynamicBlockProperties
        If Svoistva Is Nothing Then Return False
        For Each Svoistvo As Object In Svoistva
            Dim Imia As String = ""
            Imia = Svoistvo.PropertyName
            ' A block qualifies if any of its dynamic properties has that name, compared
            ' case-insensitively.
            If Imia = ImiaDlina Then Return True
        Next
        Return False
    End Function

    'ОБЪЕКТ-РАМКА СПДС: ЗНАЧЕНИЯ ШТАМПА В ЕГО АТРИБУТАХ (ИМЕНА ИЗ НАСТРОЕК СПДС)
    Private Sub SubDobavitSPDS(ByVal Ent As Object)
        On Error Resume Next
        Dim Atributi As Object = Nothing
        ' Objects without attributes make the call fail, leaving Nothing and ending the check.
        Atributi = Ent.GetAttributes
        If Atributi Is Nothing Then Exit Sub
        ' Values are gathered into Zapis first, so a slot in the shared array is taken only when a
        ' key tag is found.
        Dim Zapis As ParametriLWPOLYLINE = Nothing
        Dim Naideno As Boolean = False
        For Each Atr As Object In Atributi
            Dim Teg As String = ""
            Dim Znach As String = ""
            Teg = Atr.TagString
            Znach = UnformatMtext(Atr.TextString)
            ' Empty tags are skipped so they cannot match settings whose tag names are left empty.
            If Teg = "" Then Continue For
            With ParamPoiskSPDS
                ' Each key field accepts three alternative tag names; a later attribute with a
                ' matching tag overwrites an earlier value. Only these six key fields set Naideno,
                ' so the extra attributes alone never make a frame.
                If Teg = .Shifr1 Or Teg = .Shifr2 Or Teg = .Shifr3 Then Zapis.Shifr = Znach : Naideno = True
                If Teg = .NomerLista1 Or Teg = .NomerLista2 Or Teg = .NomerLista3 Then Zapis.NomerLista = Znach : Naideno = True
                If Teg = .VsegoListov1 Or Teg = .VsegoListov2 Or Teg = .VsegoListov3 Then Zapis.VsegoListov = Znach : Naideno = True
                If Teg = .Naimenovanie1 Or Teg = .Naimenovanie2 Or Teg = .Naimenovanie3 Then Zapis.Naimenovanie = Znach : Naideno = True
                If Teg = .NomerStranici1 Or Teg = .NomerStranici2 Or Teg = .NomerStranici3 Then Zapis.NomerStranici = Znach : Naideno = True
                If Teg = .Revizia1 Or Teg = .Revizia2 Or Teg = .Revizia3 Then Zapis.Revizia = Znach : Naideno = True
                If Teg = .Atribut1 Then Zapis.Atribut1 = Znach
                If Teg = .Atribut2 Then Zapis.Atribut2 = Znach
                If Teg = .Atribut3 Then Zapis.Atribut3 = Znach
                If Teg = .Atribut4 Then Zapis.Atribut4 = Znach
                If Teg = .Atribut5 Then Zapis.Atribut5 = Znach
                If Teg = .Atribut6 Then Zapis.Atribut6 = Znach
                If Teg = .Atribut7 Then Zapis.Atribut7 = Znach
                If Teg = .Atribut8 Then Zapis.Atribut8 = Znach
                If Teg = .Atribut9 Then Zapis.Atribut9 = Znach
                If Teg = .Atribut10 Then Zapis.Atribut10 = Znach
            End With
        Next
        If Naideno = False Then Exit Sub

        ' When both SPDS options are on, the Extension kind wins.
        Dim RamkaObject As String = ObjSPDSCSOFT
        If FAOknoPrint.Check_UchetSPDSExtension.Checked = True Then RamkaObject = ObjSPDS
        ' The bounding box writes the geometry into the slot; the collected values are copied into
        ' that same slot afterward.
        If FunctionDobavitPoGabaritu(Ent, RamkaObject, ActivMashtab) = False Then Exit Sub
        With SpisokLWPOLYLINE(NomerLWPOLYLINE)
            .Shifr = Zapis.Shifr : .NomerLista = Zapis.NomerLista : .VsegoListov = Zapis.VsegoListov
            .Naimenovanie = Zapis.Naimenovanie : .NomerStranici = Zapis.NomerStranici : .Revizia = Zapis.Revizia
            .Atribut1 = Zapis.Atribut1 : .Atribut2 = Zapis.Atribut2 : .Atribut3 = Zapis.Atribut3 : .Atribut4 = Zapis.Atribut4 : .Atribut5 = Zapis.Atribut5
            .Atribut6 = Zapis.Atribut6 : .Atribut7 = Zapis.Atribut7 : .Atribut8 = Zapis.Atribut8 : .Atribut9 = Zapis.Atribut9 : .Atribut10 = Zapis.Atribut10
            ' The SPDS frame ID repeats the handle that SubNovayaRamka has just stored.
            .IDRamkaSPDSCSOFT = .IDRamka
            .MashtabSPDSCSOFT = ActivMashtab
            ' Each kind sets its own fixed marker: the CSOFT kind a flag field, the Extension kind
            ' the layer field, replacing the layer from SubNovayaRamka.
            If RamkaObject = ObjSPDSCSOFT Then .EtoRamkaSPDSCSFull = "Ӓ"
            If RamkaObject = ObjSPDS Then .RamkaSloi = "܀"
        End With
        NomerLWPOLYLINE = NomerLWPOLYLINE + 1
    End Sub

    'СЛОЙ ТОНКИХ ЛИНИЙ РАМКИ СПДС: СЛОЙ ЛИНИИ, ЛЕЖАЩЕЙ НА КРАЮ РАМКИ
    Public Function FunctionPoluchitSloiRamkiSPDSExtension(ByVal MaxX As Double, ByVal MaxY As Double, ByVal MinX As Double, ByVal MinY As Double) As String
        On Error Resume Next
        ' Edge tolerance is 1/1000 of the frame width, e.g. 0.42 for a width of 420.
        Dim Dopusk As Double = (MaxX - MinX) / 1000
        Call SelectionSetsDelete(NaborPoiska)
        Dim Nabor As Object = ThisDrawing.SelectionSets.Add(NaborPoiska)
        If Nabor Is Nothing Then Return ""
        Dim Point1() As Double = {MinX, MinY, 0}
        Dim Point2() As Double = {MaxX, MaxY, 0}
        ' Mode 1 is a crossing selection without a filter, so objects inside the rectangle or
        ' touching it are taken.
        Nabor.Select(1, Point1, Point2)
        Dim Sloi As String = ""
        For Each Ent As Object In Nabor
            Dim Min As Object = Nothing
            Dim Max As Object = Nothing
            Ent.GetBoundingBox(Min, Max)
            If Min IsNot Nothing And Max IsNot Nothing Then
                Dim NaKrau As Boolean = False
                ' An object counts as lying on the edge if any side of its bounding box is within
                ' the tolerance of the matching frame side.
                NaKrau = Math.Abs(CDbl(Min(0)) - MinX) < Dopusk Or Math.Abs(CDbl(Max(0)) - MaxX) < Dopusk Or Math.Abs(CDbl(Min(1)) - MinY) < Dopusk Or Math.Abs(CDbl(Max(1)) - MaxY) < Dopusk
                If NaKrau = True Then
                    Sloi = Ent.Layer
                    ' The first edge object with a non-empty layer decides the result; "" is
                    ' returned when none is found.
                    If Sloi <> "" Then Exit For
                End If
            End If
        Next
        Call SelectionSetsDelete(NaborPoiska)
        Return Sloi
    End Function
#End Region

#Region "Штамп"
    'РАМКА - ВЕСЬ ЛИСТ (ВНУТРЕННЯЯ РАМКА НА 5 ММ ВЫШЕ) ИЛИ САМА РАМКА: ИЩЕМ ПРАВУЮ ЛИНИЮ ВНУТРЕННЕЙ РАМКИ ВЫШЕ ШТАМПА
    Public Function FunctionShtampFormaOtstupSnizuRamki(ByVal MaxX As Double, ByVal MinY As Double, ByVal MashtabRamki As Double) As String
        On Error Resume Next
        ' Returns one of two fixed strings that FunctionShtampForma compares against. The probe
        ' window is MaxX-6s to MaxX-4s and MinY+95s to MinY+105s for scale s, e.g.
        ' (414,95)-(416,105) for MaxX 420, MinY 0 and scale 1.
        If FOknoNastrShtamp.Check_OtstupSnizuRamki.Checked = False Then Return "Снизу рамки"
        Dim Point1() As Double = {MaxX - 6 * MashtabRamki, MinY + 95 * MashtabRamki, 0}
        Dim Point2() As Double = {MaxX - 4 * MashtabRamki, MinY + 105 * MashtabRamki, 0}
        For Each Ent As Object In FunctionObiektiVOblasti(Point1, Point2)
            Dim Tip As String = ""
            Tip = Ent.ObjectName
            ' Any line or polyline crossing the probe window selects the whole-sheet case.
            If Tip = "AcDbLine" Or Tip = "AcDbPolyline" Or Tip = "AcDb2dPolyline" Then Return "Снизу всего листа"
        Next
        Return "Снизу рамки"
    End Function

    'ФОРМА ШТАМПА ПО ЕГО ВЫСОТЕ В ПРАВОМ НИЖНЕМ УГЛУ РАМКИ (ВЫСОТЫ И ДОПУСКИ ИЗ НАСТРОЕК ФОРМ)
    Public Function FunctionShtampForma(ByVal MaxX As Double, ByVal MinY As Double, ByVal MashtabRamki As Double, ByVal OtstupSnizuRamki As String, ByRef IDbloka As String) As String
        On Error Resume Next
        Dim Otstup As Double = 0
        ' In the whole-sheet case the corner is moved 5 units (times the scale) inward along both
        ' axes.
        If OtstupSnizuRamki = "Снизу всего листа" Then Otstup = 5 * MashtabRamki
        Dim X0 As Double = MaxX - Otstup
        Dim Y0 As Double = MinY + Otstup
        ' Stamp width defaults to 185 units times the frame scale; a positive value in the
        ' settings replaces it, and the "not 185" option sets 0, which turns off the width check.
        Dim Shirina As Double = 185
        If FOknoNastrShtamp.Option_ShtampShirina.Checked = True And CDbl_Text(FOknoNastrShtamp.Text_ShtampShirina.Text) > 0 Then Shirina = CDbl_Text(FOknoNastrShtamp.Text_ShtampShirina.Text)
        If FOknoNastrShtamp.Option_ShtampShirinaNE185.Checked = True Then Shirina = 0

        ' The probe strip lies 10 to 20 units left of the corner and 1 to 70 units above it, e.g.
        ' scale 2 with X0 840 and Y0 0 gives (800,2)-(820,140).
        Dim Point1() As Double = {X0 - 20 * MashtabRamki, Y0 + 1 * MashtabRamki, 0}
        Dim Point2() As Double = {X0 - 10 * MashtabRamki, Y0 + 70 * MashtabRamki, 0}
        Dim Visota As Double = 0
        For Each Ent As Object In FunctionObiektiVOblasti(Point1, Point2)
            Dim Tip As String = ""
            Tip = Ent.ObjectName
            ' Lines and polylines count only when that setting is on; blocks and tables each have
            ' their own setting.
            Dim Linia As Boolean = FOknoNastrShtamp.Check_ShtampSozdanLinia.Checked And (Tip = "AcDbLine" Or Tip = "AcDbPolyline" Or Tip = "AcDb2dPolyline")
            Dim Blok As Boolean = (FOknoNastrShtamp.Check_ShtampSozdanBlock.Checked And Tip = "AcDbBlockReference") Or (FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked And Tip = "AcDbTable")
            If Linia = False And Blok = False Then Continue For
            Dim Min As Object = Nothing
            Dim Max As Object = Nothing
            Ent.GetBoundingBox(Min, Max)
            If Min Is Nothing Or Max Is Nothing Then Continue For
            ' Height of the object's top above the corner, divided by the scale into sheet units.
            Dim VisotaEnt As Double = (Max(1) - Y0) / MashtabRamki
            ' Objects narrower than half the stamp width or higher than 70 are ignored, e.g. with
            ' width 185 and scale 1 anything narrower than 92.5.
            If Max(0) - Min(0) < Shirina * MashtabRamki / 2 Or VisotaEnt > 70 Then Continue For
            ' The first qualifying block or table handle is returned through IDbloka, but only if
            ' the caller passed it empty.
            If Blok = True And IDbloka = "" Then IDbloka = Ent.Handle
            ' The tallest qualifying object sets the stamp height.
            If VisotaEnt > Visota Then Visota = VisotaEnt
        Next

        ' Forms are tried in this fixed order and the first enabled one whose height matches wins;
        ' "" is returned when none does.
        Dim Formi() As String = {"Форма 3", "Форма 5", "Форма 6", "ФормаUser 1", "ФормаUser 2", "Титул"}
        Dim Podhodit(5) As Boolean
        Podhodit(0) = FunctionVisotaShtampa(Visota, FOknoNastrShtampF3.Check_PoiskStampForm3.Checked, FOknoNastrShtampF3.Text_StampVisota.Text, FOknoNastrShtampF3.Text_StampDopusk.Text)
        Podhodit(1) = FunctionVisotaShtampa(Visota, FOknoNastrShtampF5.Check_PoiskStampForm5.Checked, FOknoNastrShtampF5.Text_StampVisota.Text, FOknoNastrShtampF5.Text_StampDopusk.Text)
        Podhodit(2) = FunctionVisotaShtampa(Visota, FOknoNastrShtampF6.Check_PoiskStampForm6.Checked, FOknoNastrShtampF6.Text_StampVisota.Text, FOknoNastrShtampF6.Text_StampDopusk.Text)
        Podhodit(3) = FunctionVisotaShtampa(Visota, FOknoNastrShtampFUser1.Check_PoiskStampUser1.Checked, FOknoNastrShtampFUser1.Text_StampVisota.Text, FOknoNastrShtampFUser1.Text_StampDopusk.Text)
        Podhodit(4) = FunctionVisotaShtampa(Visota, FOknoNastrShtampFUser2.Check_PoiskStampUser2.Checked, FOknoNastrShtampFUser2.Text_StampVisota.Text, FOknoNastrShtampFUser2.Text_StampDopusk.Text)
        Podhodit(5) = FunctionVisotaShtampa(Visota, FOknoNastrShtampFTitul.Check_PoiskStampTitul.Checked, FOknoNastrShtampFTitul.Text_StampVisota.Text, FOknoNastrShtampFTitul.Text_StampDopusk.Text)
        For i As Integer = 0 To 5
            If Podhodit(i) = True Then Return Formi(i)
        Next
        Return ""
    End Function

    ''' <summary>
    ''' True only when the form is enabled and the measured height is within the form's tolerance,
    ''' e.g. height 55 with tolerance 2 accepts 56.5; if a conversion fails the Return is skipped
    ''' and the default False is returned.
    ''' </summary>
    Private Function FunctionVisotaShtampa(ByVal Visota As Double, ByVal Poisk As Boolean, ByVal VisotaFormi As String, ByVal Dopusk As String) As Boolean
        On Error Resume Next
        Return Poisk And Math.Abs(Visota - CDbl_Text(VisotaFormi)) <= CDbl_Text(Dopusk)
    End Function

    'ОБЪЕКТЫ, ПЕРЕСЕКАЮЩИЕ ОБЛАСТЬ
    Private Function FunctionObiektiVOblasti(ByVal Point1() As Double, ByVal Point2() As Double) As List(Of Object)
        ' References are copied into a list so the selection set can be deleted before the caller
        ' iterates; an empty list is returned when the set cannot be created.
        On Error Resume Next
        Dim Spisok As New List(Of Object)
        Call SelectionSetsDelete(NaborPoiska)
        Dim Nabor As Object = ThisDrawing.SelectionSets.Add(NaborPoiska)
        If Nabor Is Nothing Then Return Spisok
        ' Mode 1 is a crossing selection, so objects only partly inside the area are included.
        Nabor.Select(1, Point1, Point2)
        For Each Ent As Object In Nabor
            Spisok.Add(Ent)
        Next
        Call SelectionSetsDelete(NaborPoiska)
        Return Spisok
    End Function
#End Region

#Region "Объекты REVERS (окно FOknoReversObject)"
    'ПОМЕТИТЬ ВЫБРАННЫЕ ОБЪЕКТЫ КАК РАМКИ REVERS
    Public Sub SubAddReversObject()
        On Error Resume Next
        Dim Nabor As Object = FunctionViborNaEkrane()
        If Nabor Is Nothing Then Exit Sub
        ' The application name is registered in the drawing before extended data is attached under
        ' it.
        ThisDrawing.RegisteredApplications.Add(NameXDataReversObject)
        Dim Tip(1) As Short
        Dim Dannie(1) As Object
        ' Group 1001 holds the application name and group 1000 a string value, the pair that marks
        ' an object.
        Tip(0) = 1001 : Dannie(0) = NameXDataReversObject
        Tip(1) = 1000 : Dannie(1) = NameXDataReversObject
        For Each Ent As Object In Nabor
            ' Each picked object gets this application's data written.
            Ent.SetXData(Tip, Dannie)
        Next
        Call SubPosleIzmeneniaReversObject()
        ' Marked objects can be added to the table at once, silently, when the auto-add option is
        ' on.
        If FOknoReversObject.Check_AutoAddTableReversObject.Checked = True Then Call SubAddTableReversObject(True)
    End Sub

    'СНЯТЬ ПОМЕТКУ REVERS С ВЫБРАННЫХ ОБЪЕКТОВ
    Public Sub SubRemoveReversObject()
        On Error Resume Next
        Dim Nabor As Object = FunctionViborNaEkrane()
        If Nabor Is Nothing Then Exit Sub
        Dim Tip(0) As Short
        Dim Dannie(0) As Object
        ' Passing only the 1001 group with no values removes this application's data from the
        ' object, which clears the mark.
        Tip(0) = 1001 : Dannie(0) = NameXDataReversObject
        For Each Ent As Object In Nabor
            Ent.SetXData(Tip, Dannie)
        Next
        Call SubPosleIzmeneniaReversObject()
    End Sub

    'ПОДСВЕТИТЬ ВСЕ ОБЪЕКТЫ REVERS ЧЕРТЕЖА
    Public Sub SubViewReversObject()
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        Dim Nabor As Object = FunctionNaborReversObject()
        ' OrElse keeps Count from being read when the set is Nothing.
        If Nabor Is Nothing OrElse Nabor.Count = 0 Then
            TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        For Each Ent As Object In Nabor
            ' Highlighting only changes the display; the objects themselves are left unchanged.
            Ent.Highlight(True)
        Next
        Call SubActivateCAD()
    End Sub

    'ДОБАВИТЬ В ТАБЛИЦУ ВСЕ ОБЪЕКТЫ REVERS АКТИВНОГО ЧЕРТЕЖА (Avto - БЕЗ СООБЩЕНИЯ)
    Public Sub SubAddTableReversObject(ByVal Avto As Boolean)
        On Error Resume Next
        ' False keeps the current table, so marked objects are appended to it.
        If FunctionNachatPoisk(False) = False Then Exit Sub
        ' Only the active drawing is read, and its data go into every record below.
        Call SubDannieChertega()
        Dim Nabor As Object = FunctionNaborReversObject()
        If Nabor IsNot Nothing Then
            For Each Ent As Object In Nabor
                Dim Vkladka As Object = Nothing
                ' The layout is taken from the owner block of each object, so every record gets
                ' its own layout name and tab order.
                Vkladka = ThisDrawing.ObjectIdToObject(Ent.OwnerID).Layout
                NameVkladki = "" : NomerVkladki = ""
                NameVkladki = Vkladka.Name
                NomerVkladki = CStr(Vkladka.TabOrder)
                ' Every frame from this path gets the same fixed object-kind string.
                If FunctionDobavitPoGabaritu(Ent, "***REVERS NOVICHEK***", ActivMashtab) = True Then NomerLWPOLYLINE = NomerLWPOLYLINE + 1
            Next
        End If
        Call SubObrabotatNaidennie()
        ' Mode 1 selects the "formats not found" text, and automatic adds show no report.
        Call SubZavershitPoisk(1, Not Avto)
    End Sub

    ''' <summary>
    ''' Selects every entity of the drawing that carries this application's extended data, through a
    ''' 1001 filter; the set is left alive until the next use of the search set name deletes it, and
    ''' Nothing is returned if it cannot be created.
    ''' </summary>
    Private Function FunctionNaborReversObject() As Object
        On Error Resume Next
        Call SelectionSetsDelete(NaborPoiska)
        Dim Nabor As Object = ThisDrawing.SelectionSets.Add(NaborPoiska)
        Dim FilterType(0) As Short
        Dim FilterData(0) As Object
        FilterType(0) = 1001
        FilterData(0) = NameXDataReversObject
        Nabor.Select(5, , , FilterType, FilterData)
        Return Nabor
    End Function

    ''' <summary>
    ''' GetXData fills Tip only when the object has data under this application name; a non-empty
    ''' array means the object is marked.
    ''' </summary>
    Private Function FunctionEtoReversObject(ByVal Ent As Object) As Boolean
        On Error Resume Next
        Dim Tip As Object = Nothing
        Dim Dannie As Object = Nothing
        Ent.GetXData(NameXDataReversObject, Tip, Dannie)
        If Tip Is Nothing Then Return False
        Return UBound(Tip) >= 0
    End Function

    ''' <summary>
    ''' Lets the user pick objects into MySelectionSet; when nothing is picked an error is shown,
    ''' focus goes back to the REVERS window and Nothing is returned.
    ''' </summary>
    Private Function FunctionViborNaEkrane() As Object
        On Error Resume Next
        If StartCAD() = False Then Return Nothing
        Call SubActivateCAD()
        Call SelectionSetsDelete(MacrosCAD.MySelectionSet)
        Dim Nabor As Object = ThisDrawing.SelectionSets.Add(MacrosCAD.MySelectionSet)
        Nabor.SelectOnScreen()
        If Nabor Is Nothing OrElse Nabor.Count = 0 Then
            TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call SubActivationProgram(FOknoReversObject)
            Return Nothing
        End If
        Return Nabor
    End Function

    ''' <summary>
    ''' Saves the drawing when that option is on, then returns focus to the REVERS window.
    ''' </summary>
    Private Sub SubPosleIzmeneniaReversObject()
        On Error Resume Next
        If FOknoReversObject.Check_SaveFileReversObject.Checked = True Then ThisDrawing.Save()
        Call SubActivationProgram(FOknoReversObject)
    End Sub
#End Region

#Region "Подсветка рамок таблицы"
    'ПОДСВЕТИТЬ (Videlit = False - ПОГАСИТЬ) В ЧЕРТЕЖАХ РАМКИ ОТМЕЧЕННЫХ СТРОК ТАБЛИЦЫ
    Public Sub SubVidelitRamki(ByVal Videlit As Boolean)
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        ' Stops when no table row is marked for printing.
        If GetGalochkaPrint() = False Then Exit Sub
        With FAOknoPrint.Print1Tablica
            For i As Integer = 0 To .RowCount - 1
                ' Only rows whose print box is checked are processed.
                If .Item(StolbecPechatIliNet, i).Value = True Then
                    ' The document is found by the row's full path and the frame by its handle; if
                    ' either lookup fails, Resume Next skips that row.
                    GetAppDocument(CStr(.Item(StolbecDrawingFullPut, i).Value)).HandleToObject(CStr(.Item(StolbecIDRamka, i).Value)).Highlight(Videlit)
                End If
            Next
        End With
        ' Brings the CAD window forward so the highlighting can be seen.
        Call SubActivateCAD()
    End Sub
#End Region

End Module
