''' <summary>
''' Saves and restores the FOknoNumeration window settings in FOknoNumeration.ini in the profile
''' folder; before saving, the file is created if UnicodeNaitiFail does not find it.
''' </summary>
Module FOknoNumerationModulINI
    Public Sub SubSohranitNastroikiOknoNumeration()
        On Error Resume Next
        Dim PutINI As String = PutPapkaProfil & "FOknoNumeration.ini"
        If UnicodeNaitiFail(PutINI) = False Then UnicodeSozdatFile(PutINI)
        UniWrite(FOknoNumeration, PutINI, "FOknoNumeration")
    End Sub

    Public Sub SubPoluchitNastroikiOknoNumeration()
        On Error Resume Next
        UniGet(FOknoNumeration, PutPapkaProfil & "FOknoNumeration.ini", "FOknoNumeration")
    End Sub
End Module
