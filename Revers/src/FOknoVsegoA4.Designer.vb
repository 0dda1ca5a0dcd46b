<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoVsegoA4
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
        Me.TXT_Itogo = New System.Windows.Forms.Label()
        Me.Text_VsegoA4 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TXT_Itogo
        '
        Me.TXT_Itogo.Location = New System.Drawing.Point(10, 10)
        Me.TXT_Itogo.Name = "TXT_Itogo"
        Me.TXT_Itogo.Size = New System.Drawing.Size(160, 20)
        Me.TXT_Itogo.TabIndex = 0
        Me.TXT_Itogo.Text = "TXT_Itogo"
        '
        'Text_VsegoA4
        '
        Me.Text_VsegoA4.Location = New System.Drawing.Point(175, 8)
        Me.Text_VsegoA4.Name = "Text_VsegoA4"
        Me.Text_VsegoA4.ReadOnly = True
        Me.Text_VsegoA4.Size = New System.Drawing.Size(95, 20)
        Me.Text_VsegoA4.TabIndex = 1
        '
        'FOknoVsegoA4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 40)
        Me.Controls.Add(Me.TXT_Itogo)
        Me.Controls.Add(Me.Text_VsegoA4)
        Me.Name = "FOknoVsegoA4"
        Me.Text = "FOknoVsegoA4"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TXT_Itogo As System.Windows.Forms.Label
    Friend WithEvents Text_VsegoA4 As System.Windows.Forms.TextBox
End Class
