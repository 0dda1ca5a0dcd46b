<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoSozdatListi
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
    Public WithEvents Check_TranslitGOST52535 As System.Windows.Forms.CheckBox
    Public WithEvents Check_TranslitZakaz1 As System.Windows.Forms.CheckBox
    Public WithEvents Text_StrokaNameFile As System.Windows.Forms.TextBox
    Public WithEvents Check_UdalitListi As System.Windows.Forms.CheckBox
    Public WithEvents Check_Initializacia As System.Windows.Forms.CheckBox
    Public WithEvents Check_ZablokirovatVyport As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Masshtab As System.Windows.Forms.GroupBox
    Public WithEvents Option_MasshtabPoVieport As System.Windows.Forms.RadioButton
    Public WithEvents Option_MasshtabPoFormat As System.Windows.Forms.RadioButton
    Public WithEvents Text_EdinicaList As System.Windows.Forms.TextBox
    Public WithEvents Text_EdinicaChertej As System.Windows.Forms.TextBox
    Public WithEvents Button_Sozdat As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox()
        Me.Check_TranslitGOST52535 = New System.Windows.Forms.CheckBox()
        Me.Check_TranslitZakaz1 = New System.Windows.Forms.CheckBox()
        Me.Text_StrokaNameFile = New System.Windows.Forms.TextBox()
        Me.Check_UdalitListi = New System.Windows.Forms.CheckBox()
        Me.Check_Initializacia = New System.Windows.Forms.CheckBox()
        Me.Check_ZablokirovatVyport = New System.Windows.Forms.CheckBox()
        Me.Frame_Masshtab = New System.Windows.Forms.GroupBox()
        Me.Option_MasshtabPoVieport = New System.Windows.Forms.RadioButton()
        Me.Option_MasshtabPoFormat = New System.Windows.Forms.RadioButton()
        Me.Text_EdinicaList = New System.Windows.Forms.TextBox()
        Me.Text_EdinicaChertej = New System.Windows.Forms.TextBox()
        Me.Button_Sozdat = New System.Windows.Forms.Button()
        Me.Frame_Masshtab.SuspendLayout()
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
        'Check_TranslitGOST52535
        '
        Me.Check_TranslitGOST52535.Location = New System.Drawing.Point(12, 84)
        Me.Check_TranslitGOST52535.Name = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitGOST52535.TabIndex = 3
        Me.Check_TranslitGOST52535.Text = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.UseVisualStyleBackColor = True
        '
        'Check_TranslitZakaz1
        '
        Me.Check_TranslitZakaz1.Location = New System.Drawing.Point(12, 108)
        Me.Check_TranslitZakaz1.Name = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitZakaz1.TabIndex = 4
        Me.Check_TranslitZakaz1.Text = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.UseVisualStyleBackColor = True
        '
        'Text_StrokaNameFile
        '
        Me.Text_StrokaNameFile.Location = New System.Drawing.Point(12, 132)
        Me.Text_StrokaNameFile.Name = "Text_StrokaNameFile"
        Me.Text_StrokaNameFile.Size = New System.Drawing.Size(230, 22)
        Me.Text_StrokaNameFile.TabIndex = 5
        '
        'Check_UdalitListi
        '
        Me.Check_UdalitListi.Location = New System.Drawing.Point(12, 156)
        Me.Check_UdalitListi.Name = "Check_UdalitListi"
        Me.Check_UdalitListi.Size = New System.Drawing.Size(230, 22)
        Me.Check_UdalitListi.TabIndex = 6
        Me.Check_UdalitListi.Text = "Check_UdalitListi"
        Me.Check_UdalitListi.UseVisualStyleBackColor = True
        '
        'Check_Initializacia
        '
        Me.Check_Initializacia.Location = New System.Drawing.Point(12, 180)
        Me.Check_Initializacia.Name = "Check_Initializacia"
        Me.Check_Initializacia.Size = New System.Drawing.Size(230, 22)
        Me.Check_Initializacia.TabIndex = 7
        Me.Check_Initializacia.Text = "Check_Initializacia"
        Me.Check_Initializacia.UseVisualStyleBackColor = True
        '
        'Check_ZablokirovatVyport
        '
        Me.Check_ZablokirovatVyport.Location = New System.Drawing.Point(12, 204)
        Me.Check_ZablokirovatVyport.Name = "Check_ZablokirovatVyport"
        Me.Check_ZablokirovatVyport.Size = New System.Drawing.Size(230, 22)
        Me.Check_ZablokirovatVyport.TabIndex = 8
        Me.Check_ZablokirovatVyport.Text = "Check_ZablokirovatVyport"
        Me.Check_ZablokirovatVyport.UseVisualStyleBackColor = True
        '
        'Frame_Masshtab
        '
        Me.Frame_Masshtab.Controls.Add(Me.Option_MasshtabPoVieport)
        Me.Frame_Masshtab.Controls.Add(Me.Option_MasshtabPoFormat)
        Me.Frame_Masshtab.Location = New System.Drawing.Point(12, 228)
        Me.Frame_Masshtab.Name = "Frame_Masshtab"
        Me.Frame_Masshtab.Size = New System.Drawing.Size(230, 74)
        Me.Frame_Masshtab.TabIndex = 9
        Me.Frame_Masshtab.Text = "Frame_Masshtab"
        '
        'Option_MasshtabPoVieport
        '
        Me.Option_MasshtabPoVieport.Location = New System.Drawing.Point(6, 18)
        Me.Option_MasshtabPoVieport.Name = "Option_MasshtabPoVieport"
        Me.Option_MasshtabPoVieport.Size = New System.Drawing.Size(218, 22)
        Me.Option_MasshtabPoVieport.TabIndex = 10
        Me.Option_MasshtabPoVieport.Checked = True
        Me.Option_MasshtabPoVieport.Text = "Option_MasshtabPoVieport"
        Me.Option_MasshtabPoVieport.UseVisualStyleBackColor = True
        '
        'Option_MasshtabPoFormat
        '
        Me.Option_MasshtabPoFormat.Location = New System.Drawing.Point(6, 42)
        Me.Option_MasshtabPoFormat.Name = "Option_MasshtabPoFormat"
        Me.Option_MasshtabPoFormat.Size = New System.Drawing.Size(218, 22)
        Me.Option_MasshtabPoFormat.TabIndex = 11
        Me.Option_MasshtabPoFormat.Text = "Option_MasshtabPoFormat"
        Me.Option_MasshtabPoFormat.UseVisualStyleBackColor = True
        '
        'Text_EdinicaList
        '
        Me.Text_EdinicaList.Location = New System.Drawing.Point(12, 306)
        Me.Text_EdinicaList.Name = "Text_EdinicaList"
        Me.Text_EdinicaList.Size = New System.Drawing.Size(230, 22)
        Me.Text_EdinicaList.TabIndex = 12
        Me.Text_EdinicaList.Text = "1"
        '
        'Text_EdinicaChertej
        '
        Me.Text_EdinicaChertej.Location = New System.Drawing.Point(12, 330)
        Me.Text_EdinicaChertej.Name = "Text_EdinicaChertej"
        Me.Text_EdinicaChertej.Size = New System.Drawing.Size(230, 22)
        Me.Text_EdinicaChertej.TabIndex = 13
        Me.Text_EdinicaChertej.Text = "1"
        '
        'Button_Sozdat
        '
        Me.Button_Sozdat.Location = New System.Drawing.Point(12, 358)
        Me.Button_Sozdat.Name = "Button_Sozdat"
        Me.Button_Sozdat.Size = New System.Drawing.Size(230, 26)
        Me.Button_Sozdat.TabIndex = 14
        Me.Button_Sozdat.Text = "Button_Sozdat"
        Me.Button_Sozdat.UseVisualStyleBackColor = True
        '
        'FOknoSozdatListi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 394)
        Me.Controls.Add(Me.Text_Polzovatel0)
        Me.Controls.Add(Me.Text_Polzovatel1)
        Me.Controls.Add(Me.Text_Polzovatel2)
        Me.Controls.Add(Me.Check_TranslitGOST52535)
        Me.Controls.Add(Me.Check_TranslitZakaz1)
        Me.Controls.Add(Me.Text_StrokaNameFile)
        Me.Controls.Add(Me.Check_UdalitListi)
        Me.Controls.Add(Me.Check_Initializacia)
        Me.Controls.Add(Me.Check_ZablokirovatVyport)
        Me.Controls.Add(Me.Frame_Masshtab)
        Me.Controls.Add(Me.Text_EdinicaList)
        Me.Controls.Add(Me.Text_EdinicaChertej)
        Me.Controls.Add(Me.Button_Sozdat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoSozdatListi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FOknoSozdatListi"
        Me.Frame_Masshtab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
