''' <summary>
''' Settings panel whose save hook writes through SubSohranitNastroikiOknoNastrPrintPDF.
''' </summary>
Public Class FOknoNastrPrintPDF

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrPrintPDF()
    End Sub
End Class
