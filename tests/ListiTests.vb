Imports System.Reflection

Public Class ListiTests
    'Значения кода Kod, первого после каждой пары Posle ("код/значение"), в сохранённом чертеже DXF
    Private Shared Function Znacheniya(ByVal Fail As String, ByVal Posle As String, ByVal Kod As String) As String()
        Dim Stroki = File.ReadAllLines(Fail).Select(Function(x) x.Trim()).ToArray()
        Dim r As New List(Of String)
        For i = 0 To Stroki.Length - 2 Step 2
            If Stroki(i) & "/" & Stroki(i + 1) <> Posle Then Continue For
            Dim j = i + 2
            While j < Stroki.Length - 1 AndAlso Stroki(j) <> Kod
                j += 2
            End While
            If j < Stroki.Length - 1 Then r.Add(Stroki(j + 1))
        Next
        Return r.ToArray()
    End Function

    'Сохранить активный чертёж CAD и вернуть путь к нему
    Private Shared Function Sohranit() As String
        Dim Dok = CreateObject("AutoCAD.Application").ActiveDocument
        Dok.Save()
        Return Dok.FullName
    End Function

    'Окно переименования уже открыто: листы получают наименование из штампа (с заменой Zamenit на ""); имена листов чертежа
    Private Shared Function Pereimenovat(ByVal Zamenit As String) As String()
        With Revers.My.MyProject.Forms.FOknoPereimenovatLeyout
            .Text_StrokaNameFile.Text = "cСимвол_Квадрат1"
            .Text_NameZamenitShto.Text = Zamenit
            .Button_Obnovit.PerformClick()
            .Button_Pereimenovat.PerformClick()
        End With
        Return Znacheniya(Sohranit(), "100/AcDbLayout", "1")
    End Function

    'Листы ramki3.dxf по рамкам с шаблоном имени "Формат " и настройками Nastroit; путь к сохранённому чертежу
    Private Shared Function SozdatListi(ByVal Nastroit As Action(Of Revers.FOknoSozdatListi)) As String
        NaitiRamki("ramki3.dxf").Button_SozdatListi.PerformClick()
        Dim Okno = Revers.My.MyProject.Forms.FOknoSozdatListi
        Okno.Text_StrokaNameFile.Text = "Формат "
        Nastroit(Okno)
        Okno.Button_Sozdat.PerformClick()
        Return Sohranit()
    End Function

    'Вставить в модель ramki4.dxf файлы из data/ окном импорта с настройками Nastroit; путь к сохранённому чертежу
    Private Shared Function Importirovat(ByVal Nastroit As Action(Of Revers.FOknoImportFile), ByVal ParamArray Faili() As String) As String
        OtkritChertezh("ramki4.dxf")
        Zapustit()
        Dim Okno = Revers.My.MyProject.Forms.FOknoImportFile
        Okno.Show()
        Nastroit(Okno)
        OtvetitFailom(Faili.Select(Function(f) Dannie(f)).ToArray())
        Okno.Button_Import.PerformClick()
        Return Sohranit()
    End Function

    'Листы ramki4.dxf получают имена из таблицы (наименование из штампа)
    <Fact>
    Public Sub PereimenovatListiPoTablice()
        VPotoke(
            Sub()
                NaitiRamki("ramki4.dxf").Button_RenameTab.PerformClick()
                Assert.Equal({"Model", "Лист 1", "Лист 2", "Лист 3"}, Pereimenovat(""))
                Assert.EndsWith("TXT_Pereimenovano""3""TXT_PereimenovanoListov", Soobsheniya.Last())
            End Sub)
    End Sub

    'Своё прежнее имя лист сохраняет (по таблице имя вкладки без шифра); имя, которое носит другой лист таблицы
    'или уже получила строка выше, получает следующий номер копии; по таблице и переименованием всех листов
    <Fact>
    Public Sub PereimenovatVZaniatoeImia()
        VPotoke(
            Sub()
                For Each Vse In {False, True}
                    Dim Okno = NaitiRamki("ramki4.dxf")
                    Okno.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecShifr, 0).Value = "Ш1"
                    Okno.Mnu_RenameTab.PerformClick()
                    With Revers.My.MyProject.Forms.FOknoPereimenovatLeyout
                        Dim Novie = Function() .Tablica.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Revers.PereimLeyoutColumnNovoeName).Value)).ToArray()
                        .Option_PereimenovatVse.Checked = Vse
                        .Text_StrokaNameFile.Text = If(Vse, "CSFileNameDlinnoe", "cСимвол_Квадрат4")
                        .Button_Obnovit.PerformClick()
                        Assert.Equal({"Лист1", "Лист2", "Лист3"}, Novie())
                        .Text_Polzovatel0.Text = "Лист2"
                        .Text_StrokaNameFile.Text = If(Vse, "CSPolzovatel0", "cСимвол_Калька")
                        .Button_Obnovit.PerformClick()
                        Dim Imena = If(Vse, {"Лист2 (1)", "Лист2", "Лист2 (2)"}, {"Лист2_1_copy", "Лист2", "Лист2_2_copy"})
                        Assert.Equal(Imena, Novie())
                        .Button_Pereimenovat.PerformClick()
                        Assert.Equal({"Model"}.Concat(Imena), Znacheniya(Sohranit(), "100/AcDbLayout", "1"))
                    End With
                    Zakrit()
                Next
            End Sub)
    End Sub

    'Два листа меняются именами, и по таблице, и переименованием всех листов
    <Fact>
    Public Sub PereimenovatMestami()
        VPotoke(
            Sub()
                For Each Vse In {False, True}
                    NaitiRamki("ramki4.dxf").Button_RenameTab.PerformClick()
                    With Revers.My.MyProject.Forms.FOknoPereimenovatLeyout
                        .Option_PereimenovatVse.Checked = Vse
                        .Button_Obnovit.PerformClick()
                        .Tablica.Item(Revers.PereimLeyoutColumnNovoeName, 0).Value = "Лист2"
                        .Tablica.Item(Revers.PereimLeyoutColumnNovoeName, 1).Value = "Лист1"
                        .Tablica.Item(Revers.PereimLeyoutColumnNovoeName, 2).Value = "Лист3"
                        .Button_Pereimenovat.PerformClick()
                    End With
                    Assert.Equal({"Model", "Лист2", "Лист1", "Лист3"}, Znacheniya(Sohranit(), "100/AcDbLayout", "1"))
                    Zakrit()
                Next
            End Sub)
    End Sub

    'На каждую рамку модели ramki3.dxf - новый лист с видовым экраном на эту рамку
    <Fact>
    Public Sub SozdatListiPoRamkam()
        VPotoke(
            Sub()
                Dim Chertezh = SozdatListi(Sub(o) o.Option_MasshtabPoVieport.Checked = True)
                Assert.Equal({"Model", "Лист1", "Лист2", "Формат 1", "Формат 2", "Формат 3"}, Znacheniya(Chertezh, "100/AcDbLayout", "1"))
                Assert.Equal({"105", "355", "605"}, Znacheniya(Chertezh, "100/AcDbViewport", "17").Skip(2))
            End Sub)
    End Sub

    'Прежние листы удаляются; видовой экран в масштабе 1 единица листа на 2 единицы чертежа
    <Fact>
    Public Sub SozdatListiBezPrezhnihVMasshtabe()
        VPotoke(
            Sub()
                Dim Chertezh = SozdatListi(Sub(o)
                                               o.Check_UdalitListi.Checked = True
                                               o.Text_EdinicaChertej.Text = "2"
                                           End Sub)
                Assert.Equal({"Model", "Формат 1", "Формат 2", "Формат 3"}, Znacheniya(Chertezh, "100/AcDbLayout", "1"))
                Assert.Equal({"105", "105", "105"}, Znacheniya(Chertezh, "100/AcDbViewport", "40"))
            End Sub)
    End Sub

    'По файлу чертежа на каждый лист ramki4.dxf; с подпапкой - в подпапку, которую экспорт создаёт сам
    <Fact>
    Public Sub ExportListov()
        VPotoke(
            Sub()
                NaitiRamki("ramki4.dxf").Button_ExportListov.PerformClick()
                With Revers.My.MyProject.Forms.FOknoExportListov
                    .Button_Export.PerformClick()
                    Dim Faili = Directory.GetFiles(Path.Combine(Dom, "Chertezhi"), "НЕТ_имени*.dwg").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)
                    Assert.Equal({"НЕТ_имени.dwg", "НЕТ_имени_1 .dwg", "НЕТ_имени_2 .dwg"}, Faili)
                    .Option_SaveFileToSubFolder.Checked = True
                    .Text_NamePapkaSave.Text = "Листы"
                    .Button_Obnovit.PerformClick()
                    .Button_Export.PerformClick()
                End With
                Assert.Equal(3, Directory.GetFiles(Path.Combine(Dom, "Chertezhi", "Листы"), "*.dwg").Length)
            End Sub)
    End Sub

    'Каждая рамка ramki3.dxf со своими объектами - в свой файл, перенесённая в ноль
    <Fact>
    Public Sub ExportFormatov()
        VPotoke(
            Sub()
                NaitiRamki("ramki3.dxf").Button_ExportFormatov.PerformClick()
                With Revers.My.MyProject.Forms.FOknoExportFormatov
                    .Text_StrokaNameFile.Text = "Формат"
                    .Option_Format00Nomer.Checked = True
                    .Check_PeremestitVNoli.Checked = True
                    .Button_Export.PerformClick()
                End With
                Dim Fail = Path.Combine(Dom, "Chertezhi", "Формат02.dwg")
                Assert.True(File.Exists(Path.Combine(Dom, "Chertezhi", "Формат03.dwg")))
                Assert.Equal({"2", "Лист 2", "РВ-102"}, Znacheniya(Fail, "0/TEXT", "1"))
                Assert.Equal({"0"}, Znacheniya(Fail, "100/AcDbPolyline", "10"))
            End Sub)
    End Sub

    'Два чертежа вставляются в модель один правее другого, каждый в рамке границ
    <Fact>
    Public Sub ImportFailov()
        VPotoke(
            Sub()
                Dim Chertezh = Importirovat(Sub(o)
                                                o.Option_TipFileDXF.Checked = True
                                                o.Check_AddGranici.Checked = True
                                            End Sub, "ramki2.dxf", "ramki3.dxf")
                Assert.Equal({"ramki2", "ramki3"}, Znacheniya(Chertezh, "100/AcDbBlockReference", "2"))
                Assert.Equal({"0", "797"}, Znacheniya(Chertezh, "100/AcDbBlockReference", "10"))
                Assert.Equal({"0", "797", "797", "0", "797", "1507", "1507", "797"}, Znacheniya(Chertezh, "0/VERTEX", "10"))
                'выбор точки вставки окно помнит после закрытия
                Revers.My.MyProject.Forms.FOknoImportFile.Check_TochkaVstavki.Checked = True
                Revers.My.MyProject.Forms.FOknoImportFile.Close()
                Revers.My.MyProject.Forms.FOknoImportFile = Nothing
                Revers.My.MyProject.Forms.FOknoImportFile.Show()
                Assert.True(Revers.My.MyProject.Forms.FOknoImportFile.Check_TochkaVstavki.Checked)
                Revers.My.MyProject.Forms.FOknoImportFile.Check_TochkaVstavki.Checked = False
                Revers.My.MyProject.Forms.FOknoImportFile.Close()
            End Sub)
    End Sub

    'Взорванная вставка оставляет в модели объекты чертежа (их тексты - рядом с описанием блока), а не ссылку на него
    <Fact>
    Public Sub ImportFailaVzorvat()
        VPotoke(
            Sub()
                Dim Chertezh = Importirovat(Sub(o) o.Check_SsilkaExplode.Checked = True, "ramki2.dxf")
                Assert.Empty(Znacheniya(Chertezh, "100/AcDbBlockReference", "2"))
                Assert.Equal(2, Znacheniya(Chertezh, "0/TEXT", "1").Count(Function(t) t = "План этажа"))
            End Sub)
    End Sub

    'Видовые экраны трёх листов ramki4.dxf (у каждого листа и свой общий экран, он не меняется)
    <Fact>
    Public Sub VidovyeEkranyVikluchautsiaIVkluchautsia()
        VPotoke(
            Sub()
                OtkritChertezh("ramki4.dxf")
                Dim Okno = Zapustit()
                Okno.Button_VieportOFF.PerformClick()
                Assert.Equal({"1", "0", "1", "0", "1", "0"}, Znacheniya(Sohranit(), "100/AcDbViewport", "68"))
                Okno.Mnu_VieportON.PerformClick()
                Assert.Equal({"1", "1", "1", "1", "1", "1"}, Znacheniya(Sohranit(), "100/AcDbViewport", "68"))
            End Sub)
    End Sub

    'Включение с листа: программа сначала создаёт и открывает лист без видовых экранов
    <Fact>
    Public Sub VidovyeEkranyVkluchitSLista()
        VPotoke(
            Sub()
                OtkritChertezh("ramki4.dxf")
                Dim CAD = CreateObject("AutoCAD.Application")
                CAD.ActiveDocument.ActiveLayout = CAD.ActiveDocument.Layouts.Item("Лист2")
                Zapustit().Button_VieportON.PerformClick()
                Assert.Equal("Проверка видовых экранов", CAD.ActiveDocument.ActiveLayout.Name)
            End Sub)
    End Sub
End Class
