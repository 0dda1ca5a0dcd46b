<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrPanel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_Default
        '
        Me.Button_Default.Location = New System.Drawing.Point(3, 3)
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.Size = New System.Drawing.Size(150, 25)
        Me.Button_Default.TabIndex = 0
        Me.Button_Default.Text = "Button_Default"
        Me.Button_Default.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(413, 3)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(150, 25)
        Me.Button_Save.TabIndex = 1
        Me.Button_Save.Text = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'FOknoNastrPanel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 35)
        Me.Controls.Add(Me.Button_Default)
        Me.Controls.Add(Me.Button_Save)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoNastrPanel"
        Me.ShowInTaskbar = False
        Me.Text = "FOknoNastrPanel"
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
End Class
