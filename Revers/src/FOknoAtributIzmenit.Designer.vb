<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoAtributIzmenit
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
        Me.TXT_NameAtribut = New System.Windows.Forms.Label()
        Me.Text_NameAtribut = New System.Windows.Forms.TextBox()
        Me.TXT_ZnachenieAtribut = New System.Windows.Forms.Label()
        Me.Text_ZnachenieAtribut = New System.Windows.Forms.TextBox()
        Me.Button_Izmenit = New System.Windows.Forms.Button()
        Me.Button_Udalit = New System.Windows.Forms.Button()
        Me.TXT_AtributIzmenitComplete = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TXT_NameAtribut
        '
        Me.TXT_NameAtribut.Location = New System.Drawing.Point(12, 15)
        Me.TXT_NameAtribut.Name = "TXT_NameAtribut"
        Me.TXT_NameAtribut.Size = New System.Drawing.Size(150, 20)
        Me.TXT_NameAtribut.TabIndex = 0
        Me.TXT_NameAtribut.Text = "TXT_NameAtribut"
        Me.Controls.Add(Me.TXT_NameAtribut)
        '
        'Text_NameAtribut
        '
        Me.Text_NameAtribut.Location = New System.Drawing.Point(170, 12)
        Me.Text_NameAtribut.Name = "Text_NameAtribut"
        Me.Text_NameAtribut.Size = New System.Drawing.Size(200, 20)
        Me.Text_NameAtribut.TabIndex = 1
        Me.Controls.Add(Me.Text_NameAtribut)
        '
        'TXT_ZnachenieAtribut
        '
        Me.TXT_ZnachenieAtribut.Location = New System.Drawing.Point(12, 41)
        Me.TXT_ZnachenieAtribut.Name = "TXT_ZnachenieAtribut"
        Me.TXT_ZnachenieAtribut.Size = New System.Drawing.Size(150, 20)
        Me.TXT_ZnachenieAtribut.TabIndex = 2
        Me.TXT_ZnachenieAtribut.Text = "TXT_ZnachenieAtribut"
        Me.Controls.Add(Me.TXT_ZnachenieAtribut)
        '
        'Text_ZnachenieAtribut
        '
        Me.Text_ZnachenieAtribut.Location = New System.Drawing.Point(170, 38)
        Me.Text_ZnachenieAtribut.Name = "Text_ZnachenieAtribut"
        Me.Text_ZnachenieAtribut.Size = New System.Drawing.Size(200, 20)
        Me.Text_ZnachenieAtribut.TabIndex = 3
        Me.Controls.Add(Me.Text_ZnachenieAtribut)
        '
        'Button_Izmenit
        '
        Me.Button_Izmenit.Location = New System.Drawing.Point(12, 70)
        Me.Button_Izmenit.Name = "Button_Izmenit"
        Me.Button_Izmenit.Size = New System.Drawing.Size(175, 26)
        Me.Button_Izmenit.TabIndex = 4
        Me.Button_Izmenit.Text = "Button_Izmenit"
        Me.Controls.Add(Me.Button_Izmenit)
        '
        'Button_Udalit
        '
        Me.Button_Udalit.Location = New System.Drawing.Point(195, 70)
        Me.Button_Udalit.Name = "Button_Udalit"
        Me.Button_Udalit.Size = New System.Drawing.Size(175, 26)
        Me.Button_Udalit.TabIndex = 5
        Me.Button_Udalit.Text = "Button_Udalit"
        Me.Controls.Add(Me.Button_Udalit)
        '
        'TXT_AtributIzmenitComplete
        '
        Me.TXT_AtributIzmenitComplete.Location = New System.Drawing.Point(12, 100)
        Me.TXT_AtributIzmenitComplete.Name = "TXT_AtributIzmenitComplete"
        Me.TXT_AtributIzmenitComplete.Size = New System.Drawing.Size(358, 20)
        Me.TXT_AtributIzmenitComplete.TabIndex = 6
        Me.TXT_AtributIzmenitComplete.Text = "TXT_AtributIzmenitComplete"
        Me.TXT_AtributIzmenitComplete.Visible = False
        Me.Controls.Add(Me.TXT_AtributIzmenitComplete)
        '
        'FOknoAtributIzmenit
        '
        Me.ClientSize = New System.Drawing.Size(384, 108)
        Me.Name = "FOknoAtributIzmenit"
        Me.Text = "FOknoAtributIzmenit"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TXT_NameAtribut As System.Windows.Forms.Label
    Friend WithEvents Text_NameAtribut As System.Windows.Forms.TextBox
    Friend WithEvents TXT_ZnachenieAtribut As System.Windows.Forms.Label
    Friend WithEvents Text_ZnachenieAtribut As System.Windows.Forms.TextBox
    Friend WithEvents Button_Izmenit As System.Windows.Forms.Button
    Friend WithEvents Button_Udalit As System.Windows.Forms.Button
    Friend WithEvents TXT_AtributIzmenitComplete As System.Windows.Forms.Label
End Class
