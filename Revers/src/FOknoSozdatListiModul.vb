''' <summary>
''' Creates one new layout for each print-table row whose tab column is "Model". The names of the
''' existing layouts are recorded first, so the optional deletion at the end removes only those and
''' never the new layouts. For each row, the row's drawing is activated and its frame corners are
''' read. The scale comes from the sheet-units/drawing-units ratio or is 1/frame scale. The layout
''' name is the prefix plus a running number, optionally transliterated. Automatic viewports are
''' switched off while the layout is added and activated. A viewport sized to the scaled frame is
''' then centred at half its size. For example, frame (0,0)-(42000,29700) at frame scale 100 gives
''' 420×297 centred at (210,148.5), looking at (21000,14850).
''' </summary>
Module FOknoSozdatListiModul

    'Создать листы: на каждую рамку модели из таблицы печати новый лист с видовым экраном на эту рамку
    Public Sub SubSozdatListi()
        On Error Resume Next
        PrervatSozdatListi = False
        Dim StarieListi As New List(Of String)
        For Each Layout As Object In ThisDrawing.Layouts
            If Layout.ModelType = False Then StarieListi.Add(Layout.Name)
        Next

        Dim NomerLista As Integer = 0
        With FAOknoPrint.Print1Tablica
            For i As Integer = 0 To .RowCount - 1
                If PrervatSozdatListiProverka() = True Then Exit For
                If .Item(StolbecNameVkladka, i).Value <> "Model" Then Continue For
                DocActivate(.Item(StolbecDrawingFullPut, i).Value)

                Dim X1 As Double = CDbl_Text(.Item(StolbecPrintPointX1, i).Value)
                Dim Y1 As Double = CDbl_Text(.Item(StolbecPrintPointY1, i).Value)
                Dim X2 As Double = CDbl_Text(.Item(StolbecPrintPointX2, i).Value)
                Dim Y2 As Double = CDbl_Text(.Item(StolbecPrintPointY2, i).Value)

                'Масштаб: единицы листа на единицы чертежа или масштаб самой рамки
                Dim Masshtab As Double = CDbl_Text(FOknoSozdatListi.Text_EdinicaList.Text) / CDbl_Text(FOknoSozdatListi.Text_EdinicaChertej.Text)
                If FOknoSozdatListi.Option_MasshtabPoFormat.Checked = True Then Masshtab = 1 / CDbl_Text(.Item(StolbecMashtabRamki, i).Value)

                NomerLista += 1
                Dim NameLista As String = FOknoSozdatListi.Text_StrokaNameFile.Text & NomerLista
                If FOknoSozdatListi.Check_TranslitGOST52535.Checked = True Then NameLista = FunctionTranslitGOST52535(NameLista)
                If FOknoSozdatListi.Check_TranslitZakaz1.Checked = True Then NameLista = FunctionTranslitZakaz1(NameLista)

                ViewportAutoOnOff(False)
                LayoutAdd(NameLista)
                LayoutActivate(NameLista)
                ViewportAutoOnOff(True)

                Dim Shirina As Double = Math.Abs(X2 - X1) * Masshtab
                Dim Visota As Double = Math.Abs(Y2 - Y1) * Masshtab
                Dim Centr() As Double = {Shirina / 2, Visota / 2, 0}
                Dim Vieport As Object = ThisDrawing.PaperSpace.AddPViewport(Centr, Shirina, Visota)
                Vieport.Target = New Double() {(X1 + X2) / 2, (Y1 + Y2) / 2, 0}
                Vieport.CustomScale = Masshtab
                Vieport.ViewportOn = True
                Vieport.DisplayLocked = FOknoSozdatListi.Check_ZablokirovatVyport.Checked
            Next
        End With

        'Удалить прежние листы
        If FOknoSozdatListi.Check_UdalitListi.Checked = True Then
            For Each NameLista As String In StarieListi
                SubDeleteLayout(NameLista)
            Next
        End If
    End Sub

End Module
