''' <summary>
''' Saves and restores the settings of the FOknoSozdatListi form in an INI file in the profile
''' folder, one key per control, all under one section. The save routine writes thirteen control
''' values. The load routine reads them back into the same controls, passing each control's current
''' value as the fallback argument. Both routines take their key names from the constants in
''' VQT.КФСозданиеЧертежа, so renaming a key in only one routine breaks the round trip. Errors in
''' both routines are suppressed, so a failed read or write leaves that control or key as it was and
''' the next line runs.
''' </summary>
Module FOknoSozdatListiModulINI
    Public Sub SubSohranitNastroikiOknoSozdatListi()
        On Error Resume Next
        ' The folder path and the file name are joined with no separator added, so PutPapkaProfil
        ' must already end with one for the file to land inside the folder.
        Dim faIm As String = PutPapkaProfil + VQT.КФСозданиеЧертежа.NameFileINI
        Dim faIs As String = VQT.КФСозданиеЧертежа.ТабЗаписиНастроек
        ' The file is created only when the lookup reports it missing, so the writes below always
        ' target a file that has just been checked or created.
        If UnicodeNaitiFail(faIm) = False Then Call UnicodeSozdatFile(faIm)

        With FOknoSozdatListi
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата0, .Text_Polzovatel0.Text)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата1, .Text_Polzovatel1.Text)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата2, .Text_Polzovatel2.Text)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ИмяГОСТ52535ТранслитаЛатиницей, .Check_TranslitGOST52535.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ТранзитЗаказа, .Check_TranslitZakaz1.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ПодстановочнаяСтрока, .Text_StrokaNameFile.Text)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.УдалятьЛишниеЛисты, .Check_UdalitListi.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.Инициализация, .Check_Initializacia.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЗакрыватьВыводить, .Check_ZablokirovatVyport.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.МасштабПростоОбласть, .Option_MasshtabPoVieport.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.МасштабПоЛисту, .Option_MasshtabPoFormat.Checked)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЕдиницаИзмерения1, .Text_EdinicaList.Text)
        Call UniWriteINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЕдиницаИзмерения2, .Text_EdinicaChertej.Text)
        End With
    End Sub

    Public Sub SubPoluchitNastroikiOknoSozdatListi()
        ' The file path and section built here are the same as in the save routine, which keeps
        ' the two routines reading and writing the same keys.
        On Error Resume Next
        Dim faIm As String = PutPapkaProfil + VQT.КФСозданиеЧертежа.NameFileINI
        With FOknoSozdatListi
        Dim faIs As String = VQT.КФСозданиеЧертежа.ТабЗаписиНастроек

        .Text_Polzovatel0.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата0, .Text_Polzovatel0.Text)
        .Text_Polzovatel1.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата1, .Text_Polzovatel1.Text)
        .Text_Polzovatel2.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.Имя_ФайлаПата2, .Text_Polzovatel2.Text)
        .Check_TranslitGOST52535.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ИмяГОСТ52535ТранслитаЛатиницей, .Check_TranslitGOST52535.Checked)
        .Check_TranslitZakaz1.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ТранзитЗаказа, .Check_TranslitZakaz1.Checked)
        ' Unlike the other reads, the fallback here is the constant VQT.Конст_By rather than the
        ' field's current text, so this field is not simply left unchanged.
        .Text_StrokaNameFile.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ПодстановочнаяСтрока, VQT.Конст_By)
        .Check_UdalitListi.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.УдалятьЛишниеЛисты, .Check_UdalitListi.Checked)
        .Check_Initializacia.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.Инициализация, .Check_Initializacia.Checked)
        .Check_ZablokirovatVyport.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЗакрыватьВыводить, .Check_ZablokirovatVyport.Checked)

        ' The two scale options are read twice. These first reads use keys that the save routine
        ' never writes. Their results then become the fallbacks for the next two reads, which use
        ' the saved keys and assign last, so those two reads decide the final state.
        .Option_MasshtabPoVieport.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.fтАвтоПодборМасштабаРодПозиЦели, .Option_MasshtabPoVieport.Checked)
        .Option_MasshtabPoFormat.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.АвтоПодборМасштабаПоФормату, .Option_MasshtabPoFormat.Checked)
        .Option_MasshtabPoVieport.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.МасштабПростоОбласть, .Option_MasshtabPoVieport.Checked)
        .Option_MasshtabPoFormat.Checked = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.МасштабПоЛисту, .Option_MasshtabPoFormat.Checked)

        .Text_EdinicaList.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЕдиницаИзмерения1, .Text_EdinicaList.Text)
        .Text_EdinicaChertej.Text = UniGetINI(faIm, faIs, VQT.КФСозданиеЧертежа.ЕдиницаИзмерения2, .Text_EdinicaChertej.Text)
        End With
    End Sub
End Module

''' <summary>
''' Holds the string constants used as the INI file name, the section name and the key names. Each
''' constant's value is identical to its own name.
''' </summary>
Friend Class VQT
    Public Const Конст_By As String = "Конст_By"
    Friend Class КФСозданиеЧертежа
        Public Const NameFileINI As String = "NameFileINI"
        Public Const ТабЗаписиНастроек As String = "ТабЗаписиНастроек"
        Public Const Имя_ФайлаПата0 As String = "Имя_ФайлаПата0"
        Public Const Имя_ФайлаПата1 As String = "Имя_ФайлаПата1"
        Public Const Имя_ФайлаПата2 As String = "Имя_ФайлаПата2"
        Public Const ИмяГОСТ52535ТранслитаЛатиницей As String = "ИмяГОСТ52535ТранслитаЛатиницей"
        Public Const ТранзитЗаказа As String = "ТранзитЗаказа"
        Public Const ПодстановочнаяСтрока As String = "ПодстановочнаяСтрока"
        Public Const УдалятьЛишниеЛисты As String = "УдалятьЛишниеЛисты"
        Public Const Инициализация As String = "Инициализация"
        Public Const ЗакрыватьВыводить As String = "ЗакрыватьВыводить"
        Public Const МасштабПростоОбласть As String = "МасштабПростоОбласть"
        Public Const МасштабПоЛисту As String = "МасштабПоЛисту"
        Public Const ЕдиницаИзмерения1 As String = "ЕдиницаИзмерения1"
        Public Const ЕдиницаИзмерения2 As String = "ЕдиницаИзмерения2"
        Public Const fтАвтоПодборМасштабаРодПозиЦели As String = "fтАвтоПодборМасштабаРодПозиЦели"
        Public Const АвтоПодборМасштабаПоФормату As String = "АвтоПодборМасштабаПоФормату"
    End Class
End Class
