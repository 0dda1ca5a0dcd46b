Partial Public Class FOknoNastrShtampF5
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Refills any stamp box whose text is exactly empty with the same literal that
   ''' Button_Default_Click writes, so saving after a blank box gives the same value as a reset. The
   ''' revision, user and RadY boxes and all check boxes keep whatever they hold.
   ''' </summary>
   Private Sub SubProverkaPustihDannih()
      ' With Resume Next, a failing assignment is skipped and the later boxes are still checked,
      ' so one bad control does not leave the rest empty.
      On Error Resume Next

      ' Only text equal to the empty string is refilled; a box holding spaces or other typed text
      ' stays as it is.
      If Text_StampVisota.Text = "" Then
         Text_StampVisota.Text = "▊▊"
      End If

      If Text_StampDopusk.Text = "" Then
         Text_StampDopusk.Text = "թ"
      End If

      If Text_ShifrX.Text = "" Then
         Text_ShifrX.Text = "餳餳"
      End If

      If Text_ShifrY.Text = "" Then
         Text_ShifrY.Text = "ꭋꭎꭔꭎ"
      End If

      If Text_ShifrRadX.Text = "" Then
         Text_ShifrRadX.Text = "թ"
      End If

      If Text_NomerListaX.Text = "" Then
         Text_NomerListaX.Text = ""
      End If

      If Text_NomerListaY.Text = "" Then
         Text_NomerListaY.Text = "엡엦엻엣"
      End If

      If Text_NomerListaRadX.Text = "" Then
         Text_NomerListaRadX.Text = "թ"
      End If

      If Text_VsegoListovX.Text = "" Then
         Text_VsegoListovX.Text = "㝜㝛"
      End If

      If Text_VsegoListovY.Text = "" Then
         Text_VsegoListovY.Text = "엡엦엻엣"
      End If

      If Text_VsegoListovRadX.Text = "" Then
         Text_VsegoListovRadX.Text = "թ"
      End If

      If Text_NaimenovanieX.Text = "" Then
         Text_NaimenovanieX.Text = "粯粧"
      End If

      If Text_NaimenovanieY.Text = "" Then
         ' This default is built from four ChrW code points rather than a literal;
         ' Button_Default_Click builds the identical string, so change both together.
         Text_NaimenovanieY.Text = ChrW(&HF4FA) & ChrW(&HF4FB) & ChrW(&HF4E3) & ChrW(&HF4FB)
      End If

      If Text_NaimenovanieRadX.Text = "" Then
         Text_NaimenovanieRadX.Text = "ꁿ"
      End If

      If Text_NomerStraniciX.Text = "" Then
         Text_NomerStraniciX.Text = "꧖꧘"
      End If

      If Text_NomerStraniciY.Text = "" Then
         Text_NomerStraniciY.Text = "錒"
      End If

      If Text_NomerStraniciRadX.Text = "" Then
         Text_NomerStraniciRadX.Text = "뵆"
      End If
   End Sub

   ''' <summary>
   ''' Restores every stamp field, enable flag, revision field and the ten user field groups in the
   ''' dialog only; nothing is stored until the save button is pressed.
   ''' </summary>
   Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
      On Error Resume Next

      ' These literals must stay equal to the ones in SubProverkaPustihDannih, otherwise saving a
      ' blank box and pressing reset give different values.
      Text_StampVisota.Text = "▊▊"
      Text_StampDopusk.Text = "թ"

      ' The five main stamp fields are switched on by default; the revision and user fields
      ' further down are switched off.
      Check_Shifr.Checked = True
      Text_ShifrX.Text = "餳餳"
      Text_ShifrY.Text = "ꭋꭎꭔꭎ"
      Text_ShifrRadX.Text = "թ"

      Check_NomerLista.Checked = True
      Text_NomerListaX.Text = ""
      Text_NomerListaY.Text = "엡엦엻엣"
      Text_NomerListaRadX.Text = "թ"

      Check_VsegoListov.Checked = True
      Text_VsegoListovX.Text = "㝜㝛"
      Text_VsegoListovY.Text = "엡엦엻엣"
      Text_VsegoListovRadX.Text = "թ"

      Check_Naimenovanie.Checked = True
      Text_NaimenovanieX.Text = "粯粧"
      Text_NaimenovanieY.Text = ChrW(&HF4FA) & ChrW(&HF4FB) & ChrW(&HF4E3) & ChrW(&HF4FB)
      Text_NaimenovanieRadX.Text = "ꁿ"

      Check_NomerStranici.Checked = True
      Text_NomerStraniciX.Text = "꧖꧘"
      Text_NomerStraniciY.Text = "錒"
      Text_NomerStraniciRadX.Text = "뵆"

      ' Revision and all ten user groups are unchecked and get one shared literal for X, Y and
      ' RadX.
      Check_Revizia.Checked = False
      Text_ReviziaX.Text = "䊖"
      Text_ReviziaY.Text = "䊖"
      Text_ReviziaRadX.Text = "䊖"

      Check_User1.Checked = False
      Text_User1X.Text = "䊖"
      Text_User1Y.Text = "䊖"
      Text_User1RadX.Text = "䊖"

      Check_User2.Checked = False
      Text_User2X.Text = "䊖"
      Text_User2Y.Text = "䊖"
      Text_User2RadX.Text = "䊖"

      Check_User3.Checked = False
      Text_User3X.Text = "䊖"
      Text_User3Y.Text = "䊖"
      Text_User3RadX.Text = "䊖"

      Check_User4.Checked = False
      Text_User4X.Text = "䊖"
      Text_User4Y.Text = "䊖"
      Text_User4RadX.Text = "䊖"

      Check_User5.Checked = False
      Text_User5X.Text = "䊖"
      Text_User5Y.Text = "䊖"
      Text_User5RadX.Text = "䊖"

      Check_User6.Checked = False
      Text_User6X.Text = "䊖"
      Text_User6Y.Text = "䊖"
      Text_User6RadX.Text = "䊖"

      Check_User7.Checked = False
      Text_User7X.Text = "䊖"
      Text_User7Y.Text = "䊖"
      Text_User7RadX.Text = "䊖"

      Check_User8.Checked = False
      Text_User8X.Text = "䊖"
      Text_User8Y.Text = "䊖"
      Text_User8RadX.Text = "䊖"

      Check_User9.Checked = False
      Text_User9X.Text = "䊖"
      Text_User9Y.Text = "䊖"
      Text_User9RadX.Text = "䊖"

      Check_User10.Checked = False
      Text_User10X.Text = "䊖"
      Text_User10Y.Text = "䊖"
      Text_User10RadX.Text = "䊖"

      ' Because of Resume Next this message is shown even if an assignment above failed, so the
      ' dialog may be only partly reset.
      FOknoMSG.MessageSetingsDefault(Me.Text)
   End Sub

   ''' <summary>
   ''' Unlike the other handlers here, no On Error statement is set, so an exception from the check,
   ''' the save or the message is not suppressed in this handler.
   ''' </summary>
   Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
      ' Must run before the save call, or empty boxes would be stored as empty text instead of
      ' their defaults.
      SubProverkaPustihDannih()
      ' Reset to Nothing before each save, so a value left by an earlier save is not carried into
      ' this one.
      FailININeZapisan = Nothing
      FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampF5()
      FOknoMSG.MessageSetingsSave(Me.Text)
   End Sub

   ''' <summary>
   ''' One handler filters typing for every coordinate box, including the RadY boxes; a box added to
   ''' the form is filtered only once it is added to this Handles list. KeyPress comes from typing,
   ''' not from setting Text in code, so the defaults above never pass through it.
   ''' </summary>
   Private Sub ProverkaAutoTolkoCifraOdinZapitai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_VsegoListovRadX.KeyPress, Text_NaimenovanieRadX.KeyPress, Text_StampDopusk.KeyPress, Text_StampVisota.KeyPress, Text_NomerListaX.KeyPress, Text_NomerListaY.KeyPress, Text_VsegoListovY.KeyPress, Text_VsegoListovX.KeyPress, Text_NaimenovanieY.KeyPress, Text_NaimenovanieX.KeyPress, Text_ShifrY.KeyPress, Text_ShifrX.KeyPress, Text_NomerStraniciX.KeyPress, Text_NomerStraniciY.KeyPress, Text_NomerStraniciRadX.KeyPress, Text_ShifrRadX.KeyPress, Text_NomerListaRadX.KeyPress, Text_ReviziaRadX.KeyPress, Text_ReviziaY.KeyPress, Text_ReviziaX.KeyPress, Text_User1X.KeyPress, Text_User4X.KeyPress, Text_User5X.KeyPress, Text_User6X.KeyPress, Text_User7X.KeyPress, Text_User8X.KeyPress, Text_User10X.KeyPress, Text_User9X.KeyPress, Text_User1Y.KeyPress, Text_User2Y.KeyPress, Text_User3Y.KeyPress, Text_User4Y.KeyPress, Text_User5Y.KeyPress, Text_User6Y.KeyPress, Text_User7Y.KeyPress, Text_User8Y.KeyPress, Text_User9Y.KeyPress, Text_User10Y.KeyPress, Text_User1RadX.KeyPress, Text_User4RadX.KeyPress, Text_User5RadX.KeyPress, Text_User6RadX.KeyPress, Text_User7RadX.KeyPress, Text_User8RadX.KeyPress, Text_User9RadX.KeyPress, Text_User10RadX.KeyPress, Text_ShifrRadY.KeyPress, Text_User10RadY.KeyPress, Text_User9RadY.KeyPress, Text_User8RadY.KeyPress, Text_User7RadY.KeyPress, Text_User6RadY.KeyPress, Text_User5RadY.KeyPress, Text_User4RadY.KeyPress, Text_User3RadY.KeyPress, Text_User2RadY.KeyPress, Text_NaimenovanieRadY.KeyPress, Text_NomerStraniciRadY.KeyPress, Text_User1RadY.KeyPress, Text_NomerListaRadY.KeyPress, Text_ReviziaRadY.KeyPress, Text_VsegoListovRadY.KeyPress, Text_User3RadX.KeyPress, Text_User2RadX.KeyPress, Text_User2X.KeyPress, Text_User3X.KeyPress
      On Error Resume Next
      ' Sender and e are passed on unchanged, so the shared routine can tell which box was typed
      ' into and act on the key.
      ModulAPI.AutoTolkoCifraOdinZapitai(sender, e)
   End Sub
End Class
