Imports System.Reflection

'Окна настроек, штампов, профили, о программе, стартовая справка. Каждый тест начинает с чистой папки
'настроек и оставляет её чистой: записанные здесь настройки не должны менять другие тесты.
Public Class NastroikiTests
    Implements IDisposable

    ''' <summary>
    ''' Root settings folder for the tests. Dispose deletes it with everything inside, so a profile
    ''' or ini file written by one test is gone before the next test starts. The profile test looks
    ''' for Profili\&lt;name&gt; under it, and the old-version test looks for NewReboot.ini under
    ''' it.
    ''' </summary>
    Private ReadOnly PapkaNastroek As String = Path.Combine(Dom, "Documents", "Revers")
    ''' <summary>
    ''' Path of the autostart shortcut in the user's Startup folder. AvtozapuskStavitIUbiraetYarlik
    ''' reads this file, and Dispose removes it.
    ''' </summary>
    Private ReadOnly Yarlik As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Startup), "Revers.lnk")

    Public Sub New()
        ' xUnit creates a new instance of the class for each test and calls Dispose after it.
        ' Calling the same cleanup here as well means a test also starts clean when an earlier run
        ' left files behind.
        Dispose()
        ' Soobsheniya is cleared so that counts such as the nine TXT_SetingsSave messages include
        ' only this test's messages.
        Soobsheniya.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' NewReboot under Dom is the old-version folder that
        ' NastroikiStaroiVersiiKopiruutsiaPoSoglasiu creates. Directory.Delete with True removes
        ' each folder together with its contents, and folders that do not exist are skipped.
        For Each Papka In {PapkaNastroek, Path.Combine(Dom, "NewReboot")}
            If Directory.Exists(Papka) Then Directory.Delete(Papka, True)
        Next
        ' File.Delete does not throw when the file is missing, as long as its folder exists.
        File.Delete(Yarlik)
    End Sub

    'Открыть окно настроек и в нём раздел списка (номер строки списка); вернуть окно раздела
    Private Function Razdel(ByVal Okno As Revers.FAOknoPrint, ByVal Nomer As Integer) As Form
        ' Only opens the settings window when it is hidden, so repeated calls for different
        ' sections switch sections inside the one open window.
        If Not Revers.My.MyProject.Forms.FAOknoNastroika.Visible Then Okno.Mnu_Option.PerformClick()
        ' Choosing a list row is what loads the matching section form into PictureParent.
        Revers.My.MyProject.Forms.FAOknoNastroika.List_ViborNastroika.SelectedIndex = Nomer
        Podozhdat(2)
        ' The section is read as the first control hosted in PictureParent. The cast fails if that
        ' control is not a Form.
        Return CType(Revers.My.MyProject.Forms.FAOknoNastroika.PictureParent.Controls(0), Form)
    End Function

    'Набрать знак в поле, как с клавиатуры (сообщение WM_CHAR окну поля)
    Private Sub Nabrat(ByVal Pole As TextBox, ByVal Znak As Char)
        ' wParam carries the character code from AscW, and lParam is left at zero.
        Dim Soobshenie = Message.Create(Pole.Handle, &H102, New IntPtr(AscW(Znak)), IntPtr.Zero)
        ' WndProc is protected, so it is called through reflection. The message then goes through
        ' the TextBox's normal key handling, including any KeyPress handler that rejects
        ' characters, just as a typed key would.
        GetType(TextBox).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Pole, New Object() {Soobshenie})
    End Sub

    'Ответить на окно ввода InputBox, когда оно откроется
    Private Sub OtvetitVvod(ByVal Tekst As String)
        ' The answer has to be armed before the click that opens the InputBox, because that modal
        ' box blocks the click's call until it closes. The Tick event then runs every 100 ms on
        ' the UI thread while the box is open.
        Dim Taimer As New Timer With {.Interval = 100}
        AddHandler Taimer.Tick,
            Sub()
                ' The InputBox window is found because its type is exactly Form, while the
                ' application's own windows are derived types. ToList copies OpenForms first,
                ' because closing the box changes that collection during the loop.
                For Each Vvod In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is GetType(Form)).ToList()
                    ' Disposing the timer as soon as a box is found stops any further ticks, so
                    ' each call answers one box.
                    Taimer.Dispose()
                    Vvod.Controls.OfType(Of TextBox)().First().Text = Tekst
                    ' Clicking the AcceptButton confirms the text just as Enter would.
                    CType(Vvod.AcceptButton, Button).PerformClick()
                Next
            End Sub
        Taimer.Start()
    End Sub

    ''' <summary>
    ''' Opens each settings section through the list and checks that it is shown at the host's
    ''' origin. It then checks that closing settings re-enables the main window and that About
    ''' opens.
    ''' </summary>
    <Fact>
    Public Sub NastroikiIOProgrammeOtkrivautsiaIzGlavnogoOkna()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Okno.Mnu_Option.PerformClick()
                Podozhdat()
                Dim Nastroiki = Revers.My.MyProject.Forms.FAOknoNastroika
                Assert.True(Nastroiki.Visible)
                Assert.False(Okno.Enabled)
                Dim Paneli As New HashSet(Of Type)
                For i = 0 To Nastroiki.List_ViborNastroika.Items.Count - 1
                    ' Empty list rows and row 25 are not opened.
                    If Nastroiki.List_ViborNastroika.Items(i) = "" Or i = 25 Then Continue For
                    Dim Panel = Razdel(Okno, i)
                    Assert.True(Panel.Visible)
                    Assert.Equal(Drawing.Point.Empty, Panel.Location)
                    Paneli.Add(Panel.GetType())
                Next
                ' The HashSet holds distinct form types, so sections that share a type are counted
                ' once.
                Assert.Equal(21, Paneli.Count)

                Nastroiki.Close()
                Assert.False(Nastroiki.Visible)
                Assert.True(Okno.Enabled)
                Okno.Mnu_About.PerformClick()
                Podozhdat()
                Assert.True(Revers.My.MyProject.Forms.FOknoOProgramme.Visible)
                Assert.Equal("Revers", Revers.My.MyProject.Forms.FOknoOProgramme.TXT_Name.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saves values in nine settings sections, restarts, and expects every value back. It then
    ''' points the profile folder at a path that cannot be written to.
    ''' </summary>
    <Fact>
    Public Sub SohranennoeChitaetsiaPoslePerezapuska()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                ' Razdel returns Form, and assigning it to the derived type is an implicit
                ' narrowing cast that fails if the section is of another type.
                Dim Programm As Revers.FOknoNastrProgramm = Razdel(Okno, 29)
                Programm.Check_ScrollFullTabl.Checked = True
                Programm.Button_Save.PerformClick()
                Dim Obshii As Revers.FOknoNastrObshii = Razdel(Okno, 0)
                Obshii.Check_AutoViewportOffOn.Checked = True
                Obshii.Button_Save.PerformClick()
                Dim Block As Revers.FOknoNastrShtampBlock = Razdel(Okno, 7)
                Block.Text_ShifrAtribut1.Text = "SHIFR"
                Block.Button_Save.PerformClick()
                ' Each pair is a section row and an X value. The sections are different form
                ' types, so their same-named controls are reached with CallByName.
                Dim Shtampi = {({8, "81"}), ({9, "83"}), ({11, "86"}), ({12, "91"}), ({13, "92"})}
                Dim F3 As Revers.FOknoNastrShtampF3 = Razdel(Okno, 9)
                ' F6's Y field is emptied before F6 is saved in the loop. After the restart it
                ' reads "10", so an empty value is not what comes back.
                CType(Razdel(Okno, 11), Revers.FOknoNastrShtampF6).Text_ShifrY.Text = ""
                For Each Znachenie In Shtampi
                    Dim Shtamp = Razdel(Okno, Znachenie(0))
                    CallByName(Shtamp, "Text_ShifrX", CallType.Get).Text = Znachenie(1)
                    CallByName(Shtamp, "Button_Save", CallType.Get).PerformClick()
                Next
                Dim Tablica As Revers.FOknoNastrShtampTablica = Razdel(Okno, 14)
                Tablica.Text_ShifrXForm3.Text = "14"
                Tablica.Button_Save.PerformClick()
                Podozhdat()
                ' Nine saves give nine messages: Programm, Obshii, Block, five stamps and Tablica.
                Assert.Equal(9, Soobsheniya.Where(Function(s) s = "TXT_SetingsSave").Count())

                Zakrit()
                Okno = Zapustit()
                ' After the restart the section is a new form instance, not the F3 object from
                ' before.
                Assert.NotSame(F3, Razdel(Okno, 9))
                Assert.True(CType(Razdel(Okno, 29), Revers.FOknoNastrProgramm).Check_ScrollFullTabl.Checked)
                Assert.True(CType(Razdel(Okno, 0), Revers.FOknoNastrObshii).Check_AutoViewportOffOn.Checked)
                Assert.Equal("SHIFR", CType(Razdel(Okno, 7), Revers.FOknoNastrShtampBlock).Text_ShifrAtribut1.Text)
                For Each Znachenie In Shtampi
                    Assert.Equal(Znachenie(1), CallByName(Razdel(Okno, Znachenie(0)), "Text_ShifrX", CallType.Get).Text)
                Next
                Assert.Equal("10", CType(Razdel(Okno, 11), Revers.FOknoNastrShtampF6).Text_ShifrY.Text)
                Assert.Equal("14", CType(Razdel(Okno, 14), Revers.FOknoNastrShtampTablica).Text_ShifrXForm3.Text)
                'папка профиля не записывается: вместо сообщения о сохранении - файл, который не записан
                Dim Papka = Revers.ModulINIPublic.PutPapkaProfil
                ' GetTempFileName creates a real file, so a folder path under it has a file as its
                ' parent and nothing can be written there.
                Revers.ModulINIPublic.PutPapkaProfil = Path.Combine(Path.GetTempFileName(), "x") & Path.DirectorySeparatorChar
                Soobsheniya.Clear()
                CType(Razdel(Okno, 9), Revers.FOknoNastrShtampF3).Button_Save.PerformClick()
                Podozhdat()
                ' The original profile path is restored before the assertion, so a failing assert
                ' does not leave it changed for the rest of the test.
                Revers.ModulINIPublic.PutPapkaProfil = Papka
                Assert.Equal({Revers.ModulINIPublic.FailININeZapisan}, Soobsheniya)
            End Sub)
    End Sub

    ''' <summary>
    ''' Turns on saving all settings on exit and restarts so that the option takes effect. It then
    ''' changes a setting without opening the settings window, exits from the menu, and expects the
    ''' change after the next start.
    ''' </summary>
    <Fact>
    Public Sub VihodIzMenuSohraniaetVseNastroiki()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Dim Programm As Revers.FOknoNastrProgramm = Razdel(Okno, 29)
                Programm.Check_SaveAllNastrClose.Checked = True
                Programm.Button_Save.PerformClick()
                Zakrit()
                'Настройка изменена, окно настроек в этом запуске не открывалось
                Okno = Zapustit()
                ' The section form is changed directly, so only the save-on-exit path can write
                ' this value.
                Revers.My.MyProject.Forms.FOknoNastrObshii.Check_AutoViewportOffOn.Checked = True
                Okno.Mnu_Exit.PerformClick()
                Assert.False(Okno.Visible)

                Zakrit()
                Assert.True(CType(Razdel(Zapustit(), 0), Revers.FOknoNastrObshii).Check_AutoViewportOffOn.Checked)
            End Sub)
    End Sub

    ''' <summary>
    ''' Button_Default restores default values and clears user flags in four stamp sections. Each
    ''' reset adds one TXT_SetingsDefault message, which gives the count of 4 checked at the end.
    ''' </summary>
    <Fact>
    Public Sub PoUmolchaniuVozvrashaetZnachenia()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Dim F3 As Revers.FOknoNastrShtampF3 = Razdel(Okno, 9)
                F3.Text_ShifrX.Text = "1"
                F3.Check_User1.Checked = True
                F3.Button_Default.PerformClick()
                Assert.Equal("120", F3.Text_ShifrX.Text)
                Assert.False(F3.Check_User1.Checked)
                'флажки полей пользователя Формы 5 стоят в строках своих полей
                Dim F5 As Revers.FOknoNastrShtampF5 = Razdel(Okno, 10)
                Assert.Equal(F5.TableLayoutPanel1.GetRow(F5.TXT_User1), F5.TableLayoutPanel1.GetRow(F5.Check_User1))
                Assert.Equal(F5.TableLayoutPanel1.GetRow(F5.TXT_User4), F5.TableLayoutPanel1.GetRow(F5.Check_User4))
                Dim F6 As Revers.FOknoNastrShtampF6 = Razdel(Okno, 11)
                F6.Text_NomerListaX.Text = "1"
                F6.Check_User10.Checked = True
                F6.Button_Default.PerformClick()
                Assert.Equal({"185", "100"}, {F6.Text_NomerListaX.Text, F6.Text_User10RadX.Text})
                Assert.False(F6.Check_User10.Checked)
                Dim User2 As Revers.FOknoNastrShtampFUser2 = Razdel(Okno, 13)
                User2.Text_NomerListaX.Text = "1"
                User2.Button_Default.PerformClick()
                Assert.Equal("185", User2.Text_NomerListaX.Text)
                Dim Tablica As Revers.FOknoNastrShtampTablica = Razdel(Okno, 14)
                Tablica.Text_NomerListaYForm6.Text = "1"
                Tablica.Button_Default.PerformClick()
                Assert.Equal("2.5", Tablica.Text_NomerListaYForm6.Text)
                Podozhdat()
                Assert.Equal(4, Soobsheniya.Where(Function(s) s = "TXT_SetingsDefault").Count())
            End Sub)
    End Sub

    <Fact>
    Public Sub BukvaVPoleKoordinatNeVvoditsia()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                ' Six coordinate fields from five stamp sections and the table section, all under
                ' the same rule.
                Dim Polia As TextBox() = {CType(Razdel(Okno, 8), Revers.FOknoNastrShtampFTitul).Text_User1X,
                    CType(Razdel(Okno, 9), Revers.FOknoNastrShtampF3).Text_User1X, CType(Razdel(Okno, 11), Revers.FOknoNastrShtampF6).Text_User1X,
                    CType(Razdel(Okno, 12), Revers.FOknoNastrShtampFUser1).Text_User1X, CType(Razdel(Okno, 13), Revers.FOknoNastrShtampFUser2).Text_User1X,
                    CType(Razdel(Okno, 14), Revers.FOknoNastrShtampTablica).Text_ShifrXForm3}
                For Each Pole In Polia
                    Pole.Text = ""
                    Nabrat(Pole, "a"c)
                    Nabrat(Pole, "7"c)
                    ' The letter is rejected and the digit is kept, so the field holds only "7".
                    Assert.Equal("7", Pole.Text)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Creates profile "Vtoroi" with its own F3 value, refuses to create it twice, keeps it
    ''' selected after a restart, and switches back to the main profile. It then refuses to delete
    ''' the main profile and deletes the second one.
    ''' </summary>
    <Fact>
    Public Sub VtoroiProfilSozdaetsiaVibiraetsiaIUdaliaetsia()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Dim F3 As Revers.FOknoNastrShtampF3 = Razdel(Okno, 9)
                F3.Text_ShifrX.Text = "11"
                F3.Button_Save.PerformClick()

                OtvetitVvod("Vtoroi")
                ' Clearing after the first save leaves only the messages from the two add attempts
                ' and the save between them.
                Soobsheniya.Clear()
                Okno.Mnu_ProfilAdd.PerformClick()
                Assert.Equal("Vtoroi", Okno.Mnu_ProfilCombo.Text)
                Assert.True(Directory.Exists(Path.Combine(PapkaNastroek, "Profili", "Vtoroi")))
                F3.Text_ShifrX.Text = "22"
                F3.Button_Save.PerformClick()
                OtvetitVvod("Vtoroi")
                Okno.Mnu_ProfilAdd.PerformClick()
                Podozhdat()
                Assert.Equal({"TXT_ProfilSozdat", "TXT_SetingsSave", "TXT_ProfilSuchestvuet"}, Soobsheniya)

                'после перезапуска выбран второй профиль с его настройками; основной читает свои
                Zakrit()
                Okno = Zapustit()
                Assert.Equal("Vtoroi", Okno.Mnu_ProfilCombo.Text)
                F3 = Razdel(Okno, 9)
                Assert.Equal("22", F3.Text_ShifrX.Text)
                ' Setting the combo text reloads the same F3 instance in place, so F3 now shows
                ' the main profile's "11".
                Okno.Mnu_ProfilCombo.Text = "ProfilOsnovnoi"
                Assert.Equal("11", F3.Text_ShifrX.Text)

                Soobsheniya.Clear()
                Okno.Mnu_ProfilDelete.PerformClick()
                Okno.Mnu_ProfilCombo.Text = "Vtoroi"
                Okno.Mnu_ProfilDelete.PerformClick()
                Podozhdat()
                ' The first delete targets ProfilOsnovnoi and is refused. The second delete
                ' removes Vtoroi.
                Assert.Equal({"TXT_ProfilNotDelete", "TXT_ProfilDelete"}, Soobsheniya)
                Assert.False(Directory.Exists(Path.Combine(PapkaNastroek, "Profili", "Vtoroi")))
                Assert.Equal({"ProfilOsnovnoi"}, Okno.Mnu_ProfilCombo.Items.Cast(Of String)())
                Assert.Equal("11", F3.Text_ShifrX.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The startup help pages through its three pages, disables Next on the last page, and is not
    ''' shown at the next start once its check box is cleared.
    ''' </summary>
    <Fact>
    Public Sub StartovaiaSpravkaListaetsiaIOtkluchaetsia()
        VPotoke(
            Sub()
                Zapustit()
                Dim Spravka = Revers.My.MyProject.Forms.FOknoStartHelp
                Assert.True(Spravka.Visible)
                Assert.Same(Revers.My.MyProject.Forms.FOknoStartHelp1, Spravka.PanelParent.Controls(0))
                Spravka.Button_Next.PerformClick()
                Spravka.Button_Next.PerformClick()
                Assert.Same(Revers.My.MyProject.Forms.FOknoStartHelp3, Spravka.PanelParent.Controls(0))
                Assert.False(Spravka.Button_Next.Enabled)
                Spravka.Button_Back.PerformClick()
                Assert.Same(Revers.My.MyProject.Forms.FOknoStartHelp2, Spravka.PanelParent.Controls(0))
                ' No explicit save is made. The hidden help after the restart shows that clearing
                ' this box is enough.
                Spravka.Check_ShowStart.Checked = False

                Zakrit()
                Zapustit()
                Assert.False(Revers.My.MyProject.Forms.FOknoStartHelp.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AvtozapuskStavitIUbiraetYarlik()
        VPotoke(
            Sub()
                Dim Programm As Revers.FOknoNastrProgramm = Razdel(Zapustit(), 29)
                Programm.Check_Avtozapusk.Checked = True
                Programm.Button_Save.PerformClick()
                ' The shortcut file is read as text and must contain a TargetPath line for the
                ' running executable.
                Assert.Contains("TargetPath=" & Application.ExecutablePath, File.ReadAllText(Yarlik))
                Programm.Check_Avtozapusk.Checked = False
                Programm.Button_Save.PerformClick()
                Assert.False(File.Exists(Yarlik))
            End Sub)
    End Sub

    ''' <summary>
    ''' An empty NewReboot.ini in the old-version folder is copied into the settings folder only
    ''' when the answer is Yes. Otvet is set before each start to give that answer.
    ''' </summary>
    <Fact>
    Public Sub NastroikiStaroiVersiiKopiruutsiaPoSoglasiu()
        VPotoke(
            Sub()
                Dim Staraia = Path.Combine(Dom, "NewReboot")
                Directory.CreateDirectory(Staraia)
                File.WriteAllText(Path.Combine(Staraia, "NewReboot.ini"), "")
                Otvet = DialogResult.No
                Zapustit()
                Zakrit()
                Assert.False(File.Exists(Path.Combine(PapkaNastroek, "NewReboot.ini")))
                Otvet = DialogResult.Yes
                Zapustit()
                Zakrit()
                Assert.True(File.Exists(Path.Combine(PapkaNastroek, "NewReboot.ini")))
                Zapustit()
                ' Soobsheniya is not cleared between the three starts, so this count covers all of
                ' them.
                Assert.Equal(2, Soobsheniya.Where(Function(s) s = "TXT_OldVersion").Count())
            End Sub)
        ' Set after VPotoke returns, so later tests get the OK answer again even though this test
        ' set No and Yes.
        Otvet = DialogResult.OK
    End Sub
End Class
