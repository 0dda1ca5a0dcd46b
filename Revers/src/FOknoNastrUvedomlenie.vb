''' <summary>
''' Saving hands off to the INI module. Defaults check all four boxes, one of which decides whether
''' the numeration form shows its completion message.
''' </summary>
Public Class FOknoNastrUvedomlenie

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrUvedomlenie()
    End Sub

    Protected Overrides Sub SubDefault()
        Check_UvedomlenieExport.Checked = True
        Check_UvedomlenieNumeration.Checked = True
        Check_UvedomlenieSPSDPoisk.Checked = True
        Check_UvedomlenieViewportOnOff.Checked = True
    End Sub
End Class
