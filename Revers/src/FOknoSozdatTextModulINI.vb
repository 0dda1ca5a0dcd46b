''' <summary>
''' Saves and restores the settings of the FOknoSozdatText form in a profile INI file, so that text
''' style, height, alignment, coordinates, layer, block and numbering choices persist between
''' sessions. Both routines build the same path from PutPapkaProfil and use the same section, and
''' every key is named after its control, so a value saved here is found on loading only while the
''' two spellings match. Saving writes text boxes by Text and option and check controls by Checked,
''' and loading assigns each value back to the same property. Both routines run under On Error
''' Resume Next, so a failing call is skipped and the remaining settings are still handled.
''' </summary>
Module FOknoSozdatTextModulINI
	''' <summary>
	''' Creates the INI file first if it is missing, then writes each setting one key at a time;
	''' this routine removes no keys, so any other keys already in the section are left as they are.
	''' </summary>
	Public Sub SubSohranitNastroikiOknoSozdatText()
		'если есть ошибка, то переходим на следующую строку
		On Error Resume Next

		Dim PutINI As String
		Dim StrSektor As String

		' PutPapkaProfil is joined to the file name with no separator added, so it must already
		' end with one for the file to sit inside the profile folder.
		PutINI = PutPapkaProfil & "FOknoSozdatText.ini"
		StrSektor = "FOknoSozdatText"
		'проверяем, существует ли файл, если он не существует, то пытаемся его создать
		If UnicodeNaitiFail(PutINI) = False Then UnicodeSozdatFile(PutINI)

		With FOknoSozdatText

			'Сохраняем/Записываем данные в ини, пишем в ини
			'Вид
			UniWriteINI(PutINI, StrSektor, "Text_StilImia", .Text_StilImia.Text)
			UniWriteINI(PutINI, StrSektor, "Text_StilSrift", .Text_StilSrift.Text)
			UniWriteINI(PutINI, StrSektor, "Text_TextVisota", .Text_TextVisota.Text)

			' All three alignment options are stored, not only the selected one, so the load
			' routine gets an explicit value for each of them.
			UniWriteINI(PutINI, StrSektor, "Option_ViravnivanieTextLeft", .Option_ViravnivanieTextLeft.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_ViravnivanieTextCentr", .Option_ViravnivanieTextCentr.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_ViravnivanieTextPravo", .Option_ViravnivanieTextPravo.Checked)

			'координаты
			UniWriteINI(PutINI, StrSektor, "Text_CoordX", .Text_CoordX.Text)
			UniWriteINI(PutINI, StrSektor, "Text_CoordY", .Text_CoordY.Text)

			'слой
			UniWriteINI(PutINI, StrSektor, "Option_SloiPoRamke", .Option_SloiPoRamke.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_SloiPolzovatel", .Option_SloiPolzovatel.Checked)
			UniWriteINI(PutINI, StrSektor, "Text_NameSloi", .Text_NameSloi.Text)

			'блок
			UniWriteINI(PutINI, StrSektor, "Check_VstavitBlock", .Check_VstavitBlock.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_VstavitBlockIzCollection", .Option_VstavitBlockIzCollection.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_VstavitBlockIzFile", .Option_VstavitBlockIzFile.Checked)
			UniWriteINI(PutINI, StrSektor, "Text_NameBlock", .Text_NameBlock.Text)
			UniWriteINI(PutINI, StrSektor, "Text_PutFileVstavitBlock", .Text_PutFileVstavitBlock.Text)

			' Numbering settings: start number, three user text fields, one of four number-format
			' options and the number string.
			UniWriteINI(PutINI, StrSektor, "Text_StartNomer", .Text_StartNomer.Text)
			UniWriteINI(PutINI, StrSektor, "Text_Polzovatel0", .Text_Polzovatel0.Text)
			UniWriteINI(PutINI, StrSektor, "Text_Polzovatel1", .Text_Polzovatel1.Text)
			UniWriteINI(PutINI, StrSektor, "Text_Polzovatel2", .Text_Polzovatel2.Text)

			UniWriteINI(PutINI, StrSektor, "Option_FormatNomerOrig", .Option_FormatNomerOrig.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_FormatNomer00", .Option_FormatNomer00.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_FormatNomer000", .Option_FormatNomer000.Checked)
			UniWriteINI(PutINI, StrSektor, "Option_FormatNomer0000", .Option_FormatNomer0000.Checked)
			UniWriteINI(PutINI, StrSektor, "Text_StrokaNomerov", .Text_StrokaNomerov.Text)

		End With
	End Sub
    '*******************************************************************
	Public Sub SubPoluchitNastroikiOknoSozdatText()
		'если есть ошибка, то переходим на следующую строку
		On Error Resume Next

		'Получаем значения, считанные из ини
		Dim PutINI As String
		Dim StrSektor As String

		' Unlike the save routine, this one does not check for the file or create it. Each read
		' passes the control's current value as the default argument, so a key that is absent can
		' fall back to what the form already shows.
		PutINI = PutPapkaProfil & "FOknoSozdatText.ini"

		With FOknoSozdatText

			'Вид
			StrSektor = "FOknoSozdatText"
			.Text_StilImia.Text = UniGetINI(PutINI, StrSektor, "Text_StilImia", .Text_StilImia.Text)
			.Text_StilSrift.Text = UniGetINI(PutINI, StrSektor, "Text_StilSrift", .Text_StilSrift.Text)
			.Text_TextVisota.Text = UniGetINI(PutINI, StrSektor, "Text_TextVisota", .Text_TextVisota.Text)

			.Option_ViravnivanieTextLeft.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextLeft", .Option_ViravnivanieTextLeft.Checked)
			.Option_ViravnivanieTextCentr.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextCentr", .Option_ViravnivanieTextCentr.Checked)
			.Option_ViravnivanieTextPravo.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextPravo", .Option_ViravnivanieTextPravo.Checked)

			' The alignment options are assigned a second time in the same order. This pass runs
			' after all three have been set once, so if setting one option changed its siblings
			' during the first pass, the stored values are applied again. The current values serve
			' as defaults once more.
			.Option_ViravnivanieTextLeft.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextLeft", .Option_ViravnivanieTextLeft.Checked)
			.Option_ViravnivanieTextCentr.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextCentr", .Option_ViravnivanieTextCentr.Checked)
			.Option_ViravnivanieTextPravo.Checked = UniGetINI(PutINI, StrSektor, "Option_ViravnivanieTextPravo", .Option_ViravnivanieTextPravo.Checked)

			'координаты
			.Text_CoordX.Text = UniGetINI(PutINI, StrSektor, "Text_CoordX", .Text_CoordX.Text)
			.Text_CoordY.Text = UniGetINI(PutINI, StrSektor, "Text_CoordY", .Text_CoordY.Text)

			'слой
			.Option_SloiPoRamke.Checked = UniGetINI(PutINI, StrSektor, "Option_SloiPoRamke", .Option_SloiPoRamke.Checked)
			.Option_SloiPolzovatel.Checked = UniGetINI(PutINI, StrSektor, "Option_SloiPolzovatel", .Option_SloiPolzovatel.Checked)
			' Second pass over the layer options, for the same reason as the repeated alignment
			' reads.
			.Option_SloiPoRamke.Checked = UniGetINI(PutINI, StrSektor, "Option_SloiPoRamke", .Option_SloiPoRamke.Checked)
			.Option_SloiPolzovatel.Checked = UniGetINI(PutINI, StrSektor, "Option_SloiPolzovatel", .Option_SloiPolzovatel.Checked)
			.Text_NameSloi.Text = UniGetINI(PutINI, StrSektor, "Text_NameSloi", .Text_NameSloi.Text)

			'блок
			.Check_VstavitBlock.Checked = UniGetINI(PutINI, StrSektor, "Check_VstavitBlock", .Check_VstavitBlock.Checked)
			.Option_VstavitBlockIzCollection.Checked = UniGetINI(PutINI, StrSektor, "Option_VstavitBlockIzCollection", .Option_VstavitBlockIzCollection.Checked)
			.Option_VstavitBlockIzFile.Checked = UniGetINI(PutINI, StrSektor, "Option_VstavitBlockIzFile", .Option_VstavitBlockIzFile.Checked)
			.Option_VstavitBlockIzCollection.Checked = UniGetINI(PutINI, StrSektor, "Option_VstavitBlockIzCollection", .Option_VstavitBlockIzCollection.Checked)
			.Option_VstavitBlockIzFile.Checked = UniGetINI(PutINI, StrSektor, "Option_VstavitBlockIzFile", .Option_VstavitBlockIzFile.Checked)
			.Text_NameBlock.Text = UniGetINI(PutINI, StrSektor, "Text_NameBlock", .Text_NameBlock.Text)
			.Text_PutFileVstavitBlock.Text = UniGetINI(PutINI, StrSektor, "Text_PutFileVstavitBlock", .Text_PutFileVstavitBlock.Text)

			.Text_StartNomer.Text = UniGetINI(PutINI, StrSektor, "Text_StartNomer", .Text_StartNomer.Text)
			.Text_Polzovatel0.Text = UniGetINI(PutINI, StrSektor, "Text_Polzovatel0", .Text_Polzovatel0.Text)
			.Text_Polzovatel1.Text = UniGetINI(PutINI, StrSektor, "Text_Polzovatel1", .Text_Polzovatel1.Text)
			.Text_Polzovatel2.Text = UniGetINI(PutINI, StrSektor, "Text_Polzovatel2", .Text_Polzovatel2.Text)

			' The four number-format options are read in two full passes, like the other option
			' groups.
			.Option_FormatNomerOrig.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomerOrig", .Option_FormatNomerOrig.Checked)
			.Option_FormatNomer00.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer00", .Option_FormatNomer00.Checked)
			.Option_FormatNomer000.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer000", .Option_FormatNomer000.Checked)
			.Option_FormatNomer0000.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer0000", .Option_FormatNomer0000.Checked)
			.Option_FormatNomerOrig.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomerOrig", .Option_FormatNomerOrig.Checked)
			.Option_FormatNomer00.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer00", .Option_FormatNomer00.Checked)
			.Option_FormatNomer000.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer000", .Option_FormatNomer000.Checked)
			.Option_FormatNomer0000.Checked = UniGetINI(PutINI, StrSektor, "Option_FormatNomer0000", .Option_FormatNomer0000.Checked)
			' The number string is read last, after the format options have been settled.
			.Text_StrokaNomerov.Text = UniGetINI(PutINI, StrSektor, "Text_StrokaNomerov", .Text_StrokaNomerov.Text)

		End With
	End Sub
End Module
