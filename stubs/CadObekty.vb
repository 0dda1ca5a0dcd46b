' Stand-in for the CAD host's drawing objects (automation object model): the common object (handle, id),
' the entities the program reads and makes (light-weight and 2D polylines, lines, texts, multiline texts,
' block references and their attributes, viewports, tables), the collection the host hands back, and the
' plane geometry they share. Everything is in memory; CadDxf.vb reads and writes it.
Imports System.Runtime.InteropServices

Public Class CadObject
    Friend Dok As CadDocument
    Friend HandleZnach As Long
    Friend ImiaObekta As String
    Friend DxfTip As String

    Public ReadOnly Property Handle As String
        Get
            Return Hex(HandleZnach)
        End Get
    End Property

    ''' <summary>
    ''' The id here is just the handle's number, whereas the host's ObjectID is a separate value not
    ''' derived from the handle, so treating one as the other works only in this stub.
    ''' </summary>
    Public ReadOnly Property ObjectID As Long
        Get
            Return HandleZnach
        End Get
    End Property

    Public ReadOnly Property ObjectName As String
        Get
            Return ImiaObekta
        End Get
    End Property

    Public ReadOnly Property EntityName As String
        Get
            Return ImiaObekta
        End Get
    End Property
End Class

' A collection of the host: Count, Item by index or by name (default member), For Each over a copy.
Public Class CadSpisok
    Inherits CadObject
    Implements IEnumerable
    Friend ReadOnly Elementy As New List(Of Object)

    Public ReadOnly Property Count As Integer
        Get
            Return Elementy.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(Index As Object) As Object
        Get
            If TypeOf Index Is String Then
                Dim e = Naiti(CStr(Index))
                If e Is Nothing Then Throw New COMException("Key not found: " & CStr(Index), -2145386476)
                Return e
            End If
            Return Elementy(CInt(Index))
        End Get
    End Property

    ' The entry of that name, made by Novyi when missing.
    Friend Function NaitiIliSozdat(Imia As String, Novyi As Func(Of CadObject)) As Object
        Dim s = Naiti(Imia)
        If s IsNot Nothing Then Return s
        Dim n = Novyi()
        Dok.Zaregistrirovat(n)
        Elementy.Add(n)
        Return n
    End Function

    Friend Function Naiti(Imia As String) As Object
        For Each e In Elementy
            If String.Equals(CStr(e.Name), Imia, StringComparison.OrdinalIgnoreCase) Then Return e
        Next
        Return Nothing
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Elementy.ToArray().GetEnumerator()
    End Function
End Class

Friend Module CadGeom
    ' A point as Double(2) from any array of 2 or 3 numbers.
    Function Tochka(p As Object) As Double()
        Dim a = CType(p, Array)
        Return New Double() {CDbl(a.GetValue(0)), CDbl(a.GetValue(1)), If(a.Length > 2, CDbl(a.GetValue(2)), 0)}
    End Function

    ' Scales about Baza by Sx, Sy, turns by Ugol and puts Baza on Kuda.
    Function Affinnaya(Baza As Double(), Sx As Double, Sy As Double, Ugol As Double, Kuda As Double()) As Func(Of Double(), Double())
        Dim c = Math.Cos(Ugol), s = Math.Sin(Ugol)
        Return Function(p)
                   Dim dx = (p(0) - Baza(0)) * Sx, dy = (p(1) - Baza(1)) * Sy
                   Return New Double() {Kuda(0) + dx * c - dy * s, Kuda(1) + dx * s + dy * c, p(2) - Baza(2) + Kuda(2)}
               End Function
    End Function

    ' The box {xmin, ymin, xmax, ymax} of points.
    Function Ramka(Tochki As IEnumerable(Of Double())) As Double()
        Dim r = New Double() {Double.MaxValue, Double.MaxValue, Double.MinValue, Double.MinValue}
        For Each p In Tochki
            r(0) = Math.Min(r(0), p(0)) : r(1) = Math.Min(r(1), p(1))
            r(2) = Math.Max(r(2), p(0)) : r(3) = Math.Max(r(3), p(1))
        Next
        Return r
    End Function

    ' The four corners of a box, turned by Ugol about Baza.
    Function Ugly(Baza As Double(), x0 As Double, y0 As Double, x1 As Double, y1 As Double, Ugol As Double) As Double()()
        Dim f = Affinnaya(New Double() {0, 0, 0}, 1, 1, Ugol, Baza)
        Return New Double()() {f({x0, y0, 0}), f({x1, y0, 0}), f({x1, y1, 0}), f({x0, y1, 0})}
    End Function
End Module

Public Class CadEntity
    Inherits CadObject
    Friend Vladelec As CadBlock
    Friend XDannye As New List(Of KeyValuePair(Of Integer, Object))
    Public Layer As String = "0"
    Public Color As Integer = 256
    Public Linetype As String = "ByLayer"
    Public Lineweight As Integer = -1
    Public Visible As Boolean = True
    Friend Podsvetka As Boolean

    Public Overridable ReadOnly Property OwnerID As Long
        Get
            Return Vladelec.ObjectID
        End Get
    End Property

    ''' <summary>
    ''' Only stores the flag in this stub; the host also shows the entity highlighted on screen.
    ''' </summary>
    Public Sub Highlight(HighlightFlag As Boolean)
        Podsvetka = HighlightFlag
    End Sub

    ''' <summary>
    ''' Empty in this stub, whereas the host redraws the entity on screen.
    ''' </summary>
    Public Sub Update()
    End Sub

    Public Overridable Sub Delete()
        Vladelec.Elementy.Remove(Me)
        Dok.Reestr.Remove(HandleZnach)
    End Sub

    Public Sub Move(FromPoint As Object, ToPoint As Object)
        Preobrazovat(Affinnaya(Tochka(FromPoint), 1, 1, 0, Tochka(ToPoint)), 0, 1)
    End Sub

    Public Sub Rotate(BasePoint As Object, RotationAngle As Double)
        Dim b = Tochka(BasePoint)
        Preobrazovat(Affinnaya(b, 1, 1, RotationAngle, b), RotationAngle, 1)
    End Sub

    Public Function Copy() As Object
        Dim k = Klon()
        Vladelec.Pomestit(k)
        Dok.Posledniy = k
        Return k
    End Function

    ''' <summary>
    ''' Both corners always get z 0 here and come from each class's rough Ramka estimate, whereas
    ''' the host returns the entity's true three-dimensional extents.
    ''' </summary>
    Public Sub GetBoundingBox(ByRef MinPoint As Object, ByRef MaxPoint As Object)
        Dim r = Ramka()
        MinPoint = New Double() {r(0), r(1), 0}
        MaxPoint = New Double() {r(2), r(3), 0}
    End Sub

    Public Sub SetXData(XDataType As Object, XDataValue As Object)
        Dim t = CType(XDataType, Array), v = CType(XDataValue, Array)
        Dim App = CStr(v.GetValue(0))
        Dim Novye As New List(Of KeyValuePair(Of Integer, Object))
        For i = 0 To t.Length - 1
            Novye.Add(New KeyValuePair(Of Integer, Object)(CInt(t.GetValue(i)), v.GetValue(i)))
        Next
        Dim Gruppy = GruppyXData().Where(Function(g) Not String.Equals(CStr(g(0).Value), App, StringComparison.OrdinalIgnoreCase))
        XDannye = Gruppy.SelectMany(Function(g) g).ToList()
        If Novye.Count > 1 Then XDannye.AddRange(Novye)
    End Sub

    ' The program calls it under this name too, with the same arguments.
    Public Sub XData(XDataType As Object, XDataValue As Object)
        SetXData(XDataType, XDataValue)
    End Sub

    Public Sub GetXData(AppName As String, ByRef XDataType As Object, ByRef XDataValue As Object)
        Dim Vse = GruppyXData().Where(Function(g) AppName = "" OrElse String.Equals(CStr(g(0).Value), AppName, StringComparison.OrdinalIgnoreCase)).SelectMany(Function(g) g).ToList()
        If Vse.Count = 0 Then XDataType = Nothing : XDataValue = Nothing : Return
        XDataType = Vse.Select(Function(p) CShort(p.Key)).ToArray()
        XDataValue = Vse.Select(Function(p) p.Value).ToArray()
    End Sub

    ' The xdata split in groups, each starting with its 1001 application name.
    Friend Function GruppyXData() As List(Of List(Of KeyValuePair(Of Integer, Object)))
        Dim r As New List(Of List(Of KeyValuePair(Of Integer, Object)))
        For Each p In XDannye
            If p.Key = 1001 OrElse r.Count = 0 Then r.Add(New List(Of KeyValuePair(Of Integer, Object)))
            r(r.Count - 1).Add(p)
        Next
        Return r
    End Function

    ' The value of a DXF group code, for selection filters (Nothing: the entity has no such value).
    Friend Overridable Function Kod(Nomer As Integer) As Object
        Select Case Nomer
            Case 0 : Return DxfTip
            Case 5 : Return Handle
            Case 6 : Return Linetype
            Case 8 : Return Layer
            Case 62 : Return Color
            Case 370 : Return Lineweight
            Case 67 : Return If(Vladelec.List IsNot Nothing AndAlso Not Vladelec.List.ModelTypeZnach, 1, 0)
            Case 410 : Return If(Vladelec.List Is Nothing, Nothing, Vladelec.List.Imia)
        End Select
        Return Nothing
    End Function

    Friend Overridable Function Ramka() As Double()
        Return New Double() {0, 0, 0, 0}
    End Function

    ' Applies a point mapping; Ugol turns the entity's own angle, Masshtab its heights and widths.
    Friend Overridable Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
    End Sub

    Friend Overridable Function Klon() As CadEntity
        Dim k = CType(MemberwiseClone(), CadEntity)
        k.HandleZnach = 0
        k.XDannye = New List(Of KeyValuePair(Of Integer, Object))(XDannye)
        Return k
    End Function
End Class

' Light-weight polyline (Razmer 2: x,y pairs) or 2D polyline (Razmer 3: x,y,z).
Public Class CadPolyline
    Inherits CadEntity
    Friend Razmer As Integer = 2
    Friend Koord As Double() = {}
    Public Closed As Boolean
    Public Elevation As Double

    Public Property Coordinates As Object
        Get
            Return Koord.Clone()
        End Get
        Set(value As Object)
            Koord = CType(value, Array).Cast(Of Object).Select(Function(x) CDbl(x)).ToArray()
        End Set
    End Property

    Public Property Coordinate(Index As Integer) As Object
        Get
            Dim p(Razmer - 1) As Double
            Array.Copy(Koord, Index * Razmer, p, 0, Razmer)
            Return p
        End Get
        Set(value As Object)
            Dim p = Tochka(value)
            Array.Copy(p, 0, Koord, Index * Razmer, Razmer)
        End Set
    End Property

    Friend Function Vershiny() As List(Of Double())
        Dim r As New List(Of Double())
        For i = 0 To Koord.Length \ Razmer - 1
            r.Add(New Double() {Koord(i * Razmer), Koord(i * Razmer + 1), If(Razmer = 3, Koord(i * Razmer + 2), Elevation)})
        Next
        Return r
    End Function

    ''' <summary>
    ''' Adds straight segments only, since this stub keeps no bulges, whereas the host's polyline
    ''' length also counts arc segments.
    ''' </summary>
    Public ReadOnly Property Length As Double
        Get
            Dim v = Vershiny(), s As Double = 0
            Dim n = If(Closed, v.Count, v.Count - 1)
            For i = 0 To n - 1
                Dim a = v(i), b = v((i + 1) Mod v.Count)
                s += Math.Sqrt((b(0) - a(0)) ^ 2 + (b(1) - a(1)) ^ 2)
            Next
            Return s
        End Get
    End Property

    Friend Overrides Function Kod(Nomer As Integer) As Object
        If Nomer = 70 Then Return If(Closed, 1, 0)
        If Nomer = 90 Then Return Koord.Length \ Razmer
        Return MyBase.Kod(Nomer)
    End Function

    Friend Overrides Function Ramka() As Double()
        Return CadGeom.Ramka(Vershiny())
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Dim v = Vershiny().Select(f).ToList()
        Koord = v.SelectMany(Function(p) p.Take(Razmer)).ToArray()
    End Sub

    Friend Overrides Function Klon() As CadEntity
        Dim k = CType(MyBase.Klon(), CadPolyline)
        k.Koord = CType(Koord.Clone(), Double())
        Return k
    End Function
End Class

Public Class CadLine
    Inherits CadEntity
    Friend Nachalo As Double() = {0, 0, 0}, Konec As Double() = {0, 0, 0}

    Public Property StartPoint As Object
        Get
            Return Nachalo.Clone()
        End Get
        Set(value As Object)
            Nachalo = Tochka(value)
        End Set
    End Property

    Public Property EndPoint As Object
        Get
            Return Konec.Clone()
        End Get
        Set(value As Object)
            Konec = Tochka(value)
        End Set
    End Property

    Public ReadOnly Property Length As Double
        Get
            Return Math.Sqrt((Konec(0) - Nachalo(0)) ^ 2 + (Konec(1) - Nachalo(1)) ^ 2 + (Konec(2) - Nachalo(2)) ^ 2)
        End Get
    End Property

    Friend Overrides Function Ramka() As Double()
        Return CadGeom.Ramka({Nachalo, Konec})
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Nachalo = f(Nachalo) : Konec = f(Konec)
    End Sub
End Class

' One-line text; the attribute and the attribute definition extend it.
Public Class CadText
    Inherits CadEntity
    Friend Vstavka As Double() = {0, 0, 0}, Vyravnivanie As Double() = {0, 0, 0}
    Friend Polozhenie As Integer
    Public TextString As String = ""
    Public Height As Double = 2.5
    Public Rotation As Double
    Public StyleName As String = "Standard"
    Public ScaleFactor As Double = 1
    ' Horizontal and vertical justification (DXF 72, 73) of each Alignment value 0..14.
    Friend Shared ReadOnly PoGorizontali As Integer() = {0, 1, 2, 3, 4, 5, 0, 1, 2, 0, 1, 2, 0, 1, 2}
    Friend Shared ReadOnly PoVertikali As Integer() = {0, 0, 0, 0, 0, 0, 3, 3, 3, 2, 2, 2, 1, 1, 1}

    Public Property InsertionPoint As Object
        Get
            Return Vstavka.Clone()
        End Get
        Set(value As Object)
            Dim p = Tochka(value)
            If Polozhenie <> 0 Then Vyravnivanie = Affinnaya(Vstavka, 1, 1, 0, p)(Vyravnivanie)
            Vstavka = p
        End Set
    End Property

    Public Property TextAlignmentPoint As Object
        Get
            Return Vyravnivanie.Clone()
        End Get
        Set(value As Object)
            Vyravnivanie = Tochka(value)
            Dim r = Korobka()
            If Polozhenie <> 0 Then Vstavka = Ugly(Opora(), r(0), r(1), r(0), r(1), Rotation)(0)
        End Set
    End Property

    Public Property Alignment As Integer
        Get
            Return Polozhenie
        End Get
        Set(value As Integer)
            If Polozhenie = 0 And value <> 0 Then Vyravnivanie = CType(Vstavka.Clone(), Double())
            Polozhenie = value
        End Set
    End Property

    ' The point the text hangs on: the insertion point when left-aligned, else the alignment point.
    Friend Function Opora() As Double()
        Return If(Polozhenie = 0 OrElse PoGorizontali(Polozhenie) = 3 OrElse PoGorizontali(Polozhenie) = 5, Vstavka, Vyravnivanie)
    End Function

    ' The unturned box {x0, y0, x1, y1} about the hanging point; a character is taken 0.8 of the height wide.
    Friend Function Korobka() As Double()
        ' Text width is estimated from the character count in this stub, whereas the host measures
        ' the real glyphs of the style's font, so boxes differ from the host's.
        Dim w = Len(TextString) * Height * ScaleFactor * 0.8
        Dim g = PoGorizontali(Polozhenie), v = PoVertikali(Polozhenie)
        If g = 3 Or g = 5 Then w = Math.Max(w, Math.Sqrt((Vyravnivanie(0) - Vstavka(0)) ^ 2 + (Vyravnivanie(1) - Vstavka(1)) ^ 2))
        Dim x0 = If(g = 1 Or g = 4, -w / 2, If(g = 2, -w, 0))
        Dim y0 = If(v = 2 Or g = 4, -Height / 2, If(v = 3, -Height, 0))
        Return New Double() {x0, y0, x0 + w, y0 + Height}
    End Function

    Friend Overrides Function Kod(Nomer As Integer) As Object
        Select Case Nomer
            Case 1 : Return TextString
            Case 7 : Return StyleName
            Case 40 : Return Height
        End Select
        Return MyBase.Kod(Nomer)
    End Function

    Friend Overrides Function Ramka() As Double()
        Dim r = Korobka()
        Return CadGeom.Ramka(Ugly(Opora(), r(0), r(1), r(2), r(3), Rotation))
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Vstavka = f(Vstavka) : Vyravnivanie = f(Vyravnivanie)
        Rotation += Ugol : Height *= Masshtab
    End Sub
End Class

Public Class CadAttribute
    Inherits CadText
    Friend Ssylka As CadBlockReference
    Public TagString As String = ""
    Public PromptString As String = ""
    Public Invisible As Boolean
    Public Constant As Boolean

    Public Overrides ReadOnly Property OwnerID As Long
        Get
            Return If(Ssylka Is Nothing, MyBase.OwnerID, Ssylka.ObjectID)
        End Get
    End Property

    Public Function GetVisibility() As Boolean
        Return Not Invisible
    End Function

    Public Overrides Sub Delete()
        If Ssylka Is Nothing Then MyBase.Delete() Else Ssylka.Atributy.Remove(Me) : Dok.Reestr.Remove(HandleZnach)
    End Sub
End Class

Public Class CadMText
    Inherits CadText
    Public Width As Double
    Public AttachmentPoint As Integer = 1

    Friend Overrides Function Ramka() As Double()
        Dim Stroki = TextString.Replace("\P", vbLf).Split(CChar(vbLf))
        ' Width and line spacing are estimated from character counts and the height, and only \P
        ' is read as a break, whereas the host measures the laid-out text with all its formatting
        ' codes.
        Dim w = If(Width > 0, Width, Stroki.Max(Function(s) s.Length) * Height * 0.8)
        Dim h = Height + (Stroki.Length - 1) * Height * 5 / 3
        Dim Kol = (AttachmentPoint - 1) Mod 3, Ryad = (AttachmentPoint - 1) \ 3
        Dim x0 = -w * Kol / 2, y1 = h * Ryad / 2
        Return CadGeom.Ramka(Ugly(Vstavka, x0, y1 - h, x0 + w, y1, Rotation))
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        MyBase.Preobrazovat(f, Ugol, Masshtab)
        Width *= Masshtab
    End Sub
End Class

Public Class CadBlockReference
    Inherits CadEntity
    Friend Atributy As New List(Of CadAttribute)
    Friend Vstavka As Double() = {0, 0, 0}
    Public Name As String = ""
    Public XScaleFactor As Double = 1
    Public YScaleFactor As Double = 1
    Public ZScaleFactor As Double = 1
    Public Rotation As Double

    Public Property InsertionPoint As Object
        Get
            Return Vstavka.Clone()
        End Get
        Set(value As Object)
            Dim p = Tochka(value)
            Dim f = Affinnaya(Vstavka, 1, 1, 0, p)
            For Each a In Atributy
                a.Preobrazovat(f, 0, 1)
            Next
            Vstavka = p
        End Set
    End Property

    Public ReadOnly Property EffectiveName As String
        Get
            ' Always the Name in this stub, whereas for an anonymous dynamic-block reference the
            ' host gives the name of the block it came from.
            Return Name
        End Get
    End Property

    Public ReadOnly Property IsDynamicBlock As Boolean
        Get
            Return False
        End Get
    End Property

    ' Blocks of this stand-in are not dynamic: a reference has no dynamic properties.
    Public ReadOnly Property DynamicBlockReferenceProperties As Object
        Get
            Return New CadSpisok
        End Get
    End Property

    Friend Function Opredelenie() As CadBlock
        Return CType(Dok.Bloki.Naiti(Name), CadBlock)
    End Function

    ' Copies of the block's entities (attribute definitions left out), placed as this reference places
    ' them, in the space of the reference, which stays.
    Public Function Explode() As Object
        Dim f = Otobrazhenie()
        Dim r As New List(Of Object)
        For Each e As CadEntity In Opredelenie().Elementy
            If TypeOf e Is CadAttribute Then Continue For
            Dim k = e.Klon()
            k.Preobrazovat(f, Rotation, XScaleFactor)
            Vladelec.Pomestit(k)
            r.Add(k)
        Next
        Return r.ToArray()
    End Function

    Public ReadOnly Property HasAttributes As Boolean
        Get
            Dim b = Opredelenie()
            Return Atributy.Count > 0 OrElse (b IsNot Nothing AndAlso b.Elementy.OfType(Of CadAttribute).Any())
        End Get
    End Property

    Public Function GetAttributes() As Object
        Dim r As New CadSpisok
        r.Elementy.AddRange(Atributy)
        Return r
    End Function

    Public Function GetConstantAttributes() As Object
        Dim r As New CadSpisok, b = Opredelenie()
        If b IsNot Nothing Then r.Elementy.AddRange(b.Elementy.OfType(Of CadAttribute).Where(Function(a) a.Constant))
        Return r
    End Function

    Public Function GetDynamicBlockProperties() As Object
        Return New CadSpisok
    End Function

    ' Block coordinates to drawing coordinates.
    Friend Function Otobrazhenie() As Func(Of Double(), Double())
        Dim b = Opredelenie()
        Return Affinnaya(If(b Is Nothing, New Double() {0, 0, 0}, b.Baza), XScaleFactor, YScaleFactor, Rotation, Vstavka)
    End Function

    Friend Overrides Function Kod(Nomer As Integer) As Object
        If Nomer = 2 Then Return Name
        If Nomer = 66 Then Return If(Atributy.Count > 0, 1, 0)
        Return MyBase.Kod(Nomer)
    End Function

    Friend Overrides Function Ramka() As Double()
        Dim f = Otobrazhenie(), b = Opredelenie()
        Dim Tochki As New List(Of Double())
        If b IsNot Nothing Then
            For Each e As CadEntity In b.Elementy
                If TypeOf e Is CadAttribute Then Continue For
                Dim r = e.Ramka()
                Tochki.AddRange({f({r(0), r(1), 0}), f({r(2), r(1), 0}), f({r(2), r(3), 0}), f({r(0), r(3), 0})})
            Next
        End If
        For Each a In Atributy
            Dim r = a.Ramka()
            Tochki.AddRange({New Double() {r(0), r(1)}, New Double() {r(2), r(3)}})
        Next
        If Tochki.Count = 0 Then Tochki.Add(Vstavka)
        Return CadGeom.Ramka(Tochki)
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Vstavka = f(Vstavka) : Rotation += Ugol
        XScaleFactor *= Masshtab : YScaleFactor *= Masshtab : ZScaleFactor *= Masshtab
        For Each a In Atributy
            a.Preobrazovat(f, Ugol, Masshtab)
        Next
    End Sub

    Friend Overrides Function Klon() As CadEntity
        Dim k = CType(MyBase.Klon(), CadBlockReference)
        k.Atributy = New List(Of CadAttribute)
        For Each a In Atributy
            Dim ka = CType(a.Klon(), CadAttribute)
            ka.Ssylka = k
            k.Atributy.Add(ka)
        Next
        Return k
    End Function

    Public Overrides Sub Delete()
        For Each a In Atributy
            Dok.Reestr.Remove(a.HandleZnach)
        Next
        MyBase.Delete()
    End Sub
End Class

Public Class CadViewport
    Inherits CadEntity
    Friend Centr As Double() = {0, 0, 0}, VidCentr As Double() = {0, 0, 0}, Cel As Double() = {0, 0, 0}
    Friend Nomer As Integer = 2
    Public Width As Double
    Public Height As Double
    Public ViewportOn As Boolean = True
    Public DisplayLocked As Boolean
    Public CustomScale As Double = 1
    Public StandardScale As Integer

    Public Property Center As Object
        Get
            Return Centr.Clone()
        End Get
        Set(value As Object)
            Centr = Tochka(value)
        End Set
    End Property

    Public Property Target As Object
        Get
            Return Cel.Clone()
        End Get
        Set(value As Object)
            Cel = Tochka(value)
        End Set
    End Property

    ' What ZoomWindow and ZoomAll do to the active viewport.
    Friend Sub Pokazat(a As Double(), b As Double())
        Centr = {(a(0) + b(0)) / 2, (a(1) + b(1)) / 2, 0}
        Width = Math.Abs(b(0) - a(0)) : Height = Math.Abs(b(1) - a(1))
    End Sub

    Public Sub Display(Status As Boolean)
        ViewportOn = Status
    End Sub

    Friend Overrides Function Ramka() As Double()
        Return New Double() {Centr(0) - Width / 2, Centr(1) - Height / 2, Centr(0) + Width / 2, Centr(1) + Height / 2}
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Centr = f(Centr) : Width *= Masshtab : Height *= Masshtab
    End Sub
End Class

' A table: the insertion point is its top left corner; rows go down, columns right.
Public Class CadTable
    Inherits CadEntity
    Friend Vstavka As Double() = {0, 0, 0}
    Friend Teksty As String(,) = New String(0, 0) {}
    Public RowHeight As Double = 1
    Public ColumnWidth As Double = 1
    Public StyleName As String = "Standard"

    Public Property InsertionPoint As Object
        Get
            Return Vstavka.Clone()
        End Get
        Set(value As Object)
            Vstavka = Tochka(value)
        End Set
    End Property

    Public ReadOnly Property Rows As Integer
        Get
            Return Teksty.GetLength(0)
        End Get
    End Property

    Public ReadOnly Property Columns As Integer
        Get
            Return Teksty.GetLength(1)
        End Get
    End Property

    Public ReadOnly Property Height As Double
        Get
            Return Rows * RowHeight
        End Get
    End Property

    Public ReadOnly Property Width As Double
        Get
            Return Columns * ColumnWidth
        End Get
    End Property

    Public Function GetText(Row As Integer, Col As Integer) As String
        Return If(Teksty(Row, Col), "")
    End Function

    Public Sub SetText(Row As Integer, Col As Integer, Text As String)
        Teksty(Row, Col) = Text
    End Sub

    Friend Overrides Function Ramka() As Double()
        Return New Double() {Vstavka(0), Vstavka(1) - Height, Vstavka(0) + Width, Vstavka(1)}
    End Function

    Friend Overrides Sub Preobrazovat(f As Func(Of Double(), Double()), Ugol As Double, Masshtab As Double)
        Vstavka = f(Vstavka) : RowHeight *= Masshtab : ColumnWidth *= Masshtab
    End Sub

    Friend Overrides Function Klon() As CadEntity
        Dim k = CType(MyBase.Klon(), CadTable)
        k.Teksty = CType(Teksty.Clone(), String(,))
        Return k
    End Function
End Class
