' Holds the column index map for the print table Print1Tablica on FAOknoPrint, the marker strings
' for the frame object kind, and the handlers behind that window: refreshing the table after a
' template change, zooming CAD to a row's print window, filling the frame layer list, picking a
' layer or block names from a CAD selection, copying the column layout into the columns window,
' and closing every form. The procedures share the open forms, ThisDrawing and flags such as
' ZapuskProgrammi, IzmenitShablon and PrervatPoisk. Each routine runs under On Error Resume Next,
' so a failing step is skipped and the steps after it still run.
Option Strict Off
Option Explicit On

Module FAOknoPrintModul
    '
    Public StolbecNomerStroka As Integer = 0
    Public StolbecZadanie As Integer = 1
    Public StolbecNameDoc As Integer = 2
    Public StolbecNameVkladka As Integer = 3
    Public StolbecFormatLista As Integer = 4
    Public StolbecNomerLista As Integer = 5
    Public StolbecRevizia As Integer = 6
    Public StolbecPechatIliNet As Integer = 7
    Public StolbecPrinter As Integer = 8
    Public StolbecPechatNaListe As Integer = 9
    Public StolbecStilPechati As Integer = 10
    Public StolbecKolichestvo As Integer = 11
    Public StolbecNaimenovanie As Integer = 12
    Public StolbecShifr As Integer = 13
    Public StolbecNomerStranici As Integer = 14
    Public StolbecVsegoListov As Integer = 15
    Public StolbecShtampForma As Integer = 16
    Public StolbecPokazatRamku As Integer = 17
    Public StolbecMashtabPechati As Integer = 18
    Public StolbecSmecheniePechati As Integer = 19
    Public StolbecOrientaciaLista As Integer = 20
    Public StolbecPerevorotLista As Integer = 21
    Public StolbecPrirostLista As Integer = 22
    Public StolbecAtribut1 As Integer = 23
    Public StolbecAtribut2 As Integer = 24
    Public StolbecAtribut3 As Integer = 25
    Public StolbecAtribut4 As Integer = 26
    Public StolbecAtribut5 As Integer = 27
    Public StolbecAtribut6 As Integer = 28
    Public StolbecAtribut7 As Integer = 29
    Public StolbecAtribut8 As Integer = 30
    Public StolbecAtribut9 As Integer = 31
    Public StolbecAtribut10 As Integer = 32
    Public StolbecNameBlok As Integer = 33
    Public StolbecNameBlokU As Integer = 34
    Public StolbecRamkaSloi As Integer = 35
    Public StolbecRamkaObject As Integer = 36
    Public StolbecSortMinCoordX As Integer = 37
    Public StolbecSortMinCoordY As Integer = 38
    ''' <summary>
    ''' The four PrintPoint columns hold the two opposite corners of the print window as text.
    ''' SubPokazatVibranuyRamku parses them with CDbl_Text.
    ''' </summary>
    Public StolbecPrintPointX1 As Integer = 39
    Public StolbecPrintPointY1 As Integer = 40
    Public StolbecPrintPointX2 As Integer = 41
    Public StolbecPrintPointY2 As Integer = 42
    Public StolbecTochnoMaxUgolTochkaX As Integer = 43
    Public StolbecTochnoMaxUgolTochkaY As Integer = 44
    Public StolbecTochnoMinUgolTochkaX As Integer = 45
    Public StolbecTochnoMinUgolTochkaY As Integer = 46
    Public StolbecPoiskKopiaCeloeMaxZnacX As Integer = 47
    Public StolbecPoiskKopiaCeloeMaxZnacY As Integer = 48
    Public StolbecPoiskKopiaCeloeMinZnacX As Integer = 49
    Public StolbecPoiskKopiaCeloeMinZnacY As Integer = 50
    Public StolbecPoiskKopiaCeloeRamkaDlina As Integer = 51
    Public StolbecPoiskKopiaCeloeRamkaVisota As Integer = 52
    Public StolbecIDtextaNomerLista As Integer = 53
    Public StolbecIDblokaNomerLista As Integer = 54
    Public StolbecNameBlokaNomerLista As Integer = 55
    Public StolbecNameAtributaNomerLista As Integer = 56
    Public StolbecStilNomerLista As Integer = 57
    Public StolbecVisotaNomerLista As Integer = 58
    Public StolbecIDblokaRevizia As Integer = 59
    Public StolbecNameBlokaRevizia As Integer = 60
    Public StolbecNameAtributaRevizia As Integer = 61
    Public StolbecIDtextaVsegoListov As Integer = 62
    Public StolbecIDblokaVsegoListov As Integer = 63
    Public StolbecNameBlokaVsegoListov As Integer = 64
    Public StolbecNameAtributaVsegoListov As Integer = 65
    Public StolbecStilVsegoListov As Integer = 66
    Public StolbecVisotaVsegoListov As Integer = 67
    Public StolbecIDtextaNaimenovanie As Integer = 68
    Public StolbecIDblokaNaimenovanie As Integer = 69
    Public StolbecNameBlokaNaimenovanie As Integer = 70
    Public StolbecNameAtributaNaimenovanie As Integer = 71
    Public StolbecStilNaimenovanie As Integer = 72
    Public StolbecVisotaNaimenovanie As Integer = 73
    Public StolbecIDtextaShifr As Integer = 74
    Public StolbecIDblokaShifr As Integer = 75
    Public StolbecNameBlokaShifr As Integer = 76
    Public StolbecNameAtributaShifr As Integer = 77
    Public StolbecStilShifr As Integer = 78
    Public StolbecVisotaShifr As Integer = 79
    Public StolbecIDtextaNomerStranici As Integer = 80
    Public StolbecIDblokaNomerStranici As Integer = 81
    Public StolbecNameBlokaNomerStranici As Integer = 82
    Public StolbecNameAtributaNomerStranici As Integer = 83
    Public StolbecStilNomerStranici As Integer = 84
    Public StolbecVisotaNomerStranici As Integer = 85
    Public StolbecIDRamkaSPDSCSOFT As Integer = 86
    Public StolbecOtstupSnizuRamki As Integer = 87
    Public StolbecMashtabRamki As Integer = 88
    Public StolbecMashtabSPDSCSOFT As Integer = 89
    Public StolbecIDRamkaBlock As Integer = 90
    Public StolbecNomerNameDoc As Integer = 91
    Public StolbecNomerVkladka As Integer = 92
    Public StolbecIDRamka As Integer = 93
    Public StolbecIDRamkaREVERSFORMAT As Integer = 94
    Public StolbecDrawingSave As Integer = 95
    Public StolbecDrawingFolder As Integer = 96
    ''' <summary>
    ''' SubPokazatVibranuyRamku passes the value of this column to DocActivate to pick the row's
    ''' drawing.
    ''' </summary>
    Public StolbecDrawingFullPut As Integer = 97
    Public StolbecDrawingNameRashirenie As Integer = 98
    Public StolbecDrawingName As Integer = 99
    Public StolbecDrawingRashirenie As Integer = 100
    '
    'Вид объекта рамки (столбец RamkaObject)
    Public Const ObjAutoCAD As String = "ObjAutoCAD"
    Public Const ObjBlock As String = "***SPDS-BLOCK-REPLACE***"
    Public Const ObjDinamicBlock As String = "ObjDinamicBlock"
    Public Const ObjSPDS As String = "ObjSPDS"
    Public Const ObjSPDSCSOFT As String = "***SPDS***"
    '
    Public Sub SubObnovitTablPoShablonu()
        ' The routine returns at once when IzmenitShablon is False. Otherwise it copies the print
        ' window's template name into the template window, clears PrervatPoisk, re-sorts the table
        ' and then selects row 0, so the selection always lands on the first row of the new order.
        On Error Resume Next
        '
        If IzmenitShablon = False Then Exit Sub
        '
        FAOknoShablon.Combo_Shabloni.Text = FAOknoPrint.Combo_Shabloni.Text
        '
        PrervatPoisk = False
        '
        If ZapuskProgrammi = True Then
            ' The temporary polyline step runs only when ZapuskProgrammi is True. Sorting and row
            ' selection run either way.
            Call SubStartTempPOLYLINE()
        End If
        '
        Call SubSortirovkaPrint1Tablica()
        '
        Call SubVidelitStroku(FAOknoPrint.Print1Tablica, 0)
        '
    End Sub
    Public Sub SubDobavitFormatiRazbivkiNaListi(ByVal Combo As ComboBox)
        ' VB evaluates the For upper bound once, so items appended inside the loop are never
        ' re-examined. When an item equals one of the two marker strings, a fixed block of
        ' entries, most of them empty, is added to the end of the list. A marker that appears
        ' twice adds its block twice, and an empty combo is left unchanged.
        On Error Resume Next
        For nomer As Integer = 0 To Combo.Items.Count - 1 Step 1
            If Combo.Items(nomer).ToString = "ⵀⴶ" Then
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("♮♩♻♫♪☉♽♧♿☴♼")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("ࠠࠣ࠱࠽࠼ࡓࠧ࠹ࠢ" & ChrW(&H86E) & "ࠦ")
                Combo.Items.Add("ድዴዤዶዱኜዪዲዘኙዓ")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("ꨒꩭꩿꩼꩮꩩꨄꩲꩪꩼꨱꩾ")
            End If
            If Combo.Items(nomer).ToString = ChrW(&HE584) & ChrW(&HE5F5) Then
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("▴▷▥▱▰◟▬▍▕◚▒")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("ᇴᇷᇥᇢᇰᇳᆞᇓᇌᇑᆛᇖ")
                Combo.Items.Add("")
                Combo.Items.Add("")
                Combo.Items.Add("")
            End If
        Next
    End Sub
    '
    Public Sub SubPokazatVibranuyRamku(ByVal NomerStroka As Integer)
        ' Document and layout are activated before the points are read and the zoom runs on
        ' ThisDrawing. Control then returns to the CAD window.
        On Error Resume Next
        '
        With FAOknoPrint.Print1Tablica
            '
            Dim NameDoc As String = CType(.Item(StolbecDrawingFullPut, NomerStroka).Value, String)
            Call DocActivate(NameDoc)
            '
            Dim NameVkladka As String = CType(.Item(StolbecNameVkladka, NomerStroka).Value, String)
            Call LayoutActivate(NameVkladka)
            '
            Dim PrintPoint1(2) As Double
            Dim PrintPoint2(2) As Double
            PrintPoint1(0) = CDbl_Text(CType(.Item(StolbecPrintPointX1, NomerStroka).Value, String))
            PrintPoint1(1) = CDbl_Text(CType(.Item(StolbecPrintPointY1, NomerStroka).Value, String))
            PrintPoint1(2) = 0
            PrintPoint2(0) = CDbl_Text(CType(.Item(StolbecPrintPointX2, NomerStroka).Value, String))
            PrintPoint2(1) = CDbl_Text(CType(.Item(StolbecPrintPointY2, NomerStroka).Value, String))
            PrintPoint2(2) = 0
            '
            ThisDrawing.Application.ZoomWindow(PrintPoint1, PrintPoint2)
            '
            Call SubActivateCAD()
            '
        End With
        '
    End Sub
    Public Sub SubTolkoVSloe()
        ' This does something only while Check_VSloe is checked. The typed layer name is kept as
        ' the first list entry and also stays as the combo text. The drawing's layer names are
        ' appended after it.
        On Error Resume Next
        '
        With FAOknoPrint
            '
            If .Check_VSloe.Checked = True Then
                Dim Sloy As String
                Sloy = .Combo_ImiaSloyRamka.Text
                .Combo_ImiaSloyRamka.Items.Clear()
                .Combo_ImiaSloyRamka.Items.Add(Sloy)
                .Combo_ImiaSloyRamka.Text = Sloy
                '
                If ZapuskProgrammi = True Then
                    '
                    Dim AcADObject As Object = Nothing
                    ' If StartCAD fails, the list keeps only the saved entry. When ZapuskProgrammi
                    ' is False, CAD is never queried.
                    Dim starter = StartCAD(AcADObject)
                    If starter = False Then Exit Sub
                    '
                    For Each ObjectLi In ThisDrawing.Layers
                        .Combo_ImiaSloyRamka.Items.Add(ObjectLi.Name)
                    Next
                    '
                End If
                '
            End If
            '
        End With
        '
    End Sub
    Public Sub SubViborSloiObject()
        ' The user picks objects on screen, and the layer of the first picked entity becomes the
        ' frame layer text. The window is reactivated only after a successful pick.
        On Error Resume Next
        Dim NameObject As String
        '
        Dim aCADEntities As Object = Nothing
        '
        Dim Starter = StartCAD(aCADEntities)
        ' A failed CAD start ends the routine before anything is selected.
        If Starter = False Then Exit Sub
        '
        Call SubActivateCAD()
        '
        Call SelectionSetsDelete("VC1_MAIN")
        '
        aCADEntities = ThisDrawing.SelectionSets.Add("VC1_MAIN")
        ' Any earlier set named VC1_MAIN is deleted first because selection set names must be
        ' unique in a drawing, so Add would fail on a repeat call.
        Call aCADEntities.SelectOnScreen
        '
        If aCADEntities.Count - 1 = -1 Then
            ' A Count of 0, tested here as Count - 1 = -1, shows the not-found message and leaves
            ' the layer text unchanged.
            TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        '
        NameObject = CStr(aCADEntities(0).Layer)
        '
        FAOknoPrint.Combo_ImiaSloyRamka.Text = NameObject
        '
        Call SubActivationProgram(FAOknoPrint)
    End Sub
    Public Sub SubViborNameBlock()
        ' Block reference names picked on screen are appended to Text_NameBlock, which is not
        ' cleared, so names build up across calls. A name that is already present is appended
        ' again.
        On Error Resume Next
        Dim Name As String = ""
        Dim aCADEntities As Object = Nothing
        ' Group code 0 with the value "INSERT" forms a selection filter that lets only block
        ' references be picked.
        Dim PickedPointsCad(0) As Short
        Dim Datum(0) As Object
        PickedPointsCad(0) = CShort(0)
        Datum(0) = "INSERT"
        '
        Dim Starter = StartCAD(aCADEntities)
        If Starter = False Then Exit Sub
        '
        TopMostMessageBox.Show(FAOknoPrint.TXT_SelectBlock.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        '
        Call SubActivateCAD()
        '
        Call SelectionSetsDelete("FPD_BLOCK")
        '
        aCADEntities = ThisDrawing.SelectionSets.Add("FPD_BLOCK")
        '
        Call aCADEntities.SelectOnScreen(PickedPointsCad, Datum)
        '
        If aCADEntities.Count - 1 = -1 Then
            ' With nothing picked, the routine exits after the error message and Text_NameBlock is
            ' left as it was.
            TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        '
        For Each Block In aCADEntities
            '
            Name = Block.Name
            ' Entries with empty names are skipped. The first name fills an empty box, and later
            ' ones follow a separator character. For example, a box holding "A" with picks B and C
            ' becomes A, separator, B, separator, C.
            If Name <> "" Then
                If FAOknoPrint.Text_NameBlock.Text = "" Then
                    FAOknoPrint.Text_NameBlock.Text = Name
                Else
                    FAOknoPrint.Text_NameBlock.Text = FAOknoPrint.Text_NameBlock.Text & "㼋" & Name
                End If
            End If
        Next
        '
        aCADEntities = Nothing
        '
        TopMostMessageBox.Show(FAOknoPrint.TXT_SelectNameBlock.Text & Name, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    '
    'СЧИТЫВАЕТ СТОЛБЦЫ ТАБЛИЦЫ ПЕЧАТИ (ИМЯ, ВИДИМОСТЬ, ШИРИНА) В ТАБЛИЦУ ОКНА СТОЛБЦОВ
    Public Sub SchitatShirinuStolbec()
        ' Rows are cleared first so repeated calls do not stack up duplicates. Columns are listed
        ' in their on-screen DisplayIndex order, not their Index order.
        On Error Resume Next
        With FOknoStolbci
            .Tablica.Rows.Clear()
            For Each Stolbec As DataGridViewColumn In FAOknoPrint.Print1Tablica.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex)
                Dim NomerStroki As Integer = .Tablica.Rows.Add()
                ' The number column is 1-based, while ColumnID keeps the real column Index, which
                ' links each row back to its Print1Tablica column. For example, a column with
                ' Index 5 shown third gets row 2, number 3 and ID 5.
                .Tablica.Item(.ColumnNomer.Index, NomerStroki).Value = NomerStroki + 1
                .Tablica.Item(.ColumnName.Index, NomerStroki).Value = Stolbec.HeaderText
                .Tablica.Item(.ColumnVibor.Index, NomerStroki).Value = Stolbec.Visible
                .Tablica.Item(.ColumnSirina.Index, NomerStroki).Value = Stolbec.Width
                .Tablica.Item(.ColumnID.Index, NomerStroki).Value = Stolbec.Index
            Next
        End With
    End Sub
    '
    Public Sub CloseProgramm()
        ' Because of On Error Resume Next, a form that fails to close does not stop the forms
        ' after it from closing.
        On Error Resume Next
        ' ExitProgram is set before any form is closed.
        ExitProgram = True
        '
        FAOknoNastroika.Close()
        FAOknoShablon.Close()
        FOknoAtributIzmenit.Close()
        FOknoAutoPrint.Close()
        FOknoExportListov.Close()
        FOknoExportListovProverka.Close()
        FAOknoShablonVibor.Close()
        FOknoNastrAutoFolderPrint.Close()
        FOknoNastrShtampBlock.Close()
        FOknoNastrDeystvie.Close()
        FOknoNastrExportNastroek.Close()
        FOknoNastrObshii.Close()
        FOknoNastrOptionPrint.Close()
        FOknoNastrOtrezkiVRamki.Close()
        FOknoNastrPrintPDF.Close()
        FOknoNastrPrintPUBLISH.Close()
        FOknoNastrREVERSFORMAT.Close()
        FOknoNastrShtamp.Close()
        FOknoNastrShtampBlock.Close()
        FOknoNastrShtampFTitul.Close()
        FOknoNastrShtampF3.Close()
        FOknoNastrShtampF5.Close()
        FOknoNastrShtampF6.Close()
        FOknoNastrShtampFUser1.Close()
        FOknoNastrShtampFUser2.Close()
        FOknoNastrShtampTablica.Close()
        FOknoNastrShtampSPDS.Close()
        FOknoNumeration.Close()
        FOknoPereimenovatLeyout.Close()
        FAOknoShablonPoPerviiStroke.Close()
        FOknoProverkaNomer.Close()
        FOknoExportFormatov.Close()
        FOknoImportFile.Close()
        FOknoSozdatListi.Close()
        FOknoSozdatText.Close()
        FOknoSplitListi.Close()
        FOknoStolbci.Close()
        FOknoVedomost.Close()
        FOknoMiniNastrPublishPDF.Close()
        FOknoOProgramme.Close()
        FAOknoPrintPUBLISHProverka.Close()
        FOknoReversObject.Close()
        FOknoStartHelp.Close()
        FOknoStartHelp1.Close()
        FOknoStartHelp2.Close()
        FOknoStartHelp3.Close()
        FOknoVsegoA4.Close()
        FZagruzka.Close()
        FZagruzkaObnovitPrinter.Close()
        FZagruzkaSpisokFile.Close()
        ' The main print window is closed last, after all the secondary forms.
        FAOknoPrint.Close()
        '
        OleMessageFilter.Revoke()
        '
    End Sub
    '
End Module
