<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoOProgramme
    Inherits System.Windows.Forms.Form

    'Новая форма переопределяет метод Dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text_Email As System.Windows.Forms.TextBox
    Public WithEvents TXT_Email As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents TXT_Name As System.Windows.Forms.Label
    Public WithEvents TXT_AboutENG As System.Windows.Forms.Label
    Public WithEvents TXT_Versia As System.Windows.Forms.Label
    Public WithEvents TXT_Site As System.Windows.Forms.Label
    Public WithEvents TXT_AboutRUS As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoOProgramme))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text_Email = New System.Windows.Forms.TextBox()
        Me.TXT_Email = New System.Windows.Forms.Label()
        Me.TXT_Name = New System.Windows.Forms.Label()
        Me.TXT_AboutENG = New System.Windows.Forms.Label()
        Me.TXT_Versia = New System.Windows.Forms.Label()
        Me.TXT_Site = New System.Windows.Forms.Label()
        Me.TXT_AboutRUS = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text_Email
        '
        Me.Text_Email.AcceptsReturn = True
        Me.Text_Email.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Email.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Email.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_Email.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_Email, Global.Revers.My.Resources.Resources.Text_Email_Text)
        Me.Text_Email.Name = Global.Revers.My.Resources.Resources.Text_Email_Name
        '
        'TXT_Email
        '
        resources.ApplyResources(Me.TXT_Email, Global.Revers.My.Resources.Resources.TXT_Email_Text)
        Me.TXT_Email.BackColor = System.Drawing.Color.White
        Me.TXT_Email.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Email.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Email.Name = Global.Revers.My.Resources.Resources.TXT_Email_Name
        '
        'TXT_Name
        '
        Me.TXT_Name.BackColor = System.Drawing.Color.White
        Me.TXT_Name.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TXT_Name, Global.Revers.My.Resources.Resources.TXT_Name_Text)
        Me.TXT_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_Name.Name = Global.Revers.My.Resources.Resources.TXT_Name_Name
        '
        'TXT_AboutENG
        '
        resources.ApplyResources(Me.TXT_AboutENG, Global.Revers.My.Resources.Resources.TXT_AboutENG_Text)
        Me.TXT_AboutENG.BackColor = System.Drawing.Color.White
        Me.TXT_AboutENG.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_AboutENG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_AboutENG.Name = Global.Revers.My.Resources.Resources.TXT_AboutENG_Name
        '
        'TXT_Versia
        '
        Me.TXT_Versia.BackColor = System.Drawing.Color.White
        Me.TXT_Versia.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TXT_Versia, Global.Revers.My.Resources.Resources.TXT_Versia_Text)
        Me.TXT_Versia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Versia.Name = Global.Revers.My.Resources.Resources.TXT_Versia_Name
        '
        'TXT_Site
        '
        resources.ApplyResources(Me.TXT_Site, Global.Revers.My.Resources.Resources.TXT_Site_Text)
        Me.TXT_Site.BackColor = System.Drawing.Color.White
        Me.TXT_Site.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXT_Site.ForeColor = System.Drawing.Color.Blue
        Me.TXT_Site.Name = Global.Revers.My.Resources.Resources.TXT_Site_Name
        '
        'TXT_AboutRUS
        '
        resources.ApplyResources(Me.TXT_AboutRUS, Global.Revers.My.Resources.Resources.TXT_AboutRUS_Text)
        Me.TXT_AboutRUS.BackColor = System.Drawing.Color.White
        Me.TXT_AboutRUS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_AboutRUS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_AboutRUS.Name = Global.Revers.My.Resources.Resources.TXT_AboutRUS_Name
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_AboutRUS)
        Me.GroupBox1.Controls.Add(Me.TXT_Email)
        Me.GroupBox1.Controls.Add(Me.Text_Email)
        Me.GroupBox1.Controls.Add(Me.TXT_AboutENG)
        Me.GroupBox1.Controls.Add(Me.TXT_Site)
        resources.ApplyResources(Me.GroupBox1, Global.Revers.My.Resources.Resources.GroupBox1_Text)
        Me.GroupBox1.Name = Global.Revers.My.Resources.Resources.GroupBox1_Name
        Me.GroupBox1.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Image1, Global.Revers.My.Resources.Resources.Image1_Text)
        Me.Image1.Name = Global.Revers.My.Resources.Resources.Image1_Name
        Me.Image1.TabStop = False
        '
        'FOknoOProgramme
        '
        resources.ApplyResources(Me, Global.Revers.My.Resources.Resources.MyBase_Text)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.TXT_Name)
        Me.Controls.Add(Me.TXT_Versia)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = Global.Revers.My.Resources.Resources.MyBase_Name
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
