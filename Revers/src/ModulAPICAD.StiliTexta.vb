Imports System.Reflection
Imports System.Linq
Imports System.Windows.Forms

Partial Module ModulAPICAD
    ''' <summary>
    ''' Creates the named text style and sets its font, height, width factor and oblique angle; an
    ''' error at any step is skipped, so the later properties are still tried.
    ''' </summary>
    Public Sub TextStylesAdd(NameTextStyles As String, NameTextFont As String, Bold As Boolean, Italic As Boolean, TextStilVisota As Double,
                             Sjatie As Double, Naklon As Double)
        On Error Resume Next
        Dim TextStyles
        Select Case AppCADMarka
            Case "GstarCAD" 'GstarCAD
                TextStyles = ThisDrawing.TextStyles.Add(NameTextStyles)

            Case "AutoCAD" 'AutoCAD
                TextStyles = ThisDrawing.TextStyles.Add(NameTextStyles)
                ' For AutoCAD the style returned by Add is replaced by a fresh lookup of the same
                ' name.
                TextStyles = ThisDrawing.TextStyles.Item("" & NameTextStyles & "")

            Case "BricsCAD" 'BricsCAD
                TextStyles = ThisDrawing.TextStyles.Add(NameTextStyles)

            Case "NanoCAD" 'nanoCAD
                TextStyles = ThisDrawing.TextStyles.Add(NameTextStyles)

            Case Else
                TextStyles = ThisDrawing.TextStyles.Add(NameTextStyles)
        End Select
        ' A name containing .ttf is also set as the font file, and any error that raises is
        ' cleared.
        If NameTextFont.Contains(".ttf") Then
            TextStyles.FontFile = NameTextFont
            Err.Clear()
        End If
        If Not NameTextFont = "" Then
            TextStyles.SetFont(NameTextFont, Bold, Italic, 1, 0)
            ' On NanoCAD the Isociteur typeface is set back to an empty name after SetFont.
            If AppCADMarka = "NanoCAD" And NameTextFont = "Isociteur" Then
                TextStyles.SetFont("", Bold, Italic, 1, 0)
            End If
        End If
        Err.Clear()
        TextStyles.Height = TextStilVisota
        TextStyles.Width = Sjatie
        TextStyles.ObliqueAngle = Naklon
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Adds multiline text to the block named NameVkladka and returns it, or Nothing when
    ''' TextStroka is empty or the block is not found; the text gets style, height, attachment,
    ''' colour, layer and an optional 90 degree turn.
    ''' </summary>
    Public Function TextAddNameVkladka(NameVkladka As String, PointX As Double, PointY As Double, DlinaX As Double, Viravnivanie As Double,
                                       TextStroka As String, VisotaTeksta As Double, Povorot As Double, Treking As Double,
                                       TextStilName As String, Layer As String, NameColor As String)
        On Error Resume Next
        Dim TempText, TempSpace
        Dim ikk As Double
        Dim TextBaseA1(2) As Double
        If Not TextStroka = "" Then
            TextBaseA1(0) = PointX : TextBaseA1(1) = PointY : TextBaseA1(2) = 0
            If Not Treking = 1 Then
                Dim adSt As String
                Dim reSt As String
                ' Tracking is written as an inline \T code with a dot decimal separator; for
                ' example 1.5 printed as 1,5 under a comma culture gives {\T1.5;text}.
                adSt = CStr(Treking) : reSt = adSt.Replace(",", ".")
                TextStroka = "{\T" & reSt & ";" & TextStroka & "}"
            End If
            TempSpace = ThisDrawing.Blocks(NameVkladka)
            If TempSpace Is Nothing Then TempSpace = ThisDrawing.Blocks("" & NameVkladka & "")
            If TempSpace Is Nothing Then Return Nothing

            TempText = TempSpace.AddMText(TextBaseA1, DlinaX, TextStroka)

            Select Case AppCADMarka
                Case "NanoCAD"
                    ' On NanoCAD and BricsCAD, attachment 5 with a 90 degree turn moves the point
                    ' up by half the width before it is applied; for example width 100 at Y 50
                    ' becomes Y 100.
                    If Viravnivanie = 5 Then
                        If Povorot = 90 Then
                            TextBaseA1(1) += DlinaX / 2
                        End If
                    End If
                Case "BricsCAD"
                    If Viravnivanie = 5 Then
                        If Povorot = 90 Then
                            TextBaseA1(1) += DlinaX / 2
                        End If
                    End If
            End Select
            TempText.StyleName = TextStilName
            TempText.Height = VisotaTeksta
            TempText.AttachmentPoint = Viravnivanie
            TempText.InsertionPoint = TextBaseA1
            If Not NameColor = "" Then TempText.Color = NameColor
            If Not Layer = "" Then TempText.Layer = Layer
            If Povorot = 90 Then
                ' 1.570796 is π/2 radians, the 90 degrees tested above; the turn is made around
                ' the final insertion point.
                ikk = 1.570796
                TempText.Rotate(TextBaseA1, ikk)
            End If
        End If
        Return TempText
    End Function


End Module
