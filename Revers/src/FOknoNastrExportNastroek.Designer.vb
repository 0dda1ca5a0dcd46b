<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrExportNastroek
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents TXT_Export As System.Windows.Forms.Label
	Public WithEvents Frame_ExportNastroek As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrExportNastroek))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Frame_ExportNastroek = New System.Windows.Forms.GroupBox()
		Me.TXT_Export = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame_ExportNastroek.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame_ExportNastroek
		'
		Me.Frame_ExportNastroek.BackColor = System.Drawing.SystemColors.Control
		Me.Frame_ExportNastroek.Controls.Add(Me.Label1)
		Me.Frame_ExportNastroek.Controls.Add(Me.TXT_Export)
		Me.Frame_ExportNastroek.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.Frame_ExportNastroek, "Frame_ExportNastroek")
		Me.Frame_ExportNastroek.Name = "Frame_ExportNastroek"
		Me.Frame_ExportNastroek.TabStop = False
		'
		'TXT_Export
		'
		Me.TXT_Export.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Export.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Export.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.TXT_Export, "TXT_Export")
		Me.TXT_Export.Name = "TXT_Export"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.Name = "Label1"
		'
		'FOknoNastrExportNastroek
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Controls.Add(Me.Frame_ExportNastroek)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "FOknoNastrExportNastroek"
		Me.ShowInTaskbar = False
		Me.Frame_ExportNastroek.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
