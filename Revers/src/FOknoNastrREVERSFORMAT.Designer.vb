<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrREVERSFORMAT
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Text_ShifrAtribut = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut1 = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut2 = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieAtribut3 = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaAtribut = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovAtribut = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciAtribut = New System.Windows.Forms.TextBox()
        Me.Text_DlinaParametr = New System.Windows.Forms.TextBox()
        Me.Text_VisotaParametr = New System.Windows.Forms.TextBox()
        Me.Text_StampFormParametr = New System.Windows.Forms.TextBox()
        Me.Text_StampForm3Parametr = New System.Windows.Forms.TextBox()
        Me.Text_StampForm4Parametr = New System.Windows.Forms.TextBox()
        Me.Text_StampForm5Parametr = New System.Windows.Forms.TextBox()
        Me.Text_StampForm6Parametr = New System.Windows.Forms.TextBox()
        Me.Text_StampTitulParametr = New System.Windows.Forms.TextBox()
        Me.Text_NizParametr = New System.Windows.Forms.TextBox()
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
        Me.Button_AddREVERSStringFormat = New System.Windows.Forms.Button()
        Me.Button_RemoveREVERSStringFormat = New System.Windows.Forms.Button()
        Me.Button_ViewREVERSStringFormat = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text_ShifrAtribut
        '
        Me.Text_ShifrAtribut.Location = New System.Drawing.Point(10, 10)
        Me.Text_ShifrAtribut.Name = "Text_ShifrAtribut"
        Me.Text_ShifrAtribut.Size = New System.Drawing.Size(200, 22)
        Me.Text_ShifrAtribut.TabIndex = 0
        '
        'Text_NaimenovanieAtribut1
        '
        Me.Text_NaimenovanieAtribut1.Location = New System.Drawing.Point(10, 38)
        Me.Text_NaimenovanieAtribut1.Name = "Text_NaimenovanieAtribut1"
        Me.Text_NaimenovanieAtribut1.Size = New System.Drawing.Size(200, 22)
        Me.Text_NaimenovanieAtribut1.TabIndex = 1
        '
        'Text_NaimenovanieAtribut2
        '
        Me.Text_NaimenovanieAtribut2.Location = New System.Drawing.Point(10, 66)
        Me.Text_NaimenovanieAtribut2.Name = "Text_NaimenovanieAtribut2"
        Me.Text_NaimenovanieAtribut2.Size = New System.Drawing.Size(200, 22)
        Me.Text_NaimenovanieAtribut2.TabIndex = 2
        '
        'Text_NaimenovanieAtribut3
        '
        Me.Text_NaimenovanieAtribut3.Location = New System.Drawing.Point(10, 94)
        Me.Text_NaimenovanieAtribut3.Name = "Text_NaimenovanieAtribut3"
        Me.Text_NaimenovanieAtribut3.Size = New System.Drawing.Size(200, 22)
        Me.Text_NaimenovanieAtribut3.TabIndex = 3
        '
        'Text_NomerListaAtribut
        '
        Me.Text_NomerListaAtribut.Location = New System.Drawing.Point(10, 122)
        Me.Text_NomerListaAtribut.Name = "Text_NomerListaAtribut"
        Me.Text_NomerListaAtribut.Size = New System.Drawing.Size(200, 22)
        Me.Text_NomerListaAtribut.TabIndex = 4
        '
        'Text_VsegoListovAtribut
        '
        Me.Text_VsegoListovAtribut.Location = New System.Drawing.Point(10, 150)
        Me.Text_VsegoListovAtribut.Name = "Text_VsegoListovAtribut"
        Me.Text_VsegoListovAtribut.Size = New System.Drawing.Size(200, 22)
        Me.Text_VsegoListovAtribut.TabIndex = 5
        '
        'Text_NomerStraniciAtribut
        '
        Me.Text_NomerStraniciAtribut.Location = New System.Drawing.Point(10, 178)
        Me.Text_NomerStraniciAtribut.Name = "Text_NomerStraniciAtribut"
        Me.Text_NomerStraniciAtribut.Size = New System.Drawing.Size(200, 22)
        Me.Text_NomerStraniciAtribut.TabIndex = 6
        '
        'Text_DlinaParametr
        '
        Me.Text_DlinaParametr.Location = New System.Drawing.Point(10, 206)
        Me.Text_DlinaParametr.Name = "Text_DlinaParametr"
        Me.Text_DlinaParametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_DlinaParametr.TabIndex = 7
        '
        'Text_VisotaParametr
        '
        Me.Text_VisotaParametr.Location = New System.Drawing.Point(10, 234)
        Me.Text_VisotaParametr.Name = "Text_VisotaParametr"
        Me.Text_VisotaParametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_VisotaParametr.TabIndex = 8
        '
        'Text_StampFormParametr
        '
        Me.Text_StampFormParametr.Location = New System.Drawing.Point(10, 262)
        Me.Text_StampFormParametr.Name = "Text_StampFormParametr"
        Me.Text_StampFormParametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampFormParametr.TabIndex = 9
        '
        'Text_StampForm3Parametr
        '
        Me.Text_StampForm3Parametr.Location = New System.Drawing.Point(10, 290)
        Me.Text_StampForm3Parametr.Name = "Text_StampForm3Parametr"
        Me.Text_StampForm3Parametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampForm3Parametr.TabIndex = 10
        '
        'Text_StampForm4Parametr
        '
        Me.Text_StampForm4Parametr.Location = New System.Drawing.Point(10, 318)
        Me.Text_StampForm4Parametr.Name = "Text_StampForm4Parametr"
        Me.Text_StampForm4Parametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampForm4Parametr.TabIndex = 11
        '
        'Text_StampForm5Parametr
        '
        Me.Text_StampForm5Parametr.Location = New System.Drawing.Point(10, 346)
        Me.Text_StampForm5Parametr.Name = "Text_StampForm5Parametr"
        Me.Text_StampForm5Parametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampForm5Parametr.TabIndex = 12
        '
        'Text_StampForm6Parametr
        '
        Me.Text_StampForm6Parametr.Location = New System.Drawing.Point(220, 10)
        Me.Text_StampForm6Parametr.Name = "Text_StampForm6Parametr"
        Me.Text_StampForm6Parametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampForm6Parametr.TabIndex = 13
        '
        'Text_StampTitulParametr
        '
        Me.Text_StampTitulParametr.Location = New System.Drawing.Point(220, 38)
        Me.Text_StampTitulParametr.Name = "Text_StampTitulParametr"
        Me.Text_StampTitulParametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_StampTitulParametr.TabIndex = 14
        '
        'Text_NizParametr
        '
        Me.Text_NizParametr.Location = New System.Drawing.Point(220, 66)
        Me.Text_NizParametr.Name = "Text_NizParametr"
        Me.Text_NizParametr.Size = New System.Drawing.Size(200, 22)
        Me.Text_NizParametr.TabIndex = 15
        '
        'Text_ImiaAtribut0
        '
        Me.Text_ImiaAtribut0.Location = New System.Drawing.Point(220, 94)
        Me.Text_ImiaAtribut0.Name = "Text_ImiaAtribut0"
        Me.Text_ImiaAtribut0.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut0.TabIndex = 16
        '
        'Text_ImiaAtribut1
        '
        Me.Text_ImiaAtribut1.Location = New System.Drawing.Point(220, 122)
        Me.Text_ImiaAtribut1.Name = "Text_ImiaAtribut1"
        Me.Text_ImiaAtribut1.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut1.TabIndex = 17
        '
        'Text_ImiaAtribut2
        '
        Me.Text_ImiaAtribut2.Location = New System.Drawing.Point(220, 150)
        Me.Text_ImiaAtribut2.Name = "Text_ImiaAtribut2"
        Me.Text_ImiaAtribut2.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut2.TabIndex = 18
        '
        'Text_ImiaAtribut3
        '
        Me.Text_ImiaAtribut3.Location = New System.Drawing.Point(220, 178)
        Me.Text_ImiaAtribut3.Name = "Text_ImiaAtribut3"
        Me.Text_ImiaAtribut3.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut3.TabIndex = 19
        '
        'Text_ImiaAtribut4
        '
        Me.Text_ImiaAtribut4.Location = New System.Drawing.Point(220, 206)
        Me.Text_ImiaAtribut4.Name = "Text_ImiaAtribut4"
        Me.Text_ImiaAtribut4.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut4.TabIndex = 20
        '
        'Text_ImiaAtribut5
        '
        Me.Text_ImiaAtribut5.Location = New System.Drawing.Point(220, 234)
        Me.Text_ImiaAtribut5.Name = "Text_ImiaAtribut5"
        Me.Text_ImiaAtribut5.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut5.TabIndex = 21
        '
        'Text_ImiaAtribut6
        '
        Me.Text_ImiaAtribut6.Location = New System.Drawing.Point(220, 262)
        Me.Text_ImiaAtribut6.Name = "Text_ImiaAtribut6"
        Me.Text_ImiaAtribut6.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut6.TabIndex = 22
        '
        'Text_ImiaAtribut7
        '
        Me.Text_ImiaAtribut7.Location = New System.Drawing.Point(220, 290)
        Me.Text_ImiaAtribut7.Name = "Text_ImiaAtribut7"
        Me.Text_ImiaAtribut7.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut7.TabIndex = 23
        '
        'Text_ImiaAtribut8
        '
        Me.Text_ImiaAtribut8.Location = New System.Drawing.Point(220, 318)
        Me.Text_ImiaAtribut8.Name = "Text_ImiaAtribut8"
        Me.Text_ImiaAtribut8.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut8.TabIndex = 24
        '
        'Text_ImiaAtribut9
        '
        Me.Text_ImiaAtribut9.Location = New System.Drawing.Point(220, 346)
        Me.Text_ImiaAtribut9.Name = "Text_ImiaAtribut9"
        Me.Text_ImiaAtribut9.Size = New System.Drawing.Size(200, 22)
        Me.Text_ImiaAtribut9.TabIndex = 25
        '
        'Button_AddREVERSStringFormat
        '
        Me.Button_AddREVERSStringFormat.Location = New System.Drawing.Point(10, 384)
        Me.Button_AddREVERSStringFormat.Name = "Button_AddREVERSStringFormat"
        Me.Button_AddREVERSStringFormat.Size = New System.Drawing.Size(200, 26)
        Me.Button_AddREVERSStringFormat.TabIndex = 26
        Me.Button_AddREVERSStringFormat.Text = "Button_AddREVERSStringFormat"
        Me.Button_AddREVERSStringFormat.UseVisualStyleBackColor = True
        '
        'Button_RemoveREVERSStringFormat
        '
        Me.Button_RemoveREVERSStringFormat.Location = New System.Drawing.Point(220, 384)
        Me.Button_RemoveREVERSStringFormat.Name = "Button_RemoveREVERSStringFormat"
        Me.Button_RemoveREVERSStringFormat.Size = New System.Drawing.Size(200, 26)
        Me.Button_RemoveREVERSStringFormat.TabIndex = 27
        Me.Button_RemoveREVERSStringFormat.Text = "Button_RemoveREVERSStringFormat"
        Me.Button_RemoveREVERSStringFormat.UseVisualStyleBackColor = True
        '
        'Button_ViewREVERSStringFormat
        '
        Me.Button_ViewREVERSStringFormat.Location = New System.Drawing.Point(10, 416)
        Me.Button_ViewREVERSStringFormat.Name = "Button_ViewREVERSStringFormat"
        Me.Button_ViewREVERSStringFormat.Size = New System.Drawing.Size(200, 26)
        Me.Button_ViewREVERSStringFormat.TabIndex = 28
        Me.Button_ViewREVERSStringFormat.Text = "Button_ViewREVERSStringFormat"
        Me.Button_ViewREVERSStringFormat.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(220, 416)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(200, 26)
        Me.Button_Save.TabIndex = 29
        Me.Button_Save.Text = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'FOknoNastrREVERSFORMAT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 450)
        Me.Controls.Add(Me.Text_ShifrAtribut)
        Me.Controls.Add(Me.Text_NaimenovanieAtribut1)
        Me.Controls.Add(Me.Text_NaimenovanieAtribut2)
        Me.Controls.Add(Me.Text_NaimenovanieAtribut3)
        Me.Controls.Add(Me.Text_NomerListaAtribut)
        Me.Controls.Add(Me.Text_VsegoListovAtribut)
        Me.Controls.Add(Me.Text_NomerStraniciAtribut)
        Me.Controls.Add(Me.Text_DlinaParametr)
        Me.Controls.Add(Me.Text_VisotaParametr)
        Me.Controls.Add(Me.Text_StampFormParametr)
        Me.Controls.Add(Me.Text_StampForm3Parametr)
        Me.Controls.Add(Me.Text_StampForm4Parametr)
        Me.Controls.Add(Me.Text_StampForm5Parametr)
        Me.Controls.Add(Me.Text_StampForm6Parametr)
        Me.Controls.Add(Me.Text_StampTitulParametr)
        Me.Controls.Add(Me.Text_NizParametr)
        Me.Controls.Add(Me.Text_ImiaAtribut0)
        Me.Controls.Add(Me.Text_ImiaAtribut1)
        Me.Controls.Add(Me.Text_ImiaAtribut2)
        Me.Controls.Add(Me.Text_ImiaAtribut3)
        Me.Controls.Add(Me.Text_ImiaAtribut4)
        Me.Controls.Add(Me.Text_ImiaAtribut5)
        Me.Controls.Add(Me.Text_ImiaAtribut6)
        Me.Controls.Add(Me.Text_ImiaAtribut7)
        Me.Controls.Add(Me.Text_ImiaAtribut8)
        Me.Controls.Add(Me.Text_ImiaAtribut9)
        Me.Controls.Add(Me.Button_AddREVERSStringFormat)
        Me.Controls.Add(Me.Button_RemoveREVERSStringFormat)
        Me.Controls.Add(Me.Button_ViewREVERSStringFormat)
        Me.Controls.Add(Me.Button_Save)
        Me.Name = "FOknoNastrREVERSFORMAT"
        Me.Text = "FOknoNastrREVERSFORMAT"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Text_ShifrAtribut As System.Windows.Forms.TextBox
    Friend WithEvents Text_NaimenovanieAtribut1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NaimenovanieAtribut2 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NaimenovanieAtribut3 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerListaAtribut As System.Windows.Forms.TextBox
    Friend WithEvents Text_VsegoListovAtribut As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerStraniciAtribut As System.Windows.Forms.TextBox
    Friend WithEvents Text_DlinaParametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_VisotaParametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampFormParametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampForm3Parametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampForm4Parametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampForm5Parametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampForm6Parametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_StampTitulParametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_NizParametr As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut0 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut2 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut3 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut4 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut5 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut6 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut7 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut8 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ImiaAtribut9 As System.Windows.Forms.TextBox
    Friend WithEvents Button_AddREVERSStringFormat As System.Windows.Forms.Button
    Friend WithEvents Button_RemoveREVERSStringFormat As System.Windows.Forms.Button
    Friend WithEvents Button_ViewREVERSStringFormat As System.Windows.Forms.Button
    Friend WithEvents Button_Save As System.Windows.Forms.Button
End Class
