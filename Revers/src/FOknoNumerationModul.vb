''' <summary>
''' Renumbers sheet numbers, sheet totals and page numbers in the frame stamps listed in
''' FAOknoPrint.Print1Tablica, and can erase them again. UpdateTablNomera first has
''' SubZapolnitTablicuNomerov lay out group numbering in FOknoNumeration.Tablica, then stores for
''' each sheet the new texts, the chosen style and height, the entity IDs and a marker of how the
''' old value was made; StartNumeration later reads only that table and applies it through
''' SubIzmenitNomerLista, SubIzmenitVsegoListov and SubIzmenitNomerStranici, so the table has to be
''' built first. StariiIzmenitNomera computes the same values in one pass and either only records
''' them or edits the drawing at once, and SubUdalitNumeration works from Print1Tablica alone to
''' delete numbers. The edit helpers copy what they write back into Print1Tablica, so the next pass
''' treats the new text as the old one. All loops share the PrervatNumeration cancel flag, checked
''' once per row, and the NumerColumn column positions.
''' </summary>
Module FOknoNumerationModul
    ''' <summary>
    ''' Cancel flag for every loop in this module. Each run sets it to False before its loop, and
    ''' PrervatNumerationProverka reads it right after pumping window messages, so a handler that
    ''' sets it during a run is noticed at the start of the next row.
    ''' </summary>
    Public PrervatNumeration As Boolean

    'Чем создан старый номер (текст, атрибут, СПДС) и значение "всего листов" по документу
    Public Const ZnacZnachStariiNomerSozdanSpomoshiu As String = "ZnacZnachStariiNomerSozdanSpomoshiu"
    ''' <summary>
    ''' The markers are stored in the SozdanSpomoshiu columns of Tablica and compared in the edit
    ''' helpers and in SubUdalitNumeration: the plain marker edits a text found by its ID, the
    ''' Atribut marker edits an attribute found by block ID and attribute name, and the SPDS marker
    ''' goes through the FOknoNumerationSPDSCSOFT routines with the frame's minimum point. An empty
    ''' marker matches none of them, so that number is left untouched.
    ''' </summary>
    Public Const ZnacZnachStariiNomerSozdanSpomoshiuAtribut As String = "ZnacZnachStariiNomerSozdanSpomoshiuAtribut"
    Public Const ZnacZnachStariiNomerSozdanSpomoshiuSPDS As String = "ZnacZnachStariiNomerSozdanSpomoshiuSPDS"
    ''' <summary>
    ''' Compared with the value in column NumerColumnVsegoVtorihListov. When they match, the total
    ''' written is the document count KolvoListovVRamke, and in SubIzmenitVsegoListov an empty total
    ''' then removes the old one; otherwise the size of the sheet's own group is written.
    ''' </summary>
    Public Const ZnacZnachStranicaVsego As String = "ZnacZnachStranicaVsego"
    ''' <summary>
    ''' Joins a group number and the position inside that group in SubZapolnitTablicuNomerov, so
    ''' group 2, sheet 3 becomes "2.3".
    ''' </summary>
    Public Const ZnakLichistii As String = "."
    'Формы штампов (столбец StolbecShtampForma, как их пишет поиск)
    Public Const ShtampFormaTitul As String = "Титул"
    ''' <summary>
    ''' Each form maps to the code kept in PervaiaVtoraiaList and PervyiList: Титул gives 0, Форма
    ''' 3, Форма 5 and ShtampFormaSPDShtamp give 1, a first sheet that starts a new group, and Форма
    ''' 6 and ShtampFormaSPDShtampDopList give 2, a continuation sheet inside the current group.
    ''' </summary>
    Public Const ShtampFormaPerviiList As String = "Форма 3"
    Public Const ShtampFormaSymovoPole3 As String = "Форма 5"
    Public Const ShtampFormaDopList As String = "Форма 6"
    ''' <summary>
    ''' The two SPDS stamp forms are compared by these exact texts; the plain one counts as a first
    ''' sheet and the DopList one as a continuation sheet in every mapping below.
    ''' </summary>
    Public Const ShtampFormaSPDShtamp As String = "ShtampFormaSPDShtamp"
    Public Const ShtampFormaSPDShtampDopList As String = "ShtampFormaSPDShtampDopList"
    'Стиль и высота нового номера, если в штампе нет текста, с которого их взять
    Public Const StilNomerovIzmenit As String = "StilNomerovIzmenit"
    Public Const VisotaNomerovIzmenit As String = "VisotaNomerovIzmenit"

    ''' <summary>
    ''' Column positions inside FOknoNumeration.Tablica, used with Item(column, row) and
    ''' Columns.Item, so they have to match the grid's column order. Columns 0 to 5 are the old and
    ''' new pairs for sheet number, page number and total, shown or hidden by
    ''' SubZapolnitTablicuNomerov according to the three Izmenit check boxes.
    ''' </summary>
    Public NumerColumnStarNomerList As Integer = 0
    Public NumerColumnNewNomerList As Integer = 1
    Public NumerColumnStarNomerStranica As Integer = 2
    Public NumerColumnNewNomerStranica As Integer = 3
    Public NumerColumnStarNomerVsegoList As Integer = 4
    Public NumerColumnNewNomerVsegoList As Integer = 5
    ''' <summary>
    ''' Columns 6 to 12 are filled by SubZapolnitTablicuNomerov before any other column: source row
    ''' index, first or continuation code, running count, group number, position in the group,
    ''' dotted group number and group size.
    ''' </summary>
    Public NumerColumnPoPoriadku As Integer = 6
    Public NumerColumnPerviiList As Integer = 7
    Public NumerColumnNomerListaPoPoriadku As Integer = 8
    Public NumerColumnNomerBolshoiShtamp As Integer = 9
    Public NumerColumnNomerListaMalenkiiShtamp As Integer = 10
    Public NumerColumnNEWNomerBolshoiShtamp As Integer = 11
    Public NumerColumnVsegoVtorihListov As Integer = 12
    ''' <summary>
    ''' Holds the Print1Tablica row index the Tablica row was built from; StartNumeration passes it
    ''' to the edit helpers so their write-back lands on that source row.
    ''' </summary>
    Public NumerColumnStrokaTabliciPrint1Tablica As Integer = 13
    ''' <summary>
    ''' Columns 14 to 19 keep where the sheet lives and how its frame looks (document, layout, file
    ''' path, frame layer, stamp form, frame scale), so StartNumeration can reopen the sheet without
    ''' reading Print1Tablica.
    ''' </summary>
    Public NumerColumnNameDoc As Integer = 14
    Public NumerColumnNameVkladka As Integer = 15
    Public NumerColumnDrawingFullPut As Integer = 16
    Public NumerColumnRamkaSloi As Integer = 17
    Public NumerColumnNameShtampForma As Integer = 18
    Public NumerColumnMashtabActivRamki As Integer = 19
    ''' <summary>
    ''' Columns 20 to 27 describe the sheet number: a True flag once a new value was prepared,
    ''' whether an old entity exists, the marker of how it was made, its text ID, block ID and
    ''' attribute name, and the style and height chosen for it.
    ''' </summary>
    Public NumerColumnStartNomerLista As Integer = 20
    Public NumerColumnNomerStariiListaSushestvuet As Integer = 21
    Public NumerColumnStariiNomerSozdanSpomoshiu As Integer = 22
    Public NumerColumnIDtextaNomerLista As Integer = 23
    Public NumerColumnIDblokaNomerLista As Integer = 24
    Public NumerColumnNameAtributaNomerLista As Integer = 25
    Public NumerColumnStilNomerLista As Integer = 26
    Public NumerColumnVisotaNomerLista As Integer = 27
    ''' <summary>
    ''' Columns 28 to 35 repeat the sheet-number layout for the total, and columns 38 to 45 repeat
    ''' it again for the page number.
    ''' </summary>
    Public NumerColumnStartVsegoListov As Integer = 28
    Public NumerColumnNomerStariiVsegoListovSushestvuet As Integer = 29
    Public NumerColumnStariiNomerVsegoListovSozdanSpomoshiu As Integer = 30
    Public NumerColumnIDtextaVsegoListov As Integer = 31
    Public NumerColumnIDblokaVsegoListov As Integer = 32
    Public NumerColumnNameAtributaVsegoListov As Integer = 33
    Public NumerColumnStilVsegoListov As Integer = 34
    Public NumerColumnVisotaVsegoListov As Integer = 35
    ''' <summary>
    ''' The group size and the document total stored here are read back by StartNumeration and
    ''' handed to SubIzmenitVsegoListov without recomputing them.
    ''' </summary>
    Public NumerColumnVsegoVtorihListovUetoiRamki As Integer = 36
    Public NumerColumnKolvoListov As Integer = 37
    Public NumerColumnStartNomerStranici As Integer = 38
    Public NumerColumnNomerStariiNomerStraniciSushestvuet As Integer = 39
    Public NumerColumnStariiNomerNomerStraniciSozdanSpomoshiu As Integer = 40
    Public NumerColumnIDtextaNomerStranici As Integer = 41
    Public NumerColumnIDblokaNomerStranici As Integer = 42
    Public NumerColumnNameAtributaNomerStranici As Integer = 43
    Public NumerColumnStilNomerStranici As Integer = 44
    Public NumerColumnVisotaNomerStranici As Integer = 45
    ''' <summary>
    ''' Columns 46 to 50 hold the frame corners and the bottom offset; StartNumeration passes them
    ''' to SubPoluchitKoordinatiShtamp and zooms the view to the two corners.
    ''' </summary>
    Public NumerColumnMaxPointX As Integer = 46
    Public NumerColumnMaxPointY As Integer = 47
    Public NumerColumnMinPointX As Integer = 48
    Public NumerColumnMinPointY As Integer = 49
    Public NumerColumnOtstupSnizuRamki As Integer = 50

    ''' <summary>
    ''' Returns True when the user has asked to stop, after showing a message over the numbering
    ''' window. Every loop in this module calls it at the top of each row and leaves the loop on
    ''' True; the flag stays set until the next run clears it.
    ''' </summary>
    Public Function PrervatNumerationProverka() As Boolean
        On Error Resume Next
        ' Processing queued UI events here lets a pending cancel click set the flag before it is
        ' tested on the next line.
        Application.DoEvents()
        If PrervatNumeration = True Then
            TopMostMessageBox.Show("Нумерация прервана.",
                                   FOknoNumeration.Text,
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Information)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds the preview numbering in FOknoNumeration.Tablica without editing any drawing. For
    ''' each Print1Tablica row it builds the new sheet and page texts, decides whether and how an
    ''' old value exists, picks a style and height, and stores these together with the sheet's
    ''' location. Tablica row NumSR receives the data of Print1Tablica row NumSR; StartNumeration
    ''' applies the result later.
    ''' </summary>
    Public Sub UpdateTablNomera()
        ' With On Error Resume Next a failing statement is skipped: if a start or delta box does
        ' not hold a whole number, CInt fails and the variable keeps 0, so numbering then starts
        ' from 0 plus the deltas.
        On Error Resume Next

        PrervatNumeration = False

        Dim NewNomer As Integer = CInt(FOknoNumeration.Text_NomerNachalo.Text)
        ' The page counter also starts from the sheet start box; only the delta added below
        ' differs between the two counters.
        Dim NewNomerStranici As Integer = CInt(FOknoNumeration.Text_NomerNachalo.Text)
        Dim DeltaNomerList As Integer = CInt(FOknoNumeration.Text_DeltaNomerList.Text)
        Dim DeltaNomerStranica As Integer = CInt(FOknoNumeration.Text_DeltaNomerStranica.Text)
        Dim NomerPrefiks As String = FOknoNumeration.Text_NomerPrefiks.Text
        Dim NomerSuffiks As String = FOknoNumeration.Text_NomerSuffiks.Text

        ' The deltas shift the starting values: start 1 with a sheet delta of 2 gives 3 for the
        ' first numbered sheet, while the page counter stays at 1 unless its own delta is set.
        If DeltaNomerList <> 0 Then
            NewNomer = NewNomer + DeltaNomerList
        End If

        If DeltaNomerStranica <> 0 Then
            NewNomerStranici = NewNomerStranici + DeltaNomerStranica
        End If

        'Старые КОЛОНКИ
        Call SubZapolnitTablicuNomerov()

        'Вычисляется количество листов в рамке
        Dim KolvoListovVRamke As Integer = FOknoNumeration.Tablica.RowCount
        ' In dotted mode the total is the group number of the last Tablica row instead of the row
        ' count: five rows in groups 1, 1, 1, 2, 2 give 2 instead of 5. This needs
        ' SubZapolnitTablicuNomerov to have filled that column first, which the call above does.
        If FOknoNumeration.Check_NomerStochkoi.Checked = True Then
            KolvoListovVRamke = CInt(CStr(FOknoNumeration.Tablica.Item(NumerColumnNomerBolshoiShtamp, FOknoNumeration.Tablica.Rows.Count - 1).Value))
        End If

        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Maximum = FAOknoPrint.Print1Tablica.RowCount
        ' One pass per source row. The progress bar maximum is the Print1Tablica row count, and
        ' the bar is set back to 0 after the loop, also when the run is cancelled.
        For NumSR = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            FOknoNumeration.UserNewProgressBar.Value = NumSR + 1
            If PrervatNumerationProverka() = True Then
                Exit For
            End If

            ' These Stolbec column positions belong to Print1Tablica, the source table; every
            ' value here is read as text, and the corner values are converted with CDbl_Text.
            Dim NameDoc As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameDoc, NumSR).Value) 'OK
            Dim NameVkladka As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, NumSR).Value) 'OK
            Dim DrawingFullPut As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingFullPut, NumSR).Value) 'OK
            Dim RamkaObject As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecRamkaObject, NumSR).Value) 'OK
            Dim RamkaSloi As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecRamkaSloi, NumSR).Value) 'OK
            Dim MashtabRamki As Double = 0
            MashtabRamki = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecMashtabRamki, NumSR).Value)) 'OK
            ' For SPDS frames of this type the scale comes from their own column and replaces the
            ' value read just above.
            If RamkaObject = FAOknoPrintModul.ObjSPDSCSOFT Then
                MashtabRamki = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecMashtabSPDSCSOFT, NumSR).Value)) 'OK
            End If
            Dim NameShtampForma As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, NumSR).Value) 'OK
            ' PervaiaVtoraiaList starts at 0 for every row, so a form matching none of the
            ' constants is coded like a title here; only code 1 matters below, where it decides
            ' whether a total is prepared.
            Dim PervaiaVtoraiaList As Integer = 0
            If NameShtampForma = ShtampFormaTitul Then
                PervaiaVtoraiaList = 0
            End If
            If NameShtampForma = ShtampFormaPerviiList Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaSymovoPole3 Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaDopList Then
                PervaiaVtoraiaList = 2
            End If
            If NameShtampForma = ShtampFormaSPDShtamp Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaSPDShtampDopList Then
                PervaiaVtoraiaList = 2
            End If
            ' The bottom offset stays text and is copied unchanged into column
            ' NumerColumnOtstupSnizuRamki.
            Dim OtstupSnizuRamki As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecOtstupSnizuRamki, NumSR).Value) 'OK

            ' For each of the three numbers the row supplies the old value, a text ID, a block ID,
            ' an attribute name and the style and height of the existing text; the IDs decide
            ' below how the old value can be found again.
            Dim StarNomerList As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, NumSR).Value) 'OK
            Dim IDtextaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerLista, NumSR).Value) 'OK
            Dim IDblokaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerLista, NumSR).Value) 'OK
            Dim NameAtributaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerLista, NumSR).Value) 'OK
            Dim StilNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNomerLista, NumSR).Value) 'OK
            Dim VisotaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerLista, NumSR).Value) 'OK

            Dim StarVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, NumSR).Value) 'OK
            Dim IDtextaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, NumSR).Value) 'OK
            Dim IDblokaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaVsegoListov, NumSR).Value) 'OK
            Dim NameAtributaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaVsegoListov, NumSR).Value) 'OK
            Dim StilVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, NumSR).Value) 'OK
            Dim VisotaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, NumSR).Value) 'OK

            Dim StarNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, NumSR).Value) 'OK
            Dim IDtextaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerStranici, NumSR).Value) 'OK
            Dim IDblokaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerStranici, NumSR).Value) 'OK
            Dim NameAtributaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerStranici, NumSR).Value) 'OK
            Dim StilNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNomerStranici, NumSR).Value) 'OK
            Dim VisotaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerStranici, NumSR).Value) 'OK

            ' The name field and the code field are read only as fallbacks for the style and
            ' height of a new number.
            Dim StilNaimenovanie As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNaimenovanie, NumSR).Value)
            Dim VisotaNaimenovanie As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNaimenovanie, NumSR).Value)

            Dim StilShifr As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilShifr, NumSR).Value)
            Dim VisotaShifr As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaShifr, NumSR).Value)

            '---КООРДИНАТЫ
            Dim MaxPointX As Double = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaX, NumSR).Value))
            ' The corners are only copied to Tablica in this method; the coordinate call happens
            ' in StartNumeration.
            Dim MaxPointY As Double = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaY, NumSR).Value))
            Dim MinPointX As Double = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaX, NumSR).Value))
            Dim MinPointY As Double = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaY, NumSR).Value))

            '---НОМЕРА
            Dim VsegoVtorihListovUetoiRamki As String = CStr(FOknoNumeration.Tablica.Item(NumerColumnVsegoVtorihListov, NumSR).Value)

            '---НОМЕРА ЛИСТА
            Dim NomerStariiListaSushestvuet As Boolean = False
            ' Each number gets an existence flag and a marker; both are reset for every row, and
            ' the blocks below decide them in order, later blocks overwriting earlier ones.
            Dim StariiNomerSozdanSpomoshiu As String = ""

            '---НОМЕРА ВСЕГО ЛИСТОВ
            Dim NomerStariiVsegoListovSushestvuet As Boolean = False
            Dim StariiNomerVsegoListovSozdanSpomoshiu As String = ""

            '---НОМЕРА СТРАНИЦ
            Dim NomerStariiStraniciSushestvuet As Boolean = False
            Dim StariiNomerStraniciSozdanSpomoshiu As String = ""

            ' A block whose sheet number has a block ID but no attribute name is handled as a
            ' plain text, so the ObjAutoCAD rules below apply to it. Only the sheet number's IDs
            ' are tested, yet the new type holds for the total and page number too.
            If RamkaObject = FAOknoPrintModul.ObjBlock And IDblokaNomerLista <> "" And NameAtributaNomerLista = "" Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            If RamkaObject = FAOknoPrintModul.ObjDinamicBlock And IDblokaNomerLista <> "" And NameAtributaNomerLista = "" Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            ' The SPDS setting for separate texts forces every row, whatever its frame type, into
            ' the text rules, which also keeps the SPDS frame rule at the end from applying.
            If FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimiTekstami.Checked = True Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If

            '---НОМЕРА ЛИСТА
            If RamkaObject = FAOknoPrintModul.ObjAutoCAD Or RamkaObject = FAOknoPrintModul.ObjSPDS Then
                ' For text frames an old number exists as soon as its stored value is non-empty.
                ' The marker is text when a text ID is known and attribute when both block ID and
                ' attribute name are known; the attribute test runs second and wins, so value 5
                ' with a text ID, block ID and attribute name gives the attribute marker. A value
                ' without IDs leaves the marker empty, and the helpers then neither edit nor
                ' create.
                If StarNomerList <> "" Then
                    NomerStariiListaSushestvuet = True
                    If IDtextaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerLista <> "" And NameAtributaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiListaSushestvuet = False
                End If
                ' The total and the page number follow exactly the same value-then-ID rule as the
                ' sheet number.
                If StarVsegoListov <> "" Then
                    NomerStariiVsegoListovSushestvuet = True
                    If IDtextaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaVsegoListov <> "" And NameAtributaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If StarNomerStranici <> "" Then
                    NomerStariiStraniciSushestvuet = True
                    If IDtextaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerStranici <> "" And NameAtributaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            '---БЛОКИ
            If RamkaObject = FAOknoPrintModul.ObjBlock Or RamkaObject = FAOknoPrintModul.ObjDinamicBlock Then
                ' For block frames the stored value is not checked: a block ID alone gives the
                ' attribute marker, otherwise a text ID gives the text marker, and with neither ID
                ' the number counts as missing.
                If IDblokaNomerLista <> "" Then
                    StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiListaSushestvuet = True
                ElseIf IDtextaNomerLista <> "" Then
                    StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiListaSushestvuet = True
                End If
                If IDblokaNomerLista = "" And IDtextaNomerLista = "" Then
                    NomerStariiListaSushestvuet = False
                End If
                ' Total and page number use the same block rule; for them a block ID without an
                ' attribute name still gives the attribute marker, because the type switch above
                ' only looked at the sheet number's IDs.
                If IDblokaVsegoListov <> "" Then
                    StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiVsegoListovSushestvuet = True
                ElseIf IDtextaVsegoListov <> "" Then
                    StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiVsegoListovSushestvuet = True
                End If
                If IDblokaVsegoListov = "" And IDtextaVsegoListov = "" Then
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If IDblokaNomerStranici <> "" Then
                    StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiStraniciSushestvuet = True
                ElseIf IDtextaNomerStranici <> "" Then
                    StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiStraniciSushestvuet = True
                End If
                If IDblokaNomerStranici = "" And IDtextaNomerStranici = "" Then
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            ' SPDS frames need a text ID: without one the number is marked missing even though the
            ' value test above may have found a value, so the helpers take the branch for a
            ' missing number.
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaNomerLista = "" Then
                NomerStariiListaSushestvuet = False
            End If
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaVsegoListov = "" Then
                NomerStariiVsegoListovSushestvuet = False
            End If
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaNomerStranici = "" Then
                NomerStariiStraniciSushestvuet = False
            End If
            '---СПДС
            If RamkaObject = FAOknoPrintModul.ObjSPDSCSOFT Then
                NomerStariiListaSushestvuet = True
                StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiVsegoListovSushestvuet = True
                StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiStraniciSushestvuet = True
                StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
            End If

            ' Lets the window repaint and a cancel click arrive while large tables are processed.
            Application.DoEvents()
            Application.DoEvents()

            'Новый Номер
            Dim NewNomer2 As String = CStr(NewNomer)
            ' These are the row's text forms of the counters; the Integer counters themselves
            ' change only at the end of the row or in the first-row and title branches below.
            Dim NewNomerStranica2 As String = CStr(NewNomerStranici)

            ' In dotted mode the sheet text comes from column NumerColumnNEWNomerBolshoiShtamp,
            ' for example "1.2", so the counter and the delta no longer affect it; the page text
            ' still follows the counter.
            If FOknoNumeration.Check_NomerStochkoi.Checked = True Then
                NewNomer2 = CStr(FOknoNumeration.Tablica.Item(NumerColumnNEWNomerBolshoiShtamp, NumSR).Value)
            End If

            'Проверяем есть ли номер в Листе в Менеджере и если да, то включаем НОМЕР ЛИСТА в Менеджере в Новый Номер Листа
            If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                ' Layout-name mode replaces the sheet text with the number ExtractNumberFromText
                ' takes from the layout name, or with an empty text when IsSodergitNumber finds no
                ' number; it applies only when the sheet number is also to be formatted.
                If FOknoNumeration.Check_NomerPoLeyout.Checked = True Then
                    If IsSodergitNumber(NameVkladka) = True Then
                        NewNomer2 = ExtractNumberFromText(NameVkladka, 0)
                    Else
                        NewNomer2 = ""
                    End If
                End If
            End If

            'Оставляем оригинальный Первого Листа, формат со знаками "." и "0" на Первом Листе не работают т.к. Лист начинается не с первого
            If FOknoNumeration.Option_FormatOrigNomer.Checked = True Then
                ' The original format keeps both texts exactly as built above, with no zero
                ' padding.
                NewNomer2 = NewNomer2
                NewNomerStranica2 = NewNomerStranica2
            Else
                'Оставляем Формат 00 000 или 0000
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    ' Padding depends on whether the text contains a dot: with a dot the patterns
                    ' 00.0, 000.0 and 0000.0 keep one decimal digit and the result passes through
                    ' CStr_Tochka; without one, 00, 000 and 0000 pad a whole number, so 7 becomes
                    ' 07, 007 or 0007. The text is read back through CDbl_Text, and prefix and
                    ' suffix are added only after this step.
                    If NewNomer2.Contains(".") Then
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomer2 = CStr_Tochka(String.Format("{0:00.0}", CDbl_Text(NewNomer2)))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomer2 = CStr_Tochka(String.Format("{0:000.0}", CDbl_Text(NewNomer2)))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomer2 = CStr_Tochka(String.Format("{0:0000.0}", CDbl_Text(NewNomer2)))
                        End If
                    Else
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomer2 = String.Format("{0:00}", CDbl_Text(NewNomer2))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomer2 = String.Format("{0:000}", CDbl_Text(NewNomer2))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomer2 = String.Format("{0:0000}", CDbl_Text(NewNomer2))
                        End If
                    End If
                End If
                ' The page text gets the same padding rules, switched by its own Dopolnitelno box,
                ' so sheet and page formatting can differ.
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    'Новый Номер Станицы
                    If NewNomerStranica2.Contains(".") Then
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerStranica2 = CStr_Tochka(String.Format("{0:00.0}", CDbl_Text(NewNomerStranica2)))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerStranica2 = CStr_Tochka(String.Format("{0:000.0}", CDbl_Text(NewNomerStranica2)))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerStranica2 = CStr_Tochka(String.Format("{0:0000.0}", CDbl_Text(NewNomerStranica2)))
                        End If
                    Else
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerStranica2 = String.Format("{0:00}", CDbl_Text(NewNomerStranica2))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerStranica2 = String.Format("{0:000}", CDbl_Text(NewNomerStranica2))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerStranica2 = String.Format("{0:0000}", CDbl_Text(NewNomerStranica2))
                        End If
                    End If
                End If
            End If

            ' Prefix and suffix come after padding, so prefix A with format 000 turns 7 into A007;
            ' each is added only to the numbers whose Dopolnitelno box is checked.
            If FOknoNumeration.Check_NomerPrefiks.Checked = True Then
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    NewNomer2 = NomerPrefiks & NewNomer2
                End If
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    NewNomerStranica2 = NomerPrefiks & NewNomerStranica2
                End If
            End If
            ' The suffix goes after any prefix and padding, so prefix A, format 00 and suffix B
            ' give A07B.
            If FOknoNumeration.Check_NomerSuffiks.Checked = True Then
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    NewNomer2 = NewNomer2 & NomerSuffiks
                End If
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    NewNomerStranica2 = NewNomerStranica2 & NomerSuffiks
                End If
            End If

            ' With title skipping on, a title row writes nothing to Tablica and keeps the sheet
            ' counter, but the page counter still advances, so titles use up a page number and no
            ' sheet number. Example: start 1 with rows Титул and Форма 3 computes sheet 1 and page
            ' 2 for the Форма 3 row.
            If FOknoNumeration.Check_PropuskTitul.Checked = True And NameShtampForma = ShtampFormaTitul Then
                NewNomer = NewNomer
                NewNomerStranici = NewNomerStranici + 1
            Else
                '---
                'НОМЕРА ЛИСТОВ
                Dim NovayaStile As String = ""
                ' NovayaStile and NewX are shared by the three sections below: a section that
                ' skips its own fallback leaves the values of the previous section, and those are
                ' what its style and height columns receive, or an empty style and 0 if no section
                ' ran one.
                Dim NewX As Double = 0
                'Назначаем СТАРЫЕ значения
                If FOknoNumeration.Check_IzmenitNomeraListov.Checked = True Then
                    'Номер Первого Листа
                    If FOknoNumeration.Check_NaPervomNomeraListov.Checked = False And NumSR = 0 Then
                        ' When the first row should carry no sheet number, the counter steps back
                        ' here and forward again at the end of the row, so row 0 gets no new sheet
                        ' value and row 1 receives the start value; the lookup columns below are
                        ' still stored for row 0.
                        NewNomer = NewNomer - 1
                    Else
                        'Стиль в площадку
                        NovayaStile = StilNomerLista 'OK
                        ' Fallback order for a new sheet number: its own style and height, then
                        ' the total's, then the name field's, then the code field's at half
                        ' height, then the module default. Each height comes from the same field
                        ' as the style that was found; with no sheet, total or name style and a
                        ' code height of 5 the height is 2.5.
                        NewX = CDbl_Text(VisotaNomerLista) 'OK
                        If NovayaStile = "" Then
                            NovayaStile = StilVsegoListov
                            NewX = CDbl_Text(VisotaVsegoListov)
                            If NovayaStile = "" Then
                                NovayaStile = StilNaimenovanie
                                NewX = CDbl_Text(VisotaNaimenovanie)
                                If NovayaStile = "" Then
                                    NovayaStile = StilShifr
                                    NewX = CDbl_Text(VisotaShifr) / 2
                                    If NovayaStile = "" Then
                                        NovayaStile = StilNomerovIzmenit
                                        NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                    End If
                                End If
                            End If
                        End If

                        'Сохраняем ненумеровочные Значения
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerList, NumSR).Value = StarNomerList
                        ' The new text stored here is what StartNumeration writes into the
                        ' drawing.
                        FOknoNumeration.Tablica.Item(NumerColumnNewNomerList, NumSR).Value = NewNomer2
                        ' The True flag makes StartNumeration call the sheet-number helper for
                        ' this row even when the new text is empty.
                        FOknoNumeration.Tablica.Item(NumerColumnStartNomerLista, NumSR).Value = True
                    End If

                    ' These lookup values are stored even for a skipped row 0; StartNumeration
                    ' passes them on only when the flag above is set or a new text exists.
                    FOknoNumeration.Tablica.Item(NumerColumnNomerStariiListaSushestvuet, NumSR).Value = NomerStariiListaSushestvuet
                    FOknoNumeration.Tablica.Item(NumerColumnStariiNomerSozdanSpomoshiu, NumSR).Value = StariiNomerSozdanSpomoshiu
                    FOknoNumeration.Tablica.Item(NumerColumnIDtextaNomerLista, NumSR).Value = IDtextaNomerLista
                    FOknoNumeration.Tablica.Item(NumerColumnIDblokaNomerLista, NumSR).Value = IDblokaNomerLista
                    FOknoNumeration.Tablica.Item(NumerColumnNameAtributaNomerLista, NumSR).Value = NameAtributaNomerLista
                    FOknoNumeration.Tablica.Item(NumerColumnStilNomerLista, NumSR).Value = NovayaStile
                    FOknoNumeration.Tablica.Item(NumerColumnVisotaNomerLista, NumSR).Value = NewX
                End If
                ' The total is handled only when the user chose to change totals; the new-total
                ' and flag columns stay empty on rows where no total is prepared.
                If FOknoNumeration.Check_IzmenitVsegoListov.Checked = True Then
                    '---
                    'НОМЕРА ВСЕГО ЛИСТОВ
                    '
                    Dim NaPervomVsego As Boolean
                    ' NaPervomVsego just mirrors the check box; together with code 1 it decides
                    ' whether this row gets a total.
                    If FOknoNumeration.Check_NaPervomVsegoListov.Checked = True Then
                        NaPervomVsego = True
                    Else
                        NaPervomVsego = False
                    End If
                    ' A total is prepared only on first-sheet forms with code 1; continuation
                    ' sheets and titles get no new total and no flag.
                    If NaPervomVsego = True And PervaiaVtoraiaList = 1 Then
                        'Стиль в площадку
                        NovayaStile = StilVsegoListov
                        ' Total fallback order: its own style, then the sheet number's, name
                        ' field's, code field's at half height, then the module default.
                        NewX = CDbl_Text(VisotaVsegoListov)
                        If NovayaStile = "" Then
                            NovayaStile = StilNomerLista
                            NewX = CDbl_Text(VisotaNomerLista)
                            If NovayaStile = "" Then
                                NovayaStile = StilNaimenovanie
                                NewX = CDbl_Text(VisotaNaimenovanie)
                                If NovayaStile = "" Then
                                    NovayaStile = StilShifr
                                    NewX = CDbl_Text(VisotaShifr) / 2
                                    If NovayaStile = "" Then
                                        NovayaStile = StilNomerovIzmenit
                                        NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                    End If
                                End If
                            End If
                        End If

                        'Сохраняем ненумеровочные Значения
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerVsegoList, NumSR).Value = StarVsegoListov
                        ' With the document-total marker only row 0 receives KolvoListovVRamke, so
                        ' later first sheets reach SubIzmenitVsegoListov through StartNumeration
                        ' with an empty total, which removes their old total. Otherwise each first
                        ' sheet gets its group size, for example 3 for a first sheet followed by
                        ' two continuation sheets.
                        If VsegoVtorihListovUetoiRamki = ZnacZnachStranicaVsego Then
                            If NumSR = 0 Then
                                FOknoNumeration.Tablica.Item(NumerColumnNewNomerVsegoList, NumSR).Value = KolvoListovVRamke
                            End If
                        Else
                            FOknoNumeration.Tablica.Item(NumerColumnNewNomerVsegoList, NumSR).Value = VsegoVtorihListovUetoiRamki
                        End If

                        ' The flag makes StartNumeration call SubIzmenitVsegoListov for this row
                        ' even when no new total was stored.
                        FOknoNumeration.Tablica.Item(NumerColumnStartVsegoListov, NumSR).Value = True
                    End If
                    '
                    FOknoNumeration.Tablica.Item(NumerColumnNomerStariiVsegoListovSushestvuet, NumSR).Value = NomerStariiVsegoListovSushestvuet
                    ' The existence flag, marker, IDs, style and height are stored for every row
                    ' while totals are being changed, also on rows where no total was prepared.
                    FOknoNumeration.Tablica.Item(NumerColumnStariiNomerVsegoListovSozdanSpomoshiu, NumSR).Value = StariiNomerVsegoListovSozdanSpomoshiu
                    FOknoNumeration.Tablica.Item(NumerColumnIDtextaVsegoListov, NumSR).Value = IDtextaVsegoListov
                    FOknoNumeration.Tablica.Item(NumerColumnIDblokaVsegoListov, NumSR).Value = IDblokaVsegoListov
                    FOknoNumeration.Tablica.Item(NumerColumnNameAtributaVsegoListov, NumSR).Value = NameAtributaVsegoListov
                    FOknoNumeration.Tablica.Item(NumerColumnStilVsegoListov, NumSR).Value = NovayaStile
                    FOknoNumeration.Tablica.Item(NumerColumnVisotaVsegoListov, NumSR).Value = NewX
                    ' Group size and document total go into their own columns so StartNumeration
                    ' can decide between them through the marker test inside
                    ' SubIzmenitVsegoListov.
                    FOknoNumeration.Tablica.Item(NumerColumnVsegoVtorihListovUetoiRamki, NumSR).Value = VsegoVtorihListovUetoiRamki
                    ' The same document total is stored on every row.
                    FOknoNumeration.Tablica.Item(NumerColumnKolvoListov, NumSR).Value = KolvoListovVRamke
                End If
                ' The page section mirrors the sheet section, with its own first-row box and a
                ' longer style fallback chain.
                If FOknoNumeration.Check_IzmenitNomerStranici.Checked = True Then
                    '---
                    'НОМЕРА СТРАНИЦ
                    '
                    If FOknoNumeration.Check_NaPervomNomerStranici.Checked = False And NumSR = 0 Then
                        ' Same first-row rule as for sheet numbers: row 0 gets no new page text,
                        ' and the page count resumes from the start value on row 1.
                        NewNomerStranici = NewNomerStranici - 1
                    Else
                        'Стиль в площадку
                        NovayaStile = StilNomerStranici
                        ' Page fallback order: page number, sheet number, total, name field, code
                        ' field at half height, then the module default.
                        NewX = CDbl_Text(VisotaNomerStranici)
                        If NovayaStile = "" Then
                            NovayaStile = StilNomerLista
                            NewX = CDbl_Text(VisotaNomerLista)
                            If NovayaStile = "" Then
                                NovayaStile = StilVsegoListov
                                NewX = CDbl_Text(VisotaVsegoListov)
                                If NovayaStile = "" Then
                                    NovayaStile = StilNaimenovanie
                                    NewX = CDbl_Text(VisotaNaimenovanie)
                                    If NovayaStile = "" Then
                                        NovayaStile = StilShifr
                                        NewX = CDbl_Text(VisotaShifr) / 2
                                        If NovayaStile = "" Then
                                            NovayaStile = StilNomerovIzmenit
                                            NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Old and new page texts are stored side by side, and the flag after them
                        ' makes StartNumeration call the page helper.
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerStranica, NumSR).Value = StarNomerStranici
                        FOknoNumeration.Tablica.Item(NumerColumnNewNomerStranica, NumSR).Value = NewNomerStranica2
                        FOknoNumeration.Tablica.Item(NumerColumnStartNomerStranici, NumSR).Value = True
                    End If
                    ' As for the other numbers, lookup values are stored even for a skipped row 0.
                    FOknoNumeration.Tablica.Item(NumerColumnNomerStariiNomerStraniciSushestvuet, NumSR).Value = NomerStariiStraniciSushestvuet
                    FOknoNumeration.Tablica.Item(NumerColumnStariiNomerNomerStraniciSozdanSpomoshiu, NumSR).Value = StariiNomerStraniciSozdanSpomoshiu
                    FOknoNumeration.Tablica.Item(NumerColumnIDtextaNomerStranici, NumSR).Value = IDtextaNomerStranici
                    FOknoNumeration.Tablica.Item(NumerColumnIDblokaNomerStranici, NumSR).Value = IDblokaNomerStranici
                    FOknoNumeration.Tablica.Item(NumerColumnNameAtributaNomerStranici, NumSR).Value = NameAtributaNomerStranici
                    FOknoNumeration.Tablica.Item(NumerColumnStilNomerStranici, NumSR).Value = NovayaStile
                    FOknoNumeration.Tablica.Item(NumerColumnVisotaNomerStranici, NumSR).Value = NewX
                End If

                ' Stores the source row index together with the sheet's location, so
                ' StartNumeration can work from Tablica alone and write results back to the right
                ' Print1Tablica row.
                FOknoNumeration.Tablica.Item(NumerColumnStrokaTabliciPrint1Tablica, NumSR).Value = NumSR
                FOknoNumeration.Tablica.Item(NumerColumnNameDoc, NumSR).Value = NameDoc
                FOknoNumeration.Tablica.Item(NumerColumnNameVkladka, NumSR).Value = NameVkladka
                FOknoNumeration.Tablica.Item(NumerColumnDrawingFullPut, NumSR).Value = DrawingFullPut
                FOknoNumeration.Tablica.Item(NumerColumnRamkaSloi, NumSR).Value = RamkaSloi
                FOknoNumeration.Tablica.Item(NumerColumnNameShtampForma, NumSR).Value = NameShtampForma
                ' The stored scale is the SPDS scale for those frames, as chosen at the top of the
                ' row.
                FOknoNumeration.Tablica.Item(NumerColumnMashtabActivRamki, NumSR).Value = MashtabRamki

                ' The corners and the bottom offset are stored as read; StartNumeration passes
                ' them to SubPoluchitKoordinatiShtamp and zooms to the corners.
                FOknoNumeration.Tablica.Item(NumerColumnMaxPointX, NumSR).Value = MaxPointX
                FOknoNumeration.Tablica.Item(NumerColumnMaxPointY, NumSR).Value = MaxPointY
                FOknoNumeration.Tablica.Item(NumerColumnMinPointX, NumSR).Value = MinPointX
                FOknoNumeration.Tablica.Item(NumerColumnMinPointY, NumSR).Value = MinPointY
                FOknoNumeration.Tablica.Item(NumerColumnOtstupSnizuRamki, NumSR).Value = OtstupSnizuRamki

                ' Both counters advance once per numbered row; a skipped title only advances the
                ' page counter in the branch above. Example: start 1, three Форма 6 rows, all
                ' first-row boxes checked, give sheets 1, 2, 3 and pages 1, 2, 3.
                NewNomer = NewNomer + 1
                NewNomerStranici = NewNomerStranici + 1
            End If
        Next
        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Value = 0
    End Sub

    ''' <summary>
    ''' Applies the numbering prepared in FOknoNumeration.Tablica to the drawings: for each table
    ''' row it reopens the sheet when needed, zooms to the frame and calls the three edit helpers
    ''' with the stored values. It reads only Tablica, so UpdateTablNomera must have run first; an
    ''' empty table makes the loop do nothing.
    ''' </summary>
    Public Sub StartNumeration()
        On Error Resume Next

        ' Document and layout names of the last activated sheet; a row on the same layout of the
        ' same document is processed without switching again.
        Dim ObolochkaOpen1 As String = ""
        Dim ObolochkaOpen2 As String = ""
        ' A local alias of the grid used for every read below; it is set to Nothing at the end.
        Dim MoiTablica As DataGridView = FOknoNumeration.Tablica
        PrervatNumeration = False

        ' If the CAD connection cannot be started the run ends before any row is read.
        If StartCAD() = False Then
            Exit Sub
        End If
        '
        SubActivateCAD()

        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Maximum = MoiTablica.RowCount
        ' The progress bar here counts Tablica rows, not Print1Tablica rows.
        For NumSR = 0 To MoiTablica.RowCount - 1
            FOknoNumeration.UserNewProgressBar.Value = NumSR + 1
            If PrervatNumerationProverka() = True Then
                Exit For
            End If

            '--- Присваиваем значение из Таблицы
            'Информация о Листе из Таблицы
            Dim NomerLista As Integer = CInt(MoiTablica.Item(NumerColumnStrokaTabliciPrint1Tablica, NumSR).Value)

            'Информация о Вкладки
            Dim NameDoc As String = CStr(MoiTablica.Item(NumerColumnNameDoc, NumSR).Value)
            ' The location columns were stored by UpdateTablNomera for exactly this use.
            Dim NameVkladka As String = CStr(MoiTablica.Item(NumerColumnNameVkladka, NumSR).Value)
            Dim DrawingFullPut As String = CStr(MoiTablica.Item(NumerColumnDrawingFullPut, NumSR).Value)
            Dim RamkaSloi As String = CStr(MoiTablica.Item(NumerColumnRamkaSloi, NumSR).Value)

            'Информация о ШтампеОбъекте Рамке
            Dim NameShtampForma As String = CStr(MoiTablica.Item(NumerColumnNameShtampForma, NumSR).Value)
            ' The scale stays text; it is converted with CDbl for the coordinate call and
            ' implicitly when passed to the helpers, which take a Double.
            Dim MashtabActivRamki As String = CStr(MoiTablica.Item(NumerColumnMashtabActivRamki, NumSR).Value)

            'Старый Номер Листа
            Dim StartNomerLista As Boolean = CBool(MoiTablica.Item(NumerColumnStartNomerLista, NumSR).Value)
            ' The new text, old text and flag of each number are read back as stored; an empty
            ' cell reads as an empty text.
            Dim NewNomerLista As String = CStr(MoiTablica.Item(NumerColumnNewNomerList, NumSR).Value)
            Dim StarNomerList As String = CStr(MoiTablica.Item(NumerColumnStarNomerList, NumSR).Value)
            ' The existence flags were stored as Boolean and are read here as text; CBool turns
            ' them back when the helpers are called.
            Dim NomerStariiListaSushestvuet As String = CStr(MoiTablica.Item(NumerColumnNomerStariiListaSushestvuet, NumSR).Value)
            Dim StariiNomerSozdanSpomoshiu As String = CStr(MoiTablica.Item(NumerColumnStariiNomerSozdanSpomoshiu, NumSR).Value)
            Dim IDtextaNomerLista As String = CStr(MoiTablica.Item(NumerColumnIDtextaNomerLista, NumSR).Value)
            Dim IDblokaNomerLista As String = CStr(MoiTablica.Item(NumerColumnIDblokaNomerLista, NumSR).Value)
            Dim NameAtributaNomerLista As String = CStr(MoiTablica.Item(NumerColumnNameAtributaNomerLista, NumSR).Value)
            Dim StilNomerLista As String = CStr(MoiTablica.Item(NumerColumnStilNomerLista, NumSR).Value)
            ' The height was stored as NewX and is converted back with CDbl_Text.
            Dim VisotaNomerLista As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnVisotaNomerLista, NumSR).Value)) 'Высота Номера Листа

            'Старый Всего листов
            Dim StartVsegoListov As Boolean = CBool(MoiTablica.Item(NumerColumnStartVsegoListov, NumSR).Value)
            ' The stored total is only non-empty on rows where UpdateTablNomera prepared one.
            Dim NewVsegoListov As String = CStr(MoiTablica.Item(NumerColumnNewNomerVsegoList, NumSR).Value)
            Dim StarVsegoListov As String = CStr(MoiTablica.Item(NumerColumnStarNomerVsegoList, NumSR).Value)
            Dim NomerStariiVsegoListovSushestvuet As String = CStr(MoiTablica.Item(NumerColumnNomerStariiVsegoListovSushestvuet, NumSR).Value)
            Dim StariiNomerVsegoListovSozdanSpomoshiu As String = CStr(MoiTablica.Item(NumerColumnStariiNomerVsegoListovSozdanSpomoshiu, NumSR).Value)
            Dim IDtextaVsegoListov As String = CStr(MoiTablica.Item(NumerColumnIDtextaVsegoListov, NumSR).Value)
            Dim IDblokaVsegoListov As String = CStr(MoiTablica.Item(NumerColumnIDblokaVsegoListov, NumSR).Value)
            Dim NameAtributaVsegoListov As String = CStr(MoiTablica.Item(NumerColumnNameAtributaVsegoListov, NumSR).Value)
            Dim StilVsegoListov As String = CStr(MoiTablica.Item(NumerColumnStilVsegoListov, NumSR).Value)
            Dim VisotaVsegoListov As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnVisotaVsegoListov, NumSR).Value))
            Dim VsegoVtorihListovUetoiRamki As String = CStr(MoiTablica.Item(NumerColumnVsegoVtorihListovUetoiRamki, NumSR).Value)
            ' KolvoListovVRamke comes from the row, as stored by UpdateTablNomera, rather than
            ' from the current row count.
            Dim KolvoListovVRamke As Integer = CInt(MoiTablica.Item(NumerColumnKolvoListov, NumSR).Value)

            'Старый Номер Страницы
            Dim StartNomerStranici As Boolean = CBool(MoiTablica.Item(NumerColumnStartNomerStranici, NumSR).Value)
            ' The page values follow the same layout as the sheet values above.
            Dim NewNomerStranica As String = CStr(MoiTablica.Item(NumerColumnNewNomerStranica, NumSR).Value)
            Dim StarNomerStranici As String = CStr(MoiTablica.Item(NumerColumnStarNomerStranica, NumSR).Value)
            Dim NomerStariiNomerStraniciSushestvuet As String = CStr(MoiTablica.Item(NumerColumnNomerStariiNomerStraniciSushestvuet, NumSR).Value)
            Dim StariiNomerNomerStraniciSozdanSpomoshiu As String = CStr(MoiTablica.Item(NumerColumnStariiNomerNomerStraniciSozdanSpomoshiu, NumSR).Value)
            Dim IDtextaNomerStranici As String = CStr(MoiTablica.Item(NumerColumnIDtextaNomerStranici, NumSR).Value)
            Dim IDblokaNomerStranici As String = CStr(MoiTablica.Item(NumerColumnIDblokaNomerStranici, NumSR).Value)
            Dim NameAtributaNomerStranici As String = CStr(MoiTablica.Item(NumerColumnNameAtributaNomerStranici, NumSR).Value)
            Dim StilNomerStranici As String = CStr(MoiTablica.Item(NumerColumnStilNomerStranici, NumSR).Value)
            ' All three heights are read through CDbl_Text, so an empty cell yields whatever
            ' CDbl_Text returns for an empty text.
            Dim VisotaNomerStranici As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnVisotaNomerStranici, NumSR).Value))

            '---Информация о Штампе и Рамке
            Dim MaxPointX As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnMaxPointX, NumSR).Value))
            ' The corners are read from Tablica and passed, together with the form, offset and
            ' scale, to SubPoluchitKoordinatiShtamp below.
            Dim MaxPointY As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnMaxPointY, NumSR).Value))
            Dim MinPointX As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnMinPointX, NumSR).Value))
            Dim MinPointY As Double = CDbl_Text(CStr(MoiTablica.Item(NumerColumnMinPointY, NumSR).Value))
            ' The bottom offset is passed on as text, as it was stored.
            Dim OtstupSnizuRamki As String = CStr(MoiTablica.Item(NumerColumnOtstupSnizuRamki, NumSR).Value)

            '
            FAOknoPrintModulPoiskShtampParam.SubPoluchitKoordinatiShtamp(NameShtampForma, _
                                                                         MaxPointX, _
                                                                         MaxPointY, _
                                                                         MinPointY, _
                                                                         OtstupSnizuRamki, _
                                                                         CDbl(MashtabActivRamki))

            ' The document and layout are switched only when they differ from the previous row;
            ' names are compared, while DocActivate receives the full file path.
            If ObolochkaOpen1 = NameDoc And ObolochkaOpen2 = NameVkladka Then
            Else
                ' The layout is activated after the document, so LayoutActivate acts on the
                ' drawing just opened.
                DocActivate(DrawingFullPut)
                LayoutActivate(NameVkladka)
            End If

            ' Remembered after every row, also when no switch was needed.
            ObolochkaOpen1 = NameDoc
            ObolochkaOpen2 = NameVkladka

            'Зумируем ЛИСТ В ГРАНИЦЫ
            Dim MaxPoint(2) As Double
            ' The array named MaxPoint receives the minimum corner and MinPoint the maximum one,
            ' so ZoomWindow gets the lower-left corner first and the upper-right second, both with
            ' Z 0.
            Dim MinPoint(2) As Double
            '
            MaxPoint(0) = MinPointX
            MaxPoint(1) = MinPointY
            MaxPoint(2) = 0
            '
            MinPoint(0) = MaxPointX
            MinPoint(1) = MaxPointY
            MinPoint(2) = 0

            ' The zoom happens before the numbers of this frame are edited.
            ThisDrawing.Application.ZoomWindow(MaxPoint, MinPoint)
            Application.DoEvents()

            'Новый Номер
            Dim NewNomerListIliVsego As String = ""
            ' A helper runs when a new value was prepared or the stored new value is non-empty; VB
            ' string comparison treats Nothing and an empty text alike, so an empty cell counts as
            ' not set. NomerLista, the stored source row index, tells the helper which
            ' Print1Tablica row to update, and NewNomerListIliVsego, which stays empty here, is
            ' passed as the font.
            If CBool(StartNomerLista) Or NewNomerLista <> Nothing Then
                'Заменяем СТАРЫЕ на НОВЫЕ
                Call SubIzmenitNomerLista(CBool(NomerStariiListaSushestvuet), _
                StariiNomerSozdanSpomoshiu, _
                NomerLista, IDtextaNomerLista, IDblokaNomerLista, _
                                          NameAtributaNomerLista, _
                MinPointX, MinPointY, _
                NameShtampForma, RamkaSloi, MashtabActivRamki, _
                NewNomerLista, StilNomerLista, VisotaNomerLista, NewNomerListIliVsego)
            End If
            ' The total helper also receives the stored group size and document total; which value
            ' reaches the drawing is decided inside SubIzmenitVsegoListov by the marker test.
            If CBool(StartVsegoListov) Or NewVsegoListov <> Nothing Then
                'Заменяем СТАРЫЕ на НОВЫЕ
                Call SubIzmenitVsegoListov(CBool(NomerStariiVsegoListovSushestvuet), _
                StariiNomerVsegoListovSozdanSpomoshiu, _
                NomerLista, VsegoVtorihListovUetoiRamki, _
                IDtextaVsegoListov, IDblokaVsegoListov, _
                                           NameAtributaVsegoListov, _
                MinPointX, MinPointY, _
                NameShtampForma, RamkaSloi, MashtabActivRamki, _
                NewVsegoListov, StilVsegoListov, VisotaVsegoListov, NewNomerListIliVsego, KolvoListovVRamke)
            End If
            ' The page helper is called under the same rule as the sheet helper, with the same
            ' empty font text.
            If CBool(StartNomerStranici) Or NewNomerStranica <> Nothing Then
                'Заменяем СТАРЫЕ на НОВЫЕ
                Call SubIzmenitNomerStranici(CBool(NomerStariiNomerStraniciSushestvuet), _
                StariiNomerNomerStraniciSozdanSpomoshiu, _
                NomerLista, IDtextaNomerStranici, IDblokaNomerStranici, _
                                             NameAtributaNomerStranici, _
                MinPointX, MinPointY, _
                NameShtampForma, RamkaSloi, MashtabActivRamki, _
                NewNomerStranica, StilNomerStranici, VisotaNomerStranici, NewNomerListIliVsego)
            End If
        Next

        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Value = 0


        '--- 5. ПОСЛЕ
        If FOknoNumeration.Check_RegenPosle.Checked = True Then
            ' Regeneration is optional and runs once after all rows, also after a cancelled run.
            ThisDrawing.Regen(0)
        End If

        MoiTablica = Nothing
    End Sub

    ''' <summary>
    ''' Refreshes only Tablica through the single-pass routine, without starting CAD, activating
    ''' documents or calling the edit helpers.
    ''' </summary>
    Public Sub StariiSubStartNumeration()
        On Error Resume Next

        ' Passing True keeps StariiIzmenitNomera in table-only mode.
        Call StariiIzmenitNomera(True)
    End Sub

    ''' <summary>
    ''' Single-pass run that also edits the drawings; it needs a working CAD connection before
    ''' anything else.
    ''' </summary>
    Public Sub StariiSubIzmenitNumeration()
        On Error Resume Next

        If StartCAD() = False Then
            Exit Sub
        End If

        ' Passing False makes StariiIzmenitNomera activate sheets, zoom and call the edit helpers
        ' row by row.
        Call StariiIzmenitNomera(False)
    End Sub

    ''' <summary>
    ''' Single-pass counterpart of UpdateTablNomera and StartNumeration: it computes the same new
    ''' texts row by row and, when ObnovitTablicu is False, activates each sheet, zooms to it and
    ''' edits its numbers at once; with True it only records old and new values. It stores only the
    ''' old and new value columns in Tablica, not the lookup columns that StartNumeration reads.
    ''' </summary>
    Private Sub StariiIzmenitNomera(ByVal ObnovitTablicu As Boolean)
        On Error Resume Next

        ' Declared once for the whole loop, so a row whose form matches none of the constants
        ' keeps the code of the row before it.
        Dim PervaiaVtoraiaList As Integer
        Dim ObolochkaOpen1 As String = ""
        Dim ObolochkaOpen2 As String = ""

        ' NovayaStile, NewX and FontNomerText are shared by all rows and sections; FontNomerText
        ' starts empty and is set to empty again before a total is written.
        Dim NovayaStile As String
        Dim NewX As Double
        Dim FontNomerText As String = ""

        Dim StilVsegoListov As String
        Dim VisotaVsegoListov As String
        Dim StilNomerStranici As String
        Dim VisotaNomerStranici As String
        '
        Dim StilNaimenovanie As String
        Dim VisotaNaimenovanie As String
        '
        Dim StilShifer As String
        Dim VisotaShifer As String
        '
        Dim MaxPointX As Double
        Dim MaxPointY As Double
        Dim MinPointX As Double
        Dim MinPointY As Double
        '
        Dim MaxPoint(2) As Double
        Dim MinPoint(2) As Double

        'Просинаем прерывание Нумерации
        PrervatNumeration = False

        ' CAD is activated only in the editing run; the table-only run leaves it alone.
        If ObnovitTablicu = False Then
            '
            SubActivateCAD()
        End If

        'Нужны чтобы вписывать в Таблицу
        Dim NewNomer As Integer = CInt(FOknoNumeration.Text_NomerNachalo.Text)
        'NewKolvoListovVNomerePropuskTitul нужен для того чтобы НЕ сбивались Номера при исключении ТИТУЛЬНЫХ Листов
        Dim NewKolvoListovVNomerePropuskTitul As Integer = CInt(FOknoNumeration.Text_NomerNachalo.Text)
        ' The deltas are read as in UpdateTablNomera; a box that is not a whole number leaves its
        ' variable at 0 because the failing CInt is skipped.
        Dim DeltaNomerList As Integer = CInt(FOknoNumeration.Text_DeltaNomerList.Text)
        Dim DeltaNomerStranica As Integer = CInt(FOknoNumeration.Text_DeltaNomerStranica.Text)
        Dim NomerPrefiks As String = FOknoNumeration.Text_NomerPrefiks.Text
        Dim NomerSuffiks As String = FOknoNumeration.Text_NomerSuffiks.Text

        ' Start 1 with a sheet delta of 2 gives 3 for the first sheet; the page delta moves only
        ' NewKolvoListovVNomerePropuskTitul.
        If DeltaNomerList <> 0 Then
            NewNomer = NewNomer + DeltaNomerList
        End If

        If DeltaNomerStranica <> 0 Then
            NewKolvoListovVNomerePropuskTitul = NewKolvoListovVNomerePropuskTitul + DeltaNomerStranica
        End If

        'Старые КОЛОНКИ
        Call SubZapolnitTablicuNomerov()

        'Вычисляется количество листов в рамке
        Dim KolvoListovVRamke As Integer = FOknoNumeration.Tablica.RowCount
        ' Same total rule as in UpdateTablNomera: the row count, or the last group number in
        ' dotted mode.
        If FOknoNumeration.Check_NomerStochkoi.Checked = True Then
            KolvoListovVRamke = CInt(CStr(FOknoNumeration.Tablica.Item(NumerColumnNomerBolshoiShtamp, FOknoNumeration.Tablica.Rows.Count - 1).Value))
        End If

        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Maximum = FAOknoPrint.Print1Tablica.RowCount
        ' One pass per Print1Tablica row, so NumSR is both the source row and the Tablica row
        ' written to.
        For NumSR = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            FOknoNumeration.UserNewProgressBar.Value = NumSR + 1
            If PrervatNumerationProverka() = True Then
                Exit For
            End If

            Dim NameDoc As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameDoc, NumSR).Value) 'OK
            Dim NameVkladka As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, NumSR).Value) 'OK
            Dim DrawingFullPut As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingFullPut, NumSR).Value) 'OK
            Dim RamkaObject As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecRamkaObject, NumSR).Value) 'OK
            Dim RamkaSloi As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecRamkaSloi, NumSR).Value) 'OK
            Dim MashtabRamki As Double = 0
            MashtabRamki = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecMashtabRamki, NumSR).Value)) 'OK
            ' As in UpdateTablNomera, SPDS frames of this type take their scale from their own
            ' column.
            If RamkaObject = FAOknoPrintModul.ObjSPDSCSOFT Then
                MashtabRamki = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecMashtabSPDSCSOFT, NumSR).Value)) 'OK
            End If
            ' The form sets the code used below to decide whether a total is written on this row.
            Dim NameShtampForma As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, NumSR).Value) 'OK
            If NameShtampForma = ShtampFormaTitul Then
                PervaiaVtoraiaList = 0
            End If
            If NameShtampForma = ShtampFormaPerviiList Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaSymovoPole3 Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaDopList Then
                PervaiaVtoraiaList = 2
            End If
            If NameShtampForma = ShtampFormaSPDShtamp Then
                PervaiaVtoraiaList = 1
            End If
            If NameShtampForma = ShtampFormaSPDShtampDopList Then
                PervaiaVtoraiaList = 2
            End If
            ' All remaining values are read exactly as in UpdateTablNomera, here into variables
            ' declared outside the loop.
            Dim OtstupSnizuRamki As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecOtstupSnizuRamki, NumSR).Value) 'OK

            Dim StarNomerList As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, NumSR).Value) 'OK
            Dim IDtextaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerLista, NumSR).Value) 'OK
            Dim IDblokaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerLista, NumSR).Value) 'OK
            Dim NameAtributaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerLista, NumSR).Value) 'OK
            Dim StilNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNomerLista, NumSR).Value) 'OK
            Dim VisotaNomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerLista, NumSR).Value) 'OK

            Dim StarVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, NumSR).Value) 'OK
            Dim IDtextaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, NumSR).Value) 'OK
            Dim IDblokaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaVsegoListov, NumSR).Value) 'OK
            Dim NameAtributaVsegoListov As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaVsegoListov, NumSR).Value) 'OK
            ' These style and height variables are overwritten on every row, so no value leaks
            ' from one row to the next.
            StilVsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, NumSR).Value) 'OK
            VisotaVsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, NumSR).Value) 'OK

            Dim StarNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, NumSR).Value) 'OK
            Dim IDtextaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerStranici, NumSR).Value) 'OK
            Dim IDblokaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerStranici, NumSR).Value) 'OK
            Dim NameAtributaNomerStranici As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerStranici, NumSR).Value) 'OK
            StilNomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNomerStranici, NumSR).Value) 'OK
            VisotaNomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerStranici, NumSR).Value) 'OK

            StilNaimenovanie = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilNaimenovanie, NumSR).Value)
            VisotaNaimenovanie = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaNaimenovanie, NumSR).Value)

            StilShifer = CStr(FAOknoPrint.Print1Tablica.Item(StolbecStilShifr, NumSR).Value)
            VisotaShifer = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVisotaShifr, NumSR).Value)

            '---КООРДИНАТЫ
            MaxPointX = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaX, NumSR).Value))
            ' The corners are read before the coordinate call that follows, which receives them
            ' with the form, offset and scale.
            MaxPointY = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaY, NumSR).Value))
            MinPointX = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaX, NumSR).Value))
            MinPointY = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaY, NumSR).Value))
            '
            FAOknoPrintModulPoiskShtampParam.SubPoluchitKoordinatiShtamp(NameShtampForma, MaxPointX, MaxPointY, MinPointY, OtstupSnizuRamki, MashtabRamki)

            '---НОМЕРА
            Dim VsegoVtorihListovUetoiRamki As String = CStr(FOknoNumeration.Tablica.Item(NumerColumnVsegoVtorihListov, NumSR).Value)

            '---НОМЕРА ЛИСТА
            Dim NomerStariiListaSushestvuet As Boolean = False
            ' The flags and markers are declared inside the loop and start empty on every row.
            Dim StariiNomerSozdanSpomoshiu As String = ""

            '---НОМЕРА ВСЕГО ЛИСТОВ
            Dim NomerStariiVsegoListovSushestvuet As Boolean = False
            Dim StariiNomerVsegoListovSozdanSpomoshiu As String = ""

            '---НОМЕРА СТРАНИЦ
            Dim NomerStariiStraniciSushestvuet As Boolean = False
            Dim StariiNomerStraniciSozdanSpomoshiu As String = ""

            ' The same classification as in UpdateTablNomera decides, for each number, whether an
            ' old entity exists and whether it is a text, an attribute or an SPDS object.
            If RamkaObject = FAOknoPrintModul.ObjBlock And IDblokaNomerLista <> "" And NameAtributaNomerLista = "" Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            If RamkaObject = FAOknoPrintModul.ObjDinamicBlock And IDblokaNomerLista <> "" And NameAtributaNomerLista = "" Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            ' The SPDS separate-texts setting again forces every row into the text rules.
            If FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimiTekstami.Checked = True Then
                RamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If

            '---НОМЕРА ЛИСТА
            If RamkaObject = FAOknoPrintModul.ObjAutoCAD Or RamkaObject = FAOknoPrintModul.ObjSPDS Then
                If StarNomerList <> "" Then
                    NomerStariiListaSushestvuet = True
                    If IDtextaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerLista <> "" And NameAtributaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiListaSushestvuet = False
                End If
                If StarVsegoListov <> "" Then
                    NomerStariiVsegoListovSushestvuet = True
                    If IDtextaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaVsegoListov <> "" And NameAtributaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If StarNomerStranici <> "" Then
                    NomerStariiStraniciSushestvuet = True
                    If IDtextaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerStranici <> "" And NameAtributaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            '---БЛОКИ
            If RamkaObject = FAOknoPrintModul.ObjBlock Or RamkaObject = FAOknoPrintModul.ObjDinamicBlock Then
                ' Block rule as in UpdateTablNomera: block ID first, then text ID, else missing.
                If IDblokaNomerLista <> "" Then
                    StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiListaSushestvuet = True
                ElseIf IDtextaNomerLista <> "" Then
                    StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiListaSushestvuet = True
                End If
                If IDblokaNomerLista = "" And IDtextaNomerLista = "" Then
                    NomerStariiListaSushestvuet = False
                End If
                If IDblokaVsegoListov <> "" Then
                    StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiVsegoListovSushestvuet = True
                ElseIf IDtextaVsegoListov <> "" Then
                    StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiVsegoListovSushestvuet = True
                End If
                If IDblokaVsegoListov = "" And IDtextaVsegoListov = "" Then
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If IDblokaNomerStranici <> "" Then
                    StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    NomerStariiStraniciSushestvuet = True
                ElseIf IDtextaNomerStranici <> "" Then
                    StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    NomerStariiStraniciSushestvuet = True
                End If
                If IDblokaNomerStranici = "" And IDtextaNomerStranici = "" Then
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaNomerLista = "" Then
                NomerStariiListaSushestvuet = False
            End If
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaVsegoListov = "" Then
                NomerStariiVsegoListovSushestvuet = False
            End If
            If RamkaObject = FAOknoPrintModul.ObjSPDS And IDtextaNomerStranici = "" Then
                NomerStariiStraniciSushestvuet = False
            End If
            '---СПДС
            If RamkaObject = FAOknoPrintModul.ObjSPDSCSOFT Then
                ' SPDS frames of this type are always edited through the SPDS routines, overriding
                ' the earlier decisions.
                NomerStariiListaSushestvuet = True
                StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiVsegoListovSushestvuet = True
                StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiStraniciSushestvuet = True
                StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
            End If

            ' Lets the window repaint and a cancel click arrive between rows.
            Application.DoEvents()
            Application.DoEvents()

            ' Only the editing run switches documents. On a change of document or layout it zooms
            ' to the whole layout before zooming to the frame, and it pumps messages several times
            ' before the edits.
            If ObnovitTablicu = False Then
                If ObolochkaOpen1 = NameDoc And ObolochkaOpen2 = NameVkladka Then
                Else
                    DocActivate(DrawingFullPut)
                    LayoutActivate(NameVkladka)
                    ' ZoomAll runs only right after a switch; rows on the same layout go straight
                    ' to the frame zoom.
                    ThisDrawing.Application.ZoomAll()
                End If
                ' Remembered after every row so the next row can skip the switch.
                ObolochkaOpen1 = NameDoc
                ObolochkaOpen2 = NameVkladka

                'Зумируем ЛИСТ В ГРАНИЦЫ
                MaxPoint(0) = MinPointX
                ' As in StartNumeration, MaxPoint holds the lower-left corner and MinPoint the
                ' upper-right one, which is the order ZoomWindow takes.
                MaxPoint(1) = MinPointY
                MaxPoint(2) = 0
                '
                MinPoint(0) = MaxPointX
                MinPoint(1) = MaxPointY
                MinPoint(2) = 0

                ' The zoom uses the corners as read from Print1Tablica, not values changed by any
                ' later call.
                ThisDrawing.Application.ZoomWindow(MaxPoint, MinPoint)
                Application.DoEvents()
                Application.DoEvents()
                Application.DoEvents()
                Application.DoEvents()
                Application.DoEvents()
                Application.DoEvents()
            End If

            'Новый Номер
            Dim NewNomerList As String = CStr(NewNomer)
            ' The page text starts from NewKolvoListovVNomerePropuskTitul, the counter that titles
            ' advance without advancing the sheet counter.
            Dim NewNomerStranica As String = CStr(NewKolvoListovVNomerePropuskTitul)

            ' In dotted mode the sheet text comes from column NumerColumnNEWNomerBolshoiShtamp, so
            ' the counter and delta no longer affect it.
            If FOknoNumeration.Check_NomerStochkoi.Checked = True Then
                NewNomerList = CStr(FOknoNumeration.Tablica.Item(NumerColumnNEWNomerBolshoiShtamp, NumSR).Value)
            End If

            'Проверяем есть ли номер в Листе в Менеджере и если да, то включаем НОМЕР ЛИСТА в Менеджере в Новый Номер Листа
            If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                ' Layout-name mode works as in UpdateTablNomera: the number found in the layout
                ' name, or an empty text.
                If FOknoNumeration.Check_NomerPoLeyout.Checked = True Then
                    If IsSodergitNumber(NameVkladka) = True Then
                        NewNomerList = ExtractNumberFromText(NameVkladka, 0)
                    Else
                        NewNomerList = ""
                    End If
                End If
            End If

            'Оставляем оригинальный Первого Листа, формат со знаками "." и "0" на Первом Листе не работают т.к. Лист начинается не с первого
            If FOknoNumeration.Option_FormatOrigNomer.Checked = True Then
                ' The original format leaves both texts as built above.
                NewNomerList = NewNomerList
                NewNomerStranica = NewNomerStranica
            Else
                'Оставляем Формат 00 000 или 0000
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    ' Padding rules are the same as in UpdateTablNomera: one decimal digit kept
                    ' when the text has a dot, otherwise 7 becomes 07, 007 or 0007.
                    If NewNomerList.Contains(".") Then
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerList = CStr_Tochka(String.Format("{0:00.0}", CDbl_Text(NewNomerList)))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerList = CStr_Tochka(String.Format("{0:000.0}", CDbl_Text(NewNomerList)))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerList = CStr_Tochka(String.Format("{0:0000.0}", CDbl_Text(NewNomerList)))
                        End If
                    Else
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerList = String.Format("{0:00}", CDbl_Text(NewNomerList))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerList = String.Format("{0:000}", CDbl_Text(NewNomerList))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerList = String.Format("{0:0000}", CDbl_Text(NewNomerList))
                        End If
                    End If
                End If
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    'Новый Номер Станицы
                    If NewNomerStranica.Contains(".") Then
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerStranica = CStr_Tochka(String.Format("{0:00.0}", CDbl_Text(NewNomerStranica)))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerStranica = CStr_Tochka(String.Format("{0:000.0}", CDbl_Text(NewNomerStranica)))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerStranica = CStr_Tochka(String.Format("{0:0000.0}", CDbl_Text(NewNomerStranica)))
                        End If
                    Else
                        If FOknoNumeration.Option_Format00Nomer.Checked = True Then
                            NewNomerStranica = String.Format("{0:00}", CDbl_Text(NewNomerStranica))
                        End If
                        If FOknoNumeration.Option_Format000Nomer.Checked = True Then
                            NewNomerStranica = String.Format("{0:000}", CDbl_Text(NewNomerStranica))
                        End If
                        If FOknoNumeration.Option_Format0000Nomer.Checked = True Then
                            NewNomerStranica = String.Format("{0:0000}", CDbl_Text(NewNomerStranica))
                        End If
                    End If
                End If
            End If

            ' Prefix and suffix are added after padding and only to numbers whose Dopolnitelno box
            ' is checked.
            If FOknoNumeration.Check_NomerPrefiks.Checked = True Then
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    NewNomerList = NomerPrefiks & NewNomerList
                End If
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    NewNomerStranica = NomerPrefiks & NewNomerStranica
                End If
            End If
            If FOknoNumeration.Check_NomerSuffiks.Checked = True Then
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomeraListov.Checked Then
                    NewNomerList = NewNomerList & NomerSuffiks
                End If
                If FOknoNumeration.Check_DopolnitelnoIzmenitNomerStranici.Checked Then
                    NewNomerStranica = NewNomerStranica & NomerSuffiks
                End If
            End If

            ' A skipped title keeps the sheet counter but advances the page counter, and nothing
            ' is edited or recorded for it.
            If FOknoNumeration.Check_PropuskTitul.Checked = True And NameShtampForma = ShtampFormaTitul Then
                NewNomer = NewNomer
                NewKolvoListovVNomerePropuskTitul = NewKolvoListovVNomerePropuskTitul + 1
            Else
                '---
                'НОМЕРА ЛИСТОВ
                'Назначаем НОВЫЕ значения
                If FOknoNumeration.Check_IzmenitNomeraListov.Checked = True Then
                    'Номер Первого Листа
                    If FOknoNumeration.Check_NaPervomNomeraListov.Checked = False And NumSR = 0 Then
                        ' Same first-row rule as UpdateTablNomera; here row 0 is neither edited in
                        ' the drawing nor recorded in Tablica.
                        NewNomer = NewNomer - 1
                    Else
                        ' Same fallback order as in UpdateTablNomera, with the code field's height
                        ' halved.
                        NovayaStile = StilNomerLista
                        NewX = CDbl_Text(VisotaNomerLista)
                        If NovayaStile = "" Then
                            NovayaStile = StilVsegoListov
                            NewX = CDbl_Text(VisotaVsegoListov)
                            If NovayaStile = "" Then
                                NovayaStile = StilNaimenovanie
                                NewX = CDbl_Text(VisotaNaimenovanie)
                                If NovayaStile = "" Then
                                    NovayaStile = StilShifer
                                    NewX = CDbl_Text(VisotaShifer) / 2
                                    If NovayaStile = "" Then
                                        NovayaStile = StilNomerovIzmenit
                                        ' The default height is scaled by this row's frame scale.
                                        NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                    End If
                                End If
                            End If
                        End If

                        ' The drawing is edited only in the full run; NumSR is passed as the
                        ' Print1Tablica row to update, since this routine walks Print1Tablica
                        ' directly.
                        If ObnovitTablicu = False Then
                            Call SubIzmenitNomerLista(NomerStariiListaSushestvuet, _
                                                      StariiNomerSozdanSpomoshiu, _
                                                      NumSR, IDtextaNomerLista, IDblokaNomerLista, _
                                                      NameAtributaNomerLista, _
                                                      MinPointX, MinPointY, _
                                                      NameShtampForma, RamkaSloi, MashtabRamki, _
                                                      NewNomerList, NovayaStile, _
                                                      NewX, _
                                                      FontNomerText)
                        End If

                        'Сохраняем ненумеровочные Значения
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerList, NumSR).Value = StarNomerList
                        ' Old and new sheet texts are recorded in both modes, so the table-only
                        ' run still shows what would change.
                        FOknoNumeration.Tablica.Item(NumerColumnNewNomerList, NumSR).Value = NewNomerList
                    End If
                End If
                ' Totals are handled only on first-sheet forms and only with the NaPervom box for
                ' totals checked.
                If FOknoNumeration.Check_IzmenitVsegoListov.Checked = True Then
                    '---
                    'НОМЕРА ВСЕГО ЛИСТОВ
                    '
                    Dim NaPervomVsego As Boolean
                    If FOknoNumeration.Check_NaPervomVsegoListov.Checked = True Then
                        NaPervomVsego = True
                    Else
                        NaPervomVsego = False
                    End If
                    ' The value handed to SubIzmenitVsegoListov is the document total as text; the
                    ' helper writes it only when the group-size column holds the document-total
                    ' marker and writes the group size otherwise.
                    If NaPervomVsego = True And PervaiaVtoraiaList = 1 Then
                        NovayaStile = StilVsegoListov
                        NewX = CDbl_Text(VisotaVsegoListov)
                        If NovayaStile = "" Then
                            NovayaStile = StilNomerLista
                            NewX = CDbl_Text(VisotaNomerLista)
                            If NovayaStile = "" Then
                                NovayaStile = StilNaimenovanie
                                NewX = CDbl_Text(VisotaNaimenovanie)
                                If NovayaStile = "" Then
                                    NovayaStile = StilShifer
                                    NewX = CDbl_Text(VisotaShifer) / 2
                                    If NovayaStile = "" Then
                                        NovayaStile = StilNomerovIzmenit
                                        NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                    End If
                                End If
                            End If
                        End If

                        FontNomerText = ""
                        '
                        If ObnovitTablicu = False Then
                            ' The document total is passed both as text and as a number; the
                            ' helper uses the text.
                            Call SubIzmenitVsegoListov(NomerStariiVsegoListovSushestvuet, _
                                                       StariiNomerVsegoListovSozdanSpomoshiu, _
                                                       NumSR, VsegoVtorihListovUetoiRamki, _
                                                       IDtextaVsegoListov, IDblokaVsegoListov, _
                                                       NameAtributaVsegoListov, _
                                                       MinPointX, MinPointY, _
                                                       NameShtampForma, RamkaSloi, MashtabRamki, _
                                                       CStr(KolvoListovVRamke), NovayaStile, NewX, FontNomerText, KolvoListovVRamke)
                        End If

                        'Сохраняем ненумеровочные Значения
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerVsegoList, NumSR).Value = StarVsegoListov
                        ' With the document-total marker only row 0 records KolvoListovVRamke;
                        ' otherwise each first sheet records its group size.
                        If VsegoVtorihListovUetoiRamki = ZnacZnachStranicaVsego Then
                            If NumSR = 0 Then
                                FOknoNumeration.Tablica.Item(NumerColumnNewNomerVsegoList, NumSR).Value = KolvoListovVRamke
                            End If
                        Else
                            FOknoNumeration.Tablica.Item(NumerColumnNewNomerVsegoList, NumSR).Value = VsegoVtorihListovUetoiRamki
                        End If
                    End If
                End If
                ' Page section with its own first-row box and the longer fallback chain.
                If FOknoNumeration.Check_IzmenitNomerStranici.Checked = True Then
                    '---
                    'НОМЕРА СТРАНИЦ
                    '
                    If FOknoNumeration.Check_NaPervomNomerStranici.Checked = False And NumSR = 0 Then
                        ' Row 0 gets no page number; the counter steps back here and forward again
                        ' at the end of the row.
                        NewKolvoListovVNomerePropuskTitul = NewKolvoListovVNomerePropuskTitul - 1
                    Else
                        ' Page fallback order: page number, sheet number, total, name field, code
                        ' field at half height, then the module default.
                        NovayaStile = StilNomerStranici
                        NewX = CDbl_Text(VisotaNomerStranici)
                        If NovayaStile = "" Then
                            NovayaStile = StilNomerLista
                            NewX = CDbl_Text(VisotaNomerLista)
                            If NovayaStile = "" Then
                                NovayaStile = StilVsegoListov
                                NewX = CDbl_Text(VisotaVsegoListov)
                                If NovayaStile = "" Then
                                    NovayaStile = StilNaimenovanie
                                    NewX = CDbl_Text(VisotaNaimenovanie)
                                    If NovayaStile = "" Then
                                        NovayaStile = StilShifer
                                        NewX = CDbl_Text(VisotaShifer) / 2
                                        If NovayaStile = "" Then
                                            NovayaStile = StilNomerovIzmenit
                                            NewX = CDbl_Text(VisotaNomerovIzmenit) * MashtabRamki
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' As for sheet numbers, the drawing is edited only in the full run.
                        If ObnovitTablicu = False Then
                            Call SubIzmenitNomerStranici(NomerStariiStraniciSushestvuet, _
                                                         StariiNomerStraniciSozdanSpomoshiu, _
                                                         NumSR, IDtextaNomerStranici, IDblokaNomerStranici, _
                                                         NameAtributaNomerStranici, _
                                                         MinPointX, MinPointY, _
                                                         NameShtampForma, RamkaSloi, MashtabRamki, _
                                                         NewNomerStranica, NovayaStile, NewX, FontNomerText)
                        End If

                        'Сохраняем ненумеровочные Значения
                        FOknoNumeration.Tablica.Item(NumerColumnStarNomerStranica, NumSR).Value = StarNomerStranici
                        ' The new page text is recorded in both modes.
                        FOknoNumeration.Tablica.Item(NumerColumnNewNomerStranica, NumSR).Value = NewNomerStranica
                    End If
                End If
                ' Both counters advance once per processed row; skipped titles advance only the
                ' page counter.
                NewNomer = NewNomer + 1
                NewKolvoListovVNomerePropuskTitul = NewKolvoListovVNomerePropuskTitul + 1
            End If
        Next
        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Value = 0


        ' Regeneration belongs to the editing run only.
        If ObnovitTablicu = False Then
            '--- 5. ПОСЛЕ
            If FOknoNumeration.Check_RegenPosle.Checked = True Then
                ThisDrawing.Regen(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds Tablica with one row per Print1Tablica sheet, leaving out titles when they are
    ''' skipped, and works out group numbering in three passes: numbering groups that start at
    ''' first-sheet forms, storing each group's size, then building the dotted group number. The
    ''' callers fill every other column afterwards.
    ''' </summary>
    Private Sub SubZapolnitTablicuNomerov()
        On Error Resume Next

        Dim PervyiList As Integer
        Dim InputNumero As Double
        Dim NomerBolshogoShtampa As String
        Dim NomerListaMalenkogoShtampa As String
        Dim Numerovocnii As Integer
        Dim SchetchikMalenkogoShtampa As Integer
        'Проверка
        With FOknoNumeration
            ' Clearing drops all rows and their values from any earlier run before the new rows
            ' are added.
            .Tablica.Rows.Clear()

            ' Old and new column pairs are shown only for the numbers the user chose to change.
            If .Check_IzmenitNomeraListov.Checked = True Then
                .Tablica.Columns.Item(NumerColumnStarNomerList).Visible = True
                .Tablica.Columns.Item(NumerColumnNewNomerList).Visible = True
            Else
                .Tablica.Columns.Item(NumerColumnStarNomerList).Visible = False
                .Tablica.Columns.Item(NumerColumnNewNomerList).Visible = False
            End If
            If .Check_IzmenitNomerStranici.Checked = True Then
                .Tablica.Columns.Item(NumerColumnStarNomerStranica).Visible = True
                .Tablica.Columns.Item(NumerColumnNewNomerStranica).Visible = True
            Else
                .Tablica.Columns.Item(NumerColumnStarNomerStranica).Visible = False
                .Tablica.Columns.Item(NumerColumnNewNomerStranica).Visible = False
            End If
            If .Check_IzmenitVsegoListov.Checked = True Then
                .Tablica.Columns.Item(NumerColumnStarNomerVsegoList).Visible = True
                .Tablica.Columns.Item(NumerColumnNewNomerVsegoList).Visible = True
            Else
                .Tablica.Columns.Item(NumerColumnStarNomerVsegoList).Visible = False
                .Tablica.Columns.Item(NumerColumnNewNomerVsegoList).Visible = False
            End If

            'ТОЧНО
            InputNumero = CDbl_Text(.Text_NomerNachalo.Text)
            ' Numerovocnii is the next group number, NomerBolshogoShtampa the current group's
            ' number as text, SchetchikMalenkogoShtampa the position inside the current group, and
            ' InputNumero counts every added row.
            Numerovocnii = CInt(InputNumero)
            NomerBolshogoShtampa = CStr(InputNumero)
            ' The in-group position starts at 1, so sheets before the first first-sheet form are
            ' numbered 1, 2, … inside the starting group.
            SchetchikMalenkogoShtampa = 1
            '
            For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
                ' The form sets PervyiList; because it is declared outside the loop, a form
                ' matching none of the constants keeps the previous row's code.
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaPerviiList Then
                    PervyiList = 1
                End If
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaSymovoPole3 Then
                    PervyiList = 1
                End If
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaDopList Then
                    PervyiList = 2
                End If
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaSPDShtamp Then
                    PervyiList = 1
                End If
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaSPDShtampDopList Then
                    PervyiList = 2
                End If
                If FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value = ShtampFormaTitul Then
                    PervyiList = 0
                End If
                ' A skipped title adds no row and changes no counter.
                If FOknoNumeration.Check_PropuskTitul.Checked = True And PervyiList = 0 Then
                Else
                    ' Rows.Add returns the new row's index, which every write below uses.
                    Dim Stroka As Integer = .Tablica.Rows.Add("")
                    ' A first-sheet form starts a new group: its number becomes the next group
                    ' number and the position returns to 1. With start 1 and forms Форма 3, Форма
                    ' 6, Форма 6, Форма 3, Форма 6 the groups are 1, 1, 1, 2, 2 and the positions
                    ' 1, 2, 3, 1, 2.
                    If PervyiList = 1 Then
                        'Тут сбрасывается нумератор
                        NomerBolshogoShtampa = CStr(Numerovocnii)
                        SchetchikMalenkogoShtampa = 1
                    End If
                    ' Stores i, the Print1Tablica index, as text; it differs from the Tablica row
                    ' index once a title has been skipped.
                    .Tablica.Item(NumerColumnPoPoriadku, Stroka).Value = CStr(i)
                    .Tablica.Item(NumerColumnPerviiList, Stroka).Value = CStr(PervyiList)
                    ' The running count keeps rising across groups: 1 to 5 in the example above.
                    .Tablica.Item(NumerColumnNomerListaPoPoriadku, Stroka).Value = CStr(InputNumero)
                    .Tablica.Item(NumerColumnNomerBolshoiShtamp, Stroka).Value = NomerBolshogoShtampa
                    .Tablica.Item(NumerColumnNomerListaMalenkiiShtamp, Stroka).Value = CStr(SchetchikMalenkogoShtampa)
                    '
                    InputNumero = InputNumero + 1
                    ' The next group number moves only after a first sheet, so continuation sheets
                    ' never change it.
                    If PervyiList = 1 Then
                        Numerovocnii = Numerovocnii + 1
                    End If
                    ' The position inside the group rises on every added row and is reset only by
                    ' the next first sheet.
                    SchetchikMalenkogoShtampa = SchetchikMalenkogoShtampa + 1
                End If
            Next

            'ВТОРОЙ ЭТАП - ИЩЕМ ЛИСТЫ СКОЛЬКО РАЗ В Номере Большого Листа в ПЕРВОМ ПРОХОДЕ
            Dim KolvoVtorihListovNomerUeto As String
            ' For each row the scan walks forward while the group number stays the same and keeps
            ' the last position seen, which is the group's size; later rows of a group reach the
            ' same end. In the example rows 0 to 2 get 3 and rows 3 and 4 get 2.
            For i As Integer = 0 To .Tablica.Rows.Count - 1
                PervyiList = CInt(.Tablica.Item(NumerColumnPerviiList, i).Value)
                NomerBolshogoShtampa = CStr(.Tablica.Item(NumerColumnNomerBolshoiShtamp, i).Value)
                NomerListaMalenkogoShtampa = CStr(.Tablica.Item(NumerColumnNomerListaMalenkiiShtamp, i).Value)
                KolvoVtorihListovNomerUeto = CStr(.Tablica.Item(NumerColumnNomerListaMalenkiiShtamp, i).Value)
                ' The scan starts at the row itself, so a group of one row gets its own position,
                ' 1, as its size.
                For j As Integer = i To .Tablica.Rows.Count - 1
                    If NomerBolshogoShtampa = .Tablica.Item(NumerColumnNomerBolshoiShtamp, j).Value Then
                        KolvoVtorihListovNomerUeto = CStr(.Tablica.Item(NumerColumnNomerListaMalenkiiShtamp, j).Value)
                    Else
                        Exit For
                    End If
                Next
                ' This group size is what UpdateTablNomera and StariiIzmenitNomera later write as
                ' the total of a first sheet.
                .Tablica.Item(NumerColumnVsegoVtorihListov, i).Value = KolvoVtorihListovNomerUeto
            Next

            'ТРЕТИЙ ЭТАП - Обработка знаков Большого номера Листа, когда перед тире он = 1, а после него есть номера
            For i As Integer = 0 To .Tablica.Rows.Count - 1
                ' The pass stops at the first row with no first or continuation code; every row
                ' added above has one.
                If .Tablica.Item(NumerColumnPerviiList, i).Value = "" Then
                    Exit For
                End If

                ' Each row is compared with the group numbers of its neighbours.
                NomerBolshogoShtampa = CStr(.Tablica.Item(NumerColumnNomerBolshoiShtamp, i).Value)
                ' With no row before the first one, this fixed literal stands in for the previous
                ' group number; the literal below plays the same part for the last row.
                Dim NaPervomNomereListaDopZnachNomerBolshogoLista As String = "₢₈₦₆₇₎₞₯₁₃₃ₙ₝ₚ₧₝₂ₖₕ₉"
                If i > 0 Then
                    NaPervomNomereListaDopZnachNomerBolshogoLista = CStr(.Tablica.Item(NumerColumnNomerBolshoiShtamp, i - 1).Value)
                End If
                Dim NaPervomNomereListaDopZnachNomerBolshogoListaPosle As String = "촯췯췲췮췦췊췪췫췢췺췋췥췧췿췥췡췦췃췹췦췲췹췥"
                If i < .Tablica.Rows.Count - 1 Then
                    NaPervomNomereListaDopZnachNomerBolshogoListaPosle = CStr(.Tablica.Item(NumerColumnNomerBolshoiShtamp, i + 1).Value)
                End If

                NomerListaMalenkogoShtampa = CStr(.Tablica.Item(NumerColumnNomerListaMalenkiiShtamp, i).Value)
                ' A row gets the dotted form when it shares its group number with the row before
                ' or after it, or when it is a continuation form; a first sheet alone in its group
                ' keeps the plain number. The example becomes 1.1, 1.2, 1.3, 2.1, 2.2, while two
                ' Форма 3 rows give 1 and 2.
                If (NomerBolshogoShtampa = NaPervomNomereListaDopZnachNomerBolshogoLista Or _
                    NomerBolshogoShtampa = NaPervomNomereListaDopZnachNomerBolshogoListaPosle Or _
                    CDbl_Text(CStr(.Tablica.Item(NumerColumnPerviiList, i).Value)) = 2) Then
                    ' Group 1 at position 2 becomes "1.2".
                    .Tablica.Item(NumerColumnNEWNomerBolshoiShtamp, i).Value = NomerBolshogoShtampa & ZnakLichistii & NomerListaMalenkogoShtampa
                Else
                    .Tablica.Item(NumerColumnNEWNomerBolshoiShtamp, i).Value = NomerBolshogoShtampa
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Writes a new sheet number into the drawing according to the marker of how the old one was
    ''' made and copies the text into Print1Tablica row StrokaTabliciPrint1Tablica, so the next pass
    ''' reads it as the old value. Without an old entity it creates a text only when auto-creation
    ''' is checked, and stores that text's ID, style and height so the next classification finds a
    ''' text to edit. An existing entity with an empty or unknown marker is left alone.
    ''' </summary>
    Private Sub SubIzmenitNomerLista(ByVal NomerStariiListaSushestvuet As Boolean, _
                                     ByVal StariiNomerSozdanSpomoshiu As String, _
                                     ByVal StrokaTabliciPrint1Tablica As Integer, _
                                     ByVal IDtextaNomerLista As String, ByVal IDblokaNomerLista As String, _
                                     ByVal NameAtributaNomerLista As String, _
                                     ByVal MinPointX As Double, ByVal MinPointY As Double, _
                                     ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, _
                                     ByVal MashtabActivRamki As Double, _
                                     ByVal NomerText As String, _
                                     ByVal StilNomerText As String, ByVal VisotaNomerText As Double, _
                                     ByVal FontNomerText As String)
        ' A failed CAD call is skipped without a report, and the table write after it still runs.
        On Error Resume Next

        ' The With block targets Print1Tablica, so every .Item write below goes to the source
        ' table rather than to Tablica.
        With FAOknoPrint.Print1Tablica
            If NomerStariiListaSushestvuet = True Then
                'OK
                If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                    ' Text mode edits the entity found by the stored text ID.
                    ModulAPICAD.PoNomeruIDTextIzmenit(IDtextaNomerLista, NomerText)
                    ' The new text becomes the row's old value for later runs.
                    .Item(StolbecNomerLista, StrokaTabliciPrint1Tablica).Value = NomerText
                End If
                'OK
                If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                    ' Attribute mode edits one named attribute of the block found by the stored
                    ' block ID.
                    ModulAPICAD.PoNomeruIDAtributIzmenit(IDblokaNomerLista, NameAtributaNomerLista, NomerText)
                    .Item(StolbecNomerLista, StrokaTabliciPrint1Tablica).Value = NomerText
                End If
                If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                    ' SPDS objects are addressed through the frame's minimum point, the only
                    ' location passed to that routine.
                    FOknoNumerationSPDSCSOFT.IzmenitNomerListaSPDSCSOFT(NomerText, MinPointX, MinPointY)
                    .Item(StolbecNomerLista, StrokaTabliciPrint1Tablica).Value = NomerText
                End If
            End If
            ' A missing number is created only when the auto-creation box is checked; otherwise
            ' the row stays without a sheet number.
            If NomerStariiListaSushestvuet = False Then
                'Если автоматически Все равно НУЖЕН!!!
                If FOknoNumeration.Check_NomerAutoSozdat.Checked = True Then
                    ' The returned ID replaces the parameter; row index, scale, form, frame layer,
                    ' text, style, height and font are passed to the creation call.
                    IDtextaNomerLista = FOknoNumerationAutoSozdat.AutoSozdatTextNomerListaID(StrokaTabliciPrint1Tablica, _
                                                      MashtabActivRamki, _
                                                      NameShtampForma, NameRamkaSloi, _
                                                      NomerText, _
                                                      StilNomerText, _
                                                      VisotaNomerText, _
                                                      FontNomerText)
                    ' Storing the text, its new ID, style and height lets the next classification
                    ' find this text as an existing one and edit it instead of creating another.
                    .Item(StolbecNomerLista, StrokaTabliciPrint1Tablica).Value = NomerText
                    .Item(StolbecIDtextaNomerLista, StrokaTabliciPrint1Tablica).Value = IDtextaNomerLista
                    .Item(StolbecStilNomerLista, StrokaTabliciPrint1Tablica).Value = StilNomerText
                    .Item(StolbecVisotaNomerLista, StrokaTabliciPrint1Tablica).Value = VisotaNomerText
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes the total for one sheet. With the document-total marker in the group-size column it
    ''' writes NomerVsegoListov, and an empty NomerVsegoListov removes the old total instead;
    ''' otherwise it writes the group size VsegoVtorihListovUetoiRamki and ignores NomerVsegoListov.
    ''' A missing old total is always created as a new text, with no auto-creation check, and every
    ''' written value is copied into Print1Tablica.
    ''' </summary>
    Private Sub SubIzmenitVsegoListov(ByVal NomerStariiVsegoListovSushestvuet As Boolean, _
                                      ByVal StariiNomerVsegoListovSozdanSpomoshiu As String, _
                                      ByVal StrokaTabliciPrint1Tablica As Integer, _
                                      ByVal VsegoVtorihListovUetoiRamki As String, _
                                      ByVal IDtextaVsegoListov As String, ByVal IDblokaVsegoListov As String, _
                                      ByVal NameAtributaVsegoListov As String, _
                                      ByVal MinPointX As Double, ByVal MinPointY As Double, _
                                      ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, _
                                      ByVal MashtabActivRamki As Double, _
                                      ByVal NomerVsegoListov As String, _
                                      ByVal StilNomerText As String, ByVal VisotaNomerText As Double, _
                                      ByVal FontNomerText As String, ByVal KolvoListov As Integer)
        On Error Resume Next

        ' The marker test chooses which value is written; both branches handle text, attribute and
        ' SPDS totals the same way.
        If VsegoVtorihListovUetoiRamki = ZnacZnachStranicaVsego Then
            'Дальше только если Заполнено
            If NomerVsegoListov <> Nothing Then
                ' An existing total is edited in place according to its marker.
                If NomerStariiVsegoListovSushestvuet = True Then
                    'OK
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                        ' The text found by its ID gets the document total, which then becomes the
                        ' row's old total.
                        ModulAPICAD.PoNomeruIDTextIzmenit(IDtextaVsegoListov, NomerVsegoListov)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = NomerVsegoListov
                    End If
                    'OK
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                        ModulAPICAD.PoNomeruIDAtributIzmenit(IDblokaVsegoListov, NameAtributaVsegoListov, NomerVsegoListov)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = NomerVsegoListov
                    End If
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                        FOknoNumerationSPDSCSOFT.IzmenitVsegoListovSPDSCSOFT(NomerVsegoListov, MinPointX, MinPointY)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = NomerVsegoListov
                    End If
                End If
                ' A missing total is created at once and its ID, style and height are stored, so
                ' the next pass edits it.
                If NomerStariiVsegoListovSushestvuet = False Then
                    IDtextaVsegoListov = FOknoNumerationAutoSozdat.AutoSozdatTextVsegoListovID(StrokaTabliciPrint1Tablica, MashtabActivRamki, NameShtampForma, NameRamkaSloi, NomerVsegoListov, StilNomerText, VisotaNomerText, FontNomerText)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = NomerVsegoListov
                    FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, StrokaTabliciPrint1Tablica).Value = IDtextaVsegoListov
                    FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, StrokaTabliciPrint1Tablica).Value = StilNomerText
                    FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, StrokaTabliciPrint1Tablica).Value = VisotaNomerText
                End If
            Else
                ' Removal for text totals deletes the entity and clears its value, ID, style and
                ' height, so the next pass finds no old total.
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                    ModulAPICAD.PoNomeruIDTextDelete(IDtextaVsegoListov)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                    FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                    FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                    FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                End If
                ' For an attribute only its text is blanked; the block, its ID and the attribute
                ' name stay recorded.
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                    ModulAPICAD.PoNomeruIDAtributIzmenit(IDblokaVsegoListov, NameAtributaVsegoListov, "")
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                End If
                ' SPDS totals are emptied by writing an empty text through the SPDS routine.
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                    FOknoNumerationSPDSCSOFT.IzmenitVsegoListovSPDSCSOFT("", MinPointX, MinPointY)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = ""
                End If
            End If
        Else
            ' Outside the document-total mode the group size is written, whatever value the caller
            ' passed.
            If NomerStariiVsegoListovSushestvuet = True Then
                'OK
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                    ' The text found by its ID gets the group size, for example 3 for a first
                    ' sheet with two continuation sheets.
                    ModulAPICAD.PoNomeruIDTextIzmenit(IDtextaVsegoListov, VsegoVtorihListovUetoiRamki)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = VsegoVtorihListovUetoiRamki
                End If
                'OK
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                    ModulAPICAD.PoNomeruIDAtributIzmenit(IDblokaVsegoListov, NameAtributaVsegoListov, VsegoVtorihListovUetoiRamki)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = VsegoVtorihListovUetoiRamki
                End If
                If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                    FOknoNumerationSPDSCSOFT.IzmenitVsegoListovSPDSCSOFT(VsegoVtorihListovUetoiRamki, MinPointX, MinPointY)
                    FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = VsegoVtorihListovUetoiRamki
                End If
            End If
            ' A missing total is created with the group size as its text.
            If NomerStariiVsegoListovSushestvuet = False Then
                ' The creation call receives the group size, the style and height chosen by the
                ' caller, and the font.
                IDtextaVsegoListov = FOknoNumerationAutoSozdat.AutoSozdatTextVsegoListovID(StrokaTabliciPrint1Tablica, MashtabActivRamki, NameShtampForma, NameRamkaSloi, VsegoVtorihListovUetoiRamki, StilNomerText, VisotaNomerText, FontNomerText)
                FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, StrokaTabliciPrint1Tablica).Value = VsegoVtorihListovUetoiRamki
                FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, StrokaTabliciPrint1Tablica).Value = IDtextaVsegoListov
                FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, StrokaTabliciPrint1Tablica).Value = StilNomerText
                FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, StrokaTabliciPrint1Tablica).Value = VisotaNomerText
            End If
        End If
    End Sub

    ''' <summary>
    ''' Page-number counterpart of SubIzmenitNomerLista: edits by text ID, by block ID and attribute
    ''' name or through the SPDS routine, copies the new text into Print1Tablica, and creates a text
    ''' only when auto-creation is checked. Its creation call gets no row index.
    ''' </summary>
    Private Sub SubIzmenitNomerStranici(ByVal NomerStariiNomerStraniciSushestvuet As Boolean, _
                                        ByVal StariiNomerNomerStraniciSozdanSpomoshiu As String, _
                                        ByVal StrokaTabliciPrint1Tablica As Integer, _
                                        ByVal IDtextaNomerStranici As String, ByVal IDblokaNomerStranici As String, _
                                        ByVal NameAtributaNomerStranici As String, _
                                        ByVal MinPointX As Double, ByVal MinPointY As Double, _
                                        ByVal NameShtampForma As String, ByVal NameRamkaSloi As String, _
                                        ByVal MashtabActivRamki As Double, _
                                        ByVal NomerStraniciNovii As String, _
                                        ByVal StilNomerText As String, ByVal VisotaNomerText As Double, _
                                        ByVal FontNomerText As String)
        On Error Resume Next

        ' An existing page number is edited in place according to its marker.
        If NomerStariiNomerStraniciSushestvuet = True Then
            'OK
            If StariiNomerNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                ' The text found by its ID gets the new page text.
                ModulAPICAD.PoNomeruIDTextIzmenit(IDtextaNomerStranici, NomerStraniciNovii)
                FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, StrokaTabliciPrint1Tablica).Value = NomerStraniciNovii
            End If
            'OK
            If StariiNomerNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                ModulAPICAD.PoNomeruIDAtributIzmenit(IDblokaNomerStranici, NameAtributaNomerStranici, NomerStraniciNovii)
                FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, StrokaTabliciPrint1Tablica).Value = NomerStraniciNovii
            End If
            ' SPDS page numbers are addressed through the frame's minimum point.
            If StariiNomerNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                FOknoNumerationSPDSCSOFT.IzmenitNomerStraniciSPDSCSOFT(NomerStraniciNovii, MinPointX, MinPointY)
                FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, StrokaTabliciPrint1Tablica).Value = NomerStraniciNovii
            End If
        End If
        ' A missing page number is created only when the auto-creation box is checked.
        If NomerStariiNomerStraniciSushestvuet = False Then
            'Если автоматически Все равно НУЖЕН!!!
            If FOknoNumeration.Check_NomerAutoSozdat.Checked = True Then
                ' The new text's ID, style and height are stored so the next pass edits this text
                ' instead of creating another.
                IDtextaNomerStranici = FOknoNumerationAutoSozdat.AutoSozdatTextNomerStraniciID(MashtabActivRamki, NameShtampForma, NameRamkaSloi, NomerStraniciNovii, StilNomerText, VisotaNomerText, FontNomerText)
                FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, StrokaTabliciPrint1Tablica).Value = NomerStraniciNovii
                FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerStranici, StrokaTabliciPrint1Tablica).Value = IDtextaNomerStranici
                FAOknoPrint.Print1Tablica.Item(StolbecStilNomerStranici, StrokaTabliciPrint1Tablica).Value = StilNomerText
                FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerStranici, StrokaTabliciPrint1Tablica).Value = VisotaNomerText
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the chosen kinds of number from every sheet in Print1Tablica, working from that
    ''' table alone. For each row it re-derives how each old number was made, with rules close to
    ''' those of the numbering runs, where the block rule covers ObjBlock only and needs a non-empty
    ''' stored value. It then deletes texts, blanks attributes or empties SPDS fields, and clears
    ''' the matching cells; a number with no recorded origin is left alone.
    ''' </summary>
    Public Sub SubUdalitNumeration(ByVal UdalitNomerLista As Boolean, _
                                   ByVal UdalitVsegoListov As Boolean, ByVal UdalitNomerStranici As Boolean)
        On Error Resume Next

        ' The values and flags are declared once and filled again for every row.
        Dim NomerLista As String = ""
        Dim NomerStariiListaSushestvuet As Boolean
        Dim StariiNomerSozdanSpomoshiu As String = ""
        Dim VsegoListov As String = ""
        Dim NomerStariiVsegoListovSushestvuet As Boolean
        Dim StariiNomerVsegoListovSozdanSpomoshiu As String = ""
        Dim NomerStranici As String = ""
        Dim NomerStariiStraniciSushestvuet As Boolean
        Dim StariiNomerStraniciSozdanSpomoshiu As String = ""
        Dim NameRamkaObject As String = ""
        Dim NameDoc As String = ""
        Dim NameVkladka As String = ""
        ' Document and layout names of the last activated sheet, used to skip repeated switches.
        Dim ObolochkaOpen1 As String = ""
        Dim ObolochkaOpen2 As String = ""
        Dim IDtextaNomerLista As String = ""
        Dim IDblokaNomerLista As String = ""
        Dim NameAtributaNomerLista As String = ""
        Dim IDtextaVsegoListov As String = ""
        Dim IDblokaVsegoListov As String = ""
        Dim NameAtributaVsegoListov As String = ""
        Dim IDtextaNomerStranici As String = ""
        Dim IDblokaNomerStranici As String = ""
        Dim NameAtributaNomerStranici As String = ""

        'Просинаем прерывание Нумерации
        PrervatNumeration = False

        '
        SubActivateCAD()

        'Прогрессбар
        FOknoNumeration.UserNewProgressBar.Maximum = FAOknoPrint.Print1Tablica.RowCount
        ' The bar starts at 0 and is incremented once per row below.
        FOknoNumeration.UserNewProgressBar.Value = 0

        Dim MaxPointX As Double
        Dim MaxPointY As Double
        Dim MinPointX As Double
        Dim MinPointY As Double

        ' One pass per Print1Tablica row; i is used both to read the row and to clear its cells.
        For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            '
            FOknoNumeration.UserNewProgressBar.Value += 1
            ' Cancelling stops before the current row is touched; rows already processed stay
            ' deleted.
            If PrervatNumerationProverka() = True Then
                Exit For
            End If

            ' All values come from Print1Tablica, so a run works even when Tablica is empty.
            NameDoc = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameDoc, i).Value)
            NameVkladka = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, i).Value)
            Dim DrawingFullPut As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingFullPut, i).Value)
            NameRamkaObject = CStr(FAOknoPrint.Print1Tablica.Item(StolbecRamkaObject, i).Value)
            NomerLista = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, i).Value)
            IDtextaNomerLista = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerLista, i).Value)
            IDblokaNomerLista = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerLista, i).Value)
            NameAtributaNomerLista = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerLista, i).Value)
            VsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, i).Value)
            IDtextaVsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, i).Value)
            IDblokaVsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaVsegoListov, i).Value)
            NameAtributaVsegoListov = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaVsegoListov, i).Value)
            NomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, i).Value)
            IDtextaNomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerStranici, i).Value)
            IDblokaNomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDblokaNomerStranici, i).Value)
            NameAtributaNomerStranici = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNameAtributaNomerStranici, i).Value)
            '
            MaxPointX = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaX, i).Value))
            ' The corners are only needed for the SPDS routines, which take the minimum point.
            MaxPointY = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMaxUgolTochkaY, i).Value))
            MinPointX = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaX, i).Value))
            MinPointY = CDbl_Text(CStr(FAOknoPrint.Print1Tablica.Item(StolbecTochnoMinUgolTochkaY, i).Value))
            '
            NomerStariiListaSushestvuet = False
            ' The flags and markers are reset for every row because they are declared outside the
            ' loop.
            StariiNomerSozdanSpomoshiu = ""
            NomerStariiVsegoListovSushestvuet = False
            StariiNomerVsegoListovSozdanSpomoshiu = ""
            NomerStariiStraniciSushestvuet = False
            StariiNomerStraniciSozdanSpomoshiu = ""
            '
            If NameRamkaObject = ObjBlock And IDblokaNomerLista <> "" And NameAtributaNomerLista = "" Then
                ' Only ObjBlock rows with a block ID and no attribute name switch to the text
                ' rules here.
                NameRamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            ' The SPDS separate-texts setting forces every row into the text rules.
            If FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimiTekstami.Checked = True Then
                NameRamkaObject = FAOknoPrintModul.ObjAutoCAD
            End If
            '
            If NameRamkaObject = ObjAutoCAD Or NameRamkaObject = ObjSPDS Then
                ' Same text rule as in the numbering runs: a non-empty value marks the number as
                ' existing, and the attribute marker wins over the text marker.
                If NomerLista <> "" Then
                    NomerStariiListaSushestvuet = True
                    If IDtextaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerLista <> "" And NameAtributaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiListaSushestvuet = False
                End If
                If VsegoListov <> "" Then
                    NomerStariiVsegoListovSushestvuet = True
                    If IDtextaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaVsegoListov <> "" And NameAtributaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If NomerStranici <> "" Then
                    NomerStariiStraniciSushestvuet = True
                    If IDtextaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                    If IDblokaNomerStranici <> "" And NameAtributaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    End If
                Else
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            ' For blocks a stored value is needed first; then a block ID gives the attribute
            ' marker and a text ID the text marker.
            If NameRamkaObject = ObjBlock Then
                ' A block row with IDs but an empty stored value counts as having no number and is
                ' not deleted.
                If NomerLista <> "" Then
                    NomerStariiListaSushestvuet = True
                    If IDblokaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    ElseIf IDtextaNomerLista <> "" Then
                        StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                Else
                    NomerStariiListaSushestvuet = False
                End If
                If VsegoListov <> "" Then
                    NomerStariiVsegoListovSushestvuet = True
                    If IDblokaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    ElseIf IDtextaVsegoListov <> "" Then
                        StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                Else
                    NomerStariiVsegoListovSushestvuet = False
                End If
                If NomerStranici <> "" Then
                    NomerStariiStraniciSushestvuet = True
                    If IDblokaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut
                    ElseIf IDtextaNomerStranici <> "" Then
                        StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu
                    End If
                Else
                    NomerStariiStraniciSushestvuet = False
                End If
            End If
            ' SPDS frames without a text ID have nothing to delete for that number.
            If NameRamkaObject = ObjSPDS And IDtextaNomerLista = "" Then
                NomerStariiListaSushestvuet = False
            End If
            If NameRamkaObject = ObjSPDS And IDtextaVsegoListov = "" Then
                NomerStariiVsegoListovSushestvuet = False
            End If
            If NameRamkaObject = ObjSPDS And IDtextaNomerStranici = "" Then
                NomerStariiStraniciSushestvuet = False
            End If
            ' SPDS frames of this type always have their numbers emptied through the SPDS
            ' routines.
            If NameRamkaObject = ObjSPDSCSOFT Then
                NomerStariiListaSushestvuet = True
                StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiVsegoListovSushestvuet = True
                StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
                NomerStariiStraniciSushestvuet = True
                StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS
            End If

            ' Lets the window repaint and a cancel click arrive between rows.
            Application.DoEvents()
            Application.DoEvents()

            ' Documents switch as in the other runs, with a zoom to the whole layout after each
            ' switch; there is no zoom to the single frame here.
            If ObolochkaOpen1 = NameDoc And ObolochkaOpen2 = NameVkladka Then
            Else
                ' DocActivate receives the full path, while the comparison above uses the document
                ' name.
                DocActivate(DrawingFullPut)
                LayoutActivate(NameVkladka)
                ThisDrawing.Application.ZoomAll()
            End If
            '
            ObolochkaOpen1 = NameDoc
            ' Remembered after every row so the next row on the same layout skips the switch.
            ObolochkaOpen2 = NameVkladka

            ' Each kind of number is removed only when its flag was passed as True and an old
            ' entity was found.
            If UdalitNomerLista = True Then
                ' An existing number whose marker is empty is skipped by all three tests below.
                If NomerStariiListaSushestvuet = True Then
                    If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                        ' Text numbers are deleted from the drawing, and their value, ID, style
                        ' and height are cleared so a later numbering run treats them as missing.
                        ModulAPICAD.PoNomeruIDTextDelete(IDtextaNomerLista)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerLista, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecStilNomerLista, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerLista, i).Value = ""
                    End If
                    ' Attribute numbers lose only their text; the block ID and attribute name
                    ' remain for the next numbering run.
                    If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                        ' PoNomeruIDAtributUdalitText receives the block ID and attribute name
                        ' recorded for the sheet number.
                        ModulAPICAD.PoNomeruIDAtributUdalitText(IDblokaNomerLista, NameAtributaNomerLista)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, i).Value = ""
                    End If
                    ' SPDS sheet numbers are emptied by writing an empty text at the frame's
                    ' minimum point.
                    If StariiNomerSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                        FOknoNumerationSPDSCSOFT.IzmenitNomerListaSPDSCSOFT("", MinPointX, MinPointY)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, i).Value = ""
                    End If
                End If
            End If

            ' Totals are removed by the same three rules as sheet numbers.
            If UdalitVsegoListov = True Then
                If NomerStariiVsegoListovSushestvuet = True Then
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                        ' The total text is deleted and all four of its cells are cleared.
                        ModulAPICAD.PoNomeruIDTextDelete(IDtextaVsegoListov)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecIDtextaVsegoListov, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecStilVsegoListov, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecVisotaVsegoListov, i).Value = ""
                    End If
                    ' Only the total attribute's text is cleared; the block stays.
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                        ModulAPICAD.PoNomeruIDAtributUdalitText(IDblokaVsegoListov, NameAtributaVsegoListov)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, i).Value = ""
                    End If
                    If StariiNomerVsegoListovSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                        FOknoNumerationSPDSCSOFT.IzmenitVsegoListovSPDSCSOFT("", MinPointX, MinPointY)
                        FAOknoPrint.Print1Tablica.Item(StolbecVsegoListov, i).Value = ""
                    End If
                End If
            End If
            '
            If UdalitNomerStranici = True Then
                ' Page numbers are removed by the same three rules.
                If NomerStariiStraniciSushestvuet = True Then
                    If StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiu Then
                        ' The page text is deleted and all four of its cells are cleared.
                        ModulAPICAD.PoNomeruIDTextDelete(IDtextaNomerStranici)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecIDtextaNomerStranici, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecStilNomerStranici, i).Value = ""
                        FAOknoPrint.Print1Tablica.Item(StolbecVisotaNomerStranici, i).Value = ""
                    End If
                    ' Only the page attribute's text is cleared; the block stays.
                    If StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuAtribut Then
                        ModulAPICAD.PoNomeruIDAtributUdalitText(IDblokaNomerStranici, NameAtributaNomerStranici)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, i).Value = ""
                    End If
                    ' SPDS page numbers are emptied through the SPDS routine.
                    If StariiNomerStraniciSozdanSpomoshiu = ZnacZnachStariiNomerSozdanSpomoshiuSPDS Then
                        FOknoNumerationSPDSCSOFT.IzmenitNomerStraniciSPDSCSOFT("", MinPointX, MinPointY)
                        FAOknoPrint.Print1Tablica.Item(StolbecNomerStranici, i).Value = ""
                    End If
                End If
            End If
        Next
        ' The bar is reset after the loop, also when the run was cancelled.
        FOknoNumeration.UserNewProgressBar.Value = 0

        '--- 5. ПОСЛЕ
        If FOknoNumeration.Check_RegenPosle.Checked = True Then
            ' Optional regeneration after all rows, as in the numbering runs.
            ThisDrawing.Regen(0)
        End If
    End Sub

End Module
