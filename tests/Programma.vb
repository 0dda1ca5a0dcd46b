Imports System.Reflection
Imports System.Threading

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
    End Sub

    Public ReadOnly Property Dom As String
        Get
            Return Environment.GetEnvironmentVariable("UserProfile")
        End Get
    End Property

    Public Function Dannie(ByVal Imia As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", Imia)
    End Function

    'Выполнить шаги теста так, как их выполняет пользователь в окне программы
    Public Sub VPotoke(ByVal Shagi As Action)
        Dim Oshibka As Exception = Nothing
        Dim Potok As New Thread(
            Sub()
                Dim Taimer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler Taimer.Tick, AddressOf OtvetitNaSoobshenia
                Taimer.Start()
                Try
                    Shagi()
                Catch ex As Exception
                    Oshibka = ex
                Finally
                    Taimer.Stop()
                    For Each Okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        Okno.Dispose()
                    Next
                End Try
            End Sub)
        Potok.SetApartmentState(ApartmentState.STA)
        Potok.Start()
        If Not Potok.Join(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the test did not finish")
        If Oshibka IsNot Nothing Then Throw New Exception(Oshibka.Message, Oshibka)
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
