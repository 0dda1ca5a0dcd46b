<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoImportFile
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
    Public WithEvents Frame_TipFile As System.Windows.Forms.GroupBox
    Public WithEvents Option_TipFileDWG As System.Windows.Forms.RadioButton
    Public WithEvents Option_TipFileRaster As System.Windows.Forms.RadioButton
    Public WithEvents Option_TipFileDXF As System.Windows.Forms.RadioButton
    Public WithEvents Check_VneshSsilka As System.Windows.Forms.CheckBox
    Public WithEvents Check_SsilkaExplode As System.Windows.Forms.CheckBox
    Public WithEvents Check_AddGranici As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Razmeshenie As System.Windows.Forms.GroupBox
    Public WithEvents Option_Gorizontalno As System.Windows.Forms.RadioButton
    Public WithEvents Option_Verticalno As System.Windows.Forms.RadioButton
    Public WithEvents Option_PoKoordinatam As System.Windows.Forms.RadioButton
    Public WithEvents Check_TochkaVstavki As System.Windows.Forms.CheckBox
    Public WithEvents Button_Import As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Frame_TipFile = New System.Windows.Forms.GroupBox()
        Me.Option_TipFileDWG = New System.Windows.Forms.RadioButton()
        Me.Option_TipFileRaster = New System.Windows.Forms.RadioButton()
        Me.Option_TipFileDXF = New System.Windows.Forms.RadioButton()
        Me.Check_VneshSsilka = New System.Windows.Forms.CheckBox()
        Me.Check_SsilkaExplode = New System.Windows.Forms.CheckBox()
        Me.Check_AddGranici = New System.Windows.Forms.CheckBox()
        Me.Frame_Razmeshenie = New System.Windows.Forms.GroupBox()
        Me.Option_Gorizontalno = New System.Windows.Forms.RadioButton()
        Me.Option_Verticalno = New System.Windows.Forms.RadioButton()
        Me.Option_PoKoordinatam = New System.Windows.Forms.RadioButton()
        Me.Check_TochkaVstavki = New System.Windows.Forms.CheckBox()
        Me.Button_Import = New System.Windows.Forms.Button()
        Me.Frame_TipFile.SuspendLayout()
        Me.Frame_Razmeshenie.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_TipFile
        '
        Me.Frame_TipFile.Controls.Add(Me.Option_TipFileDWG)
        Me.Frame_TipFile.Controls.Add(Me.Option_TipFileRaster)
        Me.Frame_TipFile.Controls.Add(Me.Option_TipFileDXF)
        Me.Frame_TipFile.Location = New System.Drawing.Point(12, 12)
        Me.Frame_TipFile.Name = "Frame_TipFile"
        Me.Frame_TipFile.Size = New System.Drawing.Size(230, 98)
        Me.Frame_TipFile.TabIndex = 0
        Me.Frame_TipFile.Text = "Frame_TipFile"
        '
        'Option_TipFileDWG
        '
        Me.Option_TipFileDWG.Location = New System.Drawing.Point(6, 18)
        Me.Option_TipFileDWG.Name = "Option_TipFileDWG"
        Me.Option_TipFileDWG.Size = New System.Drawing.Size(218, 22)
        Me.Option_TipFileDWG.TabIndex = 1
        Me.Option_TipFileDWG.Checked = True
        Me.Option_TipFileDWG.Text = "Option_TipFileDWG"
        Me.Option_TipFileDWG.UseVisualStyleBackColor = True
        '
        'Option_TipFileRaster
        '
        Me.Option_TipFileRaster.Location = New System.Drawing.Point(6, 42)
        Me.Option_TipFileRaster.Name = "Option_TipFileRaster"
        Me.Option_TipFileRaster.Size = New System.Drawing.Size(218, 22)
        Me.Option_TipFileRaster.TabIndex = 2
        Me.Option_TipFileRaster.Text = "Option_TipFileRaster"
        Me.Option_TipFileRaster.UseVisualStyleBackColor = True
        '
        'Option_TipFileDXF
        '
        Me.Option_TipFileDXF.Location = New System.Drawing.Point(6, 66)
        Me.Option_TipFileDXF.Name = "Option_TipFileDXF"
        Me.Option_TipFileDXF.Size = New System.Drawing.Size(218, 22)
        Me.Option_TipFileDXF.TabIndex = 3
        Me.Option_TipFileDXF.Text = "Option_TipFileDXF"
        Me.Option_TipFileDXF.UseVisualStyleBackColor = True
        '
        'Check_VneshSsilka
        '
        Me.Check_VneshSsilka.Location = New System.Drawing.Point(12, 114)
        Me.Check_VneshSsilka.Name = "Check_VneshSsilka"
        Me.Check_VneshSsilka.Size = New System.Drawing.Size(230, 22)
        Me.Check_VneshSsilka.TabIndex = 4
        Me.Check_VneshSsilka.Text = "Check_VneshSsilka"
        Me.Check_VneshSsilka.UseVisualStyleBackColor = True
        '
        'Check_SsilkaExplode
        '
        Me.Check_SsilkaExplode.Location = New System.Drawing.Point(12, 138)
        Me.Check_SsilkaExplode.Name = "Check_SsilkaExplode"
        Me.Check_SsilkaExplode.Size = New System.Drawing.Size(230, 22)
        Me.Check_SsilkaExplode.TabIndex = 5
        Me.Check_SsilkaExplode.Text = "Check_SsilkaExplode"
        Me.Check_SsilkaExplode.UseVisualStyleBackColor = True
        '
        'Check_AddGranici
        '
        Me.Check_AddGranici.Location = New System.Drawing.Point(12, 162)
        Me.Check_AddGranici.Name = "Check_AddGranici"
        Me.Check_AddGranici.Size = New System.Drawing.Size(230, 22)
        Me.Check_AddGranici.TabIndex = 6
        Me.Check_AddGranici.Text = "Check_AddGranici"
        Me.Check_AddGranici.UseVisualStyleBackColor = True
        '
        'Frame_Razmeshenie
        '
        Me.Frame_Razmeshenie.Controls.Add(Me.Option_Gorizontalno)
        Me.Frame_Razmeshenie.Controls.Add(Me.Option_Verticalno)
        Me.Frame_Razmeshenie.Controls.Add(Me.Option_PoKoordinatam)
        Me.Frame_Razmeshenie.Location = New System.Drawing.Point(12, 186)
        Me.Frame_Razmeshenie.Name = "Frame_Razmeshenie"
        Me.Frame_Razmeshenie.Size = New System.Drawing.Size(230, 98)
        Me.Frame_Razmeshenie.TabIndex = 7
        Me.Frame_Razmeshenie.Text = "Frame_Razmeshenie"
        '
        'Option_Gorizontalno
        '
        Me.Option_Gorizontalno.Location = New System.Drawing.Point(6, 18)
        Me.Option_Gorizontalno.Name = "Option_Gorizontalno"
        Me.Option_Gorizontalno.Size = New System.Drawing.Size(218, 22)
        Me.Option_Gorizontalno.TabIndex = 8
        Me.Option_Gorizontalno.Checked = True
        Me.Option_Gorizontalno.Text = "Option_Gorizontalno"
        Me.Option_Gorizontalno.UseVisualStyleBackColor = True
        '
        'Option_Verticalno
        '
        Me.Option_Verticalno.Location = New System.Drawing.Point(6, 42)
        Me.Option_Verticalno.Name = "Option_Verticalno"
        Me.Option_Verticalno.Size = New System.Drawing.Size(218, 22)
        Me.Option_Verticalno.TabIndex = 9
        Me.Option_Verticalno.Text = "Option_Verticalno"
        Me.Option_Verticalno.UseVisualStyleBackColor = True
        '
        'Option_PoKoordinatam
        '
        Me.Option_PoKoordinatam.Location = New System.Drawing.Point(6, 66)
        Me.Option_PoKoordinatam.Name = "Option_PoKoordinatam"
        Me.Option_PoKoordinatam.Size = New System.Drawing.Size(218, 22)
        Me.Option_PoKoordinatam.TabIndex = 10
        Me.Option_PoKoordinatam.Text = "Option_PoKoordinatam"
        Me.Option_PoKoordinatam.UseVisualStyleBackColor = True
        '
        'Check_TochkaVstavki
        '
        Me.Check_TochkaVstavki.Location = New System.Drawing.Point(12, 288)
        Me.Check_TochkaVstavki.Name = "Check_TochkaVstavki"
        Me.Check_TochkaVstavki.Size = New System.Drawing.Size(230, 22)
        Me.Check_TochkaVstavki.TabIndex = 11
        Me.Check_TochkaVstavki.Text = "Check_TochkaVstavki"
        Me.Check_TochkaVstavki.UseVisualStyleBackColor = True
        '
        'Button_Import
        '
        Me.Button_Import.Location = New System.Drawing.Point(12, 314)
        Me.Button_Import.Name = "Button_Import"
        Me.Button_Import.Size = New System.Drawing.Size(230, 26)
        Me.Button_Import.TabIndex = 12
        Me.Button_Import.Text = "Button_Import"
        Me.Button_Import.UseVisualStyleBackColor = True
        '
        'FOknoImportFile
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 352)
        Me.Controls.Add(Me.Frame_TipFile)
        Me.Controls.Add(Me.Check_VneshSsilka)
        Me.Controls.Add(Me.Check_SsilkaExplode)
        Me.Controls.Add(Me.Check_AddGranici)
        Me.Controls.Add(Me.Frame_Razmeshenie)
        Me.Controls.Add(Me.Check_TochkaVstavki)
        Me.Controls.Add(Me.Button_Import)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoImportFile"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FOknoImportFile"
        Me.Frame_TipFile.ResumeLayout(False)
        Me.Frame_Razmeshenie.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
