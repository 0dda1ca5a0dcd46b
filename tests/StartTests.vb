Public Class StartTests
    <Fact>
    Public Sub GlavnoeOknoZapuskaetsia()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Assert.True(Okno.Visible)
                Assert.True(Revers.ModulAPIPublic.ZapuskProgrammi)
                Assert.Equal(101, Okno.Print1Tablica.ColumnCount)
                Assert.True(Directory.Exists(Path.Combine(Dom, "Documents", "Revers")))
            End Sub)
    End Sub
End Class
