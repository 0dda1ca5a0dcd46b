Public Class NumeraciaTests
    <Fact>
    Public Sub NumeraciaBezRamok()
        VPotoke(
            Sub()
                Dim Okno = Zapustit()
                Dim Put = OtkritChertezh("ramki3.dxf")
                Soobsheniya.Clear()
                Okno.Button_Numeration.PerformClick()
                Podozhdat()
                Dim N = Revers.My.MyProject.Forms.FOknoNumeration
                Console.WriteLine("vis " & N.Visible & " rows " & N.Tablica.RowCount & " enabled " & Okno.Enabled)
                N.Button_Start.PerformClick()
                Podozhdat(20)
                Console.WriteLine(String.Join(" || ", Soobsheniya))
            End Sub)
    End Sub
End Class
