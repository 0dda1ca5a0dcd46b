''' <summary>
''' Prints the ticked rows of the print table on each row's own printer through the active layout of
''' the CAD host. SubStartPrint checks the host and the ticks, gets the row indices from
''' FunctionOtmechennieStroki, and repeats the whole list once per set. For each row it calls
''' FunctionPlotStroka, which activates the row's drawing and tab and copies the row's cells into
''' the layout's plot settings: device, sheet, style, window, rotation, scale and offset. It then
''' plots either to the device or to a file. FunctionKolichestvo turns typed counts into integers of
''' at least 1. FunctionCanonicalMediaName maps a shown sheet name to the device's canonical name.
''' The PrervatPrint flag is reset before the loop and checked once per row, which is how a run is
''' cancelled.
''' </summary>
Module FAOknoPrintModulPrint

    'ПЕЧАТЬ ОТМЕЧЕННЫХ СТРОК ТАБЛИЦЫ ПЕЧАТИ: КОМПЛЕКТОВ (Text_PrintCopy) x ЭКЗЕМПЛЯРОВ СТРОКИ (StolbecKolichestvo)
    Public Sub SubStartPrint()
        On Error Resume Next

        If StartCAD() = False Then Exit Sub
        If GetGalochkaPrint() = False Then Exit Sub

        ' Reset before the loop so that a cancel left over from an earlier run does not stop this
        ' one at its first row.
        PrervatPrint = False
        SetVariableFONPRINT()

        Dim Stroki As List(Of Integer) = FunctionOtmechennieStroki()
        Dim Komplekti As Integer = FunctionKolichestvo(FAOknoPrint.Text_PrintCopy.Text)
        ' Vsego is the total count shown in the progress display: 3 ticked rows times 2 sets gives
        ' 6, and Nomer then runs from 0 to 5.
        Dim Vsego As Integer = Stroki.Count * Komplekti
        Dim Nomer As Integer = 0
        Dim Otpravleno As Integer = 0

        ' Sets form the outer loop, so a full set comes out before the next one starts: rows
        ' 1,2,3,1,2,3 rather than 1,1,2,2,3,3.
        For Komplekt As Integer = 1 To Komplekti
            For Each Stroka As Integer In Stroki
                ' Cancelling leaves the whole sub at once, so the progress end, the log and the
                ' completion message below are not reached.
                If PrervatPrintProverka() = True Then Exit Sub
                With FAOknoPrint.Print1Tablica
                    FZagruzka.StartPrintProcess(FAOknoPrint.TXT_PrintFormatov.Text, Vsego, Nomer, CStr(.Item(StolbecNameDoc, Stroka).Value), CStr(.Item(StolbecNameVkladka, Stroka).Value), CStr(.Item(StolbecFormatLista, Stroka).Value))
                    Dim Kopii As Integer = FunctionKolichestvo(CStr(.Item(StolbecKolichestvo, Stroka).Value))
                    ' Otpravleno counts copies, not rows. A row with 3 copies that plots adds 3,
                    ' and a row whose plot fails adds nothing. The empty PutFile sends the plot to
                    ' the device.
                    If FunctionPlotStroka(Stroka, CStr(.Item(StolbecPrinter, Stroka).Value), CStr(.Item(StolbecPechatNaListe, Stroka).Value), Kopii, "") Then Otpravleno = Otpravleno + Kopii
                End With
                ' Nomer advances even when a plot fails, so the progress counts rows attempted.
                Nomer = Nomer + 1
            Next
        Next

        FZagruzka.SubEndProcess()
        SubSohranitLogPrint(Otpravleno)
        ' In auto-print mode no message box is shown, so the run needs no user click.
        If StartAutoPrint = False Then TopMostMessageBox.Show(FAOknoPrint.TXT_PrintComplete.Text & Environment.NewLine & Environment.NewLine & FAOknoPrint.TXT_VsegoFormatov.Text & " " & Otpravleno, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        SubActivationProgram(FAOknoPrint)
    End Sub

    'НОМЕРА ОТМЕЧЕННЫХ СТРОК В ПОРЯДКЕ ТАБЛИЦЫ
    Public Function FunctionOtmechennieStroki() As List(Of Integer)
        On Error Resume Next
        Dim Stroki As New List(Of Integer)
        For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            ' Rows are collected in table order, which fixes the print order. A cell whose value
            ' converts to False is not printed.
            If CBool(FAOknoPrint.Print1Tablica.Item(StolbecPechatIliNet, i).Value) = True Then Stroki.Add(i)
        Next
        Return Stroki
    End Function

    'ЧИСЛО ЭКЗЕМПЛЯРОВ (НЕ МЕНЬШЕ 1)
    Public Function FunctionKolichestvo(ByVal Tekst As String) As Integer
        On Error Resume Next
        ' Val reads only the leading number. "3 pcs" gives 3, "2.7" gives 3 after CInt, and "" or
        ' text gives 0.
        Dim Kolichestvo As Integer = CInt(Val(Tekst))
        ' Zero, negative or unreadable counts become 1, so a ticked row is never skipped for a bad
        ' count.
        If Kolichestvo < 1 Then Kolichestvo = 1
        Return Kolichestvo
    End Function

    'ВЫВОД СТРОКИ ТАБЛИЦЫ: ОКНО РАМКИ (+ ПРИРОСТ), ЛИСТ, ПОВОРОТ, СТИЛЬ, МАСШТАБ, СМЕЩЕНИЕ; PutFile = "" - НА УСТРОЙСТВО, ИНАЧЕ В ФАЙЛ
    Public Function FunctionPlotStroka(ByVal Stroka As Integer, ByVal NamePrinter As String, ByVal NameList As String, ByVal Kopii As Integer, ByVal PutFile As String) As Boolean
        On Error Resume Next

        Dim Layout As Object

        With FAOknoPrint.Print1Tablica

            ' The document and tab must be active first, because every setting below goes through
            ' ThisDrawing.ActiveLayout.
            DocActivate(CStr(.Item(StolbecDrawingFullPut, Stroka).Value))
            LayoutActivate(CStr(.Item(StolbecNameVkladka, Stroka).Value))
            TARGETSetNul()

            Layout = ThisDrawing.ActiveLayout
            ' Refreshing before and after ConfigName is set means the media names and paper sizes
            ' read below belong to the new device.
            Layout.RefreshPlotDeviceInfo()
            Layout.ConfigName = NamePrinter
            Layout.RefreshPlotDeviceInfo()

            Dim MashtabRamki As Double = CDbl_Text(CStr(.Item(StolbecMashtabRamki, Stroka).Value))
            ' A non-positive frame scale is treated as 1. This keeps the divisions below and the
            ' custom scale away from zero.
            If MashtabRamki <= 0 Then MashtabRamki = 1
            ' The margin is given in sheet units and is converted to drawing units: margin 5 at
            ' frame scale 100 gives 500.
            Dim Prirost As Double = CDbl_Text(CStr(.Item(StolbecPrirostLista, Stroka).Value)) * MashtabRamki
            Dim X1 As Double = CDbl_Text(CStr(.Item(StolbecPrintPointX1, Stroka).Value))
            Dim Y1 As Double = CDbl_Text(CStr(.Item(StolbecPrintPointY1, Stroka).Value))
            Dim X2 As Double = CDbl_Text(CStr(.Item(StolbecPrintPointX2, Stroka).Value))
            Dim Y2 As Double = CDbl_Text(CStr(.Item(StolbecPrintPointY2, Stroka).Value))

            'PDF: ЛИСТ УСТРОЙСТВА ПО РАЗМЕРУ РАМКИ
            If PutFile <> "" Then NameList = FunctionListPoRazmeru(Layout, Math.Abs(X2 - X1) / MashtabRamki, Math.Abs(Y2 - Y1) / MashtabRamki, NameList)
            Layout.CanonicalMediaName = FunctionCanonicalMediaName(Layout, NameList)

            Layout.StyleSheet = CStr(.Item(StolbecStilPechati, Stroka).Value)
            Layout.PlotWithPlotStyles = True

            Dim Tochka1(1) As Double
            Dim Tochka2(1) As Double
            ' Min/Max order the corners, so a frame picked in any direction works, and the margin
            ' then widens it on every side: (0,0)-(420,297) with margin 5 becomes
            ' (-5,-5)-(425,302).
            Tochka1(0) = Math.Min(X1, X2) - Prirost
            Tochka1(1) = Math.Min(Y1, Y2) - Prirost
            Tochka2(0) = Math.Max(X1, X2) + Prirost
            Tochka2(1) = Math.Max(Y1, Y2) + Prirost
            Layout.SetWindowToPlot(Tochka1, Tochka2)
            ' Window plot type is set after the window points, so it uses the window just stored.
            Layout.PlotType = 4 'acWindow

            'ОРИЕНТАЦИЯ РАМКИ НЕ КАК У ЛИСТА - 90, ПЕРЕВОРОТ (ВТОРОЙ ПУНКТ СПИСКА ПЕРЕВОРОТА) - ЕЩЁ 180
            Dim Povorot As Integer = 0
            Dim ShirinaLista As Double = 0
            Dim VisotaLista As Double = 0
            ' The paper size is read after the sheet is set, so the orientation test compares
            ' against the sheet actually chosen.
            Layout.GetPaperSize(ShirinaLista, VisotaLista)
            ' PlotRotation counts quarter turns. A landscape row on a 210×297 sheet gives 1 (90°).
            ' If the second flip item is also chosen, 2 more are added, giving 3 (270°).
            If (CStr(.Item(StolbecOrientaciaLista, Stroka).Value) = "Альбомная") <> (ShirinaLista > VisotaLista) Then Povorot = 1
            If FAOknoPrint.Combo_PerevorotLista.Items.IndexOf(CStr(.Item(StolbecPerevorotLista, Stroka).Value)) = 1 Then Povorot = Povorot + 2
            Layout.PlotRotation = Povorot

            'МАСШТАБ 0 - ВПИСАТЬ В ЛИСТ, ИНАЧЕ 1 ММ ЛИСТА = МАСШТАБ x МАСШТАБ РАМКИ ЕДИНИЦ ЧЕРТЕЖА
            Dim MashtabPechati As Double = CDbl_Text(CStr(.Item(StolbecMashtabPechati, Stroka).Value))
            If MashtabPechati > 0 Then
                Layout.UseStandardScale = False
                ' One sheet unit equals MashtabPechati × MashtabRamki drawing units: print scale 1
                ' with frame scale 100 plots at 1:100.
                Layout.SetCustomScale(1, MashtabPechati * MashtabRamki)
            Else
                Layout.UseStandardScale = True
                Layout.StandardScale = 0 'acScaleToFit
            End If

            'СМЕЩЕНИЕ 0 - ПО ЦЕНТРУ, ИНАЧЕ СМЕЩЕНИЕ НАЧАЛА ПЕЧАТИ ПО X И Y (ММ)
            Dim Smechenie As Double = CDbl_Text(CStr(.Item(StolbecSmecheniePechati, Stroka).Value))
            Dim Nachalo(1) As Double
            Nachalo(0) = Smechenie
            Nachalo(1) = Smechenie
            ' Centering is used only for a zero offset. Any other value shifts the origin by the
            ' same amount on X and Y.
            Layout.CenterPlot = (Smechenie = 0)
            Layout.PlotOrigin = Nachalo

        End With

        ThisDrawing.Plot.NumberOfCopies = Kopii
        ' Earlier setup errors are ignored under On Error Resume Next, so Err is cleared here.
        ' That way only a failure of the plot call itself makes the function return False.
        Err.Clear()
        Dim Otvet As Object = Nothing
        If PutFile = "" Then
            Otvet = ThisDrawing.Plot.PlotToDevice()
        Else
            Otvet = ThisDrawing.Plot.PlotToFile(PutFile)
        End If
        If Err.Number <> 0 Then
            Err.Clear()
            Return False
        End If
        'УСТРОЙСТВО БЕЗ ОТВЕТА - ВЫВОД БЕЗ ОШИБКИ
        If Otvet Is Nothing Then Return True
        Return CBool(Otvet)
    End Function

    'КАНОНИЧЕСКОЕ ИМЯ ЛИСТА ПО ИМЕНИ ИЗ СПИСКА ФОРМАТОВ (КАНОНИЧЕСКОМУ ИЛИ ЛОКАЛЬНОМУ)
    Public Function FunctionCanonicalMediaName(ByVal Layout As Object, ByVal NameList As String) As String
        On Error Resume Next
        ' Each canonical name is compared both as itself and through its locale name, and the
        ' first match wins. If nothing matches, the input name is returned unchanged.
        For Each Canonical In Layout.GetCanonicalMediaNames
            Dim Nashli As Boolean = (CStr(Canonical) = NameList)
            If Nashli = False Then Nashli = (CStr(Layout.GetLocaleMediaName(Canonical)) = NameList)
            If Nashli = True Then Return CStr(Canonical)
        Next
        Return NameList
    End Function

End Module
