<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZagruzka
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
	Public WithEvents Button_Cancel As System.Windows.Forms.Button
	Public WithEvents TXT_Dokument As System.Windows.Forms.Label
	Public WithEvents TXT_Vkladka As System.Windows.Forms.Label
	Public WithEvents TXT_Format As System.Windows.Forms.Label
	Public WithEvents TXT_Vsego As System.Windows.Forms.Label
	Public WithEvents TXT_Doc As System.Windows.Forms.Label
	Public WithEvents TXT_Prostranstvo As System.Windows.Forms.Label
	Public WithEvents TXT_Form As System.Windows.Forms.Label
	Public WithEvents TXT_NomerVsego As System.Windows.Forms.Label
	Public WithEvents TXT_Is As System.Windows.Forms.Label
	Public WithEvents TXT_IzVsego As System.Windows.Forms.Label
	Public WithEvents TXT_Process As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FZagruzka))
		Me.TXT_Dokument = New System.Windows.Forms.Label()
		Me.TXT_Vkladka = New System.Windows.Forms.Label()
		Me.TXT_Format = New System.Windows.Forms.Label()
		Me.TXT_Doc = New System.Windows.Forms.Label()
		Me.TXT_Prostranstvo = New System.Windows.Forms.Label()
		Me.TXT_Form = New System.Windows.Forms.Label()
		Me.Button_Cancel = New System.Windows.Forms.Button()
		Me.TXT_Vsego = New System.Windows.Forms.Label()
		Me.TXT_NomerVsego = New System.Windows.Forms.Label()
		Me.TXT_Is = New System.Windows.Forms.Label()
		Me.TXT_IzVsego = New System.Windows.Forms.Label()
		Me.TXT_Process = New System.Windows.Forms.Label()
		Me.TXT_Stop = New System.Windows.Forms.Label()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.UserNewProgressBar = New Revers.UserNewProgressBar()
		Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
		Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.TableLayoutPanel2.SuspendLayout()
		Me.TableLayoutPanel3.SuspendLayout()
		Me.SuspendLayout()
		'
		'TXT_Dokument
		'
		resources.ApplyResources(Me.TXT_Dokument, StringsRes.StringHolder.GetString(13714, 1879163341, ChrW(&H2EFB) & "⻨⻥⻭" & ChrW(&H2EF7) & "⻛⻞⻃⻚⻝⻗⻎"))
		Me.TXT_Dokument.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Dokument.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Dokument.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Dokument.Name = StringsRes.StringHolder.GetString(13715, 1879163341, ChrW(&H2EFB) & "⻨⻥⻭" & ChrW(&H2EF7) & "⻛⻞⻃⻚⻝⻗⻎")
		'
		'TXT_Vkladka
		'
		resources.ApplyResources(Me.TXT_Vkladka, StringsRes.StringHolder.GetString(13716, 1879163367, "꧗" & ChrW(&HA9DC) & "꧑꧙꧑ꧣꧥꧫꧯꧧꧬ"))
		Me.TXT_Vkladka.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Vkladka.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Vkladka.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Vkladka.Name = StringsRes.StringHolder.GetString(13717, 1879163367, "꧗" & ChrW(&HA9DC) & "꧑꧙꧑ꧣꧥꧫꧯꧧꧬ")
		'
		'TXT_Format
		'
		resources.ApplyResources(Me.TXT_Format, StringsRes.StringHolder.GetString(13718, 1879085905, "ힲힿힼힶ" & ChrW(&HD7AC) & "힄힞힀힏힛"))
		Me.TXT_Format.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Format.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Format.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Format.Name = StringsRes.StringHolder.GetString(13719, 1879085905, "ힲힿힼힶ" & ChrW(&HD7AC) & "힄힞힀힏힛")
		'
		'TXT_Doc
		'
		resources.ApplyResources(Me.TXT_Doc, StringsRes.StringHolder.GetString(13720, 1879163391, ""))
		Me.TXT_Doc.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Doc.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Doc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Doc.Name = StringsRes.StringHolder.GetString(13721, 1879163391, "")
		'
		'TXT_Prostranstvo
		'
		resources.ApplyResources(Me.TXT_Prostranstvo, StringsRes.StringHolder.GetString(13722, 1879163407, ""))
		Me.TXT_Prostranstvo.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Prostranstvo.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Prostranstvo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Prostranstvo.Name = StringsRes.StringHolder.GetString(13723, 1879163407, "")
		'
		'TXT_Form
		'
		resources.ApplyResources(Me.TXT_Form, StringsRes.StringHolder.GetString(13724, 1879163441, ""))
		Me.TXT_Form.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Form.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Form.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Form.Name = StringsRes.StringHolder.GetString(13725, 1879163441, "")
		'
		'Button_Cancel
		'
		resources.ApplyResources(Me.Button_Cancel, StringsRes.StringHolder.GetString(13726, 1879078707, ""))
		Me.Button_Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Button_Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button_Cancel.Name = StringsRes.StringHolder.GetString(13727, 1879078707, "")
		Me.Button_Cancel.UseVisualStyleBackColor = True
		'
		'TXT_Vsego
		'
		resources.ApplyResources(Me.TXT_Vsego, StringsRes.StringHolder.GetString(13728, 1879163459, "ಁಎಃಇಏ" & ChrW(&HCA9) & "ಾ" & ChrW(&HCBB) & "ಲ"))
		Me.TXT_Vsego.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Vsego.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Vsego.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Vsego.Name = StringsRes.StringHolder.GetString(13729, 1879163459, "ಁಎಃಇಏ" & ChrW(&HCA9) & "ಾ" & ChrW(&HCBB) & "ಲ")
		'
		'TXT_NomerVsego
		'
		resources.ApplyResources(Me.TXT_NomerVsego, StringsRes.StringHolder.GetString(13730, 1879163479, ""))
		Me.TXT_NomerVsego.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_NomerVsego.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_NomerVsego.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_NomerVsego.Name = StringsRes.StringHolder.GetString(13731, 1879163479, "")
		'
		'TXT_Is
		'
		resources.ApplyResources(Me.TXT_Is, StringsRes.StringHolder.GetString(13732, 1879163509, ""))
		Me.TXT_Is.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Is.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Is.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Is.Name = StringsRes.StringHolder.GetString(13733, 1879163509, "")
		'
		'TXT_IzVsego
		'
		resources.ApplyResources(Me.TXT_IzVsego, StringsRes.StringHolder.GetString(13734, 1879163523, ""))
		Me.TXT_IzVsego.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_IzVsego.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_IzVsego.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_IzVsego.Name = StringsRes.StringHolder.GetString(13735, 1879163523, "")
		'
		'TXT_Process
		'
		resources.ApplyResources(Me.TXT_Process, StringsRes.StringHolder.GetString(13736, 1879064855, ""))
		Me.TXT_Process.BackColor = System.Drawing.SystemColors.Control
		Me.TXT_Process.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXT_Process.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXT_Process.Name = StringsRes.StringHolder.GetString(13737, 1879064855, "")
		'
		'TXT_Stop
		'
		resources.ApplyResources(Me.TXT_Stop, StringsRes.StringHolder.GetString(13738, 1879163547, "咫啘啕啝啐啰啪啶"))
		Me.TXT_Stop.Name = StringsRes.StringHolder.GetString(13739, 1879163547, "咫啘啕啝啐啰啪啶")
		'
		'TableLayoutPanel1
		'
		resources.ApplyResources(Me.TableLayoutPanel1, StringsRes.StringHolder.GetString(13740, 1879061533, ""))
		Me.TableLayoutPanel1.Controls.Add(Me.UserNewProgressBar, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Process, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.Button_Cancel, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.TXT_Stop, 0, 4)
		Me.TableLayoutPanel1.Name = StringsRes.StringHolder.GetString(13741, 1879061533, "")
		'
		'UserNewProgressBar
		'
		resources.ApplyResources(Me.UserNewProgressBar, StringsRes.StringHolder.GetString(13742, 1879078851, ""))
		Me.UserNewProgressBar.Maximum = 100
		Me.UserNewProgressBar.Name = StringsRes.StringHolder.GetString(13743, 1879078851, "")
		Me.UserNewProgressBar.TextString = StringsRes.StringHolder.GetString(13744, 1879048277, "")
		Me.UserNewProgressBar.Value = 0
		'
		'TableLayoutPanel2
		'
		resources.ApplyResources(Me.TableLayoutPanel2, StringsRes.StringHolder.GetString(13745, 1879061687, ""))
		Me.TableLayoutPanel2.Controls.Add(Me.TXT_Vsego, 0, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.TXT_NomerVsego, 1, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.TXT_Is, 2, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.TXT_IzVsego, 3, 0)
		Me.TableLayoutPanel2.Name = StringsRes.StringHolder.GetString(13746, 1879061687, "")
		'
		'TableLayoutPanel3
		'
		resources.ApplyResources(Me.TableLayoutPanel3, StringsRes.StringHolder.GetString(13747, 1879061833, ""))
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Form, 1, 2)
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Format, 0, 2)
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Vkladka, 0, 1)
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Prostranstvo, 1, 1)
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Dokument, 0, 0)
		Me.TableLayoutPanel3.Controls.Add(Me.TXT_Doc, 1, 0)
		Me.TableLayoutPanel3.Name = StringsRes.StringHolder.GetString(13748, 1879061833, "")
		'
		'FZagruzka
		'
		resources.ApplyResources(Me, StringsRes.StringHolder.GetString(13749, 1879065659, "滞溏溔溔溍"))
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = False
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = StringsRes.StringHolder.GetString(13750, 1879163565, "")
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.TableLayoutPanel2.ResumeLayout(False)
		Me.TableLayoutPanel2.PerformLayout()
		Me.TableLayoutPanel3.ResumeLayout(False)
		Me.TableLayoutPanel3.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TXT_Stop As System.Windows.Forms.Label
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents UserNewProgressBar As Revers.UserNewProgressBar
	Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
#End Region
End Class
