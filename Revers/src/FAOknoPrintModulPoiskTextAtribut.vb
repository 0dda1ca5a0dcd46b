Option Compare Text

Module FAOknoPrintModulPoiskTextAtribut
    ''' <summary>
    ''' One entry per block attribute or dynamic block property, holding the visibility, the tag or
    ''' property name, and the value as text.
    ''' </summary>
    Private Structure TypeParamAllAttribut
        Dim Visible As String
        Dim TagString As String
        Dim TextString As String
    End Structure
    ''' <summary>
    ''' Shared by the subs below: SubGetAllAttribut fills it for one block, and both search subs
    ''' read whatever it last filled, so it must be filled for the block before any search.
    ''' </summary>
    Private ParamAllAttribut(0) As TypeParamAllAttribut

    ''' <summary>
    ''' Collects the block's attributes, then its dynamic properties, into ParamAllAttribut as one
    ''' list with the attributes first.
    ''' </summary>
    Public Sub SubGetAllAttribut(ObiektBlock As Object)
        On Error Resume Next
        ' The list is cleared so nothing from the previous block remains; a block with neither
        ' attributes nor dynamic properties leaves it Nothing.
        ParamAllAttribut = Nothing
        Dim reftt As Object = ObiektBlock.GetAttributes
        ' NomerLast is -1 when the block has no attributes, and the first loop is then skipped.
        Dim NomerLast As Integer = reftt.Count - 1
        Dim NomerL1 As Integer = 0
        If NomerLast > -1 Then
            ReDim ParamAllAttribut(NomerLast)
            For i As Integer = 0 To NomerLast
                ParamAllAttribut(i).Visible = reftt(i).GetVisibility
                ParamAllAttribut(i).TagString = reftt(i).TagString
                ParamAllAttribut(i).TextString = reftt(i).TextString
                ' After the loop NomerL1 equals the attribute count, which is the index where the
                ' dynamic properties start.
                NomerL1 = i + 1
            Next
        End If
        Dim real As Object = ObiektBlock.DynamicBlockReferenceProperties
        Dim NomerLl2 As Integer = real.Count - 1
        If NomerLl2 > -1 Then
            ' With 3 attributes at 0 to 2, NomerL1 is 3; 2 dynamic properties give NomerLl2 = 1,
            ' so the array is resized to 0..4 with the properties at 3 and 4. ReDim Preserve also
            ' works while the list is still Nothing.
            ReDim Preserve ParamAllAttribut(NomerL1 + NomerLl2)
            For i As Integer = 0 To NomerLl2
                ' A dynamic property is stored with its name as the tag and its value as the text.
                ParamAllAttribut(NomerL1 + i).Visible = real(i).VisibleState
                ParamAllAttribut(NomerL1 + i).TagString = real(i).PropertyName
                ParamAllAttribut(NomerL1 + i).TextString = real(i).Value
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies values of the visible collected entries into SpisokLWPOLYLINE(NomerLWPOLYLINE):
    ''' Shifr, NomerLista, VsegoListov, Naimenovanie and NomerStranici, each with its block handle,
    ''' block name and tag, plus ten extra attribute values.
    ''' </summary>
    Public Sub SubNaitiTekstVAttribut(NomerLWPOLYLINE As Integer, TablObjectID As String, TablImiaBlokaU As String)
        On Error Resume Next

        ' kk1 and ppl4 are late-bound Objects that hold the tag and value of the current entry.
        Dim kk1, ppl4 As Object
        ' The ten extra values are reset to empty before the scan, so an extra name with no
        ' visible match stays empty and, not being "..", is written into its Atribut field below.
        For ji As Integer = 0 To 9
            ParamAtribut.AtrDop(ji).AtrZnachenie = ""
        Next

        Dim NomerLast As Integer = ParamAllAttribut.Length - 1
        For i As Integer = 0 To NomerLast
            ' Only visible entries are matched; Visible is held as a string and converted to
            ' Boolean here.
            If ParamAllAttribut(i).Visible Then
                kk1 = ParamAllAttribut(i).TagString
                ppl4 = ParamAllAttribut(i).TextString

                ' Each field accepts up to four alternative tag names at indexes 0 to 3, and the
                ' whole group is switched on only by the CheckVibor at index 0. Option Compare
                ' Text makes the match ignore case, so with Shifr(1).AtrName set to CODE, a tag
                ' code matches. When several tags match, the later entry in the list wins.
                For ji As Integer = 0 To 3
                    If ParamAtribut.Shifr(0).CheckVibor Then
                        If kk1 = ParamAtribut.Shifr(ji).AtrName Then
                            ' Each match stores the value passed through UnformatMtext, together
                            ' with the block handle, the block name and the matched tag.
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).Shifr = UnformatMtext(ppl4)
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaShifr = TablObjectID
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaShifr = TablImiaBlokaU
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaShifr = kk1
                        End If
                    End If
                    If ParamAtribut.NomerLista(0).CheckVibor Then
                        If kk1 = ParamAtribut.NomerLista(ji).AtrName Then
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerLista = UnformatMtext(ppl4)
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerLista = TablObjectID
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerLista = TablImiaBlokaU
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerLista = kk1
                        End If
                    End If
                    If ParamAtribut.VsegoListov(0).CheckVibor Then
                        If kk1 = ParamAtribut.VsegoListov(ji).AtrName Then
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).VsegoListov = UnformatMtext(ppl4)
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaVsegoListov = TablObjectID
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaVsegoListov = TablImiaBlokaU
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaVsegoListov = kk1
                        End If
                    End If
                    If ParamAtribut.Naimenovanie(0).CheckVibor Then
                        If kk1 = ParamAtribut.Naimenovanie(ji).AtrName Then
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).Naimenovanie = UnformatMtext(ppl4)
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNaimenovanie = TablObjectID
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNaimenovanie = TablImiaBlokaU
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNaimenovanie = kk1
                        End If
                    End If
                    If ParamAtribut.NomerStranici(0).CheckVibor Then
                        If kk1 = ParamAtribut.NomerStranici(ji).AtrName Then
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerStranici = UnformatMtext(ppl4)
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerStranici = TablObjectID
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerStranici = TablImiaBlokaU
                            SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerStranici = kk1
                        End If
                    End If
                Next
                ' Extra names are matched in all ten slots without a CheckVibor test; the raw
                ' value is kept here and passed through UnformatMtext only when copied out.
                For ji As Integer = 0 To 9
                    If ParamAtribut.AtrDop(ji).AtrName = kk1 Then
                        ParamAtribut.AtrDop(ji).AtrZnachenie = ppl4
                    End If
                Next
            End If
        Next

        ' A value of ".." is skipped and leaves its Atribut field as it was, while any other
        ' value, an empty one included, overwrites it.
        If ParamAtribut.AtrDop(0).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut1 = UnformatMtext(ParamAtribut.AtrDop(0).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(1).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut2 = UnformatMtext(ParamAtribut.AtrDop(1).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(2).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut3 = UnformatMtext(ParamAtribut.AtrDop(2).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(3).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut4 = UnformatMtext(ParamAtribut.AtrDop(3).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(4).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut5 = UnformatMtext(ParamAtribut.AtrDop(4).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(5).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut6 = UnformatMtext(ParamAtribut.AtrDop(5).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(6).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut7 = UnformatMtext(ParamAtribut.AtrDop(6).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(7).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut8 = UnformatMtext(ParamAtribut.AtrDop(7).AtrZnachenie)
        End If

        If ParamAtribut.AtrDop(8).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut9 = UnformatMtext(ParamAtribut.AtrDop(8).AtrZnachenie)
        End If

        ' Each slot n maps to Atribut n+1, so slot 9 goes to Atribut10.
        If ParamAtribut.AtrDop(9).AtrZnachenie <> ".." Then
            SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut10 = UnformatMtext(ParamAtribut.AtrDop(9).AtrZnachenie)
        End If

    End Sub

    ''' <summary>
    ''' Works like SubNaitiTekstVAttribut but fills only the field group named by PoiskParam,
    ''' including the Ревизия label that only this sub handles, and returns the matched text in
    ''' StringText.
    ''' </summary>
    Public Sub SubNaitiTekstVAttributVShtampeOtdelnimBlokom(NomerLWPOLYLINE As Integer, TablObjectID As String, TablImiaBlokaU As String, PoiskParam As String, ByRef StringText As String)
        On Error Resume Next
        Dim kk1 As String = ""
        Dim ppl4 As String = ""
        Dim NomerLast As Integer = ParamAllAttribut.Length - 1
        For i As Integer = 0 To NomerLast
            If ParamAllAttribut(i).Visible Then
                kk1 = ParamAllAttribut(i).TagString
                ppl4 = ParamAllAttribut(i).TextString
                For ji As Integer = 0 To 3
                    ' Option Compare Text makes the PoiskParam comparisons ignore case; a label
                    ' that matches none of the six touches no field group.
                    If PoiskParam = "Шифр" Then
                        If ParamAtribut.Shifr(0).CheckVibor Then
                            If kk1 = ParamAtribut.Shifr(ji).AtrName Then
                                ' StringText and the record both get the value passed through
                                ' UnformatMtext, and the record also keeps the block handle, block
                                ' name and tag.
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).Shifr = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaShifr = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaShifr = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaShifr = kk1
                            End If
                        End If
                    End If
                    If PoiskParam = "Номер листа" Then
                        If ParamAtribut.NomerLista(0).CheckVibor Then
                            If kk1 = ParamAtribut.NomerLista(ji).AtrName Then
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerLista = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerLista = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerLista = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerLista = kk1
                            End If
                        End If
                    End If
                    If PoiskParam = "Всего листов" Then
                        If ParamAtribut.VsegoListov(0).CheckVibor Then
                            If kk1 = ParamAtribut.VsegoListov(ji).AtrName Then
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).VsegoListov = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaVsegoListov = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaVsegoListov = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaVsegoListov = kk1
                            End If
                        End If
                    End If
                    If PoiskParam = "Наименование" Then
                        If ParamAtribut.Naimenovanie(0).CheckVibor Then
                            If kk1 = ParamAtribut.Naimenovanie(ji).AtrName Then
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).Naimenovanie = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNaimenovanie = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNaimenovanie = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNaimenovanie = kk1
                            End If
                        End If
                    End If
                    If PoiskParam = "Номер страницы" Then
                        If ParamAtribut.NomerStranici(0).CheckVibor Then
                            If kk1 = ParamAtribut.NomerStranici(ji).AtrName Then
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NomerStranici = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaNomerStranici = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaNomerStranici = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaNomerStranici = kk1
                            End If
                        End If
                    End If
                    If PoiskParam = "Ревизия" Then
                        If ParamAtribut.Revizia(0).CheckVibor Then
                            If kk1 = ParamAtribut.Revizia(ji).AtrName Then
                                StringText = UnformatMtext(ppl4)
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).Revizia = StringText
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).IDblokaRevizia = TablObjectID
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameBlokaRevizia = TablImiaBlokaU
                                SpisokLWPOLYLINE(NomerLWPOLYLINE).NameAtributaRevizia = kk1
                            End If
                        End If
                    End If
                Next
            End If

            ' Extra names are checked outside the visibility test, so hidden attributes and
            ' dynamic properties can fill them; kk1 and ppl4 are read again because the visible
            ' branch may have been skipped.
            kk1 = ParamAllAttribut(i).TagString
            ppl4 = ParamAllAttribut(i).TextString
            ' Unlike SubNaitiTekstVAttribut, nothing is cleared first and ".." is not filtered; a
            ' match writes at once to Atribut ji+1, so ji 0 goes to Atribut1 and ji 9 to
            ' Atribut10.
            For ji As Integer = 0 To 9
                If ParamAtribut.AtrDop(ji).AtrName = kk1 Then
                    ' StringText is overwritten here too, so after the loop it holds the last
                    ' match in list order, from either the chosen group or an extra slot.
                    StringText = UnformatMtext(ppl4)
                    If ji = 0 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut1 = StringText
                    End If
                    If ji = 1 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut2 = StringText
                    End If
                    If ji = 2 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut3 = StringText
                    End If
                    If ji = 3 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut4 = StringText
                    End If
                    If ji = 4 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut5 = StringText
                    End If
                    If ji = 5 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut6 = StringText
                    End If
                    If ji = 6 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut7 = StringText
                    End If
                    If ji = 7 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut8 = StringText
                    End If
                    If ji = 8 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut9 = StringText
                    End If
                    If ji = 9 Then
                        SpisokLWPOLYLINE(NomerLWPOLYLINE).Atribut10 = StringText
                    End If
                End If
            Next
        Next
    End Sub

End Module
