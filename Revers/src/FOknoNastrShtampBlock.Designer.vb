<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrShtampBlock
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
        Me.Check_Shifr = New System.Windows.Forms.CheckBox()
        Me.Text_ShifrAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_ShifrAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_ShifrAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_ShifrAtribut4 = New System.Windows.Forms.TextBox()
        Me.Check_NomerLista = New System.Windows.Forms.CheckBox()
        Me.Text_NomerListaAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaAtribut4 = New System.Windows.Forms.TextBox()
        Me.Check_VsegoListov = New System.Windows.Forms.CheckBox()
        Me.Text_VsegoListovAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovAtribut4 = New System.Windows.Forms.TextBox()
        Me.Check_Naimenovanie = New System.Windows.Forms.CheckBox()
        Me.Text_NaimenovanieAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut4 = New System.Windows.Forms.TextBox()
        Me.Check_NomerStranici = New System.Windows.Forms.CheckBox()
        Me.Text_NomerStraniciAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciAtribut4 = New System.Windows.Forms.TextBox()
        Me.Check_Revizia = New System.Windows.Forms.CheckBox()
        Me.Text_ReviziaAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_ReviziaAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_ReviziaAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_ReviziaAtribut4 = New System.Windows.Forms.TextBox()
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
        Me.Check_ShtampOtdelnimBlokom = New System.Windows.Forms.CheckBox()
        Me.Check_TolkoVneshiiRamka = New System.Windows.Forms.CheckBox()
        Me.Frame_Atributi.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_Atributi
        '
        Me.Frame_Atributi.Controls.Add(Me.Check_Shifr)
        Me.Frame_Atributi.Controls.Add(Me.Text_ShifrAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_ShifrAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_ShifrAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_ShifrAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Check_NomerLista)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerListaAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerListaAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerListaAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerListaAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Check_VsegoListov)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListovAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListovAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListovAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_VsegoListovAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Check_Naimenovanie)
        Me.Frame_Atributi.Controls.Add(Me.Text_NaimenovanieAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_NaimenovanieAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_NaimenovanieAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_NaimenovanieAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Check_NomerStranici)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStraniciAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStraniciAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStraniciAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_NomerStraniciAtribut4)
        Me.Frame_Atributi.Controls.Add(Me.Check_Revizia)
        Me.Frame_Atributi.Controls.Add(Me.Text_ReviziaAtribut1)
        Me.Frame_Atributi.Controls.Add(Me.Text_ReviziaAtribut2)
        Me.Frame_Atributi.Controls.Add(Me.Text_ReviziaAtribut3)
        Me.Frame_Atributi.Controls.Add(Me.Text_ReviziaAtribut4)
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
        Me.Frame_Atributi.Size = New System.Drawing.Size(560, 240)
        Me.Frame_Atributi.TabIndex = 0
        Me.Frame_Atributi.Text = "Frame_Atributi"
        '
        'Check_Shifr
        '
        Me.Check_Shifr.Checked = True
        Me.Check_Shifr.Location = New System.Drawing.Point(10, 20)
        Me.Check_Shifr.Name = "Check_Shifr"
        Me.Check_Shifr.Size = New System.Drawing.Size(150, 20)
        Me.Check_Shifr.TabIndex = 0
        Me.Check_Shifr.Text = "Check_Shifr"
        Me.Check_Shifr.UseVisualStyleBackColor = True
        '
        'Text_ShifrAtribut1
        '
        Me.Text_ShifrAtribut1.Location = New System.Drawing.Point(165, 20)
        Me.Text_ShifrAtribut1.Name = "Text_ShifrAtribut1"
        Me.Text_ShifrAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_ShifrAtribut1.TabIndex = 1
        '
        'Text_ShifrAtribut2
        '
        Me.Text_ShifrAtribut2.Location = New System.Drawing.Point(260, 20)
        Me.Text_ShifrAtribut2.Name = "Text_ShifrAtribut2"
        Me.Text_ShifrAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_ShifrAtribut2.TabIndex = 2
        '
        'Text_ShifrAtribut3
        '
        Me.Text_ShifrAtribut3.Location = New System.Drawing.Point(355, 20)
        Me.Text_ShifrAtribut3.Name = "Text_ShifrAtribut3"
        Me.Text_ShifrAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_ShifrAtribut3.TabIndex = 3
        '
        'Text_ShifrAtribut4
        '
        Me.Text_ShifrAtribut4.Location = New System.Drawing.Point(450, 20)
        Me.Text_ShifrAtribut4.Name = "Text_ShifrAtribut4"
        Me.Text_ShifrAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_ShifrAtribut4.TabIndex = 4
        '
        'Check_NomerLista
        '
        Me.Check_NomerLista.Checked = True
        Me.Check_NomerLista.Location = New System.Drawing.Point(10, 47)
        Me.Check_NomerLista.Name = "Check_NomerLista"
        Me.Check_NomerLista.Size = New System.Drawing.Size(150, 20)
        Me.Check_NomerLista.TabIndex = 5
        Me.Check_NomerLista.Text = "Check_NomerLista"
        Me.Check_NomerLista.UseVisualStyleBackColor = True
        '
        'Text_NomerListaAtribut1
        '
        Me.Text_NomerListaAtribut1.Location = New System.Drawing.Point(165, 47)
        Me.Text_NomerListaAtribut1.Name = "Text_NomerListaAtribut1"
        Me.Text_NomerListaAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerListaAtribut1.TabIndex = 6
        '
        'Text_NomerListaAtribut2
        '
        Me.Text_NomerListaAtribut2.Location = New System.Drawing.Point(260, 47)
        Me.Text_NomerListaAtribut2.Name = "Text_NomerListaAtribut2"
        Me.Text_NomerListaAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerListaAtribut2.TabIndex = 7
        '
        'Text_NomerListaAtribut3
        '
        Me.Text_NomerListaAtribut3.Location = New System.Drawing.Point(355, 47)
        Me.Text_NomerListaAtribut3.Name = "Text_NomerListaAtribut3"
        Me.Text_NomerListaAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerListaAtribut3.TabIndex = 8
        '
        'Text_NomerListaAtribut4
        '
        Me.Text_NomerListaAtribut4.Location = New System.Drawing.Point(450, 47)
        Me.Text_NomerListaAtribut4.Name = "Text_NomerListaAtribut4"
        Me.Text_NomerListaAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerListaAtribut4.TabIndex = 9
        '
        'Check_VsegoListov
        '
        Me.Check_VsegoListov.Checked = True
        Me.Check_VsegoListov.Location = New System.Drawing.Point(10, 74)
        Me.Check_VsegoListov.Name = "Check_VsegoListov"
        Me.Check_VsegoListov.Size = New System.Drawing.Size(150, 20)
        Me.Check_VsegoListov.TabIndex = 10
        Me.Check_VsegoListov.Text = "Check_VsegoListov"
        Me.Check_VsegoListov.UseVisualStyleBackColor = True
        '
        'Text_VsegoListovAtribut1
        '
        Me.Text_VsegoListovAtribut1.Location = New System.Drawing.Point(165, 74)
        Me.Text_VsegoListovAtribut1.Name = "Text_VsegoListovAtribut1"
        Me.Text_VsegoListovAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_VsegoListovAtribut1.TabIndex = 11
        '
        'Text_VsegoListovAtribut2
        '
        Me.Text_VsegoListovAtribut2.Location = New System.Drawing.Point(260, 74)
        Me.Text_VsegoListovAtribut2.Name = "Text_VsegoListovAtribut2"
        Me.Text_VsegoListovAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_VsegoListovAtribut2.TabIndex = 12
        '
        'Text_VsegoListovAtribut3
        '
        Me.Text_VsegoListovAtribut3.Location = New System.Drawing.Point(355, 74)
        Me.Text_VsegoListovAtribut3.Name = "Text_VsegoListovAtribut3"
        Me.Text_VsegoListovAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_VsegoListovAtribut3.TabIndex = 13
        '
        'Text_VsegoListovAtribut4
        '
        Me.Text_VsegoListovAtribut4.Location = New System.Drawing.Point(450, 74)
        Me.Text_VsegoListovAtribut4.Name = "Text_VsegoListovAtribut4"
        Me.Text_VsegoListovAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_VsegoListovAtribut4.TabIndex = 14
        '
        'Check_Naimenovanie
        '
        Me.Check_Naimenovanie.Checked = True
        Me.Check_Naimenovanie.Location = New System.Drawing.Point(10, 101)
        Me.Check_Naimenovanie.Name = "Check_Naimenovanie"
        Me.Check_Naimenovanie.Size = New System.Drawing.Size(150, 20)
        Me.Check_Naimenovanie.TabIndex = 15
        Me.Check_Naimenovanie.Text = "Check_Naimenovanie"
        Me.Check_Naimenovanie.UseVisualStyleBackColor = True
        '
        'Text_NaimenovanieAtribut1
        '
        Me.Text_NaimenovanieAtribut1.Location = New System.Drawing.Point(165, 101)
        Me.Text_NaimenovanieAtribut1.Name = "Text_NaimenovanieAtribut1"
        Me.Text_NaimenovanieAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_NaimenovanieAtribut1.TabIndex = 16
        '
        'Text_NaimenovanieAtribut2
        '
        Me.Text_NaimenovanieAtribut2.Location = New System.Drawing.Point(260, 101)
        Me.Text_NaimenovanieAtribut2.Name = "Text_NaimenovanieAtribut2"
        Me.Text_NaimenovanieAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_NaimenovanieAtribut2.TabIndex = 17
        '
        'Text_NaimenovanieAtribut3
        '
        Me.Text_NaimenovanieAtribut3.Location = New System.Drawing.Point(355, 101)
        Me.Text_NaimenovanieAtribut3.Name = "Text_NaimenovanieAtribut3"
        Me.Text_NaimenovanieAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_NaimenovanieAtribut3.TabIndex = 18
        '
        'Text_NaimenovanieAtribut4
        '
        Me.Text_NaimenovanieAtribut4.Location = New System.Drawing.Point(450, 101)
        Me.Text_NaimenovanieAtribut4.Name = "Text_NaimenovanieAtribut4"
        Me.Text_NaimenovanieAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_NaimenovanieAtribut4.TabIndex = 19
        '
        'Check_NomerStranici
        '
        Me.Check_NomerStranici.Checked = True
        Me.Check_NomerStranici.Location = New System.Drawing.Point(10, 128)
        Me.Check_NomerStranici.Name = "Check_NomerStranici"
        Me.Check_NomerStranici.Size = New System.Drawing.Size(150, 20)
        Me.Check_NomerStranici.TabIndex = 20
        Me.Check_NomerStranici.Text = "Check_NomerStranici"
        Me.Check_NomerStranici.UseVisualStyleBackColor = True
        '
        'Text_NomerStraniciAtribut1
        '
        Me.Text_NomerStraniciAtribut1.Location = New System.Drawing.Point(165, 128)
        Me.Text_NomerStraniciAtribut1.Name = "Text_NomerStraniciAtribut1"
        Me.Text_NomerStraniciAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerStraniciAtribut1.TabIndex = 21
        '
        'Text_NomerStraniciAtribut2
        '
        Me.Text_NomerStraniciAtribut2.Location = New System.Drawing.Point(260, 128)
        Me.Text_NomerStraniciAtribut2.Name = "Text_NomerStraniciAtribut2"
        Me.Text_NomerStraniciAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerStraniciAtribut2.TabIndex = 22
        '
        'Text_NomerStraniciAtribut3
        '
        Me.Text_NomerStraniciAtribut3.Location = New System.Drawing.Point(355, 128)
        Me.Text_NomerStraniciAtribut3.Name = "Text_NomerStraniciAtribut3"
        Me.Text_NomerStraniciAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerStraniciAtribut3.TabIndex = 23
        '
        'Text_NomerStraniciAtribut4
        '
        Me.Text_NomerStraniciAtribut4.Location = New System.Drawing.Point(450, 128)
        Me.Text_NomerStraniciAtribut4.Name = "Text_NomerStraniciAtribut4"
        Me.Text_NomerStraniciAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_NomerStraniciAtribut4.TabIndex = 24
        '
        'Check_Revizia
        '
        Me.Check_Revizia.Location = New System.Drawing.Point(10, 155)
        Me.Check_Revizia.Name = "Check_Revizia"
        Me.Check_Revizia.Size = New System.Drawing.Size(150, 20)
        Me.Check_Revizia.TabIndex = 25
        Me.Check_Revizia.Text = "Check_Revizia"
        Me.Check_Revizia.UseVisualStyleBackColor = True
        '
        'Text_ReviziaAtribut1
        '
        Me.Text_ReviziaAtribut1.Location = New System.Drawing.Point(165, 155)
        Me.Text_ReviziaAtribut1.Name = "Text_ReviziaAtribut1"
        Me.Text_ReviziaAtribut1.Size = New System.Drawing.Size(90, 20)
        Me.Text_ReviziaAtribut1.TabIndex = 26
        '
        'Text_ReviziaAtribut2
        '
        Me.Text_ReviziaAtribut2.Location = New System.Drawing.Point(260, 155)
        Me.Text_ReviziaAtribut2.Name = "Text_ReviziaAtribut2"
        Me.Text_ReviziaAtribut2.Size = New System.Drawing.Size(90, 20)
        Me.Text_ReviziaAtribut2.TabIndex = 27
        '
        'Text_ReviziaAtribut3
        '
        Me.Text_ReviziaAtribut3.Location = New System.Drawing.Point(355, 155)
        Me.Text_ReviziaAtribut3.Name = "Text_ReviziaAtribut3"
        Me.Text_ReviziaAtribut3.Size = New System.Drawing.Size(90, 20)
        Me.Text_ReviziaAtribut3.TabIndex = 28
        '
        'Text_ReviziaAtribut4
        '
        Me.Text_ReviziaAtribut4.Location = New System.Drawing.Point(450, 155)
        Me.Text_ReviziaAtribut4.Name = "Text_ReviziaAtribut4"
        Me.Text_ReviziaAtribut4.Size = New System.Drawing.Size(90, 20)
        Me.Text_ReviziaAtribut4.TabIndex = 29
        '
        'Text_ImiaAtribut0
        '
        Me.Text_ImiaAtribut0.Location = New System.Drawing.Point(10, 182)
        Me.Text_ImiaAtribut0.Name = "Text_ImiaAtribut0"
        Me.Text_ImiaAtribut0.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut0.TabIndex = 30
        '
        'Text_ImiaAtribut1
        '
        Me.Text_ImiaAtribut1.Location = New System.Drawing.Point(120, 182)
        Me.Text_ImiaAtribut1.Name = "Text_ImiaAtribut1"
        Me.Text_ImiaAtribut1.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut1.TabIndex = 31
        '
        'Text_ImiaAtribut2
        '
        Me.Text_ImiaAtribut2.Location = New System.Drawing.Point(230, 182)
        Me.Text_ImiaAtribut2.Name = "Text_ImiaAtribut2"
        Me.Text_ImiaAtribut2.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut2.TabIndex = 32
        '
        'Text_ImiaAtribut3
        '
        Me.Text_ImiaAtribut3.Location = New System.Drawing.Point(340, 182)
        Me.Text_ImiaAtribut3.Name = "Text_ImiaAtribut3"
        Me.Text_ImiaAtribut3.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut3.TabIndex = 33
        '
        'Text_ImiaAtribut4
        '
        Me.Text_ImiaAtribut4.Location = New System.Drawing.Point(450, 182)
        Me.Text_ImiaAtribut4.Name = "Text_ImiaAtribut4"
        Me.Text_ImiaAtribut4.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut4.TabIndex = 34
        '
        'Text_ImiaAtribut5
        '
        Me.Text_ImiaAtribut5.Location = New System.Drawing.Point(10, 209)
        Me.Text_ImiaAtribut5.Name = "Text_ImiaAtribut5"
        Me.Text_ImiaAtribut5.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut5.TabIndex = 35
        '
        'Text_ImiaAtribut6
        '
        Me.Text_ImiaAtribut6.Location = New System.Drawing.Point(120, 209)
        Me.Text_ImiaAtribut6.Name = "Text_ImiaAtribut6"
        Me.Text_ImiaAtribut6.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut6.TabIndex = 36
        '
        'Text_ImiaAtribut7
        '
        Me.Text_ImiaAtribut7.Location = New System.Drawing.Point(230, 209)
        Me.Text_ImiaAtribut7.Name = "Text_ImiaAtribut7"
        Me.Text_ImiaAtribut7.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut7.TabIndex = 37
        '
        'Text_ImiaAtribut8
        '
        Me.Text_ImiaAtribut8.Location = New System.Drawing.Point(340, 209)
        Me.Text_ImiaAtribut8.Name = "Text_ImiaAtribut8"
        Me.Text_ImiaAtribut8.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut8.TabIndex = 38
        '
        'Text_ImiaAtribut9
        '
        Me.Text_ImiaAtribut9.Location = New System.Drawing.Point(450, 209)
        Me.Text_ImiaAtribut9.Name = "Text_ImiaAtribut9"
        Me.Text_ImiaAtribut9.Size = New System.Drawing.Size(100, 20)
        Me.Text_ImiaAtribut9.TabIndex = 39
        '
        'Check_ShtampOtdelnimBlokom
        '
        Me.Check_ShtampOtdelnimBlokom.Location = New System.Drawing.Point(3, 282)
        Me.Check_ShtampOtdelnimBlokom.Name = "Check_ShtampOtdelnimBlokom"
        Me.Check_ShtampOtdelnimBlokom.Size = New System.Drawing.Size(560, 20)
        Me.Check_ShtampOtdelnimBlokom.TabIndex = 1
        Me.Check_ShtampOtdelnimBlokom.Text = "Check_ShtampOtdelnimBlokom"
        Me.Check_ShtampOtdelnimBlokom.UseVisualStyleBackColor = True
        '
        'Check_TolkoVneshiiRamka
        '
        Me.Check_TolkoVneshiiRamka.Location = New System.Drawing.Point(3, 307)
        Me.Check_TolkoVneshiiRamka.Name = "Check_TolkoVneshiiRamka"
        Me.Check_TolkoVneshiiRamka.Size = New System.Drawing.Size(560, 20)
        Me.Check_TolkoVneshiiRamka.TabIndex = 2
        Me.Check_TolkoVneshiiRamka.Text = "Check_TolkoVneshiiRamka"
        Me.Check_TolkoVneshiiRamka.UseVisualStyleBackColor = True
        '
        'FOknoNastrShtampBlock
        '
        Me.ClientSize = New System.Drawing.Size(570, 335)
        Me.Controls.Add(Me.Frame_Atributi)
        Me.Controls.Add(Me.Check_ShtampOtdelnimBlokom)
        Me.Controls.Add(Me.Check_TolkoVneshiiRamka)
        Me.Name = "FOknoNastrShtampBlock"
        Me.Text = "FOknoNastrShtampBlock"
        Me.Frame_Atributi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Frame_Atributi As System.Windows.Forms.GroupBox
    Public WithEvents Check_Shifr As System.Windows.Forms.CheckBox
    Public WithEvents Text_ShifrAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerListaAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Check_VsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Text_VsegoListovAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Check_Naimenovanie As System.Windows.Forms.CheckBox
    Public WithEvents Text_NaimenovanieAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerStraniciAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciAtribut4 As System.Windows.Forms.TextBox
    Public WithEvents Check_Revizia As System.Windows.Forms.CheckBox
    Public WithEvents Text_ReviziaAtribut1 As System.Windows.Forms.TextBox
    Public WithEvents Text_ReviziaAtribut2 As System.Windows.Forms.TextBox
    Public WithEvents Text_ReviziaAtribut3 As System.Windows.Forms.TextBox
    Public WithEvents Text_ReviziaAtribut4 As System.Windows.Forms.TextBox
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
    Public WithEvents Check_ShtampOtdelnimBlokom As System.Windows.Forms.CheckBox
    Public WithEvents Check_TolkoVneshiiRamka As System.Windows.Forms.CheckBox
End Class
