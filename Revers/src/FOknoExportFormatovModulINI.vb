Module FOknoExportFormatovModulINI
	Private Const cINIprogramm As String = "cINIprogramm"
	Private Const cRazdel_dlia_FOknoExportFormatov As String = "cRazdel_dlia_FOknoExportFormatov"
	Private Const cTextPolzovatel0 As String = "cTextPolzovatel0"
	Private Const cTextPolzovatel1 As String = "cTextPolzovatel1"
	Private Const cTextPolzovatel2 As String = "cTextPolzovatel2"
	Private Const cOption_FormatOrigNomer As String = "cOption_FormatOrigNomer"
	Private Const cOption_Format00Nomer As String = "cOption_Format00Nomer"
	Private Const cOption_Format000Nomer As String = "cOption_Format000Nomer"
	Private Const cOption_Format0000Nomer As String = "cOption_Format0000Nomer"
	Private Const cText_StrokaNameFile As String = "cText_StrokaNameFile"
	Private Const cCheck_TranslitGOST52535 As String = "cCheck_TranslitGOST52535"
	Private Const cCheck_TranslitZakaz1 As String = "cCheck_TranslitZakaz1"
	Private Const cCheck_TextPerPlan As String = "cCheck_TextPerPlan"
	Private Const cOption_TextPerPlanVersia0 As String = "cOption_TextPerPlanVersia0"
	Private Const cOption_TextPerPlanVersia1 As String = "cOption_TextPerPlanVersia1"
	Private Const cOption_TextPerPlanVersia2 As String = "cOption_TextPerPlanVersia2"
	Private Const cCheck_PeremestitVNoli As String = "cCheck_PeremestitVNoli"
	Private Const cOption_SaveFileVozle As String = "cOption_SaveFileVozle"
	Private Const cOption_SaveFileToFolder As String = "cOption_SaveFileToFolder"
	Private Const cOption_SaveFileToSubFolder As String = "cOption_SaveFileToSubFolder"
	Private Const cText_PutSaveKuda As String = "cText_PutSaveKuda"
	Private Const cText_NamePapkaSave As String = "cText_NamePapkaSave"
	Private Const cText_NameZamenitShto As String = "cText_NameZamenitShto"
	Private Const cText_NameZamenitNa As String = "cText_NameZamenitNa"
	Private Const cOption_FormatOrigNomerZ As String = "cOption_FormatOrigNomerZ"
	Private Const cOption_Format0max As String = "cOption_Format0max"
	Private Const cOption_Format00max As String = "cOption_Format00max"
	Private Const cOption_Format000max As String = "cOption_Format000max"
	Private Const cText_StrokaNameFile_Defolt As String = "cText_StrokaNameFile_Defolt"
	Private Const cOption_SaveFileVozleZ As String = "cOption_SaveFileVozleZ"
	Private Const cOption_SaveFileToFolderZ As String = "cOption_SaveFileToFolderZ"
	Private Const cOption_SaveFileToSubFolderZ As String = "cOption_SaveFileToSubFolderZ"

	Public Sub SubSohranitNastroikiOknoExportFormatov()
		On Error Resume Next
		Dim fileINI As String
		Dim RazdelINI As String
		fileINI = PutPapkaProfil & cINIprogramm 'имя файла
		RazdelINI = cRazdel_dlia_FOknoExportFormatov 'имя раздела

		If UnicodeNaitiFail(fileINI) = False Then
			UnicodeSozdatFile(fileINI)
		End If

		With FOknoExportFormatov
			UniWriteINI(fileINI, RazdelINI, cTextPolzovatel0, .Text_Polzovatel0.Text) 'заголовок и значение
			UniWriteINI(fileINI, RazdelINI, cTextPolzovatel1, .Text_Polzovatel1.Text) 'заголовок и значение
			UniWriteINI(fileINI, RazdelINI, cTextPolzovatel2, .Text_Polzovatel2.Text) 'заголовок и значение
			UniWriteINI(fileINI, RazdelINI, cOption_FormatOrigNomer, .Option_FormatOrigNomer.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_Format00Nomer, .Option_Format00Nomer.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_Format000Nomer, .Option_Format000Nomer.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_Format0000Nomer, .Option_Format0000Nomer.Checked)
			UniWriteINI(fileINI, RazdelINI, cText_StrokaNameFile, .Text_StrokaNameFile.Text)
			UniWriteINI(fileINI, RazdelINI, cCheck_TranslitGOST52535, .Check_TranslitGOST52535.Checked)
			UniWriteINI(fileINI, RazdelINI, cCheck_TranslitZakaz1, .Check_TranslitZakaz1.Checked)
			UniWriteINI(fileINI, RazdelINI, cCheck_TextPerPlan, .Check_TextPerPlan.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_TextPerPlanVersia0, .Option_TextPerPlanVersia0.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_TextPerPlanVersia1, .Option_TextPerPlanVersia1.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_TextPerPlanVersia2, .Option_TextPerPlanVersia2.Checked)
			UniWriteINI(fileINI, RazdelINI, cCheck_PeremestitVNoli, .Check_PeremestitVNoli.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_SaveFileVozle, .Option_SaveFileVozle.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_SaveFileToFolder, .Option_SaveFileToFolder.Checked)
			UniWriteINI(fileINI, RazdelINI, cOption_SaveFileToSubFolder, .Option_SaveFileToSubFolder.Checked)
			UniWriteINI(fileINI, RazdelINI, cText_PutSaveKuda, .Text_PutSaveKuda.Text)
			UniWriteINI(fileINI, RazdelINI, cText_NamePapkaSave, .Text_NamePapkaSave.Text)
			UniWriteINI(fileINI, RazdelINI, cText_NameZamenitShto, .Text_NameZamenitShto.Text)
			UniWriteINI(fileINI, RazdelINI, cText_NameZamenitNa, .Text_NameZamenitNa.Text)

		End With
	End Sub

	Public Sub SubPoluchitNastroikiOknoExportFormatov()
		On Error Resume Next
		Dim fileINI As String
		fileINI = PutPapkaProfil & cINIprogramm 'имя файла
		With FOknoExportFormatov
            Dim RazdelINI0 As String
            RazdelINI0 = cRazdel_dlia_FOknoExportFormatov
            .Text_Polzovatel0.Text = UniGetINI(fileINI, RazdelINI0, cTextPolzovatel0, .Text_Polzovatel0.Text) 'заголовок, значение и значение по умолчанию
            .Text_Polzovatel1.Text = UniGetINI(fileINI, RazdelINI0, cTextPolzovatel1, .Text_Polzovatel1.Text) 'заголовок, значение и значение по умолчанию
			.Text_Polzovatel2.Text = UniGetINI(fileINI, RazdelINI0, cTextPolzovatel2, .Text_Polzovatel2.Text) 'заголовок, значение и значение по умолчанию
			.Option_FormatOrigNomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_FormatOrigNomerZ, .Option_FormatOrigNomer.Checked) 'заголовок, значение и значение по умолчанию
			.Option_FormatOrigNomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_FormatOrigNomer, .Option_FormatOrigNomer.Checked) 'заголовок, значение и значение по умолчанию
            .Option_Format00Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format0max, .Option_Format00Nomer.Checked) 'заголовок, значение и значение по умолчанию
			.Option_Format00Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format00Nomer, .Option_Format00Nomer.Checked) 'заголовок, значение и значение по умолчанию
            .Option_Format000Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format00max, .Option_Format000Nomer.Checked) 'заголовок, значение и значение по умолчанию
			.Option_Format000Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format000Nomer, .Option_Format000Nomer.Checked) 'заголовок, значение и значение по умолчанию
            .Option_Format0000Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format000max, .Option_Format0000Nomer.Checked) 'заголовок, значение и значение по умолчанию
			.Option_Format0000Nomer.Checked = UniGetINI(fileINI, RazdelINI0, cOption_Format0000Nomer, .Option_Format0000Nomer.Checked) 'заголовок, значение и значение по умолчанию
			.Text_StrokaNameFile.Text = UniGetINI(fileINI, RazdelINI0, cText_StrokaNameFile, cText_StrokaNameFile_Defolt) 'заголовок, значение и значение по умолчанию
			.Check_TranslitGOST52535.Checked = UniGetINI(fileINI, RazdelINI0, cCheck_TranslitGOST52535, .Check_TranslitGOST52535.Checked) 'заголовок, значение и значение по умолчанию
			.Check_TranslitZakaz1.Checked = UniGetINI(fileINI, RazdelINI0, cCheck_TranslitZakaz1, .Check_TranslitZakaz1.Checked) 'заголовок, значение и значение по умолчанию
			.Check_TextPerPlan.Checked = UniGetINI(fileINI, RazdelINI0, cCheck_TextPerPlan, .Check_TextPerPlan.Checked) 'заголовок, значение и значение по умолчанию
			.Option_TextPerPlanVersia0.Checked = UniGetINI(fileINI, RazdelINI0, cOption_TextPerPlanVersia0, .Option_TextPerPlanVersia0.Checked) 'заголовок, значение и значение по умолчанию
			.Option_TextPerPlanVersia1.Checked = UniGetINI(fileINI, RazdelINI0, cOption_TextPerPlanVersia1, .Option_TextPerPlanVersia1.Checked) 'заголовок, значение и значение по умолчанию
			.Option_TextPerPlanVersia2.Checked = UniGetINI(fileINI, RazdelINI0, cOption_TextPerPlanVersia2, .Option_TextPerPlanVersia2.Checked) 'заголовок, значение и значение по умолчанию
			.Check_PeremestitVNoli.Checked = UniGetINI(fileINI, RazdelINI0, cCheck_PeremestitVNoli, .Check_PeremestitVNoli.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileVozle.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileVozleZ, .Option_SaveFileVozle.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileVozle.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileVozle, .Option_SaveFileVozle.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileToFolder.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileToFolderZ, .Option_SaveFileToFolder.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileToFolder.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileToFolder, .Option_SaveFileToFolder.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileToSubFolder.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileToSubFolderZ, .Option_SaveFileToSubFolder.Checked) 'заголовок, значение и значение по умолчанию
			.Option_SaveFileToSubFolder.Checked = UniGetINI(fileINI, RazdelINI0, cOption_SaveFileToSubFolder, .Option_SaveFileToSubFolder.Checked) 'заголовок, значение и значение по умолчанию
			.Text_PutSaveKuda.Text = UniGetINI(fileINI, RazdelINI0, cText_PutSaveKuda, .Text_PutSaveKuda.Text) 'заголовок, значение и значение по умолчанию
			.Text_NamePapkaSave.Text = UniGetINI(fileINI, RazdelINI0, cText_NamePapkaSave, .Text_NamePapkaSave.Text) 'заголовок, значение и значение по умолчанию
			.Text_NameZamenitShto.Text = UniGetINI(fileINI, RazdelINI0, cText_NameZamenitShto, .Text_NameZamenitShto.Text) 'заголовок, значение и значение по умолчанию
			.Text_NameZamenitNa.Text = UniGetINI(fileINI, RazdelINI0, cText_NameZamenitNa, .Text_NameZamenitNa.Text) 'заголовок, значение и значение по умолчанию
		End With
	End Sub
End Module
