' Reads the text of one table cell in a drawing's title block, given a pick point, search radii
' and the cell's column and row. The entry function picks a route: under nanoCAD it goes straight
' to the application-level table lookup, otherwise it either selects objects in a window around
' the point or takes the object by IDShtamp. A plain text object's string is then used as a table
' reference, and multiline text sends the point to the same lookup. Checkboxes on
' FOknoNastrShtampTablica decide whether coordinates are used and whether rows count from the
' bottom. Option Compare Text makes every string test here case-insensitive.
Option Compare Text

Module FAOknoPrintModulPoiskTekstovShtampTablicei
    Public Function FunctionPoiskTekstovShtampTablicei(ByVal x As Double, ByVal y As Double, ByVal RadX As Double, ByVal RadY As Double, ByVal xTablica As Integer, ByVal yTablica As Integer, ByVal IDShtamp As String) As String

        ' Errors are skipped, so a failed selection or property read leaves ReturnValue as it was
        ' and control falls through toward the empty result.
        On Error Resume Next

        Dim ReturnValue As String = ""

        ' Under nanoCAD the radii and IDShtamp are ignored; only the point and the cell position
        ' are passed on.
        If AppCADMarka = "nanoCAD" Then
            ReturnValue = FAOknoPrintModulPoiskTekstovShtampTablicei.FunctionPoiskTabliceiNanoCAD(x, y, xTablica, yTablica)
            FunctionPoiskTekstovShtampTablicei = UnformatMtext(ReturnValue)
            Exit Function
        End If

        If FOknoNastrShtampTablica.Check_UchitivatCoordinatiForm.Checked = True Then

            ' Removing any set left under this name lets Add create it again instead of failing on
            ' a duplicate name.
            Call SelectionSetsDelete("кукушка")

            Dim vSelectionSet = ThisDrawing.SelectionSets.Add("кукушка")

            Dim PointZero(0 To 2) As Double
            Dim PointMAX(0 To 2) As Double

            Dim FilterType(0 To 0) As Short
            Dim FilterData(0 To 0) As Object

            Dim intCode As Integer = 1

            ' Введим данные фильтра
            FilterType(0) = 0
            FilterData(0) = "*"

            'X1
            PointZero(0) = x - RadX * 3
            'Y1
            PointZero(1) = y - RadY * 3
            'Z1
            PointZero(2) = 0

            'X2
            PointMAX(0) = x + RadX * 3
            'Y2
            PointMAX(1) = y + RadY * 3
            'Z2
            PointMAX(2) = 0

            ' The window spans three radii each way, so for x = 100 and RadX = 5 it runs from 85
            ' to 115. Filter code 0 with "*" does not restrict the entity type.
            vSelectionSet.Select(intCode, PointZero, PointMAX, FilterType, FilterData)

            ' Only the first text or multiline text object met decides the result; objects of
            ' other types are passed over.
            For Each objSel In vSelectionSet

                Dim objName As String = objSel.ObjectName

                If objName = "AcDbText" Then
                    Dim Text As String = objSel.TextString

                    ' The text object's string is handed on as the table identifier, with yTablica
                    ' as the row and xTablica as the column.
                    ReturnValue = FAOknoPrintModulPoiskTekstovShtampTablicei.FunctionPoiskTekstovVTablice(Text, CStr(yTablica), CStr(xTablica))

                    FunctionPoiskTekstovShtampTablicei = UnformatMtext(ReturnValue)

                    Exit Function
                End If


                If objName = "AcDbMText" Then
                    ' For multiline text the original pick point, not the selected object, drives
                    ' the coordinate-based table search.
                    ReturnValue = FunctionPoiskTabliceiSPDS(x, y, xTablica, yTablica)
                    FunctionPoiskTekstovShtampTablicei = UnformatMtext(ReturnValue)
                    Exit Function
                End If

            Next
        Else
            ' Without coordinates the object is fetched directly by IDShtamp and goes through the
            ' same two type checks.
            Dim Sel = ThisDrawing.SelectSubEntity(IDShtamp)

            Dim objName As String = Sel.ObjectName

            If objName = "AcDbText" Then
                Dim Text As String = Sel.TextString

                ReturnValue = FAOknoPrintModulPoiskTekstovShtampTablicei.FunctionPoiskTekstovVTablice(Text, CStr(yTablica), CStr(xTablica))

                FunctionPoiskTekstovShtampTablicei = UnformatMtext(ReturnValue)

                Exit Function
            End If


            If objName = "AcDbMText" Then
                ReturnValue = FunctionPoiskTabliceiSPDS(x, y, xTablica, yTablica)
                FunctionPoiskTekstovShtampTablicei = UnformatMtext(ReturnValue)
                Exit Function
            End If
        End If

        ' Reached when no text or multiline text object was found, or when an error skipped the
        ' assignments.
        Return ""

    End Function

    Private Function FunctionPoiskTekstovVTablice(ByVal IDTablica As String, ByVal NomerStroka As String,
                                                      ByVal NomerStolbec As String) As String

        On Error Resume Next

        FunctionPoiskTekstovVTablice = ""

        ' Incoming positions are 1-based, while GetText takes 0-based indices.
        Dim x As Integer = CInt(NomerStroka) - 1
        Dim y As Integer = CInt(NomerStolbec) - 1

        Dim objTable = ThisDrawing.SelectSubEntity(IDTablica)

        Dim s As Integer

        If FOknoNastrShtampTablica.Check_IacheikaSnizuVerh.Checked = True Then
            ' строк
            s = objTable.Rows

            ' Counting from the bottom flips the row index: with 10 rows, row 1 becomes index 0
            ' and then 9, the last row.
            x = s - x - 1
        End If

        Dim Text As String = objTable.GetText(x, y)

        FunctionPoiskTekstovVTablice = UnformatMtext(Text)
    End Function

    Public Function FunctionPoiskTabliceiNanoCAD(ByVal x As Double, ByVal y As Double, ByVal xTablica As Integer, ByVal yTablica As Integer) As String
        Dim i As Integer

        On Error Resume Next

        ' Joining with "" turns the numbers into text in the current culture, and the comma-to-dot
        ' swap keeps a decimal comma from splitting the coordinate pair passed as "fx, fy".
        Dim fx As String = x & ""
        Dim fy As String = y & ""

        '' Исправляем

        fx = fx.Replace(",", ".")
        fy = fy.Replace(",", ".")

        Dim Application = CreateObject("AutoCAD.Application")

        Dim oEnts = Application.xEntitiesXRectangle("Table", fx & ", " & fy)

        ' The Initialize array of the first table found at the point is checked next to see
        ' whether that hit has a usable position.
        Dim znachMassiva = oEnts.Item(1).Initialize

        Dim ZnachDo As Integer = 1

        ' When elements 1, 2, 4 and 5 are all zero, the point query is treated as not located, so
        ' every table is listed and scanned instead.
        If znachMassiva(1) = 0 And znachMassiva(2) = 0 And znachMassiva(4) = 0 And znachMassiva(5) = 0 Then

            Application = CreateObject("AutoCAD.Application")

            oEnts = Application.xEntitiesXRectangle("Table")

            Dim tabl

            i = 1

            For Each tabl In oEnts

                znachMassiva = tabl.Initialize

                ' Elements 1 and 4 serve as the lower and upper x limits and 2 and 5 as the y
                ' limits, rounded and compared strictly. The last table enclosing the point wins;
                ' if none does, index 1 stays.
                If Math.Round(znachMassiva(1)) < x And Math.Round(znachMassiva(4)) > x Then
                    If Math.Round(znachMassiva(2)) < y And Math.Round(znachMassiva(5)) > y Then
                        ZnachDo = i
                    End If
                End If

                i = i + 1

            Next

        End If

        If FOknoNastrShtampTablica.Check_IacheikaSnizuVerh.Checked = True Then
            Dim kolstrok As Integer
            kolstrok = oEnts.Item(ZnachDo).Rows

            ' The flip stays 1-based here: with 10 rows, row 1 becomes 10.
            yTablica = kolstrok - yTablica + 1
        End If

        'На всякий случай выберем первый объект, если ничего не сработает то пусть работает

        Dim tablica = oEnts.Item(ZnachDo)

        ' ReadProperty takes the row first, then the column.
        FunctionPoiskTabliceiNanoCAD = tablica.ReadProperty(yTablica, xTablica).Value
    End Function

    ''' <summary>
    ''' Runs the same steps as FunctionPoiskTabliceiNanoCAD; it is the route taken for multiline
    ''' text found outside nanoCAD.
    ''' </summary>
    Public Function FunctionPoiskTabliceiSPDS(ByVal x As Double, ByVal y As Double, ByVal xTablica As Integer, ByVal yTablica As Integer) As String
        Dim i As Integer

        On Error Resume Next

        Dim fx As String = x & ""
        Dim fy As String = y & ""

        '' Исправляем

        fx = fx.Replace(",", ".")
        fy = fy.Replace(",", ".")

        Dim Application = CreateObject("AutoCAD.Application")

        Dim oEnts = Application.xEntitiesXRectangle("Table", fx & ", " & fy)

        Dim znachMassiva = oEnts.Item(1).Initialize

        Dim ZnachDo As Integer = 1

        If znachMassiva(1) = 0 And znachMassiva(2) = 0 And znachMassiva(4) = 0 And znachMassiva(5) = 0 Then

            Application = CreateObject("AutoCAD.Application")

            oEnts = Application.xEntitiesXRectangle("Table")

            Dim tabl

            i = 1

            For Each tabl In oEnts

                znachMassiva = tabl.Initialize

                If Math.Round(znachMassiva(1)) < x And Math.Round(znachMassiva(4)) > x Then
                    If Math.Round(znachMassiva(2)) < y And Math.Round(znachMassiva(5)) > y Then
                        ZnachDo = i
                    End If
                End If

                i = i + 1

            Next

        End If

        If FOknoNastrShtampTablica.Check_IacheikaSnizuVerh.Checked = True Then
            Dim kolstrok As Integer
            kolstrok = oEnts.Item(ZnachDo).Rows

            yTablica = kolstrok - yTablica + 1
        End If

        'На всякий случай выберем первый объект, если ничего не сработает то пусть работает

        Dim tablica = oEnts.Item(ZnachDo)

        FunctionPoiskTabliceiSPDS = tablica.ReadProperty(yTablica, xTablica).Value
    End Function

    ''' <summary>
    ''' Returns the unformatted text of cell (0, 0) of the first object in a window one radius wide
    ''' each way around the point, or "" when nothing is selected.
    ''' </summary>
    Public Function FunctionNaitiTekstVShtampeTablicei(ByVal x As Double, ByVal y As Double, ByVal RadX As Double, ByVal RadY As Double) As String

        On Error Resume Next

        ' The set is cleared and added again under the same name so that the later Add does not
        ' meet an existing set.
        Call SelectionSetsDelete("")

        Dim vSelectionSet = ThisDrawing.SelectionSets.Add("")

        Dim FilterType(0 To 0) As Short
        Dim FilterData(0 To 0) As Object

        Dim intCode As Integer = 1

        Dim PointZero(0 To 2) As Double
        Dim PointMAX(0 To 2) As Double

        'X1
        PointZero(0) = x - RadX
        'Y1
        PointZero(1) = y - RadY
        'Z1
        PointZero(2) = 0

        'X2
        PointMAX(0) = x + RadX
        'Y2
        PointMAX(1) = y + RadY
        'Z2
        PointMAX(2) = 0

        ' Введим данные фильтра
        FilterType(0) = 0
        FilterData(0) = ""

        vSelectionSet.Select(intCode, PointZero, PointMAX, FilterType, FilterData)

        For Each objSel In vSelectionSet

            ' GetText(0, 0) is called on whatever object comes first, with no type check, and a
            ' failing call is skipped by the error handler.
            Dim Text As String = objSel.GetText(0, 0)

            FunctionNaitiTekstVShtampeTablicei = UnformatMtext(Text)

            Exit Function

        Next

        Return ""

    End Function
End Module
