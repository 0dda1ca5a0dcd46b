''' <summary>
''' Moves the objects matched by the filter in ZWCADVibranieObiektiBlock onto a "_Temp" layer and
''' keeps only their long polyline outlines. First it creates that layer and empties it on every
''' layout. SubPokazatSloiZWDynamicBlock calls LayerAdd on the same layer with other flags.
''' </summary>
Module ModulZWDynamicBlock

    Public ZWCADVibranieObiektiBlock As Object

    Public Sub SubStartZWDynamicBlock()

        ' Because of this, any failing call is skipped silently and the loops keep going.
        On Error Resume Next

        Call LayerAdd("_Temp", False, False, False, "Яч51", "", False, True) 'Создаю слой

        Dim ZWCADDocument As Object
        Dim A As Object
        Dim ZWCADSelectionSet As Object
        Dim ZWdBlockName As String

        ' Emptying _Temp on each layout first stops outlines from earlier runs from piling up.
        For Each A In ThisDrawing.Layouts

            ZWdBlockName = A.Name
            Call LayerVkladkaDeleteAllObject(ZWdBlockName, "_Temp") 'Удаляю все оьъекты из слоя _Temp

        Next

        Dim FilterType() As Object = New Object() {ZWCADVibranieObiektiBlock}
        ZWCADDocument = AppCAD.ActiveDocument
        ZWCADSelectionSet = ZWCADDocument.SelectionSetsFromBlock(FilterType)
        Dim C As Object

        For Each C In ZWCADSelectionSet

            C.Layer = "_Temp" 'Все выделенные объекты перевожу на слой _Temp

            Dim ZWPolilina As Object = C.GetOutline
            Dim VertX As Object


            For Each VertX In ZWPolilina

                If VertX.ObjectName = "AcDbPolyline" Then

                    ' With MinIzVsehDlinPOLYLINE 10 and MashtabRamkiMashtabirovanii 2, a polyline
                    ' is kept when its length is 16 or more.
                    If VertX.Length >= (MinIzVsehDlinPOLYLINE - 2) * MashtabRamkiMashtabirovanii Then
                        VertX.Layer = "_Temp"
                    Else
                        VertX.Delete()
                    End If

                Else
                    ' Outline entities that are not AcDbPolyline are deleted whatever their size.
                    VertX.Delete()
                End If

            Next
        Next

    End Sub

    Public Sub SubPokazatSloiZWDynamicBlock()

        On Error Resume Next

        Call LayerAdd("_Temp", True, False, False, "", "", True, True)

    End Sub


End Module
