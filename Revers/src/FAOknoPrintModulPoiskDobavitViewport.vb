' Records a drawing object's bounding rectangle in the shared SpisokLWPOLYLINE list at index
' NomerLWPOLYLINE, together with its layer, handle, owner name and the caller's drawing file
' details. The caller must set NomerLWPOLYLINE beforehand, since this routine neither advances nor
' checks it. If the abort flag is set after the corners are read, nothing is written.
Imports kdmnanover
Imports helpcommands

Module FAOknoPrintModulPoiskDobavitViewport
    Sub DobavitViewport(ByVal ObiektObrabotki As Object, ByVal ObjectOwnerID As Long, ByVal NameVkladkiObiekta As String,
                        ByVal NomerNameDocObiekta As String, ByVal ActivMashtab As Double, ByVal DrawingSave As String,
                        ByVal DrawingFolder As String, ByVal DrawingFullPut As String, ByVal DrawingNameRashirenie As String,
                        ByVal DrawingName As String, ByVal DrawingRashirenie As String)
        ' With errors ignored, a failing call or assignment is skipped and execution continues, so
        ' fields of the entry may keep earlier or default values.
        On Error Resume Next
        Dim Point1, Point2 As Object
        ' The minimum and maximum corners come back through the two ByRef arguments as coordinate
        ' arrays.
        Call ObiektObrabotki.GetBoundingBox(Point1, Point2)
        Dim PointX1, PointY1, PointX2, PointY2, PointX3, PointY3, PointX4, PointY4, PointCentrX, PointCentrY, DlinaPerimetra As Double
        PointX1 = Point1(0)
        PointY1 = Point1(1)
        PointX3 = Point2(0)
        PointY3 = Point2(1)
        ' Checked before any write, so a cancelled search leaves the list entry as it was.
        If ModulAPI.PrervatPoiskProverka = True Then Exit Sub
        ' Perimeter is twice the width plus height, e.g. a box from (0,0) to (420,297) gives
        ' (420+297)*2 = 1434.
        DlinaPerimetra = ((PointX3 - PointX1) + (PointY3 - PointY1)) * 2
        '----------------------------------Добавление точек в словарь полилинии
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DlinaPolilinii = DlinaPerimetra
        ' Corners go round the rectangle from the minimum corner: up to (minX,maxY), across to the
        ' maximum corner, then down to (maxX,minY).
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX1 = PointX1
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY1 = PointY1
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX2 = PointX1
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY2 = PointY3
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX3 = PointX3
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY3 = PointY3
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX4 = PointX3
        SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY4 = PointY1


        SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = "ﰯﰓﰞﰋﰍﰑﰍﳴ"
        SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaSloi = ObiektObrabotki.Layer 'ИМЯ СЛОЯ
        SpisokLWPOLYLINE(NomerLWPOLYLINE).ObjectID = ObiektObrabotki.Handle 'id blocka
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DlinaPolilinii = ObiektObrabotki.label 'ID

        SpisokLWPOLYLINE(NomerLWPOLYLINE).NameDoc = DrawingNameRashirenie
        SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo = NameVkladkiObiekta
        SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki = ActivMashtab
        SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerNameDoc = NomerNameDocObiekta
        ' The owner ID is resolved to its object, and that object's name is stored.
        Dim ACOwner As String = ThisDrawing.ObjectIdToObject(ObjectOwnerID).Name
        SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerVkladka = ACOwner

        SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamka = ObiektObrabotki.TrueColor
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingSave = DrawingSave
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFolder = DrawingFolder
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFullPut = DrawingFullPut
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingNameRashirenie = DrawingNameRashirenie
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingName = DrawingName
        SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingRashirenie = DrawingRashirenie
    End Sub


End Module
