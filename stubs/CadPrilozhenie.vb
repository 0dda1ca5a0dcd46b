' Stand-in for the CAD host's application object, registered under the ProgId the program creates
' ("AutoCAD.Application"), and its Documents collection. Each CreateObject makes a new instance, so all
' state is shared: one running host per process.
' Settings (environment variables):
'   REVERS_CAD_DRAWINGS  drawings (ASCII DXF) open at start, separated by ";"; the first is active.
'   REVERS_CAD_INPUT     the user's answers to prompts and picks, separated by ";" and taken in order:
'                        a point "x,y[,z]", a number, a string, an entity handle (with an optional picked
'                        point: "2A 10,20"), for SelectOnScreen "all", "window x1,y1 x2,y2",
'                        "crossing x1,y1 x2,y2" or handles "2A 2B". "cancel" or no answer left: the user
'                        pressed Esc. A new value of the variable starts a new queue.
'   REVERS_CAD_PLOT_DIR  see CadPechat.vb.
Imports System.Globalization
Imports System.Runtime.InteropServices

<ComVisible(True), ProgId("AutoCAD.Application")>
Public Class CadApplication
    Friend Shared Dokumenty As CadDocuments
    Friend Shared Aktivnyi As CadDocument
    Private Shared IstochnikOtvetov As String = ""
    Private Shared Otvety As New Queue(Of String)
    Public Visible As Boolean = True

    Public Sub New()
        SyncLock GetType(CadApplication)
            If Dokumenty IsNot Nothing Then Return
            Dokumenty = New CadDocuments
            Dim Pervyi As CadDocument = Nothing
            For Each p In Split(Environ("REVERS_CAD_DRAWINGS"), ";").Select(Function(x) Trim(x)).Where(Function(x) x <> "")
                Try
                    Dim d = CType(Dokumenty.Open(p), CadDocument)
                    If Pervyi Is Nothing Then Pervyi = d
                Catch ex As Exception
                    Console.Error.WriteLine("REVERS_CAD_DRAWINGS: " & p & ": " & ex.Message)
                End Try
            Next
            If Pervyi IsNot Nothing Then Aktivnyi = Pervyi
        End SyncLock
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return "AutoCAD"
        End Get
    End Property

    Public ReadOnly Property Version As String
        Get
            Return "24.0s"
        End Get
    End Property

    Public ReadOnly Property Application As Object
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Documents As Object
        Get
            Return Dokumenty
        End Get
    End Property

    Public Property ActiveDocument As Object
        Get
            Return Aktivnyi
        End Get
        Set(value As Object)
            Aktivnyi = CType(value, CadDocument)
        End Set
    End Property

    Public Sub ZoomWindow(LowerLeft As Object, UpperRight As Object)
        CType(Aktivnyi.ActiveViewport, CadViewport).Pokazat(Tochka(LowerLeft), Tochka(UpperRight))
    End Sub

    Public Sub ZoomAll()
        ZoomExtents()
    End Sub

    Public Sub ZoomExtents()
        Dim Vse = Aktivnyi.TekushiiBlok().Elementy.Cast(Of CadEntity).Select(Function(e) e.Ramka()).ToList()
        If Vse.Count = 0 Then Return
        CType(Aktivnyi.ActiveViewport, CadViewport).Pokazat({Vse.Min(Function(r) r(0)), Vse.Min(Function(r) r(1))}, {Vse.Max(Function(r) r(2)), Vse.Max(Function(r) r(3))})
    End Sub

    ' A path as this machine writes it (the program builds some with "\").
    Friend Shared Function Put(p As String) As String
        Return If(IO.Path.DirectorySeparatorChar = "/"c, p.Replace("\", "/"), p)
    End Function

    ' The next answer of REVERS_CAD_INPUT; none left is the user's Esc.
    Friend Shared Function SledOtvet() As String
        SyncLock Otvety
            Dim v = If(Environ("REVERS_CAD_INPUT"), "")
            If v <> IstochnikOtvetov Then
                IstochnikOtvetov = v
                Otvety = New Queue(Of String)(If(v = "", New String() {}, v.Split(";"c).Select(Function(s) s.Trim())))
            End If
            If Otvety.Count = 0 Then Otmena()
            Dim o = Otvety.Dequeue()
            If o.Equals("cancel", StringComparison.OrdinalIgnoreCase) Then Otmena()
            Return o
        End SyncLock
    End Function

    ' What the host raises when the user presses Esc at a prompt.
    Friend Shared Sub Otmena()
        Throw New COMException("Input cancelled (no answer left in REVERS_CAD_INPUT)", -2147352567)
    End Sub

    Friend Shared Function OtvetChislo(s As String) As Double
        Dim d As Double
        If Not Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Otmena()
        Return d
    End Function

    Friend Shared Function OtvetTochka(s As String) As Double()
        Dim c = s.Split(","c)
        If c.Length < 2 Or c.Length > 3 Then Otmena()
        Return {OtvetChislo(c(0)), OtvetChislo(c(1)), If(c.Length = 3, OtvetChislo(c(2)), 0)}
    End Function
End Class

Public Class CadDocuments
    Inherits CadSpisok
    Private Shared Schetchik As Integer

    ' An optional argument that was given (late-bound calls pass Missing for the ones left out).
    Friend Shared Function Est(x As Object) As Boolean
        Return x IsNot Nothing AndAlso Not TypeOf x Is Reflection.Missing
    End Function

    Public Function Open(Name As String, Optional [ReadOnly] As Object = Nothing, Optional Password As Object = Nothing) As Object
        Dim p = IO.Path.GetFullPath(CadApplication.Put(Name))
        Dim d = Elementy.Cast(Of CadDocument).FirstOrDefault(Function(x) x.FullName = p)
        If d Is Nothing Then
            d = New CadDocument With {.Papka = IO.Path.GetDirectoryName(p), .Imia = IO.Path.GetFileName(p)}
            CadDxf.Prochitat(d, p)
            Elementy.Add(d)
        End If
        CadApplication.Aktivnyi = d
        Return d
    End Function

    Public Function Add(Optional TemplateFileName As Object = Nothing) As Object
        Schetchik += 1
        Dim d As CadDocument
        If Est(TemplateFileName) AndAlso CStr(TemplateFileName) <> "" Then
            d = New CadDocument With {.Imia = "Drawing" & Schetchik & ".dwg"}
            CadDxf.Prochitat(d, IO.Path.GetFullPath(CadApplication.Put(CStr(TemplateFileName))))
        Else
            d = CadDocument.Pustoi("Drawing" & Schetchik & ".dwg")
        End If
        Elementy.Add(d)
        CadApplication.Aktivnyi = d
        Return d
    End Function

    Public Sub Close()
        For Each d As CadDocument In Elementy.ToArray()
            d.Close(False)
        Next
    End Sub
End Class
