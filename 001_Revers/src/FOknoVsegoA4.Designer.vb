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
        Me.SuspendLayout()
        '
        'TXT_Itogo
        '
        Me.TXT_Itogo.Location = New System.Drawing.Point(10, 10)
        Me.TXT_Itogo.Name = "TXT_Itogo"
        Me.TXT_Itogo.Size = New System.Drawing.Size(260, 20)
        Me.TXT_Itogo.TabIndex = 0
        Me.TXT_Itogo.Text = "TXT_Itogo"
        '
        'FOknoVsegoA4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 40)
        Me.Controls.Add(Me.TXT_Itogo)
        Me.Name = "FOknoVsegoA4"
        Me.Text = "FOknoVsegoA4"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TXT_Itogo As System.Windows.Forms.Label
End Class
