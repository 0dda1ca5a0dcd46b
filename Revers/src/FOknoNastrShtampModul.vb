' Copies title-block settings from the settings windows into the program's shared structures
' ParamPoiskText and ParamAtribut, and prepares the coordinate windows by filling defaults and
' attaching keystroke handlers. Coordinates are read in two stages: SubPoluchitKoordinatiShtamp
' turns each stamp's X, Y and radius entries into drawing coordinates from the frame bounds and
' scale, then calls SubPoluchitKoordinatiShtampTablica, which stores the table window's values
' unscaled in the Tabl fields. The second stage also writes every Check flag, so the table
' window's checkboxes are the ones left in effect. Four of the procedures run under On Error
' Resume Next, so a failing statement is skipped and the fields it would have set keep their
' earlier values. Option Compare Text makes every string equality test here ignore case, including
' the stamp names and the empty-text check.
Option Compare Text

Module FOknoNastrShtampModul

    'Примечание: Процедура обновляет координаты словарей программы в зависимости от выбранной наклейки и охватывающего штампа
    Private Sub SubPoluchitKoordinatiShtamp(ByVal Stamp As String, ByVal MaxX As Double, ByVal MaxY As Double, ByVal MinY As Double, ByVal OtstupSnizuRamkiY As String, ByVal MashtabRamki As Double)
        ' A failed conversion or a missing control skips only that one statement. Each
        ' colon-joined assignment is a statement of its own, so a field can end up partly updated.
        On Error Resume Next
        ' Extra Y shift in frame units. It is added to the raw Y entry before scaling and applies
        ' only to the four fields measured from the bottom edge.
        Dim VhodnoeSmeshenieY As Double
        VhodnoeSmeshenieY = 0 'В случае изменения процедуры SubPoluchitKoordinatiShtamp вносим исправления в процедуру VpisatGraficheskiyObjektVBufer расположенную в модуле BlockKlushBuferModul
        ' Only "до 10 мм1" changes the shift, to 5. The other two listed values and any unlisted
        ' value leave it at 0.
        If OtstupSnizuRamkiY = "до 5 мм" Then VhodnoeSmeshenieY = 0
        If OtstupSnizuRamkiY = "до 10 мм" Then VhodnoeSmeshenieY = 0
        If OtstupSnizuRamkiY = "до 10 мм1" Then VhodnoeSmeshenieY = 5
        'Очищаем словари
        If Stamp = "График" Then
            ' For the graph stamp no title-block text is searched. Every flag is cleared and all
            ' coordinates and radii are zeroed, so no values from a previous stamp remain.
            ParamPoiskText.Shifr.Check = False : ParamPoiskText.Shifr.CoordX = 0 : ParamPoiskText.Shifr.CoordY = 0 : ParamPoiskText.Shifr.CoordRadius = 0
            ParamPoiskText.NomerLista.Check = False : ParamPoiskText.NomerLista.CoordX = 0 : ParamPoiskText.NomerLista.CoordY = 0 : ParamPoiskText.NomerLista.CoordRadius = 0
            ParamPoiskText.VsegoListov.Check = False : ParamPoiskText.VsegoListov.CoordX = 0 : ParamPoiskText.VsegoListov.CoordY = 0 : ParamPoiskText.VsegoListov.CoordRadius = 0
            ParamPoiskText.Naimenovanie.Check = False : ParamPoiskText.Naimenovanie.CoordX = 0 : ParamPoiskText.Naimenovanie.CoordY = 0 : ParamPoiskText.Naimenovanie.CoordRadius = 0
            ParamPoiskText.NomerStranici.Check = False : ParamPoiskText.NomerStranici.CoordX = 0 : ParamPoiskText.NomerStranici.CoordY = 0 : ParamPoiskText.NomerStranici.CoordRadius = 0
        End If
        'Форма 3
        If Stamp = "Форма №3" Then
            ' X is measured leftwards from the right frame edge MaxX and Y upwards from the bottom
            ' edge MinY plus the shift, and the radius is scaled the same way. Example: MaxX =
            ' 420, MinY = 0, MashtabRamki = 2, ShifrX = 120, ShifrY = 10 and shift 5 give CoordX =
            ' 420 − 240 = 180 and CoordY = (10 + 5) × 2 = 30.
            With FOknoNastrShtampF3
                ParamPoiskText.Shifr.Check = .Check_Shifr.Checked : ParamPoiskText.Shifr.CoordX = MaxX - CDbl_Text(.Text_ShifrX.Text) * MashtabRamki : ParamPoiskText.Shifr.CoordY = MinY + (CDbl_Text(.Text_ShifrY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Shifr.CoordRadius = CDbl_Text(.Text_ShifrRadX.Text) * MashtabRamki
                ParamPoiskText.NomerLista.Check = .Check_NomerLista.Checked : ParamPoiskText.NomerLista.CoordX = MaxX - CDbl_Text(.Text_NomerListaX.Text) * MashtabRamki : ParamPoiskText.NomerLista.CoordY = MinY + (CDbl_Text(.Text_NomerListaY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.NomerLista.CoordRadius = CDbl_Text(.Text_NomerListaRadX.Text) * MashtabRamki
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListov.Checked : ParamPoiskText.VsegoListov.CoordX = MaxX - CDbl_Text(.Text_VsegoListovX.Text) * MashtabRamki : ParamPoiskText.VsegoListov.CoordY = MinY + (CDbl_Text(.Text_VsegoListovY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.VsegoListov.CoordRadius = CDbl_Text(.Text_VsegoListovRadX.Text) * MashtabRamki
                ParamPoiskText.Naimenovanie.Check = .Check_Naimenovanie.Checked : ParamPoiskText.Naimenovanie.CoordX = MaxX - CDbl_Text(.Text_NaimenovanieX.Text) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordY = MinY + (CDbl_Text(.Text_NaimenovanieY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordRadius = CDbl_Text(.Text_NaimenovanieRadX.Text) * MashtabRamki
                ' The page-number field alone is measured downwards from the top edge MaxY and
                ' ignores the shift. Example: MaxY = 297, scale 1 and NomerStraniciY = 11 give
                ' CoordY = 286.
                ParamPoiskText.NomerStranici.Check = .Check_NomerStranici.Checked : ParamPoiskText.NomerStranici.CoordX = MaxX - CDbl_Text(.Text_NomerStraniciX.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordY = MaxY - CDbl_Text(.Text_NomerStraniciY.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordRadius = CDbl_Text(.Text_NomerStraniciRadX.Text) * MashtabRamki
            End With
        End If
        'Форма 5
        If Stamp = "Форма №5" Then
            ' Same formulas as the Форма №3 branch, read from the FOknoNastrShtampF5 window. The
            ' branches are separate If blocks, but the four stamp names differ even ignoring case,
            ' so at most one runs. A name matching none of them leaves ParamPoiskText unchanged
            ' here.
            With FOknoNastrShtampF5
                ParamPoiskText.Shifr.Check = .Check_Shifr.Checked : ParamPoiskText.Shifr.CoordX = MaxX - CDbl_Text(.Text_ShifrX.Text) * MashtabRamki : ParamPoiskText.Shifr.CoordY = MinY + (CDbl_Text(.Text_ShifrY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Shifr.CoordRadius = CDbl_Text(.Text_ShifrRadX.Text) * MashtabRamki
                ParamPoiskText.NomerLista.Check = .Check_NomerLista.Checked : ParamPoiskText.NomerLista.CoordX = MaxX - CDbl_Text(.Text_NomerListaX.Text) * MashtabRamki : ParamPoiskText.NomerLista.CoordY = MinY + (CDbl_Text(.Text_NomerListaY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.NomerLista.CoordRadius = CDbl_Text(.Text_NomerListaRadX.Text) * MashtabRamki
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListov.Checked : ParamPoiskText.VsegoListov.CoordX = MaxX - CDbl_Text(.Text_VsegoListovX.Text) * MashtabRamki : ParamPoiskText.VsegoListov.CoordY = MinY + (CDbl_Text(.Text_VsegoListovY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.VsegoListov.CoordRadius = CDbl_Text(.Text_VsegoListovRadX.Text) * MashtabRamki
                ParamPoiskText.Naimenovanie.Check = .Check_Naimenovanie.Checked : ParamPoiskText.Naimenovanie.CoordX = MaxX - CDbl_Text(.Text_NaimenovanieX.Text) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordY = MinY + (CDbl_Text(.Text_NaimenovanieY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordRadius = CDbl_Text(.Text_NaimenovanieRadX.Text) * MashtabRamki
                ParamPoiskText.NomerStranici.Check = .Check_NomerStranici.Checked : ParamPoiskText.NomerStranici.CoordX = MaxX - CDbl_Text(.Text_NomerStraniciX.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordY = MaxY - CDbl_Text(.Text_NomerStraniciY.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordRadius = CDbl_Text(.Text_NomerStraniciRadX.Text) * MashtabRamki
            End With
        End If
        'Форма 24
        If Stamp = "Таблица" Then
            ' Reads the FOknoNastrShtampF6 window, using the same bottom-edge and top-edge rules
            ' as the branches above.
            With FOknoNastrShtampF6
                ParamPoiskText.Shifr.Check = .Check_Shifr.Checked : ParamPoiskText.Shifr.CoordX = MaxX - CDbl_Text(.Text_ShifrX.Text) * MashtabRamki : ParamPoiskText.Shifr.CoordY = MinY + (CDbl_Text(.Text_ShifrY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Shifr.CoordRadius = CDbl_Text(.Text_ShifrRadX.Text) * MashtabRamki
                ParamPoiskText.NomerLista.Check = .Check_NomerLista.Checked : ParamPoiskText.NomerLista.CoordX = MaxX - CDbl_Text(.Text_NomerListaX.Text) * MashtabRamki : ParamPoiskText.NomerLista.CoordY = MinY + (CDbl_Text(.Text_NomerListaY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.NomerLista.CoordRadius = CDbl_Text(.Text_NomerListaRadX.Text) * MashtabRamki
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListov.Checked : ParamPoiskText.VsegoListov.CoordX = MaxX - CDbl_Text(.Text_VsegoListovX.Text) * MashtabRamki : ParamPoiskText.VsegoListov.CoordY = MinY + (CDbl_Text(.Text_VsegoListovY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.VsegoListov.CoordRadius = CDbl_Text(.Text_VsegoListovRadX.Text) * MashtabRamki
                ParamPoiskText.Naimenovanie.Check = .Check_Naimenovanie.Checked : ParamPoiskText.Naimenovanie.CoordX = MaxX - CDbl_Text(.Text_NaimenovanieX.Text) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordY = MinY + (CDbl_Text(.Text_NaimenovanieY.Text) + VhodnoeSmeshenieY) * MashtabRamki : ParamPoiskText.Naimenovanie.CoordRadius = CDbl_Text(.Text_NaimenovanieRadX.Text) * MashtabRamki
                ParamPoiskText.NomerStranici.Check = .Check_NomerStranici.Checked : ParamPoiskText.NomerStranici.CoordX = MaxX - CDbl_Text(.Text_NomerStraniciX.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordY = MaxY - CDbl_Text(.Text_NomerStraniciY.Text) * MashtabRamki : ParamPoiskText.NomerStranici.CoordRadius = CDbl_Text(.Text_NomerStraniciRadX.Text) * MashtabRamki
            End With
        End If
        ' Runs after the frame coordinates are set and overwrites each Check flag with the table
        ' window's checkbox for the same stamp. Those checkboxes therefore decide which fields are
        ' searched.
        SubPoluchitKoordinatiShtampTablica(Stamp)
    End Sub

    ''' <summary>
    ''' Fills the Tabl coordinates of the five ParamPoiskText fields from the
    ''' FOknoNastrShtampTablica window. It takes the column of controls whose suffix matches the
    ''' stamp: Form3, Form5 or Form6. Unlike the frame coordinates, these values are stored as
    ''' entered, with no frame bounds, scale or Y shift applied.
    ''' </summary>
    Public Sub SubPoluchitKoordinatiShtampTablica(ByVal Stamp As String)
        On Error Resume Next
        Dim VhodnoeSmeshenieY As Double
        Dim ShifrXDefoltForm3 As Double
        Dim ShifrYDefoltForm3 As Double
        Dim NomerListaXDefoltForm3 As Double
        Dim NomerListaYDefoltForm3 As Double
        Dim VsegoListovXDefoltForm3 As Double
        Dim VsegoListovYDefoltForm3 As Double
        Dim NaimenovanieXDefoltForm3 As Double
        Dim NaimenovanieYDefoltForm3 As Double
        Dim NomerStraniciXDefoltForm3 As Double
        Dim NomerStraniciYDefoltForm3 As Double

        ' All controls below are read from this one window. A missing control or an entry that
        ' fails to convert skips only its own assignment.
        With FOknoNastrShtampTablica
            'Очищаем словари
            If Stamp = "График" Then
                ' Same clearing as for the frame coordinates, applied to the Tabl fields. The
                ' radius has no table counterpart, so it is left as is.
                ParamPoiskText.Shifr.Check = False : ParamPoiskText.Shifr.CoordXTabl = 0 : ParamPoiskText.Shifr.CoordYTabl = 0
                ParamPoiskText.NomerLista.Check = False : ParamPoiskText.NomerLista.CoordXTabl = 0 : ParamPoiskText.NomerLista.CoordYTabl = 0
                ParamPoiskText.VsegoListov.Check = False : ParamPoiskText.VsegoListov.CoordXTabl = 0 : ParamPoiskText.VsegoListov.CoordYTabl = 0
                ParamPoiskText.Naimenovanie.Check = False : ParamPoiskText.Naimenovanie.CoordXTabl = 0 : ParamPoiskText.Naimenovanie.CoordYTabl = 0
                ParamPoiskText.NomerStranici.Check = False : ParamPoiskText.NomerStranici.CoordXTabl = 0 : ParamPoiskText.NomerStranici.CoordYTabl = 0
            End If
            'Форма 3
            If Stamp = "Форма №3" Then
                ' Each value is whatever CDbl_Text returns for the text, with no scaling or
                ' offset. The Form6 column serves the "Таблица" stamp below.
                ParamPoiskText.Shifr.Check = .Check_ShifrForm3.Checked : ParamPoiskText.Shifr.CoordXTabl = CDbl_Text(.Text_ShifrXForm3.Text) : ParamPoiskText.Shifr.CoordYTabl = CDbl_Text(.Text_ShifrYForm3.Text)
                ParamPoiskText.NomerLista.Check = .Check_NomerListaForm3.Checked : ParamPoiskText.NomerLista.CoordXTabl = CDbl_Text(.Text_NomerListaXForm3.Text) : ParamPoiskText.NomerLista.CoordYTabl = CDbl_Text(.Text_NomerListaYForm3.Text)
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListovForm3.Checked : ParamPoiskText.VsegoListov.CoordXTabl = CDbl_Text(.Text_VsegoListovXForm3.Text) : ParamPoiskText.VsegoListov.CoordYTabl = CDbl_Text(.Text_VsegoListovYForm3.Text)
                ParamPoiskText.Naimenovanie.Check = .Check_NaimenovanieForm3.Checked : ParamPoiskText.Naimenovanie.CoordXTabl = CDbl_Text(.Text_NaimenovanieXForm3.Text) : ParamPoiskText.Naimenovanie.CoordYTabl = CDbl_Text(.Text_NaimenovanieYForm3.Text)
                ParamPoiskText.NomerStranici.Check = .Check_NomerStraniciForm3.Checked : ParamPoiskText.NomerStranici.CoordXTabl = CDbl_Text(.Text_NomerStraniciXForm3.Text) : ParamPoiskText.NomerStranici.CoordYTabl = CDbl_Text(.Text_NomerStraniciYForm3.Text)
            End If
            'Форма 5
            If Stamp = "Форма №5" Then
                ParamPoiskText.Shifr.Check = .Check_ShifrForm5.Checked : ParamPoiskText.Shifr.CoordXTabl = CDbl_Text(.Text_ShifrXForm5.Text) : ParamPoiskText.Shifr.CoordYTabl = CDbl_Text(.Text_ShifrYForm5.Text)
                ParamPoiskText.NomerLista.Check = .Check_NomerListaForm5.Checked : ParamPoiskText.NomerLista.CoordXTabl = CDbl_Text(.Text_NomerListaXForm5.Text) : ParamPoiskText.NomerLista.CoordYTabl = CDbl_Text(.Text_NomerListaYForm5.Text)
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListovForm5.Checked : ParamPoiskText.VsegoListov.CoordXTabl = CDbl_Text(.Text_VsegoListovXForm5.Text) : ParamPoiskText.VsegoListov.CoordYTabl = CDbl_Text(.Text_VsegoListovYForm5.Text)
                ParamPoiskText.Naimenovanie.Check = .Check_NaimenovanieForm5.Checked : ParamPoiskText.Naimenovanie.CoordXTabl = CDbl_Text(.Text_NaimenovanieXForm5.Text) : ParamPoiskText.Naimenovanie.CoordYTabl = CDbl_Text(.Text_NaimenovanieYForm5.Text)
                ParamPoiskText.NomerStranici.Check = .Check_NomerStraniciForm5.Checked : ParamPoiskText.NomerStranici.CoordXTabl = CDbl_Text(.Text_NomerStraniciXForm5.Text) : ParamPoiskText.NomerStranici.CoordYTabl = CDbl_Text(.Text_NomerStraniciYForm5.Text)
            End If
            'Форма 24
            If Stamp = "Таблица" Then
                ParamPoiskText.Shifr.Check = .Check_ShifrForm6.Checked : ParamPoiskText.Shifr.CoordXTabl = CDbl_Text(.Text_ShifrXForm6.Text) : ParamPoiskText.Shifr.CoordYTabl = CDbl_Text(.Text_ShifrYForm6.Text)
                ParamPoiskText.NomerLista.Check = .Check_NomerListaForm6.Checked : ParamPoiskText.NomerLista.CoordXTabl = CDbl_Text(.Text_NomerListaXForm6.Text) : ParamPoiskText.NomerLista.CoordYTabl = CDbl_Text(.Text_NomerListaYForm6.Text)
                ParamPoiskText.VsegoListov.Check = .Check_VsegoListovForm6.Checked : ParamPoiskText.VsegoListov.CoordXTabl = CDbl_Text(.Text_VsegoListovXForm6.Text) : ParamPoiskText.VsegoListov.CoordYTabl = CDbl_Text(.Text_VsegoListovYForm6.Text)
                ParamPoiskText.Naimenovanie.Check = .Check_NaimenovanieForm6.Checked : ParamPoiskText.Naimenovanie.CoordXTabl = CDbl_Text(.Text_NaimenovanieXForm6.Text) : ParamPoiskText.Naimenovanie.CoordYTabl = CDbl_Text(.Text_NaimenovanieYForm6.Text)
                ParamPoiskText.NomerStranici.Check = .Check_NomerStraniciForm6.Checked : ParamPoiskText.NomerStranici.CoordXTabl = CDbl_Text(.Text_NomerStraniciXForm6.Text) : ParamPoiskText.NomerStranici.CoordYTabl = CDbl_Text(.Text_NomerStraniciYForm6.Text)
            End If
        End With
    End Sub


    'Примечание: Процедура считывает настройки атрибутов из формы в переменные программы
    Public Sub SubPoluchitBlockAtributi()
        On Error Resume Next
        ' ReDim without Preserve replaces each array, so nothing from an earlier call survives. An
        ' upper bound of 3 gives four slots (0–3), and 9 gives ten slots (0–9).
        ReDim ParamAtribut.Shifr(3)
        ReDim ParamAtribut.NomerLista(3)
        ReDim ParamAtribut.VsegoListov(3)
        ReDim ParamAtribut.Naimenovanie(3)
        ReDim ParamAtribut.NomerStranici(3)
        ReDim ParamAtribut.AtrDop(9)

        With FOknoNastrShtampBlock
            'Атрибут "Шифр"
            ParamAtribut.Shifr(0).CheckVibor = .Check_Shifr.Checked : ParamAtribut.Shifr(0).AtrName = .Text_ShifrAtribut4.Text
            ' The text boxes map in reverse: slot 0 holds Atribut4 and slot 3 holds Atribut1. Only
            ' slot 0 receives the field's checkbox as CheckVibor; the CheckVibor of the other
            ' slots is not set here.
            ParamAtribut.Shifr(1).AtrName = .Text_ShifrAtribut3.Text
            ParamAtribut.Shifr(2).AtrName = .Text_ShifrAtribut2.Text
            ParamAtribut.Shifr(3).AtrName = .Text_ShifrAtribut1.Text
            'Атрибут "Номер листа"
            ParamAtribut.NomerLista(0).CheckVibor = .Check_NomerLista.Checked : ParamAtribut.NomerLista(0).AtrName = .Text_NomerListaAtribut4.Text
            ParamAtribut.NomerLista(1).AtrName = .Text_NomerListaAtribut3.Text
            ParamAtribut.NomerLista(2).AtrName = .Text_NomerListaAtribut2.Text
            ParamAtribut.NomerLista(3).AtrName = .Text_NomerListaAtribut1.Text
            'Атрибут "Всего листов"
            ParamAtribut.VsegoListov(0).CheckVibor = .Check_VsegoListov.Checked : ParamAtribut.VsegoListov(0).AtrName = .Text_VsegoListovAtribut4.Text
            ParamAtribut.VsegoListov(1).AtrName = .Text_VsegoListovAtribut3.Text
            ParamAtribut.VsegoListov(2).AtrName = .Text_VsegoListovAtribut2.Text
            ParamAtribut.VsegoListov(3).AtrName = .Text_VsegoListovAtribut1.Text
            'Атрибут "Наименование"
            ParamAtribut.Naimenovanie(0).CheckVibor = .Check_Naimenovanie.Checked : ParamAtribut.Naimenovanie(0).AtrName = .Text_NaimenovanieAtribut4.Text
            ParamAtribut.Naimenovanie(1).AtrName = .Text_NaimenovanieAtribut3.Text
            ParamAtribut.Naimenovanie(2).AtrName = .Text_NaimenovanieAtribut2.Text
            ParamAtribut.Naimenovanie(3).AtrName = .Text_NaimenovanieAtribut1.Text
            'Атрибут "Номер стр"
            ParamAtribut.NomerStranici(0).CheckVibor = .Check_NomerStranici.Checked : ParamAtribut.NomerStranici(0).AtrName = .Text_NomerStraniciAtribut4.Text
            ParamAtribut.NomerStranici(1).AtrName = .Text_NomerStraniciAtribut3.Text
            ParamAtribut.NomerStranici(2).AtrName = .Text_NomerStraniciAtribut2.Text
            ParamAtribut.NomerStranici(3).AtrName = .Text_NomerStraniciAtribut1.Text
            'Атрибут доп
            ParamAtribut.AtrDop(0).AtrName = .Text_ImiaAtribut0.Text
            ParamAtribut.AtrDop(1).AtrName = .Text_ImiaAtribut1.Text
            ParamAtribut.AtrDop(2).AtrName = .Text_ImiaAtribut2.Text
            ParamAtribut.AtrDop(3).AtrName = .Text_ImiaAtribut3.Text
            ParamAtribut.AtrDop(4).AtrName = .Text_ImiaAtribut4.Text
            ParamAtribut.AtrDop(5).AtrName = .Text_ImiaAtribut5.Text
            ParamAtribut.AtrDop(6).AtrName = .Text_ImiaAtribut6.Text
            ParamAtribut.AtrDop(7).AtrName = .Text_ImiaAtribut7.Text
            ParamAtribut.AtrDop(8).AtrName = .Text_ImiaAtribut8.Text
            ParamAtribut.AtrDop(9).AtrName = .Text_ImiaAtribut9.Text
        End With
    End Sub

    'Значения по умолчанию окон штампа формы 6 и FUser2 (те же, что у формы 3): все поля или только пустые
    Public Sub SubShtampPoUmolchaniu(ByVal Okno As Form, ByVal TolkoPustie As Boolean)
        On Error Resume Next
        ' Starts with the explicitly chosen defaults: stamp height and tolerance plus X, Y and
        ' radius for the five main fields, 17 entries in all.
        Dim Znachenia As New Dictionary(Of String, String) From {{"StampVisota", "18"}, {"StampDopusk", "5"},
            {"ShifrX", "120"}, {"ShifrY", "10"}, {"ShifrRadX", "5"}, {"NomerListaX", "185"}, {"NomerListaY", "14"}, {"NomerListaRadX", "5"},
            {"VsegoListovX", "197"}, {"VsegoListovY", "14"}, {"VsegoListovRadX", "5"}, {"NaimenovanieX", "75"}, {"NaimenovanieY", "29"},
            {"NaimenovanieRadX", "15"}, {"NomerStraniciX", "22374"}, {"NomerStraniciY", "11"}, {"NomerStraniciRadX", "36"}}
        ' The sixteen names are the five main fields, Revizia and User1 to User10. The window must
        ' have Check_ and Text_ controls under exactly these names.
        For Each Imia In {"Shifr", "NomerLista", "VsegoListov", "Naimenovanie", "NomerStranici", "Revizia", "User1", "User2", "User3", "User4", "User5", "User6", "User7", "User8", "User9", "User10"}
            ' On a full reset the five main fields are switched on, and Revizia and all User
            ' fields are switched off.
            If Not TolkoPustie Then Pole(Okno, "Check_" & Imia).Checked = Not (Imia.StartsWith("User") Or Imia = "Revizia")
            For Each Os In {"X", "Y", "RadX"}
                ' Any name without its own default gets "100" for X, Y and RadX. The 33 entries
                ' for Revizia and User1–User10 bring the dictionary to 50.
                If Not Znachenia.ContainsKey(Imia & Os) Then Znachenia.Add(Imia & Os, "100")
            Next
        Next
        For Each Z In Znachenia
            ' Or does not short-circuit, so the text box is looked up even on a full reset.
            ' Example: with TolkoPustie True, a Text_ShifrX holding "130" is kept, while an empty
            ' Text_User1X becomes "100".
            If Not TolkoPustie Or Pole(Okno, "Text_" & Z.Key).Text = "" Then Pole(Okno, "Text_" & Z.Key).Text = Z.Value
        Next
    End Sub

    ''' <summary>
    ''' Finds a control of the window by name through reflection on a public or non-public instance
    ''' property and returns it as Object, so callers set Checked and Text by late binding. If no
    ''' property has that name, GetProperty returns Nothing and GetValue throws, which the callers'
    ''' On Error Resume Next turns into a skipped statement.
    ''' </summary>
    Private Function Pole(ByVal Okno As Form, ByVal Imia As String) As Object
        Return Okno.GetType().GetProperty(Imia, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Okno, Nothing)
    End Function

    'Поля координат окон штампа формы 6 и FUser2 принимают только цифры и один разделитель
    Public Sub SubPoliaTolkoCifri(ByVal Ctrl As Control)
        For Each Rebenok As Control In Ctrl.Controls
            ' AddHandler does not check for an existing subscription, so calling this twice on the
            ' same window makes every key pass through the filter twice.
            If TypeOf Rebenok Is TextBox Then AddHandler Rebenok.KeyPress, Sub(s, e) AutoTolkoCifraOdinZapitai(s, e)
            ' The recursion reaches text boxes inside containers at any depth, not just the direct
            ' children of Ctrl.
            SubPoliaTolkoCifri(Rebenok)
        Next
    End Sub

End Module
