<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoStartHelp1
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
        Me.TXT_Step1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TXT_Step1
        '
        Me.TXT_Step1.Location = New System.Drawing.Point(3, 3)
        Me.TXT_Step1.Name = "TXT_Step1"
        Me.TXT_Step1.Size = New System.Drawing.Size(550, 20)
        Me.TXT_Step1.TabIndex = 0
        Me.TXT_Step1.Text = "TXT_Step1"
        '
        'FOknoStartHelp1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.Add(Me.TXT_Step1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoStartHelp1"
        Me.ShowInTaskbar = False
        Me.Text = "FOknoStartHelp1"
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents TXT_Step1 As System.Windows.Forms.Label
End Class
