' Stand-in for the CAD host's selection sets: the SelectionSets collection, Select by mode with window
' corners and the type/data filter arrays (group codes 0 type, 8 layer, 2 block name, 1 text, 6, 7, 62,
' 66, 67, 70, 410 layout, 1001 xdata application; -4 groups <AND <OR <XOR <NOT and relational tests;
' names compare case-blind with the host's wildcards), and SelectOnScreen answered from REVERS_CAD_INPUT.
Imports System.Runtime.InteropServices

Public Class CadSelectionSets
    Inherits CadSpisok

    Public Function Add(Name As String) As Object
        If Naiti(Name) IsNot Nothing Then Throw New COMException("Duplicate selection set name: " & Name, -2145386300)
        Dim s As New CadSelectionSet With {.Name = Name, .Dok = Dok}
        Elementy.Add(s)
        Return s
    End Function
End Class

Public Class CadSelectionSet
    Inherits CadSpisok
    Public Name As String = ""

    Public Sub Clear()
        Elementy.Clear()
    End Sub

    Public Sub Delete()
        Dok.Nabory.Elementy.Remove(Me)
    End Sub

    Public Sub [Erase]()
        For Each e As CadEntity In Elementy.ToArray()
            e.Delete()
        Next
        Elementy.Clear()
    End Sub

    Public Sub Highlight(HighlightFlag As Boolean)
        For Each e As CadEntity In Elementy
            e.Highlight(HighlightFlag)
        Next
    End Sub

    ' Mode: 0 window, 1 crossing (in the space in use), 3 previous, 4 last, 5 and others all (model and
    ' every layout). Called with the two filter arrays alone, it selects all with them.
    Public Sub [Select](Mode As Object, Optional Point1 As Object = Nothing, Optional Point2 As Object = Nothing, Optional FilterType As Object = Nothing, Optional FilterData As Object = Nothing)
        If TypeOf Mode Is Array Then
            FilterType = Mode : FilterData = Point1 : Mode = 5
        End If
        Dim Kandidaty As IEnumerable(Of CadEntity)
        Select Case CInt(Mode)
            Case 0, 1 : Kandidaty = VOkne(Dok.TekushiiBlok(), Tochka(Point1), Tochka(Point2), CInt(Mode) = 1)
            Case 3 : Kandidaty = Dok.Predydushii.Cast(Of CadEntity).Where(Function(e) Dok.Reestr.ContainsKey(e.HandleZnach))
            Case 4 : Kandidaty = If(Dok.Posledniy IsNot Nothing AndAlso Dok.Reestr.ContainsKey(Dok.Posledniy.HandleZnach), {Dok.Posledniy}, New CadEntity() {})
            ' Modes 2, 6 and 7, which in the host are fence, window polygon and crossing polygon,
            ' land here and take every object of the drawing; their point lists are never read.
            Case Else : Kandidaty = Dok.VseObekty()
        End Select
        Dobavit(Kandidaty, FilterType, FilterData)
    End Sub

    Public Sub SelectOnScreen(Optional FilterType As Object = Nothing, Optional FilterData As Object = Nothing)
        Dim o = CadApplication.SledOtvet()
        Dim Slova = o.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim Blok = Dok.TekushiiBlok()
        Dim Kandidaty As IEnumerable(Of CadEntity)
        If o.Equals("all", StringComparison.OrdinalIgnoreCase) Then
            Kandidaty = Blok.Elementy.Cast(Of CadEntity)
        ElseIf Slova.Length = 3 AndAlso (Slova(0).Equals("window", StringComparison.OrdinalIgnoreCase) Or Slova(0).Equals("crossing", StringComparison.OrdinalIgnoreCase)) Then
            Kandidaty = VOkne(Blok, CadApplication.OtvetTochka(Slova(1)), CadApplication.OtvetTochka(Slova(2)), Slova(0).Equals("crossing", StringComparison.OrdinalIgnoreCase))
        Else
            Dim Naidennye As New List(Of CadEntity)
            For Each h In o.Split(New Char() {" "c, ","c}, StringSplitOptions.RemoveEmptyEntries)
                Dim x As CadObject = Nothing
                Dim n As Long
                If Long.TryParse(h, Globalization.NumberStyles.HexNumber, Nothing, n) AndAlso Dok.Reestr.TryGetValue(n, x) AndAlso TypeOf x Is CadEntity Then Naidennye.Add(CType(x, CadEntity)) Else CadApplication.Otmena()
            Next
            Kandidaty = Naidennye
        End If
        Dobavit(Kandidaty, FilterType, FilterData)
    End Sub

    Private Shared Function VOkne(Blok As CadBlock, a As Double(), b As Double(), Peresechenie As Boolean) As IEnumerable(Of CadEntity)
        Dim x0 = Math.Min(a(0), b(0)), x1 = Math.Max(a(0), b(0)), y0 = Math.Min(a(1), b(1)), y1 = Math.Max(a(1), b(1))
        Return Blok.Elementy.Cast(Of CadEntity).Where(
            Function(e)
                Dim r = e.Ramka()
                If Peresechenie Then Return r(0) <= x1 And r(2) >= x0 And r(1) <= y1 And r(3) >= y0
                Return r(0) >= x0 And r(2) <= x1 And r(1) >= y0 And r(3) <= y1
            End Function)
    End Function

    Private Sub Dobavit(Kandidaty As IEnumerable(Of CadEntity), FilterType As Object, FilterData As Object)
        Dim t = If(CadDocuments.Est(FilterType), CType(FilterType, Array).Cast(Of Object).Select(Function(x) CInt(x)).ToArray(), New Integer() {})
        Dim d = If(CadDocuments.Est(FilterData), CType(FilterData, Array).Cast(Of Object).ToArray(), New Object() {})
        For Each e In Kandidaty.ToList()
            If Elementy.Contains(e) Then Continue For
            Dim i = 0
            If Gruppa(e, t, d, i, "AND") Then Elementy.Add(e)
        Next
        Dok.Predydushii = New List(Of Object)(Elementy)
    End Sub

    ' Evaluates the filter from position i up to the closing -4 of the group Vid (or the end).
    Private Shared Function Gruppa(e As CadEntity, t As Integer(), d As Object(), ByRef i As Integer, Vid As String) As Boolean
        Dim Itogi As New List(Of Boolean)
        Dim Op = "="
        While i < t.Length
            Dim k = t(i), v = d(i)
            i += 1
            If k = -4 Then
                Dim s = UCase(Trim(CStr(v)))
                If s.StartsWith("<") Then
                    Itogi.Add(Gruppa(e, t, d, i, s.Substring(1)))
                ElseIf s.EndsWith(">") Then
                    Exit While
                Else
                    Op = s
                End If
            Else
                Itogi.Add(Test(e, k, v, Op))
                Op = "="
            End If
        End While
        Select Case Vid
            Case "OR" : Return Itogi.Any(Function(x) x)
            Case "XOR" : Return Itogi.Where(Function(x) x).Count() = 1
            Case "NOT" : Return Not Itogi.All(Function(x) x)
            Case Else : Return Itogi.All(Function(x) x)
        End Select
    End Function

    Private Shared Function Test(e As CadEntity, Kod As Integer, Znach As Object, Op As String) As Boolean
        If Kod = 1001 Then
            Return e.GruppyXData().Any(Function(g) g(0).Key = 1001 AndAlso Sovpadaet(CStr(g(0).Value), CStr(Znach)))
        End If
        Dim v = e.Kod(Kod)
        If v Is Nothing Then Return False
        If TypeOf v Is String Then
            Dim Da = Sovpadaet(CStr(v), CStr(Znach))
            Return If(Op = "/=" Or Op = "!=", Not Da, Da)
        End If
        Dim a = CDbl(v), b = CDbl(Znach)
        Select Case Op
            Case "*" : Return True
            Case "/=", "!=" : Return a <> b
            Case "<" : Return a < b
            Case ">" : Return a > b
            Case "<=" : Return a <= b
            Case ">=" : Return a >= b
            Case "&" : Return (CLng(a) And CLng(b)) <> 0
            Case "&=" : Return (CLng(a) And CLng(b)) = CLng(b)
            Case Else : Return a = b
        End Select
    End Function

    ' The host's wildcard match: patterns separated by ",", a leading "~" negates, # digit, @ letter,
    ' . neither, * ? and [..] (also [~..]); case-blind.
    Friend Shared Function Sovpadaet(Tekst As String, Shablony As String) As Boolean
        For Each Sh In Shablony.Split(","c)
            Dim Ne = Sh.StartsWith("~")
            If Ne Then Sh = Sh.Substring(1)
            ' The host's reverse quote, which makes the next character literal, gets no such
            ' meaning here and goes to Like as an ordinary character.
            Dim Like0 = Sh.ToUpperInvariant().Replace("[~", "[!").Replace("@", "[A-ZА-ЯЁ]").Replace(".", "[!0-9A-ZА-ЯЁ]")
            If (Tekst.ToUpperInvariant() Like Like0) <> Ne Then Return True
        Next
        Return False
    End Function
End Class
