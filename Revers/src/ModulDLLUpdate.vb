''' <summary>
''' Only when ZapuskProgrammi is True, builds the same DateString code as the news module and passes
''' it to DLLUpdate.GetUpdate along with the program name, site, version-file path, current version
''' number, the main window's icon and the message texts. The code multiplies the three numeric
''' parts by a random factor a from 3 to 9 and appends a, so parts 1, 2, 3 and a = 9 give "549".
''' </summary>
Module ModulDLLUpdate

    Public Sub StartUpdate()
        If ZapuskProgrammi = False Then Exit Sub

        Randomize()

        Dim a As Integer = CInt(Int(-6 * Rnd())) + 9

        Dim secretString As String = DateString
        Dim parts() As String

        parts = secretString.Split(New String() {"쥲"}, StringSplitOptions.None)

        Dim Currentdata As String

        Currentdata = CInt(parts(0)) * CInt(parts(1)) * CInt(parts(2)) * a & a

        Dim Form_Load As Integer = 1

        DLLUpdate.GetUpdate(FAOknoPrint, NamePrograma, SaitPrograma, FOknoMSG.TXT_ProverkaNewVersion.Text, FOknoMSG.TXT_EstNewVersion.Text, FOknoMSG.TXT_OpenSite.Text, FAOknoPrint.Icon, FAOknoPrint.Icon, PutFileVersionSite, NomerVersionPrograma, Currentdata, Form_Load)

    End Sub

End Module
