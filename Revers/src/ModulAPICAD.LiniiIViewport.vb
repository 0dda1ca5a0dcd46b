' Creates drawing objects in whichever space is active and moves viewports to a layer: lines and
' closed polylines get their properties only when arguments are supplied, and viewport selection
' builds a named selection set filtered by entity type and layout. Each routine runs under On
' Error Resume Next, so a failing CAD call is skipped and the routine goes on.
Partial Module ModulAPICAD

#Region "Перенесли  и зделали точно так как в CAD"


    Public Function LineAdd(ByVal StartX As Double, ByVal StartY As Double, ByVal EndX As Double, ByVal EndY As Double, ByVal NameLayer As String, ByVal NameColor As String, ByVal Linetype As String, ByVal TolchinaLinii As String)
        On Error Resume Next
        Dim Line1

        Dim Posit(2) As Double, Pozit1(2) As Double
        Posit(0) = StartX : Posit(1) = StartY : Posit(2) = 0

        Pozit1(0) = EndX : Pozit1(1) = EndY : Pozit1(2) = 0

        ' ActiveSpace 1 is model space, and any other value sends the line to paper space.
        If ThisDrawing.ActiveSpace = 1 Then
            Line1 = ThisDrawing.ModelSpace.AddLine(Posit, Pozit1)
        Else
            Line1 = ThisDrawing.PaperSpace.AddLine(Posit, Pozit1)
        End If
        ' Empty strings leave the property as the drawing's default. A rejected value, such as an
        ' unknown layer, is ignored because errors are suppressed.
        If NameColor <> "" Then
            Line1.Color = NameColor
        End If
        If Linetype <> "" Then
            Line1.Linetype = Linetype
        End If
        If TolchinaLinii <> "" Then
            Line1.Lineweight = TolchinaLinii
        End If
        If NameLayer <> "" Then
            Line1.Layer = NameLayer
        End If
        Return Line1
    End Function
    Public Sub Convert2DPoliLWpoly()
        On Error Resume Next
        ' PLINETYPE 2 makes new polylines lightweight, and the sent command then answers its
        ' prompts.
        ThisDrawing.SetVariable("PLINETYPE", 2)
        ThisDrawing.SendCommand("TYPE2" & vbCrChr13 & "Y" & vbCrChr13 & "Y" & vbCrChr13)
    End Sub

    Public Function AddPolyline(ByVal Points() As Double, ByVal NanoPoints As String, ByVal TolsinaLinRamka As Double)
        On Error Resume Next

        Dim Acd, Viewport

        If ThisDrawing.ActiveSpace = 1 Then
            Acd = ThisDrawing.ModelSpace
        Else
            Acd = ThisDrawing.PaperSpace
        End If

        Select Case AppCADMarka
            Case "nanoCAD"
                ' nanoCAD receives a typed array built from NanoPoints, where type code 5 is
                ' vbDouble, instead of the Points array.
                Viewport = Acd.AddPolyline(ThisDrawing.Utility.CreateTypedArray(5, NanoPoints))
            Case Else

                Viewport = Acd.AddPolyline(Points)
        End Select

        Viewport.Closed = True
        ' Colour 256 is ByLayer, so the frame takes its layer's colour.
        Viewport.Color = 256
        Viewport.Linetype = "Continuous" ' Делаем сплошные линии
        Viewport.Lineweight = TolsinaLinRamka ' делаем толщину линии полилинии

        Return Viewport
    End Function
    Public Sub ViewportAutoOnOff(ByVal OnOff As Boolean)
        On Error Resume Next

        Dim AutoOn

        Select Case AppCADMarka
            Case "NanoCad", "AutoCAD", "ZwaCAD", "AlfaCAD", "GstarCAD", "BricsCAD"
                AutoOn = AppCAD.ActiveDocument.ActiveLayout
                AutoOn.ShowRasterInPlot = OnOff
            Case "nanoCAD"

        End Select


    End Sub

    Public Sub ViewportPerenestiNaNoPrintSloi(ByVal NameVkladka As String)
        On Error Resume Next

        Dim GroupSpace, Viewport

        Dim NameLayerVer As String = "hat"

        'Предварительно  создаём слой «hat » не видимый при печати

        LayerAdd(NameLayerVer, True, False, False, "", "", False, True)

        ' The old set is removed first because adding an existing name would fail.
        SelectionSetsDelete("GroupSpace")

        GroupSpace = ThisDrawing.SelectionSets.Add("GroupSpace")

        Dim FTi(1) As Short
        Dim FSVal(1) As Object

        ' Group code 0 filters by entity type and 410 by layout name, so only viewports on the
        ' given tab are picked.
        FTi(0) = 0 : FSVal(0) = "viewport"
        FTi(1) = 410 : FSVal(1) = NameVkladka ' Название вкладки


        Dim Format1 As Integer = 5
        ' These two applications are given selection mode 11 instead of 5.
        If AppCADMarka = "BricsCAD" Or AppCADMarka = "GstarCAD" Then
            Format1 = 11
        End If

        GroupSpace.Select(Format1, , , FTi, FSVal)
        ' Count minus one equals -1 only when nothing was selected.
        If GroupSpace.Count - 1 = -1 Then ' Если объектов нет, то дальше не идём
        Else

            For Each Viewport In GroupSpace

                Viewport.Layer = NameLayerVer

            Next Viewport

            ' Делаем активным слой 0
            LayerActivate("0")
        End If
    End Sub

#End Region

End Module
