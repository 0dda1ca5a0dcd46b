<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAOknoShablon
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

    Friend WithEvents Column_Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Printer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_List As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Style As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Scale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Smechenie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Perevorot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Prirost As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Combo_Shabloni As System.Windows.Forms.ComboBox
    Public WithEvents Button_Vibor As System.Windows.Forms.Button
    Public WithEvents Combo_NamePrinter As System.Windows.Forms.ComboBox
    Public WithEvents Combo_FormatLista As System.Windows.Forms.ComboBox
    Public WithEvents Combo_StilPeshati As System.Windows.Forms.ComboBox
    Public WithEvents Tablica As System.Windows.Forms.DataGridView
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_AddStroka As System.Windows.Forms.Button
    Public WithEvents Button_UdalitStroku As System.Windows.Forms.Button
    Public WithEvents Button_Standart As System.Windows.Forms.Button
    Public WithEvents Button_ObnovitPrinteri As System.Windows.Forms.Button
    Public WithEvents Button_Proverka As System.Windows.Forms.Button
    Public WithEvents Button_PoPerviiStroke As System.Windows.Forms.Button
    Public WithEvents TXT_ProverkaTemplate As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateError As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateNameFormat As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateNamePrinter As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateNameVivodFormat As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateNotSviazPrinter As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateOkSozdatSpisok As System.Windows.Forms.Label
    Public WithEvents TXT_TemplatePrinterNotFormat As System.Windows.Forms.Label
    Public WithEvents TXT_TemplateProveritPrinter As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Column_Format = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Printer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_List = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Style = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Scale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Smechenie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Perevorot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Prirost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Combo_Shabloni = New System.Windows.Forms.ComboBox()
        Me.Button_Vibor = New System.Windows.Forms.Button()
        Me.Combo_NamePrinter = New System.Windows.Forms.ComboBox()
        Me.Combo_FormatLista = New System.Windows.Forms.ComboBox()
        Me.Combo_StilPeshati = New System.Windows.Forms.ComboBox()
        Me.Tablica = New System.Windows.Forms.DataGridView()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_AddStroka = New System.Windows.Forms.Button()
        Me.Button_UdalitStroku = New System.Windows.Forms.Button()
        Me.Button_Standart = New System.Windows.Forms.Button()
        Me.Button_ObnovitPrinteri = New System.Windows.Forms.Button()
        Me.Button_Proverka = New System.Windows.Forms.Button()
        Me.Button_PoPerviiStroke = New System.Windows.Forms.Button()
        Me.TXT_ProverkaTemplate = New System.Windows.Forms.Label()
        Me.TXT_TemplateError = New System.Windows.Forms.Label()
        Me.TXT_TemplateNameFormat = New System.Windows.Forms.Label()
        Me.TXT_TemplateNamePrinter = New System.Windows.Forms.Label()
        Me.TXT_TemplateNameVivodFormat = New System.Windows.Forms.Label()
        Me.TXT_TemplateNotSviazPrinter = New System.Windows.Forms.Label()
        Me.TXT_TemplateOkSozdatSpisok = New System.Windows.Forms.Label()
        Me.TXT_TemplatePrinterNotFormat = New System.Windows.Forms.Label()
        Me.TXT_TemplateProveritPrinter = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Column_Format
        '
        Me.Column_Format.HeaderText = "Column_Format"
        Me.Column_Format.Name = "Column_Format"
        Me.Column_Format.Width = 110
        '
        'Column_Printer
        '
        Me.Column_Printer.HeaderText = "Column_Printer"
        Me.Column_Printer.Name = "Column_Printer"
        Me.Column_Printer.Width = 110
        Me.Column_Printer.ReadOnly = True
        '
        'Column_List
        '
        Me.Column_List.HeaderText = "Column_List"
        Me.Column_List.Name = "Column_List"
        Me.Column_List.Width = 110
        Me.Column_List.ReadOnly = True
        '
        'Column_Style
        '
        Me.Column_Style.HeaderText = "Column_Style"
        Me.Column_Style.Name = "Column_Style"
        Me.Column_Style.Width = 110
        Me.Column_Style.ReadOnly = True
        '
        'Column_Scale
        '
        Me.Column_Scale.HeaderText = "Column_Scale"
        Me.Column_Scale.Name = "Column_Scale"
        Me.Column_Scale.Width = 110
        '
        'Column_Smechenie
        '
        Me.Column_Smechenie.HeaderText = "Column_Smechenie"
        Me.Column_Smechenie.Name = "Column_Smechenie"
        Me.Column_Smechenie.Width = 110
        '
        'Column_Perevorot
        '
        Me.Column_Perevorot.HeaderText = "Column_Perevorot"
        Me.Column_Perevorot.Name = "Column_Perevorot"
        Me.Column_Perevorot.Width = 110
        '
        'Column_Prirost
        '
        Me.Column_Prirost.HeaderText = "Column_Prirost"
        Me.Column_Prirost.Name = "Column_Prirost"
        Me.Column_Prirost.Width = 110
        '
        'Combo_Shabloni
        '
        Me.Combo_Shabloni.Location = New System.Drawing.Point(12, 12)
        Me.Combo_Shabloni.Name = "Combo_Shabloni"
        Me.Combo_Shabloni.Size = New System.Drawing.Size(300, 22)
        Me.Combo_Shabloni.TabIndex = 0
        Me.Combo_Shabloni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        '
        'Button_Vibor
        '
        Me.Button_Vibor.Location = New System.Drawing.Point(320, 10)
        Me.Button_Vibor.Name = "Button_Vibor"
        Me.Button_Vibor.Size = New System.Drawing.Size(150, 26)
        Me.Button_Vibor.TabIndex = 1
        Me.Button_Vibor.Text = "Button_Vibor"
        Me.Button_Vibor.UseVisualStyleBackColor = True
        '
        'Combo_NamePrinter
        '
        Me.Combo_NamePrinter.Location = New System.Drawing.Point(12, 44)
        Me.Combo_NamePrinter.Name = "Combo_NamePrinter"
        Me.Combo_NamePrinter.Size = New System.Drawing.Size(200, 22)
        Me.Combo_NamePrinter.TabIndex = 2
        Me.Combo_NamePrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_NamePrinter.Visible = False
        '
        'Combo_FormatLista
        '
        Me.Combo_FormatLista.Location = New System.Drawing.Point(12, 44)
        Me.Combo_FormatLista.Name = "Combo_FormatLista"
        Me.Combo_FormatLista.Size = New System.Drawing.Size(200, 22)
        Me.Combo_FormatLista.TabIndex = 3
        Me.Combo_FormatLista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_FormatLista.Visible = False
        '
        'Combo_StilPeshati
        '
        Me.Combo_StilPeshati.Location = New System.Drawing.Point(12, 44)
        Me.Combo_StilPeshati.Name = "Combo_StilPeshati"
        Me.Combo_StilPeshati.Size = New System.Drawing.Size(200, 22)
        Me.Combo_StilPeshati.TabIndex = 4
        Me.Combo_StilPeshati.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_StilPeshati.Visible = False
        '
        'Tablica
        '
        Me.Tablica.Location = New System.Drawing.Point(12, 44)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New System.Drawing.Size(876, 300)
        Me.Tablica.TabIndex = 5
        Me.Tablica.AllowUserToAddRows = False
        Me.Tablica.AllowUserToDeleteRows = False
        Me.Tablica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tablica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Format, Me.Column_Printer, Me.Column_List, Me.Column_Style, Me.Column_Scale, Me.Column_Smechenie, Me.Column_Perevorot, Me.Column_Prirost})
        Me.Tablica.RowHeadersWidth = 24
        Me.Tablica.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(12, 354)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(120, 26)
        Me.Button_Save.TabIndex = 6
        Me.Button_Save.Text = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_AddStroka
        '
        Me.Button_AddStroka.Location = New System.Drawing.Point(138, 354)
        Me.Button_AddStroka.Name = "Button_AddStroka"
        Me.Button_AddStroka.Size = New System.Drawing.Size(120, 26)
        Me.Button_AddStroka.TabIndex = 7
        Me.Button_AddStroka.Text = "Button_AddStroka"
        Me.Button_AddStroka.UseVisualStyleBackColor = True
        '
        'Button_UdalitStroku
        '
        Me.Button_UdalitStroku.Location = New System.Drawing.Point(264, 354)
        Me.Button_UdalitStroku.Name = "Button_UdalitStroku"
        Me.Button_UdalitStroku.Size = New System.Drawing.Size(120, 26)
        Me.Button_UdalitStroku.TabIndex = 8
        Me.Button_UdalitStroku.Text = "Button_UdalitStroku"
        Me.Button_UdalitStroku.UseVisualStyleBackColor = True
        '
        'Button_Standart
        '
        Me.Button_Standart.Location = New System.Drawing.Point(390, 354)
        Me.Button_Standart.Name = "Button_Standart"
        Me.Button_Standart.Size = New System.Drawing.Size(120, 26)
        Me.Button_Standart.TabIndex = 9
        Me.Button_Standart.Text = "Button_Standart"
        Me.Button_Standart.UseVisualStyleBackColor = True
        '
        'Button_ObnovitPrinteri
        '
        Me.Button_ObnovitPrinteri.Location = New System.Drawing.Point(516, 354)
        Me.Button_ObnovitPrinteri.Name = "Button_ObnovitPrinteri"
        Me.Button_ObnovitPrinteri.Size = New System.Drawing.Size(120, 26)
        Me.Button_ObnovitPrinteri.TabIndex = 10
        Me.Button_ObnovitPrinteri.Text = "Button_ObnovitPrinteri"
        Me.Button_ObnovitPrinteri.UseVisualStyleBackColor = True
        '
        'Button_Proverka
        '
        Me.Button_Proverka.Location = New System.Drawing.Point(642, 354)
        Me.Button_Proverka.Name = "Button_Proverka"
        Me.Button_Proverka.Size = New System.Drawing.Size(120, 26)
        Me.Button_Proverka.TabIndex = 11
        Me.Button_Proverka.Text = "Button_Proverka"
        Me.Button_Proverka.UseVisualStyleBackColor = True
        '
        'Button_PoPerviiStroke
        '
        Me.Button_PoPerviiStroke.Location = New System.Drawing.Point(768, 354)
        Me.Button_PoPerviiStroke.Name = "Button_PoPerviiStroke"
        Me.Button_PoPerviiStroke.Size = New System.Drawing.Size(120, 26)
        Me.Button_PoPerviiStroke.TabIndex = 12
        Me.Button_PoPerviiStroke.Text = "Button_PoPerviiStroke"
        Me.Button_PoPerviiStroke.UseVisualStyleBackColor = True
        '
        'TXT_ProverkaTemplate
        '
        Me.TXT_ProverkaTemplate.Location = New System.Drawing.Point(12, 390)
        Me.TXT_ProverkaTemplate.Name = "TXT_ProverkaTemplate"
        Me.TXT_ProverkaTemplate.Size = New System.Drawing.Size(170, 20)
        Me.TXT_ProverkaTemplate.TabIndex = 13
        Me.TXT_ProverkaTemplate.Text = "TXT_ProverkaTemplate"
        Me.TXT_ProverkaTemplate.Visible = False
        '
        'TXT_TemplateError
        '
        Me.TXT_TemplateError.Location = New System.Drawing.Point(188, 390)
        Me.TXT_TemplateError.Name = "TXT_TemplateError"
        Me.TXT_TemplateError.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateError.TabIndex = 14
        Me.TXT_TemplateError.Text = "TXT_TemplateError"
        Me.TXT_TemplateError.Visible = False
        '
        'TXT_TemplateNameFormat
        '
        Me.TXT_TemplateNameFormat.Location = New System.Drawing.Point(364, 390)
        Me.TXT_TemplateNameFormat.Name = "TXT_TemplateNameFormat"
        Me.TXT_TemplateNameFormat.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateNameFormat.TabIndex = 15
        Me.TXT_TemplateNameFormat.Text = "TXT_TemplateNameFormat"
        Me.TXT_TemplateNameFormat.Visible = False
        '
        'TXT_TemplateNamePrinter
        '
        Me.TXT_TemplateNamePrinter.Location = New System.Drawing.Point(540, 390)
        Me.TXT_TemplateNamePrinter.Name = "TXT_TemplateNamePrinter"
        Me.TXT_TemplateNamePrinter.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateNamePrinter.TabIndex = 16
        Me.TXT_TemplateNamePrinter.Text = "TXT_TemplateNamePrinter"
        Me.TXT_TemplateNamePrinter.Visible = False
        '
        'TXT_TemplateNameVivodFormat
        '
        Me.TXT_TemplateNameVivodFormat.Location = New System.Drawing.Point(716, 390)
        Me.TXT_TemplateNameVivodFormat.Name = "TXT_TemplateNameVivodFormat"
        Me.TXT_TemplateNameVivodFormat.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateNameVivodFormat.TabIndex = 17
        Me.TXT_TemplateNameVivodFormat.Text = "TXT_TemplateNameVivodFormat"
        Me.TXT_TemplateNameVivodFormat.Visible = False
        '
        'TXT_TemplateNotSviazPrinter
        '
        Me.TXT_TemplateNotSviazPrinter.Location = New System.Drawing.Point(12, 412)
        Me.TXT_TemplateNotSviazPrinter.Name = "TXT_TemplateNotSviazPrinter"
        Me.TXT_TemplateNotSviazPrinter.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateNotSviazPrinter.TabIndex = 18
        Me.TXT_TemplateNotSviazPrinter.Text = "TXT_TemplateNotSviazPrinter"
        Me.TXT_TemplateNotSviazPrinter.Visible = False
        '
        'TXT_TemplateOkSozdatSpisok
        '
        Me.TXT_TemplateOkSozdatSpisok.Location = New System.Drawing.Point(188, 412)
        Me.TXT_TemplateOkSozdatSpisok.Name = "TXT_TemplateOkSozdatSpisok"
        Me.TXT_TemplateOkSozdatSpisok.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateOkSozdatSpisok.TabIndex = 19
        Me.TXT_TemplateOkSozdatSpisok.Text = "TXT_TemplateOkSozdatSpisok"
        Me.TXT_TemplateOkSozdatSpisok.Visible = False
        '
        'TXT_TemplatePrinterNotFormat
        '
        Me.TXT_TemplatePrinterNotFormat.Location = New System.Drawing.Point(364, 412)
        Me.TXT_TemplatePrinterNotFormat.Name = "TXT_TemplatePrinterNotFormat"
        Me.TXT_TemplatePrinterNotFormat.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplatePrinterNotFormat.TabIndex = 20
        Me.TXT_TemplatePrinterNotFormat.Text = "TXT_TemplatePrinterNotFormat"
        Me.TXT_TemplatePrinterNotFormat.Visible = False
        '
        'TXT_TemplateProveritPrinter
        '
        Me.TXT_TemplateProveritPrinter.Location = New System.Drawing.Point(540, 412)
        Me.TXT_TemplateProveritPrinter.Name = "TXT_TemplateProveritPrinter"
        Me.TXT_TemplateProveritPrinter.Size = New System.Drawing.Size(170, 20)
        Me.TXT_TemplateProveritPrinter.TabIndex = 21
        Me.TXT_TemplateProveritPrinter.Text = "TXT_TemplateProveritPrinter"
        Me.TXT_TemplateProveritPrinter.Visible = False
        '
        'FAOknoShablon
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 390)
        Me.Controls.Add(Me.Combo_Shabloni)
        Me.Controls.Add(Me.Button_Vibor)
        Me.Controls.Add(Me.Combo_NamePrinter)
        Me.Controls.Add(Me.Combo_FormatLista)
        Me.Controls.Add(Me.Combo_StilPeshati)
        Me.Controls.Add(Me.Tablica)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_AddStroka)
        Me.Controls.Add(Me.Button_UdalitStroku)
        Me.Controls.Add(Me.Button_Standart)
        Me.Controls.Add(Me.Button_ObnovitPrinteri)
        Me.Controls.Add(Me.Button_Proverka)
        Me.Controls.Add(Me.Button_PoPerviiStroke)
        Me.Controls.Add(Me.TXT_ProverkaTemplate)
        Me.Controls.Add(Me.TXT_TemplateError)
        Me.Controls.Add(Me.TXT_TemplateNameFormat)
        Me.Controls.Add(Me.TXT_TemplateNamePrinter)
        Me.Controls.Add(Me.TXT_TemplateNameVivodFormat)
        Me.Controls.Add(Me.TXT_TemplateNotSviazPrinter)
        Me.Controls.Add(Me.TXT_TemplateOkSozdatSpisok)
        Me.Controls.Add(Me.TXT_TemplatePrinterNotFormat)
        Me.Controls.Add(Me.TXT_TemplateProveritPrinter)
        Me.Name = "FAOknoShablon"
        Me.Text = "FAOknoShablon"
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub
End Class
