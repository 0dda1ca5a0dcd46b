<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserNewProgressBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PolosaPanel = New System.Windows.Forms.Panel()
        Me.PodlojkaPanel = New System.Windows.Forms.Panel()
        Me.PodlojkaPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PolosaPanel
        '
        Me.PolosaPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PolosaPanel.BackColor = System.Drawing.Color.Lime
        Me.PolosaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PolosaPanel.Location = New System.Drawing.Point(0, 0)
        Me.PolosaPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.PolosaPanel.Name = "PolosaPanel"
        Me.PolosaPanel.Size = New System.Drawing.Size(150, 30)
        Me.PolosaPanel.TabIndex = 0
        '
        'PodlojkaPanel
        '
        Me.PodlojkaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PodlojkaPanel.Controls.Add(Me.PolosaPanel)
        Me.PodlojkaPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PodlojkaPanel.Location = New System.Drawing.Point(0, 0)
        Me.PodlojkaPanel.Name = "PodlojkaPanel"
        Me.PodlojkaPanel.Size = New System.Drawing.Size(302, 32)
        Me.PodlojkaPanel.TabIndex = 1
        '
        'UserNewProgressBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PodlojkaPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "UserNewProgressBar"
        Me.Size = New System.Drawing.Size(302, 32)
        Me.PodlojkaPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PolosaPanel As Panel
    Friend WithEvents PodlojkaPanel As Panel
End Class
