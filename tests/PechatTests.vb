Imports Revers

'Печать, публикация, шаблоны и печать папки: из главного окна, на рамках, найденных в чертеже
Public Class PechatTests

    'Новый запуск: записи печати и сообщения прежних тестов убраны, чертёж открыт, рамки найдены
    Private Function NaitiRamki(ByVal Imia As String) As FAOknoPrint
        ' The Exists check is needed because Directory.Delete throws DirectoryNotFoundException
        ' when the folder is absent, for example before any print has run in this session.
        If Directory.Exists(Path.Combine(Dom, "plot")) Then Directory.Delete(Path.Combine(Dom, "plot"), True)
        Soobsheniya.Clear()
        OtkritChertezh(Imia)
        Dim Okno = Zapustit()
        Okno.Button_NaitiFormati.PerformClick()
        ' The wait comes after the search click, so callers can index rows 0 and 1 of the found
        ' frames straight away.
        Podozhdat()
        Return Okno
    End Function

    'Публикация в PDF кончается, когда окно проверки дождётся файлов
    Private Sub DozhdatsiaPDF()
        ' This polls up to 100 times and stops at the first message starting with
        ' TXT_PublishComplete. If none arrives, it returns silently and the caller's asserts fail
        ' instead. Because Any looks at every stored message, Soobsheniya must be cleared before a
        ' second publication, or the first completion message would end the wait at once.
        For i = 1 To 100
            Podozhdat()
            If Soobsheniya.Any(Function(s) s.StartsWith("TXT_PublishComplete")) Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Both frames of ramki2.dxf are checked in record order. The first window is 420 by 297. The
    ''' second runs from 500,0 to 797,210, which is 797-500=297 wide and 210 high. The device is
    ''' checked only on the first record and the plot style only on the second.
    ''' </summary>
    Private Sub ProveritRamki(ByVal Zapisi As String(), ByVal Ustroistvo As String)
        Assert.Equal(2, Zapisi.Length)
        Assert.Contains("device=" & Ustroistvo, Zapisi(0))
        Assert.Contains("window=0,0 420,297", Zapisi(0))
        Assert.Contains("window=500,0 797,210", Zapisi(1))
        Assert.Contains("style=acad.ctb", Zapisi(1))
    End Sub

    <Fact>
    Public Sub PechatOtmechennihListov()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Mnu_Print.PerformClick()
                Dim Zapisi = ZapisiPechati()
                ProveritRamki(Zapisi, "None")
                ' The A3 window already matches 420 x 297 paper, so rotation stays 0. The second
                ' window is 297 wide but goes on 210 x 297 paper, so it needs rotation 90.
                Assert.Contains("paper_size=420 x 297 mm", Zapisi(0))
                Assert.Contains("rotation=0", Zapisi(0))
                Assert.Contains("paper_size=210 x 297 mm", Zapisi(1))
                Assert.Contains("rotation=90", Zapisi(1))
                Assert.StartsWith("TXT_PrintComplete", Soobsheniya.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub PublikaciaPDF()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Button_PUBLISH.PerformClick()
                DozhdatsiaPDF()
                Dim Zapisi = ZapisiPechati()
                ProveritRamki(Zapisi, "DWG To PDF.pc3")
                ' Publication to PDF reports the first frame as 297 x 420, while plain printing
                ' reports 420 x 297 for the same frame.
                Assert.Contains("paper_size=297 x 420 mm", Zapisi(0))
                Assert.Contains("paper_size=210 x 297 mm", Zapisi(1))
                ' The record is split into lines, and the first line starting with "file=" is
                ' taken. Substring(5) drops that five-character prefix and leaves the path. First
                ' throws if the record has no such line.
                Dim Fail = Zapisi(1).Split({Environment.NewLine}, StringSplitOptions.None).First(Function(s) s.StartsWith("file=")).Substring(5)
                Assert.Contains("ramki2-2", Fail)
                Assert.True(File.Exists(Fail))
            End Sub)
    End Sub

    <Fact>
    Public Sub PublikaciaNaPrinter()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Mnu_PublishPrinter.PerformClick()
                ' Publication to the printer goes through the same two frames and the same device
                ' as plain printing. Paper and rotation are not checked here.
                ProveritRamki(ZapisiPechati(), "None")
            End Sub)
    End Sub

    <Fact>
    Public Sub ShablonPosleZapuska()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Mnu_Template.PerformClick()
                Dim Shablon = Revers.My.MyProject.Forms.FAOknoShablon
                Assert.True(Shablon.Visible)
                'A4 - масштаб 1:2, A3 - на другой принтер; таблица печати перестраивается по шаблону
                Shablon.Combo_Shabloni.Text = "Moi"
                ' Only cells are edited here, and the template is written by Button_Save. The
                ' assertion at the print later shows that template rows are matched by format, not
                ' by table position.
                Shablon.Tablica.Item(ShabColumnScale, 0).Value = "2"
                Shablon.Tablica.Item(ShabColumnPrinter, 1).Value = "Office Printer"
                Shablon.Tablica.Item(ShabColumnList, 1).Value = "ISO A3 (297.00 x 420.00 MM)"
                Shablon.Button_Save.PerformClick()
                'проверка шаблона: каждый лист шаблона есть в списке листов своего принтера; лист, которого у
                'принтера нет, проверка называет
                Soobsheniya.Clear()
                Shablon.Button_Proverka.PerformClick()
                ' The messages were cleared just before the click, so an empty list means the
                ' check found every sheet in its printer's list.
                Assert.Empty(Soobsheniya)
                Shablon.Tablica.Item(ShabColumnList, 1).Value = "ISO A9"
                Shablon.Button_Save.PerformClick()
                Soobsheniya.Clear()
                Shablon.Button_Proverka.PerformClick()
                ' Single throws unless exactly one message was produced, so the check must report
                ' only the one unknown sheet.
                Assert.Contains("ISO A9", Soobsheniya.Single())
                ' The valid A3 sheet is restored and saved so that the print below uses a template
                ' the check accepts.
                Shablon.Tablica.Item(ShabColumnList, 1).Value = "ISO A3 (297.00 x 420.00 MM)"
                Shablon.Button_Save.PerformClick()
                Shablon.Close()
                Okno.Button_Print.PerformClick()
                ' Template row 1 (the A3 row) drives record 0, which is the 420 by 297 frame. Row
                ' 0 (the A4 row) drives record 1, which gets scale 1:2.
                Assert.Contains("device=Office Printer", ZapisiPechati()(0))
                Assert.Contains("scale=1:2", ZapisiPechati()(1))
                'Другой шаблон в главном окне: следующая печать идёт по нему
                Okno.Combo_Shabloni.SelectedIndex = Okno.Combo_Shabloni.Items.IndexOf(Okno.Combo_Shabloni.Items.Cast(Of String).First(Function(s) s <> "Moi"))
                ' There is no Exists guard here, because the print just made is expected to have
                ' created the folder, and Delete throws without it.
                Directory.Delete(Path.Combine(Dom, "plot"), True)
                Okno.Button_Print.PerformClick()
                Assert.Contains("device=None", ZapisiPechati()(0))
                Assert.DoesNotContain("scale=1:2", ZapisiPechati()(1))
                Zakrit()
                ' After Zakrit and a fresh Zapustit, "Moi" is still offered, and its scale of 2 in
                ' row 0 is loaded again, so the template outlives a restart.
                Assert.Contains("Moi", Zapustit().Combo_Shabloni.Items.Cast(Of String))
                Revers.My.MyProject.Forms.FAOknoShablon.Combo_Shabloni.Text = "Moi"
                Assert.Equal("2", Revers.My.MyProject.Forms.FAOknoShablon.Tablica.Item(ShabColumnScale, 0).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub PechatPapki()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Dim Papka = Path.Combine(Dom, "Papka")
                Directory.CreateDirectory(Papka)
                File.Copy(Dannie("ramki2.dxf"), Path.Combine(Papka, "a.dxf"), True)
                ' b.dxf and c.dxf are identical copies, so the duplicate check at the drop is
                ' tested on files with equal content but different names.
                File.Copy(Dannie("ramki3.dxf"), Path.Combine(Papka, "b.dxf"), True)
                File.Copy(Dannie("ramki3.dxf"), Path.Combine(Papka, "c.dxf"), True)
                Okno.Option_PoiskVPapke.PerformClick()
                Dim Avto = Revers.My.MyProject.Forms.FOknoAutoPrint
                'папку перетаскивают в таблицу окна
                Dim Perenos As New DataObject(DataFormats.FileDrop, New String() {Papka})
                ' OnDragDrop is protected, so it is called through reflection on Control to
                ' simulate the drop without a real drag. The arguments are key state 0, point 0,0,
                ' and Copy as both the allowed and the chosen effect.
                GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Avto.Tablica, {New DragEventArgs(Perenos, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
                Assert.Equal(3, Avto.Tablica.RowCount)
                Assert.DoesNotContain(Soobsheniya, Function(s) s.StartsWith("TXT_IsklucheniDublicati"))
                'файл, который уже не открыть, пропускается: прежний чертёж второй раз не печатается
                File.Delete(Path.Combine(Papka, "c.dxf"))
                Avto.Button_Print.PerformClick()
                Dim Zapisi = ZapisiPechati()
                ' a.dxf is ramki2 with its two frames, so it gives 2 records. b.dxf gives 3. If
                ' the drawing before the deleted c.dxf had been printed again, b.dxf would count
                ' 6.
                Assert.Equal(2, Zapisi.Count(Function(z) z.Contains("a.dxf")))
                Assert.Equal(3, Zapisi.Count(Function(z) z.Contains("b.dxf")))
            End Sub)
    End Sub

    'Печатаются только отмеченные строки; без отмеченных печать и обе публикации отвечают сообщением
    <Fact>
    Public Sub TolkoOtmechennie()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 0).Value = False
                Okno.Button_Print.PerformClick()
                ' With row 0 unchecked, only the second frame (window 500,0 797,210) is printed.
                Assert.Single(ZapisiPechati())
                Assert.Contains("window=500,0 797,210", ZapisiPechati()(0))
                Okno.Print1Tablica.Item(StolbecPechatIliNet, 1).Value = False
                Soobsheniya.Clear()
                Okno.Button_Print.PerformClick()
                Okno.Button_PublishPrinter.PerformClick()
                Okno.Button_PUBLISH.PerformClick()
                Podozhdat()
                Assert.Single(ZapisiPechati())
                ' Each of the three buttons adds one TXT_NotOtmechenihFormatov message. The record
                ' list still holds only the single record from the first print.
                Assert.Equal(3, Soobsheniya.Where(Function(s) s.StartsWith("TXT_NotOtmechenihFormatov")).Count())
            End Sub)
    End Sub

    'Комплекты (Text_PrintCopy): печать повторяет весь комплект по порядку, публикация на принтер шлёт экземпляры листа сразу
    <Fact>
    Public Sub Komplekti()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Text_PrintCopy.Text = "2"
                Okno.Button_Print.PerformClick()
                Dim Zapisi = ZapisiPechati()
                ' Two copies give 4 records in the order frame 1, frame 2, frame 1, frame 2. The
                ' whole set is repeated, rather than each frame being printed twice in a row.
                Assert.Equal(4, Zapisi.Length)
                Assert.Contains("window=0,0 420,297", Zapisi(2))
                Assert.Contains("window=500,0 797,210", Zapisi(3))
                Okno.Button_PublishPrinter.PerformClick()
                Zapisi = ZapisiPechati()
                ' Publication to the printer adds only 2 records, for 6 in total. The copies are
                ' carried as copies=2 inside a record.
                Assert.Equal(6, Zapisi.Length)
                Assert.Contains("copies=2", Zapisi(5))
            End Sub)
    End Sub

    'Быстрые настройки PDF: в подпапку; повторная публикация не заменяет файлы, а даёт новые имена
    <Fact>
    Public Sub PDFVPodpapkuBezZameni()
        VPotoke(
            Sub()
                Dim Okno = NaitiRamki("ramki2.dxf")
                Okno.Button_MiniNastrPublishPDF.PerformClick()
                Dim Mini = Revers.My.MyProject.Forms.FOknoMiniNastrPublishPDF
                Mini.Option_SaveFileToSubFolder.Checked = True
                Mini.Text_NamePapkaSavePDF.Text = "PDF"
                Mini.Check_ZamenaFailov.Checked = False
                Mini.Button_Save.PerformClick()
                Okno.Button_PUBLISH.PerformClick()
                DozhdatsiaPDF()
                ' Clearing is required before the second wait, because DozhdatsiaPDF would
                ' otherwise see the first run's completion message and return at once.
                Soobsheniya.Clear()
                Okno.Button_PUBLISH.PerformClick()
                DozhdatsiaPDF()
                Dim Faili = Directory.GetFiles(Path.Combine(Dom, "Chertezhi", "PDF")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)
                ' Two runs of two frames give four files. The second run's names carry "(1)"
                ' instead of replacing the first files. Sorting by name fixes the order that
                ' Assert.Equal compares.
                Assert.Equal({"ramki2-1(1).pdf", "ramki2-1.pdf", "ramki2-2(1).pdf", "ramki2-2.pdf"}, Faili)
            End Sub)
    End Sub
End Class
