''' <summary>
''' Settings panel whose save hook writes its values through SubSohranitNastroikiOknoNastrDeystvie.
''' </summary>
Public Class FOknoNastrDeystvie

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrDeystvie()
    End Sub
End Class
