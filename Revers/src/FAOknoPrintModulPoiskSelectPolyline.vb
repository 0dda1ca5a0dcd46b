''' <summary>
''' Lets the user pick entities on screen in the active CAD drawing and passes each one's bounding
''' box to FAOknoPrintModulPoisk.SubNaitiFormati, flagging the last call. Also turns a 2D polyline's
''' flat X,Y coordinate list into X,Y,Z triples with Z zero. Both routines run under On Error Resume
''' Next, so failing steps are skipped silently.
''' </summary>
Module FAOknoPrintModulPoiskSelectPolyline

    Public Sub SubPoiskSelectPolyline()
        On Error Resume Next
        Call ModulAPICAD.SubActivateCAD()
        ' Removes any set with this name so the Add below can reuse it.
        Call ModulAPICAD.SelectionSetsDelete(MacrosCAD.MySelectionSet)


        Dim Selection50 = ModulStart.ThisDrawing.SelectionSets.Add(MacrosCAD.MySelectionSet)
        Dim Param1(0) As Short
        Dim Param2(0) As Object
        Param1(0) = 0
        Param2(0) = ""
        Selection50.SelectOnScreen(Param1, Param2)


        Dim k As Integer
        ' k counts down so flaga turns True only for the final entity: with 3 selected, k goes 2,
        ' 1, 0.
        k = Selection50.Count - 1
        Dim flaga As Boolean = False
        Dim Object1 = Nothing
        Dim ImportPoint = Nothing
        For Each Entity As Object In Selection50

            Entity.GetBoundingBox(Object1, ImportPoint)
            If k = 0 Then flaga = True

            Call FAOknoPrintModulPoisk.SubNaitiFormati(0, Object1, ImportPoint, flaga)

            k = k - 1
        Next

    End Sub

    Public Function PlanTo3d(ByVal pl)
        On Error Resume Next
        'проверяем количество вершин в полифигуры
        Dim List As Object = pl.Coordinates
        Dim Number As Integer = UBound(List)

        Dim Rentarex As Integer = 0
        Dim List3d()
        'если фигура замкнутая!
        If pl.Closed = True Then
            ' Four vertices give UBound 7, so the open array ends at 11 and the closed one at 14,
            ' leaving room for the repeated first vertex.
            ReDim List3d(((Number + 1) / 2) * 3 + 2)
        Else
            ReDim List3d(((Number + 1) / 2) * 3 - 1)
        End If

        For i = 0 To Number Step 2
            List3d(Rentarex) = List(i)
            List3d(Rentarex + 1) = List(i + 1)
            List3d(Rentarex + 2) = 0
            Rentarex = Rentarex + 3
        Next i
        'если фигура замкнутая!
        If pl.Closed = True Then
            ' Closes the shape by repeating the first vertex.
            List3d(Rentarex) = List(0)
            List3d(Rentarex + 1) = List(1)
            List3d(Rentarex + 2) = 0
        End If

        Return List3d
    End Function

End Module
