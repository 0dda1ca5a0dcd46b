<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoMiniNastrPublishPDF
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

    Public WithEvents Option_SaveFileVozle As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToFolder As System.Windows.Forms.RadioButton
    Public WithEvents Text_PutSaveKuda As System.Windows.Forms.TextBox
    Public WithEvents Button_ViborSaveKuda As System.Windows.Forms.Button
    Public WithEvents Option_SaveFileToSubFolder As System.Windows.Forms.RadioButton
    Public WithEvents Text_NamePapkaSavePDF As System.Windows.Forms.TextBox
    Public WithEvents Check_ZamenaFailov As System.Windows.Forms.CheckBox
    Public WithEvents Check_OpenFilePDF As System.Windows.Forms.CheckBox
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_Close As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Option_SaveFileVozle = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToFolder = New System.Windows.Forms.RadioButton()
        Me.Text_PutSaveKuda = New System.Windows.Forms.TextBox()
        Me.Button_ViborSaveKuda = New System.Windows.Forms.Button()
        Me.Option_SaveFileToSubFolder = New System.Windows.Forms.RadioButton()
        Me.Text_NamePapkaSavePDF = New System.Windows.Forms.TextBox()
        Me.Check_ZamenaFailov = New System.Windows.Forms.CheckBox()
        Me.Check_OpenFilePDF = New System.Windows.Forms.CheckBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Option_SaveFileVozle
        '
        Me.Option_SaveFileVozle.Location = New System.Drawing.Point(12, 12)
        Me.Option_SaveFileVozle.Name = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.Size = New System.Drawing.Size(300, 22)
        Me.Option_SaveFileVozle.TabIndex = 0
        Me.Option_SaveFileVozle.Text = "Option_SaveFileVozle"
        Me.Option_SaveFileVozle.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToFolder
        '
        Me.Option_SaveFileToFolder.Location = New System.Drawing.Point(12, 38)
        Me.Option_SaveFileToFolder.Name = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.Size = New System.Drawing.Size(300, 22)
        Me.Option_SaveFileToFolder.TabIndex = 1
        Me.Option_SaveFileToFolder.Text = "Option_SaveFileToFolder"
        Me.Option_SaveFileToFolder.UseVisualStyleBackColor = True
        '
        'Text_PutSaveKuda
        '
        Me.Text_PutSaveKuda.Location = New System.Drawing.Point(30, 64)
        Me.Text_PutSaveKuda.Name = "Text_PutSaveKuda"
        Me.Text_PutSaveKuda.Size = New System.Drawing.Size(300, 22)
        Me.Text_PutSaveKuda.TabIndex = 2
        '
        'Button_ViborSaveKuda
        '
        Me.Button_ViborSaveKuda.Location = New System.Drawing.Point(336, 62)
        Me.Button_ViborSaveKuda.Name = "Button_ViborSaveKuda"
        Me.Button_ViborSaveKuda.Size = New System.Drawing.Size(40, 26)
        Me.Button_ViborSaveKuda.TabIndex = 3
        Me.Button_ViborSaveKuda.Text = "Button_ViborSaveKuda"
        Me.Button_ViborSaveKuda.UseVisualStyleBackColor = True
        '
        'Option_SaveFileToSubFolder
        '
        Me.Option_SaveFileToSubFolder.Location = New System.Drawing.Point(12, 92)
        Me.Option_SaveFileToSubFolder.Name = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.Size = New System.Drawing.Size(300, 22)
        Me.Option_SaveFileToSubFolder.TabIndex = 4
        Me.Option_SaveFileToSubFolder.Text = "Option_SaveFileToSubFolder"
        Me.Option_SaveFileToSubFolder.UseVisualStyleBackColor = True
        '
        'Text_NamePapkaSavePDF
        '
        Me.Text_NamePapkaSavePDF.Location = New System.Drawing.Point(30, 118)
        Me.Text_NamePapkaSavePDF.Name = "Text_NamePapkaSavePDF"
        Me.Text_NamePapkaSavePDF.Size = New System.Drawing.Size(300, 22)
        Me.Text_NamePapkaSavePDF.TabIndex = 5
        '
        'Check_ZamenaFailov
        '
        Me.Check_ZamenaFailov.Location = New System.Drawing.Point(12, 148)
        Me.Check_ZamenaFailov.Name = "Check_ZamenaFailov"
        Me.Check_ZamenaFailov.Size = New System.Drawing.Size(300, 22)
        Me.Check_ZamenaFailov.TabIndex = 6
        Me.Check_ZamenaFailov.Text = "Check_ZamenaFailov"
        Me.Check_ZamenaFailov.UseVisualStyleBackColor = True
        '
        'Check_OpenFilePDF
        '
        Me.Check_OpenFilePDF.Location = New System.Drawing.Point(12, 174)
        Me.Check_OpenFilePDF.Name = "Check_OpenFilePDF"
        Me.Check_OpenFilePDF.Size = New System.Drawing.Size(300, 22)
        Me.Check_OpenFilePDF.TabIndex = 7
        Me.Check_OpenFilePDF.Text = "Check_OpenFilePDF"
        Me.Check_OpenFilePDF.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(12, 210)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(180, 26)
        Me.Button_Save.TabIndex = 8
        Me.Button_Save.Text = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(198, 210)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(180, 26)
        Me.Button_Close.TabIndex = 9
        Me.Button_Close.Text = "Button_Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'FOknoMiniNastrPublishPDF
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 248)
        Me.Controls.Add(Me.Option_SaveFileVozle)
        Me.Controls.Add(Me.Option_SaveFileToFolder)
        Me.Controls.Add(Me.Text_PutSaveKuda)
        Me.Controls.Add(Me.Button_ViborSaveKuda)
        Me.Controls.Add(Me.Option_SaveFileToSubFolder)
        Me.Controls.Add(Me.Text_NamePapkaSavePDF)
        Me.Controls.Add(Me.Check_ZamenaFailov)
        Me.Controls.Add(Me.Check_OpenFilePDF)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_Close)
        Me.Name = "FOknoMiniNastrPublishPDF"
        Me.Text = "FOknoMiniNastrPublishPDF"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
    End Sub
End Class
