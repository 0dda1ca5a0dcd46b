<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZagruzkaSpisokFile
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
        Me.UserNewProgressBar = New Revers.UserNewProgressBar()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'UserNewProgressBar
        '
        Me.UserNewProgressBar.Location = New System.Drawing.Point(10, 10)
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.Size = New System.Drawing.Size(300, 25)
        Me.UserNewProgressBar.TabIndex = 0
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(110, 45)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(100, 25)
        Me.Button_Cancel.TabIndex = 1
        Me.Button_Cancel.Text = "Button_Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'FZagruzkaSpisokFile
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 80)
        Me.Controls.Add(Me.UserNewProgressBar)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Name = "FZagruzkaSpisokFile"
        Me.Text = "FZagruzkaSpisokFile"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents UserNewProgressBar As Revers.UserNewProgressBar
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
