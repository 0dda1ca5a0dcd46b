<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrUvedomlenie
    Inherits FOknoNastrPanel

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
        Me.Check_UvedomlenieExport = New System.Windows.Forms.CheckBox()
        Me.Check_UvedomlenieNumeration = New System.Windows.Forms.CheckBox()
        Me.Check_UvedomlenieSPSDPoisk = New System.Windows.Forms.CheckBox()
        Me.Check_UvedomlenieViewportOnOff = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Check_UvedomlenieExport
        '
        Me.Check_UvedomlenieExport.Checked = True
        Me.Check_UvedomlenieExport.Location = New System.Drawing.Point(3, 35)
        Me.Check_UvedomlenieExport.Name = "Check_UvedomlenieExport"
        Me.Check_UvedomlenieExport.Size = New System.Drawing.Size(560, 20)
        Me.Check_UvedomlenieExport.TabIndex = 0
        Me.Check_UvedomlenieExport.Text = "Check_UvedomlenieExport"
        Me.Check_UvedomlenieExport.UseVisualStyleBackColor = True
        '
        'Check_UvedomlenieNumeration
        '
        Me.Check_UvedomlenieNumeration.Checked = True
        Me.Check_UvedomlenieNumeration.Location = New System.Drawing.Point(3, 60)
        Me.Check_UvedomlenieNumeration.Name = "Check_UvedomlenieNumeration"
        Me.Check_UvedomlenieNumeration.Size = New System.Drawing.Size(560, 20)
        Me.Check_UvedomlenieNumeration.TabIndex = 1
        Me.Check_UvedomlenieNumeration.Text = "Check_UvedomlenieNumeration"
        Me.Check_UvedomlenieNumeration.UseVisualStyleBackColor = True
        '
        'Check_UvedomlenieSPSDPoisk
        '
        Me.Check_UvedomlenieSPSDPoisk.Checked = True
        Me.Check_UvedomlenieSPSDPoisk.Location = New System.Drawing.Point(3, 85)
        Me.Check_UvedomlenieSPSDPoisk.Name = "Check_UvedomlenieSPSDPoisk"
        Me.Check_UvedomlenieSPSDPoisk.Size = New System.Drawing.Size(560, 20)
        Me.Check_UvedomlenieSPSDPoisk.TabIndex = 2
        Me.Check_UvedomlenieSPSDPoisk.Text = "Check_UvedomlenieSPSDPoisk"
        Me.Check_UvedomlenieSPSDPoisk.UseVisualStyleBackColor = True
        '
        'Check_UvedomlenieViewportOnOff
        '
        Me.Check_UvedomlenieViewportOnOff.Checked = True
        Me.Check_UvedomlenieViewportOnOff.Location = New System.Drawing.Point(3, 110)
        Me.Check_UvedomlenieViewportOnOff.Name = "Check_UvedomlenieViewportOnOff"
        Me.Check_UvedomlenieViewportOnOff.Size = New System.Drawing.Size(560, 20)
        Me.Check_UvedomlenieViewportOnOff.TabIndex = 3
        Me.Check_UvedomlenieViewportOnOff.Text = "Check_UvedomlenieViewportOnOff"
        Me.Check_UvedomlenieViewportOnOff.UseVisualStyleBackColor = True
        '
        'FOknoNastrUvedomlenie
        '
        Me.ClientSize = New System.Drawing.Size(570, 135)
        Me.Controls.Add(Me.Check_UvedomlenieExport)
        Me.Controls.Add(Me.Check_UvedomlenieNumeration)
        Me.Controls.Add(Me.Check_UvedomlenieSPSDPoisk)
        Me.Controls.Add(Me.Check_UvedomlenieViewportOnOff)
        Me.Name = "FOknoNastrUvedomlenie"
        Me.Text = "FOknoNastrUvedomlenie"
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Check_UvedomlenieExport As System.Windows.Forms.CheckBox
    Public WithEvents Check_UvedomlenieNumeration As System.Windows.Forms.CheckBox
    Public WithEvents Check_UvedomlenieSPSDPoisk As System.Windows.Forms.CheckBox
    Public WithEvents Check_UvedomlenieViewportOnOff As System.Windows.Forms.CheckBox
End Class
