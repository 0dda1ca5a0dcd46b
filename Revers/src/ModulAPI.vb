' Supplies helpers for a Windows Forms program: number and separator conversion, KeyPress filters
' for text boxes, cancellation polls for long operations, and MTEXT and file-name cleanup.
' UstanovitRazdelitel sets the shared RazdelitelTochZapiat flag from the current culture.
' CDbl_Text, CStr_Text and the separator-aware key filters read that flag, so it should run before
' them. The Prervat…Proverka functions are polled inside long loops; they pump messages so a
' cancel click can set its flag, and they report True once it is set. The remaining routines read
' form controls or grid cells and clean up strings through chains of literal and regex
' replacements.
Imports System.Text
Imports System.Text.RegularExpressions


''' <summary>
''' Most members use On Error Resume Next, so a failing statement is skipped and a function that has
''' not yet returned falls through to its type's default value.
''' </summary>
Module ModulAPI

    '#######################################################################################################
    '########################################### Глобальный ######################################################
    '#######################################################################################################

    Dim RegOptions As RegexOptions
    Dim GNAllowDecimalPoint As Double = 32

    'Глобальный, Устанавливает разделителем в числах либо точку, либо запятую
    Public Sub UstanovitRazdelitel()
        On Error Resume Next
        ' The default is True, so if neither comparison below matches, the flag stays True.
        RazdelitelTochZapiat = True
        ' The Double 0.2 is converted to String with the current culture, so the character at
        ' index 1 is the system decimal separator; for example "0,2" yields ",".
        Dim RazdelitelVWindows As String = 0.2
        If RazdelitelVWindows.Substring(1, 1) = StringHolder.GetString(14733) Then
            RazdelitelTochZapiat = True
        End If
        If RazdelitelVWindows.Substring(1, 1) = StringHolder.GetString(14734) Then
            RazdelitelTochZapiat = False
        End If
    End Sub

    'Преобразует разделитель в NET разделители
    Public Function CDbl_Text(Text As String) As Double
        ' If CDbl throws, Resume Next skips the failed Return and reaches the final Return 0, so
        ' text that can't be parsed yields 0.
        On Error Resume Next
        If Text = StringHolder.GetString(14735) Then
            Return 0
        Else
        ' The flag selects which pair of held strings is swapped before CDbl, which then parses
        ' using the current culture.
        If RazdelitelTochZapiat = True Then
            Return CDbl(Text.Replace(StringHolder.GetString(14736), StringHolder.GetString(14737)))
        Else
            Return CDbl(Text.Replace(StringHolder.GetString(14738), StringHolder.GetString(14739)))
        End If
        End If
        Return 0
    End Function
    Public Function CStr_Text(Text As String) As String
        ' This performs the same flag-dependent swap as CDbl_Text but returns the text; if Text is
        ' Nothing, the Replace error is skipped and the function returns Nothing.
        On Error Resume Next
        If RazdelitelTochZapiat = True Then
            Return (Text.Replace(StringHolder.GetString(14740), StringHolder.GetString(14741)))
        Else
            Return (Text.Replace(StringHolder.GetString(14742), StringHolder.GetString(14743)))
        End If

    End Function
    Public Function CStr_Tochka(Text As String) As String
        ' Unlike CStr_Text, this replacement ignores RazdelitelTochZapiat.
        On Error Resume Next
        Return Text.Replace(StringHolder.GetString(14744), StringHolder.GetString(14745))
    End Function

    ''' <summary>
    ''' Passes only Backspace (8) and digits 0–9 (48–57); any other key becomes character 0 and is
    ''' marked Handled, so the control drops it. Example: 'a' (97) falls to Case Else and is
    ''' discarded.
    ''' </summary>
    Public Sub AutoTolkoCifra(ByRef e As KeyPressEventArgs)
        On Error Resume Next

        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            ' An empty Case body leaves the key unchanged, so it is accepted.
            Case 8
            Case 48 To 57
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        ' Handled is set only for refused keys, so accepted keys still reach the control.
        If KeyCode = 0 Then e.Handled = True
    End Sub


    ''' <summary>
    ''' Accepts digits, Backspace and a single decimal separator, whichever of ',' or '.' the user
    ''' presses.
    ''' </summary>
    Public Sub AutoTolkoCifraOdinZapitai(sender As Object, ByRef e As KeyPressEventArgs)
        On Error Resume Next
        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8
            Case 48 To 57
            Case 44, 46
                'Авто-Меняет точку на запятую и наоборот
                If RazdelitelTochZapiat = True And KeyCode = 46 Then
                    KeyCode = 44
                End If
                If RazdelitelTochZapiat = False And KeyCode = 44 Then
                    KeyCode = 46
                End If
                ' sender is late-bound and must expose Text. The whole current Text is searched,
                ' so once one separator is present every further separator key is refused, even
                ' when the existing one is selected.
                If sender.Text.Contains(Convert.ToChar(KeyCode)) = True Then
                    KeyCode = 0
                End If
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Accepts digits, Backspace and a dash (45) under the condition below.
    ''' </summary>
    Public Sub AutoTolkoCifraOdinTire(sender As Object, ByRef e As KeyPressEventArgs)
        On Error Resume Next
        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8
            Case 45
                ' A dash is accepted only while Text lacks the held string 14746; the caret
                ' position is not checked, so the dash may land anywhere.
                If sender.Text.Contains(StringHolder.GetString(14746)) = True Then
                    KeyCode = 0
                End If
            Case 48 To 57
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub


    ''' <summary>
    ''' Accepts digits, Backspace and any number of dashes, with no check of the existing text.
    ''' </summary>
    Public Sub AutoTolkoCifraMnogoTire(ByRef e As KeyPressEventArgs)
        On Error Resume Next

        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8
            Case 45
            Case 48 To 57
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Combines the separator and dash rules: with the flag True, "-3,5" passes key by key, and a
    ''' second ',' or '.' is refused.
    ''' </summary>
    Public Sub AutoTolkoCifraOdinTireOdinZapitai(sender As Object, ByRef e As KeyPressEventArgs)
        On Error Resume Next
        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8
            Case 48 To 57
            Case 44, 46
                'Авто-Меняет точку на запятую и наоборот
                If RazdelitelTochZapiat = True And KeyCode = 46 Then
                    KeyCode = 44
                End If
                If RazdelitelTochZapiat = False And KeyCode = 44 Then
                    KeyCode = 46
                End If
                If sender.Text.Contains(Convert.ToChar(KeyCode)) = True Then
                    KeyCode = 0
                End If
            Case 45
                If sender.Text.Contains(StringHolder.GetString(14746)) = True Then
                    KeyCode = 0
                End If
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Accepts digits, Backspace and any number of '/' (47).
    ''' </summary>
    Public Sub AutoTolkoCifraMnogoDrob(ByRef e As KeyPressEventArgs)
        On Error Resume Next
        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8
            Case 47
            Case 48 To 57
            Case Else
                KeyCode = 0
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Accepts Backspace, space, '-', digits, and the letters D, H, M, S, Y in both cases, matching
    ''' the codes in the letter Case.
    ''' </summary>
    Public Sub AutoTolkoDataTime(ByRef e As KeyPressEventArgs)
        On Error Resume Next

        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        Select Case KeyCode
            Case 8 'Backspace
            Case 32 'Пробел
            Case 45 'Тире
                'Числовые
            Case 48 To 57
                'Английские буквы
            Case 68, 72, 77, 83, 89, 100, 104, 109, 115, 121
            Case Else
                KeyCode = 0
                ' A message box appears for every refused key, so ':' (58) or '.' (46) each raises
                ' a message and is discarded.
                TopMostMessageBox.Show(StringHolder.GetString(14747), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select

        'Визуальный отклик
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub

    Public Sub KeyPressAutoZapretCpecSimvolWindows(ByRef e As KeyPressEventArgs)
        On Error Resume Next
        'Собирает данные для визуального отклика
        Dim KeyCode As Integer = Convert.ToInt32(e.KeyChar)

        'Разделяет что можно вводить и что нельзя
        If CStr(e.KeyChar) Like StringHolder.GetString(14748) Then
            ' The Like pattern held at 14748 decides: a matching character is discarded with a
            ' message, and any other character passes unchanged.
            KeyCode = 0
            TopMostMessageBox.Show(StringHolder.GetString(14749), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        'Visual response
        e.KeyChar = Convert.ToChar(KeyCode)
        If KeyCode = 0 Then e.Handled = True
    End Sub
    '=============================================================================================================
    Public Function PrervatPoiskProverka() As Boolean
        ' DoEvents runs pending UI messages so a cancel handler can set PrervatPoisk mid-loop. The
        ' flag is not reset here, so every later call returns True until other code clears it;
        ' otherwise the function falls through to False.
        On Error Resume Next
        Application.DoEvents()
        If PrervatPoisk = True Then
            FZagruzka.Hide()
            TopMostMessageBox.Show(FAOknoPrint.TXT_PoiskOtmenilPolzovatel.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End If
    End Function
    Public Function PrervatPrintProverka() As Boolean
        On Error Resume Next
        Application.DoEvents()
        If PrervatPrint = True Then
            FZagruzka.Hide()
            ' Besides hiding FZagruzka, this also calls its SubEndProcess, with DoEvents before
            ' and after the message so the forms repaint.
            FZagruzka.SubEndProcess()
            Application.DoEvents()
            TopMostMessageBox.Show(FAOknoPrint.TXT_PrintOtmenenoPolzovatel.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Application.DoEvents()
            Return True
        End If
    End Function
    Public Function PrervatPUBLISHProverka() As Boolean
        On Error Resume Next
        Application.DoEvents()
        If PrervatPUBLISH = True Then
            FZagruzka.Hide()
            FZagruzka.SubEndProcess()
            ' In addition to the print-cancel steps, this ends the PUBLISH preparation form's
            ' process and calls SetVariableFILEDIA(0) before the message.
            FAOknoPrintPUBLISHPodgotovka.EndProcess()
            Application.DoEvents()
            SetVariableFILEDIA(0)
            Application.DoEvents()
            TopMostMessageBox.Show(FAOknoPrint.TXT_PrintOtmenenoPolzovatel.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Application.DoEvents()
            Return True
        End If
    End Function
    Public Function PrervatSozdatListiProverka() As Boolean
        On Error Resume Next
        Application.DoEvents()
        If PrervatSozdatListi = True Then
            ' Unlike the print and publish checks, this one does not hide or stop FZagruzka.
            TopMostMessageBox.Show(FAOknoPrint.TXT_PrintOtmenenoPolzovatel.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End If
    End Function
    Public Function PrervatExportListovProverka() As Boolean
        On Error Resume Next
        Application.DoEvents()
        If PrervatExportListov = True Then
            TopMostMessageBox.Show(FOknoExportListov.TXT_ExportOtmena.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End If
    End Function
    Public Function PrervatPereimenovatLeyoutProverka() As Boolean
        On Error Resume Next
        Application.DoEvents()
        ' This reuses the export-cancel text for the rename cancellation.
        If PrervatPereimenovatLeyout = True Then
            TopMostMessageBox.Show(FOknoExportListov.TXT_ExportOtmena.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        End If
    End Function

    '=============================================================================================================
    Public Function GetFullStrInt(ByVal Cifra) As String
        On Error Resume Next
        Dim ImaVoobTakogoChisla As String
        Dim u As Double

        ImaVoobTakogoChisla = Math.Truncate(Cifra)
        u = Math.Abs(CDbl(Cifra - ImaVoobTakogoChisla))

        Dim SkolkoNuley As Double
        Dim SkolkoNuleySTR As String
        Dim SkolkoNuleySTR2 As String
        ' Adding 1 keeps the fraction in fixed notation behind one leading digit: CStr(0.00001)
        ' gives "1E-05", but 1.00001 gives "1.00001". Example 3.25: "3" plus "1.25" with its first
        ' character dropped gives "3.25". A whole number gives "1", then "", so 5 returns "5".
        SkolkoNuley = 1 + u

        SkolkoNuleySTR = CStr(SkolkoNuley)
        SkolkoNuleySTR2 = SkolkoNuleySTR.Substring(1)

        Dim Rezult As String
        ' Both operands are Strings, so + concatenates them here rather than adding.
        Rezult = ImaVoobTakogoChisla + SkolkoNuleySTR2

        ' For negatives between -1 and 0 the integer part is zero and carries no sign, so the held
        ' string 14750 is prefixed. Example: -0.5 takes this branch, while -2.5 keeps its own "-2"
        ' and gives "-2.5".
        If Cifra < 0 And CDbl(ImaVoobTakogoChisla) >= 0 Then
            Rezult = StringHolder.GetString(14750) & Rezult
        End If
        Return Rezult
    End Function
    '=============================================================================================================

    Public Function ExtractNumberFromText(Stroka As String, Metod As Integer) As String
        On Error Resume Next
        Dim IzvlechennoeChislo As String = StringHolder.GetString(14751)
        Dim Result As String = StringHolder.GetString(14752)
        Dim Predpola1 As String
        Dim Predpola2 As String

        ' Empty input, and also Nothing (VB treats Nothing = "" as True), returns the held 14756
        ' without scanning.
        If Stroka = "" Then
            Return StringHolder.GetString(14756)
        End If

        For i As Integer = 1 To Stroka.Length
            ' i is 1-based, so Substring(i - 1) reads the current character.
            IzvlechennoeChislo = Stroka.Substring(i - 1, 1)
            If Metod = 1 Then
                If Not IzvlechennoeChislo.ToLower Like StringHolder.GetString(14757) Then
                    If (IzvlechennoeChislo = StringHolder.GetString(14758) Or IzvlechennoeChislo = StringHolder.GetString(14759) Or IzvlechennoeChislo = StringHolder.GetString(14760)) And i > 1 Then
                        ' Predpola1 is the character before the current one (index i-2), and i > 1
                        ' guards that lookup; Predpola2 is the character after it (index i).
                        Predpola1 = Stroka.Substring((i - 1) - 1, 1)
                        Predpola2 = Stroka.Substring((i + 1) - 1, 1)
                        If Predpola1 Like StringHolder.GetString(14761) And Predpola2 Like StringHolder.GetString(14762) Then
                            IzvlechennoeChislo = StringHolder.GetString(14763)
                        End If
                    End If
                    Result = Result & IzvlechennoeChislo
                End If
            Else
                ' Here a character is kept only if it matches 14764. One that also matches 14765
                ' is replaced by 14768 when either neighbour fails its pattern.
                If IzvlechennoeChislo.ToLower Like StringHolder.GetString(14764) Then
                    If IzvlechennoeChislo.ToLower Like StringHolder.GetString(14765) And i > 1 Then
                        Predpola1 = Stroka.Substring((i - 1) - 1, 1)
                        ' (i - 1) + 1 is the same index i as in the Metod 1 branch: the following
                        ' character.
                        Predpola2 = Stroka.Substring((i - 1) + 1, 1)
                        If Not Predpola1 Like StringHolder.GetString(14766) Or Not Predpola2 Like StringHolder.GetString(14767) Then
                            IzvlechennoeChislo = StringHolder.GetString(14768)
                        End If
                    End If
                    Result = Result & IzvlechennoeChislo
                End If
            End If
        Next

        Return Result
    End Function
    '=============================================================================================================
    Public Function IsSodergitNumber(Str As String) As Boolean
        On Error Resume Next
        ' Nothing and the held 14769 both return False before the regex runs; if the regex throws,
        ' Result stays False.
        If Str Is Nothing Then
            Return False
        End If

        If Str = StringHolder.GetString(14769) Then
            Return False
        End If

        Dim Result As Boolean = False

        Result = Regex.IsMatch(Str, StringHolder.GetString(14770))
        Return Result
    End Function
    '=============================================================================================================
    Public Function IsTolkoNumber(Str As String) As Boolean
        On Error Resume Next
        If Str Is Nothing Then
            Return False
        End If

        If Str = StringHolder.GetString(14771) Then
            Return False
        End If

        Dim Result As Boolean = False
        ' Match(...).Success is equivalent to IsMatch; whether the whole string must be numeric
        ' depends only on pattern 14772.
        Result = Regex.Match(Str, StringHolder.GetString(14772)).Success
        Return Result
    End Function


    'Снимает форматирование MTEXT
    Public Function UnformatMtext(ByVal TextString As String) As String

        If TextString = StringHolder.GetString(14773) Then Return TextString

        ' Only text containing one of three held markers or vbLfChr10 goes through the regex pass;
        ' anything else is returned as is.
        If TextString.Contains(StringHolder.GetString(14774)) Or TextString.Contains(StringHolder.GetString(14775)) Or TextString.Contains(StringHolder.GetString(14776)) Or TextString.Contains(ModulAPIPublic.vbLfChr10) Then
            Return RegExUnformatText(TextString)
        Else
            Return TextString
        End If

    End Function
    ''' <summary>
    ''' Rewrites MTEXT codes in a fixed order of literal and regex replacements; each step works on
    ''' the previous step's output.
    ''' </summary>
    Private Function RegExUnformatText(ByVal PoiskTextString As String) As String
        On Error Resume Next
        Dim NewStr As String = PoiskTextString
        NewStr = NewStr.Replace(ModulAPIPublic.vbCrLfChr, StringHolder.GetString(14777))
        NewStr = NewStr.Replace(ModulAPIPublic.vbLfChr10, StringHolder.GetString(14778))
        NewStr = NewStr.Replace(StringHolder.GetString(14779), StringHolder.GetString(14780))

        NewStr = NewStr.Replace(StringHolder.GetString(14781), StringHolder.GetString(14782))
        ' Occurrences of 14783 are swapped to 14784 here and swapped back on the last replacement,
        ' so the regex steps in between never see them.
        NewStr = NewStr.Replace(StringHolder.GetString(14783), StringHolder.GetString(14784))

        ' RegExUnReplace takes the replacement first, the pattern second and the input third; here
        ' matches of two patterns become vbCrLfChr.
        NewStr = RegExUnReplace(ModulAPIPublic.vbCrLfChr, StringHolder.GetString(14785), NewStr)
        NewStr = RegExUnReplace(ModulAPIPublic.vbCrLfChr, StringHolder.GetString(14786), NewStr)
        NewStr = RegExUnReplace(StringHolder.GetString(14787), StringHolder.GetString(14788), NewStr)


        NewStr = RegExUnReplace(StringHolder.GetString(14789), StringHolder.GetString(14790), NewStr)

        NewStr = RegExUnReplace(StringHolder.GetString(14791), StringHolder.GetString(14792), NewStr)
        NewStr = RegExUnReplace(StringHolder.GetString(14793), StringHolder.GetString(14794), NewStr)
        NewStr = RegExUnReplace(StringHolder.GetString(14795), StringHolder.GetString(14796), NewStr)


        NewStr = NewStr.Replace(StringHolder.GetString(14797), StringHolder.GetString(14798))
        NewStr = NewStr.Replace(StringHolder.GetString(14799), StringHolder.GetString(14800))
        NewStr = NewStr.Replace(StringHolder.GetString(14784), StringHolder.GetString(14783))
        Return NewStr
    End Function
    ''' <summary>
    ''' RegOptions is private to this module and never assigned in it, so it stays
    ''' RegexOptions.None. A new Regex is built on each call; if the pattern fails to compile, the
    ''' function returns Nothing.
    ''' </summary>
    Private Function RegExUnReplace(ByVal Newstr As String, ByVal Pat As String, ByVal SString As String) As String
        On Error Resume Next
        Dim UnReplace As New Regex(Pat, RegOptions)
        RegExUnReplace = UnReplace.Replace(SString, Newstr)
    End Function
    '-----------------------------------------------------------------------
    Public Function ZamenitCpecSimvolWindows(ByVal Stroka As String) As String
        On Error Resume Next
        Dim NewStroka As String = Stroka
        Dim Ishod() As String = {StringHolder.GetString(14801), StringHolder.GetString(14802), StringHolder.GetString(14803), StringHolder.GetString(14804), StringHolder.GetString(14805), StringHolder.GetString(14806), StringHolder.GetString(14807), StringHolder.GetString(14808), StringHolder.GetString(14809)}
        Dim ZamenaNa As String = StringHolder.GetString(14810)

        ' The options are checked in order, each later one overriding the earlier, so if several
        ' are ticked Option_UdalitCpecSimvol wins; with none ticked the held 14810 is used.
        If FOknoNastrObshii.Option_ZamenaCpecSimvolNaSlech.Checked = True Then ZamenaNa = StringHolder.GetString(14811)
        If FOknoNastrObshii.Option_ZamenaCpecSimvolNaProbel.Checked = True Then ZamenaNa = StringHolder.GetString(14812)
        If FOknoNastrObshii.Option_UdalitCpecSimvol.Checked = True Then ZamenaNa = StringHolder.GetString(14813)

        ' Replacements run in array order, so a replacement text that contains a later entry would
        ' be replaced again.
        For i As Integer = 0 To Ishod.Length - 1
            NewStroka = NewStroka.Replace(Ishod(i), ZamenaNa)
        Next
        Return NewStroka
    End Function
    ''' <summary>
    ''' Same scheme as ZamenitCpecSimvolWindows, with its own nine held strings and its own default
    ''' replacement.
    ''' </summary>
    Public Function ZamenitCpecSimvolCAD(ByVal Stroka As String) As String
        On Error Resume Next
        Dim NewStroka As String = Stroka
        Dim Ishod() As String = {StringHolder.GetString(14814), StringHolder.GetString(14815), StringHolder.GetString(14816), StringHolder.GetString(14817), StringHolder.GetString(14818), StringHolder.GetString(14819), StringHolder.GetString(14820), StringHolder.GetString(14821), StringHolder.GetString(14822)}
        Dim ZamenaNa As String = StringHolder.GetString(14823)

        If FOknoNastrObshii.Option_ZamenaCpecSimvolNaSlech.Checked = True Then ZamenaNa = StringHolder.GetString(14824)
        If FOknoNastrObshii.Option_ZamenaCpecSimvolNaProbel.Checked = True Then ZamenaNa = StringHolder.GetString(14825)
        If FOknoNastrObshii.Option_UdalitCpecSimvol.Checked = True Then ZamenaNa = StringHolder.GetString(14826)

        For i As Integer = 0 To Ishod.Length - 1
            NewStroka = NewStroka.Replace(Ishod(i), ZamenaNa)
        Next
        Return NewStroka
    End Function

    'Postficsac vida kak v v6.2
    Public Sub SubActivationProgram(ByVal Frm As Form)
        ' Brings Frm to the front by making it TopMost briefly, activating it, then clearing
        ' TopMost so it does not stay above other windows.
        On Error Resume Next

        SubPoverhVsehProgram(Frm, True)
        Application.DoEvents()
        Frm.Activate()
        If Frm.Enabled = True Then
            ' AppActivate locates the window by its title text and is skipped for a disabled form.
            AppActivate(Frm.Text)
        End If
        Application.DoEvents()
        SubPoverhVsehProgram(Frm, False)
        Application.DoEvents()
        ' Clears any error left by the skipped steps, such as AppActivate not finding the title,
        ' so callers that inspect Err don't see it.
        Err.Clear()
    End Sub
    'Сделать программу поверх всех окон или нет
    Public Sub SubPoverhVsehProgram(ByVal Frm As Form, ByVal OnOff As Boolean)
        On Error Resume Next
        Frm.TopMost = OnOff
        Application.DoEvents()
    End Sub

    'Устанавливает сглаживание для обьектов в любых режимах, но создает небольшие тормоза при проверки выделенности
    Public Sub SetDoubleBuffering(Ctrl As Control)
        ' Uses reflection to set a non-public instance property, named by the held string 14827,
        ' to True on every child depth-first. Ctrl itself is not set, only its Controls tree.
        On Error Resume Next
        For i As Integer = 0 To Ctrl.Controls.Count - 1
            GetType(Control).InvokeMember(StringHolder.GetString(14827), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.SetProperty, Nothing, Ctrl.Controls(i), New Object() {True})
            SetDoubleBuffering(Ctrl.Controls(i))
        Next
    End Sub
    '#######################################################################################################

    Public Function GetGalochkaPrint() As Boolean
        On Error Resume Next
        ' The first row whose StolbecPechatIliNet cell is True returns True.
        For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            If FAOknoPrint.Print1Tablica(StolbecPechatIliNet, i).Value = True Then
                Return True
            End If
        Next

        ' An empty grid or one with no ticked row returns False; the message is skipped when
        ' StartAutoPrint is set, so automatic runs stay silent.
        If StartAutoPrint = False Then TopMostMessageBox.Show(FAOknoPrint.TXT_NotOtmechenihFormatov.Text & FOknoStolbci.Check_StolbecPechatIliNet.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    Public Function GetCheckSaveDoc() As Boolean
        On Error Resume Next
        Dim Proverka As Boolean = False
        For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1

            ' Any row whose StolbecDrawingSave cell equals the held 14828 sets Proverka and stops
            ' the scan.
            If FAOknoPrint.Print1Tablica(StolbecDrawingSave, i).Value = StringHolder.GetString(14828) Then
                Proverka = True
                Exit For
            End If


        Next

        ' When AppCADMarka equals the held 14829, the scan result is ignored and True is returned;
        ' for any other value, a found row shows an error and returns False.
        Select Case AppCADMarka
            Case StringHolder.GetString(14829)
            Case Else
                If Proverka = True Then
                    TopMostMessageBox.Show(FAOknoPrint.TXT_ErrorFileNotSave.Text, ModulAPIPublic.NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
        End Select

        Return True
    End Function

End Module
