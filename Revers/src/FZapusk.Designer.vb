<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZapusk
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TXT_OldVersion = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TXT_OldVersion
        '
        Me.TXT_OldVersion.Location = New System.Drawing.Point(12, 9)
        Me.TXT_OldVersion.Name = "TXT_OldVersion"
        Me.TXT_OldVersion.Size = New System.Drawing.Size(260, 23)
        Me.TXT_OldVersion.TabIndex = 0
        Me.TXT_OldVersion.Text = "TXT_OldVersion"
        '
        'FZapusk
        '
        Me.ClientSize = New System.Drawing.Size(284, 41)
        Me.Controls.Add(Me.TXT_OldVersion)
        Me.Name = "FZapusk"
        Me.Text = "FZapusk"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TXT_OldVersion As System.Windows.Forms.Label
End Class
