Imports System.Reflection

Public Class ListiTests
    'Пары "код/значение" сохранённого чертежа DXF
    Private Shared Function Pary(ByVal Fail As String) As List(Of KeyValuePair(Of String, String))
        Dim Stroki = File.ReadAllLines(Fail)
        Return Enumerable.Range(0, Stroki.Length \ 2).Select(Function(i) New KeyValuePair(Of String, String)(Stroki(2 * i).Trim(), Stroki(2 * i + 1).Trim())).ToList()
    End Function

    'Значение первого кода Kod после каждой пары Posle (например, имя после "100/AcDbLayout")
    Private Shared Function Znacheniya(ByVal Fail As String, ByVal Posle As String, ByVal Kod As String) As String()
        Dim p = Pary(Fail)
        Dim r As New List(Of String)
        For i = 0 To p.Count - 1
            If p(i).Key & "/" & p(i).Value = Posle Then r.Add(p.Skip(i + 1).First(Function(x) x.Key = Kod).Value)
        Next
        Return r.ToArray()
    End Function

    'Ответить на окно выбора файлов: вписать имена файлов и нажать кнопку открытия
    Private Shared Sub VibratFaili(ByVal ParamArray Faili() As String)
        Dim Taimer As New Timer With {.Interval = 100}
        AddHandler Taimer.Tick,
            Sub()
                Dim Okno = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                If Okno Is Nothing Then Return
                Taimer.Stop()
                Dim Dialog = Okno.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Okno)
                Dim Pole = Function(Imia As String) GetType(FileDialog).GetField(Imia, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
                CType(Pole("fileNameComboBox"), ComboBox).Text = String.Join(" ", Faili.Select(Function(f) """" & f & """"))
                CType(Pole("openSaveButton"), Button).PerformClick()
            End Sub
        Taimer.Start()
    End Sub

    Private Shared Sub Sohranit()
        CreateObject("AutoCAD.Application").ActiveDocument.Save()
    End Sub

    'Листы ramki4.dxf получают имена из таблицы (наименование из штампа)
    <Fact>
    Public Sub PereimenovatListiPoTablice()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki4.dxf")
                Okno.Button_RenameTab.PerformClick()
                With Revers.My.MyProject.Forms.FOknoPereimenovatLeyout
                    .Text_StrokaNameFile.Text = "cСимвол_Квадрат1"
                    .Button_Obnovit.PerformClick()
                    .Button_Pereimenovat.PerformClick()
                End With
                Sohranit()
                Assert.Equal({"Model", "Лист 1", "Лист 2", "Лист 3"}, Znacheniya(Path.Combine(Dom, "Chertezhi", "ramki4.dxf"), "100/AcDbLayout", "1"))
            End Sub)
    End Sub

    'Имя, которое уже носит другой лист таблицы, получает номер копии
    <Fact>
    Public Sub PereimenovatVZaniatoeImia()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki4.dxf")
                Okno.Mnu_RenameTab.PerformClick()
                With Revers.My.MyProject.Forms.FOknoPereimenovatLeyout
                    .Text_StrokaNameFile.Text = "cСимвол_Квадрат1"
                    .Text_NameZamenitShto.Text = " "
                    .Button_Obnovit.PerformClick()
                    .Button_Pereimenovat.PerformClick()
                End With
                Sohranit()
                Assert.Equal({"Model", "Лист1_1_copy", "Лист2_1_copy", "Лист3_1_copy"}, Znacheniya(Path.Combine(Dom, "Chertezhi", "ramki4.dxf"), "100/AcDbLayout", "1"))
            End Sub)
    End Sub

    'На каждую рамку модели ramki3.dxf - новый лист с видовым экраном на эту рамку
    <Fact>
    Public Sub SozdatListi()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki3.dxf")
                Okno.Button_SozdatListi.PerformClick()
                With Revers.My.MyProject.Forms.FOknoSozdatListi
                    .Text_StrokaNameFile.Text = "Формат "
                    .Button_Sozdat.PerformClick()
                End With
                Sohranit()
                Dim Chertezh = Path.Combine(Dom, "Chertezhi", "ramki3.dxf")
                Assert.Equal({"Model", "Лист1", "Лист2", "Формат 1", "Формат 2", "Формат 3"}, Znacheniya(Chertezh, "100/AcDbLayout", "1"))
                Assert.Equal({"105", "355", "605"}, Znacheniya(Chertezh, "100/AcDbViewport", "17").Skip(2))
            End Sub)
    End Sub

    'Прежние листы удаляются; видовой экран в масштабе 1 единица листа на 2 единицы чертежа
    <Fact>
    Public Sub SozdatListiBezPrezhnihVMasshtabe()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki3.dxf")
                Okno.Button_SozdatListi.PerformClick()
                With Revers.My.MyProject.Forms.FOknoSozdatListi
                    .Text_StrokaNameFile.Text = "Формат "
                    .Check_UdalitListi.Checked = True
                    .Text_EdinicaChertej.Text = "2"
                    .Button_Sozdat.PerformClick()
                End With
                Sohranit()
                Dim Chertezh = Path.Combine(Dom, "Chertezhi", "ramki3.dxf")
                Assert.Equal({"Model", "Формат 1", "Формат 2", "Формат 3"}, Znacheniya(Chertezh, "100/AcDbLayout", "1"))
                Assert.Equal({"105", "105", "105"}, Znacheniya(Chertezh, "100/AcDbViewport", "40"))
            End Sub)
    End Sub

    'По файлу чертежа на каждый лист ramki4.dxf
    <Fact>
    Public Sub ExportListov()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki4.dxf")
                Okno.Button_ExportListov.PerformClick()
                Revers.My.MyProject.Forms.FOknoExportListov.Button_Export.PerformClick()
                Dim Faili = Directory.GetFiles(Path.Combine(Dom, "Chertezhi"), "НЕТ_имени*.dwg").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)
                Assert.Equal({"НЕТ_имени.dwg", "НЕТ_имени_1 .dwg", "НЕТ_имени_2 .dwg"}, Faili)
            End Sub)
    End Sub

    'В подпапку рядом с чертежом, которую экспорт создаёт сам
    <Fact>
    Public Sub ExportListovVPodpapku()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki4.dxf")
                Okno.Button_ExportListov.PerformClick()
                With Revers.My.MyProject.Forms.FOknoExportListov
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
                Dim Okno = NaitiRamki("ramki3.dxf")
                Okno.Button_ExportFormatov.PerformClick()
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

    'Два чертежа вставляются в модель ramki4.dxf один правее другого, каждый в рамке границ
    <Fact>
    Public Sub ImportFailov()
        VPotoke(
            Sub()
                Dim Chertezh = OtkritChertezh("ramki4.dxf")
                Zapustit()
                With Revers.My.MyProject.Forms.FOknoImportFile
                    .Show()
                    .Option_TipFileDXF.Checked = True
                    .Check_AddGranici.Checked = True
                    VibratFaili(Dannie("ramki2.dxf"), Dannie("ramki3.dxf"))
                    .Button_Import.PerformClick()
                End With
                Sohranit()
                Assert.Equal({"ramki2", "ramki3"}, Znacheniya(Chertezh, "100/AcDbBlockReference", "2"))
                Assert.Equal({"0", "797"}, Znacheniya(Chertezh, "100/AcDbBlockReference", "10"))
                Assert.Equal({"0", "797", "797", "0", "797", "1507", "1507", "797"}, Znacheniya(Chertezh, "0/VERTEX", "10"))
            End Sub)
    End Sub

    'Взорванная вставка оставляет в модели объекты чертежа (их тексты - рядом с описанием блока), а не ссылку на него
    <Fact>
    Public Sub ImportFailaVzorvat()
        VPotoke(
            Sub()
                Dim Chertezh = OtkritChertezh("ramki4.dxf")
                Zapustit()
                With Revers.My.MyProject.Forms.FOknoImportFile
                    .Show()
                    .Check_SsilkaExplode.Checked = True
                    VibratFaili(Dannie("ramki2.dxf"))
                    .Button_Import.PerformClick()
                End With
                Sohranit()
                Assert.Empty(Znacheniya(Chertezh, "100/AcDbBlockReference", "2"))
                Assert.Equal(2, Znacheniya(Chertezh, "0/TEXT", "1").Count(Function(t) t = "План этажа"))
            End Sub)
    End Sub

    <Fact>
    Public Sub VidovyeEkranyVikluchautsiaIVkluchautsia()
        VPotoke(
            Sub()
                Dim Chertezh = OtkritChertezh("ramki4.dxf")
                Dim Okno = Zapustit()
                Okno.Button_VieportOFF.PerformClick()
                Sohranit()
                Assert.Equal({"1", "0", "1", "0", "1", "0"}, Znacheniya(Chertezh, "100/AcDbViewport", "68"))
                Okno.Mnu_VieportON.PerformClick()
                Sohranit()
                Assert.Equal({"1", "1", "1", "1", "1", "1"}, Znacheniya(Chertezh, "100/AcDbViewport", "68"))
            End Sub)
    End Sub

    'Включение с листа: программа сначала создаёт и открывает лист без видовых экранов
    <Fact>
    Public Sub VidovyeEkranyVkluchitSLista()
        VPotoke(
            Sub()
                Dim Chertezh = OtkritChertezh("ramki4.dxf")
                Dim CAD = CreateObject("AutoCAD.Application")
                CAD.ActiveDocument.ActiveLayout = CAD.ActiveDocument.Layouts.Item("Лист2")
                Zapustit().Button_VieportON.PerformClick()
                Assert.Equal("Проверка видовых экранов", CAD.ActiveDocument.ActiveLayout.Name)
            End Sub)
    End Sub
End Class
