<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoAutoPrint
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

    Friend WithEvents Column_Nomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_NameFile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_PutFile As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Tablica As System.Windows.Forms.DataGridView
    Public WithEvents Check_GetDXFfile As System.Windows.Forms.CheckBox
    Public WithEvents Check_VlozeniiPapki As System.Windows.Forms.CheckBox
    Public WithEvents Button_DobavitFaili As System.Windows.Forms.Button
    Public WithEvents Button_DobavitPapku As System.Windows.Forms.Button
    Public WithEvents Button_UdalitStroku As System.Windows.Forms.Button
    Public WithEvents Button_Ochistit As System.Windows.Forms.Button
    Public WithEvents Button_Print As System.Windows.Forms.Button
    Public WithEvents Button_PublishPrinter As System.Windows.Forms.Button
    Public WithEvents Button_PUBLISH As System.Windows.Forms.Button
    Public WithEvents Button_Stop As System.Windows.Forms.Button
    Public WithEvents TXT_IsklucheniDublicati As System.Windows.Forms.Label
    Public WithEvents TXT_OtmenaPrint As System.Windows.Forms.Label
    Public WithEvents TXT_PrintComplete As System.Windows.Forms.Label
    Public WithEvents TXT_PrintFileOtpravleno As System.Windows.Forms.Label
    Public WithEvents TXT_PrintOtpravleno As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Column_Nomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_NameFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_PutFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tablica = New System.Windows.Forms.DataGridView()
        Me.Check_GetDXFfile = New System.Windows.Forms.CheckBox()
        Me.Check_VlozeniiPapki = New System.Windows.Forms.CheckBox()
        Me.Button_DobavitFaili = New System.Windows.Forms.Button()
        Me.Button_DobavitPapku = New System.Windows.Forms.Button()
        Me.Button_UdalitStroku = New System.Windows.Forms.Button()
        Me.Button_Ochistit = New System.Windows.Forms.Button()
        Me.Button_Print = New System.Windows.Forms.Button()
        Me.Button_PublishPrinter = New System.Windows.Forms.Button()
        Me.Button_PUBLISH = New System.Windows.Forms.Button()
        Me.Button_Stop = New System.Windows.Forms.Button()
        Me.TXT_IsklucheniDublicati = New System.Windows.Forms.Label()
        Me.TXT_OtmenaPrint = New System.Windows.Forms.Label()
        Me.TXT_PrintComplete = New System.Windows.Forms.Label()
        Me.TXT_PrintFileOtpravleno = New System.Windows.Forms.Label()
        Me.TXT_PrintOtpravleno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Column_Nomer
        '
        Me.Column_Nomer.HeaderText = "Column_Nomer"
        Me.Column_Nomer.Name = "Column_Nomer"
        Me.Column_Nomer.Width = 50
        Me.Column_Nomer.ReadOnly = True
        '
        'Column_NameFile
        '
        Me.Column_NameFile.HeaderText = "Column_NameFile"
        Me.Column_NameFile.Name = "Column_NameFile"
        Me.Column_NameFile.Width = 200
        Me.Column_NameFile.ReadOnly = True
        '
        'Column_PutFile
        '
        Me.Column_PutFile.HeaderText = "Column_PutFile"
        Me.Column_PutFile.Name = "Column_PutFile"
        Me.Column_PutFile.Width = 400
        Me.Column_PutFile.ReadOnly = True
        '
        'Tablica
        '
        Me.Tablica.Location = New System.Drawing.Point(12, 12)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New System.Drawing.Size(680, 300)
        Me.Tablica.TabIndex = 0
        Me.Tablica.AllowUserToAddRows = False
        Me.Tablica.AllowUserToDeleteRows = False
        Me.Tablica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tablica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Nomer, Me.Column_NameFile, Me.Column_PutFile})
        Me.Tablica.AllowDrop = True
        Me.Tablica.RowHeadersWidth = 24
        Me.Tablica.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Check_GetDXFfile
        '
        Me.Check_GetDXFfile.Location = New System.Drawing.Point(12, 320)
        Me.Check_GetDXFfile.Name = "Check_GetDXFfile"
        Me.Check_GetDXFfile.Size = New System.Drawing.Size(330, 22)
        Me.Check_GetDXFfile.TabIndex = 1
        Me.Check_GetDXFfile.Text = "Check_GetDXFfile"
        Me.Check_GetDXFfile.UseVisualStyleBackColor = True
        '
        'Check_VlozeniiPapki
        '
        Me.Check_VlozeniiPapki.Location = New System.Drawing.Point(350, 320)
        Me.Check_VlozeniiPapki.Name = "Check_VlozeniiPapki"
        Me.Check_VlozeniiPapki.Size = New System.Drawing.Size(330, 22)
        Me.Check_VlozeniiPapki.TabIndex = 2
        Me.Check_VlozeniiPapki.Text = "Check_VlozeniiPapki"
        Me.Check_VlozeniiPapki.UseVisualStyleBackColor = True
        '
        'Button_DobavitFaili
        '
        Me.Button_DobavitFaili.Location = New System.Drawing.Point(12, 348)
        Me.Button_DobavitFaili.Name = "Button_DobavitFaili"
        Me.Button_DobavitFaili.Size = New System.Drawing.Size(165, 26)
        Me.Button_DobavitFaili.TabIndex = 3
        Me.Button_DobavitFaili.Text = "Button_DobavitFaili"
        Me.Button_DobavitFaili.UseVisualStyleBackColor = True
        '
        'Button_DobavitPapku
        '
        Me.Button_DobavitPapku.Location = New System.Drawing.Point(183, 348)
        Me.Button_DobavitPapku.Name = "Button_DobavitPapku"
        Me.Button_DobavitPapku.Size = New System.Drawing.Size(165, 26)
        Me.Button_DobavitPapku.TabIndex = 4
        Me.Button_DobavitPapku.Text = "Button_DobavitPapku"
        Me.Button_DobavitPapku.UseVisualStyleBackColor = True
        '
        'Button_UdalitStroku
        '
        Me.Button_UdalitStroku.Location = New System.Drawing.Point(354, 348)
        Me.Button_UdalitStroku.Name = "Button_UdalitStroku"
        Me.Button_UdalitStroku.Size = New System.Drawing.Size(165, 26)
        Me.Button_UdalitStroku.TabIndex = 5
        Me.Button_UdalitStroku.Text = "Button_UdalitStroku"
        Me.Button_UdalitStroku.UseVisualStyleBackColor = True
        '
        'Button_Ochistit
        '
        Me.Button_Ochistit.Location = New System.Drawing.Point(525, 348)
        Me.Button_Ochistit.Name = "Button_Ochistit"
        Me.Button_Ochistit.Size = New System.Drawing.Size(165, 26)
        Me.Button_Ochistit.TabIndex = 6
        Me.Button_Ochistit.Text = "Button_Ochistit"
        Me.Button_Ochistit.UseVisualStyleBackColor = True
        '
        'Button_Print
        '
        Me.Button_Print.Location = New System.Drawing.Point(12, 380)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(165, 26)
        Me.Button_Print.TabIndex = 7
        Me.Button_Print.Text = "Button_Print"
        Me.Button_Print.UseVisualStyleBackColor = True
        '
        'Button_PublishPrinter
        '
        Me.Button_PublishPrinter.Location = New System.Drawing.Point(183, 380)
        Me.Button_PublishPrinter.Name = "Button_PublishPrinter"
        Me.Button_PublishPrinter.Size = New System.Drawing.Size(165, 26)
        Me.Button_PublishPrinter.TabIndex = 8
        Me.Button_PublishPrinter.Text = "Button_PublishPrinter"
        Me.Button_PublishPrinter.UseVisualStyleBackColor = True
        '
        'Button_PUBLISH
        '
        Me.Button_PUBLISH.Location = New System.Drawing.Point(354, 380)
        Me.Button_PUBLISH.Name = "Button_PUBLISH"
        Me.Button_PUBLISH.Size = New System.Drawing.Size(165, 26)
        Me.Button_PUBLISH.TabIndex = 9
        Me.Button_PUBLISH.Text = "Button_PUBLISH"
        Me.Button_PUBLISH.UseVisualStyleBackColor = True
        '
        'Button_Stop
        '
        Me.Button_Stop.Location = New System.Drawing.Point(525, 380)
        Me.Button_Stop.Name = "Button_Stop"
        Me.Button_Stop.Size = New System.Drawing.Size(165, 26)
        Me.Button_Stop.TabIndex = 10
        Me.Button_Stop.Text = "Button_Stop"
        Me.Button_Stop.UseVisualStyleBackColor = True
        '
        'TXT_IsklucheniDublicati
        '
        Me.TXT_IsklucheniDublicati.Location = New System.Drawing.Point(12, 412)
        Me.TXT_IsklucheniDublicati.Name = "TXT_IsklucheniDublicati"
        Me.TXT_IsklucheniDublicati.Size = New System.Drawing.Size(135, 20)
        Me.TXT_IsklucheniDublicati.TabIndex = 11
        Me.TXT_IsklucheniDublicati.Text = "TXT_IsklucheniDublicati"
        Me.TXT_IsklucheniDublicati.Visible = False
        '
        'TXT_OtmenaPrint
        '
        Me.TXT_OtmenaPrint.Location = New System.Drawing.Point(152, 412)
        Me.TXT_OtmenaPrint.Name = "TXT_OtmenaPrint"
        Me.TXT_OtmenaPrint.Size = New System.Drawing.Size(135, 20)
        Me.TXT_OtmenaPrint.TabIndex = 12
        Me.TXT_OtmenaPrint.Text = "TXT_OtmenaPrint"
        Me.TXT_OtmenaPrint.Visible = False
        '
        'TXT_PrintComplete
        '
        Me.TXT_PrintComplete.Location = New System.Drawing.Point(292, 412)
        Me.TXT_PrintComplete.Name = "TXT_PrintComplete"
        Me.TXT_PrintComplete.Size = New System.Drawing.Size(135, 20)
        Me.TXT_PrintComplete.TabIndex = 13
        Me.TXT_PrintComplete.Text = "TXT_PrintComplete"
        Me.TXT_PrintComplete.Visible = False
        '
        'TXT_PrintFileOtpravleno
        '
        Me.TXT_PrintFileOtpravleno.Location = New System.Drawing.Point(432, 412)
        Me.TXT_PrintFileOtpravleno.Name = "TXT_PrintFileOtpravleno"
        Me.TXT_PrintFileOtpravleno.Size = New System.Drawing.Size(135, 20)
        Me.TXT_PrintFileOtpravleno.TabIndex = 14
        Me.TXT_PrintFileOtpravleno.Text = "TXT_PrintFileOtpravleno"
        Me.TXT_PrintFileOtpravleno.Visible = False
        '
        'TXT_PrintOtpravleno
        '
        Me.TXT_PrintOtpravleno.Location = New System.Drawing.Point(572, 412)
        Me.TXT_PrintOtpravleno.Name = "TXT_PrintOtpravleno"
        Me.TXT_PrintOtpravleno.Size = New System.Drawing.Size(135, 20)
        Me.TXT_PrintOtpravleno.TabIndex = 15
        Me.TXT_PrintOtpravleno.Text = "TXT_PrintOtpravleno"
        Me.TXT_PrintOtpravleno.Visible = False
        '
        'FOknoAutoPrint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 416)
        Me.Controls.Add(Me.Tablica)
        Me.Controls.Add(Me.Check_GetDXFfile)
        Me.Controls.Add(Me.Check_VlozeniiPapki)
        Me.Controls.Add(Me.Button_DobavitFaili)
        Me.Controls.Add(Me.Button_DobavitPapku)
        Me.Controls.Add(Me.Button_UdalitStroku)
        Me.Controls.Add(Me.Button_Ochistit)
        Me.Controls.Add(Me.Button_Print)
        Me.Controls.Add(Me.Button_PublishPrinter)
        Me.Controls.Add(Me.Button_PUBLISH)
        Me.Controls.Add(Me.Button_Stop)
        Me.Controls.Add(Me.TXT_IsklucheniDublicati)
        Me.Controls.Add(Me.TXT_OtmenaPrint)
        Me.Controls.Add(Me.TXT_PrintComplete)
        Me.Controls.Add(Me.TXT_PrintFileOtpravleno)
        Me.Controls.Add(Me.TXT_PrintOtpravleno)
        Me.Name = "FOknoAutoPrint"
        Me.Text = "FOknoAutoPrint"
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
    End Sub
End Class
