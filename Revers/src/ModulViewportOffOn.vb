''' <summary>
''' Switches every selected viewport on or off across the drawing's layouts, with a progress window
''' and a way to cancel. A selection filter of DXF pairs is built and applied to the whole drawing.
''' The loop then skips each layout's own main viewport by comparing handles. When switching on from
''' a paper tab, a separate layout is created and activated first. On GstarCAD 2010 or later, VPAUTO
''' is held at 0 for the loop and then restored.
''' </summary>
Module ModulViewportOffOn

    Public Sub SubOnOffVewporti(OnOff As Boolean, Test As Boolean)

        On Error Resume Next
        Dim TextZagruzka As String = "Ожидайте, перебираю  все "
        ' Clears any earlier cancel request so that it cannot stop this run.
        PrervatPoisk = False

        ' Test = True runs the switch even when the automatic-switch option is unchecked.
        If Test = False Then
            If FOknoNastrObshii.Check_AutoViewportOffOn.Checked = False Then Exit Sub
        End If

        Call SelectionSetsDelete("VportOffOn")

        Dim PoiskElem As Object = ThisDrawing.SelectionSets.Add("VportOffOn")
        Dim FilterType(0) As Short
        Dim FilterData(0) As Object

        ' Group code -4 marks logical operators. Each ReDim Preserve raises the upper bound to the
        ' old Length, adding one slot. The final list is "<or", (0, 0) when a brand is known,
        ' "<and", (0, "VIEWPORT"), "and>", "or>".
        FilterType(0) = -4
        FilterData(0) = "<or"

        If AppCADMarka <> "" Then
            ReDim Preserve FilterType(FilterType.Length - 1 + 1)
            ReDim Preserve FilterData(FilterData.Length - 1 + 1)

            FilterType(FilterType.Length - 1) = 0
            FilterData(FilterData.Length - 1) = 0
        End If

        ReDim Preserve FilterType(FilterType.Length - 1 + 1)
        ReDim Preserve FilterData(FilterData.Length - 1 + 1)

        FilterType(FilterType.Length - 1) = -4
        FilterData(FilterData.Length - 1) = "<and"

        ReDim Preserve FilterType(FilterType.Length - 1 + 1)
        ReDim Preserve FilterData(FilterData.Length - 1 + 1)
        FilterType(FilterType.Length - 1) = 0
        FilterData(FilterData.Length - 1) = "VIEWPORT"

        ReDim Preserve FilterType(FilterType.Length - 1 + 1)
        ReDim Preserve FilterData(FilterData.Length - 1 + 1)
        FilterType(FilterType.Length - 1) = -4
        FilterData(FilterData.Length - 1) = "and>"

        ReDim Preserve FilterType(FilterType.Length - 1 + 1)
        ReDim Preserve FilterData(FilterData.Length - 1 + 1)
        FilterType(FilterType.Length - 1) = -4
        FilterData(FilterData.Length - 1) = "or>"

        ' Mode 5 is select-all in the AutoCAD enum; nanoCAD and CrossCAD get 11.
        Dim SelectMode As Integer = 5
        If AppCADMarka = "nanoCAD" Or AppCADMarka = "CrossCAD" Then
            SelectMode = 11
        End If

        PoiskElem.Select(SelectMode, , , FilterType, FilterData)

        ' Exits before the progress window opens if nothing matched.
        If PoiskElem.Count = 0 Then Exit Sub 'Выхожу если нет в чертеже ни одного объекта

        If OnOff = False Then TextZagruzka = "Выключаю все видовые экраны листов, ожидайте"
        If OnOff = True Then TextZagruzka = "Включаю все видовые экраны листов, ожидайте"
        FZagruzka.StartZagruzkaProcess(TextZagruzka, 100, 0, "", "", "")
        If OnOff = True Then
            Dim TileModeTek As Integer = ThisDrawing.GetVariable("TILEMODE")
            ' TILEMODE other than 1 means a paper layout is current, so a new layout is created
            ' and activated before switching viewports on.
            If TileModeTek <> 1 Then
                Call SubSozdatListBezVewporta() 'Если включаю вьюпорты, а сам нахожусь на листе, то перехожу на вкладку модели и создаю лист
            End If
        End If

        Dim NeedToOnVportAutoOn As Short = 0
        If AppCADMarka = "GstarCAD" And AppCADVersia >= 2010 Then
            'В gstarcad что-то при удалении некоторых объектов происходит с опцией вкл\выкл вьюпортов авто. Надо все вьюпортры выключать до удаления
            NeedToOnVportAutoOn = ThisDrawing.GetVariable("VPAUTO")
            ' The user's VPAUTO value is saved and set to 0 here, then restored after the loop.
            ThisDrawing.SetVariable("VPAUTO", 0) 'Выключаю авто вью порты
        End If

        Dim TekSchetchikPokaza As Integer = 1
        Dim SumObjectv1 As Integer = PoiskElem.Count
        Dim VportElem As Object

        For Each VportElem In PoiskElem

            If PrervatPoiskProverka() = True Then Exit Sub

            ' The viewport's owner is its layout block, whose Layout gives the tab name used for
            ' progress display and the handle lookup.
            Dim VkladkaName As String = ThisDrawing.ObjectIdToObject(VportElem.OwnerID).Layout.Name
            Dim HandleOsnovnogoVporta As String = ThisDrawing.Layouts(VkladkaName).Block.Item(0).Handle
            Dim HandleVporta As String = VportElem.Handle

            FZagruzka.StartZagruzkaProcess(TextZagruzka, SumObjectv1, TekSchetchikPokaza, "", VkladkaName, "")

            ' The first entity of a layout block is compared as that layout's own viewport.
            ' Matching handles are skipped, so only the other viewports are switched.
            If HandleOsnovnogoVporta <> HandleVporta Then
                If VportElem.ObjectName = "AcDbViewport" Then

                    VportElem.ViewportOn = OnOff

                End If
            End If

            TekSchetchikPokaza = TekSchetchikPokaza + 1

        Next

        If AppCADMarka = "GstarCAD" And AppCADVersia >= 2010 Then
            'В gstarcad что-то при удалении некоторых объектов происходит с опцией вкл\выкл вьюпортов авто. Надо все вьюпортры выключать до удаления
            ThisDrawing.SetVariable("VPAUTO", NeedToOnVportAutoOn) 'Вклчюаю авто вью порты
        End If

        FZagruzka.SubEndProcess()
        ' The completion message appears only when its option is checked and no automatic print is
        ' running.
        If FOknoNastrUvedomlenie.Check_UvedomlenieViewportOnOff.Checked = True Then
            If StartAutoPrint = False Then
                TopMostMessageBox.Show("Все видовые экраны листов изменили свое состояние!", TextZagruzka,
                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds a layout with a fixed name and activates it through the String overload, between
    ''' ViewportAutoOnOff(False) and ViewportAutoOnOff(True). If the layout already exists,
    ''' LayoutAdd's error is suppressed and the call only switches to it.
    ''' </summary>
    Public Sub SubSozdatListBezVewporta()

        On Error Resume Next
        Dim LayoutAddNew As String = "Проверка видовых экранов"

        Call ViewportAutoOnOff(False)
        Call LayoutAdd(LayoutAddNew)
        Call LayoutActivate(LayoutAddNew)
        Call ViewportAutoOnOff(True)
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Module
