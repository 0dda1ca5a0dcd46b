<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoPereimenovatLeyout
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
    Public WithEvents Text_NameZamenitShto As System.Windows.Forms.TextBox
    Public WithEvents Text_NameZamenitNa As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel0 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel1 As System.Windows.Forms.TextBox
    Public WithEvents Text_Polzovatel2 As System.Windows.Forms.TextBox
    Public WithEvents Text_TextPrefiks As System.Windows.Forms.TextBox
    Public WithEvents Text_TextSuffiks As System.Windows.Forms.TextBox
    Public WithEvents Check_AddPrefiks As System.Windows.Forms.CheckBox
    Public WithEvents Check_AddSuffiks As System.Windows.Forms.CheckBox
    Public WithEvents Check_TranslitGOST52535 As System.Windows.Forms.CheckBox
    Public WithEvents Check_TranslitZakaz1 As System.Windows.Forms.CheckBox
    Public WithEvents Frame_FormatNomer As System.Windows.Forms.GroupBox
    Public WithEvents Option_FormatOrigNomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format00Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Option_Format0000Nomer As System.Windows.Forms.RadioButton
    Public WithEvents Frame_Pereimenovat As System.Windows.Forms.GroupBox
    Public WithEvents Option_PereimenovatPoTablica As System.Windows.Forms.RadioButton
    Public WithEvents Option_PereimenovatVse As System.Windows.Forms.RadioButton
    Public WithEvents Button_Obnovit As System.Windows.Forms.Button
    Public WithEvents Button_Pereimenovat As System.Windows.Forms.Button
    Public WithEvents Button_Otmena As System.Windows.Forms.Button
    Public WithEvents TXT_PereimenovanoComplete As System.Windows.Forms.Label
    Public WithEvents TXT_Pereimenovano As System.Windows.Forms.Label
    Public WithEvents TXT_PereimenovanoListov As System.Windows.Forms.Label
    Public WithEvents Tablica As System.Windows.Forms.DataGridView
    Public WithEvents UserNewProgressBar As UserNewProgressBar

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Text_StartNomer = New System.Windows.Forms.TextBox()
        Me.Text_StrokaNameFile = New System.Windows.Forms.TextBox()
        Me.Text_Razdelitel = New System.Windows.Forms.TextBox()
        Me.Text_NameZamenitShto = New System.Windows.Forms.TextBox()
        Me.Text_NameZamenitNa = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox()
        Me.Text_TextPrefiks = New System.Windows.Forms.TextBox()
        Me.Text_TextSuffiks = New System.Windows.Forms.TextBox()
        Me.Check_AddPrefiks = New System.Windows.Forms.CheckBox()
        Me.Check_AddSuffiks = New System.Windows.Forms.CheckBox()
        Me.Check_TranslitGOST52535 = New System.Windows.Forms.CheckBox()
        Me.Check_TranslitZakaz1 = New System.Windows.Forms.CheckBox()
        Me.Frame_FormatNomer = New System.Windows.Forms.GroupBox()
        Me.Option_FormatOrigNomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format00Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format000Nomer = New System.Windows.Forms.RadioButton()
        Me.Option_Format0000Nomer = New System.Windows.Forms.RadioButton()
        Me.Frame_Pereimenovat = New System.Windows.Forms.GroupBox()
        Me.Option_PereimenovatPoTablica = New System.Windows.Forms.RadioButton()
        Me.Option_PereimenovatVse = New System.Windows.Forms.RadioButton()
        Me.Button_Obnovit = New System.Windows.Forms.Button()
        Me.Button_Pereimenovat = New System.Windows.Forms.Button()
        Me.Button_Otmena = New System.Windows.Forms.Button()
        Me.TXT_PereimenovanoComplete = New System.Windows.Forms.Label()
        Me.TXT_Pereimenovano = New System.Windows.Forms.Label()
        Me.TXT_PereimenovanoListov = New System.Windows.Forms.Label()
        Me.Tablica = New System.Windows.Forms.DataGridView()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.Frame_FormatNomer.SuspendLayout()
        Me.Frame_Pereimenovat.SuspendLayout()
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
        'Text_NameZamenitShto
        '
        Me.Text_NameZamenitShto.Location = New System.Drawing.Point(12, 84)
        Me.Text_NameZamenitShto.Name = "Text_NameZamenitShto"
        Me.Text_NameZamenitShto.Size = New System.Drawing.Size(230, 22)
        Me.Text_NameZamenitShto.TabIndex = 3
        '
        'Text_NameZamenitNa
        '
        Me.Text_NameZamenitNa.Location = New System.Drawing.Point(12, 108)
        Me.Text_NameZamenitNa.Name = "Text_NameZamenitNa"
        Me.Text_NameZamenitNa.Size = New System.Drawing.Size(230, 22)
        Me.Text_NameZamenitNa.TabIndex = 4
        '
        'Text_Polzovatel0
        '
        Me.Text_Polzovatel0.Location = New System.Drawing.Point(12, 132)
        Me.Text_Polzovatel0.Name = "Text_Polzovatel0"
        Me.Text_Polzovatel0.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel0.TabIndex = 5
        '
        'Text_Polzovatel1
        '
        Me.Text_Polzovatel1.Location = New System.Drawing.Point(12, 156)
        Me.Text_Polzovatel1.Name = "Text_Polzovatel1"
        Me.Text_Polzovatel1.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel1.TabIndex = 6
        '
        'Text_Polzovatel2
        '
        Me.Text_Polzovatel2.Location = New System.Drawing.Point(12, 180)
        Me.Text_Polzovatel2.Name = "Text_Polzovatel2"
        Me.Text_Polzovatel2.Size = New System.Drawing.Size(230, 22)
        Me.Text_Polzovatel2.TabIndex = 7
        '
        'Text_TextPrefiks
        '
        Me.Text_TextPrefiks.Location = New System.Drawing.Point(12, 204)
        Me.Text_TextPrefiks.Name = "Text_TextPrefiks"
        Me.Text_TextPrefiks.Size = New System.Drawing.Size(230, 22)
        Me.Text_TextPrefiks.TabIndex = 8
        '
        'Text_TextSuffiks
        '
        Me.Text_TextSuffiks.Location = New System.Drawing.Point(12, 228)
        Me.Text_TextSuffiks.Name = "Text_TextSuffiks"
        Me.Text_TextSuffiks.Size = New System.Drawing.Size(230, 22)
        Me.Text_TextSuffiks.TabIndex = 9
        '
        'Check_AddPrefiks
        '
        Me.Check_AddPrefiks.Location = New System.Drawing.Point(12, 252)
        Me.Check_AddPrefiks.Name = "Check_AddPrefiks"
        Me.Check_AddPrefiks.Size = New System.Drawing.Size(230, 22)
        Me.Check_AddPrefiks.TabIndex = 10
        Me.Check_AddPrefiks.Text = "Check_AddPrefiks"
        Me.Check_AddPrefiks.UseVisualStyleBackColor = True
        '
        'Check_AddSuffiks
        '
        Me.Check_AddSuffiks.Location = New System.Drawing.Point(12, 276)
        Me.Check_AddSuffiks.Name = "Check_AddSuffiks"
        Me.Check_AddSuffiks.Size = New System.Drawing.Size(230, 22)
        Me.Check_AddSuffiks.TabIndex = 11
        Me.Check_AddSuffiks.Text = "Check_AddSuffiks"
        Me.Check_AddSuffiks.UseVisualStyleBackColor = True
        '
        'Check_TranslitGOST52535
        '
        Me.Check_TranslitGOST52535.Location = New System.Drawing.Point(12, 300)
        Me.Check_TranslitGOST52535.Name = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitGOST52535.TabIndex = 12
        Me.Check_TranslitGOST52535.Text = "Check_TranslitGOST52535"
        Me.Check_TranslitGOST52535.UseVisualStyleBackColor = True
        '
        'Check_TranslitZakaz1
        '
        Me.Check_TranslitZakaz1.Location = New System.Drawing.Point(12, 324)
        Me.Check_TranslitZakaz1.Name = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.Size = New System.Drawing.Size(230, 22)
        Me.Check_TranslitZakaz1.TabIndex = 13
        Me.Check_TranslitZakaz1.Text = "Check_TranslitZakaz1"
        Me.Check_TranslitZakaz1.UseVisualStyleBackColor = True
        '
        'Frame_FormatNomer
        '
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatOrigNomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format00Nomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format000Nomer)
        Me.Frame_FormatNomer.Controls.Add(Me.Option_Format0000Nomer)
        Me.Frame_FormatNomer.Location = New System.Drawing.Point(12, 348)
        Me.Frame_FormatNomer.Name = "Frame_FormatNomer"
        Me.Frame_FormatNomer.Size = New System.Drawing.Size(230, 122)
        Me.Frame_FormatNomer.TabIndex = 14
        Me.Frame_FormatNomer.Text = "Frame_FormatNomer"
        '
        'Option_FormatOrigNomer
        '
        Me.Option_FormatOrigNomer.Location = New System.Drawing.Point(6, 18)
        Me.Option_FormatOrigNomer.Name = "Option_FormatOrigNomer"
        Me.Option_FormatOrigNomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_FormatOrigNomer.TabIndex = 15
        Me.Option_FormatOrigNomer.Checked = True
        Me.Option_FormatOrigNomer.Text = "Option_FormatOrigNomer"
        Me.Option_FormatOrigNomer.UseVisualStyleBackColor = True
        '
        'Option_Format00Nomer
        '
        Me.Option_Format00Nomer.Location = New System.Drawing.Point(6, 42)
        Me.Option_Format00Nomer.Name = "Option_Format00Nomer"
        Me.Option_Format00Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format00Nomer.TabIndex = 16
        Me.Option_Format00Nomer.Text = "Option_Format00Nomer"
        Me.Option_Format00Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format000Nomer
        '
        Me.Option_Format000Nomer.Location = New System.Drawing.Point(6, 66)
        Me.Option_Format000Nomer.Name = "Option_Format000Nomer"
        Me.Option_Format000Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format000Nomer.TabIndex = 17
        Me.Option_Format000Nomer.Text = "Option_Format000Nomer"
        Me.Option_Format000Nomer.UseVisualStyleBackColor = True
        '
        'Option_Format0000Nomer
        '
        Me.Option_Format0000Nomer.Location = New System.Drawing.Point(6, 90)
        Me.Option_Format0000Nomer.Name = "Option_Format0000Nomer"
        Me.Option_Format0000Nomer.Size = New System.Drawing.Size(218, 22)
        Me.Option_Format0000Nomer.TabIndex = 18
        Me.Option_Format0000Nomer.Text = "Option_Format0000Nomer"
        Me.Option_Format0000Nomer.UseVisualStyleBackColor = True
        '
        'Frame_Pereimenovat
        '
        Me.Frame_Pereimenovat.Controls.Add(Me.Option_PereimenovatPoTablica)
        Me.Frame_Pereimenovat.Controls.Add(Me.Option_PereimenovatVse)
        Me.Frame_Pereimenovat.Location = New System.Drawing.Point(12, 474)
        Me.Frame_Pereimenovat.Name = "Frame_Pereimenovat"
        Me.Frame_Pereimenovat.Size = New System.Drawing.Size(230, 74)
        Me.Frame_Pereimenovat.TabIndex = 19
        Me.Frame_Pereimenovat.Text = "Frame_Pereimenovat"
        '
        'Option_PereimenovatPoTablica
        '
        Me.Option_PereimenovatPoTablica.Location = New System.Drawing.Point(6, 18)
        Me.Option_PereimenovatPoTablica.Name = "Option_PereimenovatPoTablica"
        Me.Option_PereimenovatPoTablica.Size = New System.Drawing.Size(218, 22)
        Me.Option_PereimenovatPoTablica.TabIndex = 20
        Me.Option_PereimenovatPoTablica.Checked = True
        Me.Option_PereimenovatPoTablica.Text = "Option_PereimenovatPoTablica"
        Me.Option_PereimenovatPoTablica.UseVisualStyleBackColor = True
        '
        'Option_PereimenovatVse
        '
        Me.Option_PereimenovatVse.Location = New System.Drawing.Point(6, 42)
        Me.Option_PereimenovatVse.Name = "Option_PereimenovatVse"
        Me.Option_PereimenovatVse.Size = New System.Drawing.Size(218, 22)
        Me.Option_PereimenovatVse.TabIndex = 21
        Me.Option_PereimenovatVse.Text = "Option_PereimenovatVse"
        Me.Option_PereimenovatVse.UseVisualStyleBackColor = True
        '
        'Button_Obnovit
        '
        Me.Button_Obnovit.Location = New System.Drawing.Point(254, 12)
        Me.Button_Obnovit.Name = "Button_Obnovit"
        Me.Button_Obnovit.Size = New System.Drawing.Size(230, 22)
        Me.Button_Obnovit.TabIndex = 22
        Me.Button_Obnovit.Text = "Button_Obnovit"
        Me.Button_Obnovit.UseVisualStyleBackColor = True
        '
        'Button_Pereimenovat
        '
        Me.Button_Pereimenovat.Location = New System.Drawing.Point(254, 36)
        Me.Button_Pereimenovat.Name = "Button_Pereimenovat"
        Me.Button_Pereimenovat.Size = New System.Drawing.Size(230, 22)
        Me.Button_Pereimenovat.TabIndex = 23
        Me.Button_Pereimenovat.Text = "Button_Pereimenovat"
        Me.Button_Pereimenovat.UseVisualStyleBackColor = True
        '
        'Button_Otmena
        '
        Me.Button_Otmena.Location = New System.Drawing.Point(254, 60)
        Me.Button_Otmena.Name = "Button_Otmena"
        Me.Button_Otmena.Size = New System.Drawing.Size(230, 22)
        Me.Button_Otmena.TabIndex = 24
        Me.Button_Otmena.Text = "Button_Otmena"
        Me.Button_Otmena.UseVisualStyleBackColor = True
        '
        'TXT_PereimenovanoComplete
        '
        Me.TXT_PereimenovanoComplete.Location = New System.Drawing.Point(254, 84)
        Me.TXT_PereimenovanoComplete.Name = "TXT_PereimenovanoComplete"
        Me.TXT_PereimenovanoComplete.Size = New System.Drawing.Size(230, 22)
        Me.TXT_PereimenovanoComplete.TabIndex = 25
        Me.TXT_PereimenovanoComplete.Text = "TXT_PereimenovanoComplete"
        '
        'TXT_Pereimenovano
        '
        Me.TXT_Pereimenovano.Location = New System.Drawing.Point(254, 108)
        Me.TXT_Pereimenovano.Name = "TXT_Pereimenovano"
        Me.TXT_Pereimenovano.Size = New System.Drawing.Size(230, 22)
        Me.TXT_Pereimenovano.TabIndex = 26
        Me.TXT_Pereimenovano.Text = "TXT_Pereimenovano"
        '
        'TXT_PereimenovanoListov
        '
        Me.TXT_PereimenovanoListov.Location = New System.Drawing.Point(254, 132)
        Me.TXT_PereimenovanoListov.Name = "TXT_PereimenovanoListov"
        Me.TXT_PereimenovanoListov.Size = New System.Drawing.Size(230, 22)
        Me.TXT_PereimenovanoListov.TabIndex = 27
        Me.TXT_PereimenovanoListov.Text = "TXT_PereimenovanoListov"
        '
        'Tablica
        '
        Me.Tablica.Location = New System.Drawing.Point(496, 12)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New System.Drawing.Size(460, 500)
        Me.Tablica.TabIndex = 28
        Me.Tablica.AllowUserToAddRows = False
        Me.Tablica.AllowUserToResizeRows = False
        Me.Tablica.ColumnCount = 3
        Me.Tablica.RowHeadersVisible = False
        '
        'UserNewProgressBar
        '
        Me.UserNewProgressBar.Location = New System.Drawing.Point(496, 520)
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.Size = New System.Drawing.Size(460, 24)
        Me.UserNewProgressBar.TabIndex = 29
        Me.UserNewProgressBar.Maximum = 100
        Me.UserNewProgressBar.Value = 0
        '
        'FOknoPereimenovatLeyout
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 592)
        Me.Controls.Add(Me.Text_StartNomer)
        Me.Controls.Add(Me.Text_StrokaNameFile)
        Me.Controls.Add(Me.Text_Razdelitel)
        Me.Controls.Add(Me.Text_NameZamenitShto)
        Me.Controls.Add(Me.Text_NameZamenitNa)
        Me.Controls.Add(Me.Text_Polzovatel0)
        Me.Controls.Add(Me.Text_Polzovatel1)
        Me.Controls.Add(Me.Text_Polzovatel2)
        Me.Controls.Add(Me.Text_TextPrefiks)
        Me.Controls.Add(Me.Text_TextSuffiks)
        Me.Controls.Add(Me.Check_AddPrefiks)
        Me.Controls.Add(Me.Check_AddSuffiks)
        Me.Controls.Add(Me.Check_TranslitGOST52535)
        Me.Controls.Add(Me.Check_TranslitZakaz1)
        Me.Controls.Add(Me.Frame_FormatNomer)
        Me.Controls.Add(Me.Frame_Pereimenovat)
        Me.Controls.Add(Me.Button_Obnovit)
        Me.Controls.Add(Me.Button_Pereimenovat)
        Me.Controls.Add(Me.Button_Otmena)
        Me.Controls.Add(Me.TXT_PereimenovanoComplete)
        Me.Controls.Add(Me.TXT_Pereimenovano)
        Me.Controls.Add(Me.TXT_PereimenovanoListov)
        Me.Controls.Add(Me.Tablica)
        Me.Controls.Add(Me.UserNewProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoPereimenovatLeyout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FOknoPereimenovatLeyout"
        Me.Frame_FormatNomer.ResumeLayout(False)
        Me.Frame_Pereimenovat.ResumeLayout(False)
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
