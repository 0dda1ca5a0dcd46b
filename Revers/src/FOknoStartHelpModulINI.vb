' Saves and restores the start-help form's show-at-start checkbox through an INI file in the
' profile folder. Both routines build the same file path and section, so whatever the save routine
' writes is what the read routine finds. Errors are silently skipped in both.
Option Strict Off
Option Explicit On
Module FOknoStartHelpModulINI
	Private Const sectionFOknoStartHelpEntryShowStart As String = "sectionFOknoStartHelpEntryShowStart"
	
	
	Public Sub SubSohranitFOknoStartHelp()
		On Error Resume Next    'сохранение положения _FOknoStartHelp
		Dim INIPath As String = PutPapkaProfil & "ﴛﴎﴦﴸﴦﴟﴹﴯﴽﴤﴙﴷ﴿ﴤﵻ﴿ﴹﴱ"
		Dim INISection As String = "ﬂשׁהּשׁ" & ChrW(&HFB1B) & ChrW(&HFB3D) & "שׂיּטּﬅשׂﬣﬠ"
		
		' The file is created first when absent, so the write has a file to go into.
		If UnicodeNaitiFail(INIPath) = False Then
			'файл не существует - создадим его
			UnicodeSozdatFile(INIPath)
		End If
		
		With FOknoStartHelp ' -------------
			' The checkbox state is stored as its Boolean text.
			UniWriteINI(INIPath, INISection, sectionFOknoStartHelpEntryShowStart, CStr(.Check_ShowStart.Checked))
		End With
		
	End Sub
	
	Public Sub SubPoluchitFOknoStartHelp()
		On Error Resume Next    'чтение положения _FOknoStartHelp
		Dim INISection, INIPath As String
		
		INIPath = PutPapkaProfil & "ﴛﴎﴦﴸﴦﴟﴹﴯﴽﴤﴙﴷ﴿ﴤﵻ﴿ﴹﴱ"
		INISection = "ﬂשׁהּשׁ" & ChrW(&HFB1B) & ChrW(&HFB3D) & "שׂיּטּﬅשׂﬣﬠ"
		
		With FOknoStartHelp ' -------------
			' The returned value is assigned back to Checked through implicit conversion, which
			' Option Strict Off allows.
			.Check_ShowStart.Checked = UniGetINI(INIPath, INISection, sectionFOknoStartHelpEntryShowStart, .Check_ShowStart.Checked)
		End With
		
	End Sub
End Module
