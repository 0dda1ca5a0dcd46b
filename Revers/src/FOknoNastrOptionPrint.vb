''' <summary>
''' Settings panel whose save hook writes through SubSohranitNastroikiOknoNastrOptionPrint.
''' </summary>
Public Class FOknoNastrOptionPrint

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrOptionPrint()
    End Sub
End Class
