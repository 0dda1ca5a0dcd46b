Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ControlChars

Partial Module ModulAPICAD
    ''' <summary>
    ''' Fixed name of the temporary selection set used by LayerDeleteAllObject. An existing set of
    ''' that name is deleted before Add, because SelectionSets.Add fails on a duplicate name.
    ''' </summary>
    Public Const NameLayerVremen As String = "NameLayerVremen"
    Public Sub SelectionSetsDelete(ByVal NameSelectionSet As String) 'Удаляет набор выбора, если он есть
        On Error Resume Next
        ThisDrawing.SelectionSets.Item(NameSelectionSet).Delete()
        ' A missing set raises an error that is ignored; Err.Clear stops it leaking into later
        ' Err.Number checks.
        Err.Clear()
    End Sub
    Public Sub LayoutModelActivate()
        On Error Resume Next
        ThisDrawing.Layouts.Active = "Model"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' A String argument selects this overload; a Short selects the tab-number version in
    ''' ModulAPICAD.vb. Returns False when no layout has exactly this name.
    ''' </summary>
    Public Function LayoutActivate(ByVal NameVkladka As String) As Boolean 'Активизация вкладки
        On Error Resume Next
        For Each puLayout In ThisDrawing.Layouts
            If puLayout.Name = NameVkladka Then
                ThisDrawing.ActiveLayout = puLayout
                Application.DoEvents()
                Return True
            End If
        Next
        Select Case AppCADMarka
            Case "BricsCAD"
            Case "ZWCAD"
        End Select
        Return False
    End Function
    Public Sub LayoutAdd(ByVal NameVkladka As String) 'Добавление вкладки
        On Error Resume Next
        ' Adding a name that already exists raises an error, which is suppressed, so the call then
        ' does nothing.
        Dim Layout As Object = ThisDrawing.Layouts().Add(NameVkladka)
        Select Case AppCADMarka
            Case "BricsCAD"
            Case "ZWCAD"

        End Select
        Application.DoEvents()
    End Sub
    Public Sub SubDeleteLayout(ByVal NameVkladka As String)
        On Error Resume Next
        Select Case AppCADMarka
            Case "ZWCAD"
                ' Walks indices downward so that deleting a layout cannot shift the indices not
                ' yet visited. Only the first match is deleted.
                For i As Integer = ThisDrawing.Layouts.Count - 1 To 0 Step -1
                    With ThisDrawing.Layouts(i)
                        If .Name = NameVkladka Then
                            .Delete()
                            Exit For
                        End If
                    End With
                Next i
            Case Else
                For Each puLayout In ThisDrawing.Layouts
                    With puLayout
                        If .Name = NameVkladka Then
                            .Delete()
                            Exit For
                        End If
                    End With
                Next
        End Select
        Application.DoEvents()
    End Sub
    Public Sub LayoutAllDelete(ByVal NameVkladka As String)
        On Error Resume Next
    End Sub
    Public Function LayerAdd(ByVal NameLayer As String, ByVal LayerOn As Boolean, ByVal Lock As Boolean, ByVal Freeze As Boolean, ByVal Color As String, ByVal LineWeight As String, ByVal Plottable As Boolean, ByVal Activate As Boolean) As Object
        On Error Resume Next
        Dim newlayer As Object = ThisDrawing.Layers.Add(NameLayer)
        If newlayer Is Nothing Then Return Nothing
        newlayer.LayerOn = LayerOn
        newlayer.Lock = Lock
        ' The current layer cannot be frozen, so if it is the target, layer "0" is made current
        ' before Freeze is set.
        If ThisDrawing.ActiveLayer.Name = NameLayer Then
            LayerActivate("0")
        End If
        newlayer.Freeze = Freeze
        If Not Color = vbNullString Then
            newlayer.Color = Color
        End If
        If Not LineWeight = vbNullString Then
            newlayer.LineWeight = LineWeight
        End If

        newlayer.Plottable = Plottable
        ' Activation comes last, after freeze and other properties are set, and only on request.
        If Activate = True Then ThisDrawing.ActiveLayer = newlayer
        Application.DoEvents()
        Return newlayer
    End Function
    Public Function LayerActivate(ByVal NameLayer As String) As Object 'Активизация слоя
        On Error Resume Next
        Dim newlayer As Object
        ' Tries the collection's default indexer first, then Item. Returns Nothing if neither
        ' finds the layer, leaving the active layer unchanged.
        newlayer = ThisDrawing.Layers(NameLayer)
        If newlayer Is Nothing Then newlayer = ThisDrawing.Layers.Item(NameLayer)
        If newlayer Is Nothing Then Return Nothing
        ThisDrawing.ActiveLayer = newlayer
        Application.DoEvents()
        Return newlayer
    End Function
    Public Sub LayerDelete(ByVal NameLayer As String) 'Удаляет слой
        On Error Resume Next
        Dim Лэй As Object = ThisDrawing.Layers.Item(NameLayer)
        If Лэй Is Nothing Then Лэй = ThisDrawing.Layers.Item(NameLayer)
        If Лэй Is Nothing Then Exit Sub
        ' The active layer cannot be deleted, so "0" is made current first.
        If ThisDrawing.ActiveLayer.Name = NameLayer Then
            LayerActivate("0")
        End If
        Лэй.Delete()
        Application.DoEvents()
    End Sub
    Public Sub LayerDeleteAllObject(ByVal NameLayer As String) 'Удаляет все обьекты выбранного слоя
        On Error Resume Next
        ' The layer is unlocked first so that Erase can act on its objects.
        LayerSetLock(NameLayer, False)
        SelectionSetsDelete(NameLayerVremen)
        Dim КолОбьектов As Object = ThisDrawing.SelectionSets().Add(NameLayerVremen)
        Dim gpType(0) As Short
        Dim gpData(0) As Object
        ' DXF group code 8 filters by layer name, so only entities on NameLayer are selected.
        gpType(0) = 8
        gpData(0) = NameLayer
        ' Mode 5 is select-all in the AutoCAD selection enum; AutoCAD and ZWCAD are given 11
        ' instead.
        Dim val = 5
        If AppCADMarka = "AutoCAD" Or AppCADMarka = "ZWCAD" Then val = 11
        КолОбьектов.Select(val, , , gpType, gpData)
        ' An empty selection exits without calling Erase.
        If КолОбьектов.Count - 1 = -1 Then Exit Sub
        КолОбьектов.Erase()
    End Sub
End Module
