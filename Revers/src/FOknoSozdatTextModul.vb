Imports System.IO
Module FOknoSozdatTextModul
    ''' <summary>
    ''' Serves as the starting value of local strings and as the marker that table cells are
    ''' compared with to detect a missing value.
    ''' </summary>
    Public Const sNacalo As String = ""
    'Формы штампов, по которым выбирается положение текста
    Public Const sA4GazetnicaLevoforma As String = "sA4GazetnicaLevoforma"
    Public Const sA4VertikalnoLevoforma As String = "sA4VertikalnoLevoforma"
    Public Const sA3GorizontalnoPravoforma As String = "sA3GorizontalnoPravoforma"
    Public Const sA2GorizontalnoLevoforma As String = "sA2GorizontalnoLevoforma"
    Public Const sA1VertikalnoPravoforma As String = "sA1VertikalnoPravoforma"
    Public Const sA0VertikalnoLevoforma As String = "sA0VertikalnoLevoforma"

    ''' <summary>
    ''' Connects to the CAD application through StartCAD. It stops if that fails, or if the first
    ''' print-table row's document cell equals sNacalo. Otherwise it clears the stop flag and runs
    ''' SubSozdatText. AutoStart True skips the completion message.
    ''' </summary>
    Sub SubStartSozdatText(ByVal AutoStart As Boolean)
        On Error Resume Next
        Dim ThisDrawing As Object = Nothing
        If StartCAD(ThisDrawing) = False Then
            Exit Sub
        End If

        ' Only row 0 is inspected: if its document cell equals sNacalo, the run ends before
        ' anything is created.
        If FAOknoPrint.Print1Tablica.Item(StolbecNameDoc, 0).Value = sNacalo Then
            Exit Sub
        End If
        ' The flag must be reset for each run; otherwise a stop requested earlier would end the
        ' loop below at its first row.
        PrervatVstavitText = False
        SubSozdatText()

        If AutoStart = False Then
            Call TopMostMessageBox.Show(FOknoSozdatText.TXT_SozdatTextComlete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Walks every print-table row and places, for each frame, either an MText label built from the
    ''' row's fields or a block reference. The placement point is offset from the frame's exact
    ''' corners. All form settings are read once before the loop, so changes made on the form during
    ''' the run have no effect.
    ''' </summary>
    Private Sub SubSozdatText()
        On Error Resume Next
        Dim Prostranstvo As Object
        Dim NameDoc As String
        Dim NameVkladka As String = sNacalo

        Dim DrawingFolder As String

        Dim DrawingFullPut As String
        Dim TextSloiPoRamke As Integer = Nothing
        Dim RamkaSloi As String = sNacalo

        Dim ActiveDocLastVkladka As String = sNacalo
        Dim ActiveDocLastFullName As String = sNacalo
        Dim ActiveDocLastLayout As String = sNacalo
        Dim ActiveDocLastLayer As String = sNacalo

        Dim ShtampForma_Port As Integer
        Dim ShtampForma As String
        Dim OtstupSnizu_Ramki As String

        Dim TochnoMaxUgolTochkaX As Double
        Dim TochnoMaxUgolTochkaY As Double
        Dim TochnoMinUgolTochkaX As Double
        Dim TochnoMinUgolTochkaY As Double


        Dim TextMasshtab As Double
        Dim TextUgol As Double
        Dim TextDlinaItog As Double

        Dim TextOt(2) As Double
        Dim TextOtkuda(2) As Double

        Dim TextObjekts As Object
        Dim TextBlockObjekti As Object
        Dim TextBlockDefaults As Object
        Dim TextBlockImia As String
        Dim TextBlockPutVstavka As String

        Dim TextStilImia As String = FOknoSozdatText.Text_StilImia.Text
        Dim TextStilSrift As String = FOknoSozdatText.Text_StilSrift.Text

        Dim TextVisota As Double = CDbl_Text(FOknoSozdatText.Text_TextVisota.Text)
        Dim CoordX As Double = CDbl_Text(FOknoSozdatText.Text_CoordX.Text)
        Dim CoordY As Double = CDbl_Text(FOknoSozdatText.Text_CoordY.Text)
        Dim TextImiaText As String = sNacalo

        Dim Viravnivanie As Integer
        ' Codes 4, 5 and 6 are the middle-left, middle-centre and middle-right MText attachment
        ' points. If no option is checked, the value stays 0.
        If FOknoSozdatText.Option_ViravnivanieTextLeft.Checked = True Then
            Viravnivanie = 4
        End If
        If FOknoSozdatText.Option_ViravnivanieTextCentr.Checked = True Then
            Viravnivanie = 5
        End If
        If FOknoSozdatText.Option_ViravnivanieTextPravo.Checked = True Then
            Viravnivanie = 6
        End If

        ' 0 takes the layer from each row's frame-layer column; 1 uses the single layer name typed
        ' on the form for every row.
        If FOknoSozdatText.Option_SloiPoRamke.Checked = True Then
            TextSloiPoRamke = 0
        End If
        If FOknoSozdatText.Option_SloiPolzovatel.Checked = True Then
            TextSloiPoRamke = 1
        End If

        Dim TextFormatNomer As Integer
        Dim TextLayerName As String = FOknoSozdatText.Text_NameSloi.Text

        Dim TextBlockSozdat As Integer = Nothing
        ' The mode decides how the block definition is obtained when block insertion is chosen; it
        ' is ignored in text mode.
        If FOknoSozdatText.Option_VstavitBlockIzCollection.Checked = True Then
            TextBlockSozdat = 0 'Создание обычного блока со вставкой текста
        End If
        If FOknoSozdatText.Option_VstavitBlockIzFile.Checked = True Then
            TextBlockSozdat = 1 'Вставка рисунка из файла
        End If

        Dim TextBlockName As String = FOknoSozdatText.Text_NameBlock.Text
        Dim TextBlockPut As String = FOknoSozdatText.Text_PutFileVstavitBlock.Text

        Dim TextStrokaNomerov As String = FOknoSozdatText.Text_StrokaNomerov.Text
        Dim TextPolzovatel0 As String = FOknoSozdatText.Text_Polzovatel0.Text
        Dim TextPolzovatel1 As String = FOknoSozdatText.Text_Polzovatel1.Text
        Dim TextPolzovatel2 As String = FOknoSozdatText.Text_Polzovatel2.Text


        ' Selects the zero padding used by the "s" token: 0 keeps the cell text, and 1 to 3 pad to
        ' two, three or four digits.
        If FOknoSozdatText.Option_FormatNomerOrig.Checked = True Then
            TextFormatNomer = 0
        End If
        If FOknoSozdatText.Option_FormatNomer00.Checked = True Then
            TextFormatNomer = 1
        End If
        If FOknoSozdatText.Option_FormatNomer000.Checked = True Then
            TextFormatNomer = 2
        End If
        If FOknoSozdatText.Option_FormatNomer0000.Checked = True Then
            TextFormatNomer = 3
        End If

        Dim TextRazdelitel As String = FOknoSozdatText.Text_Razdelitel.Text

        ' The maximum is the last row index, which matches the values of i assigned inside the
        ' loop, so the bar is full on the last row.
        Dim CountTablica As Integer = (FAOknoPrint.Print1Tablica.RowCount - 1)

        FOknoSozdatText.UserNewProgressBar.Maximum = CountTablica

        Dim CountNomerPoPoradky As Integer = 1
        ' The repeated DoEvents calls let the form process pending input, so anything that sets
        ' PrervatVstavitText during the run is seen at the check below before the next row is
        ' handled.
        For i = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()

            If PrervatVstavitText = True Then
                Exit For
            End If
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            Application.DoEvents()
            FOknoSozdatText.UserNewProgressBar.Value = i

            NameDoc = FAOknoPrint.Print1Tablica.Item(StolbecNameDoc, i).Value
            DrawingFolder = FAOknoPrint.Print1Tablica.Item(StolbecDrawingFolder, i).Value
            NameVkladka = FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, i).Value
            DrawingFullPut = FAOknoPrint.Print1Tablica.Item(StolbecDrawingFullPut, i).Value
            If TextSloiPoRamke = 0 Then
                RamkaSloi = FAOknoPrint.Print1Tablica.Item(StolbecRamkaSloi, i).Value
            Else
                RamkaSloi = TextLayerName
            End If

            ShtampForma = FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value
            If ShtampForma = sA4GazetnicaLevoforma Then
                ShtampForma_Port = 0
            End If
            If ShtampForma = sA4VertikalnoLevoforma Then
                ShtampForma_Port = 1
            End If
            If ShtampForma = sA3GorizontalnoPravoforma Then
                ShtampForma_Port = 1
            End If

            If ShtampForma = sA2GorizontalnoLevoforma Then
                ShtampForma_Port = 2
            End If

            If ShtampForma = sA1VertikalnoPravoforma Then
                ShtampForma_Port = 1
            End If
            If ShtampForma = sA0VertikalnoLevoforma Then
                ShtampForma_Port = 2
            End If

            OtstupSnizu_Ramki = FAOknoPrint.Print1Tablica.Item(StolbecOtstupSnizuRamki, i).Value

            TochnoMaxUgolTochkaX = CDbl_Text(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaX, i).Value)
            TochnoMaxUgolTochkaY = CDbl_Text(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaY, i).Value)
            TochnoMinUgolTochkaX = CDbl_Text(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaX, i).Value)
            TochnoMinUgolTochkaY = CDbl_Text(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaY, i).Value)
            Application.DoEvents()
            Application.DoEvents()

            ' The names cached from the previous row let consecutive rows with the same document,
            ' folder and layout skip DocActivate and LayoutActivate. The caches start as sNacalo.
            If ActiveDocLastVkladka = NameDoc And ActiveDocLastFullName = DrawingFolder And ActiveDocLastLayout = NameVkladka Then
            Else
                DocActivate(DrawingFullPut)
                LayoutActivate(NameVkladka)
            End If
            ' LayerAdd runs only when the document, folder or layer differs from the previous row,
            ' so consecutive rows on the same layer in the same drawing reuse it.
            If ActiveDocLastVkladka = NameDoc And ActiveDocLastFullName = DrawingFolder And ActiveDocLastLayer = RamkaSloi Then
            Else
                LayerAdd(RamkaSloi, True, False, False, "", "", True, True)
            End If
            ActiveDocLastVkladka = NameDoc
            ActiveDocLastFullName = DrawingFolder
            ActiveDocLastLayout = NameVkladka
            ActiveDocLastLayer = RamkaSloi
            ' The style is added and activated and the label is built only in text mode; in block
            ' mode TextImiaText keeps its earlier value.
            If FOknoSozdatText.Check_VstavitBlock.Checked = False Then
                TextStylesAdd(TextStilImia, TextStilSrift, False, False, 5, 1, 0)
                TextStylesActivate(TextStilImia)
                ' Row index i selects the table row for the tokens and the running counter
                ' supplies "k". Transliteration is off (0) and special characters are kept
                ' (False).
                TextImiaText = FunctionUznatNameIzNomerov(TextStrokaNomerov, i, TextPolzovatel0, TextPolzovatel1, TextPolzovatel2, CountNomerPoPoradky, TextFormatNomer, 0, False, TextRazdelitel)
            End If

            ' MText width is the character count × the height rounded by CInt × the global frame
            ' scale. For example, 12 characters at height 3 and scale 1 give 36.
            TextDlinaItog = TextImiaText.Length * CInt(TextVisota) * MashtabRamkiMashtabirovanii


            ' The anchor is measured leftwards from the frame's right edge and upwards from its
            ' bottom edge, with the form offsets multiplied by the frame scale. For example, max X
            ' 420, min Y 0, CoordX 10, CoordY 5 and scale 1 give (410, 5).
            TextOt(0) = TochnoMaxUgolTochkaX - CoordX * MashtabRamkiMashtabirovanii
            TextOt(1) = TochnoMinUgolTochkaY + CoordY * MashtabRamkiMashtabirovanii
            TextOt(2) = 0

            ' In the AutoCAD object model ActiveSpace 0 is paper space and 1 is model space, so
            ' objects go into whichever space is current after the layout activation above.
            If ThisDrawing.ActiveSpace = 0 Then
                Prostranstvo = ThisDrawing.PaperSpace
            Else
                Prostranstvo = ThisDrawing.ModelSpace
            End If

            If FOknoSozdatText.Check_VstavitBlock.Checked = False Then
                ' The MText is created at TextOt with the width computed above. Height, alignment,
                ' insertion point and style are then applied to the new object, and the style has
                ' already been added for this row.
                TextObjekts = Prostranstvo.AddMText(TextOt, TextDlinaItog, TextImiaText)

                TextObjekts.Height = TextVisota
                TextObjekts.AttachmentPoint = Viravnivanie
                TextObjekts.InsertionPoint = TextOt
                TextObjekts.AttachmentPoint = Viravnivanie
                TextObjekts.StyleName = TextStilImia
            Else
                ' Mode 0 expects a block named TextBlockName to exist already; mode 1 first brings
                ' a definition in from the file path.
                If TextBlockSozdat = 0 Then
                Else

                    TextOtkuda(0) = 0
                    TextOtkuda(1) = 0
                    TextOtkuda(2) = 0

                    TextMasshtab = 1.0#
                    TextUgol = 0

                    TextBlockPutVstavka = TextBlockPut
                    TextBlockPutVstavka = TextBlockPutVstavka.Replace("⾎", "䬄")

                    ' Inserting by file path adds that file's block definition to the drawing. The
                    ' reference placed at the origin is deleted at once, so only the definition
                    ' remains for the named insertion below.
                    TextBlockDefaults = Prostranstvo.InsertBlock(TextOtkuda, TextBlockPutVstavka, TextMasshtab, TextMasshtab, TextMasshtab, TextUgol)
                    TextBlockDefaults.Delete()
                    TextBlockDefaults = Nothing
                End If

                TextBlockImia = TextBlockName
                TextMasshtab = 1.0#
                TextUgol = 0

                ' The block reference goes to TextOt at unit scale with no rotation; its name
                ' comes from the form's block-name field, not from the file path.
                TextBlockObjekti = Prostranstvo.InsertBlock(TextOt, TextBlockImia, TextMasshtab, TextMasshtab, TextMasshtab, TextUgol)
            End If


            ' The counter advances for every row that reaches this point, in text and block modes
            ' alike, so "k" and the "Лист" fallback follow row order starting at 1.
            CountNomerPoPoradky = CountNomerPoPoradky + 1

        Next

        ' The bar is reset after the loop, whether the loop finished or was stopped by the flag.
        FOknoSozdatText.UserNewProgressBar.Value = 0
        TextObjekts = Nothing
        TextBlockObjekti = Nothing

    End Sub

    ''' <summary>
    ''' Builds a label from a token list. StrokaNomerov holds one token per line, and each
    ''' recognised token appends Razdelitel plus a value taken from row StrokaTablica of the print
    ''' table, from a user text or from the counter. Unrecognised tokens add nothing. Translit 1 or
    ''' 2 selects a transliteration, and CpecSimvolUdalit applies ZamenitCpecSimvolWindows.
    ''' </summary>
    Private Function FunctionUznatNameIzNomerov(ByVal StrokaNomerov As String, ByVal StrokaTablica As Integer, ByVal TextPolzovatel0 As String, ByVal TextPolzovatel1 As String, ByVal TextPolzovatel2 As String, ByVal NomerPoPoradku As Integer, ByVal NomerFormat As Integer, ByVal Translit As Integer, ByVal CpecSimvolUdalit As Boolean, Optional ByRef Razdelitel As String = "-") As String
        On Error Resume Next
        Dim RezaltNameFunc As String = sNacalo
        Dim AppPrint1Tablica As DataGridView
        AppPrint1Tablica = FAOknoPrint.Print1Tablica
        ' Both CRLF and bare LF line endings separate tokens; blank lines become empty tokens that
        ' match no branch.
        Dim MassivSimvolov As String() = StrokaNomerov.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        If Not (MassivSimvolov.Length - 1 < 0) Then
            For NomerSimvola = 0 To MassivSimvolov.Length - 1
                Dim Simvol As String = MassivSimvolov(NomerSimvola)

                ' "*" maps to the first attribute column and the digits 1 to 8 map to attribute
                ' columns 2 to 9.
                If Simvol = "*" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut1, StrokaTablica).Value
                End If
                If Simvol = "1" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut2, StrokaTablica).Value
                End If
                If Simvol = "2" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut3, StrokaTablica).Value
                End If
                If Simvol = "3" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut4, StrokaTablica).Value
                End If
                If Simvol = "4" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut5, StrokaTablica).Value
                End If
                If Simvol = "5" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut6, StrokaTablica).Value
                End If
                If Simvol = "6" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut7, StrokaTablica).Value
                End If
                If Simvol = "7" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut8, StrokaTablica).Value
                End If
                If Simvol = "8" Then
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecAtribut9, StrokaTablica).Value
                End If
                If Simvol = "a" Then 'Имя файла
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & Path.GetFileNameWithoutExtension(AppPrint1Tablica.Item(StolbecNameDoc, StrokaTablica).Value)
                End If
                If Simvol = "b" Then 'имя вкладки
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecNameVkladka, StrokaTablica).Value
                End If
                If Simvol = "c" Then 'формат листа
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecFormatLista, StrokaTablica).Value
                End If
                If Simvol = "d" Then 'печатать на листе
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecPechatNaListe, StrokaTablica).Value
                End If
                If Simvol = "e" Then 'стиль печати
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecStilPechati, StrokaTablica).Value
                End If

                If Simvol = "k" Then 'номер по порядку
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & NomerPoPoradku
                End If
                If Simvol = "l" Then 'пользователь 0
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & TextPolzovatel0
                End If
                If Simvol = "m" Then 'пользователь 1
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & TextPolzovatel1
                End If
                If Simvol = "n" Then 'пользователь 2
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & TextPolzovatel2
                End If
                ' For "s", a sheet-number cell equal to sNacalo is replaced by "Лист" plus the
                ' counter, so counter 3 gives "Лист3"; otherwise NomerFormat decides the output.
                If Simvol = "s" Then 'номер листа
                    If AppPrint1Tablica.Item(StolbecNomerLista, StrokaTablica).Value = sNacalo Then
                        RezaltNameFunc = RezaltNameFunc & Razdelitel & "Лист" & NomerPoPoradku
                    Else

                        ' Format 0 copies the cell unchanged. Formats 1 to 3 parse it with
                        ' CDbl_Text and pad it, so a cell of 5 gives "05", "005" or "0005".
                        If NomerFormat = 0 Then
                            RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecNomerLista, StrokaTablica).Value
                        End If
                        If NomerFormat = 1 Then
                            RezaltNameFunc = RezaltNameFunc & Razdelitel & String.Format("{0:00}", CDbl_Text(AppPrint1Tablica.Item(StolbecNomerLista, StrokaTablica).Value))
                        End If
                        If NomerFormat = 2 Then
                            RezaltNameFunc = RezaltNameFunc & Razdelitel & String.Format("{0:000}", CDbl_Text(AppPrint1Tablica.Item(StolbecNomerLista, StrokaTablica).Value))
                        End If
                        If NomerFormat = 3 Then
                            RezaltNameFunc = RezaltNameFunc & Razdelitel & String.Format("{0:0000}", CDbl_Text(AppPrint1Tablica.Item(StolbecNomerLista, StrokaTablica).Value))
                        End If

                    End If

                End If


                If Simvol = "t" Then 'Наименование
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecNaimenovanie, StrokaTablica).Value
                End If
                If Simvol = "u" Then 'Шифр
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecShifr, StrokaTablica).Value
                End If
                If Simvol = "v" Then 'Номер листа
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecNomerStranici, StrokaTablica).Value
                End If
                If Simvol = "w" Then 'Всего листов
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecVsegoListov, StrokaTablica).Value
                End If
                If Simvol = "x" Then 'Редакция
                    RezaltNameFunc = RezaltNameFunc & Razdelitel & AppPrint1Tablica.Item(StolbecRevizia, StrokaTablica).Value
                End If

                ' After the first token the leading separator is stripped: tokens a and s with "-"
                ' give "-Plan", which becomes "Plan", then "Plan-05". TrimStart uses only the
                ' first character of Razdelitel and also strips that character from the start of
                ' the value itself.
                If Razdelitel <> sNacalo Then
                    If NomerSimvola = 0 Then
                        RezaltNameFunc = RezaltNameFunc.TrimStart(CChar(Razdelitel))
                    End If
                End If
            Next
        Else
            RezaltNameFunc = NomerPoPoradku
        End If

        ' Every vbCrLfChr in the assembled text becomes an underscore before transliteration and
        ' special-character replacement.
        RezaltNameFunc = RezaltNameFunc.Replace(vbCrLfChr, "_")
        ' Translit 1 applies FunctionTranslitGOST52535. Translit 2 applies FunctionTranslitZakaz1
        ' followed by a fixed token substitution. The call in SubSozdatText passes 0, so neither
        ' runs there.
        If Translit = 1 Then
            RezaltNameFunc = FunctionTranslitGOST52535(RezaltNameFunc)
        End If
        If Translit = 2 Then
            RezaltNameFunc = FunctionTranslitZakaz1(RezaltNameFunc)
        End If
        If Translit = 2 Then
            RezaltNameFunc = RezaltNameFunc.Replace("$0265$", "$017F$")
        End If
        ' Runs only when requested; SubSozdatText passes False.
        If CpecSimvolUdalit = True Then
            RezaltNameFunc = ZamenitCpecSimvolWindows(RezaltNameFunc)
        End If

        Return RezaltNameFunc
    End Function

End Module
