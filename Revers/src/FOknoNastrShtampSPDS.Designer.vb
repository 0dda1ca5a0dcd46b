<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrShtampSPDS
    Inherits FOknoNastrPanel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame_Atributi = New System.Windows.Forms.GroupBox()
        Me.Text_Shifr1 = New System.Windows.Forms.TextBox()
        Me.Text_Shifr2 = New System.Windows.Forms.TextBox()
        Me.Text_Shifr3 = New System.Windows.Forms.TextBox()
        Me.Text_NomerLista1 = New System.Windows.Forms.TextBox()
        Me.Text_NomerLista2 = New System.Windows.Forms.TextBox()
        Me.Text_NomerLista3 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListov1 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListov2 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListov3 = New System.Windows.Forms.TextBox()
        Me.Text_Naimenovanie1 = New System.Windows.Forms.TextBox()
        Me.Text_Naimenovanie2 = New System.Windows.Forms.TextBox()
        Me.Text_Naimenovanie3 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStranici1 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStranici2 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStranici3 = New System.Windows.Forms.TextBox()
        Me.Text_OtstupSnizu1 = New System.Windows.Forms.TextBox()
        Me.Text_OtstupSnizu2 = New System.Windows.Forms.TextBox()
        Me.Text_OtstupSnizu3 = New System.Windows.Forms.TextBox()
        Me.Text_Revizia1 = New System.Windows.Forms.TextBox()
        Me.Text_Revizia2 = New System.Windows.Forms.TextBox()
        Me.Text_Revizia3 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut0 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut4 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut5 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut6 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut7 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut8 = New System.Windows.Forms.TextBox()
        Me.Text_ImiaAtribut9 = New System.Windows.Forms.TextBox()
        Me.Check_AutoMashtabSPDS = New System.Windows.Forms.CheckBox()
        Me.Check_SPDSShtampOtdelnimBlokom = New System.Windows.Forms.CheckBox()
        Me.Check_SPDSShtampOtdelnimiTekstami = New System.Windows.Forms.CheckBox()
        Me.Frame_Atributi.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_Atributi
        '
        Me.Frame_Atributi.Controls.Add(Me.Text_Shifr1)
        Me.Frame_Atributi.Controls.Add(Me.Text_Shifr2)
        Me.Frame_Atributi.Controls.Add(Me.Text_Shifr3)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerLista1)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerLista2)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerLista3)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListov1)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListov2)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListov3)
        Me.Frame_Atributi.Controls.Add(Me.Text_Naimenovanie1)
        Me.Frame_Atributi.Controls.Add(Me.Text_Naimenovanie2)
        Me.Frame_Atributi.Controls.Add(Me.Text_Naimenovanie3)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStranici1)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStranici2)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStranici3)
        Me.Frame_Atributi.Controls.Add(Me.Text_OtstupSnizu1)
        Me.Frame_Atributi.Controls.Add(Me.Text_OtstupSnizu2)
        Me.Frame_Atributi.Controls.Add(Me.Text_OtstupSnizu3)
        Me.Frame_Atributi.Controls.Add(Me.Text_Revizia1)
        Me.Frame_Atributi.Controls.Add(Me.Text_Revizia2)
        Me.Frame_Atributi.Controls.Add(Me.Text_Revizia3)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut0)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut5)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut6)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut7)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut8)
        Me.Frame_Atributi.Controls.Add(Me.Text_ImiaAtribut9)
        Me.Frame_Atributi.Location = New System.Drawing.Point(3, 35)
        Me.Frame_Atributi.Name = "Frame_Atributi"
        Me.Frame_Atributi.Size = New System.Drawing.Size(560, 265)
        Me.Frame_Atributi.TabIndex = 0
        Me.Frame_Atributi.Text = "Frame_Atributi"
        '
        'Text_Shifr1
        '
        Me.Text_Shifr1.Location = New System.Drawing.Point(10, 20)
        Me.Text_Shifr1.Name = "Text_Shifr1"
        Me.Text_Shifr1.Size = New System.Drawing.Size(170, 20)
        Me.Text_Shifr1.TabIndex = 0
        '
        'Text_Shifr2
        '
        Me.Text_Shifr2.Location = New System.Drawing.Point(190, 20)
        Me.Text_Shifr2.Name = "Text_Shifr2"
        Me.Text_Shifr2.Size = New System.Drawing.Size(170, 20)
        Me.Text_Shifr2.TabIndex = 1
        '
        'Text_Shifr3
        '
        Me.Text_Shifr3.Location = New System.Drawing.Point(370, 20)
        Me.Text_Shifr3.Name = "Text_Shifr3"
        Me.Text_Shifr3.Size = New System.Drawing.Size(170, 20)
        Me.Text_Shifr3.TabIndex = 2
        '
        'Text_NomerLista1
        '
        Me.Text_NomerLista1.Location = New System.Drawing.Point(10, 47)
        Me.Text_NomerLista1.Name = "Text_NomerLista1"
        Me.Text_NomerLista1.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerLista1.TabIndex = 3
        '
        'Text_NomerLista2
        '
        Me.Text_NomerLista2.Location = New System.Drawing.Point(190, 47)
        Me.Text_NomerLista2.Name = "Text_NomerLista2"
        Me.Text_NomerLista2.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerLista2.TabIndex = 4
        '
        'Text_NomerLista3
        '
        Me.Text_NomerLista3.Location = New System.Drawing.Point(370, 47)
        Me.Text_NomerLista3.Name = "Text_NomerLista3"
        Me.Text_NomerLista3.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerLista3.TabIndex = 5
        '
        'Text_VsegoListov1
        '
        Me.Text_VsegoListov1.Location = New System.Drawing.Point(10, 74)
        Me.Text_VsegoListov1.Name = "Text_VsegoListov1"
        Me.Text_VsegoListov1.Size = New System.Drawing.Size(170, 20)
        Me.Text_VsegoListov1.TabIndex = 6
        '
        'Text_VsegoListov2
        '
        Me.Text_VsegoListov2.Location = New System.Drawing.Point(190, 74)
        Me.Text_VsegoListov2.Name = "Text_VsegoListov2"
        Me.Text_VsegoListov2.Size = New System.Drawing.Size(170, 20)
        Me.Text_VsegoListov2.TabIndex = 7
        '
        'Text_VsegoListov3
        '
        Me.Text_VsegoListov3.Location = New System.Drawing.Point(370, 74)
        Me.Text_VsegoListov3.Name = "Text_VsegoListov3"
        Me.Text_VsegoListov3.Size = New System.Drawing.Size(170, 20)
        Me.Text_VsegoListov3.TabIndex = 8
        '
        'Text_Naimenovanie1
        '
        Me.Text_Naimenovanie1.Location = New System.Drawing.Point(10, 101)
        Me.Text_Naimenovanie1.Name = "Text_Naimenovanie1"
        Me.Text_Naimenovanie1.Size = New System.Drawing.Size(170, 20)
        Me.Text_Naimenovanie1.TabIndex = 9
        '
        'Text_Naimenovanie2
        '
        Me.Text_Naimenovanie2.Location = New System.Drawing.Point(190, 101)
        Me.Text_Naimenovanie2.Name = "Text_Naimenovanie2"
        Me.Text_Naimenovanie2.Size = New System.Drawing.Size(170, 20)
        Me.Text_Naimenovanie2.TabIndex = 10
        '
        'Text_Naimenovanie3
        '
        Me.Text_Naimenovanie3.Location = New System.Drawing.Point(370, 101)
        Me.Text_Naimenovanie3.Name = "Text_Naimenovanie3"
        Me.Text_Naimenovanie3.Size = New System.Drawing.Size(170, 20)
        Me.Text_Naimenovanie3.TabIndex = 11
        '
        'Text_NomerStranici1
        '
        Me.Text_NomerStranici1.Location = New System.Drawing.Point(10, 128)
        Me.Text_NomerStranici1.Name = "Text_NomerStranici1"
        Me.Text_NomerStranici1.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerStranici1.TabIndex = 12
        '
        'Text_NomerStranici2
        '
        Me.Text_NomerStranici2.Location = New System.Drawing.Point(190, 128)
        Me.Text_NomerStranici2.Name = "Text_NomerStranici2"
        Me.Text_NomerStranici2.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerStranici2.TabIndex = 13
        '
        'Text_NomerStranici3
        '
        Me.Text_NomerStranici3.Location = New System.Drawing.Point(370, 128)
        Me.Text_NomerStranici3.Name = "Text_NomerStranici3"
        Me.Text_NomerStranici3.Size = New System.Drawing.Size(170, 20)
        Me.Text_NomerStranici3.TabIndex = 14
        '
        'Text_OtstupSnizu1
        '
        Me.Text_OtstupSnizu1.Location = New System.Drawing.Point(10, 155)
        Me.Text_OtstupSnizu1.Name = "Text_OtstupSnizu1"
        Me.Text_OtstupSnizu1.Size = New System.Drawing.Size(170, 20)
        Me.Text_OtstupSnizu1.TabIndex = 15
        '
        'Text_OtstupSnizu2
        '
        Me.Text_OtstupSnizu2.Location = New System.Drawing.Point(190, 155)
        Me.Text_OtstupSnizu2.Name = "Text_OtstupSnizu2"
        Me.Text_OtstupSnizu2.Size = New System.Drawing.Size(170, 20)
        Me.Text_OtstupSnizu2.TabIndex = 16
        '
        'Text_OtstupSnizu3
        '
        Me.Text_OtstupSnizu3.Location = New System.Drawing.Point(370, 155)
        Me.Text_OtstupSnizu3.Name = "Text_OtstupSnizu3"
        Me.Text_OtstupSnizu3.Size = New System.Drawing.Size(170, 20)
        Me.Text_OtstupSnizu3.TabIndex = 17
        '
        'Text_Revizia1
        '
        Me.Text_Revizia1.Location = New System.Drawing.Point(10, 182)
        Me.Text_Revizia1.Name = "Text_Revizia1"
        Me.Text_Revizia1.Size = New System.Drawing.Size(170, 20)
        Me.Text_Revizia1.TabIndex = 18
        '
        'Text_Revizia2
        '
        Me.Text_Revizia2.Location = New System.Drawing.Point(190, 182)
        Me.Text_Revizia2.Name = "Text_Revizia2"
        Me.Text_Revizia2.Size = New System.Drawing.Size(170, 20)
        Me.Text_Revizia2.TabIndex = 19
        '
        'Text_Revizia3
        '
        Me.Text_Revizia3.Location = New System.Drawing.Point(370, 182)
        Me.Text_Revizia3.Name = "Text_Revizia3"
        Me.Text_Revizia3.Size = New System.Drawing.Size(170, 20)
        Me.Text_Revizia3.TabIndex = 20
        '
        'Text_ImiaAtribut0
        '
        Me.Text_ImiaAtribut0.Location = New System.Drawing.Point(10, 209)
        Me.Text_ImiaAtribut0.Name = "Text_ImiaAtribut0"
        Me.Text_ImiaAtribut0.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut0.TabIndex = 21
        '
        'Text_ImiaAtribut1
        '
        Me.Text_ImiaAtribut1.Location = New System.Drawing.Point(120, 209)
        Me.Text_ImiaAtribut1.Name = "Text_ImiaAtribut1"
        Me.Text_ImiaAtribut1.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut1.TabIndex = 22
        '
        'Text_ImiaAtribut2
        '
        Me.Text_ImiaAtribut2.Location = New System.Drawing.Point(230, 209)
        Me.Text_ImiaAtribut2.Name = "Text_ImiaAtribut2"
        Me.Text_ImiaAtribut2.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut2.TabIndex = 23
        '
        'Text_ImiaAtribut3
        '
        Me.Text_ImiaAtribut3.Location = New System.Drawing.Point(340, 209)
        Me.Text_ImiaAtribut3.Name = "Text_ImiaAtribut3"
        Me.Text_ImiaAtribut3.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut3.TabIndex = 24
        '
        'Text_ImiaAtribut4
        '
        Me.Text_ImiaAtribut4.Location = New System.Drawing.Point(450, 209)
        Me.Text_ImiaAtribut4.Name = "Text_ImiaAtribut4"
        Me.Text_ImiaAtribut4.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut4.TabIndex = 25
        '
        'Text_ImiaAtribut5
        '
        Me.Text_ImiaAtribut5.Location = New System.Drawing.Point(10, 236)
        Me.Text_ImiaAtribut5.Name = "Text_ImiaAtribut5"
        Me.Text_ImiaAtribut5.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut5.TabIndex = 26
        '
        'Text_ImiaAtribut6
        '
        Me.Text_ImiaAtribut6.Location = New System.Drawing.Point(120, 236)
        Me.Text_ImiaAtribut6.Name = "Text_ImiaAtribut6"
        Me.Text_ImiaAtribut6.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut6.TabIndex = 27
        '
        'Text_ImiaAtribut7
        '
        Me.Text_ImiaAtribut7.Location = New System.Drawing.Point(230, 236)
        Me.Text_ImiaAtribut7.Name = "Text_ImiaAtribut7"
        Me.Text_ImiaAtribut7.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut7.TabIndex = 28
        '
        'Text_ImiaAtribut8
        '
        Me.Text_ImiaAtribut8.Location = New System.Drawing.Point(340, 236)
        Me.Text_ImiaAtribut8.Name = "Text_ImiaAtribut8"
        Me.Text_ImiaAtribut8.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut8.TabIndex = 29
        '
        'Text_ImiaAtribut9
        '
        Me.Text_ImiaAtribut9.Location = New System.Drawing.Point(450, 236)
        Me.Text_ImiaAtribut9.Name = "Text_ImiaAtribut9"
        Me.Text_ImiaAtribut9.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut9.TabIndex = 30
        '
        'Check_AutoMashtabSPDS
        '
        Me.Check_AutoMashtabSPDS.Checked = True
        Me.Check_AutoMashtabSPDS.Location = New System.Drawing.Point(3, 307)
        Me.Check_AutoMashtabSPDS.Name = "Check_AutoMashtabSPDS"
        Me.Check_AutoMashtabSPDS.Size = New System.Drawing.Size(560, 20)
        Me.Check_AutoMashtabSPDS.TabIndex = 1
        Me.Check_AutoMashtabSPDS.Text = "Check_AutoMashtabSPDS"
        Me.Check_AutoMashtabSPDS.UseVisualStyleBackColor = True
        '
        'Check_SPDSShtampOtdelnimBlokom
        '
        Me.Check_SPDSShtampOtdelnimBlokom.Location = New System.Drawing.Point(3, 332)
        Me.Check_SPDSShtampOtdelnimBlokom.Name = "Check_SPDSShtampOtdelnimBlokom"
        Me.Check_SPDSShtampOtdelnimBlokom.Size = New System.Drawing.Size(560, 20)
        Me.Check_SPDSShtampOtdelnimBlokom.TabIndex = 2
        Me.Check_SPDSShtampOtdelnimBlokom.Text = "Check_SPDSShtampOtdelnimBlokom"
        Me.Check_SPDSShtampOtdelnimBlokom.UseVisualStyleBackColor = True
        '
        'Check_SPDSShtampOtdelnimiTekstami
        '
        Me.Check_SPDSShtampOtdelnimiTekstami.Location = New System.Drawing.Point(3, 357)
        Me.Check_SPDSShtampOtdelnimiTekstami.Name = "Check_SPDSShtampOtdelnimiTekstami"
        Me.Check_SPDSShtampOtdelnimiTekstami.Size = New System.Drawing.Size(560, 20)
        Me.Check_SPDSShtampOtdelnimiTekstami.TabIndex = 3
        Me.Check_SPDSShtampOtdelnimiTekstami.Text = "Check_SPDSShtampOtdelnimiTekstami"
        Me.Check_SPDSShtampOtdelnimiTekstami.UseVisualStyleBackColor = True
        '
        'FOknoNastrShtampSPDS
        '
        Me.ClientSize = New System.Drawing.Size(570, 385)
        Me.Controls.Add(Me.Frame_Atributi)
        Me.Controls.Add(Me.Check_AutoMashtabSPDS)
        Me.Controls.Add(Me.Check_SPDSShtampOtdelnimBlokom)
        Me.Controls.Add(Me.Check_SPDSShtampOtdelnimiTekstami)
        Me.Name = "FOknoNastrShtampSPDS"
        Me.Text = "FOknoNastrShtampSPDS"
        Me.Frame_Atributi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Frame_Atributi As System.Windows.Forms.GroupBox
    Public WithEvents Text_Shifr1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Shifr2 As System.Windows.Forms.TextBox
    Public WithEvents Text_Shifr3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerLista1 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerLista2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerLista3 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListov1 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListov2 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListov3 As System.Windows.Forms.TextBox
    Public WithEvents Text_Naimenovanie1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Naimenovanie2 As System.Windows.Forms.TextBox
    Public WithEvents Text_Naimenovanie3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStranici1 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStranici2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStranici3 As System.Windows.Forms.TextBox
    Public WithEvents Text_OtstupSnizu1 As System.Windows.Forms.TextBox
    Public WithEvents Text_OtstupSnizu2 As System.Windows.Forms.TextBox
    Public WithEvents Text_OtstupSnizu3 As System.Windows.Forms.TextBox
    Public WithEvents Text_Revizia1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Revizia2 As System.Windows.Forms.TextBox
    Public WithEvents Text_Revizia3 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut0 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut5 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut6 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut7 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut8 As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut9 As System.Windows.Forms.TextBox
    Public WithEvents Check_AutoMashtabSPDS As System.Windows.Forms.CheckBox
    Public WithEvents Check_SPDSShtampOtdelnimBlokom As System.Windows.Forms.CheckBox
    Public WithEvents Check_SPDSShtampOtdelnimiTekstami As System.Windows.Forms.CheckBox
End Class
