<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZagruzkaObnovitPrinter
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

    Public WithEvents TXT_Process As System.Windows.Forms.Label
    Public WithEvents UserNewProgressBar As UserNewProgressBar

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TXT_Process = New System.Windows.Forms.Label()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.SuspendLayout()
        '
        'TXT_Process
        '
        Me.TXT_Process.Location = New System.Drawing.Point(12, 9)
        Me.TXT_Process.Name = "TXT_Process"
        Me.TXT_Process.Size = New System.Drawing.Size(420, 40)
        Me.TXT_Process.TabIndex = 0
        Me.TXT_Process.Text = "TXT_Process"
        '
        'UserNewProgressBar
        '
        Me.UserNewProgressBar.Location = New System.Drawing.Point(12, 55)
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.Size = New System.Drawing.Size(420, 22)
        Me.UserNewProgressBar.TabIndex = 1
        '
        'FZagruzkaObnovitPrinter
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.TXT_Process)
        Me.Controls.Add(Me.UserNewProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FZagruzkaObnovitPrinter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FZagruzkaObnovitPrinter"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub
End Class
