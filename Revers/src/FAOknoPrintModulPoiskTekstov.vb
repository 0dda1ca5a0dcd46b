Option Compare Text
Module FAOknoPrintModulPoiskTekstov
	'МОДУЛЬ ПОИСКА ТЕКСТА В ДОКУМЕНТЕ
	Public Sub SubNaitiTekstVDocumente(ByVal x As Double, ByVal y As Double, ByVal RadX As Double, ByVal RadY As Double, ByRef StringText As String, ByRef IDText As String, ByRef StilText As String, ByRef VisotaText As String)
		On Error Resume Next
		Dim k As Integer
		' The selection set named 1 is removed first so that Add can create it again.
		ModulAPICAD.SelectionSetsDelete("1")
		Dim SelectSet = ModulStart.ThisDrawing.SelectionSets.Add("1")
		Dim FiterType(0) As Short
		Dim FiterDate(0) As Object
		Dim PointMin(2) As Double
		Dim PointMax(2) As Double
		' In the CAD ActiveX selection API, mode 1 is crossing, so objects that only touch the box
		' are also picked; x=100, y=50, RadX=10, RadY=5 give corners (90,45) and (110,55).
		Dim Mode As Integer = 1
		PointMin(0) = x - RadX
		PointMin(1) = y - RadY
		PointMin(2) = 0
		PointMax(0) = x + RadX
		PointMax(1) = y + RadY
		PointMax(2) = 0
		' Group code 0 filters by object type, and the comma list accepts either TEXT or MTEXT.
		FiterType(0) = 0
		FiterDate(0) = "TEXT,MTEXT"
		SelectSet.Select(Mode, PointMin, PointMax, FiterType, FiterDate)
		' Count minus one is zero only for exactly one hit; zero or several hits go to the table
		' branch.
		If CInt(SelectSet.Count) - 1 = 0 Then
			For Each SelectElement In SelectSet
				Dim PointMinPoisk = Nothing 'ниже код переводит указанную область в Variant, чтобы ее обработать
				Dim PointMaxPoisk = Nothing
				SelectElement.GetBoundingBox(PointMinPoisk, PointMaxPoisk)
				' The values are returned only when the object's bounding box overlaps the search
				' box.
				If (PointMinPoisk(0) <= PointMax(0)) And (PointMaxPoisk(0) >= PointMin(0)) And (PointMinPoisk(1) <= PointMax(1)) And (PointMaxPoisk(1) >= PointMin(1)) Then
					StringText = ModulAPI.UnformatMtext(SelectElement.TextString)
					IDText = SelectElement.Handle
					StilText = SelectElement.StyleName
					VisotaText = SelectElement.Height
				End If
			Next
		Else
			' The stamp settings table serves as a scratch list: column 0 holds the negated top Y,
			' column 1 the right X, then text, handle, style and height. Negating Y sorts higher
			' text first: tops at 20 and 10 are stored as -20 and -10.
			FOknoNastrShtamp.TablicaSortNaimenovanie.ColumnCount = 6
			FOknoNastrShtamp.TablicaSortNaimenovanie.Rows.Clear()
			k = 0
			For Each SelectElement In SelectSet
				StringText = ModulAPI.UnformatMtext(SelectElement.TextString)
				IDText = SelectElement.Handle
				StilText = SelectElement.StyleName
				VisotaText = SelectElement.Height
				Dim PointMinPoisk = Nothing 'ниже код переводит указанную область в Variant, чтобы ее обработать
				Dim PointMaxPoisk = Nothing
				SelectElement.GetBoundingBox(PointMinPoisk, PointMaxPoisk)
				FOknoNastrShtamp.TablicaSortNaimenovanie.Rows.Add()
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(0, k).Value = CStr(PointMaxPoisk(1) * (-1))
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(1, k).Value = CStr(PointMaxPoisk(0))
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(2, k).Value = StringText
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(3, k).Value = IDText
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(4, k).Value = StilText
				FOknoNastrShtamp.TablicaSortNaimenovanie.Item(5, k).Value = VisotaText
				k = k + 1
			Next
			'нижеследующая процедура сортирует список по строкам и столбцам
			ModulDataGridView.SortStolbec1 = 0
			ModulDataGridView.SortStolbec2 = 1
			' With columns 0 and 1, the Y and X columns, set just above, the rows are ordered by
			' RowComparer2YXXY.
			FOknoNastrShtamp.TablicaSortNaimenovanie.Sort(New ModulDataGridView.RowComparer2YXXY)
			' The sorted texts are joined in table order with vbCrLfChr between them.
			Dim TextGroup As String = vbNullString
			For i = 0 To FOknoNastrShtamp.TablicaSortNaimenovanie.RowCount - 1
				If i = 0 Then
					TextGroup = FOknoNastrShtamp.TablicaSortNaimenovanie.Item(2, i).Value
				Else
					TextGroup = TextGroup & ModulAPIPublic.vbCrLfChr & FOknoNastrShtamp.TablicaSortNaimenovanie.Item(2, i).Value
				End If
			Next
			StringText = TextGroup
			' Handle, style and height come from the first sorted row. With no hit the table is
			' empty, so StringText becomes empty, these row-0 reads fail, and the other three
			' outputs keep their incoming values.
			IDText = FOknoNastrShtamp.TablicaSortNaimenovanie.Item(3, 0).Value
			StilText = FOknoNastrShtamp.TablicaSortNaimenovanie.Item(4, 0).Value
			VisotaText = FOknoNastrShtamp.TablicaSortNaimenovanie.Item(5, 0).Value
		End If
	End Sub

	'МОДУЛЬ ПОИСКА ТЕКСТА В ОТДЕЛЬНОМ БЛОКЕ В НАЙДЕННОМ ШТАМПЕ
	Public Sub SubNaitiTekstVShtampeOtdelnimBlokom(ByVal NomerLWPOLYLINE As Integer, ByVal x As Double, ByVal y As Double, ByVal RadX As Double, ByVal RadY As Double, ByVal PoiskParam As String, ByRef StringText As String)
		On Error Resume Next
		' In fast search mode the sub returns at once and leaves StringText unchanged.
		If FAOknoPrint.Option_BistriiPoisk.Checked = True Then Exit Sub 'отмена поиска текста при ускоренном режиме поиска текста
		ModulAPICAD.SelectionSetsDelete("12")
		Dim SelectSet = ModulStart.ThisDrawing.SelectionSets.Add("12")
		Dim FiterType(1) As Short
		Dim FiterDate(1) As Object
		Dim PointMin(2) As Double
		Dim PointMax(2) As Double
		Dim Mode As Integer = 1
		PointMin(0) = x - RadX
		PointMin(1) = y - RadY
		PointMin(2) = 0
		PointMax(0) = x + RadX
		PointMax(1) = y + RadY
		PointMax(2) = 0
		' Type INSERT combined with group code 66 equal to 1 keeps only block references that
		' carry attributes.
		FiterType(0) = 0
		FiterDate(0) = "INSERT"
		FiterType(1) = 66
		FiterDate(1) = 1
		SelectSet.Select(Mode, PointMin, PointMax, FiterType, FiterDate)
		For Each SelectElement In SelectSet 'проверка выбранной рамки (возможно выбран в режими распыления выбор не только рамки (там более вложенные блоки))
			Dim PointMinPoisk = Nothing 'ниже код переводит указанную область в Variant, чтобы ее обработать
			Dim PointMaxPoisk = Nothing
			SelectElement.GetBoundingBox(PointMinPoisk, PointMaxPoisk)
			' This uses the same overlap test as above. For each block that passes and has
			' attributes, the attributes are first collected into the shared list and then matched
			' against PoiskParam, so a later matching block overwrites StringText.
			If (PointMinPoisk(0) <= PointMax(0)) And (PointMaxPoisk(0) >= PointMin(0)) And (PointMinPoisk(1) <= PointMax(1)) And (PointMaxPoisk(1) >= PointMin(1)) Then
				If SelectElement.HasAttributes = True Then
					Dim NameBlock As String = SelectElement.EffectiveName
					Dim IDBlock As String = SelectElement.Handle
					Call FAOknoPrintModulPoiskTextAtribut.SubGetAllAttribut(SelectElement)
					Call FAOknoPrintModulPoiskTextAtribut.SubNaitiTekstVAttributVShtampeOtdelnimBlokom(NomerLWPOLYLINE, IDBlock, NameBlock, PoiskParam, StringText)
				End If
			End If
		Next
	End Sub

End Module
