Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Помощник тестов: выполняет шаги теста в отдельном потоке, где живут формы программы (у каждого
'потока свои формы по умолчанию, как у нового запуска), и отвечает на окна сообщений.
Friend Module Programma
    Public ReadOnly Soobsheniya As New List(Of String)
    Public Otvet As DialogResult = DialogResult.OK

    Private ReadOnly TipSoobshenia As Type = GetType(MessageBox).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm")

    Sub New()
        Dim Dom As String = Path.Combine(Path.GetTempPath(), "revers-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Path.Combine(Dom, "Documents"))
        Environment.SetEnvironmentVariable("UserProfile", Dom)
        Environment.SetEnvironmentVariable("REVERS_CAD_PLOT_DIR", Path.Combine(Dom, "plot"))
    End Sub

    Public ReadOnly Property Dom As String
        Get
            Return Environment.GetEnvironmentVariable("UserProfile")
        End Get
    End Property

    Public Function Dannie(ByVal Imia As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", Imia)
    End Function

    'Все шаги всех тестов идут в одном потоке, как в одной программе: формы по умолчанию живут в
    'потоке, где их создали, а графика Mono не любит окон из разных потоков. Между тестами окна
    'закрываются, и следующий тест получает новые формы, как при новом запуске.
    Private ReadOnly Ochered As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private PotokOkon As Thread

    'Открыть в CAD копию чертежа из data/ (остальные чертежи закрываются); вернуть путь к копии
    Public Function OtkritChertezh(ByVal Imia As String) As String
        Dim Kopia As String = Path.Combine(Dom, "Chertezhi", Imia)
        Directory.CreateDirectory(Path.GetDirectoryName(Kopia))
        File.Copy(Dannie(Imia), Kopia, True)
        Dim CAD As Object = CreateObject("AutoCAD.Application")
        CAD.Documents.Close()
        CAD.Documents.Open(Kopia)
        Return Kopia
    End Function

    'Ответы пользователя на запросы CAD (точки, выбор объектов), по порядку
    Public Sub OtvetiCAD(ParamArray Otveti() As String)
        Environment.SetEnvironmentVariable("REVERS_CAD_INPUT", String.Join(";", Otveti))
    End Sub

    'Записи печати, сделанные CAD, по порядку
    Public Function ZapisiPechati() As String()
        Dim Papka As String = Path.Combine(Dom, "plot")
        If Not Directory.Exists(Papka) Then Return New String() {}
        Return Directory.GetFiles(Papka).OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    'Ответить на окно выбора файлов (сохранить/открыть): вписать имя или имена и нажать его кнопку
    Public Sub OtvetitFailom(ByVal ParamArray Faili() As String)
        Dim Taimer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler Taimer.Tick,
            Sub()
                Dim Okno = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                If Okno Is Nothing Then Return
                Taimer.Stop()
                Dim Dialog = Okno.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Okno)
                Dim Pole = Function(Imia As String) GetType(FileDialog).GetField(Imia, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
                'Сначала перейти в папку файла: Mono помнит папку прошлого окна и, если её уже нет, не принимает ответ
                Dim Papki = Pole("mwfFileView")
                Papki.GetType().GetMethod("ChangeDirectory", {GetType(Object), GetType(String)}).Invoke(Papki, {Nothing, Path.GetDirectoryName(Faili(0))})
                CType(Pole("fileNameComboBox"), ComboBox).Text = If(Faili.Length = 1, Faili(0), String.Join(" ", Faili.Select(Function(f) """" & f & """")))
                CType(Pole("openSaveButton"), Button).PerformClick()
            End Sub
        Taimer.Start()
    End Sub

    'Выполнить шаги теста так, как их выполняет пользователь в окне программы
    Public Sub VPotoke(ByVal Shagi As Action)
        SyncLock Ochered
            If PotokOkon Is Nothing Then
                PotokOkon = New Thread(
                    Sub()
                        Dim Taimer As New System.Windows.Forms.Timer With {.Interval = 100}
                        AddHandler Taimer.Tick, AddressOf OtvetitNaSoobshenia
                        Taimer.Start()
                        For Each Deistvie In Ochered.GetConsumingEnumerable()
                            Deistvie()
                        Next
                    End Sub)
                PotokOkon.IsBackground = True
                PotokOkon.SetApartmentState(ApartmentState.STA)
                PotokOkon.Start()
            End If
        End SyncLock
        Dim Oshibka As Exception = Nothing
        Dim Gotovo As New ManualResetEventSlim(False)
        Ochered.Add(
            Sub()
                Try
                    Shagi()
                Catch ex As Exception
                    Oshibka = ex
                Finally
                    Zakrit()
                    Gotovo.Set()
                End Try
            End Sub)
        If Not Gotovo.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the test did not finish")
        If Oshibka IsNot Nothing Then Throw New Exception(Oshibka.Message, Oshibka)
    End Sub

    'Закрыть все окна программы, как при выходе из неё
    Public Sub Zakrit()
        For Each Okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Okno.Dispose()
        Next
        Revers.ModulAPIPublic.ExitProgram = False
        Application.DoEvents()
    End Sub

    Private Sub OtvetitNaSoobshenia(sender As Object, e As EventArgs)
        For Each Okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Okno.GetType() Is TipSoobshenia Then
                Soobsheniya.Add(CStr(TipSoobshenia.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Okno)))
                Okno.DialogResult = Otvet
                Okno.Close()
            End If
        Next
    End Sub

    'Дать окну обработать накопившиеся события
    Public Sub Podozhdat(Optional ByVal Raz As Integer = 5)
        For i As Integer = 1 To Raz
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    'Запуск программы: главное окно по умолчанию, как его открывает Revers.exe
    Public Function Zapustit() As Revers.FAOknoPrint
        Dim Okno As Revers.FAOknoPrint = Revers.My.MyProject.Forms.FAOknoPrint
        Okno.Show()
        Podozhdat()
        Return Okno
    End Function
End Module
