<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoExportListovProverka
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents Button_Cancel As System.Windows.Forms.Button
    Public WithEvents TXT_NomerExport As System.Windows.Forms.Label
    Public WithEvents TXT_Recomendation As System.Windows.Forms.Label
    Public WithEvents TXT_Ozidanie As System.Windows.Forms.Label

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoExportListovProverka))
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.TXT_NomerExport = New System.Windows.Forms.Label()
        Me.TXT_Recomendation = New System.Windows.Forms.Label()
        Me.TXT_Ozidanie = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.TimerProverka = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Cancel
        '
        resources.ApplyResources(Me.Button_Cancel, "Button_Cancel")
        Me.Button_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'TXT_NomerExport
        '
        resources.ApplyResources(Me.TXT_NomerExport, "TXT_NomerExport")
        Me.TXT_NomerExport.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_NomerExport.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_NomerExport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TXT_NomerExport.Name = "TXT_NomerExport"
        '
        'TXT_Recomendation
        '
        resources.ApplyResources(Me.TXT_Recomendation, "TXT_Recomendation")
        Me.TXT_Recomendation.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Recomendation.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Recomendation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Recomendation.Name = "TXT_Recomendation"
        '
        'TXT_Ozidanie
        '
        resources.ApplyResources(Me.TXT_Ozidanie, "TXT_Ozidanie")
        Me.TXT_Ozidanie.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Ozidanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Ozidanie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TXT_Ozidanie.Name = "TXT_Ozidanie"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Ozidanie, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Recomendation, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Cancel, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TXT_NomerExport, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UserNewProgressBar, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'UserNewProgressBar
        '
        resources.ApplyResources(Me.UserNewProgressBar, "UserNewProgressBar")
        Me.UserNewProgressBar.Maximum = 100
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.TextString = Global.Microsoft.VisualBasic.ChrW(1105)
        Me.UserNewProgressBar.Value = 0
        '
        'TimerProverka
        '
        Me.TimerProverka.Interval = 500
        '
        'FOknoExportListovProverka
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FOknoExportListovProverka"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TimerProverka As Timer
    Friend WithEvents UserNewProgressBar As UserNewProgressBar
End Class
