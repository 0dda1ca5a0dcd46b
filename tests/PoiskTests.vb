'Помощник поиска рамок для тестов: координаты текстов штампа (Форма 5) так, как их вводит пользователь
'в окне настроек штампа (заводские значения там скрыты); тексты чертежей data/ стоят по этим координатам.
Friend Module ShtampTestov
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
End Module

Public Class PoiskTests
    'Рамки листа (ramkiL.dxf: A3 и A4 на листе "Лист1"): форматы и тексты штампа в таблице
    <Fact>
    Public Sub NaitiFormati()
        VPotoke(
            Sub()
                Soobsheniya.Clear()
                Dim Okno = NaitiRamki("ramkiL.dxf")
                Assert.Equal({"A3", "A4"}, Stolbec(Okno, Revers.FAOknoPrintModul.StolbecFormatLista))
                Assert.Equal({"1", "2"}, Stolbec(Okno, Revers.FAOknoPrintModul.StolbecNomerLista))
                Assert.Equal({"План этажа", "Разрез 1-1"}, Stolbec(Okno, Revers.FAOknoPrintModul.StolbecNaimenovanie))
                Assert.Equal({"РВ-001", "РВ-002"}, Stolbec(Okno, Revers.FAOknoPrintModul.StolbecShifr))
                Assert.Contains("TXT_VsegoFormatov 2", Soobsheniya.Last())
            End Sub)
    End Sub
End Class
