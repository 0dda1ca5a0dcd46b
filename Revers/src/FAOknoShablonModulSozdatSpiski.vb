''' <summary>
''' Builds and reads the printer, paper and plot style lists that templates depend on. When
''' Revers.ini has no "Printers" keys, it opens CAD and asks the active layout for its plot devices.
''' For each device it switches the layout to it and stores its paper names in a section named after
''' the printer, and only printers whose papers were read go into Revers.ini. Plot style tables are
''' then stored, and a standard template is generated and saved. The Poluchit routines fill the
''' printer, paper and style combo boxes of both the template and print windows from these INI
''' files, and SubProveritSpisokPrinterovFormatov checks every saved template row against the stored
''' papers of its printer.
''' </summary>
Module FAOknoShablonModulSozdatSpiski




    Public Sub SubProverkaPervogoZapuskaPrinteriPoluchit()
        On Error Resume Next

        ' If any printer is already stored, the lists exist, so only the check flag is set and CAD
        ' is not started.
        If Not ProverkaPervogoZapuskaPoluchitPrinteriIni() Then
            Dim ThisDrawingActiveLayout As Object = Nothing
            ' If CAD cannot be started, the sub exits without setting ProverkaSpisokPrinterov.
            If Not StartCAD(ThisDrawingActiveLayout) Then
                Exit Sub
            End If
            ' The variable is reused: the object filled by StartCAD is replaced by its active
            ' layout, which the list builders query.
            ThisDrawingActiveLayout = ThisDrawingActiveLayout.ActiveLayout
            SubSozdatSpisokPrinterov(ThisDrawingActiveLayout)
            ' The lists must be in the INI files before SubZapolnitTablicuStandart reads them into
            ' the combos. The generated table is then saved as a template.
            SubZapolnitTablicuStandart()
            SubSohranitOknoAShablon()
            ProverkaSpisokPrinterov = True
        Else
            ProverkaSpisokPrinterov = True
            Exit Sub
        End If
    End Sub

    Public Function ProverkaPervogoZapuskaPoluchitPrinteriIni() As Boolean
        On Error Resume Next

        Dim ZnachenieStr As String = ""

        Dim NameFail As String = PutPapkaSaveOpenINI & "\Revers.ini"
        ' Returns True on the first existing key in 0..100, even if its value is empty; only the
        ' sentinel default counts as missing.
        For i As Integer = 0 To 100
            ZnachenieStr = UniGetINI(NameFail, "Printers", i, "䊖")
            If ZnachenieStr <> "䊖" Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub SubSozdatSpisokPrinterov(ByVal ThisDrawingActiveLayout)
        On Error Resume Next

        Dim NameFail As String = PutPapkaSaveOpenINI & "\Revers.ini"
        If Not UnicodeNaitiFail(NameFail) Then
            UnicodeSozdatFile(NameFail)
        End If
        ' The section is cleared so that devices no longer reported drop out.
        SubDeleteSectionINI(NameFail, "Printers")

        Dim ZagruzkaListaPrinterov = ThisDrawingActiveLayout.GetPlotDeviceNames
        Dim KolvoPrinterov As Integer = 0
        ' This is the upper index, not a count; it is also passed as the total to the progress
        ' window.
        Dim KolvoPrinterovVsego As Integer = ZagruzkaListaPrinterov.length - 1


        For i As Integer = KolvoPrinterov To KolvoPrinterovVsego
            Dim NamePrinterStr As String = ZagruzkaListaPrinterov(i)
            FZagruzkaObnovitPrinter.StartObnovitPrinterProcess(NamePrinterStr, KolvoPrinterovVsego, i)
            ' A printer is written only if its papers could be read, under its device index, so
            ' failed devices leave gaps in the keys that readers skip.
            If FunctionSozdatSpisokFormatov(NamePrinterStr, ThisDrawingActiveLayout) Then
                UniWriteINI(NameFail, "Printers", i, NamePrinterStr)
            End If
        Next

        ' The style list is built once after all printers, and the progress window closes before
        ' the completion message.
        SubSozdatSpisokStiley(ThisDrawingActiveLayout)
        FZagruzkaObnovitPrinter.EndProcess()
        TopMostMessageBox.Show(FAOknoShablon.TXT_TemplateOkSozdatSpisok.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    Public Sub SubPoluchitSpisokPrinterov()
        On Error Resume Next

        Dim NameFail As String = PutPapkaSaveOpenINI & "\Revers.ini"
        Dim ZnachenieStr As String = ""

        FAOknoShablon.Combo_NamePrinter.Items.Clear()
        FAOknoPrint.Combo_NamePrinter.Items.Clear()
        For i As Integer = 0 To 200
            ZnachenieStr = UniGetINI(NameFail, "Printers", i, "䊖")
            If ZnachenieStr <> "䊖" Then FAOknoShablon.Combo_NamePrinter.Items.Add(ZnachenieStr)
            If ZnachenieStr <> "䊖" Then FAOknoPrint.Combo_NamePrinter.Items.Add(ZnachenieStr)
            ' Each found key is added to both windows, while the combo text is taken only from key
            ' 0.
            If ZnachenieStr <> "䊖" Then If i = 0 Then FAOknoShablon.Combo_NamePrinter.Text = ZnachenieStr
            If ZnachenieStr <> "䊖" Then If i = 0 Then FAOknoPrint.Combo_NamePrinter.Text = ZnachenieStr
        Next
    End Sub

    Private Function FunctionSozdatSpisokFormatov(ByVal NamePrinter As String, ByVal ThisDrawingActiveLayout As Object) As Boolean
        On Error Resume Next

        ' Cleared so that an earlier error is not taken as a failure of this printer.
        Err.Clear()

        Dim NameFail As String = PutPapkaSaveOpenINI & "進逼逘逐逐速逛逛逺逞逋逍逼途逎逐速逋邮部郬郪"
        If Not UnicodeNaitiFail(NameFail) Then
            UnicodeSozdatFile(NameFail)
        End If
        SubDeleteSectionINI(NameFail, NamePrinter)

        Dim FolderSpisokFormatov

        ' Window messages are processed around the device switch so the progress window can
        ' repaint.
        Application.DoEvents()
        Application.DoEvents()

        ' Selecting the device is what makes the layout report that device's papers; an error here
        ' means it could not be selected.
        ThisDrawing.ActiveLayout.ConfigName = NamePrinter

        Application.DoEvents()
        Application.DoEvents()

        ' Returning False makes SubSozdatSpisokPrinterov leave this printer out of Revers.ini.
        If Err.Number <> 0 Then
            Err.Clear()
            TopMostMessageBox.Show(FAOknoShablon.TXT_TemplateNotSviazPrinter.Text & NamePrinter & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateProveritPrinter.Text & System.Environment.NewLine & System.Environment.NewLine & "欴欕欃欑欏欟欷欝欄欑權毴殯毁毬毪毣毯毠毆毨毧毮", NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        FolderSpisokFormatov = ThisDrawingActiveLayout.GetCanonicalMediaNames
        Dim KolvoFormatov As Integer = 0
        Dim KolvoFormatovVsego As Integer = FolderSpisokFormatov.length - 1
        ' Failing to read the papers also excludes the printer.
        If Err.Number <> 0 Then
            Err.Clear()
            TopMostMessageBox.Show(FAOknoShablon.TXT_TemplateNotSviazPrinter.Text & NamePrinter & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateProveritPrinter.Text & System.Environment.NewLine & System.Environment.NewLine & "ИДЕТ ОПРЕДЕЛЕНИЕ ПОДКЛЮЧЕННЫХ ФОРМАТОВ", NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        For j As Integer = KolvoFormatov To KolvoFormatovVsego
            FZagruzkaObnovitPrinter.StartObnovitPrinterProcess(NamePrinter & ChrW(&HEC80) & ChrW(&HEC81) & ChrW(&HEC82) & j & "䬄" & KolvoFormatovVsego, KolvoFormatovVsego, j)
            Dim NameFormatStr As String = ""
            ' On NanoCAD 220 and above the canonical names are stored as returned; on other hosts
            ' each name is passed through the layout's ConvertUnits call.
            If AppCADMarka = "NanoCAD" And AppCADVersia >= 220 Then
                NameFormatStr = FolderSpisokFormatov(j)
            Else
                NameFormatStr = ThisDrawingActiveLayout.ConvertUnits(FolderSpisokFormatov(j))
            End If
            ' The key is the paper index. A failed item shows a message, but the loop continues
            ' and the function still returns True.
            UniWriteINI(NameFail, NamePrinter, j, NameFormatStr)
            If Err.Number <> 0 Then
                Err.Clear()
                TopMostMessageBox.Show(FAOknoShablon.TXT_TemplateNotSviazPrinter.Text & NamePrinter & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateProveritPrinter.Text & System.Environment.NewLine & System.Environment.NewLine & "ИДЕТ ОПРЕДЕЛЕНИЕ ПОДКЛЮЧЕННЫХ ФОРМАТОВ.", NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Next

        Err.Clear()

        Return True
    End Function

    Public Sub SubPoluchitSpisokFormatov(ByVal NamePrinter As String)
        On Error Resume Next

        Dim NameFail As String = PutPapkaSaveOpenINI & "進逼逘逐逐速逛逛逺逞逋逍逼途逎逐速逋邮部郬郪"
        Dim ZnachenieStr As String = ""

        FAOknoShablon.Combo_FormatLista.Items.Clear()
        FAOknoPrint.Combo_FormatLista.Items.Clear()
        For i As Integer = 0 To 200
            ZnachenieStr = UniGetINI(NameFail, NamePrinter, i, "䊖")
            If ZnachenieStr <> "䊖" Then FAOknoShablon.Combo_FormatLista.Items.Add(ZnachenieStr)
            If ZnachenieStr <> "䊖" Then FAOknoPrint.Combo_FormatLista.Items.Add(ZnachenieStr)
            ' The first paper is selected when key 0 exists.
            If ZnachenieStr <> "䊖" Then If i = 0 Then FAOknoShablon.Combo_FormatLista.SelectedIndex = 0
            If ZnachenieStr <> "䊖" Then If i = 0 Then FAOknoPrint.Combo_FormatLista.SelectedIndex = 0
        Next

    End Sub

    Public Sub SubSozdatSpisokStiley(ByVal ThisDrawingActiveLayout)
        On Error Resume Next

        Err.Clear()

        Dim NameFail As String = PutPapkaSaveOpenINI & "猧猯猕猟猝珬珮珬珏班珶珲珔珼珠珦玥珥珣珧"
        If Not UnicodeNaitiFail(NameFail) Then
            UnicodeSozdatFile(NameFail)
        End If

        SubDeleteSectionINI(NameFail, "Styles")

        Dim FolderSpisokStiley = ThisDrawingActiveLayout.GetPlotStyleTableNames
        Dim KolvoStiley As Integer = 0
        Dim KolvoStileyVsego As Integer = FolderSpisokStiley.length - 1
        For i As Integer = KolvoStiley To KolvoStileyVsego
            ' Each style table is tried by assigning it to the layout, which keeps the last one
            ' assigned.
            ThisDrawingActiveLayout.StyleSheet = CStr(FolderSpisokStiley(i))
            If Err.Number <> 0 Then
                ' A style that cannot be assigned is stored as a marker string under its own
                ' index, keeping the keys aligned; SubPoluchitSpisokStiley leaves that marker out
                ' of the combos.
                UniWriteINI(NameFail, "Styles", i, "鴷鴕鴕鴙")
                Err.Clear()
            Else
                UniWriteINI(NameFail, "Styles", i, FolderSpisokStiley(i))
            End If
        Next

        Err.Clear()
    End Sub

    Public Sub SubPoluchitSpisokStiley()
        On Error Resume Next

        Dim ZnachenieStr As String = ""
        Dim NameFail As String = PutPapkaSaveOpenINI & "猧猯猕猟猝珬珮珬珏班珶珲珔珼珠珦玥珥珣珧"

        FAOknoShablon.Combo_StilPeshati.Items.Clear()
        FAOknoPrint.Combo_StilPeshati.Items.Clear()
        For i As Integer = 0 To 100
            ZnachenieStr = UniGetINI(NameFail, "Styles", i, "䊖")
            ' Missing keys and the failure marker are skipped. Each added style resets the
            ' selection to index 0, so the first usable style ends up selected.
            If ZnachenieStr <> "䊖" Then If ZnachenieStr <> "鴷鴕鴕鴙" Then FAOknoShablon.Combo_StilPeshati.Items.Add(ZnachenieStr)
            If ZnachenieStr <> "䊖" Then If ZnachenieStr <> "鴷鴕鴕鴙" Then FAOknoPrint.Combo_StilPeshati.Items.Add(ZnachenieStr)
            If ZnachenieStr <> "䊖" Then If ZnachenieStr <> "鴷鴕鴕鴙" Then FAOknoShablon.Combo_StilPeshati.SelectedIndex = 0
            If ZnachenieStr <> "䊖" Then If ZnachenieStr <> "鴷鴕鴕鴙" Then FAOknoPrint.Combo_StilPeshati.SelectedIndex = 0
        Next
    End Sub

    Public Sub SubProveritSpisokPrinterovFormatov()
        On Error Resume Next

        Dim ZnachenieSplitStr As Object = ""
        Dim ZnachenieStr As String = ""
        Dim FolderSpisokPrinterov As String()
        Dim PrinterNameListStr As String = ""
        Dim FormatNameStr As String = ""
        Dim PrinterNameStr As String = ""
        Dim PrinterVivodFormatNameStr As String = ""

        ' This is the same path FunctionShablonFail returns, and the name list path below matches
        ' FunctionShablonFailSpisok, so templates are checked as stored on disk, not as shown in
        ' the table.
        Dim NameFailPrinter As String = PutPapkaSaveOpenINI & "吮吠吜吔吔君吗吗吮吚吞向呐吖哮哨"
        For i As Integer = 0 To 200
            PrinterNameListStr = UniGetINI(PutPapkaSaveOpenINI & "\Revers\Printers", "Printers", i, "䊖")
            If PrinterNameListStr <> "䊖" Then
                ' Each stored row 1..99 of a template is split with the separator the save routine
                ' uses, and its fields are read by ShabColumn position.
                For l As Integer = 1 To 99
                    ZnachenieStr = UniGetINI(NameFailPrinter, PrinterNameListStr, l, "")
                    If ZnachenieStr <> "" Then
                        FolderSpisokPrinterov = ZnachenieStr.Split(New String() {"摧摧摥"}, StringSplitOptions.None)
                        FormatNameStr = FolderSpisokPrinterov(ShabColumnFormat)
                        PrinterNameStr = FolderSpisokPrinterov(ShabColumnPrinter)
                        PrinterVivodFormatNameStr = FolderSpisokPrinterov(ShabColumnList)
                        ' Progress shows row l out of 99.
                        FZagruzkaObnovitPrinter.StartObnovitPrinterProcess(FAOknoShablon.TXT_ProverkaTemplate.Text, 99, l)
                        For h As Integer = 0 To 200
                            ' All 201 paper keys of the row's printer are concatenated, each
                            ' preceded by the separator; missing keys contribute the sentinel
                            ' default.
                            ZnachenieSplitStr = ZnachenieSplitStr & "摧摧摥" & UniGetINI(PutPapkaSaveOpenINI & "進逼逘逐逐速逛逛逺逞逋逍逼途逎逐速逋邮部郬郪", PrinterNameStr, h, "䊖")
                        Next
                        ' A sheet counts as present when it appears between two separators. Rows
                        ' whose sheet equals the style failure marker are not checked.
                        If ZnachenieSplitStr.Contains("摧摧摥" & PrinterVivodFormatNameStr & "摧摧摥") = False And PrinterVivodFormatNameStr <> "鴷鴕鴕鴙" Then
                            TopMostMessageBox.Show(FAOknoShablon.TXT_TemplateError.Text & PrinterNameListStr & "蓳" & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateNameFormat.Text & FormatNameStr & "蓳" & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateNamePrinter.Text & PrinterNameStr & "蓳" & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplateNameVivodFormat.Text & PrinterVivodFormatNameStr & "蓳" & System.Environment.NewLine & System.Environment.NewLine & FAOknoShablon.TXT_TemplatePrinterNotFormat.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        ' Reset so that the next row's paper list starts from an empty string.
                        ZnachenieSplitStr = ""
                    End If
                    ZnachenieStr = ""
                    PrinterNameStr = ""
                    FormatNameStr = ""
                    PrinterVivodFormatNameStr = ""
                Next
            End If
            PrinterNameListStr = ""
        Next
        FZagruzkaObnovitPrinter.EndProcess()
    End Sub


End Module
