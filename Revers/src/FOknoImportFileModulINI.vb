''' <summary>
''' Saves and restores the checked state of ten controls on the FOknoImportFile form, using an INI
''' file in the profile folder. The save method writes each control's Checked value under its own
''' key. The load method reads the same keys back into the same controls. Both methods build the
''' same file path and section name and use the same key constants, so a key must stay paired with
''' the same control in both. Each method runs under On Error Resume Next, so a failed step is
''' skipped and no error reaches the caller.
''' </summary>
Module FOknoImportFileModulINI

    ''' <summary>
    ''' File name appended to PutPapkaProfil in both methods; each constant in this module holds a
    ''' string equal to its own name.
    ''' </summary>
    Private Const SFormiC5FTMHU7OMPWBH5VL0N4W5VLTS0VAZCIUAWM00000000000002 As String = "SFormiC5FTMHU7OMPWBH5VL0N4W5VLTS0VAZCIUAWM00000000000002"
    ''' <summary>
    ''' Section name under which every key of this module is written and read.
    ''' </summary>
    Private Const NameProgi As String = "NameProgi"
    ''' <summary>
    ''' Key for Option_TipFileDWG; each key from here to the last constant serves exactly one
    ''' control in both the save and the load method.
    ''' </summary>
    Private Const S05S2R2CR5YZOMC305HCHIZKVKGCBKS5AA5A As String = "S05S2R2CR5YZOMC305HCHIZKVKGCBKS5AA5A"
    Private Const S1GV5L05DQP45VL05HCMLT5IBBXVUS5AA5A As String = "S1GV5L05DQP45VL05HCMLT5IBBXVUS5AA5A"
    Private Const S1GHWZYRVKTQG085YXAA5A As String = "S1GHWZYRVKTQG085YXAA5A"
    Private Const S05S2818F5HCP4WC25VL5I5GSXJ3YRG5OA5A As String = "S05S2818F5HCP4WC25VL5I5GSXJ3YRG5OA5A"
    Private Const S1AKTBI5Y7ME675AC5GSXN5EQP4A5OA5A As String = "S1AKTBI5Y7ME675AC5GSXN5EQP4A5OA5A"
    Private Const S0C8CW1YQOAXJA5A As String = "S0C8CW1YQOAXJA5A"
    Private Const S1H5KMQTAH25IN05HMLS0FAUVMQS0V5OA5A As String = "S1H5KMQTAH25IN05HMLS0FAUVMQS0V5OA5A"
    Private Const S0MZSC5HMLS0PFQFLQY5OA5A As String = "S0MZSC5HMLS0PFQFLQY5OA5A"
    Private Const S1ARX1A5K5HF5UBSNQV1XDSB1OAA5A As String = "S1ARX1A5K5HF5UBSNQV1XDSB1OAA5A"
    Private Const SXHSB505EII5BB5TVTSBTSH4B5AJMHAPQH5ZXZC5BP3A As String = "SXHSB505EII5BB5TVTSBTSH4B5AJMHAPQH5ZXZC5BP3A"

    '___________________________________________________ОкноImportFile__________________________________________________________
    'Назначение: сохранить параметры окна ImportFile
    Public Sub SubSohranitNastroikiOknoImportFile()
        ' If any step fails, execution moves on to the next line, so some keys can be written
        ' while others are not.
        On Error Resume Next

        'Адрес ini-файла настроек
        Dim Faila As String = PutPapkaProfil & SFormiC5FTMHU7OMPWBH5VL0N4W5VLTS0VAZCIUAWM00000000000002
        Dim secKey As String = NameProgi
        ' Creates the file only when UnicodeNaitiFail reports it missing, before any write.
        If UnicodeNaitiFail(Faila) = False Then UnicodeSozdatFile(Faila)

        With FOknoImportFile
            ' Each call writes the control's current Boolean Checked value under its key; the
            ' order of the writes does not change the result.
            UniWriteINI(Faila, secKey, S05S2R2CR5YZOMC305HCHIZKVKGCBKS5AA5A, .Option_TipFileDWG.Checked)
            UniWriteINI(Faila, secKey, S1GV5L05DQP45VL05HCMLT5IBBXVUS5AA5A, .Option_TipFileRaster.Checked)
            UniWriteINI(Faila, secKey, S1GHWZYRVKTQG085YXAA5A, .Option_TipFileDXF.Checked)
            UniWriteINI(Faila, secKey, S05S2818F5HCP4WC25VL5I5GSXJ3YRG5OA5A, .Check_VneshSsilka.Checked)
            UniWriteINI(Faila, secKey, S1AKTBI5Y7ME675AC5GSXN5EQP4A5OA5A, .Check_SsilkaExplode.Checked)
            UniWriteINI(Faila, secKey, S0C8CW1YQOAXJA5A, .Check_AddGranici.Checked)
            ' The three layout options are stored as three independent keys rather than one
            ' combined value.
            UniWriteINI(Faila, secKey, S1H5KMQTAH25IN05HMLS0FAUVMQS0V5OA5A, .Option_Gorizontalno.Checked)
            UniWriteINI(Faila, secKey, S0MZSC5HMLS0PFQFLQY5OA5A, .Option_Verticalno.Checked)
            UniWriteINI(Faila, secKey, S1ARX1A5K5HF5UBSNQV1XDSB1OAA5A, .Option_PoKoordinatam.Checked)
            UniWriteINI(Faila, secKey, SXHSB505EII5BB5TVTSBTSH4B5AJMHAPQH5ZXZC5BP3A, .Check_TochkaVstavki.Checked)
        End With
    End Sub
    '_____________________________________________


    'Назначение: получить параметры окна ImportFile
    Public Sub SubPoluchitNastroikiOknoImportFile()
        ' A failed read skips its assignment, so that control keeps the state it had before this
        ' method was called.
        On Error Resume Next

        'Адрес ini-файла настроек
        Dim Faila As String = PutPapkaProfil & SFormiC5FTMHU7OMPWBH5VL0N4W5VLTS0VAZCIUAWM00000000000002

        With FOknoImportFile
            'имя раздела,в котором хранится ключ
            Dim secKey As String = NameProgi

            ' Each read passes the control's current state as the last argument, and the returned
            ' value is assigned back to that control.
            .Option_TipFileDWG.Checked = UniGetINI(Faila, secKey, S05S2R2CR5YZOMC305HCHIZKVKGCBKS5AA5A, .Option_TipFileDWG.Checked)
            .Option_TipFileRaster.Checked = UniGetINI(Faila, secKey, S1GV5L05DQP45VL05HCMLT5IBBXVUS5AA5A, .Option_TipFileRaster.Checked)
            .Option_TipFileDXF.Checked = UniGetINI(Faila, secKey, S1GHWZYRVKTQG085YXAA5A, .Option_TipFileDXF.Checked)
            .Check_VneshSsilka.Checked = UniGetINI(Faila, secKey, S05S2818F5HCP4WC25VL5I5GSXJ3YRG5OA5A, .Check_VneshSsilka.Checked)
            .Check_SsilkaExplode.Checked = UniGetINI(Faila, secKey, S1AKTBI5Y7ME675AC5GSXN5EQP4A5OA5A, .Check_SsilkaExplode.Checked)
            .Check_AddGranici.Checked = UniGetINI(Faila, secKey, S0C8CW1YQOAXJA5A, .Check_AddGranici.Checked)
            .Option_Gorizontalno.Checked = UniGetINI(Faila, secKey, S1H5KMQTAH25IN05HMLS0FAUVMQS0V5OA5A, .Option_Gorizontalno.Checked)
            .Option_Verticalno.Checked = UniGetINI(Faila, secKey, S0MZSC5HMLS0PFQFLQY5OA5A, .Option_Verticalno.Checked)
            .Option_PoKoordinatam.Checked = UniGetINI(Faila, secKey, S1ARX1A5K5HF5UBSNQV1XDSB1OAA5A, .Option_PoKoordinatam.Checked)
            .Check_TochkaVstavki.Checked = UniGetINI(Faila, secKey, SXHSB505EII5BB5TVTSBTSH4B5AJMHAPQH5ZXZC5BP3A, .Check_TochkaVstavki.Checked)

            ' Repeats the same ten reads in the same order, now passing the states set by the
            ' first pass as the last argument.
            .Option_TipFileDWG.Checked = UniGetINI(Faila, secKey, S05S2R2CR5YZOMC305HCHIZKVKGCBKS5AA5A, .Option_TipFileDWG.Checked)
            .Option_TipFileRaster.Checked = UniGetINI(Faila, secKey, S1GV5L05DQP45VL05HCMLT5IBBXVUS5AA5A, .Option_TipFileRaster.Checked)
            .Option_TipFileDXF.Checked = UniGetINI(Faila, secKey, S1GHWZYRVKTQG085YXAA5A, .Option_TipFileDXF.Checked)
            .Check_VneshSsilka.Checked = UniGetINI(Faila, secKey, S05S2818F5HCP4WC25VL5I5GSXJ3YRG5OA5A, .Check_VneshSsilka.Checked)
            .Check_SsilkaExplode.Checked = UniGetINI(Faila, secKey, S1AKTBI5Y7ME675AC5GSXN5EQP4A5OA5A, .Check_SsilkaExplode.Checked)
            .Check_AddGranici.Checked = UniGetINI(Faila, secKey, S0C8CW1YQOAXJA5A, .Check_AddGranici.Checked)
            .Option_Gorizontalno.Checked = UniGetINI(Faila, secKey, S1H5KMQTAH25IN05HMLS0FAUVMQS0V5OA5A, .Option_Gorizontalno.Checked)
            .Option_Verticalno.Checked = UniGetINI(Faila, secKey, S0MZSC5HMLS0PFQFLQY5OA5A, .Option_Verticalno.Checked)
            .Option_PoKoordinatam.Checked = UniGetINI(Faila, secKey, S1ARX1A5K5HF5UBSNQV1XDSB1OAA5A, .Option_PoKoordinatam.Checked)
            .Check_TochkaVstavki.Checked = UniGetINI(Faila, secKey, SXHSB505EII5BB5TVTSBTSH4B5AJMHAPQH5ZXZC5BP3A, .Check_TochkaVstavki.Checked)

        End With

    End Sub
    '_____________________________________________


End Module
