''' <summary>
''' Builds and outputs the sheet list. SubObnovitVedomost refills FOknoVedomost.Tablica from the
''' print table, skipping rows by the form's checkboxes and splitting each name into lines;
''' continuation rows keep the source index and frame ID. SubVstavitVedomost asks for a point,
''' scales all sizes by M, and forms title, header and data rows. It then splits them into parts no
''' taller than the break height, optionally repeating the header. Each part is drawn as lines and
''' texts or as a CAD table, with the next part shifted left, right or below. SubExportExcel copies
''' visible columns into a new Excel sheet.
''' </summary>
Module FOknoVedomostModul
    'Столбцы таблицы ведомости (по порядку заголовков в SubStartFormFOknoVedomost)
    Public Const VedomostColumnList As Integer = 0
    Public Const VedomostColumnName As Integer = 1
    Public Const VedomostColumnPrimechanie As Integer = 2
    Public Const VedomostColumnNumPoisk As Integer = 3
    Public Const VedomostColumnObjectID As Integer = 4
    Public Const VedomostColumnShifr As Integer = 5

    'Заполняем ведомость по листам главной таблицы
    Public Sub SubObnovitVedomost()
        On Error Resume Next
        With FOknoVedomost
            .Tablica.Rows.Clear()
            For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
                Dim NomerLista As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNomerLista, i).Value)
                Dim Naimenovanie As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecNaimenovanie, i).Value)
                Dim Shifr As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecShifr, i).Value)
                Dim ShtampForma As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecShtampForma, i).Value)
                Dim IDRamka As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDRamka, i).Value)

                'Какие листы учитывать
                If .Check_UchetVseh.Checked = False Then
                    If NomerLista = "" And .Check_UchetBezNomer.Checked = False Then Continue For
                    If Naimenovanie = "" And .Check_UchetBezNaimenovania.Checked = False Then Continue For
                End If
                If ShtampForma = ShtampFormaTitul And .Check_TitulAsForm3.Checked = False Then Continue For
                If (ShtampForma = ShtampFormaDopList Or ShtampForma = ShtampFormaSPDShtampDopList) And .Check_UchetPosleduusihListov.Checked = False Then Continue For

                'Строки наименования: по переносам строк и по длине
                Naimenovanie = Naimenovanie.Replace("\P", vbLf).Replace(vbCrLf, vbLf)
                If .Check_PerenosStrok.Checked = False Then Naimenovanie = Naimenovanie.Replace(vbLf, " ")
                Dim StrokiNaimenovania As New List(Of String)
                For Each Stroka As String In Naimenovanie.Split(CChar(vbLf))
                    If .Check_RazdelitStroku.Checked Then
                        StrokiNaimenovania.AddRange(FunctionRazdelitStroku(Stroka, .Slider_RazdelitStroku.Value))
                    Else
                        StrokiNaimenovania.Add(Stroka)
                    End If
                Next

                Dim Primechanie As String = ""
                If .Check_AddShifr.Checked Then Primechanie = Shifr
                .Tablica.Rows.Add(NomerLista, StrokiNaimenovania(0), Primechanie, i, IDRamka, Shifr)
                For n As Integer = 1 To StrokiNaimenovania.Count - 1
                    .Tablica.Rows.Add("", StrokiNaimenovania(n), "", i, IDRamka, Shifr)
                Next
            Next
        End With
    End Sub

    'Делим строку по словам на части не длиннее MaxDlina знаков
    Private Function FunctionRazdelitStroku(ByVal Stroka As String, ByVal MaxDlina As Integer) As List(Of String)
        Dim Rezultat As New List(Of String)
        Dim Tekushaia As String = ""
        For Each Slovo As String In Stroka.Split(" "c)
            If Tekushaia <> "" And (Tekushaia & " " & Slovo).Length > MaxDlina Then
                Rezultat.Add(Tekushaia)
                Tekushaia = Slovo
            ElseIf Tekushaia = "" Then
                Tekushaia = Slovo
            Else
                Tekushaia = Tekushaia & " " & Slovo
            End If
        Next
        Rezultat.Add(Tekushaia)
        Return Rezultat
    End Function

    'Выравнивание столбца: 4 - влево, 5 - по центру, 6 - вправо
    Private Function FunctionViravnivanie(ByVal Levo As RadioButton, ByVal Prav As RadioButton, ByVal PoUmolchaniu As Integer) As Integer
        If FOknoVedomost.Check_ViravnivanieCol.Checked = False Then Return PoUmolchaniu
        If Levo.Checked Then Return 4
        If Prav.Checked Then Return 6
        Return 5
    End Function

    'Вставляем ведомость в чертёж таблицей или текстами с линиями
    Public Sub SubVstavitVedomost()
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        SubActivateCAD()

        With FOknoVedomost
            Dim X0, Y0 As Double
            Dim Otmena As Boolean
            GetPoint(X0, Y0, Otmena)
            If Otmena = True Then Exit Sub

            Dim M As Double = CDbl_Text(.Text_Mashtab.Text)
            If M <= 0 Then M = 1
            Dim Shirina() As Double = {CDbl_Text(.Text_ShirinaStolbecList.Text) * M, CDbl_Text(.Text_ShirinaStolbecName.Text) * M, CDbl_Text(.Text_ShirinaStolbecPrim.Text) * M}
            Dim ShirinaVsego As Double = Shirina(0) + Shirina(1) + Shirina(2)
            'По видам строк: 0 - название, 1 - заголовок, 2 - строки
            Dim VisotaStrok() As Double = {CDbl_Text(.Text_VisotaStrokNazvanie.Text) * M, CDbl_Text(.Text_VisotaStrokZagolovok.Text) * M, CDbl_Text(.Text_VisotaStrokStroki.Text) * M}
            Dim VisotaText() As Double = {CDbl_Text(.Text_VisotaTextNazvanie.Text) * M, CDbl_Text(.Text_VisotaTextZagolovok.Text) * M, CDbl_Text(.Text_VisotaTextStroki.Text) * M}
            Dim Virav() As Integer = {FunctionViravnivanie(.Option_ViravListLevo, .Option_ViravListPrav, 5), FunctionViravnivanie(.Option_ViravNameLevo, .Option_ViravNamePrav, 4), FunctionViravnivanie(.Option_ViravPrimLevo, .Option_ViravPrimPrav, 5)}
            Dim OtstupG As Double = 0
            Dim OtstupV As Double = 0
            If .Check_OtstupGorizont.Checked Then OtstupG = CDbl_Text(.Text_OtstupGorizont.Text) * M
            If .Check_OtstupVertical.Checked Then OtstupV = CDbl_Text(.Text_OtstupVertical.Text) * M

            'Стиль текста
            Dim Stil As String = ""
            If .Check_TextStyle.Checked Then
                Stil = .Text_TextStyle.Text
                Dim Szatie As Double = 1
                Dim Naklon As Double = 0
                If .Check_StepenSzatia.Checked Then Szatie = CDbl_Text(.Text_StepenSzatia.Text)
                If .Check_UgolNaklon.Checked Then Naklon = CDbl_Text(.Text_UgolNaklon.Text) * PI / 180
                Dim Shrift As String = ""
                If .Check_TextFont.Checked Then Shrift = .Text_TextFont.Text
                TextStylesAdd(Stil, Shrift, False, .Check_TextKursiv.Checked, 0, Szatie, Naklon)
            End If

            'Строки ведомости: вид строки и тексты трёх столбцов
            Dim Zagolovok() As String = {"1", .Text_StolbecList.Text, .Text_StolbecName.Text, .Text_StolbecPrim.Text}
            Dim Stroki As New List(Of String())
            If .Text_Shapka.Text <> "" Then Stroki.Add({"0", .Text_Shapka.Text, "", ""})
            Stroki.Add(Zagolovok)
            For Each Row As DataGridViewRow In .Tablica.Rows
                Stroki.Add({"2", CStr(Row.Cells(VedomostColumnList).Value), CStr(Row.Cells(VedomostColumnName).Value), CStr(Row.Cells(VedomostColumnPrimechanie).Value)})
            Next

            'Разрыв ведомости на части не выше заданной высоты
            Dim Chasti As New List(Of List(Of String()))
            Dim Chast As New List(Of String())
            Dim VisotaChasti As Double = 0
            Dim VisotaRazriva As Double = CDbl_Text(.Text_RazrivVisota.Text) * M
            For Each Stroka As String() In Stroki
                Dim H As Double = VisotaStrok(CInt(Stroka(0)))
                If .Check_Razriv.Checked And Stroka(0) = "2" And VisotaRazriva > 0 And VisotaChasti + H > VisotaRazriva And Chast.Count > 0 Then
                    Chasti.Add(Chast)
                    Chast = New List(Of String())
                    VisotaChasti = 0
                    If .Check_RazrivPovtorVerh.Checked Then
                        Chast.Add(Zagolovok)
                        VisotaChasti = VisotaStrok(1)
                    End If
                End If
                Chast.Add(Stroka)
                VisotaChasti += H
            Next
            Chasti.Add(Chast)

            Dim Prostranstvo As Object
            If ThisDrawing.ActiveSpace = 1 Then
                Prostranstvo = ThisDrawing.ModelSpace
            Else
                Prostranstvo = ThisDrawing.PaperSpace
            End If

            Dim Interval As Double = CDbl_Text(.Text_RazrivInterval.Text) * M
            For Each Chast In Chasti
                Dim Y As Double = Y0
                If .Check_VstavitText.Checked Then
                    'Тексты и линии
                    For Each Stroka As String() In Chast
                        Dim Vid As Integer = CInt(Stroka(0))
                        Dim H As Double = VisotaStrok(Vid)
                        LineAdd(X0, Y, X0 + ShirinaVsego, Y, "", "", "", "")
                        Dim X As Double = X0
                        For c As Integer = 0 To 2
                            Dim W As Double = Shirina(c)
                            Dim V As Integer = Virav(c)
                            If Vid = 0 Then W = ShirinaVsego : V = 5
                            If Vid = 1 Then V = 5
                            Dim XText As Double = X + OtstupG
                            If V = 5 Then XText = X + W / 2
                            If V = 6 Then XText = X + W - OtstupG
                            TextAdd(XText, Y - H / 2, W - 2 * OtstupG, V, Stroka(c + 1), VisotaText(Vid), 0, 1, Stil, "", "")
                            If Vid <> 0 Then LineAdd(X, Y, X, Y - H, "", "", "", "")
                            X += W
                            If Vid = 0 Then Exit For
                        Next
                        LineAdd(X0 + ShirinaVsego, Y, X0 + ShirinaVsego, Y - H, "", "", "", "")
                        If Vid = 0 Then LineAdd(X0, Y, X0, Y - H, "", "", "", "")
                        Y -= H
                    Next
                    LineAdd(X0, Y, X0 + ShirinaVsego, Y, "", "", "", "")
                Else
                    'Таблица
                    Dim Tochka() As Double = {X0, Y0, 0}
                    Dim Tabl As Object = Prostranstvo.AddTable(Tochka, Chast.Count, 3, VisotaStrok(2), Shirina(1))
                    For c As Integer = 0 To 2
                        Tabl.SetColumnWidth(c, Shirina(c))
                    Next
                    For r As Integer = 0 To Chast.Count - 1
                        Dim Vid As Integer = CInt(Chast(r)(0))
                        Tabl.SetRowHeight(r, VisotaStrok(Vid))
                        If Vid = 0 Then Tabl.MergeCells(r, r, 0, 2)
                        For c As Integer = 0 To 2
                            Tabl.SetText(r, c, Chast(r)(c + 1))
                            Tabl.SetCellTextHeight(r, c, VisotaText(Vid))
                            If Vid = 2 Then Tabl.SetCellAlignment(r, c, Virav(c)) Else Tabl.SetCellAlignment(r, c, 5)
                            If Stil <> "" Then Tabl.SetCellTextStyle(r, c, Stil)
                        Next
                        Y -= VisotaStrok(Vid)
                    Next
                    If .Check_OtstupGorizont.Checked Then Tabl.HorzCellMargin = OtstupG
                    If .Check_OtstupVertical.Checked Then Tabl.VertCellMargin = OtstupV
                    If .Check_Granici.Checked Then
                        'Наружные линии (верх, низ, лево, право) и внутренние линии для всех видов строк
                        Tabl.SetGridLineWeight(1 + 4 + 8 + 32, 7, CInt(CDbl_Text(.Combo_GraniciVneshnie.Text) * 100))
                        Tabl.SetGridLineWeight(2 + 16, 7, CInt(CDbl_Text(.Combo_GraniciVnutr.Text) * 100))
                    End If
                End If

                'Место следующей части
                If .Option_RazrivVlevo.Checked Then X0 -= ShirinaVsego + Interval
                If .Option_RazrivVpravo.Checked Then X0 += ShirinaVsego + Interval
                If .Option_RazrivCentr.Checked Then Y0 = Y - Interval
            Next
            ThisDrawing.Regen(0)
            TopMostMessageBox.Show(.TXT_VedomostComplete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End With
    End Sub

    'Выгружаем видимые столбцы таблицы в Excel
    Public Sub SubExportExcel(ByVal Tabl As DataGridView)
        On Error Resume Next
        Dim Excel As Object = CreateObject("Excel.Application")
        If Excel Is Nothing Then Exit Sub
        Dim List As Object = Excel.Workbooks.Add().Worksheets(1)
        Dim Stolbec As Integer = 0
        For c As Integer = 0 To Tabl.ColumnCount - 1
            If Tabl.Columns(c).Visible Then
                Stolbec += 1
                List.Cells(1, Stolbec).Value = Tabl.Columns(c).HeaderText
                For r As Integer = 0 To Tabl.RowCount - 1
                    List.Cells(r + 2, Stolbec).Value = CStr(Tabl.Item(c, r).Value)
                Next
            End If
        Next
        Excel.Visible = True
        TopMostMessageBox.Show(FOknoVedomost.TXT_ExportComplite.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Module
