' Handles the buttons and key input of this settings form: one button fills its fields with preset
' values, another checks and writes the settings out, and every coordinate box shares one
' keystroke filter. The defaults button only changes what the controls hold and shows a message,
' so nothing reaches storage until Save runs. Save calls SubProverkaPustihDannih, clears
' FailININeZapisan, calls FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampTitul, then shows
' the saved message. Each handler runs under On Error Resume Next, so a failing step is skipped
' and the next one still runs.
Partial Public Class FOknoNastrShtampFTitul
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes fixed strings into the text boxes and clears the check boxes, then reports the reset
    ''' using the form caption; the user still has to press Save to keep these values.
    ''' </summary>
    Private Sub Button_Default_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Default.Click   'Кнопка по умолчанию

        On Error Resume Next

        'ОбщийШтамп
        Me.Text_StampVisota.Text = "1"
        Me.Text_StampDopusk.Text = "4"
        'Шифр
        Me.Check_Shifr.Checked = False
        Me.Text_ShifrX.Text = "185"
        Me.Text_ShifrY.Text = "5.5"
        ' Only X, Y and RadX are reset for each row; the RadY boxes, which share the key filter
        ' below, keep whatever text they already had.
        Me.Text_ShifrRadX.Text = "4"
        'НомерЛиста
        Me.Check_NomerLista.Checked = False
        Me.Text_NomerListaX.Text = "292"
        Me.Text_NomerListaY.Text = "5.5"
        Me.Text_NomerListaRadX.Text = "4"
        'ВсегоЛистов
        Me.Check_VsegoListov.Checked = False
        Me.Text_VsegoListovX.Text = "291"
        Me.Text_VsegoListovY.Text = "5.5"
        Me.Text_VsegoListovRadX.Text = "4"
        'Наименование
        Me.Check_Naimenovanie.Checked = False
        Me.Text_NaimenovanieX.Text = "185"
        Me.Text_NaimenovanieY.Text = "19"
        Me.Text_NaimenovanieRadX.Text = "95"
        'НомерСтраници
        Me.Check_NomerStranici.Checked = False
        Me.Text_NomerStraniciX.Text = "250"
        Me.Text_NomerStraniciY.Text = "18"
        Me.Text_NomerStraniciRadX.Text = "23"
        'Ревизия
        Me.Check_Revizia.Checked = False       'Ревизия
        ' Revizia and all ten User rows get the same "-8" in X, Y and RadX.
        Me.Text_ReviziaX.Text = "-8"
        Me.Text_ReviziaY.Text = "-8"
        Me.Text_ReviziaRadX.Text = "-8"
        'Польз1
        Me.Check_User1.Checked = False
        Me.Text_User1X.Text = "-8"
        Me.Text_User1Y.Text = "-8"
        Me.Text_User1RadX.Text = "-8"
        'Польз2
        Me.Check_User2.Checked = False
        Me.Text_User2X.Text = "-8"
        Me.Text_User2Y.Text = "-8"
        Me.Text_User2RadX.Text = "-8"
        'Польз3
        Me.Check_User3.Checked = False
        Me.Text_User3X.Text = "-8"
        Me.Text_User3Y.Text = "-8"
        Me.Text_User3RadX.Text = "-8"
        'Польз4
        Me.Check_User4.Checked = False
        Me.Text_User4X.Text = "-8"
        Me.Text_User4Y.Text = "-8"
        Me.Text_User4RadX.Text = "-8"
        'Польз5
        Me.Check_User5.Checked = False
        Me.Text_User5X.Text = "-8"
        Me.Text_User5Y.Text = "-8"
        Me.Text_User5RadX.Text = "-8"
        'Польз6
        Me.Check_User6.Checked = False
        Me.Text_User6X.Text = "-8"
        Me.Text_User6Y.Text = "-8"
        Me.Text_User6RadX.Text = "-8"
        'Польз7
        Me.Check_User7.Checked = False
        Me.Text_User7X.Text = "-8"
        Me.Text_User7Y.Text = "-8"
        Me.Text_User7RadX.Text = "-8"
        'Польз8
        Me.Check_User8.Checked = False
        Me.Text_User8X.Text = "-8"
        Me.Text_User8Y.Text = "-8"
        Me.Text_User8RadX.Text = "-8"
        'Польз9
        Me.Check_User9.Checked = False
        Me.Text_User9X.Text = "-8"
        Me.Text_User9Y.Text = "-8"
        Me.Text_User9RadX.Text = "-8"
        'Польз10
        Me.Check_User10.Checked = False
        Me.Text_User10X.Text = "-8"
        Me.Text_User10Y.Text = "-8"
        Me.Text_User10RadX.Text = "-8"


        'ПоУмолчанию
        FOknoMSG.MessageSetingsDefault(Me.Text)

    End Sub

    Private Sub Button_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Save.Click        'Кнопка ОК

        ' Because of On Error Resume Next, a failure in the check is skipped. A failure in the save
        ' is shown instead of the save message.
        On Error Resume Next

        ' Runs before the save call, so whatever it changes in the controls is what gets written.
        SubProverkaPustihDannih()

        ' Cleared just before saving, so any value it holds afterwards was set during this save,
        ' not left over from an earlier one.
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampTitul()

        ' Uses Me.Text, the form caption, as the defaults message does.
        FOknoMSG.MessageSetingsSave(Me.Text)

    End Sub

    ''' <summary>
    ''' One handler serves the X, Y, RadX and RadY boxes of every row plus Text_StampDopusk and
    ''' Text_StampVisota, so a change to the accepted characters applies to all of them at once.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifraOdinZapitai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_User10RadX.KeyPress, Text_User10Y.KeyPress, Text_User10X.KeyPress, Text_User9RadX.KeyPress, Text_User9Y.KeyPress, Text_User9X.KeyPress, Text_User8RadX.KeyPress, Text_User8Y.KeyPress, Text_User8X.KeyPress, Text_User7RadX.KeyPress, Text_User7Y.KeyPress, Text_User7X.KeyPress, Text_User6RadX.KeyPress, Text_User6Y.KeyPress, Text_User6X.KeyPress, Text_User5RadX.KeyPress, Text_User5Y.KeyPress, Text_User5X.KeyPress, Text_User4RadX.KeyPress, Text_User4Y.KeyPress, Text_User4X.KeyPress, Text_User3RadX.KeyPress, Text_User3Y.KeyPress, Text_User3X.KeyPress, Text_User2RadX.KeyPress, Text_User2Y.KeyPress, Text_User2X.KeyPress, Text_User1RadX.KeyPress, Text_User1Y.KeyPress, Text_User1X.KeyPress, Text_ReviziaRadX.KeyPress, Text_ReviziaY.KeyPress, Text_ReviziaX.KeyPress, Text_NomerStraniciRadX.KeyPress, Text_NomerStraniciY.KeyPress, Text_NaimenovanieRadX.KeyPress, Text_NaimenovanieY.KeyPress, Text_NaimenovanieX.KeyPress, Text_NomerStraniciX.KeyPress, Text_VsegoListovX.KeyPress, Text_VsegoListovY.KeyPress, Text_VsegoListovRadX.KeyPress, Text_NomerListaX.KeyPress, Text_NomerListaY.KeyPress, Text_ShifrX.KeyPress, Text_ShifrY.KeyPress, Text_ShifrRadX.KeyPress, Text_NomerListaRadX.KeyPress, Text_StampDopusk.KeyPress, Text_StampVisota.KeyPress, Text_ShifrRadY.KeyPress, Text_User10RadY.KeyPress, Text_User9RadY.KeyPress, Text_User8RadY.KeyPress, Text_User7RadY.KeyPress, Text_User6RadY.KeyPress, Text_User5RadY.KeyPress, Text_User4RadY.KeyPress, Text_User3RadY.KeyPress, Text_User2RadY.KeyPress, Text_NaimenovanieRadY.KeyPress, Text_NomerStraniciRadY.KeyPress, Text_User1RadY.KeyPress, Text_NomerListaRadY.KeyPress, Text_ReviziaRadY.KeyPress, Text_VsegoListovRadY.KeyPress
        'предварительная проверка

        On Error Resume Next

        ' Passes the sender and the KeyPressEventArgs on unchanged, so what happens to the
        ' keystroke is decided entirely inside ModulAPI.AutoTolkoCifraOdinZapitai.
        ModulAPI.AutoTolkoCifraOdinZapitai(sender, e)

    End Sub

End Class
