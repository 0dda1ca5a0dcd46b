''' <summary>
''' Holds the publish and print settings window: radio buttons pick where output files go and enable
''' only the matching path inputs, key filters limit what can be typed in the numeric, name-string,
''' separator and date-format boxes, and a preview label follows the date format text. Several
''' handlers return at once while UserFormInitialize is False, so changes made before it turns True
''' do not toggle other controls. Button_Default sets every control to fixed values. Button_Save
''' clears FailININeZapisan, calls FOknoNastrModulINI.SubSohranitNastroikiOknoNastrPrintPUBLISH and
''' then reports through FOknoMSG.
''' </summary>
Public Class FOknoNastrPrintPUBLISH
	''' <summary>
	''' Gate read by the Option_SaveFileVozle, Check_MultiPageFile and Text_DataTime TextChanged
	''' handlers; while it is False those handlers do nothing.
	''' </summary>
	Dim UserFormInitialize As Boolean = False

	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next

		' Places the window at the top-left corner of the screen each time it loads.
		Me.Location = New Point(0, 0)
	End Sub


	Private Sub ProverkaTolkoCifra_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_PublishVector.KeyPress, Text_PublishRastr.KeyPress
		On Error Resume Next


		Call modulAPI.AutoTolkoCifra(e)
	End Sub

	Private Sub ProverkaTolkoCifraMnogoTire_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_StrokaNameFile.KeyPress
		On Error Resume Next


		Call modulAPI.AutoTolkoCifraMnogoTire(e)
	End Sub

	Private Sub Option_SaveFileVozle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_SaveFileVozle.CheckedChanged
		On Error Resume Next
		If UserFormInitialize = False Then Exit Sub


		' Neither the target folder nor the subfolder name applies to this option, so all three
		' inputs are disabled.
		Text_PutSaveKuda.Enabled = False
		Button_ViborSaveKuda.Enabled = False
		Text_NamePapkaSavePDF.Enabled = False
	End Sub

	Private Sub Option_SaveFileToFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_SaveFileToFolder.CheckedChanged
		' This handler and the subfolder handler have no initialization gate, so they also run
		' when the option changes before UserFormInitialize turns True.
		Text_PutSaveKuda.Enabled = True
		Button_ViborSaveKuda.Enabled = True
		Text_NamePapkaSavePDF.Enabled = False
	End Sub

	Private Sub Option_SaveFileToSubFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_SaveFileToSubFolder.CheckedChanged
		Text_PutSaveKuda.Enabled = False
		Button_ViborSaveKuda.Enabled = False
		Text_NamePapkaSavePDF.Enabled = True
	End Sub

	Private Sub Button_Vibor_Save_Kuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ViborSaveKuda.Click
		On Error Resume Next


		Dim PutPapkaRus As String = Text_PutSaveKuda.Text
		' A typed path that cannot be found becomes an empty start folder, so the dialog opens
		' with no preselected location.
		If ModulAPIUnicode.UnicodeNaitiPapku(PutPapkaRus) = False Then PutPapkaRus = ""
		With ClassFolderSelectDialog.Show(Me.Handle, PutPapkaRus, TXT_SelectFolder.Text)
			Dim VibranaPapka As String = .FileName
			' An empty FileName means no folder was chosen, and the text box keeps its old value.
			If VibranaPapka = "" Then Exit Sub

			' The chosen folder is checked again and only written to the text box if it is found;
			' otherwise an error box is shown.
			If ModulAPIUnicode.UnicodeNaitiPapku(VibranaPapka) Then
				PutPapkaRus = VibranaPapka
				Text_PutSaveKuda.Text = VibranaPapka
			Else
				TopMostMessageBox.Show(TXT_FolderNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
			End If
		End With
	End Sub

	Private Sub Check_MultiPageFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_MultiPageFile.CheckedChanged
		On Error Resume Next
		If UserFormInitialize = False Then Exit Sub


		' The single-job option is only usable with multi-page output, so unchecking multi-page
		' also clears it and leaves no hidden checked state.
		If Check_MultiPageFile.Checked = True Then
			Check_ZadanieOdinFile.Enabled = True
		Else
			Check_ZadanieOdinFile.Checked = False
			Check_ZadanieOdinFile.Enabled = False
		End If
	End Sub

	Private Sub Text_StrokaNameFile_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_StrokaNameFile.Leave
		On Error Resume Next

		' Characters are replaced when focus leaves the box; an empty result falls back to the
		' same default string that Button_Default uses.
		Text_StrokaNameFile.Text = modulAPI.ZamenitCpecSimvolWindows(Text_StrokaNameFile.Text)

		If Text_StrokaNameFile.Text = "" Then
			Text_StrokaNameFile.Text = "Верхний левый угол"
		End If
	End Sub

	Private Sub Text_Razdelitel_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_Razdelitel.KeyPress
		On Error Resume Next

		Call modulAPI.KeyPressAutoZapretCpecSimvolWindows(e)
	End Sub

	Private Sub Text_DataTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_DataTime.TextChanged
		On Error Resume Next
		If UserFormInitialize = False Then Exit Sub


		' Preview of the typed pattern applied to the current time; for example, the pattern HH:mm
		' at 14:05 shows 14:05.
		TXT_DataTime.text = Format(Date.Now, Text_DataTime.Text)
	End Sub

	Private Sub Text_DataTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_DataTime.Click
		On Error Resume Next

		' Clicking refreshes the preview without checking the gate, so the current time is shown
		' even before initialization ends.
		TXT_DataTime.text = Format(Date.Now, Text_DataTime.Text)
	End Sub

	Private Sub Text_DataTime_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Text_DataTime.KeyPress
		On Error Resume Next

		Call modulAPI.AutoTolkoDataTime(e)
	End Sub

	Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
		On Error Resume Next

		' Setting this option raises its CheckedChanged handler, which disables the path inputs
		' once UserFormInitialize is True.
		Option_SaveFileVozle.Checked = True
		Text_PutSaveKuda.Text = "D:\"
		Text_NamePapkaSavePDF.Text = "PDF"

		Check_ZamenaFailov.Checked = False

		' Multi-page is set before the single-job box is cleared, so the single-job box ends up
		' unchecked; it is enabled again if multi-page had been unchecked.
		Check_MultiPageFile.Checked = True
		Check_ZadanieOdinFile.Checked = False
		Check_PublDWFx.Checked = False

		Text_StrokaNameFile.Text = "Верхний левый угол"
		Text_Razdelitel.Text = ";"
		Check_StrokaNameZakladkiOdinFile.Checked = False

		Text_Polzovatel0.Text = Environment.UserName
		Text_Polzovatel1.Text = Environment.UserName
		Text_Polzovatel2.Text = Environment.UserName

		' Assigning the pattern raises TextChanged, which refreshes the preview when the gate is
		' open.
		Text_DataTime.Text = "dd.MM.yy ; HH:mm:ss"
		Option_NanoPrinterPDF.Checked = True

		Check_PublishFon.Checked = False
		Check_AddSloiInfo.Checked = True
		Check_OpenFilePDF.Checked = True

		Check_PublishAddShrift.Checked = True
		Check_PublishTextToGeom.Checked = False

		Check_PublishAddZakladki.Checked = False
		Check_PublishAddGiperSilki.Checked = False

		' Digit-only strings, matching the key filter on these two boxes.
		Text_PublishVector.Text = "1000"
		Text_PublishRastr.Text = "600"

		Call FOknoMSG.MessageSetingsDefault(Me.Text)
	End Sub

	Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
		On Error Resume Next

		FailININeZapisan = Nothing
		Call FOknoNastrModulINI.SubSohranitNastroikiOknoNastrPrintPUBLISH()
		Call FOknoMSG.MessageSetingsSave(Me.Text)
	End Sub
End Class
