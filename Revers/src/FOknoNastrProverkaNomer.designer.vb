<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrProverkaNomer
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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
    Public WithEvents Check_ProverkaPustoiStranica As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaPustoiList As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaUchetNameFile As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaStranica As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaList As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaStart As System.Windows.Forms.CheckBox
    Public WithEvents FrameVipolnitProverkaNomer As System.Windows.Forms.GroupBox
    Public WithEvents Command_Save As System.Windows.Forms.Button
    Public WithEvents Command_Reset As System.Windows.Forms.Button
    Public WithEvents FrameProverkaNomer As System.Windows.Forms.GroupBox
    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrProverkaNomer))
        Me.FrameProverkaNomer = New System.Windows.Forms.GroupBox()
        Me.FrameVipolnitProverkaNomer = New System.Windows.Forms.GroupBox()
        Me.Button_PoUmolsaniu = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.MSG0084 = New System.Windows.Forms.Label()
        Me.Check_ProverkaPustoiStranica = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaPustoiList = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaUchetNameFile = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaStranica = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaList = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaStart = New System.Windows.Forms.CheckBox()
        Me.Command_Save = New System.Windows.Forms.Button()
        Me.Command_Reset = New System.Windows.Forms.Button()
        Me.FrameProverkaNomer.SuspendLayout()
        Me.FrameVipolnitProverkaNomer.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameProverkaNomer
        '
        Me.FrameProverkaNomer.BackColor = System.Drawing.SystemColors.Control
        Me.FrameProverkaNomer.Controls.Add(Me.FrameVipolnitProverkaNomer)
        Me.FrameProverkaNomer.Controls.Add(Me.Command_Save)
        Me.FrameProverkaNomer.Controls.Add(Me.Command_Reset)
        Me.FrameProverkaNomer.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.FrameProverkaNomer, "FrameProverkaNomer")
        Me.FrameProverkaNomer.Name = "FrameProverkaNomer"
        Me.FrameProverkaNomer.TabStop = False
        '
        'FrameVipolnitProverkaNomer
        '
        Me.FrameVipolnitProverkaNomer.BackColor = System.Drawing.SystemColors.Control
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Button_PoUmolsaniu)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Button_Save)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.MSG0084)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaPustoiStranica)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaPustoiList)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaUchetNameFile)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaStranica)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaList)
        Me.FrameVipolnitProverkaNomer.Controls.Add(Me.Check_ProverkaStart)
        Me.FrameVipolnitProverkaNomer.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.FrameVipolnitProverkaNomer, "FrameVipolnitProverkaNomer")
        Me.FrameVipolnitProverkaNomer.Name = "FrameVipolnitProverkaNomer"
        Me.FrameVipolnitProverkaNomer.TabStop = False
        '
        'Button_PoUmolsaniu
        '
        Me.Button_PoUmolsaniu.BackColor = System.Drawing.SystemColors.Control
        Me.Button_PoUmolsaniu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_PoUmolsaniu.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_PoUmolsaniu, "Button_PoUmolsaniu")
        Me.Button_PoUmolsaniu.Name = "Button_PoUmolsaniu"
        Me.Button_PoUmolsaniu.UseVisualStyleBackColor = False
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Save, "Button_Save")
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'MSG0084
        '
        resources.ApplyResources(Me.MSG0084, "MSG0084")
        Me.MSG0084.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MSG0084.Name = "MSG0084"
        '
        'Check_ProverkaPustoiStranica
        '
        resources.ApplyResources(Me.Check_ProverkaPustoiStranica, "Check_ProverkaPustoiStranica")
        Me.Check_ProverkaPustoiStranica.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaPustoiStranica.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaPustoiStranica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaPustoiStranica.Name = "Check_ProverkaPustoiStranica"
        Me.Check_ProverkaPustoiStranica.UseVisualStyleBackColor = False
        '
        'Check_ProverkaPustoiList
        '
        resources.ApplyResources(Me.Check_ProverkaPustoiList, "Check_ProverkaPustoiList")
        Me.Check_ProverkaPustoiList.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaPustoiList.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaPustoiList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaPustoiList.Name = "Check_ProverkaPustoiList"
        Me.Check_ProverkaPustoiList.UseVisualStyleBackColor = False
        '
        'Check_ProverkaUchetNameFile
        '
        resources.ApplyResources(Me.Check_ProverkaUchetNameFile, "Check_ProverkaUchetNameFile")
        Me.Check_ProverkaUchetNameFile.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaUchetNameFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaUchetNameFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaUchetNameFile.Name = "Check_ProverkaUchetNameFile"
        Me.Check_ProverkaUchetNameFile.UseVisualStyleBackColor = False
        '
        'Check_ProverkaStranica
        '
        resources.ApplyResources(Me.Check_ProverkaStranica, "Check_ProverkaStranica")
        Me.Check_ProverkaStranica.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaStranica.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaStranica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaStranica.Name = "Check_ProverkaStranica"
        Me.Check_ProverkaStranica.UseVisualStyleBackColor = False
        '
        'Check_ProverkaList
        '
        resources.ApplyResources(Me.Check_ProverkaList, "Check_ProverkaList")
        Me.Check_ProverkaList.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaList.Checked = True
        Me.Check_ProverkaList.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_ProverkaList.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaList.Name = "Check_ProverkaList"
        Me.Check_ProverkaList.UseVisualStyleBackColor = False
        '
        'Check_ProverkaStart
        '
        resources.ApplyResources(Me.Check_ProverkaStart, "Check_ProverkaStart")
        Me.Check_ProverkaStart.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaStart.Name = "Check_ProverkaStart"
        Me.Check_ProverkaStart.UseVisualStyleBackColor = False
        '
        'Command_Save
        '
        Me.Command_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Command_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Command_Save, "Command_Save")
        Me.Command_Save.Name = "Command_Save"
        Me.Command_Save.UseVisualStyleBackColor = False
        '
        'Command_Reset
        '
        Me.Command_Reset.BackColor = System.Drawing.SystemColors.Control
        Me.Command_Reset.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command_Reset.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Command_Reset, "Command_Reset")
        Me.Command_Reset.Name = "Command_Reset"
        Me.Command_Reset.UseVisualStyleBackColor = False
        '
        'FOknoNastrProverkaNomer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.FrameProverkaNomer)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoNastrProverkaNomer"
        Me.ShowInTaskbar = False
        Me.FrameProverkaNomer.ResumeLayout(False)
        Me.FrameVipolnitProverkaNomer.ResumeLayout(False)
        Me.FrameVipolnitProverkaNomer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MSG0084 As System.Windows.Forms.Label
    Public WithEvents Button_PoUmolsaniu As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
End Class
