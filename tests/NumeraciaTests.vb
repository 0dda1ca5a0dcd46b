Imports System.Reflection

'Нумерация, проверка номеров, ведомость, атрибуты, вставка текста. Чертёж data/listi3.dxf: три рамки A4 на
'листе "Лист1" — первый лист (номер 1, всего листов 5) и два последующих (линия штампа высотой 15, номер 1 и
'без номера); data/bloki3.dxf: три рамки-блока с атрибутами ЛИСТ и НАИМЕНОВАНИЕ.
Public Class NumeraciaTests
    'Формы штампов так, как их вводит пользователь: номер и "всего листов" Формы 5, Форма 6 по высоте 15
    Private Shared Function NaitiListi() As Revers.FAOknoPrint
        Dim Put = OtkritChertezh("listi3.dxf")
        Dim Okno = Zapustit()
        NastroitShtamp()
        With Revers.My.MyProject.Forms.FOknoNastrShtampF5
            ' Form 5 gets the "total sheets" field: check box, position and search radius.
            .Check_VsegoListov.Checked = True : .Text_VsegoListovX.Text = "40" : .Text_VsegoListovY.Text = "8" : .Text_VsegoListovRadX.Text = "5" : .Text_VsegoListovRadY.Text = "3"
        End With
        Revers.My.MyProject.Forms.FOknoNastrShtampF3.Check_PoiskStampForm3.Checked = False
        With Revers.My.MyProject.Forms.FOknoNastrShtampF6
            ' Form 6 is found by a stamp line of height 15 with a tolerance of 1, which matches
            ' the two following frames in listi3.dxf.
            .Check_PoiskStampForm6.Checked = True : .Text_StampVisota.Text = "15" : .Text_StampDopusk.Text = "1"
            .Check_NomerLista.Checked = True : .Text_NomerListaX.Text = "15" : .Text_NomerListaY.Text = "8" : .Text_NomerListaRadX.Text = "5" : .Text_NomerListaRadY.Text = "3"
        End With
        Okno.Button_NaitiFormati.PerformClick()
        Podozhdat()
        ' Messages from the setup and frame search are cleared, so each test asserts only on its
        ' own messages.
        Soobsheniya.Clear()
        Return Okno
    End Function

    'Щелчок мышью по флажку (у CheckBox нет PerformClick)
    Private Shared Sub Klik(ByVal Flazhok As Control)
        ' OnClick is protected and is reached by reflection. CheckBox.OnClick flips Checked when
        ' AutoCheck is on, then raises Click, so both CheckedChanged and Click handlers run.
        Flazhok.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Flazhok, {EventArgs.Empty})
    End Sub

    'Сохранить активный чертёж и прочитать объекты его раздела ENTITIES: код DXF -> значение
    Private Shared Function ObektiDXF() As List(Of Dictionary(Of String, String))
        Dim Dok As Object = CreateObject("AutoCAD.Application").ActiveDocument
        Dok.Save()
        Dim Stroki = File.ReadAllLines(CStr(Dok.FullName))
        Dim Obekti As New List(Of Dictionary(Of String, String))
        Dim Nachalo = Array.IndexOf(Stroki, "ENTITIES") + 1
        For i = Nachalo To Stroki.Length - 2 Step 2
            Dim Kod = Stroki(i).Trim()
            ' A code 0 followed by ENDSEC ends the section.
            If Kod = "0" And Stroki(i + 1) = "ENDSEC" Then Exit For
            ' Each code 0 begins a new entity, so every dictionary holds one object.
            If Kod = "0" Then Obekti.Add(New Dictionary(Of String, String))
            ' A code that repeats inside one entity keeps only its last value. Codes are trimmed
            ' and values are not.
            Obekti.Last()(Kod) = Stroki(i + 1)
        Next
        Return Obekti
    End Function

    'Значение кода DXF в записи стиля текста чертежа, сохранённого ObektiDXF
    Private Shared Function KodStilia(ByVal Imia As String, ByVal Kod As String) As String
        ' Reads the file as it was last saved by ObektiDXF and does not save again.
        Dim Stroki = File.ReadAllLines(CStr(CreateObject("AutoCAD.Application").ActiveDocument.FullName)).Select(Function(s) s.Trim()).ToList()
        ' The style is found as the first line equal to Imia whose preceding line is group code 2,
        ' the record name. The range starts at 1 so that i - 1 is always a valid index. First
        ' throws when no such style exists.
        Dim Stil = Enumerable.Range(1, Stroki.Count - 1).First(Function(i) Stroki(i - 1) = "2" And Stroki(i) = Imia)
        ' Returns the value after the first line equal to Kod from the name line onward. For
        ' example, ("Ved", "50") gives the style's oblique angle.
        Return Stroki(Stroki.IndexOf(Kod, Stil) + 1)
    End Function

    Private Shared Function Tekst(ByVal Obekti As List(Of Dictionary(Of String, String)), ByVal Handle As String) As String
        ' Code 5 is the entity handle and code 1 its text. First throws when the handle is absent.
        Return Obekti.First(Function(o) o("5") = Handle)("1")
    End Function

    '1. Нумерация: номера 1, 2, 3 (третий создаётся в пустом штампе) и "всего листов" 3 на первом листе
    <Fact>
    Public Sub Numeracia()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Button_Numeration.PerformClick()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                Assert.False(Okno.Enabled)
                N.Text_NomerNachalo.Text = "1"
                N.Button_Update.PerformClick()
                N.Button_Start.PerformClick()
                Dim Obekti = ObektiDXF()
                Assert.Equal("1", Tekst(Obekti, "53"))
                Assert.Equal("2", Tekst(Obekti, "58"))
                Assert.Equal("3", Tekst(Obekti, "54"))
                'на последующих листах "всего листов" не пишется: новый текст один — номер третьего листа
                Dim Novie = Obekti.Where(Function(o) o("0") = "MTEXT").ToList()
                Assert.Equal(1, Novie.Count)
                ' Code 10 is X, code 20 is Y, and code 67 = 1 places the text in paper space. The
                ' new number "3" sits at (695, 8) on the sheet.
                Assert.Equal({"3", "695", "8", "1"}, {Novie(0)("1"), Novie(0)("10"), Novie(0)("20"), Novie(0)("67")})
                Assert.Equal({"1", "2", "3"}, Stolbec(Okno, Revers.FAOknoPrintModul.StolbecNomerLista))
                Assert.Equal({"TXT_NumerNumerationComplete"}, Soobsheniya)
            End Sub)
    End Sub

    'Титульный лист пропускается: таблица номеров - строки остальных листов по порядку, с номерами с 1
    <Fact>
    Public Sub NumeraciaBezTitula()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecShtampForma, 0).Value = Revers.ShtampFormaTitul
                Okno.Button_Numeration.PerformClick()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                N.Check_PropuskTitul.Checked = True
                N.Text_NomerNachalo.Text = "1"
                N.Button_Update.PerformClick()
                Dim Kolonka = Function(Nomer As Integer) N.Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Nomer).Value)).ToArray()
                ' With the title row skipped, only the two remaining rows are numbered, starting
                ' at 1.
                Assert.Equal({"1", "2"}, Kolonka(Revers.NumerColumnPoPoriadku))
                Assert.Equal({"1", "2"}, Kolonka(Revers.NumerColumnNomerListaPoPoriadku))
            End Sub)
    End Sub

    'Номер первого листа не меняется ("на первом листе" снято), хотя "всего листов" на нём пишется: прежний номер остаётся
    <Fact>
    Public Sub NumeraciaBezNomeraNaPervom()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Button_Numeration.PerformClick()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                N.Check_NaPervomNomeraListov.Checked = False
                N.Text_NomerNachalo.Text = "1"
                N.Button_Update.PerformClick()
                N.Button_Start.PerformClick()
                Assert.Equal("1", Tekst(ObektiDXF(), "53"))
            End Sub)
    End Sub

    'Нумерация без найденных рамок: таблица номеров пуста, в чертеже ничего не меняется, ответ — "нумерация выполнена"
    <Fact>
    Public Sub NumeraciaBezRamok()
        VPotoke(
            Sub()
                OtkritChertezh("listi3.dxf")
                Dim Okno = Zapustit()
                Soobsheniya.Clear()
                Okno.Mnu_Numeration.PerformClick()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                ' No frame search has been run, so the numbering table starts empty.
                Assert.Equal(0, N.Tablica.RowCount)
                N.Button_Start.PerformClick()
                Dim Obekti = ObektiDXF()
                ' 14 is the entity count of the unchanged drawing, the same count VedomostOtmena
                ' expects.
                Assert.Equal(14, Obekti.Count)
                Assert.Equal("5", Tekst(Obekti, "54"))
                Assert.Equal({"TXT_NumerNumerationComplete"}, Soobsheniya)
            End Sub)
    End Sub

    'Сохранённые настройки нумерации читаются при следующем открытии окна
    <Fact>
    Public Sub NumeraciaNastroiki()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Okno.Button_Numeration.PerformClick()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                N.Text_NomerNachalo.Text = "1"
                N.Button_Save.PerformClick()
                N.Text_NomerNachalo.Text = "7"
                N.Close()
                Okno.Button_Numeration.PerformClick()
                Assert.Equal("1", N.Text_NomerNachalo.Text)
            End Sub)
    End Sub

    '2. Проверка номеров: повторённый номер 1 помечен на обоих листах, лист без номера в списке
    <Fact>
    Public Sub ProverkaNomerov()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Button_CheckNomer.PerformClick()
                Dim P = Revers.My.MyProject.Forms.FOknoProverkaNomer
                Assert.True(P.Visible)
                Assert.False(Okno.Enabled)
                Dim Stroki = P.Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Revers.FOknoProverkaNomerModul.ProvNomerColumnNomer).Value) & ":" &
                                                                            CStr(r.Cells(Revers.FOknoProverkaNomerModul.ProvNomerColumnNomerLista).Value) & ":" &
                                                                            CStr(r.Cells(Revers.FOknoProverkaNomerModul.ProvNomerColumnCopyNomerLista).Value)).ToArray()
                ' Each row is number, sheet number and copy column. The frame without a number
                ' comes first, with empty sheet and copy values, and both frames numbered 1 are
                ' marked.
                Assert.Equal({"3::", "2:1:1", "1:1:1"}, Stroki)
            End Sub)
    End Sub

    'Проверка без листов: сообщение "дубликатов нет", окно проверки не открывается, главное окно доступно
    <Fact>
    Public Sub ProverkaNomerovPusto()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Soobsheniya.Clear()
                Okno.Mnu_CheckNomer.PerformClick()
                Podozhdat()
                Assert.False(Revers.My.MyProject.Forms.FOknoProverkaNomer.Visible)
                Assert.True(Okno.Enabled)
                Assert.Equal({"TXT_NetDublikatov"}, Soobsheniya)
            End Sub)
    End Sub

    '3. Ведомость: все листы в списке, вставка текстами в лист чертежа в указанную точку, стиль текста с наклоном, выгрузка в Excel
    <Fact>
    Public Sub Vedomost()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Button_Vedomost.PerformClick()
                Dim V = Revers.My.MyProject.Forms.FOknoVedomost
                Klik(V.Check_UchetVseh)
                Klik(V.Check_UchetPosleduusihListov)
                ' Appending "" turns empty cells (Nothing) into "", so the third row compares as
                ' an empty string.
                Assert.Equal({"1", "1", ""}, V.Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "").ToArray())
                Assert.Equal("План этажа", V.Tablica.Item(1, 0).Value)
                V.Check_VstavitText.Checked = True
                V.Text_ShirinaStolbecList.Text = "15" : V.Text_ShirinaStolbecName.Text = "140" : V.Text_ShirinaStolbecPrim.Text = "30"
                V.Text_VisotaStrokZagolovok.Text = "15" : V.Text_VisotaStrokStroki.Text = "8"
                V.Text_VisotaTextZagolovok.Text = "3.5" : V.Text_VisotaTextStroki.Text = "3.5"
                V.Check_TextStyle.Checked = True : V.Text_TextStyle.Text = "Ved"
                V.Check_UgolNaklon.Checked = True : V.Text_UgolNaklon.Text = "15"
                ' The point prompt is answered with 20,400. The name text then lands at (35, 381)
                ' in paper space.
                OtvetiCAD("20,400")
                V.Button_Vstavit.PerformClick()
                Dim Imia = ObektiDXF().First(Function(o) o("0") = "MTEXT" AndAlso o("1") = "План этажа")
                Assert.Equal({"35", "381", "1"}, {Imia("10"), Imia("20"), Imia("67")})
                ' The angle is stored as text in style code 50. Val parses it, and rounding to 6
                ' places drops trailing float digits before comparing with 15.
                Assert.Equal(15.0, Math.Round(Val(KodStilia("Ved", "50")), 6))

                Dim Papka = Path.Combine(Dom, "vedomost")
                ' Set before the export. The test then opens Kniga1.xlsx from this folder.
                Environment.SetEnvironmentVariable("REVERS_EXCEL_DIR", Papka)
                V.Button_ExportExcel.PerformClick()
                ' The workbook is opened read-only, and Using releases the file when the block
                ' ends.
                Using Kniga = DocumentFormat.OpenXml.Packaging.SpreadsheetDocument.Open(Path.Combine(Papka, "Kniga1.xlsx"), False)
                    Assert.Contains("План этажа", Kniga.WorkbookPart.WorksheetParts.First().Worksheet.InnerText)
                End Using
                Assert.Equal({"TXT_VedomostComplete", "TXT_ExportComplite"}, Soobsheniya)
            End Sub)
    End Sub

    'Вставка ведомости, отменённая при выборе точки: в чертеже ничего не прибавилось
    <Fact>
    Public Sub VedomostOtmena()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Mnu_Vedomost.PerformClick()
                OtvetiCAD("cancel")
                Revers.My.MyProject.Forms.FOknoVedomost.Button_Vstavit.PerformClick()
                ' Cancelling the point prompt leaves the 14 original entities and produces no
                ' message.
                Assert.Equal(14, ObektiDXF().Count)
                Assert.Empty(Soobsheniya)
            End Sub)
    End Sub

    '4. Атрибуты: значение атрибута (имя без учёта регистра) меняется во всех рамках-блоках, затем очищается
    <Fact>
    Public Sub Atributi()
        VPotoke(
            Sub()
                OtkritChertezh("bloki3.dxf")
                Dim Okno = Zapustit()
                Okno.Check_UchetBloki.Checked = True
                Okno.Button_NaitiFormati.PerformClick()
                Okno.Mnu_Atribut.PerformClick()
                Dim A = Revers.My.MyProject.Forms.FOknoAtributIzmenit
                ' The lower-case name still changes the upper-case НАИМЕНОВАНИЕ attribute in each
                ' block. The value is then cleared for ЛИСТ.
                A.Text_NameAtribut.Text = "наименование"
                A.Text_ZnachenieAtribut.Text = "Новое имя"
                A.Button_Izmenit.PerformClick()
                A.Text_NameAtribut.Text = "ЛИСТ"
                A.Button_Udalit.PerformClick()
                Dim Atributi = ObektiDXF().Where(Function(o) o("0") = "ATTRIB").Select(Function(o) o("2") & "=" & o("1")).ToArray()
                ' Three blocks with two attributes each give six pairs in file order.
                Assert.Equal({"ЛИСТ=", "НАИМЕНОВАНИЕ=Новое имя", "ЛИСТ=", "НАИМЕНОВАНИЕ=Новое имя", "ЛИСТ=", "НАИМЕНОВАНИЕ=Новое имя"}, Atributi)
            End Sub)
    End Sub

    '5. Вставка текста: текст из строк пользователя и номера листа в каждой рамке, на листе чертежа; стиль со шрифтом TrueType
    <Fact>
    Public Sub VstavitText()
        VPotoke(
            Sub()
                Dim Okno = NaitiListi()
                Okno.Button_PasteText.PerformClick()
                Dim T = Revers.My.MyProject.Forms.FOknoSozdatText
                T.Text_StrokaNomerov.Text = "l" & Environment.NewLine & "s"
                T.Text_Polzovatel0.Text = "ИЗМ"
                T.Text_TextVisota.Text = "5" : T.Text_CoordX.Text = "100" : T.Text_CoordY.Text = "60"
                T.Text_StilImia.Text = "ТекстИзм" : T.Text_StilSrift.Text = "arial.ttf"
                T.Button_Start.PerformClick()
                Dim Teksti = ObektiDXF().Where(Function(o) o("0") = "MTEXT").Select(Function(o) o("1") & "@" & o("10") & "," & o("20") & "," & o("67")).ToArray()
                ' Each entry is text@X,Y,space. All three are in paper space (67 = 1). The third
                ' frame, which has no number, gets "Лист3".
                Assert.Equal({"ИЗМ1@110,60,1", "ИЗМ1@360,60,1", "ИЗМЛист3@610,60,1"}, Teksti)
                ' Code 3 of the style record holds the font file name.
                Assert.Equal("arial.ttf", KodStilia("ТекстИзм", "3"))
                Assert.Equal({"TXT_SozdatTextComlete"}, Soobsheniya)
            End Sub)
    End Sub
End Class
