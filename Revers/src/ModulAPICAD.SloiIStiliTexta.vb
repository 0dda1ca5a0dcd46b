Imports System.Threading
Imports System.Math

Imports System.Drawing
Imports kdmnanover

Partial Module ModulAPICAD
    ''' <summary>
    ''' Name of the temporary selection set that LayerVkladkaDeleteAllObject recreates on each call.
    ''' </summary>
    Public Const SelectionName As String = "SelectionName"

    ''' <summary>
    ''' Erases every object on the given layer within the given layout tab; the layer is unlocked
    ''' first and stays unlocked afterwards.
    ''' </summary>
    Sub LayerVkladkaDeleteAllObject(ByVal NameVkladka As String, ByVal NameLayer As String)
        On Error Resume Next
        Call LayerSetLock(NameLayer, False)
        ' Any existing set of this name is deleted before Add, because Add fails on a name already
        ' in use.
        Call SelectionSetsDelete(SelectionName)
        Dim SelSetObj As Object = ThisDrawing.SelectionSets.Add(SelectionName)
        Dim FilterType(1) As Short
        Dim FilterData(1) As Object
        ' The filter pairs the layer name with group code 8 and the layout name with group code
        ' 410.
        FilterType(0) = 8
        FilterData(0) = NameLayer
        FilterType(1) = 410
        FilterData(1) = NameVkladka
        Dim versX As Integer
        ' The selection mode passed is 5, or 11 when AppCADMarka is ZWCAD or NCAD.
        versX = 5
        If AppCADMarka = "ZWCAD" Or AppCADMarka = "NCAD" Then
            versX = 11
        End If
        SelSetObj.Select(versX, , , FilterType, FilterData)
        ' An empty selection leaves the set in place and erases nothing.
        If (SelSetObj.Count - 1) = -1 Then Exit Sub
        SelSetObj.Erase()
    End Sub

    ''' <summary>
    ''' Returns the Lock property of the named layer, or False for an empty name or a layer that
    ''' cannot be found.
    ''' </summary>
    Function LayerGetLock(ByVal NameLayer As String) As Boolean
        On Error Resume Next
        Dim LayerObject As Object = Nothing
        If NameLayer = "" Then
            LayerGetLock = False
            Exit Function
        End If
        ' If this lookup throws, On Error Resume Next skips the assignment, LayerObject stays
        ' Nothing and the Item lookup below is tried instead.
        LayerObject = ThisDrawing.Layers(NameLayer)
        If LayerObject Is Nothing Then LayerObject = ThisDrawing.Layers.Item(NameLayer)
        If LayerObject Is Nothing Then
            LayerGetLock = False
            Exit Function
        End If
Mets:
        Return LayerObject.Lock
    End Function

    ''' <summary>
    ''' Sets the lock state of a named layer, and an empty or unknown name does nothing;
    ''' LayerSetColor and LayerSetLinetype below use the same two-step lookup.
    ''' </summary>
    Sub LayerSetLock(ByVal NameLayer As String, ByVal LockLayer As Boolean)
        On Error Resume Next
        Dim LayerObject As Object = Nothing
        If NameLayer = "" Then Exit Sub
        LayerObject = ThisDrawing.Layers(NameLayer)
        If LayerObject Is Nothing Then LayerObject = ThisDrawing.Layers.Item(NameLayer)
        If LayerObject Is Nothing Then Exit Sub
Mets:
        LayerObject.Lock = LockLayer
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' NameColor is assigned to Color as given; an empty layer name or an empty colour does
    ''' nothing.
    ''' </summary>
    Sub LayerSetColor(ByVal NameLayer As String, ByVal NameColor As String)
        On Error Resume Next
        Dim LayerObject As Object = Nothing
        If NameLayer = "" Or NameColor = "" Then Exit Sub
        LayerObject = ThisDrawing.Layers(NameLayer)
        If LayerObject Is Nothing Then LayerObject = ThisDrawing.Layers.Item(NameLayer)
        If LayerObject Is Nothing Then Exit Sub
Mets:
        LayerObject.Color = NameColor
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Sub LayerSetLinetype(ByVal NameLayer As String, ByVal Linetype As String)
        On Error Resume Next
        Dim LayerObject As Object = Nothing
        If NameLayer = "" Then Exit Sub
        LayerObject = ThisDrawing.Layers(NameLayer)
        If LayerObject Is Nothing Then LayerObject = ThisDrawing.Layers.Item(NameLayer)
        If LayerObject Is Nothing Then Exit Sub
Mets:
        LayerObject.Linetype = Linetype
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Makes the named text style current: through the TEXTSTYLE variable for AutoCAD, by setting
    ''' ActiveTextStyle through reflection for BricsCAD, ZWCAD and NCAD, and by a direct late-bound
    ''' assignment for any other brand.
    ''' </summary>
    Sub TextStylesActivate(ByVal NameTextStyles)
        On Error Resume Next
        Dim TextStylesObj As Object = Nothing
        Select Case AppCADMarka
            Case "AutoCAD"
                TextStylesObj = ThisDrawing.TextStyles.Item(NameTextStyles)
                ThisDrawing.SetVariable("TEXTSTYLE", NameTextStyles)
            Case "BricsCAD"
                TextStylesObj = ThisDrawing.TextStyles.Item(NameTextStyles)
                TextStylesObj = ThisDrawing.TextStyles.Item(CStr(NameTextStyles))
                ThisDrawing.GetType().InvokeMember("ActiveTextStyle", System.Reflection.BindingFlags.SetProperty, Nothing, ThisDrawing, New Object() {TextStylesObj}, Nothing, Nothing, Nothing)
            Case "ZWCAD"
                TextStylesObj = ThisDrawing.TextStyles.Item(NameTextStyles)
                ThisDrawing.GetType().InvokeMember("ActiveTextStyle", System.Reflection.BindingFlags.SetProperty, Nothing, ThisDrawing, New Object() {TextStylesObj}, Nothing, Nothing, Nothing)
            Case "NCAD"
                TextStylesObj = ThisDrawing.TextStyles.Item(NameTextStyles)
                ThisDrawing.GetType().InvokeMember("ActiveTextStyle", System.Reflection.BindingFlags.SetProperty, Nothing, ThisDrawing, New Object() {TextStylesObj}, Nothing, Nothing, Nothing)
            Case Else
                TextStylesObj = ThisDrawing.TextStyles.Item(NameTextStyles)
                ThisDrawing.ActiveTextStyle = TextStylesObj
        End Select
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Module
