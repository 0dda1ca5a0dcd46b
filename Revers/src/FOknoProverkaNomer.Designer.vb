<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoProverkaNomer
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Tablica As System.Windows.Forms.DataGridView
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoProverkaNomer))
		Me.Tablica = New System.Windows.Forms.DataGridView()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.Button_Update = New System.Windows.Forms.Button()
		Me.Check_ProverkaUchetNameFile = New System.Windows.Forms.CheckBox()
		Me.Check_ProverkaPustoiStranica = New System.Windows.Forms.CheckBox()
		Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
		Me.Button_Save = New System.Windows.Forms.Button()
		Me.Button_Default = New System.Windows.Forms.Button()
		Me.TXT_NetDublikatov = New System.Windows.Forms.Label()
		Me.Check_ProverkaPustoiList = New System.Windows.Forms.CheckBox()
		Me.Check_ProverkaStranica = New System.Windows.Forms.CheckBox()
		Me.Check_ProverkaList = New System.Windows.Forms.CheckBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		CType(Me.Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.TableLayoutPanel5.SuspendLayout()
		Me.SuspendLayout()
		'
		'Tablica
		'
		Me.Tablica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		resources.ApplyResources(Me.Tablica, "Tablica")
		Me.Tablica.Name = "Tablica"
		'
		'TableLayoutPanel1
		'
		resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
		Me.TableLayoutPanel1.Controls.Add(Me.Button_Update, 0, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.Check_ProverkaUchetNameFile, 0, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.Check_ProverkaPustoiStranica, 0, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.Check_ProverkaPustoiList, 0, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.Tablica, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Check_ProverkaStranica, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.Check_ProverkaList, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		'
		'Button_Update
		'
		Me.Button_Update.BackColor = System.Drawing.SystemColors.Control
		Me.Button_Update.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button_Update.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.Button_Update, "Button_Update")
		Me.Button_Update.Name = "Button_Update"
		Me.Button_Update.UseVisualStyleBackColor = True
		'
		'Check_ProverkaUchetNameFile
		'
		resources.ApplyResources(Me.Check_ProverkaUchetNameFile, "Check_ProverkaUchetNameFile")
		Me.Check_ProverkaUchetNameFile.BackColor = System.Drawing.SystemColors.Control
		Me.Check_ProverkaUchetNameFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check_ProverkaUchetNameFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check_ProverkaUchetNameFile.Name = "Check_ProverkaUchetNameFile"
		Me.Check_ProverkaUchetNameFile.UseVisualStyleBackColor = True
		'
		'Check_ProverkaPustoiStranica
		'
		resources.ApplyResources(Me.Check_ProverkaPustoiStranica, "Check_ProverkaPustoiStranica")
		Me.Check_ProverkaPustoiStranica.BackColor = System.Drawing.SystemColors.Control
		Me.Check_ProverkaPustoiStranica.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check_ProverkaPustoiStranica.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check_ProverkaPustoiStranica.Name = "Check_ProverkaPustoiStranica"
		Me.Check_ProverkaPustoiStranica.UseVisualStyleBackColor = True
		'
		'TableLayoutPanel5
		'
		resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
		Me.TableLayoutPanel5.Controls.Add(Me.Button_Save, 3, 0)
		Me.TableLayoutPanel5.Controls.Add(Me.Button_Default, 1, 0)
		Me.TableLayoutPanel5.Controls.Add(Me.TXT_NetDublikatov, 0, 0)
		Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
		'
		'Button_Save
		'
		Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
		Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.Button_Save, "Button_Save")
		Me.Button_Save.Name = "Button_Save"
		Me.Button_Save.UseVisualStyleBackColor = True
		'
		'Button_Default
		'
		Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
		Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.Button_Default, "Button_Default")
		Me.Button_Default.Name = "Button_Default"
		Me.Button_Default.UseVisualStyleBackColor = True
		'
		'TXT_NetDublikatov
		'
		resources.ApplyResources(Me.TXT_NetDublikatov, "TXT_NetDublikatov")
		Me.TXT_NetDublikatov.Name = "TXT_NetDublikatov"
		'
		'Check_ProverkaPustoiList
		'
		resources.ApplyResources(Me.Check_ProverkaPustoiList, "Check_ProverkaPustoiList")
		Me.Check_ProverkaPustoiList.BackColor = System.Drawing.SystemColors.Control
		Me.Check_ProverkaPustoiList.Checked = True
		Me.Check_ProverkaPustoiList.CheckState = System.Windows.Forms.CheckState.Checked
		Me.Check_ProverkaPustoiList.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check_ProverkaPustoiList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check_ProverkaPustoiList.Name = "Check_ProverkaPustoiList"
		Me.Check_ProverkaPustoiList.UseVisualStyleBackColor = True
		'
		'Check_ProverkaStranica
		'
		resources.ApplyResources(Me.Check_ProverkaStranica, "Check_ProverkaStranica")
		Me.Check_ProverkaStranica.BackColor = System.Drawing.SystemColors.Control
		Me.Check_ProverkaStranica.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check_ProverkaStranica.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check_ProverkaStranica.Name = "Check_ProverkaStranica"
		Me.Check_ProverkaStranica.UseVisualStyleBackColor = True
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
		Me.Check_ProverkaList.UseVisualStyleBackColor = True
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.Name = "Label1"
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.Name = "Label2"
		'
		'FOknoProverkaNomer
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Name = "FOknoProverkaNomer"
		CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.TableLayoutPanel5.ResumeLayout(False)
		Me.TableLayoutPanel5.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
	Public WithEvents Button_Save As System.Windows.Forms.Button
	Public WithEvents Button_Default As System.Windows.Forms.Button
	Public WithEvents Button_Update As System.Windows.Forms.Button
	Public WithEvents Check_ProverkaUchetNameFile As System.Windows.Forms.CheckBox
	Public WithEvents Check_ProverkaPustoiStranica As System.Windows.Forms.CheckBox
	Public WithEvents Check_ProverkaPustoiList As System.Windows.Forms.CheckBox
	Public WithEvents Check_ProverkaStranica As System.Windows.Forms.CheckBox
	Public WithEvents Check_ProverkaList As System.Windows.Forms.CheckBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TXT_NetDublikatov As System.Windows.Forms.Label
#End Region
End Class
