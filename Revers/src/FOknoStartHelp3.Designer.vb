<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoStartHelp3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents PictureStep31eng As System.Windows.Forms.PictureBox
	Public WithEvents PictureStep31rus As System.Windows.Forms.PictureBox
	Public WithEvents PictureStep3rus As System.Windows.Forms.PictureBox
	Public WithEvents PictureStep3eng As System.Windows.Forms.PictureBox
	Public WithEvents TXT_Step3t31 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3t4 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3t3 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3t21 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3t2 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3t1 As System.Windows.Forms.Label
	Public WithEvents TXT_Step3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoStartHelp3))
		Me.TXT_Step3t31 = New System.Windows.Forms.Label()
		Me.TXT_Step3t4 = New System.Windows.Forms.Label()
		Me.TXT_Step3t3 = New System.Windows.Forms.Label()
		Me.TXT_Step3t21 = New System.Windows.Forms.Label()
		Me.TXT_Step3t2 = New System.Windows.Forms.Label()
		Me.TXT_Step3t1 = New System.Windows.Forms.Label()
		Me.TXT_Step3 = New System.Windows.Forms.Label()
		Me.PictureStep31eng = New System.Windows.Forms.PictureBox()
		Me.PictureStep31rus = New System.Windows.Forms.PictureBox()
		Me.PictureStep3rus = New System.Windows.Forms.PictureBox()
		Me.PictureStep3eng = New System.Windows.Forms.PictureBox()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		CType(Me.PictureStep31eng, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureStep31rus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureStep3rus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureStep3eng, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'TXT_Step3t31
		'
		resources.ApplyResources(Me.TXT_Step3t31, "TXT_Step3t31")
		Me.TXT_Step3t31.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t31.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t31.Name = "TXT_Step3t31"
		'
		'TXT_Step3t4
		'
		resources.ApplyResources(Me.TXT_Step3t4, "TXT_Step3t4")
		Me.TXT_Step3t4.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t4.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t4.Name = "TXT_Step3t4"
		'
		'TXT_Step3t3
		'
		resources.ApplyResources(Me.TXT_Step3t3, "TXT_Step3t3")
		Me.TXT_Step3t3.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t3.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t3.Name = "TXT_Step3t3"
		'
		'TXT_Step3t21
		'
		resources.ApplyResources(Me.TXT_Step3t21, "TXT_Step3t21")
		Me.TXT_Step3t21.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t21.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t21.Name = "TXT_Step3t21"
		'
		'TXT_Step3t2
		'
		resources.ApplyResources(Me.TXT_Step3t2, "TXT_Step3t2")
		Me.TXT_Step3t2.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t2.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t2.Name = "TXT_Step3t2"
		'
		'TXT_Step3t1
		'
		resources.ApplyResources(Me.TXT_Step3t1, "TXT_Step3t1")
		Me.TXT_Step3t1.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3t1.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3t1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3t1.Name = "TXT_Step3t1"
		'
		'TXT_Step3
		'
		resources.ApplyResources(Me.TXT_Step3, "TXT_Step3")
		Me.TXT_Step3.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Step3.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Step3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Step3.Name = "TXT_Step3"
		'
		'PictureStep31eng
		'
		Me.PictureStep31eng.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureStep31eng.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureStep31eng.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureStep31eng.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.PictureStep31eng, "PictureStep31eng")
		Me.PictureStep31eng.Name = "PictureStep31eng"
		Me.PictureStep31eng.TabStop = False
		'
		'PictureStep31rus
		'
		Me.PictureStep31rus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureStep31rus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureStep31rus.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureStep31rus.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.PictureStep31rus, "PictureStep31rus")
		Me.PictureStep31rus.Name = "PictureStep31rus"
		Me.PictureStep31rus.TabStop = False
		'
		'PictureStep3rus
		'
		Me.PictureStep3rus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureStep3rus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureStep3rus.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureStep3rus.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.PictureStep3rus, "PictureStep3rus")
		Me.PictureStep3rus.Name = "PictureStep3rus"
		Me.PictureStep3rus.TabStop = False
		'
		'PictureStep3eng
		'
		Me.PictureStep3eng.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureStep3eng.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureStep3eng.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureStep3eng.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.PictureStep3eng, "PictureStep3eng")
		Me.PictureStep3eng.Name = "PictureStep3eng"
		Me.PictureStep3eng.TabStop = False
		'
		'TableLayoutPanel1
		'
		resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.PictureStep31rus, 0, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.PictureStep31eng, 0, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t1, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t2, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t4, 0, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t31, 0, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.PictureStep3eng, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.PictureStep3rus, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t3, 0, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Step3t21, 0, 3)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		'
		'FOknoStartHelp3
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "FOknoStartHelp3"
		Me.ShowInTaskbar = False
		CType(Me.PictureStep31eng, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureStep31rus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureStep3rus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureStep3eng, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
#End Region 
End Class
