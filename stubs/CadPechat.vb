' Stand-in for the CAD host's layouts with their plot settings, the plot devices, and plotting
' (ThisDrawing.Plot). No renderer: each plotted sheet writes a small text record (device, paper, window,
' scale, rotation, style, copies, layout, drawing) to the folder REVERS_CAD_PLOT_DIR (default
' <temp>/revers_cad_plot), named 0001.txt, 0002.txt… in plotting order; PlotToFile also writes the
' record to the file it is given.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

''' <summary>
''' Models layouts, their page setup and plotting without any renderer. CadLayouts.Add creates a
''' paper layout on the next tab. CadLayout holds the device, media, window, scale and style values.
''' CadPlot passes each chosen layout through Zapis and writes the result as a numbered text file in
''' the plot folder.
''' </summary>
Public Class CadLayout
    Inherits CadObject
    Friend Imia As String = ""
    Friend Blok As CadBlock
    Friend ModelTypeZnach As Boolean
    Friend TabOrderZnach As Integer
    Friend Ustroistvo As String = "None"
    Friend Format As String = "ISO_A4_(210.00_x_297.00_MM)"
    Friend Stil As String = ""
    Friend Okno As Double() = {0, 0, 0, 0}
    Friend Chislitel As Double = 1, Znamenatel As Double = 1
    Public PlotType As Integer = 5
    Public StandardScale As Integer = 16
    Public UseStandardScale As Boolean = True
    Public PlotRotation As Integer
    Public CenterPlot As Boolean
    Public PlotWithPlotStyles As Boolean = True
    Public PlotWithLineweights As Boolean = True
    Public PaperUnits As Integer = 1
    Public ShowRasterInPlot As Boolean

    ' The devices and their media, canonical names holding the size in millimetres.
    Friend Shared ReadOnly Ustroistva As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
        {"None", {"ISO_A4_(210.00_x_297.00_MM)", "ISO_A3_(420.00_x_297.00_MM)"}},
        {"DWG To PDF.pc3", {"ISO_full_bleed_A4_(210.00_x_297.00_MM)", "ISO_full_bleed_A4_(297.00_x_210.00_MM)",
            "ISO_full_bleed_A3_(297.00_x_420.00_MM)", "ISO_full_bleed_A3_(420.00_x_297.00_MM)",
            "ISO_full_bleed_A2_(420.00_x_594.00_MM)", "ISO_full_bleed_A2_(594.00_x_420.00_MM)",
            "ISO_full_bleed_A1_(594.00_x_841.00_MM)", "ISO_full_bleed_A1_(841.00_x_594.00_MM)",
            "ISO_full_bleed_A0_(841.00_x_1189.00_MM)", "ISO_full_bleed_A0_(1189.00_x_841.00_MM)"}},
        {"Office Printer", {"ISO_A4_(210.00_x_297.00_MM)", "ISO_A3_(297.00_x_420.00_MM)"}}}
    ''' <summary>
    ''' Only these three fixed style tables are known here, where the host lists the plot style
    ''' tables installed with it.
    ''' </summary>
    Friend Shared ReadOnly StiliPechati As String() = {"acad.ctb", "monochrome.ctb", "Grayscale.ctb"}

    Public Property Name As String
        Get
            Return Imia
        End Get
        Set(value As String)
            If ModelTypeZnach Then Throw New COMException("The Model layout cannot be renamed")
            Dim Drugoi = Dok.Listy.Naiti(value)
            If Drugoi IsNot Nothing AndAlso Drugoi IsNot Me Then Throw New COMException("Duplicate layout name: " & value, -2145386420)
            Imia = ProveritImia(value)
        End Set
    End Property

    Friend Shared Function ProveritImia(Imia As String) As String
        If Imia = "" OrElse Imia.IndexOfAny("<>/\"":;?*|,=`".ToCharArray()) >= 0 OrElse Imia.Length > 255 Then Throw New COMException("Invalid layout name: " & Imia)
        Return Imia
    End Function

    Public ReadOnly Property ModelType As Boolean
        Get
            Return ModelTypeZnach
        End Get
    End Property

    Public ReadOnly Property Block As Object
        Get
            Return Blok
        End Get
    End Property

    ' Setting it moves the tab; the other paper layouts keep their order.
    Public Property TabOrder As Integer
        Get
            Return TabOrderZnach
        End Get
        Set(value As Integer)
            If ModelTypeZnach Then Return
            Dim Poryadok = Dok.BumazhnyeListy()
            Poryadok.Remove(Me)
            Poryadok.Insert(Math.Max(0, Math.Min(value - 1, Poryadok.Count)), Me)
            Perenumerovat(Poryadok)
        End Set
    End Property

    ' Paper layouts take tabs 1, 2, 3… in the order given.
    Friend Shared Sub Perenumerovat(Poryadok As List(Of CadLayout))
        For i = 0 To Poryadok.Count - 1
            Poryadok(i).TabOrderZnach = i + 1
        Next
    End Sub

    Public Sub Delete()
        If ModelTypeZnach Then Throw New COMException("The Model layout cannot be deleted")
        For Each e As CadEntity In Blok.Elementy.ToArray()
            e.Delete()
        Next
        Dok.Listy.Elementy.Remove(Me) : Dok.Bloki.Elementy.Remove(Blok)
        Dok.Reestr.Remove(HandleZnach) : Dok.Reestr.Remove(Blok.HandleZnach)
        If Dok.AktivList Is Me Then Dok.AktivList = If(Dok.BumazhnyiList(), Dok.ModelList())
        Perenumerovat(Dok.BumazhnyeListy())
    End Sub

    Public Property ConfigName As String
        Get
            Return Ustroistvo
        End Get
        Set(value As String)
            If Not Ustroistva.ContainsKey(value) Then Throw New COMException("Unknown plot device: " & value, -2145386300)
            Ustroistvo = Ustroistva.Keys.First(Function(k) k.Equals(value, StringComparison.OrdinalIgnoreCase))
            If Not Ustroistva(Ustroistvo).Contains(Format) Then Format = Ustroistva(Ustroistvo)(0)
        End Set
    End Property

    ' Takes the canonical name or the locale one.
    Public Property CanonicalMediaName As String
        Get
            Return Format
        End Get
        Set(value As String)
            Dim f = Ustroistva(Ustroistvo).FirstOrDefault(Function(x) x = value Or GetLocaleMediaName(x) = value)
            If f Is Nothing Then Throw New COMException("Unknown media for " & Ustroistvo & ": " & value, -2145386300)
            Format = f
        End Set
    End Property

    Public Property StyleSheet As String
        Get
            Return Stil
        End Get
        Set(value As String)
            If value <> "" AndAlso Not StiliPechati.Contains(value, StringComparer.OrdinalIgnoreCase) Then Throw New COMException("Unknown plot style table: " & value, -2145386300)
            Stil = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the three fixed devices of this stub, where the host lists the plot configurations
    ''' installed on the machine.
    ''' </summary>
    Public Function GetPlotDeviceNames() As Object
        Return Ustroistva.Keys.ToArray()
    End Function

    Public Function GetCanonicalMediaNames() As Object
        Return Ustroistva(Ustroistvo).Clone()
    End Function

    Public Function GetPlotStyleTableNames() As Object
        Return StiliPechati.Clone()
    End Function

    Public Function GetLocaleMediaName(Name As String) As String
        Return Name.Replace("_", " ")
    End Function

    ' The program reads the media names it lists through this one: the name as shown to the user.
    Public Function ConvertUnits(Name As String) As String
        Return GetLocaleMediaName(Name)
    End Function

    ''' <summary>
    ''' Does nothing here, since the device and media lists are fixed; in the host it refreshes the
    ''' information for the current device.
    ''' </summary>
    Public Sub RefreshPlotDeviceInfo()
    End Sub

    ' Width and height in millimetres, as the name gives them.
    Public Sub GetPaperSize(ByRef Width As Object, ByRef Height As Object)
        Dim m = Regex.Match(Format, "\(([\d.]+)_x_([\d.]+)_MM\)")
        Width = Double.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture)
        Height = Double.Parse(m.Groups(2).Value, CultureInfo.InvariantCulture)
    End Sub

    Public Sub SetWindowToPlot(LowerLeft As Object, UpperRight As Object)
        Dim a = CType(LowerLeft, Array), b = CType(UpperRight, Array)
        Okno = {CDbl(a.GetValue(0)), CDbl(a.GetValue(1)), CDbl(b.GetValue(0)), CDbl(b.GetValue(1))}
    End Sub

    Public Sub GetWindowToPlot(ByRef LowerLeft As Object, ByRef UpperRight As Object)
        LowerLeft = New Double() {Okno(0), Okno(1)}
        UpperRight = New Double() {Okno(2), Okno(3)}
    End Sub

    Public Sub SetCustomScale(Numerator As Double, Denominator As Double)
        Chislitel = Numerator : Znamenatel = Denominator : UseStandardScale = False
    End Sub

    Public Sub GetCustomScale(ByRef Numerator As Object, ByRef Denominator As Object)
        Numerator = Chislitel : Denominator = Znamenatel
    End Sub

    ' The plot record of this sheet.
    Friend Function Zapis(Ustr As String, Kopii As Integer, Fail As String) As String
        Dim c = CultureInfo.InvariantCulture
        Dim Masshtab = If(UseStandardScale, If(StandardScale = 0, "fit", "standard " & StandardScale), String.Format(c, "{0}:{1}", Chislitel, Znamenatel))
        Dim Shirina As Object = Nothing, Vysota As Object = Nothing
        GetPaperSize(Shirina, Vysota)
        Return String.Join(Environment.NewLine, {
            "device=" & Ustr, "paper=" & Format, String.Format(c, "paper_size={0} x {1} mm", Shirina, Vysota),
            "plot_type=" & PlotType, String.Format(c, "window={0},{1} {2},{3}", Okno(0), Okno(1), Okno(2), Okno(3)),
            "scale=" & Masshtab, "center=" & CenterPlot, "rotation=" & PlotRotation * 90, "style=" & Stil,
            "plot_styles=" & PlotWithPlotStyles, "lineweights=" & PlotWithLineweights, "copies=" & Kopii,
            "layout=" & Imia, "drawing=" & Dok.FullName, "file=" & Fail}) & Environment.NewLine
    End Function
End Class

Public Class CadLayouts
    Inherits CadSpisok

    Public Function Add(Name As String) As Object
        If Naiti(Name) IsNot Nothing Then Throw New COMException("Duplicate layout name: " & Name, -2145386420)
        Dim l = Dok.NovyiList(CadLayout.ProveritImia(Name), "*Paper_Space")
        l.TabOrderZnach = Dok.BumazhnyeListy().Max(Function(x) x.TabOrderZnach) + 1
        Return l
    End Function
End Class

Public Class CadPlot
    Friend Dok As CadDocument
    Friend DlaPechati As String()
    Public NumberOfCopies As Integer = 1
    Public QuietErrorMode As Boolean
    Public BatchPlotProgress As Boolean

    Public Sub SetLayoutsToPlot(Layouts As Object)
        DlaPechati = If(CadDocuments.Est(Layouts), CType(Layouts, Array).Cast(Of Object).Select(Function(x) CStr(x)).ToArray(), Nothing)
    End Sub

    Public Sub StartBatchMode(Count As Integer)
    End Sub

    ''' <summary>
    ''' No preview window is shown, unlike in the host, and the result is always True.
    ''' </summary>
    Public Function DisplayPlotPreview(Preview As Integer) As Boolean
        Return True
    End Function

    Public Function PlotToDevice(Optional plotConfig As Object = Nothing) As Boolean
        Return Napechatat("", plotConfig)
    End Function

    Public Function PlotToFile(plotFile As String, Optional plotConfig As Object = Nothing) As Boolean
        Return Napechatat(IO.Path.GetFullPath(CadApplication.Put(plotFile)), plotConfig)
    End Function

    ' Plots the layouts set to plot (else the active one) and forgets that list, as the host does.
    Private Function Napechatat(Fail As String, plotConfig As Object) As Boolean
        Dim Listy = If(DlaPechati Is Nothing, {Dok.AktivList}, DlaPechati.Select(Function(n) CType(Dok.Listy(n), CadLayout)).ToArray())
        DlaPechati = Nothing
        Dim Papka = If(Environ("REVERS_CAD_PLOT_DIR"), "")
        If Papka = "" Then Papka = IO.Path.Combine(IO.Path.GetTempPath(), "revers_cad_plot")
        Directory.CreateDirectory(Papka)
        If Fail <> "" Then File.WriteAllText(Fail, "")
        For Each l In Listy
            Dim z = l.Zapis(If(CadDocuments.Est(plotConfig) AndAlso CStr(plotConfig) <> "", CStr(plotConfig), l.ConfigName), NumberOfCopies, Fail)
            Dim Nomer = Directory.GetFiles(Papka, "*.txt").Select(Function(f) Val(IO.Path.GetFileNameWithoutExtension(f))).DefaultIfEmpty(0).Max() + 1
            File.WriteAllText(IO.Path.Combine(Papka, CInt(Nomer).ToString("0000") & ".txt"), z)
            If Fail <> "" Then File.AppendAllText(Fail, z)
        Next
        Return True
    End Function
End Class
