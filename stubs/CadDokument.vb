' Stand-in for the CAD host's document (drawing) and its tables: blocks and spaces (with the Add… methods),
' layers, text styles, dictionaries, system variables, the Utility prompts (answered from REVERS_CAD_INPUT,
' see CadPrilozhenie.vb), the active viewport. Layouts and plotting are in CadPechat.vb, selection sets in
' CadVybor.vb, the file format in CadDxf.vb.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class CadDocument
    Inherits CadObject
    Friend Imia As String = ""
    Friend Papka As String = ""
    Friend Reestr As New Dictionary(Of Long, CadObject)
    Friend SledHandle As Long = &H20
    Friend Bloki As New CadBlocks
    Friend Listy As New CadLayouts
    Friend Sloi As New CadLayers
    Friend Stili As New CadTextStyles
    Friend Slovari As New CadSpisok
    Friend Nabory As New CadSelectionSets
    Friend AktivList As CadLayout, PoslednyiList As CadLayout
    Friend AktivSloi As CadLayer, AktivStil As CadTextStyle
    Friend Posledniy As CadEntity
    Friend Predydushii As New List(Of Object)
    Friend Zagolovok As New Dictionary(Of String, List(Of KeyValuePair(Of Integer, String)))(StringComparer.OrdinalIgnoreCase)
    Friend Peremennye As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Friend Komandy As New List(Of String)
    Private PechatDok As CadPlot
    Private UtilityDok As Object
    Private VidDok As New CadViewport With {.ImiaObekta = "AcDbViewportTableRecord", .Width = 420, .Height = 297}

    ' System variables the program and its jobs read, with the values a new session starts from.
    Private Shared ReadOnly Nachalnye As Object(,) = {
        {"FILEDIA", 1S}, {"CMDDIA", 1S}, {"CMDECHO", 1S}, {"EXPERT", 0S}, {"NOMUTT", 0S}, {"BACKGROUNDPLOT", 2S},
        {"PLINETYPE", 2S}, {"PUBLISHALLSHX", 1S}, {"PSTYLEMODE", 1S}, {"LTSCALE", 1.0}, {"PSLTSCALE", 1S},
        {"INSUNITS", 4S}, {"MEASUREMENT", 1S}, {"TEXTSIZE", 2.5}, {"DIMSCALE", 1.0}, {"OSMODE", 0S},
        {"PICKFIRST", 1S}, {"ATTREQ", 1S}, {"ATTDIA", 0S}, {"LASTPROMPT", ""},
        {"USERS1", ""}, {"USERS2", ""}, {"USERS3", ""}, {"USERS4", ""}, {"USERS5", ""},
        {"USERI1", 0S}, {"USERI2", 0S}, {"USERI3", 0S}, {"USERI4", 0S}, {"USERI5", 0S},
        {"USERR1", 0.0}, {"USERR2", 0.0}, {"USERR3", 0.0}, {"USERR4", 0.0}, {"USERR5", 0.0}}

    Friend Sub New()
        Dok = Me
        For i = 0 To Nachalnye.GetLength(0) - 1
            Peremennye(CStr(Nachalnye(i, 0))) = Nachalnye(i, 1)
        Next
        For Each k As CadObject In {Bloki, Listy, Sloi, Stili, Slovari, Nabory}
            k.Dok = Me
        Next
        Dim StiliTablic As New CadDictionary With {.Name = "ACAD_TABLESTYLE", .ImiaObekta = "AcDbDictionary"}
        StiliTablic.Elementy.Add(New CadTableStyle With {.Name = "Standard"})
        Slovari.Elementy.Add(StiliTablic)
    End Sub

    ' A drawing with layer 0, style Standard, the model and two paper layouts.
    Friend Shared Function Pustoi(Imia As String) As CadDocument
        Dim d As New CadDocument With {.Imia = Imia}
        d.Zapolnit()
        d.NovyiList("Layout1", "*Paper_Space")
        d.NovyiList("Layout2", "*Paper_Space0")
        Return d
    End Function

    ' What every drawing has, whatever its file lacks.
    Friend Sub Zapolnit()
        If Sloi.Naiti("0") Is Nothing Then Sloi.Add("0")
        If Stili.Naiti("Standard") Is Nothing Then Stili.Add("Standard")
        If AktivSloi Is Nothing Then AktivSloi = CType(Sloi.Naiti("0"), CadLayer)
        If AktivStil Is Nothing Then AktivStil = CType(Stili.Naiti("Standard"), CadTextStyle)
        If Listy.Elementy.Count = 0 Then NovyiList("Model", "*Model_Space")
        If AktivList Is Nothing Then AktivList = ModelList()
    End Sub

    Friend Sub Zaregistrirovat(o As CadObject)
        o.Dok = Me
        If o.HandleZnach = 0 Then o.HandleZnach = SledHandle
        SledHandle = Math.Max(SledHandle, o.HandleZnach + 1)
        Reestr(o.HandleZnach) = o
    End Sub

    Friend Function NovyHandle() As Long
        SledHandle += 1
        Return SledHandle - 1
    End Function

    ' A layout with its block; Imia of the block only tells model from paper.
    Friend Function NovyiList(Imia As String, ImiaBloka As String, Optional hBloka As Long = 0, Optional hLista As Long = 0) As CadLayout
        Dim b As New CadBlock With {.ImiaObekta = "AcDbBlockTableRecord", .HandleZnach = hBloka}
        Dim l As New CadLayout With {.ImiaObekta = "AcDbLayout", .Imia = Imia, .Blok = b, .HandleZnach = hLista}
        l.ModelTypeZnach = ImiaBloka.Equals("*Model_Space", StringComparison.OrdinalIgnoreCase)
        l.TabOrderZnach = If(l.ModelTypeZnach, 0, Listy.Elementy.Count)
        If l.ModelTypeZnach Then l.PlotType = 0 : l.StandardScale = 0
        b.List = l
        Zaregistrirovat(b) : Zaregistrirovat(l)
        Bloki.Elementy.Add(b) : Listy.Elementy.Add(l)
        Return l
    End Function

    Friend Function ModelList() As CadLayout
        Return Listy.Elementy.Cast(Of CadLayout).First(Function(l) l.ModelTypeZnach)
    End Function

    ' The paper layouts in tab order.
    Friend Function BumazhnyeListy() As List(Of CadLayout)
        Return Listy.Elementy.Cast(Of CadLayout).Where(Function(l) Not l.ModelTypeZnach).OrderBy(Function(l) l.TabOrderZnach).ToList()
    End Function

    ' The paper layout that paper space means: the last one made active, else the first tab.
    Friend Function BumazhnyiList() As CadLayout
        If PoslednyiList IsNot Nothing AndAlso Listy.Elementy.Contains(PoslednyiList) Then Return PoslednyiList
        Return BumazhnyeListy().FirstOrDefault()
    End Function

    ' The block of the space the user works in now.
    Friend Function TekushiiBlok() As CadBlock
        Return AktivList.Blok
    End Function

    ' All entities of the model and of every layout, model first.
    Friend Function VseObekty() As IEnumerable(Of CadEntity)
        Return Listy.Elementy.Cast(Of CadLayout).OrderBy(Function(l) l.TabOrderZnach).SelectMany(Function(l) l.Blok.Elementy.Cast(Of CadEntity))
    End Function

    Public ReadOnly Property Application As Object
        Get
            ' A new CadApplication is made on every read, whereas the host hands back its one
            ' application object each time.
            Return New CadApplication
        End Get
    End Property

    Public ReadOnly Property Name As String
        Get
            Return Imia
        End Get
    End Property

    Public ReadOnly Property FullName As String
        Get
            Return If(Papka = "", "", System.IO.Path.Combine(Papka, Imia))
        End Get
    End Property

    Public ReadOnly Property Path As String
        Get
            Return Papka
        End Get
    End Property

    Public ReadOnly Property pathname As String
        Get
            Return Papka
        End Get
    End Property

    Public Sub Save()
        SaveAs(If(Papka = "", System.IO.Path.Combine(Environment.CurrentDirectory, Imia), FullName))
    End Sub

    Public Sub SaveAs(FullFileName As String, Optional SaveAsType As Object = Nothing, Optional SecurityParams As Object = Nothing)
        ' SaveAsType and SecurityParams are not used here. The drawing is always written as DXF
        ' text, even under a .dwg name, whereas the host writes the file type that the call or the
        ' name asks for.
        Dim p = System.IO.Path.GetFullPath(CadApplication.Put(FullFileName))
        CadDxf.Zapisat(Me, p)
        Papka = System.IO.Path.GetDirectoryName(p) : Imia = System.IO.Path.GetFileName(p)
    End Sub

    ' Saves the drawing before and after a sheet export.
    Public Sub KdmSavePlot(A As Object, B As Object)
        Save()
    End Sub

    ' WBLOCK of objects: copies of the selection set's entities, with their layers, make the model space of
    ' a new drawing file; this drawing stays as it is.
    Public Sub Wblock(FileName As String, SelectionSet As Object)
        Dim d = Pustoi(System.IO.Path.GetFileName(FileName))
        For Each e As CadEntity In CType(SelectionSet, CadSelectionSet).Elementy
            d.Sloi.Add(e.Layer)
            d.ModelList().Blok.Pomestit(e.Klon())
        Next
        d.SaveAs(FileName)
    End Sub

    Public Sub Close(Optional SaveChanges As Object = Nothing, Optional FileName As Object = Nothing)
        If CadDocuments.Est(SaveChanges) AndAlso CBool(SaveChanges) Then
            If CadDocuments.Est(FileName) AndAlso CStr(FileName) <> "" Then SaveAs(CStr(FileName)) Else Save()
        End If
        CadApplication.Dokumenty.Elementy.Remove(Me)
        If CadApplication.Aktivnyi Is Me Then CadApplication.Aktivnyi = CType(CadApplication.Dokumenty.Elementy.LastOrDefault(), CadDocument)
    End Sub

    Public Sub Activate()
        CadApplication.Aktivnyi = Me
    End Sub

    Public ReadOnly Property ModelSpace As Object
        Get
            Return ModelList().Blok
        End Get
    End Property

    Public ReadOnly Property PaperSpace As Object
        Get
            Dim l = BumazhnyiList()
            Return If(l Is Nothing, Nothing, l.Blok)
        End Get
    End Property

    ' As the host: 1 model space (the Model tab), 0 paper space (a layout tab).
    Public Property ActiveSpace As Integer
        Get
            Return If(AktivList.ModelTypeZnach, 1, 0)
        End Get
        Set(value As Integer)
            If value = 1 Then ActiveLayout = ModelList() Else If AktivList.ModelTypeZnach Then ActiveLayout = BumazhnyiList()
        End Set
    End Property

    Public ReadOnly Property Layouts As Object
        Get
            Return Listy
        End Get
    End Property

    Public Property ActiveLayout As Object
        Get
            Return AktivList
        End Get
        Set(value As Object)
            Dim l = CType(value, CadLayout)
            If Not Listy.Elementy.Contains(l) Then Throw New COMException("Layout of another drawing")
            AktivList = l
            If Not l.ModelTypeZnach Then PoslednyiList = l
        End Set
    End Property

    Public ReadOnly Property Layers As Object
        Get
            Return Sloi
        End Get
    End Property

    Public Property ActiveLayer As Object
        Get
            Return AktivSloi
        End Get
        Set(value As Object)
            AktivSloi = CType(value, CadLayer)
        End Set
    End Property

    Public ReadOnly Property TextStyles As Object
        Get
            Return Stili
        End Get
    End Property

    Public Property ActiveTextStyle As Object
        Get
            Return AktivStil
        End Get
        Set(value As Object)
            AktivStil = CType(value, CadTextStyle)
        End Set
    End Property

    Public ReadOnly Property Blocks As Object
        Get
            Return Bloki
        End Get
    End Property

    Public ReadOnly Property Dictionaries As Object
        Get
            Return Slovari
        End Get
    End Property

    Public ReadOnly Property SelectionSets As Object
        Get
            Return Nabory
        End Get
    End Property

    Public ReadOnly Property Plot As Object
        Get
            If PechatDok Is Nothing Then PechatDok = New CadPlot With {.Dok = Me}
            Return PechatDok
        End Get
    End Property

    ' Settable, as the program hands the Utility object back through reflection.
    Public Property Utility As Object
        Get
            If UtilityDok Is Nothing Then UtilityDok = New CadUtility With {.Dok = Me}
            Return UtilityDok
        End Get
        Set(value As Object)
            UtilityDok = value
        End Set
    End Property

    Public Property ActiveViewport As Object
        Get
            Return VidDok
        End Get
        Set(value As Object)
            VidDok = CType(value, CadViewport)
        End Set
    End Property

    Public Function HandleToObject(Handle As String) As Object
        Return ObjectIdToObject(Convert.ToInt64(Handle, 16))
    End Function

    Public Function ObjectIdToObject(ID As Long) As Object
        Dim o As CadObject = Nothing
        If Not Reestr.TryGetValue(ID, o) Then Throw New COMException("Object not found: " & ID, -2145386484)
        Return o
    End Function

    Public Function GetVariable(Name As String) As Object
        Select Case UCase(Name)
            Case "CLAYER" : Return AktivSloi.Name
            Case "TEXTSTYLE" : Return AktivStil.Name
            Case "CTAB" : Return AktivList.Name
            Case "TILEMODE" : Return CShort(ActiveSpace)
            Case "DWGNAME" : Return Imia
            Case "DWGPREFIX" : Return If(Papka = "", "", Papka & System.IO.Path.DirectorySeparatorChar)
        End Select
        If Not Peremennye.ContainsKey(Name) Then Throw New COMException("Error getting system variable " & Name, -2145386493)
        Return Peremennye(Name)
    End Function

    Public Sub SetVariable(Name As String, Value As Object)
        Select Case UCase(Name)
            Case "CLAYER" : ActiveLayer = Sloi(CStr(Value)) : Return
            Case "TEXTSTYLE" : ActiveTextStyle = Stili(CStr(Value)) : Return
            Case "CTAB" : ActiveLayout = Listy(CStr(Value)) : Return
            Case "TILEMODE" : ActiveSpace = CInt(Value) : Return
        End Select
        If Not Peremennye.ContainsKey(Name) OrElse UCase(Name) = "LASTPROMPT" Then Throw New COMException("Error setting system variable " & Name, -2145386493)
        Peremennye(Name) = Convert.ChangeType(Value, Peremennye(Name).GetType())
    End Sub

    ' Records the command; LASTPROMPT shows the last one. The stand-in carries out one command only: a
    ' save-as (its line's letters holding SAVEAS), whose next non-empty line, without quotes, is the file.
    Public Sub SendCommand(Command As String)
        Komandy.Add(Command)
        Peremennye("LASTPROMPT") = Command
        Dim Stroki = Command.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) s.Trim(""""c, " "c)).Where(Function(s) s <> "").ToList()
        Dim i = Stroki.FindIndex(Function(s) New String(s.Where(AddressOf Char.IsLetter).ToArray()).ToUpperInvariant().Contains("SAVEAS"))
        If i >= 0 And i + 1 < Stroki.Count Then SaveAs(Stroki(i + 1))
    End Sub

    Public Sub Regen(Optional WhichViewports As Object = Nothing)
    End Sub
End Class

' A block: a definition, or the model or a layout space. Its items are its entities.
Public Class CadBlock
    Inherits CadSpisok
    Friend Imia As String = ""
    Friend List As CadLayout
    Friend Baza As Double() = {0, 0, 0}

    ' Layout blocks are named as the host names them: the paper layout in use is *Paper_Space, the others
    ' *Paper_Space0, *Paper_Space1… in tab order.
    Public Property Name As String
        Get
            If List Is Nothing Then Return Imia
            If List.ModelTypeZnach Then Return "*Model_Space"
            Dim Tek = Dok.BumazhnyiList()
            If List Is Tek Then Return "*Paper_Space"
            Return "*Paper_Space" & Dok.BumazhnyeListy().Where(Function(l) l IsNot Tek).ToList().IndexOf(List)
        End Get
        Set(value As String)
            If List IsNot Nothing Then Throw New COMException("A layout block cannot be renamed")
            Imia = value
        End Set
    End Property

    Public ReadOnly Property IsLayout As Boolean
        Get
            Return List IsNot Nothing
        End Get
    End Property

    Public ReadOnly Property Layout As Object
        Get
            Return List
        End Get
    End Property

    Public Property Origin As Object
        Get
            Return Baza.Clone()
        End Get
        Set(value As Object)
            Baza = Tochka(value)
        End Set
    End Property

    Public Sub Delete()
        If List IsNot Nothing Then Throw New COMException("A layout block cannot be deleted")
        ' The block is removed even while block references still name it, whereas the host refuses
        ' to delete a block that is in use.
        Dok.Bloki.Elementy.Remove(Me) : Dok.Reestr.Remove(HandleZnach)
    End Sub

    ' Puts the entity (and its attributes) in this block under handles of this drawing.
    Friend Sub Pomestit(e As CadEntity)
        e.Vladelec = Me
        Dok.Zaregistrirovat(e)
        Elementy.Add(e)
        If TypeOf e Is CadBlockReference Then
            For Each a In CType(e, CadBlockReference).Atributy
                a.Vladelec = Me : Dok.Zaregistrirovat(a)
            Next
        End If
    End Sub

    Friend Function Dobavit(e As CadEntity, ImiaObj As String, Tip As String) As CadEntity
        e.ImiaObekta = ImiaObj : e.DxfTip = Tip : e.Layer = Dok.AktivSloi.Name
        Pomestit(e)
        Dok.Posledniy = e
        Return e
    End Function

    Public Function AddLine(StartPoint As Object, EndPoint As Object) As Object
        Return Dobavit(New CadLine With {.Nachalo = Tochka(StartPoint), .Konec = Tochka(EndPoint)}, "AcDbLine", "LINE")
    End Function

    Public Function AddLightWeightPolyline(VerticesList As Object) As Object
        Return Dobavit(New CadPolyline With {.Coordinates = VerticesList}, "AcDbPolyline", "LWPOLYLINE")
    End Function

    Public Function AddPolyline(VerticesList As Object) As Object
        Return Dobavit(New CadPolyline With {.Razmer = 3, .Coordinates = VerticesList}, "AcDb2dPolyline", "POLYLINE")
    End Function

    Public Function AddText(TextString As String, InsertionPoint As Object, Height As Double) As Object
        Dim t As New CadText With {.TextString = TextString, .Vstavka = Tochka(InsertionPoint), .Height = Height, .StyleName = Dok.AktivStil.Name}
        Return Dobavit(t, "AcDbText", "TEXT")
    End Function

    Public Function AddMText(InsertionPoint As Object, Width As Double, Text As String) As Object
        Dim t As New CadMText With {.TextString = Text, .Vstavka = Tochka(InsertionPoint), .Width = Width,
            .Height = CDbl(Dok.GetVariable("TEXTSIZE")), .StyleName = Dok.AktivStil.Name}
        Return Dobavit(t, "AcDbMText", "MTEXT")
    End Function

    Public Function AddPViewport(Center As Object, Width As Double, Height As Double) As Object
        Dim Nomer = Elementy.OfType(Of CadViewport).Select(Function(v) v.Nomer).DefaultIfEmpty(1).Max() + 1
        Return Dobavit(New CadViewport With {.Centr = Tochka(Center), .Width = Width, .Height = Height, .Nomer = Nomer}, "AcDbViewport", "VIEWPORT")
    End Function

    Public Function AddTable(InsertionPoint As Object, NumRows As Integer, NumColumns As Integer, RowHeight As Double, ColWidth As Double) As Object
        Dim t As New CadTable With {.Vstavka = Tochka(InsertionPoint), .RowHeight = RowHeight, .ColumnWidth = ColWidth}
        t.Teksty = New String(NumRows - 1, NumColumns - 1) {}
        Return Dobavit(t, "AcDbTable", "ACAD_TABLE")
    End Function

    ' Name is a block of the drawing or a drawing file (DXF text, also under a .dwg name), whose model
    ' space becomes the block named as the file.
    ' The stand-in keeps an external reference as a block made from the file.
    Public Function AttachExternalReference(PathName As String, Name As String, InsertionPoint As Object, Xscale As Double, Yscale As Double, Zscale As Double, Rotation As Double, bOverlay As Boolean) As Object
        ' Name and bOverlay are not used here. The block takes its name from the file, and overlay
        ' and attach make no difference, unlike the host.
        Return InsertBlock(InsertionPoint, PathName, Xscale, Yscale, Zscale, Rotation)
    End Function

    Public Function InsertBlock(InsertionPoint As Object, Name As String, Xscale As Double, Yscale As Double, Zscale As Double, Rotation As Double, Optional Password As Object = Nothing) As Object
        Dim Opr = CType(Dok.Bloki.Naiti(Name), CadBlock)
        If Opr Is Nothing AndAlso (Name.Contains("/") Or Name.Contains("\")) Then Opr = Dok.Bloki.IzFaila(CadApplication.Put(Name))
        If Opr Is Nothing OrElse Opr.List IsNot Nothing Then Throw New COMException("Block not found: " & Name, -2145386476)
        Dim r As New CadBlockReference With {.Name = Opr.Name, .Vstavka = Tochka(InsertionPoint), .XScaleFactor = Xscale, .YScaleFactor = Yscale, .ZScaleFactor = Zscale, .Rotation = Rotation}
        Dobavit(r, "AcDbBlockReference", "INSERT")
        Dim f = r.Otobrazhenie()
        For Each Op In Opr.Elementy.OfType(Of CadAttribute).Where(Function(a) Not a.Constant)
            Dim a = CType(Op.Klon(), CadAttribute)
            a.ImiaObekta = "AcDbAttribute" : a.DxfTip = "ATTRIB"
            a.Ssylka = r : a.Vladelec = Me : a.Layer = r.Layer
            a.Preobrazovat(f, Rotation, Xscale)
            Dok.Zaregistrirovat(a)
            r.Atributy.Add(a)
        Next
        Return r
    End Function
End Class

Public Class CadBlocks
    Inherits CadSpisok

    Public Function Add(InsertionPoint As Object, Name As String) As Object
        Return NaitiIliSozdat(Name, Function() New CadBlock With {.ImiaObekta = "AcDbBlockTableRecord", .Imia = Name, .Baza = Tochka(InsertionPoint)})
    End Function

    ' A block from the model space of a drawing file; its own blocks come along when missing here.
    Friend Function IzFaila(Fail As String) As CadBlock
        Dim Imia = Path.GetFileNameWithoutExtension(Fail)
        If Naiti(Imia) IsNot Nothing Then Return CType(Naiti(Imia), CadBlock)
        Dim Chuzhoi As New CadDocument
        CadDxf.Prochitat(Chuzhoi, Fail)
        Dim Kopirovat = Sub(Iz As CadBlock, V As CadBlock)
                            For Each e As CadEntity In Iz.Elementy
                                V.Pomestit(e.Klon())
                            Next
                        End Sub
        For Each b In Chuzhoi.Bloki.Elementy.Cast(Of CadBlock).Where(Function(x) x.List Is Nothing AndAlso Naiti(x.Imia) Is Nothing)
            Kopirovat(b, CType(Add(b.Baza, b.Imia), CadBlock))
        Next
        Dim Novyi = CType(Add(CadDxf.TochkaZagolovka(Chuzhoi, "$INSBASE"), Imia), CadBlock)
        Kopirovat(Chuzhoi.ModelList().Blok, Novyi)
        Return Novyi
    End Function
End Class

Public Class CadLayer
    Inherits CadObject
    Friend Imia As String = ""
    Public LayerOn As Boolean = True
    Public Freeze As Boolean
    Public Lock As Boolean
    Public Color As Integer = 7
    Public Linetype As String = "Continuous"
    Public Lineweight As Integer = -3
    Public Plottable As Boolean = True

    Public Property Name As String
        Get
            Return Imia
        End Get
        Set(value As String)
            If Imia = "0" Then Throw New COMException("Layer 0 cannot be renamed")
            If Dok.Sloi.Naiti(value) IsNot Nothing AndAlso Dok.Sloi.Naiti(value) IsNot Me Then Throw New COMException("Duplicate layer name")
            For Each e In Dok.VseObekty().Where(Function(x) String.Equals(x.Layer, Imia, StringComparison.OrdinalIgnoreCase))
                e.Layer = value
            Next
            Imia = value
        End Set
    End Property

    Public Sub Delete()
        If Imia = "0" OrElse Dok.AktivSloi Is Me OrElse Dok.VseObekty().Any(Function(e) String.Equals(e.Layer, Imia, StringComparison.OrdinalIgnoreCase)) Then
            Throw New COMException("Layer " & Imia & " is current, 0 or in use", -2145386420)
        End If
        Dok.Sloi.Elementy.Remove(Me) : Dok.Reestr.Remove(HandleZnach)
    End Sub
End Class

Public Class CadLayers
    Inherits CadSpisok

    Public Function Add(Name As String) As Object
        Return NaitiIliSozdat(Name, Function() New CadLayer With {.ImiaObekta = "AcDbLayerTableRecord", .Imia = Name})
    End Function
End Class

Public Class CadTextStyle
    Inherits CadObject
    Public Name As String = ""
    Public FontFile As String = "txt"
    Public BigFontFile As String = ""
    Public Height As Double
    Public Width As Double = 1
    Public ObliqueAngle As Double
    Friend Shrift As String = ""
    Friend Zhirnyi As Boolean, Kursiv As Boolean

    Public Sub SetFont(Typeface As String, Bold As Boolean, Italic As Boolean, Charset As Integer, PitchAndFamily As Integer)
        ' Charset and PitchAndFamily are not kept, and GetFont below always answers 1 and 0 for
        ' them, whereas the host gives back the font's own values.
        Shrift = Typeface : Zhirnyi = Bold : Kursiv = Italic
    End Sub

    Public Sub GetFont(ByRef Typeface As Object, ByRef Bold As Object, ByRef Italic As Object, ByRef Charset As Object, ByRef PitchAndFamily As Object)
        Typeface = Shrift : Bold = Zhirnyi : Italic = Kursiv : Charset = 1 : PitchAndFamily = 0
    End Sub

    Public Sub Delete()
        If Name = "Standard" OrElse Dok.AktivStil Is Me Then Throw New COMException("Style is current or Standard")
        ' Text that still uses the style does not stop the delete here, whereas the host refuses
        ' to delete a text style that is in use.
        Dok.Stili.Elementy.Remove(Me) : Dok.Reestr.Remove(HandleZnach)
    End Sub
End Class

Public Class CadTextStyles
    Inherits CadSpisok

    Public Function Add(Name As String) As Object
        Return NaitiIliSozdat(Name, Function() New CadTextStyle With {.ImiaObekta = "AcDbTextStyleTableRecord", .Name = Name})
    End Function
End Class

' A named dictionary of the drawing; ACAD_TABLESTYLE holds table styles. Kept in memory, not in the file.
Public Class CadDictionary
    Inherits CadSpisok
    Public Name As String = ""

    Public Function AddObject(Keyword As String, ObjectName As String) As Object
        ' ObjectName is ignored and every object added is a table style, whereas the host creates
        ' an object of the class that ObjectName names.
        Dim o As New CadTableStyle With {.Name = Keyword}
        Elementy.Add(o)
        Return o
    End Function
End Class

Public Class CadTableStyle
    Inherits CadObject
    Public Name As String = ""
    Public HorzCellMargin As Double = 0.06
    Public VertCellMargin As Double = 0.06
    Friend Svoistva As New Dictionary(Of String, Object)

    Public Sub SetText(RowTypes As Integer, TextStyle As String)
        Svoistva("Text" & RowTypes) = TextStyle
    End Sub

    Public Sub SetRowHeight(RowTypes As Integer, Height As Double)
        Svoistva("RowHeight" & RowTypes) = Height
    End Sub

    Public Sub SetGridLineWeight(GridLineTypes As Integer, RowTypes As Integer)
        Svoistva("GridLineWeight" & GridLineTypes) = RowTypes
    End Sub
End Class

' Point, corner, distance, entity, string and number prompts, answered from REVERS_CAD_INPUT.
Public Class CadUtility
    Friend Dok As CadDocument

    Public Function GetPoint(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Object
        ' Point and Prompt are ignored here: no prompt is shown and no line is dragged from Point,
        ' as the host would do.
        Return CadApplication.OtvetTochka(CadApplication.SledOtvet())
    End Function

    Public Function GetCorner(Point As Object, Optional Prompt As Object = Nothing) As Object
        ' The first corner is ignored here, whereas the host drags a rectangle from it while the
        ' user picks.
        Return GetPoint()
    End Function

    Public Function GetDistance(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Double
        Dim s = CadApplication.SledOtvet()
        If Not s.Contains(",") Then Return CadApplication.OtvetChislo(s)
        Dim b = If(CadDocuments.Est(Point), Tochka(Point), CadApplication.OtvetTochka(CadApplication.SledOtvet()))
        Dim p = CadApplication.OtvetTochka(s)
        Return Math.Sqrt((p(0) - b(0)) ^ 2 + (p(1) - b(1)) ^ 2 + (p(2) - b(2)) ^ 2)
    End Function

    ' The answer: a handle, optionally followed by the picked point ("2A 10,20").
    Public Sub GetEntity(ByRef [Object] As Object, ByRef PickedPoint As Object, Optional Prompt As Object = Nothing)
        Dim s = CadApplication.SledOtvet().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim e As CadObject = Nothing
        If s.Length = 0 OrElse Not Dok.Reestr.TryGetValue(Convert.ToInt64(s(0), 16), e) OrElse Not TypeOf e Is CadEntity Then CadApplication.Otmena()
        [Object] = e
        If s.Length > 1 Then
            PickedPoint = CadApplication.OtvetTochka(s(1))
        Else
            Dim r = CType(e, CadEntity).Ramka()
            PickedPoint = New Double() {(r(0) + r(2)) / 2, (r(1) + r(3)) / 2, 0}
        End If
    End Sub

    Public Function GetString(Optional HasSpaces As Object = Nothing, Optional Prompt As Object = Nothing) As String
        ' HasSpaces is ignored and the whole answer comes back, spaces included, whereas the host
        ' ends the input at the first space when HasSpaces is false.
        Return CadApplication.SledOtvet()
    End Function

    Public Function GetReal(Optional Prompt As Object = Nothing) As Double
        Return CadApplication.OtvetChislo(CadApplication.SledOtvet())
    End Function

    Public Function GetInteger(Optional Prompt As Object = Nothing) As Integer
        Return CInt(CadApplication.OtvetChislo(CadApplication.SledOtvet()))
    End Function

    ''' <summary>
    ''' Shows nothing here, whereas the host writes Message on its command line.
    ''' </summary>
    Public Sub Prompt(Message As String)
    End Sub

    ' Moves the view target of the active viewport.
    Public Sub SetCurrentDCS(Point As Object)
        CType(Dok.ActiveViewport, CadViewport).Target = Point
    End Sub
End Class
