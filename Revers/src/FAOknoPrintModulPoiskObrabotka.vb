' Turns each found frame polyline in SpisokLWPOLYLINE into rows of the print table.
' ObrabotatParametryLWPOLYLINE works out each frame's scale, orientation, bounding box, sort keys
' and stamp data, writes them back into the entry and hands the entry to
' SubZapolnitTablicuOknoPrint, which adds one row per matching template row. After a normal search
' the frames are appended to TempSpisokLWPOLYLINE. SubStartTempPOLYLINE later reloads
' SpisokLWPOLYLINE from that store, can clear and rebuild the table in refresh mode, and then
' strips duplicate rows through FunctionPoiskKopiiVtablice and
' FunctionPoiskKopiiBlockLiniaMAXVtablice, both of which edit Print1Tablica in place. Option
' Compare Text makes every string = and <> in the module case-insensitive, including the marker
' and cell comparisons.
Option Compare Text

Module FAOknoPrintModulPoiskObrabotka

    ''' <summary>
    ''' Handles the entries of SpisokLWPOLYLINE in index order and stores the derived fields back
    ''' into each entry before its rows are built. Temp_Obnovit = True is the refresh mode used by
    ''' SubStartTempPOLYLINE. It leaves out layout activation, the UCS reset, the active-space
    ''' switch, the stamp search and the final copy into TempSpisokLWPOLYLINE, so the table gets the
    ''' stamp values already stored on the entry plus the geometry worked out again here.
    ''' </summary>
    Public Sub ObrabotatParametryLWPOLYLINE(ByVal Temp_Obnovit As Boolean)

        ' Because of On Error Resume Next, a failing statement is skipped and execution goes on
        ' with the next one, so a bad entry ends up with partial values instead of stopping the
        ' whole run.
        On Error Resume Next

        Dim PointX1 As Double
        Dim PointY1 As Double
        Dim PointX2 As Double
        Dim PointY2 As Double
        Dim PointX3 As Double
        Dim PointY3 As Double
        Dim PointX4 As Double
        Dim PointY4 As Double
        Dim Dlina(4) As Double
        Dim Visota(4) As Double

        Dim DlinaPolilinii As Double
        Dim MasshtabRamki As Double

        Dim MaksimumRamkiX As Double
        Dim MaksimumRamkiY As Double
        Dim MinimumRamkiX As Double
        Dim MinimumRamkiY As Double

        Dim SortMinRamkiX As Integer
        Dim SortMinRamkiY As Integer

        Dim RamkaFormatX As Double
        Dim RamkaFormatY As Double
        Dim RamkaOrientacia As String

        ' NomerLWPOLYLINE is not declared locally, so it is a variable from outside this method;
        ' the loops in SubSozdatTempPOLYLINE and SubStartTempPOLYLINE use the same name.
        For NomerLWPOLYLINE = 0 To SpisokLWPOLYLINE.Length - 1

            '!!! Проверка остановки !!!
            If PrervatPoiskProverka() = True Then
                ' A stop request ends the method at once, so the copy into the temporary store and
                ' FZagruzka.SubEndProcess at the end are skipped as well.
                Exit Sub
            End If

            '1 Start Print
            DlinaPolilinii = SpisokLWPOLYLINE(NomerLWPOLYLINE).DlinaPolilinii 'Length
            ' The scale starts as MashtabRamki. Only an ***SPDS*** frame with automatic SPDS
            ' scaling switched on takes MashtabSPDSCSOFT instead.
            MasshtabRamki = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki

            If SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = ("***SPDS***") And FOknoNastrShtampSPDS.Check_AutoMashtabSPDS.Checked = True Then
                MasshtabRamki = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabSPDSCSOFT
            End If

            If SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = ("***SPDS-BLOCK-REPLACE***") And FAOknoPrint.Check_MashtabPoBlock.Checked = True Then
                MasshtabRamki = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki
            End If

            If SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = ("***REVERS FORMAT***") And FAOknoPrint.Check_PoiskReversFormat.Checked = True Then
                MasshtabRamki = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki
            End If

            ' First filter: frames shorter than the smallest template length minus 2, times the
            ' frame's scale, get no row. Example: with MinIzVsehDlinPOLYLINE = 1000 and scale 2
            ' the limit is 998 * 2 = 1996, so a polyline 1990 long is dropped.
            If DlinaPolilinii < (MinIzVsehDlinPOLYLINE - 2) * MasshtabRamki Then
                GoTo mNextLWPOLYLINE
            End If

            '3 Masshtabirovanie dlin

            If FunctionShablonGetMassivVsehDlinPOLYLINE(DlinaPolilinii, MasshtabRamki) = False Then
                ' Second filter: the template helper decides from length and scale whether the
                ' frame matches a known format. On False the entry keeps the fields it had, and no
                ' job number or row is added.
                GoTo mNextLWPOLYLINE
            End If

            PointX1 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX1
            PointY1 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY1

            PointX2 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX2
            PointY2 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY2

            PointX3 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX3
            PointY3 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY3

            PointX4 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX4
            PointY4 = SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY4

            ' The square root of a squared difference is the absolute difference, so Dlina and
            ' Visota hold the horizontal and vertical extent of edges 1-2 and 1-4. Indexes 0, 2
            ' and 3 of both arrays are not used.
            Dlina(1) = Math.Sqrt((PointX1 - PointX2) * (PointX1 - PointX2))
            Visota(1) = Math.Sqrt((PointY1 - PointY2) * (PointY1 - PointY2))

            Dlina(4) = Math.Sqrt((PointX1 - PointX4) * (PointX1 - PointX4))
            Visota(4) = Math.Sqrt((PointY1 - PointY4) * (PointY1 - PointY4))

            ' Landscape is set first as the default; an empty string stands for portrait.
            RamkaOrientacia = ("Альбомная")

            '4.1 Gruboe Viravnivanie Formata
            If Math.Round(PointX1, 3) = Math.Round(PointX2, 3) Then
                ' When X1 equals X2 to three decimals, edge 1-2 is vertical, so the width comes
                ' from edge 1-4 and the height from edge 1-2; otherwise edge 1-2 is taken as the
                ' horizontal side. Example: (0,0),(0,297),(420,297),(420,0) gives width 420 and
                ' height 297, and since 297 <= 420 the frame is landscape. A square frame also
                ' counts as landscape.
                If Visota(1) <= Dlina(4) Then
                    RamkaOrientacia = ("Альбомная")
                Else
                    RamkaOrientacia = ("") 'portret
                End If
                RamkaFormatX = Dlina(4)
                RamkaFormatY = Visota(1)
            Else
                If Visota(4) <= Dlina(1) Then
                    RamkaOrientacia = ("Альбомная")
                Else
                    RamkaOrientacia = ("") 'portret
                End If
                RamkaFormatX = Dlina(1)
                RamkaFormatY = Visota(4)
            End If

            ' Stored before the table is filled, because SubZapolnitTablicuOknoPrint copies
            ' OrientaciaLista into the orientation column.
            SpisokLWPOLYLINE(NomerLWPOLYLINE).OrientaciaLista = RamkaOrientacia

            'maksimum

            MaksimumRamkiX = PointX1
            ' The bounding box is taken over all four vertices, so it does not depend on vertex
            ' order. It feeds the sort keys, the selection window, the stamp search and the
            ' integer copies used to find duplicates.
            If PointX2 > MaksimumRamkiX Then MaksimumRamkiX = PointX2
            If PointX3 > MaksimumRamkiX Then MaksimumRamkiX = PointX3
            If PointX4 > MaksimumRamkiX Then MaksimumRamkiX = PointX4

            MaksimumRamkiY = PointY1
            If PointY2 > MaksimumRamkiY Then MaksimumRamkiY = PointY2
            If PointY3 > MaksimumRamkiY Then MaksimumRamkiY = PointY3
            If PointY4 > MaksimumRamkiY Then MaksimumRamkiY = PointY4

            'minimum

            MinimumRamkiX = PointX1
            If PointX2 < MinimumRamkiX Then MinimumRamkiX = PointX2
            If PointX3 < MinimumRamkiX Then MinimumRamkiX = PointX3
            If PointX4 < MinimumRamkiX Then MinimumRamkiX = PointX4

            MinimumRamkiY = PointY1
            If PointY2 < MinimumRamkiY Then MinimumRamkiY = PointY2
            If PointY3 < MinimumRamkiY Then MinimumRamkiY = PointY3
            If PointY4 < MinimumRamkiY Then MinimumRamkiY = PointY4

            '''''

            SpisokLWPOLYLINE(NomerLWPOLYLINE).FormatLista = FunctionShablonGetStringFormat(DlinaPolilinii, RamkaFormatX, RamkaFormatY, RamkaOrientacia, MasshtabRamki)

            ' FormatLista is set just above, before this progress report and before
            ' SubZapolnitTablicuOknoPrint compares it with the template table's format column. The
            ' report passes the caption, the total count, the current index and the frame's
            ' document, space and format.
            FZagruzka.StartZagruzkaProcess(FAOknoPrint.TXT_AddTablicaFormati.Text, SpisokLWPOLYLINE.Length, NomerLWPOLYLINE, SpisokLWPOLYLINE(NomerLWPOLYLINE).NameDoc, SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo, SpisokLWPOLYLINE(NomerLWPOLYLINE).FormatLista)

            ' Drawing-side steps run only in a normal search and never for entries marked
            ' ***REVERS NOVICHEK***.
            If Temp_Obnovit = False And SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject <> "***REVERS NOVICHEK***" Then

                'Aktiv Vkladok
                If FAOknoPrint.Option_PolniiPoisk.Checked = True Then

                    ' Only with full search is the frame's own layout activated, before
                    ' UCSSetWorld and before the selection window further down is built from the
                    ' corner coordinates.
                    LayoutActivate(SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo)

                End If

                UCSSetWorld()
            End If

            'SortMinX + SortMinY

            SortMinRamkiX = CInt(Fix(MinimumRamkiX))
            ' Fix truncates toward zero before CInt, so 1234.9 gives 1234 and -12.7 gives -12. By
            ' default the sort key is the lower-left corner of the bounding box.
            SortMinRamkiY = CInt(Fix(MinimumRamkiY))

            If FAOknoPrint.Check_SortirovkaPoNizu.Checked = True Then
                SortMinRamkiX = CInt(Fix(MinimumRamkiX))
                SortMinRamkiY = CInt(Fix(MinimumRamkiY))
            End If

            ' The top-sort option is checked last, so when both sort options are on, the
            ' upper-right corner wins.
            If FAOknoPrint.Check_SortirovkaPoVerhu.Checked = True Then
                SortMinRamkiX = CInt(Fix(MaksimumRamkiX))
                SortMinRamkiY = CInt(Fix(MaksimumRamkiY))
            End If

            ' Tolerance index 0 leaves the truncated keys as they are.
            If FAOknoPrint.Combo_Dopusk.SelectedIndex = 0 Then

            End If

            ' Tolerance index 1 snaps the keys down to a grid of 10 units, or of 10 times the
            ' scale when scale-aware tolerance is on, so frames in the same band get equal keys.
            ' Example: key 1234 with scale 2.5 gives a step of 25 and Fix(49.36) = 49, so the key
            ' becomes 1225; without scale it becomes 1230. The product is stored in an Integer, so
            ' a fractional step gets rounded.
            If FAOknoPrint.Combo_Dopusk.SelectedIndex = 1 Then
                If FOknoNastrObshii.Check_UchetMashtabDopusk.Checked = True Then
                    SortMinRamkiX = Fix(SortMinRamkiX / (10 * MasshtabRamki)) * (10 * MasshtabRamki)
                    SortMinRamkiY = Fix(SortMinRamkiY / (10 * MasshtabRamki)) * (10 * MasshtabRamki)
                Else
                    SortMinRamkiX = Fix(SortMinRamkiX / 10) * 10
                    SortMinRamkiY = Fix(SortMinRamkiY / 10) * 10
                End If
            End If

            ' Tolerance index 2 works the same way with a step of 100, or of 100 times the scale;
            ' for example 1234 becomes 1200 without scale.
            If FAOknoPrint.Combo_Dopusk.SelectedIndex = 2 Then
                If FOknoNastrObshii.Check_UchetMashtabDopusk.Checked = True Then
                    SortMinRamkiX = Fix(SortMinRamkiX / (100 * MasshtabRamki)) * (100 * MasshtabRamki)
                    SortMinRamkiY = Fix(SortMinRamkiY / (100 * MasshtabRamki)) * (100 * MasshtabRamki)
                Else
                    SortMinRamkiX = Fix(SortMinRamkiX / 100) * 100
                    SortMinRamkiY = Fix(SortMinRamkiY / 100) * 100
                End If
            End If

            SpisokLWPOLYLINE(NomerLWPOLYLINE).SortMinCoordX = SortMinRamkiX
            SpisokLWPOLYLINE(NomerLWPOLYLINE).SortMinCoordY = SortMinRamkiY

            ' The exact corners are kept as Double for the coordinate columns. The Celoe fields
            ' below keep truncated integers of the corners and of the width and height, and the
            ' duplicate searches compare these integers.
            SpisokLWPOLYLINE(NomerLWPOLYLINE).MaxUgolTochkaX = MaksimumRamkiX
            SpisokLWPOLYLINE(NomerLWPOLYLINE).MaxUgolTochkaY = MaksimumRamkiY
            SpisokLWPOLYLINE(NomerLWPOLYLINE).MinUgolTochkaX = MinimumRamkiX
            SpisokLWPOLYLINE(NomerLWPOLYLINE).MinUgolTochkaY = MinimumRamkiY

            'new copy
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMaxZnacX = CInt(Fix(MaksimumRamkiX))
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMaxZnacY = CInt(Fix(MaksimumRamkiY))
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMinZnacX = CInt(Fix(MinimumRamkiX))
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMinZnacY = CInt(Fix(MinimumRamkiY))
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeRamkaDlina = CInt(Fix(RamkaFormatX))
            SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeRamkaVisota = CInt(Fix(RamkaFormatY))

            ''Aktiv Prostranstv
            If Temp_Obnovit = False And SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject <> "***REVERS NOVICHEK***" Then
                ' Reads a property of the active space by name through late binding and compares
                ' it with a fixed string. ActiveSpace is set to False only when both that value
                ' and the frame's AktivProstranstvo differ from the string.
                If CallByName(ThisDrawing.ActiveSpace, "⏹⏙⏔⏟", CallType.Get) <> "쓏쓬쓠쓠쓪" Then
                    If SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo <> "쓏쓬쓠쓠쓪" Then
                        ThisDrawing.ActiveSpace = False
                    End If
                End If

                '10 Ramka SPDS Shtamp

                Dim IDbloka As String

                ' With full search, the bounding box is passed to Utility.UserSelect as two 3D
                ' corner points with Z = 0.
                If FAOknoPrint.Option_PolniiPoisk.Checked = True Then

                    Dim Point1(2) As Double
                    Dim Point2(2) As Double

                    Point1(0) = MinimumRamkiX
                    Point1(1) = MinimumRamkiY
                    Point1(2) = 0

                    Point2(0) = MaksimumRamkiX
                    Point2(1) = MaksimumRamkiY
                    Point2(2) = 0

                    ThisDrawing.Utility.UserSelect(Point1, Point2)

                    ' The two DoEvents calls let the application handle pending window messages
                    ' before the stamp search goes on.
                    Application.DoEvents()
                    Application.DoEvents()

                End If

                ' IDbloka starts empty for each frame and is then handed to FunctionShtampForma
                ' and GetTekstAll. In the next condition VB evaluates And before Or. The empty
                ' branch, with no stamp search, is taken for every ***REVERS FORMAT*** frame. It
                ' is taken for an ***SPDS*** frame only when EtoRamkaSPDSCSFull equals the fixed
                ' marker and the separate-block stamp option is off.
                IDbloka = ""

                'ramkaSPDSOBJECT + formasshtampa
                If SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = ("***REVERS FORMAT***") Or SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject = ("***SPDS***") And SpisokLWPOLYLINE(NomerLWPOLYLINE).EtoRamkaSPDSCSFull = ("Ӓ") And (FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = False) Then

                    '''''''''''''''''''''''''''''''''''''

                Else

                    ' The stamp search runs only with full search, and its order matters. The
                    ' bottom offset is found and stored first. The stamp form is then found using
                    ' that offset, the stamp coordinates are worked out from the form and offset,
                    ' and only then does GetTekstAll read the title-block texts for this entry.
                    If FAOknoPrint.Option_PolniiPoisk.Checked = True Then

                        'Otstup poiska snizu
                        Dim OtstupSnizuRamki As String
                        Dim FormaShtampov As String
                        ' The offset is computed from the lower-right area of the bounding box
                        ' (max X, min Y) and the frame's scale.
                        OtstupSnizuRamki = FunctionShtampFormaOtstupSnizuRamki(MaksimumRamkiX, MinimumRamkiY, MasshtabRamki)

                        SpisokLWPOLYLINE(NomerLWPOLYLINE).OtstupSnizuRamki = OtstupSnizuRamki

                        ' Uses the same corner, scale and offset as the offset search, so the
                        ' offset must be computed first.
                        FormaShtampov = FunctionShtampForma(MaksimumRamkiX, MinimumRamkiY, MasshtabRamki, OtstupSnizuRamki, IDbloka)

                        SpisokLWPOLYLINE(NomerLWPOLYLINE).ShtampForma = FormaShtampov

                        SubPoluchitKoordinatiShtamp(FormaShtampov, MaksimumRamkiX, MaksimumRamkiY, MinimumRamkiY, OtstupSnizuRamki, MasshtabRamki)

                        ' Runs last, after the selection window and the stamp coordinates have
                        ' been set for this frame.
                        GetTekstAll(NomerLWPOLYLINE, IDbloka)

                    End If

                End If

                ' When the layer field holds the fixed marker string, the layer is looked up from
                ' the bounding box instead.
                If SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaSloi = "܀" Then

                    'Ramka Massiv Tonkii
                    SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaSloi = FunctionPoluchitSloiRamkiSPDSExtension(MaksimumRamkiX, MaksimumRamkiY, MinimumRamkiX, MinimumRamkiY)
                    'Ramka Massiv Tonkii End

                    'удалить данные из проверки данных
                    SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaNomerLista = ""
                    ' Together with the line above, all four stored text IDs for sheet number,
                    ' sheet count, title and code are cleared for such a frame.
                    SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaVsegoListov = ""
                    SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaNaimenovanie = ""
                    SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaShifr = ""

                End If

            End If

            'Zerkalo + Objazat
            SpisokLWPOLYLINE(NomerLWPOLYLINE).ZadanieNomer = PublicNomerZadanie

            ''''''''''''''''''''tablica+++'''''''''''''''''''''
            Call SubZapolnitTablicuOknoPrint(NomerLWPOLYLINE)

' Target of both filter jumps, placed just before Next. A skipped entry therefore gets neither the
' current job number PublicNomerZadanie nor any table rows; every other entry gets both, whether
' or not it went through the stamp search.
mNextLWPOLYLINE:
        Next

        ' After a normal search the processed entries are appended to the temporary store. A
        ' refresh (True) does not append them again, since SpisokLWPOLYLINE was loaded from that
        ' store.
        If Temp_Obnovit = False Then
            SubSozdatTempPOLYLINE()
        End If

        ' Closes the progress display; this is reached only when the loop ends without a stop
        ' request.
        FZagruzka.SubEndProcess()

    End Sub

    'NomerString
    Public Sub SubZapolnitTablicuOknoPrint(ByVal NomerLWPOLYLINE As Integer)

        ' Adds one row to Print1Tablica for each template row whose format column equals the
        ' frame's FormatLista. A frame with no matching template gets no row, and a frame matching
        ' two template rows gets two. Frame data come from the SpisokLWPOLYLINE entry at the given
        ' index, and print settings come from the matching template row.
        On Error Resume Next


        '''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''Общая проверка остановки №1'''''''''
        If PrervatPoiskProverka() = True Then
            ' A stop request adds no rows for this frame.
            Exit Sub
        End If
        '''''''''''''''''''''''''''''
        ''' Filtr Fromat

        Dim Print1Tablica As DataGridView

        Print1Tablica = FAOknoPrint.Print1Tablica

        Dim NomerShablonString As Integer

        ' The whole template table is scanned with no early exit, which is how one frame can
        ' produce several rows.
        For NomerShablonString = 0 To FAOknoShablon.Tablica.RowCount - 1

            ' Text comparison, so formats differing only in letter case still match.
            If SpisokLWPOLYLINE(NomerLWPOLYLINE).FormatLista = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnFormat, NomerShablonString).Value Then
                'add string
                Print1Tablica.Rows.Add(New String() {""})

                'Nomer Stroki
                Dim NomerStroki As Integer
                ' The new row is always the last one, so its index is Rows.Count - 1; the visible
                ' row number written below is that index plus 1.
                NomerStroki = Print1Tablica.Rows.Count - 1

                'Videlit stroku
                SubVidelitStroku(FAOknoPrint.Print1Tablica, NomerStroki)

                'Nomer String
                Print1Tablica.Item(StolbecNomerStroka, NomerStroki).Value = NomerStroki + 1

                'Zadania
                Print1Tablica.Item(StolbecZadanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).ZadanieNomer
                'NameDoc
                Print1Tablica.Item(StolbecNameDoc, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameDoc
                'AktivProstranstvo
                Print1Tablica.Item(StolbecNameVkladka, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).AktivProstranstvo
                'FormatLista
                Print1Tablica.Item(StolbecFormatLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).FormatLista
                'Kolichestvo
                Print1Tablica.Item(StolbecKolichestvo, NomerStroki).Value = ("Ӓ")
                'PechatNaListe
                Print1Tablica.Item(StolbecPechatNaListe, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnList, NomerShablonString).Value
                'Printer
                Print1Tablica.Item(StolbecPrinter, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnPrinter, NomerShablonString).Value
                'StilPechati
                Print1Tablica.Item(StolbecStilPechati, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnStyle, NomerShablonString).Value
                'PechatIliNet
                If Print1Tablica.Item(StolbecPrinter, NomerStroki).Value <> "" And Print1Tablica.Item(StolbecPechatNaListe, NomerStroki).Value <> "" And Print1Tablica.Item(StolbecPechatNaListe, NomerStroki).Value <> "НеПечат" And Print1Tablica.Item(StolbecPrinter, NomerStroki).Value <> "" And Print1Tablica.Item(StolbecPrinter, NomerStroki).Value <> "НеПечат" And Print1Tablica.Item(StolbecStilPechati, NomerStroki).Value <> "" And Print1Tablica.Item(StolbecStilPechati, NomerStroki).Value <> "НеПечат" And Print1Tablica.Item(StolbecStilPechati, NomerStroki).Value <> "" Then
                    ' The print flag is True only when printer, sheet and style are all non-empty
                    ' and none of them is "НеПечат"; otherwise it is False.
                    Print1Tablica.Item(StolbecPechatIliNet, NomerStroki).Value = True
                Else
                    Print1Tablica.Item(StolbecPechatIliNet, NomerStroki).Value = False
                End If
                'MashtabPechati
                Print1Tablica.Item(StolbecMashtabPechati, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnScale, NomerShablonString).Value
                'SmecheniePechati
                Print1Tablica.Item(StolbecSmecheniePechati, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnSmechenie, NomerShablonString).Value
                'OrientaciaLista
                Print1Tablica.Item(StolbecOrientaciaLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).OrientaciaLista
                'Perevorot
                Print1Tablica.Item(StolbecPerevorotLista, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnPerevorot, NomerShablonString).Value
                'PrirostLista
                Print1Tablica.Item(StolbecPrirostLista, NomerStroki).Value = FAOknoShablon.Tablica.Item(FAOknoShablonModul.ShabColumnPrirost, NomerShablonString).Value

                'PokazatRamku
                Print1Tablica.Item(StolbecPokazatRamku, NomerStroki).Value = FAOknoPrint.TXT_TablPokazat.Text

                '''''''''''''''''''''''''''''''''''''''''''
                '''''''''''''''''''''''''''''''''''''''''''

                'RamkaSloi
                Print1Tablica.Item(StolbecRamkaSloi, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaSloi
                'RamkaObject
                Print1Tablica.Item(StolbecRamkaObject, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).RamkaObject
                'SortMinCoordX
                Print1Tablica.Item(StolbecSortMinCoordX, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).SortMinCoordX
                'SortMinCoordY
                Print1Tablica.Item(StolbecSortMinCoordY, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).SortMinCoordY

                'Koordinati 4 tochki

                Print1Tablica.Item(StolbecPrintPointX1, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX1)
                Print1Tablica.Item(StolbecPrintPointY1, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY1)

                'new change
                Print1Tablica.Item(StolbecPrintPointX2, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).PointX3)
                ' The second point columns take vertex 3, so the two point column pairs hold
                ' vertices 1 and 3, which are opposite corners when the four vertices run around
                ' the rectangle in order.
                Print1Tablica.Item(StolbecPrintPointY2, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).PointY3)

                'max + min ugol tochkami
                Print1Tablica.Item(StolbecTochnoMaxUgolTochkaX, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).MaxUgolTochkaX)
                ' These columns show the exact bounding-box corners, while the integer columns
                ' below are the ones the duplicate searches compare.
                Print1Tablica.Item(StolbecTochnoMaxUgolTochkaY, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).MaxUgolTochkaY)
                Print1Tablica.Item(StolbecTochnoMinUgolTochkaX, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).MinUgolTochkaX)
                Print1Tablica.Item(StolbecTochnoMinUgolTochkaY, NomerStroki).Value = GetFullStrInt(SpisokLWPOLYLINE(NomerLWPOLYLINE).MinUgolTochkaY)

                'new copy Max + Min Znach
                Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacX, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMaxZnacX
                ' Truncated max X and Y are among the columns FunctionPoiskKopiiVtablice compares;
                ' the min columns are copied but not compared there.
                Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacY, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMaxZnacY
                Print1Tablica.Item(StolbecPoiskKopiaCeloeMinZnacX, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMinZnacX
                Print1Tablica.Item(StolbecPoiskKopiaCeloeMinZnacY, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeMinZnacY

                'Celoe Ramka dlina visota
                Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaDlina, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeRamkaDlina
                ' Truncated width and height: FunctionPoiskKopiiVtablice needs them equal, and
                ' FunctionPoiskKopiiBlockLiniaMAXVtablice uses the width to pick which row to
                ' keep.
                Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaVisota, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).CeloeRamkaVisota

                'ShtampForma
                Print1Tablica.Item(StolbecShtampForma, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).ShtampForma

                'NomerLista
                Print1Tablica.Item(StolbecNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerLista
                'IDtextaNomerLista
                Print1Tablica.Item(StolbecIDtextaNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaNomerLista
                'IDblokaNomerLista
                Print1Tablica.Item(StolbecIDblokaNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerLista
                'NameBlokaNomerLista
                Print1Tablica.Item(StolbecNameBlokaNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerLista
                'NameAtributaNomerLista
                Print1Tablica.Item(StolbecNameAtributaNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerLista
                'StilNomerLista
                Print1Tablica.Item(StolbecStilNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).StilNomerLista
                'VisotaNomerLista
                Print1Tablica.Item(StolbecVisotaNomerLista, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VisotaNomerLista
                'VsegoListov
                Print1Tablica.Item(StolbecVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VsegoListov
                'IDtextaVsegoListov
                Print1Tablica.Item(StolbecIDtextaVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaVsegoListov
                'IDblokaVsegoListov
                Print1Tablica.Item(StolbecIDblokaVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaVsegoListov
                'NameBlokaVsegoListov
                Print1Tablica.Item(StolbecNameBlokaVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaVsegoListov
                'NameAtributaVsegoListov
                Print1Tablica.Item(StolbecNameAtributaVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaVsegoListov
                'StilVsegoListov
                Print1Tablica.Item(StolbecStilVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).StilVsegoListov
                'VisotaVsegoListov
                Print1Tablica.Item(StolbecVisotaVsegoListov, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VisotaVsegoListov
                'Naimenovanie
                Print1Tablica.Item(StolbecNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Naimenovanie
                'IDtextaNaimenovanie
                Print1Tablica.Item(StolbecIDtextaNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaNaimenovanie
                'IDblokaNaimenovanie
                Print1Tablica.Item(StolbecIDblokaNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNaimenovanie
                'NameBlokaNaimenovanie
                Print1Tablica.Item(StolbecNameBlokaNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNaimenovanie
                'NameAtributaNaimenovanie
                Print1Tablica.Item(StolbecNameAtributaNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNaimenovanie
                'StilNaimenovanie
                Print1Tablica.Item(StolbecStilNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).StilNaimenovanie
                'VisotaNaimenovanie
                Print1Tablica.Item(StolbecVisotaNaimenovanie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VisotaNaimenovanie
                'Shifr
                Print1Tablica.Item(StolbecShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Shifr
                'IDtextaShifr
                Print1Tablica.Item(StolbecIDtextaShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaShifr
                'IDblokaShifr
                Print1Tablica.Item(StolbecIDblokaShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaShifr
                'NameBlokaShifr
                Print1Tablica.Item(StolbecNameBlokaShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaShifr
                'NameAtributaShifr
                Print1Tablica.Item(StolbecNameAtributaShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaShifr
                'StilShifr
                Print1Tablica.Item(StolbecStilShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).StilShifr
                'VisotaShifr
                Print1Tablica.Item(StolbecVisotaShifr, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VisotaShifr
                'NomerStranici
                Print1Tablica.Item(StolbecNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerStranici
                'IDtextaNomerStranici
                Print1Tablica.Item(StolbecIDtextaNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDtextaNomerStranici
                'IDblokaNomerStranici
                Print1Tablica.Item(StolbecIDblokaNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerStranici
                'NameBlokaNomerStranici
                Print1Tablica.Item(StolbecNameBlokaNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerStranici
                'NameAtributaNomerStranici
                Print1Tablica.Item(StolbecNameAtributaNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerStranici
                'StilNomerStranici
                Print1Tablica.Item(StolbecStilNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).StilNomerStranici
                'VisotaNomerStranici
                Print1Tablica.Item(StolbecVisotaNomerStranici, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).VisotaNomerStranici
                'Revizia
                Print1Tablica.Item(StolbecRevizia, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Revizia
                'IDblokaRevizia
                Print1Tablica.Item(StolbecIDblokaRevizia, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaRevizia
                'NameBlokaRevizia
                Print1Tablica.Item(StolbecNameBlokaRevizia, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaRevizia
                'NameAtributaRevizia
                Print1Tablica.Item(StolbecNameAtributaRevizia, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaRevizia

                'IDRamkaSPDSCSOFT
                Print1Tablica.Item(StolbecIDRamkaSPDSCSOFT, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaSPDSCSOFT

                'Atribut1
                Print1Tablica.Item(StolbecAtribut1, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut1
                'Atribut2
                Print1Tablica.Item(StolbecAtribut2, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut2
                'Atribut3
                Print1Tablica.Item(StolbecAtribut3, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut3
                'Atribut4
                Print1Tablica.Item(StolbecAtribut4, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut4
                'Atribut5
                Print1Tablica.Item(StolbecAtribut5, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut5
                'Atribut6
                Print1Tablica.Item(StolbecAtribut6, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut6
                'Atribut7
                Print1Tablica.Item(StolbecAtribut7, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut7
                'Atribut8
                Print1Tablica.Item(StolbecAtribut8, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut8
                'Atribut9
                Print1Tablica.Item(StolbecAtribut9, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut9
                'Atribut10
                Print1Tablica.Item(StolbecAtribut10, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut10

                'NameBlok
                Print1Tablica.Item(StolbecNameBlok, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlok
                'NameBlokU
                Print1Tablica.Item(StolbecNameBlokU, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokU
                'OtstupSnizuRamki
                Print1Tablica.Item(StolbecOtstupSnizuRamki, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).OtstupSnizuRamki

                'MashtabRamki
                Print1Tablica.Item(StolbecMashtabRamki, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabRamki

                'MashtabSPDSCSOFT
                Print1Tablica.Item(StolbecMashtabSPDSCSOFT, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).MashtabSPDSCSOFT

                'IDRamkaBlock
                Print1Tablica.Item(StolbecIDRamkaBlock, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaBlock

                'NomerNameDoc
                Print1Tablica.Item(StolbecNomerNameDoc, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerNameDoc
                'NomerVkladka
                Print1Tablica.Item(StolbecNomerVkladka, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerVkladka

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'IDRamka
                Print1Tablica.Item(StolbecIDRamka, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamka

                'IDRamkaREVERSFORMAT
                Print1Tablica.Item(StolbecIDRamkaREVERSFORMAT, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).IDRamkaREVERSFORMAT


                'DrawingSave
                Print1Tablica.Item(StolbecDrawingSave, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingSave
                'DrawingFolder
                Print1Tablica.Item(StolbecDrawingFolder, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFolder
                'DrawingFullPut
                Print1Tablica.Item(StolbecDrawingFullPut, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingFullPut
                'DrawingNameRashirenie
                Print1Tablica.Item(StolbecDrawingNameRashirenie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingNameRashirenie
                'DrawingName
                Print1Tablica.Item(StolbecDrawingName, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingName
                'DrawingRashirenie
                Print1Tablica.Item(StolbecDrawingRashirenie, NomerStroki).Value = SpisokLWPOLYLINE(NomerLWPOLYLINE).DrawingRashirenie

            End If

        Next

        ' Only the local reference is cleared; the grid itself stays on the form.
        Print1Tablica = Nothing
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    End Sub


    ''' <summary>
    ''' Appends every SpisokLWPOLYLINE entry to TempSpisokLWPOLYLINE, starting at the shared write
    ''' position NomerTempPOLYLINE and moving it forward by one per entry. Example: an upper bound
    ''' of 0, NomerTempPOLYLINE = 0 and 3 new entries resize to bound 2, copy into 0..2 and leave
    ''' NomerTempPOLYLINE = 3. The final ReDim then sets the bound to 3, one slot past the last
    ''' copied entry.
    ''' </summary>
    Private Sub SubSozdatTempPOLYLINE()

        'right after main poisk
        On Error Resume Next

        ' This holds the upper bound of SpisokLWPOLYLINE, not the count, so the loop below runs
        ' from 0 to it inclusive.
        Dim VsegoObjektovNovoe As Integer

        '9 vse objekti
        VsegoObjektovNovoe = SpisokLWPOLYLINE.Length - 1
        '10 resize vse objekti temp
        ReDim Preserve TempSpisokLWPOLYLINE(TempSpisokLWPOLYLINE.Length - 1 + VsegoObjektovNovoe)

        For NomerLWPOLYLINE = 0 To VsegoObjektovNovoe

            ' The whole entry is assigned to the next temp slot, whether or not the main loop
            ' skipped it with a filter.
            TempSpisokLWPOLYLINE(NomerTempPOLYLINE) = SpisokLWPOLYLINE(NomerLWPOLYLINE)

            'Zerkalo + Objazat
            TempSpisokLWPOLYLINE(NomerTempPOLYLINE).NameDoc = TempSpisokLWPOLYLINE(NomerTempPOLYLINE).NameDoc

            '14 +1
            NomerTempPOLYLINE = NomerTempPOLYLINE + 1

        Next

        'potom
        ReDim Preserve TempSpisokLWPOLYLINE(NomerTempPOLYLINE)

        '''''''''''''''''''''''''''''


    End Sub

    ''' <summary>
    ''' Replays the temporary store. SpisokLWPOLYLINE is rebuilt from TempSpisokLWPOLYLINE, the
    ''' table is optionally cleared and refilled through ObrabotatParametryLWPOLYLINE(True), and
    ''' duplicate rows are then removed from whatever the table holds.
    ''' </summary>
    Public Sub SubStartTempPOLYLINE()

        'if 100000 дурак защита

        On Error Resume Next

        Dim TempLength As Integer

        '0 Печать Таблица++
        TempLength = TempSpisokLWPOLYLINE.Length - 1

        ' An upper bound of exactly 100000 ends the method before anything changes, and the
        ' progress display is not closed.
        If TempLength = 100000 Then
            Exit Sub
        End If

        'если обновлять таблицу Print1Tablica.Rows.Clear()
        If FOknoNastrObshii.Check_UpdateTablPrint.Checked = True Then
            ' With table refresh off, the existing rows are kept and nothing is rebuilt, yet the
            ' duplicate search below still runs on them.
            FAOknoPrint.Print1Tablica.Rows.Clear()
        End If

        'add objekti
        ReDim SpisokLWPOLYLINE(TempLength)
        ''''''''''''''''''''''''

        For NomerLWPOLYLINE = 0 To TempLength

            'если не пустая строка temp
            If TempSpisokLWPOLYLINE(NomerLWPOLYLINE).NameDoc <> ("") Then
                ' Entries with an empty NameDoc are not copied, so their slots keep the default
                ' value from the ReDim without Preserve; this covers the trailing slot left by
                ' SubSozdatTempPOLYLINE.
                SpisokLWPOLYLINE(NomerLWPOLYLINE) = TempSpisokLWPOLYLINE(NomerLWPOLYLINE)
            End If

        Next

        ''''''''''''''''''''''''
        ' Remove Dublicate

        If FOknoNastrObshii.Check_UpdateTablPrint.Checked = True Then

            'zerkalo + n+5 copia + objazat
            Call ObrabotatParametryLWPOLYLINE(True)

        End If

        ' The returned count of removed rows is not used here.
        FunctionPoiskKopiiVtablice()

        FZagruzka.SubEndProcess()

    End Sub

    ''' <summary>
    ''' Removes rows of Print1Tablica that repeat an earlier row and returns how many were removed.
    ''' It returns 0 without touching the table when ignoring duplicate frames is off or a stop was
    ''' requested. Two rows count as the same when full drawing path, tab name, truncated max X,
    ''' truncated max Y, truncated width and truncated height are all equal under text comparison.
    ''' </summary>
    Public Function FunctionPoiskKopiiVtablice() As Integer

        On Error Resume Next

        Dim Print1Tablica As DataGridView

        Print1Tablica = FAOknoPrint.Print1Tablica

        Dim nomer As Integer
        Dim NomerStringSdvig As Integer

        Dim DublicatCount As Integer
        DublicatCount = 0

        ' Checked before the stop test, so this setting alone decides whether any duplicate
        ' removal happens.
        If FOknoNastrObshii.Check_IgnorDublicatRamka.Checked = False Then
            Exit Function
        End If

        '''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''Общая проверка остановки №1'''''''''
        If PrervatPoiskProverka() = True Then
            Exit Function
        End If
        '''''''''''''''''''''''''''''

        Dim VsegoRowTablica As Integer

        VsegoRowTablica = Print1Tablica.RowCount - 1

        For nomer = 0 To Print1Tablica.RowCount - 1

            ' The progress total is the row count minus one, taken before any removal.
            FZagruzka.StartZagruzkaProcess(FAOknoPrint.TXT_PoiskDublikatov.Text, VsegoRowTablica, nomer, "", "", "")

            ' The inner loop runs from the last row down to nomer + 1, so RemoveAt only shifts
            ' rows already checked and the lowest-index copy is kept. Example: with rows 2, 5 and
            ' 7 equal and nomer = 2, row 7 and then row 5 are removed.
            For NomerStringSdvig = Print1Tablica.RowCount - 1 To nomer + 1 Step -1

                ' Each Continue For moves on to the next candidate at the first column that
                ' differs.
                If Print1Tablica.Item(StolbecDrawingFullPut, nomer).Value <> Print1Tablica.Item(StolbecDrawingFullPut, NomerStringSdvig).Value Then
                    Continue For
                End If

                If Print1Tablica.Item(StolbecNameVkladka, nomer).Value <> Print1Tablica.Item(StolbecNameVkladka, NomerStringSdvig).Value Then
                    Continue For
                End If

                If Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacX, nomer).Value <> Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacX, NomerStringSdvig).Value Then
                    Continue For
                End If

                If Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacY, nomer).Value <> Print1Tablica.Item(StolbecPoiskKopiaCeloeMaxZnacY, NomerStringSdvig).Value Then
                    Continue For
                End If

                If Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaDlina, nomer).Value <> Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaDlina, NomerStringSdvig).Value Then
                    Continue For
                End If

                If Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaVisota, nomer).Value <> Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaVisota, NomerStringSdvig).Value Then
                    Continue For
                End If

                'удаляю строку
                Print1Tablica.Rows.RemoveAt(NomerStringSdvig)
                ' Each removed row counts once, so three identical rows give a count of 2.
                DublicatCount = DublicatCount + 1

            Next

        Next

        If FOknoNastrShtampBlock.Check_TolkoVneshiiRamka.Checked = True Then
            ' The block pass runs on the table already thinned by the general pass, and its count
            ' is added to the total.
            DublicatCount = DublicatCount + FunctionPoiskKopiiBlockLiniaMAXVtablice()
        End If

        Return DublicatCount

    End Function

    ''' <summary>
    ''' Among ***SPDS-BLOCK-REPLACE*** rows with the same document name, tab, NameBlokU and
    ''' IDRamkaBlock, keeps the row with the larger truncated width. Other rows are never removed
    ''' here. It returns the number of rows deleted, or 0 on a stop request.
    ''' </summary>
    Public Function FunctionPoiskKopiiBlockLiniaMAXVtablice() As Integer

        On Error Resume Next

        Dim n1 As Integer
        Dim n2 As Integer
        Dim VsegoSchetchikBlok As Integer

        VsegoSchetchikBlok = 0

        Dim n1Count As Integer

        n1Count = FAOknoPrint.Print1Tablica.RowCount - 1

        Dim Print1Tablica As DataGridView

        Print1Tablica = FAOknoPrint.Print1Tablica

        '''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''Общая проверка остановки №1'''''''''
        If PrervatPoiskProverka() = True Then
            Exit Function
        End If
        '''''''''''''''''''''''''''''

        'ObjectSPDS

        For n1 = 0 To n1Count

            ' The progress total is n1Count, taken once before the loops.
            FZagruzka.StartZagruzkaProcess(FAOknoPrint.TXT_PoiskDublikatov.Text, n1Count, n1, "", "", "")

            ' Only block-replaced frames take part; other rows are passed over as the first row of
            ' a pair.
            If Print1Tablica.Item(StolbecRamkaObject, n1).Value <> ("***SPDS-BLOCK-REPLACE***") Then
                GoTo NextN1
            End If

            For n2 = n1 + 1 To n1Count

                ' A candidate with an empty document name is skipped before any other comparison.
                If Print1Tablica.Item(StolbecNameDoc, n2).Value = ("") Then
                    GoTo NextN2
                End If

                'filtr no ramka
                If Print1Tablica.Item(StolbecRamkaObject, n2).Value <> ("***SPDS-BLOCK-REPLACE***") Then
                    GoTo NextN2
                End If

                ''''''''''''''''''
                'filtr Document

                If Print1Tablica.Item(StolbecNameDoc, n1).Value <> Print1Tablica.Item(StolbecNameDoc, n2).Value Then
                    GoTo NextN2
                End If

                'Nazvanie Vkladok
                If Print1Tablica.Item(StolbecNameVkladka, n1).Value <> Print1Tablica.Item(StolbecNameVkladka, n2).Value Then
                    GoTo NextN2
                End If

                ''''
                'filtr name blokiU 
                'SPDS BLOKI
                '''''''''''''''

                If Print1Tablica.Item(StolbecNameBlokU, n1).Value <> Print1Tablica.Item(StolbecNameBlokU, n2).Value Then
                    GoTo NextN2
                End If

                ''''''''''''''''''''''''''
                'Dublicat + Ined (Unikal'no + odin prohod)

                If Print1Tablica.Item(StolbecIDRamkaBlock, n1).Value <> Print1Tablica.Item(StolbecIDRamkaBlock, n2).Value Then
                    ' IDRamkaBlock must match too, so pairs are only formed within rows that carry
                    ' the same block ID.
                    GoTo NextN2
                End If

                ''''''''''''''''''''''''''''''''''''''''''''
                ' filtr DlinaVisota

                'DLINA
                If Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaDlina, n1).Value >= Print1Tablica.Item(StolbecPoiskKopiaCeloeRamkaDlina, n2).Value Then

                    'удаляю строку
                    Print1Tablica.Rows.RemoveAt(n2)

                    'копии лишние удаляю-schetchik
                    n2 = n2 - 1
                    ' A tie (>=) keeps n1 and removes n2. Decreasing n2 makes Next revisit the
                    ' same index, which now holds the row that followed the removed one.
                    VsegoSchetchikBlok = VsegoSchetchikBlok + 1

                Else

                    'удаляю строку
                    Print1Tablica.Rows.RemoveAt(n1)

                    'копии лишние удаляю-schetchik
                    n1 = n1 - 1
                    ' When n2 is wider, n1 is removed. Example: rows 3 and 5 with widths 400 and
                    ' 420 remove row 3, and n1 becomes 2.
                    VsegoSchetchikBlok = VsegoSchetchikBlok + 1
                    ' Jumping to NextN1 ends the comparison for the removed row. The outer Next
                    ' brings n1 back to the same index, which now holds the next row.
                    GoTo NextN1

                End If
                ''''''''''''''''''''''''''''

NextN2:
            Next

' Target for rows that are not block-replaced and for rows just removed as n1.
NextN1:
        Next

        Return VsegoSchetchikBlok

    End Function


End Module
