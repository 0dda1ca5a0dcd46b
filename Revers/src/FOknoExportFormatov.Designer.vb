<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoExportFormatov
    Inherits System.Windows.Forms.Form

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
    Public WithEvents Text_Polzovatel0 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel2 As System.Windows.Forms.TextBox
    Public WithEvents Frame_FormatNomer As System.Windows.Forms.GroupBox
    Public WithEvents Option_FormatOrigNomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format00Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format0000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Text_StrokaNameFile As System.Windows.Forms.TextBox
    Public WithEvents Check_TranslitGOST52535 As System.Windows.Forms.CheckBox
    Public WithEvents Check_TranslitZakaz1 As System.Windows.Forms.CheckBox
    Public WithEvents Check_TextPerPlan As System.Windows.Forms.CheckBox
    Public WithEvents Frame_TextPerPlan As System.Windows.Forms.GroupBox
    Public WithEvents Option_TextPerPlanVersia0 As System.Windows.Forms.RadioButton
    Public WithEvents Option_TextPerPlanVersia1 As System.Windows.Forms.RadioButton
    Public WithEvents Option_TextPerPlanVersia2 As System.Windows.Forms.RadioButton
    Public WithEvents Check_PeremestitVNoli As System.Windows.Forms.CheckBox
    Public WithEvents Frame_SaveFile As System.Windows.Forms.GroupBox
    Public WithEvents Option_SaveFileVozle As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToFolder As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToSubFolder As System.Windows.Forms.RadioButton
    Public WithEvents Text_PutSaveKuda As System.Windows.Forms.TextBox
    Public WithEvents Text_NamePapkaSave As System.Windows.Forms.TextBox
    Public WithEvents Text_NameZamenitShto As System.Windows.Forms.TextBox
    Public WithEvents Text_NameZamenitNa As System.Windows.Forms.TextBox
    Public WithEvents Button_Export As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox()
        Me.Frame_FormatNomer = New System.Windows.Forms.GroupBox()
        Me.Option_FormatOrigNomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format00Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format000Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format0000Nomer = New System.Windows.Forms.RadioButton()
        Me.Text_StrokaNameFile = New System.Windows.Forms.TextBox()
        Me.Check_TranslitGOST52535 = New System.Windows.Forms.CheckBox()
        Me.Check_TranslitZakaz1 = New System.Windows.Forms.CheckBox()
        Me.Check_TextPerPlan = New System.Windows.Forms.CheckBox()
        Me.Frame_TextPerPlan = New System.Windows.Forms.GroupBox()
        Me.Option_TextPerPlanVersia0 = New System.Windows.Forms.RadioButton()
        Me.Option_TextPerPlanVersia1 = New System.Windows.Forms.RadioButton()
        Me.Option_TextPerPlanVersia2 = New System.Windows.Forms.RadioButton()
        Me.Check_PeremestitVNoli = New System.Windows.Forms.CheckBox()
        Me.Frame_SaveFile = New System.Windows.Forms.GroupBox()
        Me.Option_SaveFileVozle = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToFolder = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToSubFolder = New System.Windows.Forms.RadioButton()
        Me.Text_PutSaveKuda = New System.Windows.Forms.TextBox()
        Me.Text_NamePapkaSave = New System.Windows.Forms.TextBox()
        Me.Text_NameZamenitShto = New System.Windows.Forms.TextBox()
        Me.Text_NameZamenitNa = New System.Windows.Forms.TextBox()
        Me.Button_Export = New System.Windows.Forms.Button()
        Me.Frame_FormatNomer.SuspendLayout()
        Me.Frame_TextPerPlan.SuspendLayout()
        Me.Frame_SaveFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_Polzovatel0
        '
        Me.Text_Polzovatel0.Location = New System.Drawing.Point(12, 12)
        Me.Text_Polzovatel0.Name = "Text_Polzovatel0"
        Me.Text_Polzovatel0.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel0.TabIndex = 0
        '
        'Text_Polzovatel1
        '
        Me.Text_Polzovatel1.Location = New System.Drawing.Point(12, 36)
        Me.Text_Polzovatel1.Name = "Text_Polzovatel1"
        Me.Text_Polzovatel1.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel1.TabIndex = 1
        '
        'Text_Polzovatel2
        '
        Me.Text_Polzovatel2.Location = New System.Drawing.Point(12, 60)
        Me.Text_Polzovatel2.Name = "Text_Polzovatel2"
        Me.Text_Polzovatel2.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel2.TabIndex = 2
        '
        'Frame_FormatNomer
        '
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatOrigNomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format00Nomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format000Nomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format0000Nomer)
        Me.Frame_FormatNomer.Location = New System.Drawing.Point(12, 84)
        Me.Frame_FormatNomer.Name = "Frame_FormatNomer"
        Me.Frame_FormatNomer.Size = New System.Drawing.Size(230, 122)
        Me.Frame_FormatNomer.TabIndex = 3
        Me.Frame_FormatNomer.Text = "Frame_FormatNomer"
        '
        'Option_FormatOrigNomer
        '
        Me.Option_FormatOrigNomer.Location = New System.Drawing.Point(6, 18)
        Me.Option_FormatOrigNomer.Name = "Option_FormatOrigNomer"
        Me.Option_FormatOrigNomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_FormatOrigNomer.TabIndex = 4
        Me.Option_FormatOrigNomer.Checked = True
        Me.Option_FormatOrigNomer.Text = "Option_FormatOrigNomer"
        Me.Option_FormatOrigNomer.UseVisualStyleBackColor = True
        '
        'Option_Format00Nomer
        '
        Me.Option_Format00Nomer.Location = New System.Drawing.Point(6, 42)
        Me.Option_Format00Nomer.Name = "Option_Format00Nomer"
        Me.Option_Format00Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format00Nomer.TabIndex = 5
        Me.Option_Format00Nomer.Text = "Option_Format00Nomer"
        Me.Option_Format00Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format000Nomer
        '
        Me.Option_Format000Nomer.Location = New System.Drawing.Point(6, 66)
        Me.Option_Format000Nomer.Name = "Option_Format000Nomer"
        Me.Option_Format000Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format000Nomer.TabIndex = 6
        Me.Option_Format000Nomer.Text = "Option_Format000Nomer"
        Me.Option_Format000Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format0000Nomer
        '
        Me.Option_Format0000Nomer.Location = New System.Drawing.Point(6, 90)
        Me.Option_Format0000Nomer.Name = "Option_Format0000Nomer"
        Me.Option_Format0000Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format0000Nomer.TabIndex = 7
        Me.Option_Format0000Nomer.Text = "Option_Format0000Nomer"
        Me.Option_Format0000Nomer.UseVisualStyleBackColor = True
        '
        'Text_StrokaNameFile
        '
        Me.Text_StrokaNameFile.Location = New System.Drawing.Point(12, 210)
        Me.Text_StrokaNameFile.Name = "Text_StrokaNameFile"
        Me.Text_StrokaNameFile.Size = New System.Drawing.Size(230, 22)
        Me.Text_StrokaNameFile.TabIndex = 8
        '
        'Check_TranslitGOST52535
        '
        Me.Check_TranslitGOST52535.Location = New System.Drawing.Point(12, 234)
        Me.Check_TranslitGOST52535.Name = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitGOST52535.TabIndex = 9
        Me.Check_TranslitGOST52535.Text = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.UseVisualStyleBackColor = True
        '
        'Check_TranslitZakaz1
        '
        Me.Check_TranslitZakaz1.Location = New System.Drawing.Point(12, 258)
        Me.Check_TranslitZakaz1.Name = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitZakaz1.TabIndex = 10
        Me.Check_TranslitZakaz1.Text = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.UseVisualStyleBackColor = True
        '
        'Check_TextPerPlan
        '
        Me.Check_TextPerPlan.Location = New System.Drawing.Point(12, 282)
        Me.Check_TextPerPlan.Name = "Check_TextPerPlan"
        Me.Check_TextPerPlan.Size = New System.Drawing.Size(230, 22)
        Me.Check_TextPerPlan.TabIndex = 11
        Me.Check_TextPerPlan.Text = "Check_TextPerPlan"
        Me.Check_TextPerPlan.UseVisualStyleBackColor = True
        '
        'Frame_TextPerPlan
        '
        Me.Frame_TextPerPlan.Controls.Add(Me.Option_TextPerPlanVersia0)
        Me.Frame_TextPerPlan.Controls.Add(Me.Option_TextPerPlanVersia1)
        Me.Frame_TextPerPlan.Controls.Add(Me.Option_TextPerPlanVersia2)
        Me.Frame_TextPerPlan.Location = New System.Drawing.Point(12, 306)
        Me.Frame_TextPerPlan.Name = "Frame_TextPerPlan"
        Me.Frame_TextPerPlan.Size = New System.Drawing.Size(230, 98)
        Me.Frame_TextPerPlan.TabIndex = 12
        Me.Frame_TextPerPlan.Text = "Frame_TextPerPlan"
        '
        'Option_TextPerPlanVersia0
        '
        Me.Option_TextPerPlanVersia0.Location = New System.Drawing.Point(6, 18)
        Me.Option_TextPerPlanVersia0.Name = "Option_TextPerPlanVersia0"
        Me.Option_TextPerPlanVersia0.Size = New System.Drawing.Size(218, 22)
        Me.Option_TextPerPlanVersia0.TabIndex = 13
        Me.Option_TextPerPlanVersia0.Checked = True
        Me.Option_TextPerPlanVersia0.Text = "Option_TextPerPlanVersia0"
        Me.Option_TextPerPlanVersia0.UseVisualStyleBackColor = True
        '
        'Option_TextPerPlanVersia1
        '
        Me.Option_TextPerPlanVersia1.Location = New System.Drawing.Point(6, 42)
        Me.Option_TextPerPlanVersia1.Name = "Option_TextPerPlanVersia1"
        Me.Option_TextPerPlanVersia1.Size = New System.Drawing.Size(218, 22)
        Me.Option_TextPerPlanVersia1.TabIndex = 14
        Me.Option_TextPerPlanVersia1.Text = "Option_TextPerPlanVersia1"
        Me.Option_TextPerPlanVersia1.UseVisualStyleBackColor = True
        '
        'Option_TextPerPlanVersia2
        '
        Me.Option_TextPerPlanVersia2.Location = New System.Drawing.Point(6, 66)
        Me.Option_TextPerPlanVersia2.Name = "Option_TextPerPlanVersia2"
        Me.Option_TextPerPlanVersia2.Size = New System.Drawing.Size(218, 22)
        Me.Option_TextPerPlanVersia2.TabIndex = 15
        Me.Option_TextPerPlanVersia2.Text = "Option_TextPerPlanVersia2"
        Me.Option_TextPerPlanVersia2.UseVisualStyleBackColor = True
        '
        'Check_PeremestitVNoli
        '
        Me.Check_PeremestitVNoli.Location = New System.Drawing.Point(12, 408)
        Me.Check_PeremestitVNoli.Name = "Check_PeremestitVNoli"
        Me.Check_PeremestitVNoli.Size = New System.Drawing.Size(230, 22)
        Me.Check_PeremestitVNoli.TabIndex = 16
        Me.Check_PeremestitVNoli.Text = "Check_PeremestitVNoli"
        Me.Check_PeremestitVNoli.UseVisualStyleBackColor = True
        '
        'Frame_SaveFile
        '
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileVozle)
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToFolder)
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToSubFolder)
        Me.Frame_SaveFile.Location = New System.Drawing.Point(12, 432)
        Me.Frame_SaveFile.Name = "Frame_SaveFile"
        Me.Frame_SaveFile.Size = New System.Drawing.Size(230, 98)
        Me.Frame_SaveFile.TabIndex = 17
        Me.Frame_SaveFile.Text = "Frame_SaveFile"
        '
        'Option_SaveFileVozle
        '
        Me.Option_SaveFileVozle.Location = New System.Drawing.Point(6, 18)
        Me.Option_SaveFileVozle.Name = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileVozle.TabIndex = 18
        Me.Option_SaveFileVozle.Checked = True
        Me.Option_SaveFileVozle.Text = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToFolder
        '
        Me.Option_SaveFileToFolder.Location = New System.Drawing.Point(6, 42)
        Me.Option_SaveFileToFolder.Name = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileToFolder.TabIndex = 19
        Me.Option_SaveFileToFolder.Text = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToSubFolder
        '
        Me.Option_SaveFileToSubFolder.Location = New System.Drawing.Point(6, 66)
        Me.Option_SaveFileToSubFolder.Name = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileToSubFolder.TabIndex = 20
        Me.Option_SaveFileToSubFolder.Text = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.UseVisualStyleBackColor = True
        '
        'Text_PutSaveKuda
        '
        Me.Text_PutSaveKuda.Location = New System.Drawing.Point(12, 534)
        Me.Text_PutSaveKuda.Name = "Text_PutSaveKuda"
        Me.Text_PutSaveKuda.Size = New System.Drawing.Size(230, 22)
        Me.Text_PutSaveKuda.TabIndex = 21
        '
        'Text_NamePapkaSave
        '
        Me.Text_NamePapkaSave.Location = New System.Drawing.Point(254, 12)
        Me.Text_NamePapkaSave.Name = "Text_NamePapkaSave"
        Me.Text_NamePapkaSave.Size = New System.Drawing.Size(230, 22)
        Me.Text_NamePapkaSave.TabIndex = 22
        '
        'Text_NameZamenitShto
        '
        Me.Text_NameZamenitShto.Location = New System.Drawing.Point(254, 36)
        Me.Text_NameZamenitShto.Name = "Text_NameZamenitShto"
        Me.Text_NameZamenitShto.Size = New System.Drawing.Size(230, 22)
        Me.Text_NameZamenitShto.TabIndex = 23
        '
        'Text_NameZamenitNa
        '
        Me.Text_NameZamenitNa.Location = New System.Drawing.Point(254, 60)
        Me.Text_NameZamenitNa.Name = "Text_NameZamenitNa"
        Me.Text_NameZamenitNa.Size = New System.Drawing.Size(230, 22)
        Me.Text_NameZamenitNa.TabIndex = 24
        '
        'Button_Export
        '
        Me.Button_Export.Location = New System.Drawing.Point(254, 84)
        Me.Button_Export.Name = "Button_Export"
        Me.Button_Export.Size = New System.Drawing.Size(230, 26)
        Me.Button_Export.TabIndex = 25
        Me.Button_Export.Text = "Button_Export"
        Me.Button_Export.UseVisualStyleBackColor = True
        '
        'FOknoExportFormatov
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 598)
        Me.Controls.Add(Me.Text_Polzovatel0)
        Me.Controls.Add(Me.Text_Polzovatel1)
        Me.Controls.Add(Me.Text_Polzovatel2)
        Me.Controls.Add(Me.Frame_FormatNomer)
        Me.Controls.Add(Me.Text_StrokaNameFile)
        Me.Controls.Add(Me.Check_TranslitGOST52535)
        Me.Controls.Add(Me.Check_TranslitZakaz1)
        Me.Controls.Add(Me.Check_TextPerPlan)
        Me.Controls.Add(Me.Frame_TextPerPlan)
        Me.Controls.Add(Me.Check_PeremestitVNoli)
        Me.Controls.Add(Me.Frame_SaveFile)
        Me.Controls.Add(Me.Text_PutSaveKuda)
        Me.Controls.Add(Me.Text_NamePapkaSave)
        Me.Controls.Add(Me.Text_NameZamenitShto)
        Me.Controls.Add(Me.Text_NameZamenitNa)
        Me.Controls.Add(Me.Button_Export)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoExportFormatov"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FOknoExportFormatov"
        Me.Frame_FormatNomer.ResumeLayout(False)
        Me.Frame_TextPerPlan.ResumeLayout(False)
        Me.Frame_SaveFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
