<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoReversObject
    Inherits System.Windows.Forms.Form

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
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

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoReversObject))
        Me.Button_AddTableReversObject = New System.Windows.Forms.Button()
        Me.Button_RemoveReversObject = New System.Windows.Forms.Button()
        Me.Button_AddReversObject = New System.Windows.Forms.Button()
        Me.Button_ViewReversObject = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Check_AutoAddTableReversObject = New System.Windows.Forms.CheckBox()
        Me.Check_SaveFileReversObject = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_AddTableReversObject
        '
        resources.ApplyResources(Me.Button_AddTableReversObject, "Button_AddTableReversObject")
        Me.Button_AddTableReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Button_AddTableReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_AddTableReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_AddTableReversObject.Name = "Button_AddTableReversObject"
        Me.Button_AddTableReversObject.UseVisualStyleBackColor = False
        '
        'Button_RemoveReversObject
        '
        resources.ApplyResources(Me.Button_RemoveReversObject, "Button_RemoveReversObject")
        Me.Button_RemoveReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Button_RemoveReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_RemoveReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_RemoveReversObject.Name = "Button_RemoveReversObject"
        Me.Button_RemoveReversObject.UseVisualStyleBackColor = False
        '
        'Button_AddReversObject
        '
        resources.ApplyResources(Me.Button_AddReversObject, "Button_AddReversObject")
        Me.Button_AddReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Button_AddReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_AddReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_AddReversObject.Name = "Button_AddReversObject"
        Me.Button_AddReversObject.UseVisualStyleBackColor = False
        '
        'Button_ViewReversObject
        '
        resources.ApplyResources(Me.Button_ViewReversObject, "Button_ViewReversObject")
        Me.Button_ViewReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ViewReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ViewReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_ViewReversObject.Name = "Button_ViewReversObject"
        Me.Button_ViewReversObject.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Button_AddReversObject, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_RemoveReversObject, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_ViewReversObject, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_AddTableReversObject, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_AutoAddTableReversObject, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_SaveFileReversObject, 0, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Check_AutoAddTableReversObject
        '
        resources.ApplyResources(Me.Check_AutoAddTableReversObject, "Check_AutoAddTableReversObject")
        Me.Check_AutoAddTableReversObject.Name = "Check_AutoAddTableReversObject"
        Me.Check_AutoAddTableReversObject.UseVisualStyleBackColor = True
        '
        'Check_SaveFileReversObject
        '
        resources.ApplyResources(Me.Check_SaveFileReversObject, "Check_SaveFileReversObject")
        Me.Check_SaveFileReversObject.Name = "Check_SaveFileReversObject"
        Me.Check_SaveFileReversObject.UseVisualStyleBackColor = True
        '
        'FOknoReversObject
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoReversObject"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Public WithEvents Button_AddTableReversObject As Windows.Forms.Button
    Public WithEvents Button_RemoveReversObject As Windows.Forms.Button
    Public WithEvents Button_AddReversObject As Windows.Forms.Button
    Public WithEvents Button_ViewReversObject As Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Check_AutoAddTableReversObject As Windows.Forms.CheckBox
    Friend WithEvents Check_SaveFileReversObject As Windows.Forms.CheckBox
End Class
