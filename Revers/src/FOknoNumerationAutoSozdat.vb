''' <summary>
''' Places the sheet number, total sheet count and page number texts into a drawing frame's title
''' block, at positions read from ParamPoiskText. Each function follows the same path: it ensures
''' the frame layer exists, adds and activates the text style, and picks a cell width from the stamp
''' form name scaled by MashtabActivRamki. It then shifts the stored marker X by half that width,
''' with different rules when AppCADMarka is NanoCAD or ZWCAD, creates the text and returns its
''' ObjectID as a string. Because of On Error Resume Next, a step that fails is skipped and the
''' function carries on.
''' </summary>
Module FOknoNumerationAutoSozdat
    Function AutoSozdatTextNomerListaID(ByVal StrokaTablici As Integer, ByVal MashtabActivRamki As Double, ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, ByVal NomerText As String, ByVal TextStil As String, ByVal TextVisota As Double, ByVal TextFont As String) As String
        'Вставляем текст - Порядковый номер текущего листа
        On Error Resume Next

        'Проверяем наличие слоя NameRamkaSloi и создаём его если он не существует
        'Задаём атрибуты текста
        Call LayerAdd(NameRamkaSloi, True, False, False, "", "", True, True)

        'Добавляем стиль текста
        Call TextStylesAdd(TextStil, TextFont, False, False, 5, 1, 0)

        'Активируем стиль текста TextStil
        Call TextStylesActivate(TextStil)

        'Вставляем текст - Порядковый номер листа
        Dim СoordTextNomerLista() As Double
        ' The array holds an X, Y, Z point for the insertion of the text.
        ReDim СoordTextNomerLista(2)

        'Ищем размер ячейки, в которую будем вставлять текст
        Dim TableWidth As Double
        ' Form names are matched exactly as written. If none matches, TableWidth keeps the Double
        ' default of 0, so X stays at the marker X and the MText width is 0. Example: for
        ' "Ф55_ескд_1сл_50_5" at scale 2, the width is 15 * 2 = 30.
        If NameShtampForma = "Ф55_ескд_1сл_50_5" Then TableWidth = 15 * MashtabActivRamki
        If NameShtampForma = "Ф55_ескд_2сл_60_5" Then TableWidth = 15 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_ндргп_50_5" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_ог_холд_т_2сл" Then TableWidth = 15 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_пжж_аск_ок_­т_А_2сл" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_от_т_2сл" Then TableWidth = 15 * MashtabActivRamki

        'Новые точки вставки для маркера текста
        'Смещение координат текста относительно вставляемого маркера
        СoordTextNomerLista(0) = ParamPoiskText.NomerLista.CoordX - TableWidth / 2

        ' For NanoCAD and ZWCAD the half-width shift is dropped and the text starts at the marker
        ' X itself. Example: with CoordX 100 and width 30, other hosts get X = 100 - 15 = 85,
        ' while these two get X = 100.
        If AppCADMarka = "NanoCAD" Then СoordTextNomerLista(0) = ParamPoiskText.NomerLista.CoordX
        If AppCADMarka = "ZWCAD" Then СoordTextNomerLista(0) = ParamPoiskText.NomerLista.CoordX
        СoordTextNomerLista(1) = ParamPoiskText.NomerLista.CoordY
        СoordTextNomerLista(2) = 0 ' Координаты вставки текста

        Dim TextnTextVisota As Object

        Dim mtext_oCustomObject As Object

        'ТЕПЕРЬ СОЗДАЁМ МНОГУЮ СТРОКУ
        If ThisDrawing.ActiveSpace = 1 Then
            ' ActiveSpace 1 is model space in the ActiveX CAD model, so the text goes into
            ' whichever space is currently active.
            TextnTextVisota = ThisDrawing.ModelSpace
        Else
            TextnTextVisota = ThisDrawing.PaperSpace
        End If

        ' The second argument is the MText box width, so the text box spans the computed cell.
        mtext_oCustomObject = TextnTextVisota.AddMText(СoordTextNomerLista, TableWidth, NomerText)

        mtext_oCustomObject.StyleName = TextStil

        mtext_oCustomObject.Height = TextVisota

        ' The insertion point is assigned while the anchor is middle-left (4), and the anchor is
        ' switched to middle-center (5) only afterwards. Keep this order when changing these
        ' lines.
        mtext_oCustomObject.AttachmentPoint = 4

        mtext_oCustomObject.InsertionPoint = СoordTextNomerLista

        mtext_oCustomObject.AttachmentPoint = 5

        ' The handle is returned as a string, which lets the caller find this text later.
        Return CStr(mtext_oCustomObject.ObjectID)
    End Function

    Function AutoSozdatTextVsegoListovID(ByVal StrokaTablici As Integer, ByVal MashtabActivRamki As Double, ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, ByVal NomerText As String, ByVal TextStil As String, ByVal TextVisota As Double, ByVal TextFont As String) As String
        'Вставляем текст - Общее количество листов
        On Error Resume Next

        'Проверяем наличие слоя NameRamkaSloi и создаём его если он не существует
        'Задаём атрибуты текста
        Call LayerAdd(NameRamkaSloi, True, False, False, "", "", True, True)

        'Добавляем стиль текста
        Call TextStylesAdd(TextStil, TextFont, False, False, 5, 1, 0)
        'Активируем стиль текста TextStil
        Call TextStylesActivate(TextStil)

        Dim СoordTextVsegoListov(2) As Double

        'Ищем размер ячейки, в которую будем вставлять текст
        Dim TableWidth As Double
        ' This is the same scheme as the sheet number, but the total-sheets cell is wider (20
        ' units instead of 15) for the forms that use 20. Example: at scale 1, X = CoordX - 10.
        If NameShtampForma = "Ф55_ескд_1сл_50_5" Then TableWidth = 20 * MashtabActivRamki
        If NameShtampForma = "Ф55_ескд_2сл_60_5" Then TableWidth = 20 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_ндргп_50_5" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_ог_холд_т_2сл" Then TableWidth = 20 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_пжж_аск_ок_­т_А_2сл" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_от_т_2сл" Then TableWidth = 20 * MashtabActivRamki

        'Новые точки вставки для маркера текста
        'Смещение координат текста относительно вставляемого маркера
        СoordTextVsegoListov(0) = ParamPoiskText.VsegoListov.CoordX - TableWidth / 2
        ' As with the sheet number, these hosts use the marker X without the half-width shift.
        If AppCADMarka = "NanoCAD" Then СoordTextVsegoListov(0) = ParamPoiskText.VsegoListov.CoordX
        If AppCADMarka = "ZWCAD" Then СoordTextVsegoListov(0) = ParamPoiskText.VsegoListov.CoordX
        СoordTextVsegoListov(1) = ParamPoiskText.VsegoListov.CoordY
        СoordTextVsegoListov(2) = 0 ' Координаты вставки текста

        Dim TextnTextVisota As Object

        Dim mtext_oCustomObject As Object

        'Создаём многую строку
        If ThisDrawing.ActiveSpace = 1 Then
            TextnTextVisota = ThisDrawing.ModelSpace
        Else
            TextnTextVisota = ThisDrawing.PaperSpace
        End If

        ' The text is created in the active space in the same way as the sheet number text.
        mtext_oCustomObject = TextnTextVisota.AddMText(СoordTextVsegoListov, TableWidth, NomerText)

        mtext_oCustomObject.StyleName = TextStil

        mtext_oCustomObject.Height = TextVisota

        mtext_oCustomObject.AttachmentPoint = 4

        mtext_oCustomObject.InsertionPoint = СoordTextVsegoListov

        mtext_oCustomObject.AttachmentPoint = 5

        Return CStr(mtext_oCustomObject.ObjectID)
    End Function

    Function AutoSozdatTextNomerStraniciID(ByVal MashtabActivRamki As Double, ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, ByVal NomerStraniciNovii As String, ByVal TextStilImia As String, ByVal TextVisota As Double, ByVal TextFont As String) As String
        'Вставляем текст - Номера страниц ПорядковиНомерСтраницы
        On Error Resume Next
        Dim oText As Object

        'Проверяем наличие слоя NameRamkaSloi и создаём его если он не существует
        'Задаём атрибуты текста
        Call LayerAdd(NameRamkaSloi, True, False, False, "", "", True, True)

        'Добавляем стиль текста
        Call TextStylesAdd(TextStilImia, TextFont, False, False, 5, 1, 0)
        'Активируем стиль текста TextStilImia
        Call TextStylesActivate(TextStilImia)

        ' All six listed forms use the same 10-unit width. An unlisted form leaves TableWidth at
        ' 0.
        Dim TableWidth As Double = 0

        If NameShtampForma = "Ф55_ескд_1сл_50_5" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_ескд_2сл_60_5" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_ндргп_50_5" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_ог_холд_т_2сл" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_пжж_аск_ок_­т_А_2сл" Then TableWidth = 10 * MashtabActivRamki
        If NameShtampForma = "Ф55_спдс_тк_от_т_2сл" Then TableWidth = 10 * MashtabActivRamki

        ' The number 5 and the flag 0 are passed straight to TextAdd and are not used elsewhere
        ' here.
        Dim InsertionPost As Integer = 5
        Dim Postav As Integer = 0
        Dim TextPoint1X As Double = (ParamPoiskText.NomerStranici.CoordX - TableWidth / 2)
        ' Unlike the other two functions, these hosts get an extra leftward shift on top of the
        ' half width. Example: at scale 2 with width 20, the default is X = CoordX - 10, NanoCAD
        ' gives CoordX - 20 and ZWCAD gives CoordX - 15.
        If AppCADMarka = "NanoCAD" Then TextPoint1X = (ParamPoiskText.NomerStranici.CoordX - 5 * MashtabActivRamki - TableWidth / 2)
        If AppCADMarka = "ZWCAD" Then TextPoint1X = (ParamPoiskText.NomerStranici.CoordX - 2.5 * MashtabActivRamki - TableWidth / 2)
        Dim TextPoint1Y As Double = ParamPoiskText.NomerStranici.CoordY
        ' Placement here goes through TextAdd rather than AddMText, and the ObjectID of the object
        ' it returns is handed back to the caller.
        oText = TextAdd(TextPoint1X, TextPoint1Y, TableWidth, InsertionPost, NomerStraniciNovii, TextVisota, Postav, 1, TextStilImia, "0", "0")

        Return CStr(oText.ObjectID)
    End Function

End Module
