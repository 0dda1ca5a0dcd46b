' Progress bar whose inner panel widens in proportion to Value over Maximum, with a centered
' caption painted on both panels; every property setter redraws at once.
Option Strict On
Public Class UserNewProgressBar

    Private _Maximum As Integer = 100
    Private _Value As Integer = 0
    Private _Text As String = ""

    Private ReadOnly Font1 As Font = New Font(SystemFonts.DefaultFont.Name, 10, FontStyle.Regular)
    Private ReadOnly Color1 As Brush = Brushes.Blue

    Public Property Maximum As Integer
        Get
            Return _Maximum
        End Get
        Set(value As Integer)
            ' Changing Maximum also zeroes progress and clears custom text, so set Maximum before
            ' Value.
            _Maximum = value
            _Value = 0
            _Text = ""
            Draw()
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return _Value
        End Get
        Set(value As Integer)
            _Value = value
            Draw()
        End Set
    End Property

    Public Property TextString As String
        Get
            Return _Text
        End Get
        Set(value As String)
            _Text = value
            Draw()
        End Set
    End Property

    Public Sub New()

        InitializeComponent()

        PolosaPanel.Location = New Point(-1, -1)

        _Maximum = 100
        _Value = 0
        _Text = ""
    End Sub

    Public Sub Draw()

        On Error Resume Next

        ' A zero Maximum is permanently changed to 1 so the divisions below never divide by zero.
        If _Maximum = 0 Then _Maximum = 1

        ' Example: Value 25, underlay width 200, Maximum 100 gives a bar 50 wide.
        PolosaPanel.Size = New Size(Convert.ToInt32(Math.Truncate(_Value) * PodlojkaPanel.Width / _Maximum), PodlojkaPanel.Height)

        ' Without custom text the caption is a whole-number percent: 37 of 150 gives 3700\150 =
        ' 24%.
        Dim [Each] = If(_Text = "", (_Value * 100 \ _Maximum).ToString() & "%", _Text)

        PodlojkaPanel.Refresh()
        Dim Grafika = PodlojkaPanel.CreateGraphics
        Dim Punkt1 = New PointF(CSng(PodlojkaPanel.Width / 2 - Grafika.MeasureString([Each], Font1).Width / 2),
                             CSng(PodlojkaPanel.Height / 2 - Grafika.MeasureString([Each], Font1).Height / 2))
        ' The same caption at the same point is drawn on both panels so it stays whole where the
        ' bar overlaps the underlay.
        Grafika.DrawString([Each], Font1, Color1, Punkt1)

        PolosaPanel.Refresh()

        Dim Grafika1 = PolosaPanel.CreateGraphics
        Grafika1.DrawString([Each], Font1, Color1, Punkt1)

    End Sub

End Class
