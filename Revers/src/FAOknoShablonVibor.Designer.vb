<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAOknoShablonVibor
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

    Public WithEvents ListBox_Shabloni As System.Windows.Forms.ListBox
    Public WithEvents Button_Otkrit As System.Windows.Forms.Button
    Public WithEvents Button_Udalit As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ListBox_Shabloni = New System.Windows.Forms.ListBox()
        Me.Button_Otkrit = New System.Windows.Forms.Button()
        Me.Button_Udalit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox_Shabloni
        '
        Me.ListBox_Shabloni.Location = New System.Drawing.Point(12, 12)
        Me.ListBox_Shabloni.Name = "ListBox_Shabloni"
        Me.ListBox_Shabloni.Size = New System.Drawing.Size(300, 200)
        Me.ListBox_Shabloni.TabIndex = 0
        '
        'Button_Otkrit
        '
        Me.Button_Otkrit.Location = New System.Drawing.Point(12, 220)
        Me.Button_Otkrit.Name = "Button_Otkrit"
        Me.Button_Otkrit.Size = New System.Drawing.Size(145, 26)
        Me.Button_Otkrit.TabIndex = 1
        Me.Button_Otkrit.Text = "Button_Otkrit"
        Me.Button_Otkrit.UseVisualStyleBackColor = True
        '
        'Button_Udalit
        '
        Me.Button_Udalit.Location = New System.Drawing.Point(167, 220)
        Me.Button_Udalit.Name = "Button_Udalit"
        Me.Button_Udalit.Size = New System.Drawing.Size(145, 26)
        Me.Button_Udalit.TabIndex = 2
        Me.Button_Udalit.Text = "Button_Udalit"
        Me.Button_Udalit.UseVisualStyleBackColor = True
        '
        'FAOknoShablonVibor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 258)
        Me.Controls.Add(Me.ListBox_Shabloni)
        Me.Controls.Add(Me.Button_Otkrit)
        Me.Controls.Add(Me.Button_Udalit)
        Me.Name = "FAOknoShablonVibor"
        Me.Text = "FAOknoShablonVibor"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
    End Sub
End Class
