Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoStartHelp
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As IContainer

    Public WithEvents Check_ShowStart As System.Windows.Forms.CheckBox
    Public WithEvents Button_Back As System.Windows.Forms.Button
    Public WithEvents Button_Next As System.Windows.Forms.Button

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.
    'Не изменяйте ее в редакторе исходного кода.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoStartHelp))
        Me.Check_ShowStart = New System.Windows.Forms.CheckBox()
        Me.Button_Back = New System.Windows.Forms.Button()
        Me.Button_Next = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelParent = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check_ShowStart
        '
        resources.ApplyResources(Me.Check_ShowStart, "Check_ShowStart.Location")
        Me.Check_ShowStart.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ShowStart.Checked = True
        Me.Check_ShowStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_ShowStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ShowStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ShowStart.Name = "Check_ShowStart.Name"
        Me.Check_ShowStart.UseVisualStyleBackColor = True
        '
        'Button_Back
        '
        resources.ApplyResources(Me.Button_Back, "Button_Back.Location")
        Me.Button_Back.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Back.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Back.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Back.Name = "Button_Back.Name"
        Me.Button_Back.UseVisualStyleBackColor = True
        '
        'Button_Next
        '
        resources.ApplyResources(Me.Button_Next, "◭◅◅◆◜◚◪◸◒◀◍")
        Me.Button_Next.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Next.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Next.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Next.Name = "◭◅◅◆◜◚◪◸◒◀◍"
        Me.Button_Next.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1.Location")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelParent, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1.Name"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2.Location")
        Me.TableLayoutPanel2.Controls.Add(Me.Check_ShowStart, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Next, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Back, 2, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2.Name"
        '
        'PanelParent
        '
        resources.ApplyResources(Me.PanelParent, "PanelParent.Location")
        Me.PanelParent.Name = "PanelParent.Name"
        '
        'FOknoStartHelp
        '
        resources.ApplyResources(Me, "滞溏溔溔溍")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "$this.Name"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents PanelParent As Panel
End Class
