''' <summary>
''' Settings panel whose save hook writes through SubSohranitNastroikiOknoNastrOtrezkiVRamki.
''' </summary>
Public Class FOknoNastrOtrezkiVRamki

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrOtrezkiVRamki()
    End Sub
End Class
