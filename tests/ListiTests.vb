Public Class ListiTests
    'Видовые экраны листов сохранённого чертежа: флаг включения (код 68) по порядку
    Private Shared Function VidovyeEkrany(ByVal Fail As String) As List(Of String)
        Dim Stroki = File.ReadAllLines(Fail)
        Dim Ekrany As New List(Of String)
        For i = 0 To Stroki.Length - 4
            If Stroki(i).Trim() = "68" And Stroki(i + 2).Trim() = "69" Then Ekrany.Add(Stroki(i + 1).Trim() & "/" & Stroki(i + 3).Trim())
        Next
        Return Ekrany
    End Function

    Private Shared Sub Sohranit()
        CreateObject("AutoCAD.Application").ActiveDocument.Save()
    End Sub

    <Fact>
    Public Sub VidovyeEkranyVikluchautsiaIVkluchautsia()
        VPotoke(
            Sub()
                Dim Chertezh = OtkritChertezh("ramki4.dxf")
                Dim Okno = Zapustit()
                Okno.Button_VieportOFF.PerformClick()
                Sohranit()
                Assert.Equal({"1/1", "0/2", "1/1", "0/2", "1/1", "0/2"}, VidovyeEkrany(Chertezh))
                Okno.Mnu_VieportON.PerformClick()
                Sohranit()
                Assert.Equal({"1/1", "1/2", "1/1", "1/2", "1/1", "1/2"}, VidovyeEkrany(Chertezh))
            End Sub)
    End Sub
End Class
