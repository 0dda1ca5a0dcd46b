''' <summary>
''' An About dialog that fills its name, version, e-mail and site fields from shared values and sets
''' Russian and English description texts, showing the Russian one only when the language value is
''' "rus". It centres itself on its owner at load and on every visibility change. A user close
''' re-enables the owner and hides the form instead of closing it, so the same instance can be shown
''' again.
''' </summary>
Public Class FOknoOProgramme
	Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		On Error Resume Next

		If Owner IsNot Nothing Then
			' Example: owner X=100, width 800, form width 400 gives X = 100 + 400 - 200 = 300.
			Location = New Point(
				Owner.Location.X + (Owner.Width / 2) - (Width / 2),
				Owner.Location.Y + (Owner.Height / 2) - (Height / 2))
		End If

		TXT_Name.Text = NamePrograma
		TXT_Versia.Text = VersionPrograma
		Text_Email.Text = EmailPrograma
		TXT_Site.Text = SaitPrograma

		TXT_AboutRUS.Text = "Эта программа позволяет создавать семейную базу данных!" & vbNewLine _
						   & vbNewLine _
						   & "" & vbNewLine _
						   & "Создатель программы - Петров Иван Сергеевич." & vbNewLine _
						   & "" & vbNewLine _
						   & "" & vbNewLine _
						   & "По вопросам вы можете обратиться ко мне на почту или связаться по вашему мессенджеру."

		TXT_AboutENG.Text = "This program allows you to create a family database!" & vbNewLine _
						 & vbNewLine _
						 & "Any questions may be." & vbNewLine _
						 & "send me a message by e-mail or contact me by your messenger."

		' Only the Russian box's visibility is set here.
		If LangPrograma = "rus" Then TXT_AboutRUS.Visible = True Else TXT_AboutRUS.Visible = False
	End Sub

	Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
		On Error Resume Next

		' При закрытии формы
		If Owner IsNot Nothing Then Owner.Enabled = True

		' Отмена закрытия и скрытие формы
		If (e.CloseReason = CloseReason.UserClosing) Then
			' Other close reasons, such as application shutdown, still close the form.
			e.Cancel = True
			sender.Hide()
		End If
	End Sub

    Private Sub Form_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        '############ Центровка формы по родительской форме ##########
        On Error Resume Next

        If Owner IsNot Nothing Then
            Location = New Point(
                Owner.Location.X + (Owner.Width / 2) - (Width / 2),
                Owner.Location.Y + (Owner.Height / 2) - (Height / 2))
        End If
    End Sub
	Private Sub TXT_Site_Click(sender As Object, e As EventArgs) Handles TXT_Site.Click
		On Error Resume Next

		Dim stroka As String = TXT_Site.Text

		' Any failure to start the site text is ignored because of On Error Resume Next.
		Process.Start(stroka)
	End Sub
End Class
