<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAOknoShablonPoPerviiStroke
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents Button_All As System.Windows.Forms.Button
    Public WithEvents Button_Perevorot As System.Windows.Forms.Button
    Public WithEvents Button_Smeshenie As Button
    Public WithEvents Button_Mashtab As Button
    Public WithEvents Button_Stil As Button
    Public WithEvents Button_List As Button
    Public WithEvents Button_Print As Button
    Public WithEvents Button_Prirost As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoShablonPoPerviiStroke))
        Me.Button_All = New System.Windows.Forms.Button()
        Me.Button_Perevorot = New System.Windows.Forms.Button()
        Me.Button_Smeshenie = New System.Windows.Forms.Button()
        Me.Button_Mashtab = New System.Windows.Forms.Button()
        Me.Button_Stil = New System.Windows.Forms.Button()
        Me.Button_List = New System.Windows.Forms.Button()
        Me.Button_Print = New System.Windows.Forms.Button()
        Me.Button_Prirost = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        resources.ApplyResources(Me.Button_All, "Button_All")
        Me.Button_All.BackColor = System.Drawing.SystemColors.Control
        Me.Button_All.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_All.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_All.Name = "Button_All"
        Me.Button_All.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Perevorot, "Button_Perevorot")
        Me.Button_Perevorot.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Perevorot.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Perevorot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Perevorot.Name = "Button_Perevorot"
        Me.Button_Perevorot.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Smeshenie, "Button_Smeshenie")
        Me.Button_Smeshenie.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Smeshenie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Smeshenie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Smeshenie.Name = "Button_Smeshenie"
        Me.Button_Smeshenie.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Mashtab, "Button_Mashtab")
        Me.Button_Mashtab.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Mashtab.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Mashtab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Mashtab.Name = "Button_Mashtab"
        Me.Button_Mashtab.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Stil, "Button_Stil")
        Me.Button_Stil.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Stil.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Stil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Stil.Name = "Button_Stil"
        Me.Button_Stil.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_List, "Button_List")
        Me.Button_List.BackColor = System.Drawing.SystemColors.Control
        Me.Button_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_List.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_List.Name = "Button_List"
        Me.Button_List.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Print, "Button_Print")
        Me.Button_Print.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Print.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_Prirost, "Button_Prirost")
        Me.Button_Prirost.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Prirost.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Prirost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Prirost.Name = "Button_Prirost"
        Me.Button_Prirost.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Print, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Prirost, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_List, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Stil, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Perevorot, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Mashtab, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Smeshenie, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_All, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FAOknoShablonPoPerviiStroke"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
