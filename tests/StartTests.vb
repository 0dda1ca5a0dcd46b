''' <summary>
''' Tests the program's startup, language choice, CAD connection and INI settings. Each window test
''' passes its steps to VPotoke, which runs them on the shared window thread, closes every form
''' afterwards and rethrows any failure. Message boxes are answered by the helper and their texts
''' are collected in Soobsheniya. The INI test needs no forms, so it runs directly on the test
''' thread.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub GlavnoeOknoZapuskaetsia()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Assert.True(Okno.Visible)
                Assert.True(Revers.ModulAPIPublic.ZapuskProgrammi)
                Assert.Equal(101, Okno.Print1Tablica.ColumnCount)
                ' Startup creates this folder under the temporary profile, because Programma
                ' points UserProfile there.
                Assert.True(Directory.Exists(Path.Combine(Dom, "Documents", "Revers")))
            End Sub)
    End Sub

    'Пункты языка - скрытые ресурсы; здесь в список кладутся два текста из кода программы
    <Fact>
    Public Sub VyborYazikaMeniaetYazikIPoiskBlokov()
        VPotoke(
            Sub()
                Dim Yazik = Zapustit().Mnu_LangCombo
                Yazik.Items.AddRange({"ÊÆÊÍÊÓÊÙÊÊÊÆÊÀ", "ÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂ"})
                ' Changing the index sets ActivLang and the block checkbox: the first item leaves
                ' the checkbox unchecked and the second checks it.
                Yazik.SelectedIndex = 0
                Assert.Equal("ÌÉÌÆ", Revers.ModulAPIPublic.ActivLang)
                Assert.False(Revers.My.MyProject.Forms.FAOknoPrint.Check_BlockPoGabaritu.Checked)
                Yazik.SelectedIndex = 1
                Assert.Equal("ÐÂÐÂ", Revers.ModulAPIPublic.ActivLang)
                Assert.True(Revers.My.MyProject.Forms.FAOknoPrint.Check_BlockPoGabaritu.Checked)
                ' Module state survives Zakrit, which resets only ExitProgram, so the language is
                ' cleared here by hand.
                Revers.ModulAPIPublic.ActivLang = ""
            End Sub)
    End Sub

    <Fact>
    Public Sub StartCADPodkluchaetsiaKChertezhu()
        VPotoke(
            Sub()
                ' The drawing opened is a copy in the temporary profile, so its document Name is
                ' just the file name.
                OtkritChertezh("ramki2.dxf")
                Dim Dokument As Object = Nothing
                Assert.True(Revers.ModulStart.StartCAD(Dokument))
                Assert.Equal("ramki2.dxf", CStr(Dokument.Name))
                Assert.Equal("AutoCAD", Revers.ModulStart.AppCADMarka)
                ' Val reads only the leading number of the version string, which is then compared
                ' as an integer.
                Assert.Equal(CInt(Val(CreateObject("AutoCAD.Application").Version)), Revers.ModulStart.AppCADVersia)

                'БЕЗ ОТКРЫТОГО ЧЕРТЕЖА: FALSE И СООБЩЕНИЕ
                CreateObject("AutoCAD.Application").Documents.Close()
                ' Clearing first lets Single() prove that this one call showed exactly one
                ' message.
                Soobsheniya.Clear()
                Assert.False(Revers.ModulStart.StartCAD())
                Assert.Equal("TXT_NotOpenDrawing", Soobsheniya.Single())
                'запрос точки без чертежа кончается отменой, а не повторяется без конца
                Revers.ModulStart.ThisDrawing = Nothing
                Dim Otmena As Boolean
                ' GetPoint runs on a separate task so that endless repetition fails the 10-second
                ' wait instead of blocking the window thread.
                Dim Zapros = Task.Run(Sub() Revers.ModulAPICAD.GetPoint(0, 0, Otmena))
                Assert.True(Zapros.Wait(10000))
                Assert.True(Otmena)
            End Sub)
    End Sub

    <Fact>
    Public Sub NastroikaZapisivaetsiaIChitaetsia()
        Dim Fail As String = Path.Combine(Dom, "proba.ini")
        Revers.ModulINIPublic.SubSozdatFileUnicodeINI(Fail)
        Revers.ModulINIPublic.UniWriteINI(Fail, "Razdel", "Kluch", "строка 1" & Environment.NewLine & "строка 2")
        Revers.ModulINIPublic.UniWriteINI(Fail, "Razdel", "comFlag", "true")
        Assert.Equal("строка 1" & Environment.NewLine & "строка 2", Revers.ModulINIPublic.UniGetINI(Fail, "Razdel", "Kluch", "net"))
        ' Writing "true" reads back as "Да".
        Assert.Equal("Да", Revers.ModulINIPublic.UniGetINI(Fail, "Razdel", "comFlag", "net"))
        Assert.Equal("net", Revers.ModulINIPublic.UniGetINI(Fail, "Razdel", "Drugoi", "net"))
        Revers.ModulINIPublic.SubDeleteSectionINI(Fail, "Razdel")
        ' Once the section is deleted, its keys return the given default.
        Assert.Equal("net", Revers.ModulINIPublic.UniGetINI(Fail, "Razdel", "Kluch", "net"))
    End Sub
End Class
