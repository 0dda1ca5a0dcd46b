' Settings form for the stamp layout: each field group (Shifr, NomerLista, VsegoListov,
' Naimenovanie, NomerStranici, Revizia and User1 to User10) has a check box plus X, Y and RadX
' text boxes, and there are two stamp-wide values, StampVisota and StampDopusk. The Default button
' rewrites every field. Save, and the form losing focus, first fill the blank fields from a
' built-in table. Save then clears FailININeZapisan and hands off to
' SubSohranitNastroikiOknoNastrShtampF3. Every text box Default sets routes its key presses
' through AutoTolkoCifraOdinZapitai.
Partial Public Class FOknoNastrShtampF3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills only the blank boxes of the stamp and of the five standard groups; blank Revizia and
    ''' User boxes stay blank. The fallback values match those in Button_Default_Click, so a change
    ''' to one list must be copied to the other. A box holding spaces counts as filled.
    ''' </summary>
    Private Sub SubProverkaPustihDannih()
        ' If setting any box fails, execution moves on to the next line, so one failure does not
        ' stop the rest from being filled.
        On Error Resume Next
        If Text_StampVisota.Text = "" Then Text_StampVisota.Text = "18"
        If Text_StampDopusk.Text = "" Then Text_StampDopusk.Text = "5"
        If Text_ShifrX.Text = "" Then Text_ShifrX.Text = "120"
        If Text_ShifrY.Text = "" Then Text_ShifrY.Text = "10"
        If Text_ShifrRadX.Text = "" Then Text_ShifrRadX.Text = "5"
        If Text_NomerListaX.Text = "" Then Text_NomerListaX.Text = "185"
        If Text_NomerListaY.Text = "" Then Text_NomerListaY.Text = "14"
        If Text_NomerListaRadX.Text = "" Then Text_NomerListaRadX.Text = "5"
        If Text_VsegoListovX.Text = "" Then Text_VsegoListovX.Text = "197"
        If Text_VsegoListovY.Text = "" Then Text_VsegoListovY.Text = "14"
        If Text_VsegoListovRadX.Text = "" Then Text_VsegoListovRadX.Text = "5"
        If Text_NaimenovanieX.Text = "" Then Text_NaimenovanieX.Text = "75"
        If Text_NaimenovanieY.Text = "" Then Text_NaimenovanieY.Text = "29"
        If Text_NaimenovanieRadX.Text = "" Then Text_NaimenovanieRadX.Text = "15"
        If Text_NomerStraniciX.Text = "" Then Text_NomerStraniciX.Text = "22374"
        If Text_NomerStraniciY.Text = "" Then Text_NomerStraniciY.Text = "11"
        If Text_NomerStraniciRadX.Text = "" Then Text_NomerStraniciRadX.Text = "36"
    End Sub

    ''' <summary>
    ''' Unlike the blank filler, this overwrites every field, filled or not. It turns the five
    ''' standard groups on with their fixed positions, and turns Revizia and all ten User groups off
    ''' with 100 in each box. Nothing is written to storage here; the values only persist once Save
    ''' is pressed.
    ''' </summary>
    Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
        On Error Resume Next
        Text_StampVisota.Text = "18"
        Text_StampDopusk.Text = "5"
        Check_Shifr.Checked = True
        Text_ShifrX.Text = "120"
        Text_ShifrY.Text = "10"
        Text_ShifrRadX.Text = "5"
        Check_NomerLista.Checked = True
        Text_NomerListaX.Text = "185"
        Text_NomerListaY.Text = "14"
        Text_NomerListaRadX.Text = "5"
        Check_VsegoListov.Checked = True
        Text_VsegoListovX.Text = "197"
        Text_VsegoListovY.Text = "14"
        Text_VsegoListovRadX.Text = "5"
        Check_Naimenovanie.Checked = True
        Text_NaimenovanieX.Text = "75"
        Text_NaimenovanieY.Text = "29"
        Text_NaimenovanieRadX.Text = "15"
        Check_NomerStranici.Checked = True
        Text_NomerStraniciX.Text = "22374"
        Text_NomerStraniciY.Text = "11"
        Text_NomerStraniciRadX.Text = "36"
        Check_Revizia.Checked = False
        Text_ReviziaX.Text = "100"
        Text_ReviziaY.Text = "100"
        Text_ReviziaRadX.Text = "100"
        Check_User1.Checked = False
        Text_User1X.Text = "100"
        Text_User1Y.Text = "100"
        Text_User1RadX.Text = "100"
        Check_User2.Checked = False
        Text_User2X.Text = "100"
        Text_User2Y.Text = "100"
        Text_User2RadX.Text = "100"
        Check_User3.Checked = False
        Text_User3X.Text = "100"
        Text_User3Y.Text = "100"
        Text_User3RadX.Text = "100"
        Check_User4.Checked = False
        Text_User4X.Text = "100"
        Text_User4Y.Text = "100"
        Text_User4RadX.Text = "100"
        Check_User5.Checked = False
        Text_User5X.Text = "100"
        Text_User5Y.Text = "100"
        Text_User5RadX.Text = "100"
        Check_User6.Checked = False
        Text_User6X.Text = "100"
        Text_User6Y.Text = "100"
        Text_User6RadX.Text = "100"
        Check_User7.Checked = False
        Text_User7X.Text = "100"
        Text_User7Y.Text = "100"
        Text_User7RadX.Text = "100"
        Check_User8.Checked = False
        Text_User8X.Text = "100"
        Text_User8Y.Text = "100"
        Text_User8RadX.Text = "100"
        Check_User9.Checked = False
        Text_User9X.Text = "100"
        Text_User9Y.Text = "100"
        Text_User9RadX.Text = "100"
        Check_User10.Checked = False
        Text_User10X.Text = "100"
        Text_User10Y.Text = "100"
        Text_User10RadX.Text = "100"
        ' The confirmation message is given the form's caption, so it names the window it came
        ' from.
        My.Forms.FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Runs before the save routine so that none of the standard fields is saved as empty text;
        ' Revizia and User boxes can still be saved blank.
        SubProverkaPustihDannih()
        FailININeZapisan = Nothing
        ' Whatever fails inside the save is skipped because of On Error Resume Next, and the
        ' success message below still appears.
        SubSohranitNastroikiOknoNastrShtampF3()
        My.Forms.FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' Places the form at the top-left corner of its screen or parent area every time it loads,
        ' ignoring any earlier position.
        Location = New Point(0, 0)
    End Sub

    Private Sub Form_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Without its own error handler; it relies on the one inside SubProverkaPustihDannih.
        ' Blank fields are refilled as soon as the form loses focus, not only on Save.
        SubProverkaPustihDannih()
    End Sub

    ''' <summary>
    ''' One shared handler covers all the numeric boxes, so the same key rule applies to all of
    ''' them. A new box must be added to this Handles list to get that rule.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifraOdinZapitai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_StampDopusk.KeyPress, _
        Text_NomerListaY.KeyPress, _
        Text_NomerListaX.KeyPress, _
        Text_StampVisota.KeyPress, _
        Text_VsegoListovY.KeyPress, _
        Text_VsegoListovX.KeyPress, _
        Text_NaimenovanieY.KeyPress, _
        Text_NaimenovanieX.KeyPress, _
        Text_ShifrY.KeyPress, _
        Text_ShifrX.KeyPress, _
        Text_VsegoListovRadX.KeyPress, _
        Text_NaimenovanieRadX.KeyPress, _
        Text_NomerStraniciX.KeyPress, _
        Text_NomerStraniciY.KeyPress, _
        Text_NomerStraniciRadX.KeyPress, _
        Text_ShifrRadX.KeyPress, _
        Text_NomerListaRadX.KeyPress, _
        Text_User10RadX.KeyPress, _
        Text_User10Y.KeyPress, _
        Text_User10X.KeyPress, _
        Text_User9RadX.KeyPress, _
        Text_User9Y.KeyPress, _
        Text_User9X.KeyPress, _
        Text_User8RadX.KeyPress, _
        Text_User8Y.KeyPress, _
        Text_User8X.KeyPress, _
        Text_User7RadX.KeyPress, _
        Text_User7Y.KeyPress, _
        Text_User7X.KeyPress, _
        Text_User6RadX.KeyPress, _
        Text_User6Y.KeyPress, _
        Text_User6X.KeyPress, _
        Text_User5RadX.KeyPress, _
        Text_User5Y.KeyPress, _
        Text_User5X.KeyPress, _
        Text_User4RadX.KeyPress, _
        Text_User4Y.KeyPress, _
        Text_User4X.KeyPress, _
        Text_User3RadX.KeyPress, _
        Text_User3X.KeyPress, _
        Text_User3Y.KeyPress, _
        Text_User2RadX.KeyPress, _
        Text_User2X.KeyPress, _
        Text_User2Y.KeyPress, _
        Text_User1X.KeyPress, _
        Text_User1Y.KeyPress, _
        Text_User1RadX.KeyPress, _
        Text_ReviziaX.KeyPress, _
        Text_ReviziaY.KeyPress, _
        Text_ReviziaRadX.KeyPress
        On Error Resume Next
        ' The event arguments are passed on unchanged, so AutoTolkoCifraOdinZapitai acts directly
        ' on the key press in the box that raised it.
        AutoTolkoCifraOdinZapitai(sender, e)
    End Sub

End Class
