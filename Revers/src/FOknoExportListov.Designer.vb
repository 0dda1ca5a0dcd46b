<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoExportListov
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
    Public WithEvents Text_StartNomer As System.Windows.Forms.TextBox
    Public WithEvents Text_StrokaNameFile As System.Windows.Forms.TextBox
    Public WithEvents Text_Razdelitel As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel0 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel2 As System.Windows.Forms.TextBox
    Public WithEvents Check_TranslitGOST52535 As System.Windows.Forms.CheckBox
    Public WithEvents Check_TranslitZakaz1 As System.Windows.Forms.CheckBox
    Public WithEvents Frame_SaveFile As System.Windows.Forms.GroupBox
    Public WithEvents Option_SaveFileVozle As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToFolder As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToSubFolder As System.Windows.Forms.RadioButton
    Public WithEvents Text_PutSaveKuda As System.Windows.Forms.TextBox
    Public WithEvents Text_NamePapkaSave As System.Windows.Forms.TextBox
    Public WithEvents Button_Obnovit As System.Windows.Forms.Button
    Public WithEvents Button_Export As System.Windows.Forms.Button
    Public WithEvents Button_Otmena As System.Windows.Forms.Button
    Public WithEvents TXT_ExportComplete As System.Windows.Forms.Label
    Public WithEvents TXT_Exportirovano As System.Windows.Forms.Label
    Public WithEvents TXT_ExportListov As System.Windows.Forms.Label
    Public WithEvents TXT_ExportOtmena As System.Windows.Forms.Label
    Public WithEvents Tablica As System.Windows.Forms.DataGridView
    Public WithEvents UserNewProgressBar As UserNewProgressBar

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_StartNomer = New System.Windows.Forms.TextBox()
        Me.Text_StrokaNameFile = New System.Windows.Forms.TextBox()
        Me.Text_Razdelitel = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox()
        Me.Check_TranslitGOST52535 = New System.Windows.Forms.CheckBox()
        Me.Check_TranslitZakaz1 = New System.Windows.Forms.CheckBox()
        Me.Frame_SaveFile = New System.Windows.Forms.GroupBox()
        Me.Option_SaveFileVozle = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToFolder = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToSubFolder = New System.Windows.Forms.RadioButton()
        Me.Text_PutSaveKuda = New System.Windows.Forms.TextBox()
        Me.Text_NamePapkaSave = New System.Windows.Forms.TextBox()
        Me.Button_Obnovit = New System.Windows.Forms.Button()
        Me.Button_Export = New System.Windows.Forms.Button()
        Me.Button_Otmena = New System.Windows.Forms.Button()
        Me.TXT_ExportComplete = New System.Windows.Forms.Label()
        Me.TXT_Exportirovano = New System.Windows.Forms.Label()
        Me.TXT_ExportListov = New System.Windows.Forms.Label()
        Me.TXT_ExportOtmena = New System.Windows.Forms.Label()
        Me.Tablica = New System.Windows.Forms.DataGridView()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.Frame_SaveFile.SuspendLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text_StartNomer
        '
        Me.Text_StartNomer.Location = New System.Drawing.Point(12, 12)
        Me.Text_StartNomer.Name = "Text_StartNomer"
        Me.Text_StartNomer.Size = New System.Drawing.Size(230, 22)
        Me.Text_StartNomer.TabIndex = 0
        Me.Text_StartNomer.Text = "1"
        '
        'Text_StrokaNameFile
        '
        Me.Text_StrokaNameFile.Location = New System.Drawing.Point(12, 36)
        Me.Text_StrokaNameFile.Name = "Text_StrokaNameFile"
        Me.Text_StrokaNameFile.Size = New System.Drawing.Size(230, 22)
        Me.Text_StrokaNameFile.TabIndex = 1
        '
        'Text_Razdelitel
        '
        Me.Text_Razdelitel.Location = New System.Drawing.Point(12, 60)
        Me.Text_Razdelitel.Name = "Text_Razdelitel"
        Me.Text_Razdelitel.Size = New System.Drawing.Size(230, 22)
        Me.Text_Razdelitel.TabIndex = 2
        '
        'Text_Polzovatel0
        '
        Me.Text_Polzovatel0.Location = New System.Drawing.Point(12, 84)
        Me.Text_Polzovatel0.Name = "Text_Polzovatel0"
        Me.Text_Polzovatel0.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel0.TabIndex = 3
        '
        'Text_Polzovatel1
        '
        Me.Text_Polzovatel1.Location = New System.Drawing.Point(12, 108)
        Me.Text_Polzovatel1.Name = "Text_Polzovatel1"
        Me.Text_Polzovatel1.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel1.TabIndex = 4
        '
        'Text_Polzovatel2
        '
        Me.Text_Polzovatel2.Location = New System.Drawing.Point(12, 132)
        Me.Text_Polzovatel2.Name = "Text_Polzovatel2"
        Me.Text_Polzovatel2.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel2.TabIndex = 5
        '
        'Check_TranslitGOST52535
        '
        Me.Check_TranslitGOST52535.Location = New System.Drawing.Point(12, 156)
        Me.Check_TranslitGOST52535.Name = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitGOST52535.TabIndex = 6
        Me.Check_TranslitGOST52535.Text = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.UseVisualStyleBackColor = True
        '
        'Check_TranslitZakaz1
        '
        Me.Check_TranslitZakaz1.Location = New System.Drawing.Point(12, 180)
        Me.Check_TranslitZakaz1.Name = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitZakaz1.TabIndex = 7
        Me.Check_TranslitZakaz1.Text = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.UseVisualStyleBackColor = True
        '
        'Frame_SaveFile
        '
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileVozle)
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToFolder)
        Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToSubFolder)
        Me.Frame_SaveFile.Location = New System.Drawing.Point(12, 204)
        Me.Frame_SaveFile.Name = "Frame_SaveFile"
        Me.Frame_SaveFile.Size = New System.Drawing.Size(230, 98)
        Me.Frame_SaveFile.TabIndex = 8
        Me.Frame_SaveFile.Text = "Frame_SaveFile"
        '
        'Option_SaveFileVozle
        '
        Me.Option_SaveFileVozle.Location = New System.Drawing.Point(6, 18)
        Me.Option_SaveFileVozle.Name = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileVozle.TabIndex = 9
        Me.Option_SaveFileVozle.Checked = True
        Me.Option_SaveFileVozle.Text = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToFolder
        '
        Me.Option_SaveFileToFolder.Location = New System.Drawing.Point(6, 42)
        Me.Option_SaveFileToFolder.Name = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileToFolder.TabIndex = 10
        Me.Option_SaveFileToFolder.Text = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToSubFolder
        '
        Me.Option_SaveFileToSubFolder.Location = New System.Drawing.Point(6, 66)
        Me.Option_SaveFileToSubFolder.Name = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.Size = New System.Drawing.Size(218, 22)
        Me.Option_SaveFileToSubFolder.TabIndex = 11
        Me.Option_SaveFileToSubFolder.Text = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.UseVisualStyleBackColor = True
        '
        'Text_PutSaveKuda
        '
        Me.Text_PutSaveKuda.Location = New System.Drawing.Point(12, 306)
        Me.Text_PutSaveKuda.Name = "Text_PutSaveKuda"
        Me.Text_PutSaveKuda.Size = New System.Drawing.Size(230, 22)
        Me.Text_PutSaveKuda.TabIndex = 12
        '
        'Text_NamePapkaSave
        '
        Me.Text_NamePapkaSave.Location = New System.Drawing.Point(12, 330)
        Me.Text_NamePapkaSave.Name = "Text_NamePapkaSave"
        Me.Text_NamePapkaSave.Size = New System.Drawing.Size(230, 22)
        Me.Text_NamePapkaSave.TabIndex = 13
        '
        'Button_Obnovit
        '
        Me.Button_Obnovit.Location = New System.Drawing.Point(12, 354)
        Me.Button_Obnovit.Name = "Button_Obnovit"
        Me.Button_Obnovit.Size = New System.Drawing.Size(230, 22)
        Me.Button_Obnovit.TabIndex = 14
        Me.Button_Obnovit.Text = "Button_Obnovit"
        Me.Button_Obnovit.UseVisualStyleBackColor = True
        '
        'Button_Export
        '
        Me.Button_Export.Location = New System.Drawing.Point(12, 378)
        Me.Button_Export.Name = "Button_Export"
        Me.Button_Export.Size = New System.Drawing.Size(230, 22)
        Me.Button_Export.TabIndex = 15
        Me.Button_Export.Text = "Button_Export"
        Me.Button_Export.UseVisualStyleBackColor = True
        '
        'Button_Otmena
        '
        Me.Button_Otmena.Location = New System.Drawing.Point(12, 402)
        Me.Button_Otmena.Name = "Button_Otmena"
        Me.Button_Otmena.Size = New System.Drawing.Size(230, 22)
        Me.Button_Otmena.TabIndex = 16
        Me.Button_Otmena.Text = "Button_Otmena"
        Me.Button_Otmena.UseVisualStyleBackColor = True
        '
        'TXT_ExportComplete
        '
        Me.TXT_ExportComplete.Location = New System.Drawing.Point(12, 426)
        Me.TXT_ExportComplete.Name = "TXT_ExportComplete"
        Me.TXT_ExportComplete.Size = New System.Drawing.Size(230, 22)
        Me.TXT_ExportComplete.TabIndex = 17
        Me.TXT_ExportComplete.Text = "TXT_ExportComplete"
        '
        'TXT_Exportirovano
        '
        Me.TXT_Exportirovano.Location = New System.Drawing.Point(12, 450)
        Me.TXT_Exportirovano.Name = "TXT_Exportirovano"
        Me.TXT_Exportirovano.Size = New System.Drawing.Size(230, 22)
        Me.TXT_Exportirovano.TabIndex = 18
        Me.TXT_Exportirovano.Text = "TXT_Exportirovano"
        '
        'TXT_ExportListov
        '
        Me.TXT_ExportListov.Location = New System.Drawing.Point(12, 474)
        Me.TXT_ExportListov.Name = "TXT_ExportListov"
        Me.TXT_ExportListov.Size = New System.Drawing.Size(230, 22)
        Me.TXT_ExportListov.TabIndex = 19
        Me.TXT_ExportListov.Text = "TXT_ExportListov"
        '
        'TXT_ExportOtmena
        '
        Me.TXT_ExportOtmena.Location = New System.Drawing.Point(12, 498)
        Me.TXT_ExportOtmena.Name = "TXT_ExportOtmena"
        Me.TXT_ExportOtmena.Size = New System.Drawing.Size(230, 22)
        Me.TXT_ExportOtmena.TabIndex = 20
        Me.TXT_ExportOtmena.Text = "TXT_ExportOtmena"
        '
        'Tablica
        '
        Me.Tablica.Location = New System.Drawing.Point(254, 12)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New System.Drawing.Size(460, 500)
        Me.Tablica.TabIndex = 21
        Me.Tablica.AllowUserToAddRows = False
        Me.Tablica.AllowUserToResizeRows = False
        Me.Tablica.ColumnCount = 7
        Me.Tablica.RowHeadersVisible = False
        '
        'UserNewProgressBar
        '
        Me.UserNewProgressBar.Location = New System.Drawing.Point(254, 520)
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.Size = New System.Drawing.Size(460, 24)
        Me.UserNewProgressBar.TabIndex = 22
        Me.UserNewProgressBar.Maximum = 100
        Me.UserNewProgressBar.Value = 0
        '
        'FOknoExportListov
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 590)
        Me.Controls.Add(Me.Text_StartNomer)
        Me.Controls.Add(Me.Text_StrokaNameFile)
        Me.Controls.Add(Me.Text_Razdelitel)
        Me.Controls.Add(Me.Text_Polzovatel0)
        Me.Controls.Add(Me.Text_Polzovatel1)
        Me.Controls.Add(Me.Text_Polzovatel2)
        Me.Controls.Add(Me.Check_TranslitGOST52535)
        Me.Controls.Add(Me.Check_TranslitZakaz1)
        Me.Controls.Add(Me.Frame_SaveFile)
        Me.Controls.Add(Me.Text_PutSaveKuda)
        Me.Controls.Add(Me.Text_NamePapkaSave)
        Me.Controls.Add(Me.Button_Obnovit)
        Me.Controls.Add(Me.Button_Export)
        Me.Controls.Add(Me.Button_Otmena)
        Me.Controls.Add(Me.TXT_ExportComplete)
        Me.Controls.Add(Me.TXT_Exportirovano)
        Me.Controls.Add(Me.TXT_ExportListov)
        Me.Controls.Add(Me.TXT_ExportOtmena)
        Me.Controls.Add(Me.Tablica)
        Me.Controls.Add(Me.UserNewProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoExportListov"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FOknoExportListov"
        Me.Frame_SaveFile.ResumeLayout(False)
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
