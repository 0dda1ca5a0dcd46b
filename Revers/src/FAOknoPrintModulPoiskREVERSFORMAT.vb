' Collects the title-block data of one drawing frame block into the current entry of
' SpisokLWPOLYLINE. SubGetAllParamForma copies the configured attribute and parameter names from
' the FOknoNastrREVERSFORMAT settings form into module fields. SubGetParametryREVERSStringFormat
' then matches those names against the block's two collections and its property collection through
' late-bound calls. It writes the matched texts, a rectangle built from the insertion point and
' the read width and height, and the drawing details into the entry selected by NomerLWPOLYLINE.
' With Option Compare Text, every name comparison below ignores letter case.
Option Compare Text
Module FAOknoPrintModulPoiskREVERSFORMAT
	''' <summary>
	''' Attribute names for the cipher, three name lines, sheet number, sheet count and page number,
	''' filled by SubGetAllParamForma. Each configured name is compared with the tag of every block
	''' entry.
	''' </summary>
	Dim NameAtrShifr As String
	Dim NameAtrNaimenovanie1 As String
	Dim NameAtrNaimenovanie2 As String
	Dim NameAtrNaimenovanie3 As String
	Dim NameAtrNomerLista As String
	Dim NameAtrVsegoListov As String
	Dim NameAtrNomerStranici As String
	''' <summary>
	''' Property names for width, height, stamp selector and bottom offset, plus the five selector
	''' values that choose ShtampForma.
	''' </summary>
	Dim NameParamDlina As String
	Dim NameParamVisota As String
	Dim NameParamStampForm As String
	Dim NameParamStampForm3 As String
	Dim NameParamStampForm4 As String
	Dim NameParamStampForm5 As String
	Dim NameParamStampForm6 As String
	Dim NameParamStampTitul As String
	Dim NameParamNiz As String
	''' <summary>
	''' Ten extra attribute names; slot Bi of this array fills Atribut(Bi+1) of the entry, so index
	''' 0 maps to Atribut1 and index 9 maps to Atribut10.
	''' </summary>
	Dim NameTextAtributa(9) As String
	''' <summary>
	''' Copies every configured name from the settings form into the module fields. It must run
	''' before SubGetParametryREVERSStringFormat, which only reads these fields; after a settings
	''' change it must run again so the new names take effect.
	''' </summary>
	Public Sub SubGetAllParamForma()
		' A missing or failing control does not stop the copy; that field simply keeps its
		' previous value.
		On Error Resume Next
		NameAtrShifr = FOknoNastrREVERSFORMAT.Text_ShifrAtribut.Text
		NameAtrNaimenovanie1 = FOknoNastrREVERSFORMAT.Text_NaimenovanieAtribut1.Text
		NameAtrNaimenovanie2 = FOknoNastrREVERSFORMAT.Text_NaimenovanieAtribut2.Text
		NameAtrNaimenovanie3 = FOknoNastrREVERSFORMAT.Text_NaimenovanieAtribut3.Text
		NameAtrNomerLista = FOknoNastrREVERSFORMAT.Text_NomerListaAtribut.Text
		NameAtrVsegoListov = FOknoNastrREVERSFORMAT.Text_VsegoListovAtribut.Text
		NameAtrNomerStranici = FOknoNastrREVERSFORMAT.Text_NomerStraniciAtribut.Text

		NameParamDlina = FOknoNastrREVERSFORMAT.Text_DlinaParametr.Text
		NameParamVisota = FOknoNastrREVERSFORMAT.Text_VisotaParametr.Text
		NameParamStampForm = FOknoNastrREVERSFORMAT.Text_StampFormParametr.Text
		NameParamStampForm3 = FOknoNastrREVERSFORMAT.Text_StampForm3Parametr.Text
		NameParamStampForm4 = FOknoNastrREVERSFORMAT.Text_StampForm4Parametr.Text
		NameParamStampForm5 = FOknoNastrREVERSFORMAT.Text_StampForm5Parametr.Text
		NameParamStampForm6 = FOknoNastrREVERSFORMAT.Text_StampForm6Parametr.Text
		NameParamStampTitul = FOknoNastrREVERSFORMAT.Text_StampTitulParametr.Text
		NameParamNiz = FOknoNastrREVERSFORMAT.Text_NizParametr.Text

		NameTextAtributa(0) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut0.Text
		NameTextAtributa(1) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut1.Text
		NameTextAtributa(2) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut2.Text
		NameTextAtributa(3) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut3.Text
		NameTextAtributa(4) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut4.Text
		NameTextAtributa(5) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut5.Text
		NameTextAtributa(6) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut6.Text
		NameTextAtributa(7) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut7.Text
		NameTextAtributa(8) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut8.Text
		NameTextAtributa(9) = FOknoNastrREVERSFORMAT.Text_ImiaAtribut9.Text

	End Sub
	''' <summary>
	''' Reads one block object and fills SpisokLWPOLYLINE(NomerLWPOLYLINE). The caller must select
	''' and size that entry first. Every value is taken by late-bound CallByName, so the object only
	''' needs to expose the named members at run time.
	''' </summary>
	Public Sub SubGetParametryREVERSStringFormat(ByVal ObiektObrabotki As Object, _
	ByVal ObjectOwnerID As Long, ByVal BlokiIgnorNameSloi As String, ByVal ObjObrabotkiUNameBlock As String, _
	ByVal ObjObrabotkiEfectNameBlock As String, ByVal NameVkladkiObiekta As String, _
	ByVal NomerNameDocObiekta As String, ByVal ActivMashtab As Double, ByVal DrawingSave As String, _
	ByVal DrawingFolder As String, ByVal DrawingFullPut As String, _
	ByVal DrawingNameRashirenie As String, ByVal DrawingName As String, ByVal DrawingRashirenie As String)
		' Any failing late-bound call is skipped. Values that were not read keep their defaults,
		' for example Shirina and Visota stay 0 and the rectangle collapses to the insertion
		' point.
		On Error Resume Next
		' Start values for the seven title fields. A match found in either collection below
		' replaces them.
		Dim ShifrRamki As String = StringTable.StringHolder.GetString(1595, 1879048277, "")
		Dim NameRamki As String = StringTable.StringHolder.GetString(1596, 1879048277, "")
		Dim NameRamkiNaimenovanie2 As String = StringTable.StringHolder.GetString(1597, 1879048277, "")
		Dim NameRamkiNaimenovanie3 As String = StringTable.StringHolder.GetString(1598, 1879048277, "")
		Dim NomerLista As String = StringTable.StringHolder.GetString(1599, 1879048277, "")
		Dim VsegoListov As String = StringTable.StringHolder.GetString(1600, 1879048277, "")
		Dim NomerStranici As String = StringTable.StringHolder.GetString(1601, 1879048277, "")

		' These flags record that a configured name was actually found. The write-back steps use
		' them, so a found value is stored even when it equals the start value.
		Dim ShifrRamkiPoisk As Boolean
		Dim NameRamkiPoisk As Boolean
		Dim NameRamkiNaimenovanie2Poisk As Boolean
		Dim NameRamkiNaimenovanie3Poisk As Boolean
		Dim NomerListaPoisk As Boolean
		Dim VsegoListovPoisk As Boolean
		Dim NomerStraniciPoisk As Boolean
		' Holds values for the ten extra names; a slot with no matching entry is left unset.
		Dim NameTextAtributaPoisk(9) As String
		Dim Bi As Integer
		' When this check returns True, the method leaves without touching the list entry.
		If ModulAPI.PrervatPoiskProverka() Then Exit Sub
		Dim ObjObrabotkiIDblock As String
		' The block's identifier is reused below as the ID of every field it supplies and as
		' ObjectID.
		ObjObrabotkiIDblock = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1602, 1879072499, ""), CallType.Get)
		'**********************************************************
		Dim NomerVkladka As String
		' Takes an object from ThisDrawing by calling a method with ObjectOwnerID, then reads two
		' properties in turn to get the tab value stored in NomerVkladka.
		NomerVkladka = CallByName(CallByName(CallByName(ThisDrawing, StringTable.StringHolder.GetString(1603, 1879071995, "❹❕❒❜❙❏❵❙❪❐✏✣✨✦✧✱"), CallType.Method, ObjectOwnerID), StringTable.StringHolder.GetString(1604, 1879072029, ""), CallType.Get), StringTable.StringHolder.GetString(1605, 1879072481, ""), CallType.Get)
		Dim mAcadAtributy As Object
		Dim MassivAtributy(,) As Object
		Dim VsegoAtributiv As Integer
		Dim Sx As Integer
		Dim NameAtributaMassiv As String
		Dim ZnachenieAtributaMassiv As String
		' First collection of the block; each of its entries yields a flag, a name and a value.
		mAcadAtributy = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1606, 1879073187, ""), CallType.Get)
		' Count minus one above -1 means the collection has at least one entry; an empty
		' collection skips the whole scan.
		If CallByName(mAcadAtributy, StringTable.StringHolder.GetString(1607, 1879072657, ""), CallType.Get) - 1 > -1 Then
			' Three columns per entry: column 0 is the gate flag, column 1 the name and column 2
			' the value.
			ReDim MassivAtributy(CInt(CallByName(mAcadAtributy, StringTable.StringHolder.GetString(1608, 1879072657, ""), CallType.Get) - 1), 2)
			For VsegoAtributiv = 0 To CInt(CallByName(mAcadAtributy, StringTable.StringHolder.GetString(1609, 1879072657, ""), CallType.Get) - 1)
				MassivAtributy(VsegoAtributiv, 0) = CallByName(mAcadAtributy(VsegoAtributiv), StringTable.StringHolder.GetString(1610, 1879068416, ""), CallType.Get)
				MassivAtributy(VsegoAtributiv, 1) = CallByName(mAcadAtributy(VsegoAtributiv), StringTable.StringHolder.GetString(1611, 1879073215, ""), CallType.Get)
				MassivAtributy(VsegoAtributiv, 2) = CallByName(mAcadAtributy(VsegoAtributiv), StringTable.StringHolder.GetString(1612, 1879073235, ""), CallType.Get)
			Next
			' Second pass over the cached rows. With several matching rows, the highest index wins
			' because each match overwrites the previous one.
			For Sx = 0 To CInt(CallByName(mAcadAtributy, StringTable.StringHolder.GetString(1613, 1879072657, ""), CallType.Get) - 1)
				' Only rows whose column-0 value is true take part in matching.
				If MassivAtributy(Sx, 0) Then
					NameAtributaMassiv = MassivAtributy(Sx, 1)
					ZnachenieAtributaMassiv = MassivAtributy(Sx, 2)
					' The checks are independent, so one entry can fill several fields when the
					' same name is configured for more than one of them.
					If NameAtributaMassiv = NameAtrShifr Then ShifrRamki = ZnachenieAtributaMassiv : ShifrRamkiPoisk = True
					If NameAtributaMassiv = NameAtrNaimenovanie1 Then NameRamki = ZnachenieAtributaMassiv : NameRamkiPoisk = True
					If NameAtributaMassiv = NameAtrNaimenovanie2 Then NameRamkiNaimenovanie2 = ZnachenieAtributaMassiv : NameRamkiNaimenovanie2Poisk = True
					If NameAtributaMassiv = NameAtrNaimenovanie3 Then NameRamkiNaimenovanie3 = ZnachenieAtributaMassiv : NameRamkiNaimenovanie3Poisk = True
					If NameAtributaMassiv = NameAtrNomerLista Then NomerLista = ZnachenieAtributaMassiv : NomerListaPoisk = True
					If NameAtributaMassiv = NameAtrVsegoListov Then VsegoListov = ZnachenieAtributaMassiv : VsegoListovPoisk = True
					If NameAtributaMassiv = NameAtrNomerStranici Then NomerStranici = ZnachenieAtributaMassiv : NomerStraniciPoisk = True
					' The extra names are matched against every row as well, and a later match
					' replaces an earlier one.
					For Bi = 0 To 9
						If NameTextAtributa(Bi) = NameAtributaMassiv Then
							NameTextAtributaPoisk(Bi) = ZnachenieAtributaMassiv
						End If
					Next
				End If
			Next
		End If
		Dim mAcadEfectBloka As Object
		Dim MassivEfectBloka(,) As Object
		Dim NameEfectBlokaEfectBloka As String
		Dim ZnachenieEfectBlokaEfectBloka As String
		' Second collection, scanned exactly like the first. Because it runs afterwards, any match
		' here overrides a value already taken from the first collection.
		mAcadEfectBloka = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1614, 1879073257, "뜨뜕뜅뜱뜜뜚뜆뜂뜖뜖뜍뜻뜏뜈뜏뜗뜝럵럵럧런"), CallType.Get)
		If CallByName(mAcadEfectBloka, StringTable.StringHolder.GetString(1615, 1879072657, ""), CallType.Get) - 1 > -1 Then
			ReDim MassivEfectBloka(CInt(CallByName(mAcadEfectBloka, StringTable.StringHolder.GetString(1616, 1879072657, ""), CallType.Get) - 1), 2)
			For VsegoAtributiv = 0 To CInt(CallByName(mAcadEfectBloka, StringTable.StringHolder.GetString(1617, 1879072657, ""), CallType.Get) - 1)
				MassivEfectBloka(VsegoAtributiv, 0) = CallByName(mAcadEfectBloka(VsegoAtributiv), StringTable.StringHolder.GetString(1618, 1879068416, ""), CallType.Get)
				MassivEfectBloka(VsegoAtributiv, 1) = CallByName(mAcadEfectBloka(VsegoAtributiv), StringTable.StringHolder.GetString(1619, 1879073215, ""), CallType.Get)
				MassivEfectBloka(VsegoAtributiv, 2) = CallByName(mAcadEfectBloka(VsegoAtributiv), StringTable.StringHolder.GetString(1620, 1879073235, ""), CallType.Get)
			Next
			For Sx = 0 To CInt(CallByName(mAcadEfectBloka, StringTable.StringHolder.GetString(1621, 1879072657, ""), CallType.Get) - 1)
				If MassivEfectBloka(Sx, 0) Then
					NameEfectBlokaEfectBloka = MassivEfectBloka(Sx, 1)
					ZnachenieEfectBlokaEfectBloka = MassivEfectBloka(Sx, 2)
					If NameEfectBlokaEfectBloka = NameAtrShifr Then ShifrRamki = ZnachenieEfectBlokaEfectBloka : ShifrRamkiPoisk = True
					If NameEfectBlokaEfectBloka = NameAtrNaimenovanie1 Then NameRamki = ZnachenieEfectBlokaEfectBloka : NameRamkiPoisk = True
					If NameEfectBlokaEfectBloka = NameAtrNaimenovanie2 Then NameRamkiNaimenovanie2 = ZnachenieEfectBlokaEfectBloka : NameRamkiNaimenovanie2Poisk = True
					If NameEfectBlokaEfectBloka = NameAtrNaimenovanie3 Then NameRamkiNaimenovanie3 = ZnachenieEfectBlokaEfectBloka : NameRamkiNaimenovanie3Poisk = True
					If NameEfectBlokaEfectBloka = NameAtrNomerLista Then NomerLista = ZnachenieEfectBlokaEfectBloka : NomerListaPoisk = True
					If NameEfectBlokaEfectBloka = NameAtrVsegoListov Then VsegoListov = ZnachenieEfectBlokaEfectBloka : VsegoListovPoisk = True
					If NameEfectBlokaEfectBloka = NameAtrNomerStranici Then NomerStranici = ZnachenieEfectBlokaEfectBloka : NomerStraniciPoisk = True
					For Bi = 0 To 9
						If NameTextAtributa(Bi) = NameEfectBlokaEfectBloka Then
							NameTextAtributaPoisk(Bi) = ZnachenieEfectBlokaEfectBloka
						End If
					Next
				End If
			Next
		End If
		Dim Shirina As Double
		Dim Visota As Double
		Dim StampForm As String
		Dim Niz As String
		Dim YGlobal As Double
		Dim XGlobal As Double
		' Width and height default to 0 so that an unmatched parameter still gives defined
		' coordinates.
		Shirina = 0 : Visota = 0 : StampForm = StringTable.StringHolder.GetString(1622, 1879048277, "") : Niz = StringTable.StringHolder.GetString(1623, 1879048277, "")
		Dim mAcadEffectiveName As Object
		Dim VsegoEffectiveName As Integer
		' Property collection of the block, searched by name for the size, stamp and offset
		' parameters.
		mAcadEffectiveName = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1624, 1879073301, "⭸⬥⬵⬆⬺⬪⬤⬫⬮⬫⬋⬦⬤⬯⬦⬞⬽⬿⬡⬷⬡⬠⬼⬳⬤"), CallType.Get)
		' Every property is compared with all four names; a later property with the same name
		' overwrites an earlier one.
		For VsegoEffectiveName = 0 To CInt(CallByName(mAcadEffectiveName, StringTable.StringHolder.GetString(1625, 1879072657, ""), CallType.Get) - 1)
			Dim EffectiveName As String
			EffectiveName = CallByName(mAcadEffectiveName(VsegoEffectiveName), StringTable.StringHolder.GetString(1626, 1879073353, "॰्॓॓ुॗ॒फ़०ैेॎ"), CallType.Get)
			' The width and height values go through CDbl_Text, while StampForm keeps the raw
			' value for the string comparisons further down.
			If EffectiveName = NameParamDlina Then
				Shirina = ModulAPI.CDbl_Text(CallByName(mAcadEffectiveName(VsegoEffectiveName), StringTable.StringHolder.GetString(1627, 1879068444, ""), CallType.Get))
			End If
			If EffectiveName = NameParamVisota Then
				Visota = ModulAPI.CDbl_Text(CallByName(mAcadEffectiveName(VsegoEffectiveName), StringTable.StringHolder.GetString(1628, 1879068444, ""), CallType.Get))
			End If
			If EffectiveName = NameParamStampForm Then
				StampForm = CallByName(mAcadEffectiveName(VsegoEffectiveName), StringTable.StringHolder.GetString(1629, 1879068444, ""), CallType.Get)
			End If
			If EffectiveName = NameParamNiz Then
				' The converted number is kept as text in Niz and stored as OtstupSnizuRamki.
				Niz = ModulAPI.CDbl_Text(CallByName(mAcadEffectiveName(VsegoEffectiveName), StringTable.StringHolder.GetString(1630, 1879068444, ""), CallType.Get))
			End If
		Next
		' YGlobal is written to MashtabRamki and also divides the perimeter below; XGlobal is read
		' but not used later in this method.
		YGlobal = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1631, 1879072517, ""), CallType.Get)
		XGlobal = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1632, 1879072559, ""), CallType.Get)
		Dim Insertionpoint As Object
		Dim posX1 As Double
		Dim posY1 As Double
		' The first two elements of the insertion point are used as the X and Y of the frame's
		' first corner.
		Insertionpoint = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1633, 1879072603, ""), CallType.Get)
		posX1 = Insertionpoint(0)
		posY1 = Insertionpoint(1)
		' The four corners run counter-clockwise from the insertion point: for (100, 50) with
		' width 420 and height 297 they are (100,50), (100,347), (520,347) and (520,50).
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX1 = ModulAPI.GetFullStrInt(posX1)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY1 = ModulAPI.GetFullStrInt(posY1)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX2 = ModulAPI.GetFullStrInt(posX1)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY2 = ModulAPI.GetFullStrInt(posY1 + Visota)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX3 = ModulAPI.GetFullStrInt(posX1 + Shirina)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY3 = ModulAPI.GetFullStrInt(posY1 + Visota)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX4 = ModulAPI.GetFullStrInt(posX1 + Shirina)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY4 = ModulAPI.GetFullStrInt(posY1)

		' The cipher is written when it differs from the compared table string or its name was
		' found. The block ID, block name and attribute name are stored with it so the source can
		' be located again.
		If ShifrRamki <> StringTable.StringHolder.GetString(1634, 1879048277, "") Or ShifrRamkiPoisk = True Then
			SpisokLWPOLYLINE(NomerLWPOLYLINE).Shifr = ModulAPI.UnformatMtext(ShifrRamki)
			SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaShifr = ObjObrabotkiIDblock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaShifr = ObjObrabotkiUNameBlock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaShifr = NameAtrShifr
		End If

		' Finding any of the three name lines is enough to write the name, even if only the second
		' or third line matched.
		If NameRamki <> StringTable.StringHolder.GetString(1635, 1879048277, "") Or NameRamkiPoisk = True _
		 Or NameRamkiNaimenovanie2Poisk = True Or NameRamkiNaimenovanie3Poisk = True Then
			' Each extra line is appended after a line break only when it differs from the
			' compared table string, so the stored name has one to three lines.
			If NameRamkiNaimenovanie2 <> StringTable.StringHolder.GetString(1636, 1879048277, "") Then
				NameRamki = NameRamki & ModulAPIPublic.vbCrLfChr & NameRamkiNaimenovanie2
			End If
			If NameRamkiNaimenovanie3 <> StringTable.StringHolder.GetString(1637, 1879048277, "") Then
				NameRamki = NameRamki & ModulAPIPublic.vbCrLfChr & NameRamkiNaimenovanie3
			End If

			SpisokLWPOLYLINE(NomerLWPOLYLINE).Naimenovanie = ModulAPI.UnformatMtext(NameRamki)
			SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNaimenovanie = ObjObrabotkiIDblock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNaimenovanie = ObjObrabotkiUNameBlock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNaimenovanie = NameAtrNaimenovanie1
		End If

		' Sheet number, sheet count and page number follow the same rule as the cipher and keep
		' their own source block data.
		If NomerLista <> StringTable.StringHolder.GetString(1638, 1879048277, "") Or NomerListaPoisk = True Then
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerLista = ModulAPI.UnformatMtext(NomerLista)
			SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerLista = ObjObrabotkiIDblock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerLista = ObjObrabotkiUNameBlock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerLista = NameAtrNomerLista
		End If

		If VsegoListov <> StringTable.StringHolder.GetString(1639, 1879048277, "") Or VsegoListovPoisk = True Then
			SpisokLWPOLYLINE(NomerLWPOLYLINE).VsegoListov = ModulAPI.UnformatMtext(VsegoListov)
			SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaVsegoListov = ObjObrabotkiIDblock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaVsegoListov = ObjObrabotkiUNameBlock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaVsegoListov = NameAtrVsegoListov
		End If

		If NomerStranici <> StringTable.StringHolder.GetString(1640, 1879048277, "") Or NomerStraniciPoisk = True Then
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerStranici = ModulAPI.UnformatMtext(NomerStranici)
			SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerStranici = ObjObrabotkiIDblock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerStranici = ObjObrabotkiUNameBlock
			SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerStranici = NameAtrNomerStranici
		End If

		' The ten extra values are always written, including slots that were never matched.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut1 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(0))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut2 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(1))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut3 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(2))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut4 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(3))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut5 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(4))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut6 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(5))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut7 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(6))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut8 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(7))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut9 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(8))
		SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut10 = ModulAPI.UnformatMtext(NameTextAtributaPoisk(9))

		' The same block ID is stored in several fields (IDRamkaREVERSFORMAT, ObjectID,
		' IDRamkaBlock and IDRamka) for code that reads any one of them.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaREVERSFORMAT = ObjObrabotkiIDblock
		SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki = CStr(YGlobal)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).OtstupSnizuRamki = Niz

		Dim ShtampForma As String
		' ShtampForma starts from a default table string, and only a StampForm that equals one of
		' the five configured selector names changes it.
		ShtampForma = StringTable.StringHolder.GetString(1641, 1879072999, "")

		' The checks run in sequence, so if StampForm equals several configured names, the last
		' match (the title selector) decides.
		If StampForm = NameParamStampForm3 Then
			ShtampForma = StringTable.StringHolder.GetString(1642, 1879073051, "")
		End If
		If StampForm = NameParamStampForm4 Then
			ShtampForma = StringTable.StringHolder.GetString(1643, 1879073379, "")
		End If
		If StampForm = NameParamStampForm5 Then
			ShtampForma = StringTable.StringHolder.GetString(1644, 1879073395, "")
		End If
		If StampForm = NameParamStampForm6 Then
			ShtampForma = StringTable.StringHolder.GetString(1645, 1879073035, "")
		End If
		If StampForm = NameParamStampTitul Then
			ShtampForma = StringTable.StringHolder.GetString(1646, 1879072999, "")
		End If
		SpisokLWPOLYLINE(NomerLWPOLYLINE).ShtampForma = ShtampForma

		' NameDoc receives the file name with its extension, the same value as
		' DrawingNameRashirenie below.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).NameDoc = DrawingNameRashirenie
		SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo = NameVkladkiObiekta
		SpisokLWPOLYLINE(NomerLWPOLYLINE).ObjectID = ObjObrabotkiIDblock

		Dim PerimetrPolilinia As Double
		' Perimeter of the rectangle built above: width 420 and height 297 give (420 + 297) * 2 =
		' 1434.
		PerimetrPolilinia = (Shirina + Visota) * 2
		' The perimeter is divided by YGlobal and stored as text; with YGlobal = 2 the stored
		' length is 717.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DlinaPolilinii = CStr(PerimetrPolilinia / YGlobal)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlok = ObjObrabotkiEfectNameBlock
		SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokU = ObjObrabotkiUNameBlock
		SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = StringTable.StringHolder.GetString(1647, 1879071430, "ꞟꞋꞙꞕꞃꞁꞕꞛꞇꞛꞖꞌ")
		SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaBlock = ObjObrabotkiIDblock
		' RamkaSloi is read straight from the block through another property name.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaSloi = CallByName(ObiektObrabotki, StringTable.StringHolder.GetString(1648, 1879068204, ""), CallType.Get)
		SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerNameDoc = NomerNameDocObiekta
		SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerVkladka = NomerVkladka
		SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamka = ObjObrabotkiIDblock
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingSave = DrawingSave
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFolder = DrawingFolder
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFullPut = DrawingFullPut
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingNameRashirenie = DrawingNameRashirenie
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingName = DrawingName
		SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingRashirenie = DrawingRashirenie

		' This assignment replaces the YGlobal-based value written earlier, so the entry keeps
		' ActivMashtab as its MashtabRamki.
		SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki = ActivMashtab
	End Sub

End Module
