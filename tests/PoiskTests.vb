Imports Revers.FAOknoPrintModul

'Помощники поиска рамок для тестов (их берут и другие тесты, которым нужна таблица рамок)
Friend Module ShtampTestov
    'Координаты текстов штампа (Форма 5), как их вводит пользователь в окне настроек штампа (заводские
    'значения там скрыты); тексты чертежей data/ стоят по этим координатам от правого нижнего угла рамки
    Public Sub NastroitShtamp()
        With Revers.My.MyProject.Forms.FOknoNastrShtampF5
            .Check_NomerLista.Checked = True : .Text_NomerListaX.Text = "15" : .Text_NomerListaY.Text = "8" : .Text_NomerListaRadX.Text = "5" : .Text_NomerListaRadY.Text = "3"
            .Check_Naimenovanie.Checked = True : .Text_NaimenovanieX.Text = "120" : .Text_NaimenovanieY.Text = "20" : .Text_NaimenovanieRadX.Text = "5" : .Text_NaimenovanieRadY.Text = "3"
            .Check_Shifr.Checked = True : .Text_ShifrX.Text = "120" : .Text_ShifrY.Text = "40" : .Text_ShifrRadX.Text = "5" : .Text_ShifrRadY.Text = "3"
        End With
    End Sub

    'Запустить программу на чертеже и найти в нём рамки кнопкой "Найти форматы"
    Public Function NaitiRamki(ByVal Chertezh As String) As Revers.FAOknoPrint
        OtkritChertezh(Chertezh)
        Dim Okno = Zapustit()
        NastroitShtamp()
        Okno.Button_NaitiFormati.PerformClick()
        Podozhdat()
        Return Okno
    End Function

    Public Function Stolbec(ByVal Okno As Revers.FAOknoPrint, ByVal Nomer As Integer) As String()
        Return Okno.Print1Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Nomer).Value)).ToArray()
    End Function

    'Вся таблица печати текстом (пустая ячейка - "")
    Public Function Tablica(ByVal Okno As Revers.FAOknoPrint) As String()()
        Return Okno.Print1Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)).ToArray()).ToArray()
    End Function

    'Ответить на окно выбора файла (сохранить/открыть): имя файла и кнопка окна по умолчанию
    Public Sub OtvetitFailom(ByVal Put As String)
        Dim T As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler T.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "DialogForm" Then
                        T.Stop()
                        f.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = Put
                        CType(f.AcceptButton, Button).PerformClick()
                    End If
                Next
            End Sub
        T.Start()
    End Sub

    'Подсвечена ли рамка в чертеже CAD
    Public Function Podsvechena(ByVal Handle As String) As Boolean
        Dim Obj As Object = CreateObject("AutoCAD.Application").ActiveDocument.HandleToObject(Handle)
        Return CBool(Obj.GetType().GetField("Podsvetka", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Obj))
    End Function
End Module

Public Class PoiskTests
    'Рамки листа (ramkiL.dxf: A3 и A4 на листе "Лист1"): форматы и тексты штампа в таблице
    <Fact>
    Public Sub NaitiFormati()
        VPotoke(
            Sub()
                Soobsheniya.Clear()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Assert.Equal({"A3", "A4"}, Stolbec(Okno, StolbecFormatLista))
                Assert.Equal({"1", "2"}, Stolbec(Okno, StolbecNomerLista))
                Assert.Equal({"План этажа", "Разрез 1-1"}, Stolbec(Okno, StolbecNaimenovanie))
                Assert.Equal({"РВ-001", "РВ-002"}, Stolbec(Okno, StolbecShifr))
                Assert.Contains("TXT_VsegoFormatov 2", Soobsheniya.Last())
            End Sub)
    End Sub

    'Рамки в указанной области: только A3 (0..420), область без рамок - TXT_NotFormanInOblast
    <Fact>
    Public Sub NaitiFormatiVOkne()
        VPotoke(
            Sub()
                OtkritChertezh("ramki2.dxf")
                Dim Okno = Zapustit()
                OtvetiCAD("-10,-10", "430,300")
                Okno.Button_VibratNaitiFormati.PerformClick()
                Assert.Equal({"A3"}, Stolbec(Okno, StolbecFormatLista))
                Soobsheniya.Clear()
                OtvetiCAD("1000,1000", "2000,2000")
                Okno.Mnu_SelWindow.PerformClick()
                Assert.Equal(0, Okno.Print1Tablica.RowCount)
                Assert.Equal({"TXT_NotFormanInOblast"}, Soobsheniya)
            End Sub)
    End Sub

    'Подсветить и погасить рамки отмеченных строк; ничего не отмечено - TXT_NotOtmechenihFormatov
    <Fact>
    Public Sub VidelitRamki()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Button_VidelitRamki.PerformClick()
                Assert.True(Podsvechena("2A") And Podsvechena("2B"))
                Okno.Mnu_NeVidelitRamki.PerformClick()
                Assert.False(Podsvechena("2A") Or Podsvechena("2B"))
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value = False
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 1).Value = False
                Soobsheniya.Clear()
                Okno.Mnu_VidelitRamki.PerformClick()
                Assert.False(Podsvechena("2A") Or Podsvechena("2B"))
                Assert.Equal({"TXT_NotOtmechenihFormatovCheck_StolbecPechatIliNet"}, Soobsheniya)
            End Sub)
    End Sub

    'A3 + A4 = 3 листа A4; без отмеченной A3 - 1
    <Fact>
    Public Sub CountA4()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Button_CountA4.PerformClick()
                Assert.Equal("3", Revers.My.MyProject.Forms.FOknoVsegoA4.Text_VsegoA4.Text)
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value = False
                Okno.Button_CountA4.PerformClick()
                Assert.Equal("1", Revers.My.MyProject.Forms.FOknoVsegoA4.Text_VsegoA4.Text)
            End Sub)
    End Sub

    'Список форматов в файл и обратно в таблицу
    <Fact>
    Public Sub SpisokFile()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Dim Bilo = Tablica(Okno)
                Dim Fail = Path.Combine(Dom, "spisok.txt")
                Soobsheniya.Clear()
                OtvetitFailom(Fail)
                Okno.Button_SaveSpisokFile.PerformClick()
                Assert.Equal(2, File.ReadAllLines(Fail).Length)
                Okno.Print1Tablica.Rows.Clear()
                OtvetitFailom(Fail)
                Okno.Mnu_OpenListFormat.PerformClick()
                Assert.Equal(Bilo, Tablica(Okno))
                Assert.Equal({"TXT_SpisokFormatovSaved", "TXT_SpisokFormatovOpen"}, Soobsheniya)
            End Sub)
    End Sub

    'Таблица в Excel: книга .xlsx с заголовками и строками таблицы
    <Fact>
    Public Sub ExportExcel()
        VPotoke(
            Sub()
                Dim Papka = Path.Combine(Dom, "excel")
                Environment.SetEnvironmentVariable("REVERS_EXCEL_DIR", Papka)
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Okno.Button_ExportExcel.PerformClick()
                Using Kniga = DocumentFormat.OpenXml.Packaging.SpreadsheetDocument.Open(Path.Combine(Papka, "Kniga1.xlsx"), False)
                    Dim List = Kniga.WorkbookPart.WorksheetParts.First().Worksheet.InnerText
                    Assert.Contains("Check_StolbecFormatLista", List)
                    Assert.Contains("План этажа", List)
                    Assert.Contains("РВ-002", List)
                End Using
            End Sub)
    End Sub

    'Собрать в файл: окно импорта файлов
    <Fact>
    Public Sub SobratVfail()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Okno.Button_SobratVfail.PerformClick()
                Assert.True(Revers.My.MyProject.Forms.FOknoImportFile.Visible)
            End Sub)
    End Sub
End Class
