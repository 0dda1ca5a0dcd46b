' Stand-in for the CAD host's drawing files: reads and writes ASCII DXF, the subset the stand-in's objects
' need. Read: HEADER variables, TABLES (VPORT *Active, LAYER, STYLE, BLOCK_RECORD), BLOCKS (definitions
' with ATTDEF, and paper-space layout blocks), ENTITIES (LWPOLYLINE, POLYLINE, LINE, TEXT, MTEXT, INSERT
' with ATTRIB, VIEWPORT, ACAD_TABLE; model and paper space by owner, group 67 and layout name 410), OBJECTS
' (LAYOUT: name, tab order, plot settings). Other entities are skipped. Files of AC1021 and later (or
' with a UTF-8 mark) are UTF-8, older ones in their $DWGCODEPAGE; \U+XXXX escapes are decoded.
' Written: AC1021 (R2007) in UTF-8, with the tables, blocks, entities and layouts above, handles and owners
' as the format has them, the header variables read from the file kept.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Friend Module CadDxf
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly ImenaObektov As New Dictionary(Of String, String) From {
        {"LWPOLYLINE", "AcDbPolyline"}, {"POLYLINE", "AcDb2dPolyline"}, {"LINE", "AcDbLine"}, {"TEXT", "AcDbText"},
        {"MTEXT", "AcDbMText"}, {"INSERT", "AcDbBlockReference"}, {"ATTRIB", "AcDbAttribute"},
        {"ATTDEF", "AcDbAttributeDefinition"}, {"VIEWPORT", "AcDbViewport"}, {"ACAD_TABLE", "AcDbTable"}}
    ' Header variables the writer sets from the drawing itself.
    Private ReadOnly SvoiPeremennye As String() = {"$ACADVER", "$DWGCODEPAGE", "$HANDSEED", "$CLAYER", "$TEXTSTYLE", "$TILEMODE"}

    ' One record: "0 TYPE" and the pairs up to the next 0.
    Friend Class DxfZapis
        Public Tip As String = ""
        Public Pary As New List(Of KeyValuePair(Of Integer, String))

        Function Zn(Kod As Integer, Optional Umolch As String = "") As String
            For Each p In Pary
                If p.Key = Kod Then Return p.Value
            Next
            Return Umolch
        End Function

        Function Ch(Kod As Integer, Optional Umolch As Double = 0) As Double
            Dim s = Zn(Kod, Nothing)
            Return If(s Is Nothing, Umolch, Double.Parse(s, NumberStyles.Float, Inv))
        End Function

        Function Cel(Kod As Integer, Optional Umolch As Integer = 0) As Integer
            Return CInt(Ch(Kod, Umolch))
        End Function

        Function Tochka(Kod As Integer) As Double()
            Return {Ch(Kod), Ch(Kod + 10), Ch(Kod + 20)}
        End Function

        Function Vse(Kod As Integer) As List(Of String)
            Return Pary.Where(Function(p) p.Key = Kod).Select(Function(p) p.Value).ToList()
        End Function

        Function H() As Long
            Return If(Zn(5) = "", 0, Convert.ToInt64(Zn(5), 16))
        End Function
    End Class

    '------------------------------------------------------------------ reading

    Private Function Tekst(Fail As String) As String
        Dim b = File.ReadAllBytes(Fail)
        If b.Length >= 3 AndAlso b(0) = &HEF AndAlso b(1) = &HBB AndAlso b(2) = &HBF Then Return Encoding.UTF8.GetString(b, 3, b.Length - 3)
        Dim Latin = Encoding.GetEncoding(28591).GetString(b)
        Dim Versia = Regex.Match(Latin, "\$ACADVER\s*\n\s*1\s*\n\s*(\S+)").Groups(1).Value
        If Versia = "" OrElse String.CompareOrdinal(Versia, "AC1021") >= 0 Then
            Try
                Return New UTF8Encoding(False, True).GetString(b)
            Catch ex As DecoderFallbackException
            End Try
        End If
        Dim Stranica = Regex.Match(Latin, "\$DWGCODEPAGE\s*\n\s*3\s*\n\s*ANSI_(\d+)").Groups(1).Value
        Try
            Return Encoding.GetEncoding(If(Stranica = "", 1252, CInt(Stranica))).GetString(b)
        Catch ex As Exception
            Return Latin
        End Try
    End Function

    ' The sections of the file, each as its pairs.
    Private Function Sekcii(Fail As String) As Dictionary(Of String, List(Of KeyValuePair(Of Integer, String)))
        Dim Stroki = Tekst(Fail).Replace(vbCr, "").Split(CChar(vbLf))
        Dim r As New Dictionary(Of String, List(Of KeyValuePair(Of Integer, String)))
        Dim Tek As List(Of KeyValuePair(Of Integer, String)) = Nothing
        Dim i = 0
        While i + 1 < Stroki.Length
            Dim Kod = Integer.Parse(Stroki(i).Trim(), Inv)
            Dim Znach = Regex.Replace(Stroki(i + 1), "\\U\+([0-9A-Fa-f]{4})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)))
            If Kod <> 1 And Kod <> 3 Then Znach = Znach.Trim()
            i += 2
            If Kod = 0 And Znach = "SECTION" Then
                Tek = New List(Of KeyValuePair(Of Integer, String))
                r(Stroki(i + 1).Trim()) = Tek
                i += 2
            ElseIf Kod = 0 And Znach = "ENDSEC" Then
                Tek = Nothing
            ElseIf Kod = 0 And Znach = "EOF" Then
                Exit While
            ElseIf Tek IsNot Nothing Then
                Tek.Add(New KeyValuePair(Of Integer, String)(Kod, Znach))
            End If
        End While
        Return r
    End Function

    Private Function Zapisi(Pary As List(Of KeyValuePair(Of Integer, String))) As List(Of DxfZapis)
        Dim r As New List(Of DxfZapis)
        For Each p In Pary
            If p.Key = 0 Then r.Add(New DxfZapis With {.Tip = p.Value}) Else If r.Count > 0 Then r(r.Count - 1).Pary.Add(p)
        Next
        Return r
    End Function

    ' A value as its group code types it.
    Private Function Znachenie(Kod As Integer, s As String) As Object
        Select Case Kod
            Case 10 To 59, 110 To 149, 210 To 239, 1010 To 1059 : Return Double.Parse(s, NumberStyles.Float, Inv)
            Case 60 To 79, 170 To 179, 270 To 299, 370 To 389, 1060 To 1070 : Return Short.Parse(s, Inv)
            Case 90 To 99, 1071 : Return Integer.Parse(s, Inv)
            Case Else : Return s
        End Select
    End Function

    ' The point of a header variable (its 10, 20, 30).
    Friend Function TochkaZagolovka(d As CadDocument, Imia As String) As Double()
        Dim p As List(Of KeyValuePair(Of Integer, String)) = Nothing
        If Not d.Zagolovok.TryGetValue(Imia, p) Then Return {0, 0, 0}
        Dim z As New DxfZapis With {.Pary = p}
        Return z.Tochka(10)
    End Function

    Friend Sub Prochitat(d As CadDocument, Fail As String)
        Dim s = Sekcii(Fail)
        Dim Pusto As New List(Of KeyValuePair(Of Integer, String))
        ' HEADER
        Dim Imia As String = Nothing
        For Each p In If(s.ContainsKey("HEADER"), s("HEADER"), Pusto)
            If p.Key = 9 Then
                Imia = p.Value : d.Zagolovok(Imia) = New List(Of KeyValuePair(Of Integer, String))
            ElseIf Imia IsNot Nothing Then
                d.Zagolovok(Imia).Add(p)
            End If
        Next
        For Each v In d.Zagolovok.Where(Function(x) x.Value.Count = 1)
            d.Peremennye(v.Key.TrimStart("$"c)) = Znachenie(v.Value(0).Key, v.Value(0).Value)
        Next
        If d.Zagolovok.ContainsKey("$HANDSEED") Then d.SledHandle = Math.Max(d.SledHandle, Convert.ToInt64(d.Zagolovok("$HANDSEED")(0).Value, 16))
        ' TABLES
        Dim Zapisi0 = Zapisi(If(s.ContainsKey("TABLES"), s("TABLES"), Pusto))
        Dim ImenaBlokov As New Dictionary(Of Long, String)
        Dim Tablica = ""
        For Each z In Zapisi0
            If z.Tip = "TABLE" Then Tablica = z.Zn(2) : Continue For
            Select Case z.Tip
                Case "LAYER"
                    Dim c = z.Cel(62, 7)
                    Dim l As New CadLayer With {.ImiaObekta = "AcDbLayerTableRecord", .HandleZnach = z.H(), .Imia = z.Zn(2), .Color = Math.Abs(c), .LayerOn = c >= 0,
                        .Freeze = (z.Cel(70) And 1) <> 0, .Lock = (z.Cel(70) And 4) <> 0, .Linetype = z.Zn(6, "Continuous"), .Lineweight = z.Cel(370, -3), .Plottable = z.Cel(290, 1) <> 0}
                    d.Zaregistrirovat(l) : d.Sloi.Elementy.Add(l)
                Case "STYLE"
                    If z.Zn(2) = "" Then Continue For
                    Dim t As New CadTextStyle With {.ImiaObekta = "AcDbTextStyleTableRecord", .HandleZnach = z.H(), .Name = z.Zn(2), .Height = z.Ch(40), .Width = z.Ch(41, 1),
                        .ObliqueAngle = z.Ch(50) * Math.PI / 180, .FontFile = z.Zn(3), .BigFontFile = z.Zn(4), .Shrift = z.Zn(1000)}
                    Dim Flagi = z.Cel(1071)
                    t.Zhirnyi = (Flagi And &H2000000) <> 0 : t.Kursiv = (Flagi And &H1000000) <> 0
                    d.Zaregistrirovat(t) : d.Stili.Elementy.Add(t)
                Case "BLOCK_RECORD"
                    ImenaBlokov(z.H()) = z.Zn(2)
                Case "VPORT"
                    If z.Zn(2).Equals("*Active", StringComparison.OrdinalIgnoreCase) Then
                        Dim v = CType(d.ActiveViewport, CadViewport)
                        v.Centr = z.Tochka(12) : v.Height = z.Ch(40, 297) : v.Width = v.Height * z.Ch(41, 1)
                    End If
            End Select
        Next
        ' OBJECTS: the layouts and the blocks they own
        Dim BlokiListov As New Dictionary(Of String, CadBlock)(StringComparer.OrdinalIgnoreCase)
        For Each z In Zapisi(If(s.ContainsKey("OBJECTS"), s("OBJECTS"), Pusto)).Where(Function(x) x.Tip = "LAYOUT")
            Dim i = z.Pary.FindIndex(Function(p) p.Key = 100 AndAlso p.Value = "AcDbLayout")
            If i < 0 Then Continue For
            Dim Pl As New DxfZapis With {.Pary = z.Pary.Take(i).ToList()}
            Dim Ly As New DxfZapis With {.Pary = z.Pary.Skip(i).ToList()}
            Dim hBloka = Convert.ToInt64(Ly.Zn(330, "0"), 16)
            Dim ImiaBloka = If(ImenaBlokov.ContainsKey(hBloka), ImenaBlokov(hBloka), If(Ly.Zn(1) = "Model", "*Model_Space", "*Paper_Space" & BlokiListov.Count))
            Dim l = d.NovyiList(Ly.Zn(1), ImiaBloka, hBloka, z.H())
            l.TabOrderZnach = Ly.Cel(71)
            If CadLayout.Ustroistva.ContainsKey(Pl.Zn(2)) Then l.ConfigName = Pl.Zn(2)
            If CadLayout.Ustroistva(l.Ustroistvo).Contains(Pl.Zn(4)) Then l.Format = Pl.Zn(4)
            l.Stil = Pl.Zn(7)
            l.Okno = {Pl.Ch(48), Pl.Ch(49), Pl.Ch(140), Pl.Ch(141)}
            l.Chislitel = Pl.Ch(142, 1) : l.Znamenatel = Pl.Ch(143, 1)
            Dim f = Pl.Cel(70)
            l.CenterPlot = (f And 4) <> 0 : l.UseStandardScale = (f And 16) <> 0
            l.PlotWithPlotStyles = (f And 32) <> 0 : l.PlotWithLineweights = (f And 128) <> 0
            l.PaperUnits = Pl.Cel(72, 1) : l.PlotRotation = Pl.Cel(73) : l.PlotType = Pl.Cel(74, 5) : l.StandardScale = Pl.Cel(75, 16)
            BlokiListov(ImiaBloka) = l.Blok
        Next
        ' A file without layouts: the model and one paper layout.
        Dim hImeni = Function(Im As String) ImenaBlokov.Where(Function(x) x.Value.Equals(Im, StringComparison.OrdinalIgnoreCase)).Select(Function(x) x.Key).FirstOrDefault()
        If Not BlokiListov.ContainsKey("*Model_Space") Then BlokiListov("*Model_Space") = d.NovyiList("Model", "*Model_Space", hImeni("*Model_Space")).Blok
        If d.BumazhnyeListy().Count = 0 Then BlokiListov("*Paper_Space") = d.NovyiList("Layout1", "*Paper_Space", hImeni("*Paper_Space")).Blok
        If BlokiListov.ContainsKey("*Paper_Space") Then d.PoslednyiList = BlokiListov("*Paper_Space").List
        Dim Vladelcy As New Dictionary(Of Long, CadBlock)
        For Each b In BlokiListov.Values
            Vladelcy(b.HandleZnach) = b
        Next
        ' BLOCKS
        Dim Blok As CadBlock = Nothing
        Dim Zb = Zapisi(If(s.ContainsKey("BLOCKS"), s("BLOCKS"), Pusto))
        Dim n = 0
        While n < Zb.Count
            Dim z = Zb(n)
            If z.Tip = "BLOCK" Then
                Dim ImiaB = z.Zn(2)
                If BlokiListov.ContainsKey(ImiaB) Then
                    Blok = BlokiListov(ImiaB)
                ElseIf ImiaB.StartsWith("*Paper_Space", StringComparison.OrdinalIgnoreCase) Then
                    Blok = d.NovyiList("Layout" & d.BumazhnyeListy().Count + 1, ImiaB, hImeni(ImiaB)).Blok
                    BlokiListov(ImiaB) = Blok
                Else
                    Blok = New CadBlock With {.ImiaObekta = "AcDbBlockTableRecord", .Imia = ImiaB, .Baza = z.Tochka(10), .HandleZnach = hImeni(ImiaB)}
                    d.Zaregistrirovat(Blok) : d.Bloki.Elementy.Add(Blok)
                End If
                Vladelcy(Blok.HandleZnach) = Blok
            ElseIf z.Tip = "ENDBLK" Then
                Blok = Nothing
            Else
                Dim e = Obekt(Zb, n, d)
                If e IsNot Nothing And Blok IsNot Nothing Then Blok.Pomestit(e)
            End If
            n += 1
        End While
        ' ENTITIES
        Dim Ze = Zapisi(If(s.ContainsKey("ENTITIES"), s("ENTITIES"), Pusto))
        n = 0
        While n < Ze.Count
            Dim z = Ze(n)
            Dim e = Obekt(Ze, n, d)
            If e IsNot Nothing Then
                Dim hV = Convert.ToInt64(z.Zn(330, "0"), 16)
                Dim V As CadBlock = Nothing
                If Not Vladelcy.TryGetValue(hV, V) Then
                    If z.Cel(67) = 1 Then
                        Dim l = CType(d.Listy.Naiti(z.Zn(410)), CadLayout)
                        V = If(l IsNot Nothing, l.Blok, d.BumazhnyiList().Blok)
                    Else
                        V = BlokiListov("*Model_Space")
                    End If
                End If
                V.Pomestit(e)
            End If
            n += 1
        End While
        d.Zapolnit()
        If d.Zagolovok.ContainsKey("$CLAYER") AndAlso d.Sloi.Naiti(d.Zagolovok("$CLAYER")(0).Value) IsNot Nothing Then d.AktivSloi = CType(d.Sloi.Naiti(d.Zagolovok("$CLAYER")(0).Value), CadLayer)
        If d.Zagolovok.ContainsKey("$TEXTSTYLE") AndAlso d.Stili.Naiti(d.Zagolovok("$TEXTSTYLE")(0).Value) IsNot Nothing Then d.AktivStil = CType(d.Stili.Naiti(d.Zagolovok("$TEXTSTYLE")(0).Value), CadTextStyle)
        If d.Zagolovok.ContainsKey("$TILEMODE") AndAlso d.Zagolovok("$TILEMODE")(0).Value = "0" AndAlso d.BumazhnyiList() IsNot Nothing Then d.AktivList = d.BumazhnyiList()
        For Each k In SvoiPeremennye
            d.Zagolovok.Remove(k)
        Next
    End Sub

    Private Function Polozhenie(g As Integer, v As Integer) As Integer
        If g >= 3 And g <= 5 Then Return g
        For i = 0 To 14
            If CadText.PoGorizontali(i) = g And CadText.PoVertikali(i) = v Then Return i
        Next
        Return 0
    End Function

    ' The entity of record n; records that belong to it (VERTEX, ATTRIB, SEQEND) are passed over.
    Private Function Obekt(Z As List(Of DxfZapis), ByRef n As Integer, d As CadDocument) As CadEntity
        Dim r = Z(n)
        Dim e As CadEntity
        Select Case r.Tip
            Case "LWPOLYLINE", "POLYLINE"
                Dim p As New CadPolyline With {.Closed = (r.Cel(70) And 1) <> 0, .Elevation = r.Ch(38)}
                Dim k As New List(Of Double)
                If r.Tip = "LWPOLYLINE" Then
                    ' Only the 10 and 20 pairs are read. Bulges (42) and widths are dropped, so a
                    ' lightweight polyline's arc segments come back straight, whereas the host
                    ' keeps them.
                    For Each t In r.Pary.Where(Function(x) x.Key = 10 Or x.Key = 20)
                        k.Add(Double.Parse(t.Value, NumberStyles.Float, Inv))
                    Next
                Else
                    p.Razmer = 3
                    While n + 1 < Z.Count AndAlso Z(n + 1).Tip = "VERTEX"
                        n += 1
                        ' Each vertex gives only its point. Vertex bulges and widths are dropped,
                        ' so curved segments of an old-style polyline come back straight.
                        k.AddRange(Z(n).Tochka(10))
                    End While
                End If
                p.Koord = k.ToArray()
                e = p
            Case "LINE"
                e = New CadLine With {.Nachalo = r.Tochka(10), .Konec = r.Tochka(11)}
            Case "TEXT", "ATTDEF", "ATTRIB"
                Dim t = If(r.Tip = "TEXT", New CadText, New CadAttribute With {.TagString = r.Zn(2), .PromptString = r.Zn(3), .Invisible = (r.Cel(70) And 1) <> 0, .Constant = (r.Cel(70) And 2) <> 0})
                ' The oblique angle (51) and the generation flags (71) of text and attributes are
                ' not read, so a file written from this drawing loses them.
                t.Vstavka = r.Tochka(10) : t.Height = r.Ch(40, 2.5) : t.TextString = r.Zn(1) : t.Rotation = r.Ch(50) * Math.PI / 180
                t.ScaleFactor = r.Ch(41, 1) : t.StyleName = r.Zn(7, "Standard")
                t.Polozhenie = Polozhenie(r.Cel(72), r.Cel(If(r.Tip = "TEXT", 73, 74)))
                t.Vyravnivanie = If(r.Zn(11, Nothing) Is Nothing, t.Vstavka, r.Tochka(11))
                e = t
            Case "MTEXT"
                Dim t As New CadMText With {.Vstavka = r.Tochka(10), .Height = r.Ch(40, 2.5), .Width = r.Ch(41), .AttachmentPoint = r.Cel(71, 1), .StyleName = r.Zn(7, "Standard")}
                t.TextString = String.Concat(r.Vse(3)) & r.Zn(1)
                t.Rotation = If(r.Zn(11, Nothing) Is Nothing, r.Ch(50) * Math.PI / 180, Math.Atan2(r.Ch(21), r.Ch(11)))
                e = t
            Case "INSERT"
                ' Column and row counts and spacings of a multiple insert (70, 71, 44, 45) are not
                ' read, so such an insert comes back as a single one.
                Dim b As New CadBlockReference With {.Name = r.Zn(2), .Vstavka = r.Tochka(10), .XScaleFactor = r.Ch(41, 1), .YScaleFactor = r.Ch(42, 1), .ZScaleFactor = r.Ch(43, 1), .Rotation = r.Ch(50) * Math.PI / 180}
                While n + 1 < Z.Count AndAlso Z(n + 1).Tip = "ATTRIB"
                    n += 1
                    Dim a = CType(Obekt(Z, n, d), CadAttribute)
                    a.Ssylka = b : b.Atributy.Add(a)
                End While
                e = b
            Case "VIEWPORT"
                Dim v As New CadViewport With {.Centr = r.Tochka(10), .Width = r.Ch(40), .Height = r.Ch(41), .Nomer = r.Cel(69, 2), .ViewportOn = r.Cel(68, 1) <> 0, .VidCentr = r.Tochka(12), .Cel = r.Tochka(17)}
                If r.Ch(45) > 0 Then v.CustomScale = v.Height / r.Ch(45)
                e = v
            Case "ACAD_TABLE"
                Dim t As New CadTable With {.Vstavka = r.Tochka(10), .RowHeight = r.Ch(141, 1), .ColumnWidth = r.Ch(142, 1)}
                t.Teksty = New String(Math.Max(r.Cel(91, 1), 1) - 1, Math.Max(r.Cel(92, 1), 1) - 1) {}
                Dim Kletki = r.Vse(1)
                For i = 0 To Math.Min(Kletki.Count, t.Teksty.Length) - 1
                    t.Teksty(i \ t.Columns, i Mod t.Columns) = Kletki(i)
                Next
                e = t
            Case Else
                Return Nothing
        End Select
        If r.Tip = "POLYLINE" Or r.Tip = "INSERT" Then
            If n + 1 < Z.Count AndAlso Z(n + 1).Tip = "SEQEND" Then n += 1
        End If
        e.DxfTip = r.Tip : e.ImiaObekta = ImenaObektov(r.Tip) : e.HandleZnach = r.H()
        ' The linetype scale (48), true color (420) and transparency of an entity are not read, so
        ' they are missing when the drawing is written again.
        e.Layer = r.Zn(8, "0") : e.Linetype = r.Zn(6, "ByLayer") : e.Color = r.Cel(62, 256)
        e.Lineweight = r.Cel(370, -1) : e.Visible = r.Cel(60) = 0
        Dim iX = r.Pary.FindIndex(Function(p) p.Key = 1001)
        If iX >= 0 Then e.XDannye = r.Pary.Skip(iX).Select(Function(p) New KeyValuePair(Of Integer, Object)(p.Key, Znachenie(p.Key, p.Value))).ToList()
        Return e
    End Function

    '------------------------------------------------------------------ writing

    Private Class Pisatel
        Public ReadOnly sb As New StringBuilder

        Sub P(Kod As Integer, Znach As Object)
            Dim s As String
            Select Case True
                Case TypeOf Znach Is Double : s = CDbl(Znach).ToString("R", Inv)
                Case TypeOf Znach Is Boolean : s = If(CBool(Znach), "1", "0")
                Case TypeOf Znach Is String : s = CStr(Znach).Replace(vbCrLf, "\P").Replace(vbLf, "\P").Replace(vbCr, "\P")
                Case Else : s = Convert.ToString(Znach, Inv)
            End Select
            sb.Append(Kod.ToString(Inv).PadLeft(3)).Append(vbCrLf).Append(s).Append(vbCrLf)
        End Sub

        Sub T(Kod As Integer, Tch As Double())
            P(Kod, Tch(0)) : P(Kod + 10, Tch(1)) : P(Kod + 20, Tch(2))
        End Sub

        ' 0 Tip, handle, owner, then the subclass markers given.
        Sub Nachalo(Tip As String, h As Long, Vladelec As Long, ParamArray Klassy As String())
            P(0, Tip) : P(5, Hex(h)) : P(330, Hex(Vladelec))
            For Each k In Klassy
                P(100, k)
            Next
        End Sub
    End Class

    Friend Sub Zapisat(d As CadDocument, Fail As String)
        Dim w As New Pisatel
        Dim Listy = d.Listy.Elementy.Cast(Of CadLayout).ToList()
        Dim Tek = d.BumazhnyiList()
        Dim Bloki = d.Bloki.Elementy.Cast(Of CadBlock).OrderBy(Function(b) If(b.List Is Nothing, 3, If(b.List.ModelTypeZnach, 0, If(b.List Is Tek, 1, 2)))).ThenBy(Function(b) If(b.List Is Nothing, 0, b.List.TabOrderZnach)).ToList()
        Dim Obekty = Bloki.SelectMany(Function(b) b.Elementy.Cast(Of CadEntity)).ToList()
        ' What the tables must name: the drawing's own entries and those the entities use.
        Dim Sloi = d.Sloi.Elementy.Cast(Of CadLayer).Select(Function(l) l.Name).Union(Obekty.Select(Function(e) e.Layer), StringComparer.OrdinalIgnoreCase).ToList()
        Dim Stili = d.Stili.Elementy.Cast(Of CadTextStyle).Select(Function(t) t.Name).Union(Obekty.OfType(Of CadText).Select(Function(t) t.StyleName), StringComparer.OrdinalIgnoreCase).ToList()
        Dim TipyLinii = {"ByBlock", "ByLayer", "Continuous"}.Union(d.Sloi.Elementy.Cast(Of CadLayer).Select(Function(l) l.Linetype).Union(Obekty.Select(Function(e) e.Linetype)), StringComparer.OrdinalIgnoreCase).ToList()
        Dim Prilozhenia = {"ACAD"}.Union(Obekty.SelectMany(Function(e) e.XDannye.Where(Function(p) p.Key = 1001).Select(Function(p) CStr(p.Value))), StringComparer.OrdinalIgnoreCase).ToList()
        Dim hKoren = d.NovyHandle(), hGrupp = d.NovyHandle(), hListov = d.NovyHandle()

        w.P(0, "SECTION") : w.P(2, "TABLES")
        Dim Tablica = Sub(Imia As String, Kolvo As Integer, Zapis As Action(Of Integer, Long))
                          Dim hT = d.NovyHandle()
                          w.P(0, "TABLE") : w.P(2, Imia) : w.P(5, Hex(hT)) : w.P(330, "0") : w.P(100, "AcDbSymbolTable") : w.P(70, Kolvo)
                          For i = 0 To Kolvo - 1
                              Zapis(i, hT)
                          Next
                          w.P(0, "ENDTAB")
                      End Sub
        Tablica("VPORT", 1, Sub(i, hT)
                                Dim v = CType(d.ActiveViewport, CadViewport)
                                w.Nachalo("VPORT", d.NovyHandle(), hT, "AcDbSymbolTableRecord", "AcDbViewportTableRecord")
                                w.P(2, "*Active") : w.P(70, 0) : w.P(10, 0.0) : w.P(20, 0.0) : w.P(11, 1.0) : w.P(21, 1.0)
                                w.P(12, v.Centr(0)) : w.P(22, v.Centr(1)) : w.P(40, v.Height) : w.P(41, If(v.Height > 0, v.Width / v.Height, 1.0))
                            End Sub)
        Tablica("LTYPE", TipyLinii.Count, Sub(i, hT)
                                              w.Nachalo("LTYPE", d.NovyHandle(), hT, "AcDbSymbolTableRecord", "AcDbLinetypeTableRecord")
                                              ' Every linetype is written with an empty
                                              ' description and no dash elements, so a reader that
                                              ' takes the table as written draws each one solid,
                                              ' whereas the host writes each linetype's pattern.
                                              w.P(2, TipyLinii(i)) : w.P(70, 0) : w.P(3, "") : w.P(72, 65) : w.P(73, 0) : w.P(40, 0.0)
                                          End Sub)
        Tablica("LAYER", Sloi.Count, Sub(i, hT)
                                         Dim l = CType(d.Sloi.Naiti(Sloi(i)), CadLayer)
                                         w.Nachalo("LAYER", If(l Is Nothing, d.NovyHandle(), l.HandleZnach), hT, "AcDbSymbolTableRecord", "AcDbLayerTableRecord")
                                         w.P(2, Sloi(i))
                                         If l Is Nothing Then w.P(70, 0) : w.P(62, 7) : w.P(6, "Continuous") : Return
                                         w.P(70, If(l.Freeze, 1, 0) Or If(l.Lock, 4, 0)) : w.P(62, If(l.LayerOn, 1, -1) * Math.Max(1, l.Color))
                                         w.P(6, l.Linetype) : w.P(290, l.Plottable) : w.P(370, l.Lineweight)
                                     End Sub)
        Tablica("STYLE", Stili.Count, Sub(i, hT)
                                          Dim t = If(CType(d.Stili.Naiti(Stili(i)), CadTextStyle), New CadTextStyle With {.Name = Stili(i), .HandleZnach = d.NovyHandle()})
                                          w.Nachalo("STYLE", t.HandleZnach, hT, "AcDbSymbolTableRecord", "AcDbTextStyleTableRecord")
                                          w.P(2, t.Name) : w.P(70, 0) : w.P(40, t.Height) : w.P(41, t.Width) : w.P(50, t.ObliqueAngle * 180 / Math.PI)
                                          ' Group 42, the last height used, is always written as
                                          ' 2.5, whatever text used the style.
                                          w.P(71, 0) : w.P(42, 2.5) : w.P(3, t.FontFile) : w.P(4, t.BigFontFile)
                                          If t.Shrift <> "" Then w.P(1001, "ACAD") : w.P(1000, t.Shrift) : w.P(1071, If(t.Zhirnyi, &H2000000, 0) Or If(t.Kursiv, &H1000000, 0) Or &H22)
                                      End Sub)
        ' VIEW and UCS are written as empty tables, so no named view or user coordinate system
        ' goes into the file.
        Tablica("VIEW", 0, Nothing)
        Tablica("UCS", 0, Nothing)
        Tablica("APPID", Prilozhenia.Count, Sub(i, hT)
                                                w.Nachalo("APPID", d.NovyHandle(), hT, "AcDbSymbolTableRecord", "AcDbRegAppTableRecord")
                                                w.P(2, Prilozhenia(i)) : w.P(70, 0)
                                            End Sub)
        Tablica("BLOCK_RECORD", Bloki.Count, Sub(i, hT)
                                                 w.Nachalo("BLOCK_RECORD", Bloki(i).HandleZnach, hT, "AcDbSymbolTableRecord", "AcDbBlockTableRecord")
                                                 w.P(2, Bloki(i).Name) : w.P(340, If(Bloki(i).List Is Nothing, "0", Bloki(i).List.Handle))
                                             End Sub)
        w.P(0, "ENDSEC")

        ' BLOCKS: the model and the paper space in use keep their entities in ENTITIES.
        w.P(0, "SECTION") : w.P(2, "BLOCKS")
        For Each b In Bloki
            Dim Bumaga = b.List IsNot Nothing AndAlso Not b.List.ModelTypeZnach
            w.Nachalo("BLOCK", d.NovyHandle(), b.HandleZnach, "AcDbEntity")
            If Bumaga Then w.P(67, 1)
            w.P(8, "0") : w.P(100, "AcDbBlockBegin") : w.P(2, b.Name)
            ' No external-reference flag is ever set and group 1 is always empty, so a block made
            ' by AttachExternalReference is written as an ordinary block with its entities.
            w.P(70, If(b.Elementy.OfType(Of CadAttribute).Any(Function(a) Not a.Constant), 2, 0)) : w.T(10, b.Baza) : w.P(3, b.Name) : w.P(1, "")
            If b.List Is Nothing OrElse (Bumaga And b.List IsNot Tek) Then ObektyBloka(w, d, b)
            w.Nachalo("ENDBLK", d.NovyHandle(), b.HandleZnach, "AcDbEntity")
            If Bumaga Then w.P(67, 1)
            w.P(8, "0") : w.P(100, "AcDbBlockEnd")
        Next
        w.P(0, "ENDSEC")

        w.P(0, "SECTION") : w.P(2, "ENTITIES")
        For Each b In Bloki.Where(Function(x) x.List IsNot Nothing AndAlso (x.List.ModelTypeZnach Or x.List Is Tek))
            ObektyBloka(w, d, b)
        Next
        w.P(0, "ENDSEC")

        w.P(0, "SECTION") : w.P(2, "OBJECTS")
        w.Nachalo("DICTIONARY", hKoren, 0, "AcDbDictionary") : w.P(281, 1)
        w.P(3, "ACAD_GROUP") : w.P(350, Hex(hGrupp)) : w.P(3, "ACAD_LAYOUT") : w.P(350, Hex(hListov))
        w.Nachalo("DICTIONARY", hGrupp, hKoren, "AcDbDictionary") : w.P(281, 1)
        w.Nachalo("DICTIONARY", hListov, hKoren, "AcDbDictionary") : w.P(281, 1)
        For Each l In Listy
            w.P(3, l.Name) : w.P(350, l.Handle)
        Next
        For Each l In Listy
            Dim Shirina As Object = 0.0, Vysota As Object = 0.0
            l.GetPaperSize(Shirina, Vysota)
            w.Nachalo("LAYOUT", l.HandleZnach, hListov, "AcDbPlotSettings")
            w.P(1, "") : w.P(2, l.Ustroistvo) : w.P(4, l.Format) : w.P(6, "")
            ' Margins (40 to 43) and the plot origin (46, 47) are always written as zero, whatever
            ' the device and paper are.
            w.P(40, 0.0) : w.P(41, 0.0) : w.P(42, 0.0) : w.P(43, 0.0) : w.P(44, CDbl(Shirina)) : w.P(45, CDbl(Vysota)) : w.P(46, 0.0) : w.P(47, 0.0)
            w.P(48, l.Okno(0)) : w.P(49, l.Okno(1)) : w.P(140, l.Okno(2)) : w.P(141, l.Okno(3)) : w.P(142, l.Chislitel) : w.P(143, l.Znamenatel)
            w.P(70, If(l.CenterPlot, 4, 0) Or If(l.UseStandardScale, 16, 0) Or If(l.PlotWithPlotStyles, 32, 0) Or If(l.PlotWithLineweights, 128, 0) Or If(l.ModelTypeZnach, 1024, 0))
            w.P(72, l.PaperUnits) : w.P(73, l.PlotRotation) : w.P(74, l.PlotType) : w.P(7, l.Stil) : w.P(75, l.StandardScale) : w.P(147, 1.0)
            w.P(100, "AcDbLayout") : w.P(1, l.Name) : w.P(70, 1) : w.P(71, l.TabOrderZnach)
            ' The layout limits are always written as 0,0 to 420,297, whatever paper size
            ' GetPaperSize gave above.
            w.P(10, 0.0) : w.P(20, 0.0) : w.P(11, 420.0) : w.P(21, 297.0)
            w.P(330, l.Blok.Handle)
        Next
        w.P(0, "ENDSEC") : w.P(0, "EOF")

        Dim z As New Pisatel
        z.P(0, "SECTION") : z.P(2, "HEADER")
        z.P(9, "$ACADVER") : z.P(1, "AC1021") : z.P(9, "$DWGCODEPAGE") : z.P(3, "ANSI_1252")
        z.P(9, "$HANDSEED") : z.P(5, Hex(d.SledHandle))
        z.P(9, "$CLAYER") : z.P(8, d.AktivSloi.Name) : z.P(9, "$TEXTSTYLE") : z.P(7, d.AktivStil.Name)
        z.P(9, "$TILEMODE") : z.P(70, d.ActiveSpace)
        For Each v In d.Zagolovok
            z.P(9, v.Key)
            Dim Imia = v.Key.TrimStart("$"c)
            If v.Value.Count = 1 AndAlso d.Peremennye.ContainsKey(Imia) Then
                z.P(v.Value(0).Key, d.Peremennye(Imia))
            Else
                For Each p In v.Value
                    z.P(p.Key, p.Value)
                Next
            End If
        Next
        z.P(0, "ENDSEC")
        File.WriteAllText(Fail, z.sb.ToString() & w.sb.ToString(), New UTF8Encoding(False))
    End Sub

    Private Sub ObektyBloka(w As Pisatel, d As CadDocument, b As CadBlock)
        For Each e As CadEntity In b.Elementy
            Obekt(w, d, e, b)
        Next
    End Sub

    ' One entity with what follows it (vertices, attributes, SEQEND); b is its block.
    Private Sub Obekt(w As Pisatel, d As CadDocument, e As CadEntity, b As CadBlock)
        Dim Ssylka = If(TypeOf e Is CadAttribute, CType(e, CadAttribute).Ssylka, Nothing)
        w.Nachalo(e.DxfTip, e.HandleZnach, If(Ssylka Is Nothing, b.HandleZnach, Ssylka.HandleZnach), "AcDbEntity")
        If b.List IsNot Nothing AndAlso Not b.List.ModelTypeZnach Then w.P(67, 1) : w.P(410, b.List.Name)
        w.P(8, e.Layer)
        If Not e.Linetype.Equals("ByLayer", StringComparison.OrdinalIgnoreCase) Then w.P(6, e.Linetype)
        If e.Color <> 256 Then w.P(62, e.Color)
        If e.Lineweight <> -1 Then w.P(370, e.Lineweight)
        If Not e.Visible Then w.P(60, 1)
        Dim Gradusy = Function(r As Double) r * 180 / Math.PI
        Select Case True
            Case TypeOf e Is CadPolyline
                Dim p = CType(e, CadPolyline)
                If p.Razmer = 2 Then
                    w.P(100, "AcDbPolyline") : w.P(90, p.Koord.Length \ 2) : w.P(70, If(p.Closed, 1, 0))
                    If p.Elevation <> 0 Then w.P(38, p.Elevation)
                    For i = 0 To p.Koord.Length \ 2 - 1
                        w.P(10, p.Koord(2 * i)) : w.P(20, p.Koord(2 * i + 1))
                    Next
                Else
                    w.P(100, "AcDb2dPolyline") : w.P(66, 1) : w.T(10, {0, 0, p.Elevation}) : w.P(70, If(p.Closed, 1, 0))
                End If
            Case TypeOf e Is CadLine
                Dim l = CType(e, CadLine)
                w.P(100, "AcDbLine") : w.T(10, l.Nachalo) : w.T(11, l.Konec)
            Case TypeOf e Is CadMText
                Dim t = CType(e, CadMText)
                w.P(100, "AcDbMText") : w.T(10, t.Vstavka) : w.P(40, t.Height) : w.P(41, t.Width) : w.P(71, t.AttachmentPoint) : w.P(72, 1)
                Dim s = t.TextString
                While s.Length > 250
                    w.P(3, s.Substring(0, 250)) : s = s.Substring(250)
                End While
                w.P(1, s) : w.P(7, t.StyleName)
                If t.Rotation <> 0 Then w.P(50, Gradusy(t.Rotation))
            Case TypeOf e Is CadText
                Dim t = CType(e, CadText)
                w.P(100, "AcDbText") : w.T(10, t.Vstavka) : w.P(40, t.Height) : w.P(1, t.TextString)
                If t.Rotation <> 0 Then w.P(50, Gradusy(t.Rotation))
                If t.ScaleFactor <> 1 Then w.P(41, t.ScaleFactor)
                w.P(7, t.StyleName)
                If t.Polozhenie <> 0 Then w.P(72, CadText.PoGorizontali(t.Polozhenie)) : w.T(11, t.Vyravnivanie)
                Dim v = CadText.PoVertikali(t.Polozhenie)
                If TypeOf e Is CadAttribute Then
                    Dim a = CType(e, CadAttribute)
                    If a.DxfTip = "ATTDEF" Then w.P(100, "AcDbAttributeDefinition") : w.P(3, a.PromptString) Else w.P(100, "AcDbAttribute")
                    w.P(2, a.TagString) : w.P(70, If(a.Invisible, 1, 0) Or If(a.Constant, 2, 0))
                    If v <> 0 Then w.P(74, v)
                Else
                    w.P(100, "AcDbText")
                    If v <> 0 Then w.P(73, v)
                End If
            Case TypeOf e Is CadBlockReference
                Dim r = CType(e, CadBlockReference)
                w.P(100, "AcDbBlockReference")
                If r.Atributy.Count > 0 Then w.P(66, 1)
                w.P(2, r.Name) : w.T(10, r.Vstavka)
                If r.XScaleFactor <> 1 Or r.YScaleFactor <> 1 Or r.ZScaleFactor <> 1 Then w.P(41, r.XScaleFactor) : w.P(42, r.YScaleFactor) : w.P(43, r.ZScaleFactor)
                If r.Rotation <> 0 Then w.P(50, Gradusy(r.Rotation))
            Case TypeOf e Is CadViewport
                Dim v = CType(e, CadViewport)
                w.P(100, "AcDbViewport") : w.T(10, v.Centr) : w.P(40, v.Width) : w.P(41, v.Height) : w.P(68, If(v.ViewportOn, 1, 0)) : w.P(69, v.Nomer)
                w.P(12, v.VidCentr(0)) : w.P(22, v.VidCentr(1)) : w.T(17, v.Cel) : w.P(45, If(v.CustomScale > 0, v.Height / v.CustomScale, v.Height))
            Case TypeOf e Is CadTable
                Dim t = CType(e, CadTable)
                ' Only the grid size, row heights, column widths and cell texts of the table are
                ' written, with each cell as a text cell. No table style, anonymous block or cell
                ' formats go with it, unlike the tables in the host's files.
                w.P(100, "AcDbBlockReference") : w.T(10, t.Vstavka) : w.P(100, "AcDbTable") : w.P(91, t.Rows) : w.P(92, t.Columns)
                For i = 1 To t.Rows
                    w.P(141, t.RowHeight)
                Next
                For i = 1 To t.Columns
                    w.P(142, t.ColumnWidth)
                Next
                For Each s In t.Teksty
                    w.P(171, 1) : w.P(1, If(s, ""))
                Next
        End Select
        For Each p In e.XDannye
            w.P(p.Key, p.Value)
        Next
        If TypeOf e Is CadPolyline AndAlso CType(e, CadPolyline).Razmer = 3 Then
            For Each v In CType(e, CadPolyline).Vershiny()
                w.Nachalo("VERTEX", d.NovyHandle(), e.HandleZnach, "AcDbEntity")
                w.P(8, e.Layer) : w.P(100, "AcDbVertex") : w.P(100, "AcDb2dVertex") : w.T(10, v) : w.P(70, 0)
            Next
        ElseIf TypeOf e Is CadBlockReference Then
            For Each a In CType(e, CadBlockReference).Atributy
                Obekt(w, d, a, b)
            Next
        End If
        If (TypeOf e Is CadPolyline AndAlso CType(e, CadPolyline).Razmer = 3) OrElse (TypeOf e Is CadBlockReference AndAlso CType(e, CadBlockReference).Atributy.Count > 0) Then
            w.Nachalo("SEQEND", d.NovyHandle(), e.HandleZnach, "AcDbEntity") : w.P(8, e.Layer)
        End If
    End Sub
End Module
