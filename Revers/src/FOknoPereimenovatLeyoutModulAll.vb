' Builds and applies new names for the paper-space layouts of the active drawing through the
' FOknoPereimenovatLeyout form. The fill routine lists each non-Model layout in the form's grid
' and sorts the rows by layout number. It then proposes a name for each row with
' GetNameFileVseListi and makes that name unique with ProverkaSushestvovaniaImeni, which shares
' the NomerKopiiNameLeyout counter with the fill loop. The rename routine reads the grid's old and
' new name columns and renames layouts in ThisDrawing, so the grid must be filled before renaming.
' Each routine uses On Error Resume Next, so a failing step is skipped and the run continues.
Option Explicit On

Module FOknoPereimenovatLeyoutModulAll

    ''' <summary>
    ''' Grid column indexes used by every routine here: 0 holds the layout number, 1 the current
    ''' name and 2 the proposed name.
    ''' </summary>
    Public PereimLeyoutColumnNomer As Integer = 0
    Public PereimLeyoutColumnStaroeName As Integer = 1
    Public PereimLeyoutColumnNovoeName As Integer = 2

    Private Const CSPustoTXT As String = ""
    Private Const CSProbel As String = " "
    Private Const CSModelTXT As String = "Model"
    Private Const CSPodcerkivnanieNach As String = "_"
    ''' <summary>
    ''' Prepended to every non-Model layout name during renaming and stripped again afterwards.
    ''' </summary>
    Private Const CSPrefiksLayoutVremenno As String = "CSPrefiksLayoutVremenno"
    ''' <summary>
    ''' Separator that splits the name template into tokens in GetNameFileVseListi.
    ''' </summary>
    Private Const CSPrefiksVreden As String = "CSPrefiksVreden"
    ''' <summary>
    ''' Substituted whenever a composed or compared name comes out empty.
    ''' </summary>
    Private Const CSPustnoeSimvolU3222 As String = "CSPustnoeSimvolU3222"
    ''' <summary>
    ''' Template token keys matched in GetNameFileVseListi; any other token adds nothing to the
    ''' name.
    ''' </summary>
    Private Const CSFileNameKratkoe As String = "CSFileNameKratkoe"
    Private Const CSFileNameDlinnoe As String = "CSFileNameDlinnoe"
    Private Const CSNomerPoPoradku As String = "CSNomerPoPoradku"
    Private Const CSPolzovatel0 As String = "CSPolzovatel0"
    Private Const CSPolzovatel1 As String = "CSPolzovatel1"
    Private Const CSPolzovatel2 As String = "CSPolzovatel2"

#Region "Переименовать Layout"

    ''' <summary>
    ''' Copy counter shared between the fill loop, which resets it to zero (Nothing) before each
    ''' row, and ProverkaSushestvovaniaImeni, whose recursive calls increment it.
    ''' </summary>
    Private NomerKopiiNameLeyout As Integer = Nothing

    ''' <summary>  
    ''' Заполнить таблицу
    ''' </summary>
    Public Sub SubPereimenovatLeyoutAllZapolnitTablicu()
        On Error Resume Next

        Dim r As Integer = 0
        Dim Listi As Object
        Dim DrawingNameObject As String = CSPustoTXT
        Dim NameLeyout As String = CSPustoTXT

        Dim NomerLayout As Integer
        Dim ListMassiv As Integer


        With FOknoPereimenovatLeyout

            .Tablica.Rows.Clear()

            ' The active document is stored in ThisDrawing, which the rename routine later uses
            ' without reassigning.
            ThisDrawing = AppCAD.ActiveDocument

            DrawingNameObject = CType(ThisDrawing.Name, String)

            For Each Listi In ThisDrawing.Layouts
                NameLeyout = CType(Listi.Name, String)
                NomerLayout = CType(ThisDrawing.Layouts.Item(NameLeyout).LayoutNum, Integer)

                ' Model space is excluded, so only paper layouts get rows; r tracks the next row
                ' because Rows.Add appends at the end.
                If (NameLeyout <> CSModelTXT) Then

                    .Tablica.Rows.Add(CSPustoTXT)

                    .Tablica(PereimLeyoutColumnNomer, r).Value = CStr(NomerLayout)
                    .Tablica(PereimLeyoutColumnStaroeName, r).Value = NameLeyout
                    r += 1
                End If
            Next

            'Сортировка массива №1
            ModulDataGridView.SortStolbec1 = PereimLeyoutColumnNomer
            ' Rows are sorted by the layout number column so that tab order drives the numbering;
            ' the column is then renumbered by SubPereNumerovatStolbec.
            .Tablica.Sort(New ModulDataGridView.RowComparer1)

            ModulDataGridView.SubPereNumerovatStolbec(.Tablica, PereimLeyoutColumnNomer)

            '№ п/п в строку
            ListMassiv = 1

            ' If the start number text does not convert, On Error Resume Next skips this
            ' assignment and numbering starts at the preset 1.
            ListMassiv = CInt(.Text_StartNomer.Text)
            Dim NameTovar As String = .Text_StrokaNameFile.Text
            Dim Razdelitel As String = .Text_Razdelitel.Text

            For NomerStroki = 0 To .Tablica.Rows.Count - 1

                If (.Tablica(PereimLeyoutColumnStaroeName, NomerStroki).Value = CSModelTXT) Then
                    Continue For
                End If


                Dim NameFileZapisat As String = CSPustoTXT

                ' ListMassiv rises by one per processed row; for example, a start of 5 gives 5, 6
                ' and 7 for three layouts.
                NameFileZapisat = GetNameFileVseListi(NameTovar, NomerStroki, ListMassiv, DrawingNameObject, Razdelitel)

                If .Text_NameZamenitShto.Text <> CSPustoTXT Then
                    NameFileZapisat = NameFileZapisat.Replace(.Text_NameZamenitShto.Text, .Text_NameZamenitNa.Text)
                End If

                If (NameFileZapisat = CSPustoTXT) Then
                    NameFileZapisat = CSPustnoeSimvolU3222
                End If

                ' Reset so that each row's duplicate search starts from zero copies.
                NomerKopiiNameLeyout = Nothing

                ' The duplicate check runs only when the name changes. It compares against the old
                ' names of all rows and against the new names already written, which at this point
                ' belong to the rows above this one.
                If NameFileZapisat <> .Tablica(PereimLeyoutColumnStaroeName, NomerStroki).Value Then NameFileZapisat = ProverkaSushestvovaniaImeni(NameFileZapisat, NameFileZapisat)

                .Tablica(PereimLeyoutColumnNovoeName, NomerStroki).Value = NameFileZapisat

                ListMassiv += 1
            Next

            SubVidelitStroku(.Tablica, 0)

        End With

    End Sub

    ''' <summary>  
    ''' Переименовать
    ''' </summary>
    Public Sub SubPereimenovatAllLeyouts()
        On Error Resume Next
        Dim Listi As Object
        Dim KoncValue As Integer
        Dim ii As Integer = Nothing
        Dim NazvanieLayoutsaCAD As String
        Dim NazvanieStaroe As String,
        NazvanieNovoe As String, ThisTabName As String

        With FOknoPereimenovatLeyout

            'Natavit KoncsValue
            KoncValue = .Tablica.Rows.Count - 1

            'Progress Bar-Stolbez
            .UserNewProgressBar.Maximum = KoncValue

            'Aktivuem CAD
            SubActivateCAD()
            ' DoEvents lets the CAD window, and then the form, process pending messages after each
            ' activation.
            Application.DoEvents()
            Application.DoEvents()

            'Aktivuem program
            SubActivationProgram(FOknoPereimenovatLeyout)
            Application.DoEvents()
            Application.DoEvents()

            ' Every non-Model layout first gets the temporary prefix, so a new name can reuse
            ' another layout's current name (for example, swapping A and B) without a clash during
            ' the rename pass.
            For Each Listi In ThisDrawing.Layouts

                NazvanieLayoutsaCAD = CType(Listi.Name, String)

                If (NazvanieLayoutsaCAD <> CSModelTXT) Then
                    Listi.Name = CSPrefiksLayoutVremenno & Listi.Name
                End If
            Next

            ' Rows are processed in grid order; a cancellation detected by
            ' PrervatPereimenovatLeyoutProverka ends the loop, and the layouts not yet processed
            ' keep the prefix until the restore pass below.
            For NomerStroki = 0 To KoncValue

                'proverka na otmenu operacii
                If (PrervatPereimenovatLeyoutProverka() = True) Then
                    Exit For
                End If

                .UserNewProgressBar.Value = NomerStroki

                If (.Tablica(PereimLeyoutColumnStaroeName, NomerStroki).Value = CSModelTXT) Then
                    Continue For
                End If

                SubVidelitStroku(.Tablica, NomerStroki)

                For NumberStolb = 0 To FOknoPereimenovatLeyout.Tablica.Rows.Count - 1

                    NazvanieStaroe = CStr(.Tablica(PereimLeyoutColumnStaroeName, NomerStroki).Value)

                    NazvanieNovoe = CStr(.Tablica(PereimLeyoutColumnNovoeName, NomerStroki).Value)

                    ' The layout is looked up under its prefixed name because the first pass
                    ' renamed it.
                    NazvanieStaroe = CSPrefiksLayoutVremenno & NazvanieStaroe

                    ThisDrawing.Layouts.Item(NazvanieStaroe).Name = NazvanieNovoe

                    ' The name is read back under the prefixed key; if that lookup succeeds and
                    ' still matches, the rename did not take effect and the row's new-name cell is
                    ' blanked.
                    ThisTabName = CStr(ThisDrawing.Layouts.Item(NazvanieStaroe).Name)

                    If (ThisTabName = NazvanieStaroe) Then
                        .Tablica(PereimLeyoutColumnNovoeName, NomerStroki).Value = ""
                    End If
                Next

                System.Windows.Forms.Application.DoEvents()
                System.Windows.Forms.Application.DoEvents()

                ' ii counts the rows that got past the Model check and is reported in the
                ' completion message.
                ii += 1
            Next

            ' Any layout still carrying the prefix, such as one left by cancellation or a refused
            ' rename, has the prefix removed, which restores its earlier name.
            For Each Listi In ThisDrawing.Layouts

                NazvanieLayoutsaCAD = CStr(Listi.Name)

                If (NazvanieLayoutsaCAD <> CSModelTXT) Then
                    If NazvanieLayoutsaCAD.Contains(CSPrefiksLayoutVremenno) Then
                        NazvanieLayoutsaCAD = NazvanieLayoutsaCAD.Replace(CSPrefiksLayoutVremenno, CSPustoTXT)

                        Listi.Name = NazvanieLayoutsaCAD
                    End If
                End If

            Next

            'Progress Bar-Stolbez
            .UserNewProgressBar.Value = 0

            ' The summary is shown only when the export notification option is checked.
            If (FOknoNastrUvedomlenie.Check_UvedomlenieExport.Checked = True) Then
                Call TopMostMessageBox.Show(
                .TXT_PereimenovanoComplete.Text & Environment.NewLine & Environment.NewLine &
                .TXT_Pereimenovano.Text & CSProbel & CStr(ii) & CSProbel & .TXT_PereimenovanoListov.Text,
                NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End With

    End Sub

    ''' <summary> 
    ''' Проверка на существование имени
    ''' </summary>
    Private Function ProverkaSushestvovaniaImeni(ByVal NameVkladki As String, ByVal KopiaNameLeyout As String) As String
        On Error Resume Next

        ' Empty inputs are replaced by the placeholder constant before comparing.
        If (NameVkladki = CSPustoTXT) Then
            NameVkladki = CSPustnoeSimvolU3222
        End If


        If (KopiaNameLeyout = CSPustoTXT) Then
            KopiaNameLeyout = CSPustnoeSimvolU3222

        End If

        With FOknoPereimenovatLeyout

            ' The grid is scanned for the candidate in either name column. On a hit, the counter
            ' rises, the candidate becomes "base (n)" and a recursive call checks it. The
            ' recursive call's return value is discarded because the result is rebuilt from the
            ' shared counter below.
            For Listi = 0 To .Tablica.Rows.Count - 1
                If (.Tablica(PereimLeyoutColumnStaroeName, Listi).Value = KopiaNameLeyout) Or (.Tablica(PereimLeyoutColumnNovoeName, Listi).Value = KopiaNameLeyout) Then
                    NomerKopiiNameLeyout += 1

                    KopiaNameLeyout = NameVkladki & " (" &
                    CInt(NomerKopiiNameLeyout) & ")"

                    ProverkaSushestvovaniaImeni(NameVkladki, KopiaNameLeyout)

                    Exit For

                End If
            Next

        End With

        ' With no hit the counter is still zero and the base name is returned; otherwise the final
        ' counter is used. For example, "A" taken as an old name and "A (1)" taken as a new name
        ' yield "A (2)".
        If (NomerKopiiNameLeyout = Nothing) Then
            ProverkaSushestvovaniaImeni = NameVkladki
        Else
            ProverkaSushestvovaniaImeni = NameVkladki & " (" &
            CInt(NomerKopiiNameLeyout) & ")"
        End If
    End Function

#End Region

    ''' <summary>
    ''' StrokaTablica is the grid row whose old name the long-name token uses, NomerPoPoradku is the
    ''' running number, DrawingName is the drawing file name, and Razdelitel is the text put before
    ''' each appended part.
    ''' </summary>
    Private Function GetNameFileVseListi(ByVal StrokaNomerov As String, ByVal StrokaTablica As Integer,
                                         ByVal NomerPoPoradku As Integer,
                                         ByVal DrawingName As String,
                                         ByVal Razdelitel As String) As String
        On Error Resume Next

        Dim FileName As String = CSPustoTXT

        With FOknoPereimenovatLeyout

            ' Each recognised token appends Razdelitel followed by its value, so the token order
            ' in the template sets the part order in the name.
            Dim StringConcat() As String = StrokaNomerov.Split(New String() {CSPrefiksVreden}, StringSplitOptions.None)

            If Not ((StringConcat.Length - 1) < 0) Then
                For Za_Razdelit = 0 To (StringConcat.Length - 1)

                    Select Case StringConcat(Za_Razdelit)
                        Case CSFileNameKratkoe
                            ' The short filename token uses the drawing name without its
                            ' extension.
                            FileName = FileName & Razdelitel & IO.Path.GetFileNameWithoutExtension(DrawingName)
                        Case CSFileNameDlinnoe
                            ' The long name token uses the row's current layout name.
                            FileName = FileName & Razdelitel & .Tablica(PereimLeyoutColumnStaroeName, StrokaTablica).Value
                        Case CSNomerPoPoradku
                            Dim StrNomerPoPoryadku As String = CStr(NomerPoPoradku)

                            If (StrNomerPoPoryadku.Contains(CSPodcerkivnanieNach)) Then

                                '№ п/п в строку
                                If (.Option_FormatOrigNomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & NomerPoPoradku
                                End If

                                '№ п/п в строку 00
                                If (.Option_Format00Nomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & CStr_Tochka(String.Format("{0:000}", CDbl_Text(CStr(NomerPoPoradku))))
                                End If

                                '№ п/п в строку 000
                                If (.Option_Format000Nomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & CStr_Tochka(String.Format("{0:0000}", CDbl_Text(CStr(NomerPoPoradku))))
                                End If

                                '№ п/п в строку 0000
                                If (.Option_Format0000Nomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & CStr_Tochka(String.Format("{0:00000}", CDbl_Text(CStr(NomerPoPoradku))))
                                End If

                            Else
                                '№ п/п в строку
                                If (.Option_FormatOrigNomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & NomerPoPoradku
                                End If

                                '№ п/п в строку 00
                                If (.Option_Format00Nomer.Checked = True) Then
                                    ' The padding options append a zero-padded number: for 7, 00
                                    ' gives 07, 000 gives 007 and 0000 gives 0007. Each checked
                                    ' option appends its own segment.
                                    FileName = FileName & Razdelitel & String.Format("{0:00}", CDbl_Text(CStr(NomerPoPoradku)))
                                End If

                                '№ п/п в строку 000
                                If (.Option_Format000Nomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & String.Format("{0:000}", CDbl_Text(CStr(NomerPoPoradku)))
                                End If

                                '№ п/п в строку 0000
                                If (.Option_Format0000Nomer.Checked = True) Then
                                    FileName = FileName & Razdelitel & String.Format("{0:0000}", CDbl_Text(CStr(NomerPoPoradku)))
                                End If
                            End If

                        Case CSPolzovatel0
                            FileName = FileName & Razdelitel & .Text_Polzovatel0.Text

                        Case CSPolzovatel1
                            FileName = FileName & Razdelitel & .Text_Polzovatel1.Text

                        Case CSPolzovatel2
                            FileName = FileName & Razdelitel & .Text_Polzovatel2.Text

                    End Select

                    If (Razdelitel <> CSPustoTXT) Then
                        ' Only after the first token are leading characters equal to the first
                        ' character of Razdelitel trimmed. For example, tokens short name and
                        ' number with "-", "Plan.dwg" and 3 in 00 format give "-Plan", then
                        ' "Plan", then "Plan-03".
                        If (Za_Razdelit = 0) Then FileName = FileName.TrimStart(CChar(Razdelitel))
                    End If

                Next
            Else
                FileName = CStr(NomerPoPoradku)
            End If

            ' Line breaks, for example from the user fields, become spaces.
            FileName = FileName.Replace(ModulAPIPublic.vbCrLfChr, CSProbel)

            'Translit
            If (.Check_TranslitGOST52535.Checked = True) Then
                ' Transliteration runs before the prefix and suffix are added, so those texts stay
                ' as typed; if both boxes are checked, both transliterations apply, GOST first.
                FileName = FunctionTranslitGOST52535(FileName)
            End If

            If (.Check_TranslitZakaz1.Checked = True) Then
                FileName = FunctionTranslitZakaz1(FileName)
            End If

            Dim StrokaPrefiks As String = .Text_TextPrefiks.Text
            Dim StrokaSuffiks As String = .Text_TextSuffiks.Text

            If (.Check_AddPrefiks.Checked = True) Then
                FileName = StrokaPrefiks & FileName

            End If

            If (.Check_AddSuffiks.Checked = True) Then
                FileName = FileName & StrokaSuffiks
            End If

            ' ZamenitCpecSimvolWindows is applied last, so it also covers the prefix and suffix.
            FileName = ZamenitCpecSimvolWindows(FileName)

            Return FileName

        End With

    End Function


End Module
