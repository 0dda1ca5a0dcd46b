''' <summary>
''' Fills the text fields of one entry of SpisokLWPOLYLINE, picked by ItemLW, by searching the
''' drawing inside a window whose centre and half-sizes come from the matching member of
''' ParamPoiskText. GetTekstAll runs six getters for the fixed fields and then ten for Atribut1 to
''' Atribut10, in a set order. The getters share no state besides that entry, ParamPoiskText and
''' checkboxes on several settings forms, so no getter depends on another's result. Each fixed-field
''' getter acts only on an empty field and walks a chain of up to four sources, stopping at the
''' first non-empty text. The user getters use only the document search and store only a non-empty
''' result.
''' </summary>
Module FAOknoPrintModulPoiskObrabotkaGetTeksti

    Public Sub GetTekstAll(ByVal ItemLW As Integer, ByVal ShtampID As String)
        ' With On Error Resume Next, an error raised by one getter call moves on to the next call,
        ' so a failure on one field still lets the remaining fields be searched.
        On Error Resume Next

        ' The six fixed fields come first, then the ten user attributes; the order only sets which
        ' searches run first, since each getter reads and writes its own fields.
        GetTekstNomerLista(ItemLW, ShtampID)
        GetTekstVsegoListov(ItemLW, ShtampID)
        GetTekstNaimenovanie(ItemLW, ShtampID)
        GetTekstShifr(ItemLW, ShtampID)
        GetTekstNomerStranici(ItemLW, ShtampID)
        GetTekstRevizia(ItemLW, ShtampID)
        GetTextUser1(ItemLW, ShtampID)
        GetTextUser2(ItemLW, ShtampID)
        GetTextUser3(ItemLW, ShtampID)
        GetTextUser4(ItemLW, ShtampID)
        GetTextUser5(ItemLW, ShtampID)
        GetTextUser6(ItemLW, ShtampID)
        GetTextUser7(ItemLW, ShtampID)
        GetTextUser8(ItemLW, ShtampID)
        GetTextUser9(ItemLW, ShtampID)
        GetTextUser10(ItemLW, ShtampID)
    End Sub

    ''' <summary>
    ''' Fills NomerLista for entry ItemLW, and its text ID, style and height when the text comes
    ''' from the document search. The search window is CoordX/CoordY with the CoordRadX/CoordRadY
    ''' pair from ParamPoiskText.NomerLista; the first table search also gets CoordXTabl/CoordYTabl
    ''' and ShtampID.
    ''' </summary>
    Public Sub GetTekstNomerLista(ByVal ItemLW As Integer, ByVal ShtampID As String)
        ' If a search call raises, Resume Next leaves Tekst as it was, usually empty, so control
        ' falls through to the next source instead of leaving the method.
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.NomerLista.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.NomerLista.TablCheck
        Dim CoordX As Double = ParamPoiskText.NomerLista.CoordX
        Dim CoordY As Double = ParamPoiskText.NomerLista.CoordY
        Dim CoordRadX As Double = ParamPoiskText.NomerLista.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.NomerLista.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.NomerLista.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.NomerLista.CoordYTabl
        ' Tekst carries the result from step to step: each later source runs only while it is
        ' still empty, so the first source that returns text wins.
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' A field that already holds text is left as it is, so running GetTekstAll again keeps
        ' values found earlier or set elsewhere.
        If SpisokLWPOLYLINE(ItemLW).NomerLista = "" Then
            If TextCheck = True Then
                ' The code reads Tekst, TextID, Stil and Visota after this call as the found text,
                ' its ID, its style and its height.
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                ' All four results are stored even when the search finds nothing, so an empty
                ' result leaves NomerLista empty and lets the steps below try.
                SpisokLWPOLYLINE(ItemLW).NomerLista = Tekst
                SpisokLWPOLYLINE(ItemLW).IDtextaNomerLista = TextID
                SpisokLWPOLYLINE(ItemLW).StilNomerLista = Stil
                SpisokLWPOLYLINE(ItemLW).VisotaNomerLista = Visota
            End If
            If Tekst = "" Then
                ' Either of the two separate-block checkboxes turns this step on; with both off it
                ' is skipped and the table steps decide.
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    ' The fixed label passed as BlockRef differs per getter; it is the only value
                    ' here that tells the block search which field is being looked for.
                    Dim BlockRef As String = "Номер листа"
                    ' This step is also given ItemLW; a non-empty Tekst coming back from it stops
                    ' both table steps. Example: the document step finds nothing, this call
                    ' returns "3", so the two table branches below are skipped.
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            If Tekst = "" Then
                ' This step needs both the per-field TablCheck flag and the form-wide table
                ' checkbox to be set.
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        ' Unlike the document step, this search also gets the
                        ' CoordXTabl/CoordYTabl pair and ShtampID, and only its text is stored;
                        ' the ID, style and height fields keep what the document step wrote.
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).NomerLista = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                ' Last fallback, gated only by a form checkbox and not by a per-field flag, and
                ' given only the search window.
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    ' Stored even when empty, so a field that nothing matched ends up empty and
                    ' will be searched again on the next run.
                    SpisokLWPOLYLINE(ItemLW).NomerLista = Tekst
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same four-step chain as GetTekstNomerLista, applied to VsegoListov and its ID, style and
    ''' height, with the window and flags from ParamPoiskText.VsegoListov.
    ''' </summary>
    Public Sub GetTekstVsegoListov(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.VsegoListov.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.VsegoListov.TablCheck
        Dim CoordX As Double = ParamPoiskText.VsegoListov.CoordX
        Dim CoordY As Double = ParamPoiskText.VsegoListov.CoordY
        Dim CoordRadX As Double = ParamPoiskText.VsegoListov.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.VsegoListov.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.VsegoListov.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.VsegoListov.CoordYTabl
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' Only an empty VsegoListov is searched, so an already known value is never replaced here.
        If SpisokLWPOLYLINE(ItemLW).VsegoListov = "" Then
            If TextCheck = True Then
                ' Search window for this field: centre CoordX/CoordY, half-sizes
                ' CoordRadX/CoordRadY.
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                SpisokLWPOLYLINE(ItemLW).VsegoListov = Tekst
                SpisokLWPOLYLINE(ItemLW).IDtextaVsegoListov = TextID
                SpisokLWPOLYLINE(ItemLW).StilVsegoListov = Stil
                SpisokLWPOLYLINE(ItemLW).VisotaVsegoListov = Visota
            End If
            If Tekst = "" Then
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    ' Only the label differs from the other getters' block steps.
                    Dim BlockRef As String = "Всего листов"
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            ' Reached only when the document and block steps both gave empty text; with TablCheck
            ' false for this field and Check_NomeraSozdaniTablicei off, VsegoListov stays empty.
            If Tekst = "" Then
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).VsegoListov = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    ' This fallback ignores ShtampID and the CoordXTabl/CoordYTabl pair.
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    SpisokLWPOLYLINE(ItemLW).VsegoListov = Tekst
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills Naimenovanie for entry ItemLW through the same chain: document search, separate block,
    ''' table search with ShtampID, then the plain table search, with settings from
    ''' ParamPoiskText.Naimenovanie.
    ''' </summary>
    Public Sub GetTekstNaimenovanie(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.Naimenovanie.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.Naimenovanie.TablCheck
        Dim CoordX As Double = ParamPoiskText.Naimenovanie.CoordX
        Dim CoordY As Double = ParamPoiskText.Naimenovanie.CoordY
        Dim CoordRadX As Double = ParamPoiskText.Naimenovanie.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.Naimenovanie.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.Naimenovanie.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.Naimenovanie.CoordYTabl
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' The chain runs only when Naimenovanie is empty on entry.
        If SpisokLWPOLYLINE(ItemLW).Naimenovanie = "" Then
            If TextCheck = True Then
                ' Only this document step yields an ID, style and height; the later sources give
                ' text alone.
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                SpisokLWPOLYLINE(ItemLW).Naimenovanie = Tekst
                SpisokLWPOLYLINE(ItemLW).IDtextaNaimenovanie = TextID
                SpisokLWPOLYLINE(ItemLW).StilNaimenovanie = Stil
                SpisokLWPOLYLINE(ItemLW).VisotaNaimenovanie = Visota
            End If
            If Tekst = "" Then
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    Dim BlockRef As String = "Наименование"
                    ' A non-empty Tekst from the block search ends the chain for this field.
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            If Tekst = "" Then
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        ' Runs only when the earlier steps left Tekst empty and both table
                        ' switches are on.
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).Naimenovanie = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    ' Overwrites Naimenovanie with whatever this search returns, empty included.
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    SpisokLWPOLYLINE(ItemLW).Naimenovanie = Tekst
                End If
            End If
            SpisokLWPOLYLINE(ItemLW).Naimenovanie = SpisokLWPOLYLINE(ItemLW).Naimenovanie

        End If
    End Sub

    ''' <summary>
    ''' Fills Shifr and its ID, style and height for entry ItemLW, trying the document, a separate
    ''' block and then two table searches, with settings from ParamPoiskText.Shifr.
    ''' </summary>
    Public Sub GetTekstShifr(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.Shifr.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.Shifr.TablCheck
        Dim CoordX As Double = ParamPoiskText.Shifr.CoordX
        Dim CoordY As Double = ParamPoiskText.Shifr.CoordY
        Dim CoordRadX As Double = ParamPoiskText.Shifr.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.Shifr.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.Shifr.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.Shifr.CoordYTabl
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' The guard keeps an existing Shifr, so only entries still missing a value are searched.
        If SpisokLWPOLYLINE(ItemLW).Shifr = "" Then
            If TextCheck = True Then
                ' If this search raises, Resume Next moves to the next line and the empty locals
                ' are stored, leaving Shifr empty for the fallbacks.
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                SpisokLWPOLYLINE(ItemLW).Shifr = Tekst
                SpisokLWPOLYLINE(ItemLW).IDtextaShifr = TextID
                SpisokLWPOLYLINE(ItemLW).StilShifr = Stil
                SpisokLWPOLYLINE(ItemLW).VisotaShifr = Visota
            End If
            If Tekst = "" Then
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    Dim BlockRef As String = "Шифр"
                    ' Besides the window, this search gets ItemLW and the label, and returns its
                    ' text through Tekst.
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            If Tekst = "" Then
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        ' ShtampID is passed only to this table search, not to the fallback below.
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).Shifr = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    ' The final fallback runs only when every earlier source came back empty.
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    SpisokLWPOLYLINE(ItemLW).Shifr = Tekst
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills NomerStranici and its ID, style and height for entry ItemLW by the same ordered
    ''' fallbacks, using ParamPoiskText.NomerStranici.
    ''' </summary>
    Public Sub GetTekstNomerStranici(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.NomerStranici.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.NomerStranici.TablCheck
        Dim CoordX As Double = ParamPoiskText.NomerStranici.CoordX
        Dim CoordY As Double = ParamPoiskText.NomerStranici.CoordY
        Dim CoordRadX As Double = ParamPoiskText.NomerStranici.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.NomerStranici.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.NomerStranici.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.NomerStranici.CoordYTabl
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' A NomerStranici that already holds text skips every search.
        If SpisokLWPOLYLINE(ItemLW).NomerStranici = "" Then
            If TextCheck = True Then
                ' The text, ID, style and height all come from this single call.
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                SpisokLWPOLYLINE(ItemLW).NomerStranici = Tekst
                SpisokLWPOLYLINE(ItemLW).IDtextaNomerStranici = TextID
                SpisokLWPOLYLINE(ItemLW).StilNomerStranici = Stil
                SpisokLWPOLYLINE(ItemLW).VisotaNomerStranici = Visota
            End If
            If Tekst = "" Then
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    Dim BlockRef As String = "Номер страницы"
                    ' Each getter passes its own fixed label as BlockRef.
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            If Tekst = "" Then
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        ' The CoordXTabl/CoordYTabl pair is used only here, together with the
                        ' search window.
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).NomerStranici = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    ' Nothing after this line changes NomerStranici, so its result is final for
                    ' this run.
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    SpisokLWPOLYLINE(ItemLW).NomerStranici = Tekst
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain for Revizia using ParamPoiskText.Revizia, but only the text itself is written
    ''' into the entry by this method.
    ''' </summary>
    Public Sub GetTekstRevizia(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.Revizia.TextCheck
        Dim TableCheck As Boolean = ParamPoiskText.Revizia.TablCheck
        Dim CoordX As Double = ParamPoiskText.Revizia.CoordX
        Dim CoordY As Double = ParamPoiskText.Revizia.CoordY
        Dim CoordRadX As Double = ParamPoiskText.Revizia.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.Revizia.CoordRadY
        Dim CoordTablX As Double = ParamPoiskText.Revizia.CoordXTabl
        Dim CoordTablY As Double = ParamPoiskText.Revizia.CoordYTabl
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""

        ' Revizia is searched only while it is empty.
        If SpisokLWPOLYLINE(ItemLW).Revizia = "" Then
            If TextCheck = True Then
                SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
                ' TextID, Stil and Visota are filled by the search but this method writes none of
                ' them into the entry.
                SpisokLWPOLYLINE(ItemLW).Revizia = Tekst
            End If

            If Tekst = "" Then
                If FOknoNastrShtampBlock.Check_ShtampOtdelnimBlokom.Checked = True Or FOknoNastrShtampSPDS.Check_SPDSShtampOtdelnimBlokom.Checked = True Then
                    Dim BlockRef As String = "Ревизия"
                    ' The label is the only difference from the other block steps.
                    SubNaitiTekstVShtampeOtdelnimBlokom(ItemLW, CoordX, CoordY, CoordRadX, CoordRadY, BlockRef, Tekst)
                End If
            End If
            If Tekst = "" Then
                If TableCheck = True Then
                    If FOknoNastrShtamp.Check_ShtampSozdanTablica.Checked = True Then
                        ' As in the other getters, this step needs TablCheck and the form's table
                        ' checkbox.
                        Tekst = FunctionPoiskTekstovShtampTablicei(CoordX, CoordY, CoordRadX, CoordRadY, CoordTablX, CoordTablY, ShtampID)
                        SpisokLWPOLYLINE(ItemLW).Revizia = Tekst
                    End If
                End If
            End If
            If Tekst = "" Then
                If FOknoNastrShtampTablica.Check_NomeraSozdaniTablicei.Checked = True Then
                    ' The plain table search is the last source tried for Revizia.
                    Tekst = FunctionNaitiTekstVShtampeTablicei(CoordX, CoordY, CoordRadX, CoordRadY)
                    SpisokLWPOLYLINE(ItemLW).Revizia = Tekst
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches only the document, in the window from ParamPoiskText.User1, and copies a non-empty
    ''' result into Atribut1. There is no empty-field guard: found text replaces any earlier
    ''' Atribut1, while an empty search leaves it as it was.
    ''' </summary>
    Public Sub GetTextUser1(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User1.TextCheck
        Dim CoordX As Double = ParamPoiskText.User1.CoordX
        Dim CoordY As Double = ParamPoiskText.User1.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User1.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User1.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        ' With TextCheck false no search is made and Atribut1 keeps its value.
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' The non-empty test keeps an existing Atribut1 when nothing is found in the window.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut1 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as GetTextUser1 for Atribut2, with the window and flag from ParamPoiskText.User2.
    ''' </summary>
    Public Sub GetTextUser2(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User2.TextCheck
        Dim CoordX As Double = ParamPoiskText.User2.CoordX
        Dim CoordY As Double = ParamPoiskText.User2.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User2.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User2.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' An empty result leaves Atribut2 unchanged; a found text replaces it even if Atribut2
            ' was already set.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut2 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut3, using ParamPoiskText.User3.
    ''' </summary>
    Public Sub GetTextUser3(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User3.TextCheck
        Dim CoordX As Double = ParamPoiskText.User3.CoordX
        Dim CoordY As Double = ParamPoiskText.User3.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User3.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User3.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            ' The ID, style and height returned here go into locals only; the user getters keep
            ' just the text.
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut3 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut4, using ParamPoiskText.User4.
    ''' </summary>
    Public Sub GetTextUser4(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User4.TextCheck
        Dim CoordX As Double = ParamPoiskText.User4.CoordX
        Dim CoordY As Double = ParamPoiskText.User4.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User4.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User4.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' Atribut4 changes only when text is found.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut4 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut5, using ParamPoiskText.User5.
    ''' </summary>
    Public Sub GetTextUser5(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User5.TextCheck
        Dim CoordX As Double = ParamPoiskText.User5.CoordX
        Dim CoordY As Double = ParamPoiskText.User5.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User5.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User5.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        ' TextCheck is the only switch for user attributes; the block and table sources are never
        ' tried.
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut5 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut6, using ParamPoiskText.User6.
    ''' </summary>
    Public Sub GetTextUser6(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User6.TextCheck
        Dim CoordX As Double = ParamPoiskText.User6.CoordX
        Dim CoordY As Double = ParamPoiskText.User6.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User6.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User6.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' Only a non-empty text is written into Atribut6.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut6 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut7, using ParamPoiskText.User7.
    ''' </summary>
    Public Sub GetTextUser7(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User7.TextCheck
        Dim CoordX As Double = ParamPoiskText.User7.CoordX
        Dim CoordY As Double = ParamPoiskText.User7.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User7.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User7.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            ' An error in this call leaves Tekst empty, so Atribut7 is not touched.
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut7 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut8, using ParamPoiskText.User8.
    ''' </summary>
    Public Sub GetTextUser8(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User8.TextCheck
        Dim CoordX As Double = ParamPoiskText.User8.CoordX
        Dim CoordY As Double = ParamPoiskText.User8.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User8.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User8.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' Atribut8 keeps its old value when the window holds no text.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut8 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut9, using ParamPoiskText.User9.
    ''' </summary>
    Public Sub GetTextUser9(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User9.TextCheck
        Dim CoordX As Double = ParamPoiskText.User9.CoordX
        Dim CoordY As Double = ParamPoiskText.User9.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User9.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User9.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' Found text replaces Atribut9 whatever it held before.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut9 = Tekst
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same search for Atribut10, using ParamPoiskText.User10; GetTekstAll calls it last.
    ''' </summary>
    Public Sub GetTextUser10(ByVal ItemLW As Integer, ByVal ShtampID As String)
        On Error Resume Next
        Dim TextCheck As Boolean = ParamPoiskText.User10.TextCheck
        Dim CoordX As Double = ParamPoiskText.User10.CoordX
        Dim CoordY As Double = ParamPoiskText.User10.CoordY
        Dim CoordRadX As Double = ParamPoiskText.User10.CoordRadX
        Dim CoordRadY As Double = ParamPoiskText.User10.CoordRadY
        Dim Tekst As String = ""
        Dim TextID As String = ""
        Dim Stil As String = ""
        Dim Visota As String = ""
        If TextCheck = True Then
            SubNaitiTekstVDocumente(CoordX, CoordY, CoordRadX, CoordRadY, Tekst, TextID, Stil, Visota)
            ' As in the other user getters, an empty search result leaves Atribut10 as it was.
            If Tekst <> "" Then
                SpisokLWPOLYLINE(ItemLW).Atribut10 = Tekst
            End If
        End If
    End Sub

End Module
