''' <summary>
''' Saves and restores the five check box states of FOknoProverkaNomer in one INI section of a file
''' in the profile folder, one key per check box, written as Boolean text.
''' SubSohranitNastroikiOknoProverkaNomer creates the file if it is missing and then writes;
''' SubPoluchitNastroikiOknoProverkaNomer reads each key back with the current state as the default.
''' </summary>
Module FOknoProverkaNomerModulINI

  Sub SubSohranitNastroikiOknoProverkaNomer()
    On Error Resume Next

    Dim FilePut As String = PutPapkaProfil & GetString(11324, 1879134514, "緪繨艐蜯蟿⬣us")
    Dim Razdel As String = GetString(11325, 1879134560, "")

    ' Creates the file first so the writes below have a target.
    If Not UnicodeNaitiFail(FilePut) Then UnicodeSozdatFile(FilePut)

    With FOknoProverkaNomer

      UniWriteINI(FilePut, Razdel, GetString(11326, 1879134596, "꺾꺖꺚꽣꽪꽒꽱꽫꽳꽣꽵꽣꽨꽆꽢꽿꽹"), CStr(.Check_ProverkaList.Checked))
      UniWriteINI(FilePut, Razdel, GetString(11327, 1879134632, ""), CStr(.Check_ProverkaStranica.Checked))
      UniWriteINI(FilePut, Razdel, GetString(11328, 1879134676, "⧒⧺⧶⧷⧾⧆⧥⧷⧯⧿⧩⧷⧼⧎⧪⧓⧕⧍⧊⧨⧌⧕⧓"), CStr(.Check_ProverkaPustoiList.Checked))
      UniWriteINI(FilePut, Razdel, GetString(11329, 1879134724, ""), CStr(.Check_ProverkaPustoiStranica.Checked))
      UniWriteINI(FilePut, Razdel, GetString(11330, 1879134780, "笾笖笚篣篪篒篱篫篳篣篵篣篨篟篨篤篨篺篁篱篼篷篕篽篹篳"), CStr(.Check_ProverkaUchetNameFile.Checked))

    End With

  End Sub


  Sub SubPoluchitNastroikiOknoProverkaNomer()
    On Error Resume Next

    Dim FilePut As String = PutPapkaProfil & GetString(11331, 1879134514, "緪繨艐蜯蟿⬣us")
    With FOknoProverkaNomer
      Dim Razdel As String = GetString(11332, 1879134560, "")

      ' A value CBool cannot parse raises an error that On Error Resume Next skips along with the
      ' whole assignment, so that check box keeps its current state.
      .Check_ProverkaList.Checked = CBool(UniGetINI(FilePut, Razdel, GetString(11333, 1879134596, "꺾꺖꺚꽣꽪꽒꽱꽫꽳꽣꽵꽣꽨꽆꽢꽿꽹"), CStr(.Check_ProverkaList.Checked)))
      .Check_ProverkaStranica.Checked = CBool(UniGetINI(FilePut, Razdel, GetString(11334, 1879134632, ""), CStr(.Check_ProverkaStranica.Checked)))
      .Check_ProverkaPustoiList.Checked = CBool(UniGetINI(FilePut, Razdel, GetString(11335, 1879134676, "⧒⧺⧶⧷⧾⧆⧥⧷⧯⧿⧩⧷⧼⧎⧪⧓⧕⧍⧊⧨⧌⧕⧓"), CStr(.Check_ProverkaPustoiList.Checked)))
      .Check_ProverkaPustoiStranica.Checked = CBool(UniGetINI(FilePut, Razdel, GetString(11336, 1879134724, ""), CStr(.Check_ProverkaPustoiStranica.Checked)))
      .Check_ProverkaUchetNameFile.Checked = CBool(UniGetINI(FilePut, Razdel, GetString(11337, 1879134780, "笾笖笚篣篪篒篱篫篳篣篵篣篨篟篨篤篨篺篁篱篼篷篕篽篹篳"), CStr(.Check_ProverkaUchetNameFile.Checked)))

    End With

  End Sub

End Module
