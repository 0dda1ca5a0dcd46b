<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrPrintPUBLISH
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		UserFormInitialize = True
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Text_PublishRastr As System.Windows.Forms.TextBox
	Public WithEvents Text_PublishVector As System.Windows.Forms.TextBox
	Public WithEvents Check_PublishTextToGeom As System.Windows.Forms.CheckBox
	Public WithEvents Check_PublishAddShrift As System.Windows.Forms.CheckBox
	Public WithEvents Check_PublishAddGiperSilki As System.Windows.Forms.CheckBox
	Public WithEvents Check_PublishAddZakladki As System.Windows.Forms.CheckBox
	Public WithEvents Check_PublishFon As System.Windows.Forms.CheckBox
	Public WithEvents Check_AddSloiInfo As System.Windows.Forms.CheckBox
	Public WithEvents Check_OpenFilePDF As System.Windows.Forms.CheckBox
	Public WithEvents TXT_OptionSave As System.Windows.Forms.Label
	Public WithEvents TXT_PublishRastr As System.Windows.Forms.Label
	Public WithEvents TXT_PublishVector As System.Windows.Forms.Label
	Public WithEvents Frame_OptionSave As System.Windows.Forms.GroupBox
	Public WithEvents Text_Razdelitel As System.Windows.Forms.TextBox
	Public WithEvents Check_StrokaNameZakladkiOdinFile As System.Windows.Forms.CheckBox
	Public WithEvents Text_StrokaNameFile As System.Windows.Forms.TextBox
	Public WithEvents TXT_StrokaNameFile As System.Windows.Forms.Label
	Public WithEvents Frame_NameFile As System.Windows.Forms.GroupBox
	Public WithEvents TXT_Nomer41 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer40 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer42 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer43 As System.Windows.Forms.Label
	Public WithEvents Text_DataTime As System.Windows.Forms.TextBox
	Public WithEvents Text_Polzovatel2 As System.Windows.Forms.TextBox
	Public WithEvents Text_Polzovatel1 As System.Windows.Forms.TextBox
	Public WithEvents Text_Polzovatel0 As System.Windows.Forms.TextBox
	Public WithEvents TXT_DataTime As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer50 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer32 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer31 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer30 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer20 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer13 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer14 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer10 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer11 As System.Windows.Forms.Label
	Public WithEvents TXT_Nomer12 As System.Windows.Forms.Label
	Public WithEvents Frame_ProgramZnachenia As System.Windows.Forms.GroupBox
	Public WithEvents TXT_Nomer1 As System.Windows.Forms.Label
	Public WithEvents Frame_NameFileFile As System.Windows.Forms.GroupBox
	Public WithEvents Check_ZadanieOdinFile As System.Windows.Forms.CheckBox
	Public WithEvents Check_PublDWFx As System.Windows.Forms.CheckBox
	Public WithEvents Check_MultiPageFile As System.Windows.Forms.CheckBox
	Public WithEvents Text_NamePapkaSavePDF As System.Windows.Forms.TextBox
	Public WithEvents Option_SaveFileToSubFolder As System.Windows.Forms.RadioButton
	Public WithEvents Check_ZamenaFailov As System.Windows.Forms.CheckBox
	Public WithEvents Option_SaveFileVozle As System.Windows.Forms.RadioButton
	Public WithEvents Text_PutSaveKuda As System.Windows.Forms.TextBox
	Public WithEvents Button_ViborSaveKuda As System.Windows.Forms.Button
	Public WithEvents Option_SaveFileToFolder As System.Windows.Forms.RadioButton
	Public WithEvents Frame_SaveFile As System.Windows.Forms.GroupBox
	Public WithEvents Button_Default As System.Windows.Forms.Button
	Public WithEvents Button_Save As System.Windows.Forms.Button
	Public WithEvents Frame_NastrPUBLISH As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrPrintPUBLISH))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.Text_PublishRastr = New System.Windows.Forms.TextBox
Me.Text_PublishVector = New System.Windows.Forms.TextBox
Me.Check_PublishTextToGeom = New System.Windows.Forms.CheckBox
Me.Check_PublishAddShrift = New System.Windows.Forms.CheckBox
Me.Check_PublishAddGiperSilki = New System.Windows.Forms.CheckBox
Me.Check_PublishAddZakladki = New System.Windows.Forms.CheckBox
Me.TXT_PublishRastr = New System.Windows.Forms.Label
Me.TXT_PublishVector = New System.Windows.Forms.Label
Me.Text_DataTime = New System.Windows.Forms.TextBox
Me.Frame_NastrPUBLISH = New System.Windows.Forms.GroupBox
Me.TXT_SkorostPublish = New System.Windows.Forms.Label
Me.TXT_TolkoDWGtoPDF = New System.Windows.Forms.Label
Me.Frame_NameFileFile = New System.Windows.Forms.GroupBox
Me.GroupBox1 = New System.Windows.Forms.GroupBox
Me.Option_NanoVstroeniiPDF = New System.Windows.Forms.RadioButton
Me.Option_NanoPrinterPDF = New System.Windows.Forms.RadioButton
Me.Frame_NameFile = New System.Windows.Forms.GroupBox
Me.TXT_VstavitMegdu = New System.Windows.Forms.Label
Me.Text_Razdelitel = New System.Windows.Forms.TextBox
Me.Check_StrokaNameZakladkiOdinFile = New System.Windows.Forms.CheckBox
Me.Text_StrokaNameFile = New System.Windows.Forms.TextBox
Me.TXT_StrokaNameFile = New System.Windows.Forms.Label
Me.Frame_ProgramZnachenia = New System.Windows.Forms.GroupBox
Me.Panel1 = New System.Windows.Forms.Panel
Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
Me.TXT_Nomer1 = New System.Windows.Forms.Label
Me.TXT_Nomer20 = New System.Windows.Forms.Label
Me.TXT_Nomer13 = New System.Windows.Forms.Label
Me.TXT_Nomer14 = New System.Windows.Forms.Label
Me.TXT_Nomer10 = New System.Windows.Forms.Label
Me.TXT_Nomer11 = New System.Windows.Forms.Label
Me.TXT_Nomer12 = New System.Windows.Forms.Label
Me.TXT_Nomer30 = New System.Windows.Forms.Label
Me.TXT_Nomer31 = New System.Windows.Forms.Label
Me.TXT_Nomer32 = New System.Windows.Forms.Label
Me.TXT_Nomer50 = New System.Windows.Forms.Label
Me.TXT_DataDDMMYY = New System.Windows.Forms.Label
Me.TXT_DataTime = New System.Windows.Forms.Label
Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox
Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox
Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox
Me.TXT_Nomer42 = New System.Windows.Forms.Label
Me.TXT_Nomer41 = New System.Windows.Forms.Label
Me.TXT_Nomer40 = New System.Windows.Forms.Label
Me.TXT_VsegoListov = New System.Windows.Forms.Label
Me.TXT_Revizia = New System.Windows.Forms.Label
Me.TXT_Nomer43 = New System.Windows.Forms.Label
Me.Frame_OptionSave = New System.Windows.Forms.GroupBox
Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
Me.TXT_OptionSave = New System.Windows.Forms.Label
Me.Frame_SaveFile = New System.Windows.Forms.GroupBox
Me.Check_AddSHX = New System.Windows.Forms.CheckBox
Me.TXT_SelectFolder = New System.Windows.Forms.Label
Me.TXT_FolderNotFound = New System.Windows.Forms.Label
Me.Check_ZadanieOdinFile = New System.Windows.Forms.CheckBox
Me.Check_PublDWFx = New System.Windows.Forms.CheckBox
Me.Check_MultiPageFile = New System.Windows.Forms.CheckBox
Me.Check_AddSloiInfo = New System.Windows.Forms.CheckBox
Me.Text_NamePapkaSavePDF = New System.Windows.Forms.TextBox
Me.Option_SaveFileToSubFolder = New System.Windows.Forms.RadioButton
Me.Check_PublishFon = New System.Windows.Forms.CheckBox
Me.Check_ZamenaFailov = New System.Windows.Forms.CheckBox
Me.Option_SaveFileVozle = New System.Windows.Forms.RadioButton
Me.Check_OpenFilePDF = New System.Windows.Forms.CheckBox
Me.Text_PutSaveKuda = New System.Windows.Forms.TextBox
Me.Button_ViborSaveKuda = New System.Windows.Forms.Button
Me.Option_SaveFileToFolder = New System.Windows.Forms.RadioButton
Me.Button_Default = New System.Windows.Forms.Button
Me.Button_Save = New System.Windows.Forms.Button
Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
Me.Frame_NastrPUBLISH.SuspendLayout()
Me.Frame_NameFileFile.SuspendLayout()
Me.GroupBox1.SuspendLayout()
Me.Frame_NameFile.SuspendLayout()
Me.Frame_ProgramZnachenia.SuspendLayout()
Me.Panel1.SuspendLayout()
Me.TableLayoutPanel4.SuspendLayout()
Me.Frame_OptionSave.SuspendLayout()
Me.TableLayoutPanel3.SuspendLayout()
Me.Frame_SaveFile.SuspendLayout()
Me.TableLayoutPanel1.SuspendLayout()
Me.TableLayoutPanel2.SuspendLayout()
Me.SuspendLayout()
'
'Text_PublishRastr
'
Me.Text_PublishRastr.AcceptsReturn = True
Me.Text_PublishRastr.BackColor = System.Drawing.SystemColors.Window
Me.Text_PublishRastr.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_PublishRastr.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_PublishRastr, "Text_PublishRastr")
Me.Text_PublishRastr.Name = "Text_PublishRastr"
Me.ToolTip1.SetToolTip(Me.Text_PublishRastr, resources.GetString("Text_PublishRastr.ToolTip"))
'
'Text_PublishVector
'
Me.Text_PublishVector.AcceptsReturn = True
Me.Text_PublishVector.BackColor = System.Drawing.SystemColors.Window
Me.Text_PublishVector.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_PublishVector.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_PublishVector, "Text_PublishVector")
Me.Text_PublishVector.Name = "Text_PublishVector"
Me.ToolTip1.SetToolTip(Me.Text_PublishVector, resources.GetString("Text_PublishVector.ToolTip"))
'
'Check_PublishTextToGeom
'
resources.ApplyResources(Me.Check_PublishTextToGeom, "Check_PublishTextToGeom")
Me.Check_PublishTextToGeom.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel3.SetColumnSpan(Me.Check_PublishTextToGeom, 2)
Me.Check_PublishTextToGeom.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublishTextToGeom.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublishTextToGeom.Name = "Check_PublishTextToGeom"
Me.ToolTip1.SetToolTip(Me.Check_PublishTextToGeom, resources.GetString("Check_PublishTextToGeom.ToolTip"))
Me.Check_PublishTextToGeom.UseVisualStyleBackColor = True
'
'Check_PublishAddShrift
'
resources.ApplyResources(Me.Check_PublishAddShrift, "Check_PublishAddShrift")
Me.Check_PublishAddShrift.BackColor = System.Drawing.SystemColors.Control
Me.Check_PublishAddShrift.Checked = True
Me.Check_PublishAddShrift.CheckState = System.Windows.Forms.CheckState.Checked
Me.TableLayoutPanel3.SetColumnSpan(Me.Check_PublishAddShrift, 2)
Me.Check_PublishAddShrift.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublishAddShrift.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublishAddShrift.Name = "Check_PublishAddShrift"
Me.ToolTip1.SetToolTip(Me.Check_PublishAddShrift, resources.GetString("Check_PublishAddShrift.ToolTip"))
Me.Check_PublishAddShrift.UseVisualStyleBackColor = True
'
'Check_PublishAddGiperSilki
'
resources.ApplyResources(Me.Check_PublishAddGiperSilki, "Check_PublishAddGiperSilki")
Me.Check_PublishAddGiperSilki.BackColor = System.Drawing.SystemColors.Control
Me.Check_PublishAddGiperSilki.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublishAddGiperSilki.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublishAddGiperSilki.Name = "Check_PublishAddGiperSilki"
Me.ToolTip1.SetToolTip(Me.Check_PublishAddGiperSilki, resources.GetString("Check_PublishAddGiperSilki.ToolTip"))
Me.Check_PublishAddGiperSilki.UseVisualStyleBackColor = True
'
'Check_PublishAddZakladki
'
resources.ApplyResources(Me.Check_PublishAddZakladki, "Check_PublishAddZakladki")
Me.Check_PublishAddZakladki.BackColor = System.Drawing.SystemColors.Control
Me.Check_PublishAddZakladki.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublishAddZakladki.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublishAddZakladki.Name = "Check_PublishAddZakladki"
Me.ToolTip1.SetToolTip(Me.Check_PublishAddZakladki, resources.GetString("Check_PublishAddZakladki.ToolTip"))
Me.Check_PublishAddZakladki.UseVisualStyleBackColor = True
'
'TXT_PublishRastr
'
resources.ApplyResources(Me.TXT_PublishRastr, "TXT_PublishRastr")
Me.TXT_PublishRastr.BackColor = System.Drawing.SystemColors.Control
Me.TXT_PublishRastr.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_PublishRastr.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_PublishRastr.Name = "TXT_PublishRastr"
Me.ToolTip1.SetToolTip(Me.TXT_PublishRastr, resources.GetString("TXT_PublishRastr.ToolTip"))
'
'TXT_PublishVector
'
resources.ApplyResources(Me.TXT_PublishVector, "TXT_PublishVector")
Me.TXT_PublishVector.BackColor = System.Drawing.SystemColors.Control
Me.TXT_PublishVector.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_PublishVector.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_PublishVector.Name = "TXT_PublishVector"
Me.ToolTip1.SetToolTip(Me.TXT_PublishVector, resources.GetString("TXT_PublishVector.ToolTip"))
'
'Text_DataTime
'
Me.Text_DataTime.AcceptsReturn = True
Me.Text_DataTime.BackColor = System.Drawing.SystemColors.Window
Me.Text_DataTime.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_DataTime.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_DataTime, "Text_DataTime")
Me.Text_DataTime.Name = "Text_DataTime"
Me.ToolTip1.SetToolTip(Me.Text_DataTime, resources.GetString("Text_DataTime.ToolTip"))
'
'Frame_NastrPUBLISH
'
Me.Frame_NastrPUBLISH.BackColor = System.Drawing.SystemColors.Control
Me.Frame_NastrPUBLISH.Controls.Add(Me.TXT_SkorostPublish)
Me.Frame_NastrPUBLISH.Controls.Add(Me.TXT_TolkoDWGtoPDF)
Me.Frame_NastrPUBLISH.Controls.Add(Me.Frame_NameFileFile)
Me.Frame_NastrPUBLISH.Controls.Add(Me.Frame_SaveFile)
Me.Frame_NastrPUBLISH.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_NastrPUBLISH, "Frame_NastrPUBLISH")
Me.Frame_NastrPUBLISH.Name = "Frame_NastrPUBLISH"
Me.Frame_NastrPUBLISH.TabStop = False
'
'TXT_SkorostPublish
'
resources.ApplyResources(Me.TXT_SkorostPublish, "TXT_SkorostPublish")
Me.TXT_SkorostPublish.ForeColor = System.Drawing.Color.Red
Me.TXT_SkorostPublish.Name = "TXT_SkorostPublish"
'
'TXT_TolkoDWGtoPDF
'
resources.ApplyResources(Me.TXT_TolkoDWGtoPDF, "TXT_TolkoDWGtoPDF")
Me.TXT_TolkoDWGtoPDF.ForeColor = System.Drawing.Color.Red
Me.TXT_TolkoDWGtoPDF.Name = "TXT_TolkoDWGtoPDF"
'
'Frame_NameFileFile
'
Me.Frame_NameFileFile.BackColor = System.Drawing.SystemColors.Control
Me.Frame_NameFileFile.Controls.Add(Me.GroupBox1)
Me.Frame_NameFileFile.Controls.Add(Me.Frame_NameFile)
Me.Frame_NameFileFile.Controls.Add(Me.Frame_ProgramZnachenia)
Me.Frame_NameFileFile.Controls.Add(Me.Frame_OptionSave)
Me.Frame_NameFileFile.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_NameFileFile, "Frame_NameFileFile")
Me.Frame_NameFileFile.Name = "Frame_NameFileFile"
Me.Frame_NameFileFile.TabStop = False
'
'GroupBox1
'
Me.GroupBox1.Controls.Add(Me.Option_NanoVstroeniiPDF)
Me.GroupBox1.Controls.Add(Me.Option_NanoPrinterPDF)
Me.GroupBox1.ForeColor = System.Drawing.Color.Red
resources.ApplyResources(Me.GroupBox1, "GroupBox1")
Me.GroupBox1.Name = "GroupBox1"
Me.GroupBox1.TabStop = False
'
'Option_NanoVstroeniiPDF
'
resources.ApplyResources(Me.Option_NanoVstroeniiPDF, "Option_NanoVstroeniiPDF")
Me.Option_NanoVstroeniiPDF.Checked = True
Me.Option_NanoVstroeniiPDF.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option_NanoVstroeniiPDF.Name = "Option_NanoVstroeniiPDF"
Me.Option_NanoVstroeniiPDF.TabStop = True
Me.Option_NanoVstroeniiPDF.UseVisualStyleBackColor = True
'
'Option_NanoPrinterPDF
'
resources.ApplyResources(Me.Option_NanoPrinterPDF, "Option_NanoPrinterPDF")
Me.Option_NanoPrinterPDF.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option_NanoPrinterPDF.Name = "Option_NanoPrinterPDF"
Me.Option_NanoPrinterPDF.UseVisualStyleBackColor = True
'
'Frame_NameFile
'
Me.Frame_NameFile.BackColor = System.Drawing.SystemColors.Control
Me.Frame_NameFile.Controls.Add(Me.TXT_VstavitMegdu)
Me.Frame_NameFile.Controls.Add(Me.Text_Razdelitel)
Me.Frame_NameFile.Controls.Add(Me.Check_StrokaNameZakladkiOdinFile)
Me.Frame_NameFile.Controls.Add(Me.Text_StrokaNameFile)
Me.Frame_NameFile.Controls.Add(Me.TXT_StrokaNameFile)
Me.Frame_NameFile.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_NameFile, "Frame_NameFile")
Me.Frame_NameFile.Name = "Frame_NameFile"
Me.Frame_NameFile.TabStop = False
'
'TXT_VstavitMegdu
'
resources.ApplyResources(Me.TXT_VstavitMegdu, "TXT_VstavitMegdu")
Me.TXT_VstavitMegdu.Name = "TXT_VstavitMegdu"
'
'Text_Razdelitel
'
Me.Text_Razdelitel.AcceptsReturn = True
Me.Text_Razdelitel.BackColor = System.Drawing.SystemColors.Window
Me.Text_Razdelitel.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_Razdelitel.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_Razdelitel, "Text_Razdelitel")
Me.Text_Razdelitel.Name = "Text_Razdelitel"
'
'Check_StrokaNameZakladkiOdinFile
'
resources.ApplyResources(Me.Check_StrokaNameZakladkiOdinFile, "Check_StrokaNameZakladkiOdinFile")
Me.Check_StrokaNameZakladkiOdinFile.BackColor = System.Drawing.SystemColors.Control
Me.Check_StrokaNameZakladkiOdinFile.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_StrokaNameZakladkiOdinFile.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_StrokaNameZakladkiOdinFile.Name = "Check_StrokaNameZakladkiOdinFile"
Me.Check_StrokaNameZakladkiOdinFile.UseVisualStyleBackColor = True
'
'Text_StrokaNameFile
'
Me.Text_StrokaNameFile.AcceptsReturn = True
Me.Text_StrokaNameFile.BackColor = System.Drawing.SystemColors.Window
Me.Text_StrokaNameFile.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_StrokaNameFile.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_StrokaNameFile, "Text_StrokaNameFile")
Me.Text_StrokaNameFile.Name = "Text_StrokaNameFile"
'
'TXT_StrokaNameFile
'
resources.ApplyResources(Me.TXT_StrokaNameFile, "TXT_StrokaNameFile")
Me.TXT_StrokaNameFile.BackColor = System.Drawing.SystemColors.Control
Me.TXT_StrokaNameFile.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_StrokaNameFile.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_StrokaNameFile.Name = "TXT_StrokaNameFile"
'
'Frame_ProgramZnachenia
'
Me.Frame_ProgramZnachenia.BackColor = System.Drawing.SystemColors.Control
Me.Frame_ProgramZnachenia.Controls.Add(Me.Panel1)
Me.Frame_ProgramZnachenia.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_ProgramZnachenia, "Frame_ProgramZnachenia")
Me.Frame_ProgramZnachenia.Name = "Frame_ProgramZnachenia"
Me.Frame_ProgramZnachenia.TabStop = False
'
'Panel1
'
resources.ApplyResources(Me.Panel1, "Panel1")
Me.Panel1.Controls.Add(Me.TableLayoutPanel4)
Me.Panel1.Name = "Panel1"
'
'TableLayoutPanel4
'
resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer30, 0, 7)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer31, 0, 8)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer32, 0, 9)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer50, 0, 17)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_DataDDMMYY, 0, 18)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_DataTime, 1, 18)
Me.TableLayoutPanel4.Controls.Add(Me.Text_Polzovatel2, 1, 9)
Me.TableLayoutPanel4.Controls.Add(Me.Text_Polzovatel1, 1, 8)
Me.TableLayoutPanel4.Controls.Add(Me.Text_Polzovatel0, 1, 7)
Me.TableLayoutPanel4.Controls.Add(Me.Text_DataTime, 1, 17)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer20, 0, 6)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer42, 0, 13)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer41, 0, 12)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer40, 0, 11)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer1, 0, 0)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer14, 0, 5)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer13, 0, 4)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer10, 0, 1)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer11, 0, 2)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer12, 0, 3)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_VsegoListov, 1, 12)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Revizia, 1, 13)
Me.TableLayoutPanel4.Controls.Add(Me.TXT_Nomer43, 1, 11)
Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
'
'TXT_Nomer1
'
resources.ApplyResources(Me.TXT_Nomer1, "TXT_Nomer1")
Me.TXT_Nomer1.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer1, 2)
Me.TXT_Nomer1.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer1.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer1.Name = "TXT_Nomer1"
'
'TXT_Nomer20
'
resources.ApplyResources(Me.TXT_Nomer20, "TXT_Nomer20")
Me.TXT_Nomer20.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer20, 2)
Me.TXT_Nomer20.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer20.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer20.Name = "TXT_Nomer20"
'
'TXT_Nomer13
'
resources.ApplyResources(Me.TXT_Nomer13, "TXT_Nomer13")
Me.TXT_Nomer13.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer13, 2)
Me.TXT_Nomer13.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer13.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer13.Name = "TXT_Nomer13"
'
'TXT_Nomer14
'
resources.ApplyResources(Me.TXT_Nomer14, "TXT_Nomer14")
Me.TXT_Nomer14.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer14, 2)
Me.TXT_Nomer14.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer14.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer14.Name = "TXT_Nomer14"
'
'TXT_Nomer10
'
resources.ApplyResources(Me.TXT_Nomer10, "TXT_Nomer10")
Me.TXT_Nomer10.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer10, 2)
Me.TXT_Nomer10.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer10.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer10.Name = "TXT_Nomer10"
'
'TXT_Nomer11
'
resources.ApplyResources(Me.TXT_Nomer11, "TXT_Nomer11")
Me.TXT_Nomer11.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer11, 2)
Me.TXT_Nomer11.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer11.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer11.Name = "TXT_Nomer11"
'
'TXT_Nomer12
'
resources.ApplyResources(Me.TXT_Nomer12, "TXT_Nomer12")
Me.TXT_Nomer12.BackColor = System.Drawing.SystemColors.Control
Me.TableLayoutPanel4.SetColumnSpan(Me.TXT_Nomer12, 2)
Me.TXT_Nomer12.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer12.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer12.Name = "TXT_Nomer12"
'
'TXT_Nomer30
'
resources.ApplyResources(Me.TXT_Nomer30, "TXT_Nomer30")
Me.TXT_Nomer30.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer30.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer30.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer30.Name = "TXT_Nomer30"
'
'TXT_Nomer31
'
resources.ApplyResources(Me.TXT_Nomer31, "TXT_Nomer31")
Me.TXT_Nomer31.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer31.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer31.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer31.Name = "TXT_Nomer31"
'
'TXT_Nomer32
'
resources.ApplyResources(Me.TXT_Nomer32, "TXT_Nomer32")
Me.TXT_Nomer32.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer32.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer32.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer32.Name = "TXT_Nomer32"
'
'TXT_Nomer50
'
resources.ApplyResources(Me.TXT_Nomer50, "TXT_Nomer50")
Me.TXT_Nomer50.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer50.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer50.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer50.Name = "TXT_Nomer50"
'
'TXT_DataDDMMYY
'
resources.ApplyResources(Me.TXT_DataDDMMYY, "TXT_DataDDMMYY")
Me.TXT_DataDDMMYY.Name = "TXT_DataDDMMYY"
'
'TXT_DataTime
'
resources.ApplyResources(Me.TXT_DataTime, "TXT_DataTime")
Me.TXT_DataTime.BackColor = System.Drawing.SystemColors.Control
Me.TXT_DataTime.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_DataTime.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_DataTime.Name = "TXT_DataTime"
'
'Text_Polzovatel2
'
Me.Text_Polzovatel2.AcceptsReturn = True
Me.Text_Polzovatel2.BackColor = System.Drawing.SystemColors.Window
Me.Text_Polzovatel2.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_Polzovatel2.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_Polzovatel2, "Text_Polzovatel2")
Me.Text_Polzovatel2.Name = "Text_Polzovatel2"
'
'Text_Polzovatel1
'
Me.Text_Polzovatel1.AcceptsReturn = True
Me.Text_Polzovatel1.BackColor = System.Drawing.SystemColors.Window
Me.Text_Polzovatel1.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_Polzovatel1.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_Polzovatel1, "Text_Polzovatel1")
Me.Text_Polzovatel1.Name = "Text_Polzovatel1"
'
'Text_Polzovatel0
'
Me.Text_Polzovatel0.AcceptsReturn = True
Me.Text_Polzovatel0.BackColor = System.Drawing.SystemColors.Window
Me.Text_Polzovatel0.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text_Polzovatel0.ForeColor = System.Drawing.SystemColors.WindowText
resources.ApplyResources(Me.Text_Polzovatel0, "Text_Polzovatel0")
Me.Text_Polzovatel0.Name = "Text_Polzovatel0"
'
'TXT_Nomer42
'
resources.ApplyResources(Me.TXT_Nomer42, "TXT_Nomer42")
Me.TXT_Nomer42.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer42.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer42.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer42.Name = "TXT_Nomer42"
'
'TXT_Nomer41
'
resources.ApplyResources(Me.TXT_Nomer41, "TXT_Nomer41")
Me.TXT_Nomer41.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer41.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer41.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer41.Name = "TXT_Nomer41"
'
'TXT_Nomer40
'
resources.ApplyResources(Me.TXT_Nomer40, "TXT_Nomer40")
Me.TXT_Nomer40.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer40.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer40.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer40.Name = "TXT_Nomer40"
'
'TXT_VsegoListov
'
resources.ApplyResources(Me.TXT_VsegoListov, "TXT_VsegoListov")
Me.TXT_VsegoListov.BackColor = System.Drawing.SystemColors.Control
Me.TXT_VsegoListov.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_VsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_VsegoListov.Name = "TXT_VsegoListov"
'
'TXT_Revizia
'
resources.ApplyResources(Me.TXT_Revizia, "TXT_Revizia")
Me.TXT_Revizia.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Revizia.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Revizia.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Revizia.Name = "TXT_Revizia"
'
'TXT_Nomer43
'
resources.ApplyResources(Me.TXT_Nomer43, "TXT_Nomer43")
Me.TXT_Nomer43.BackColor = System.Drawing.SystemColors.Control
Me.TXT_Nomer43.Cursor = System.Windows.Forms.Cursors.Default
Me.TXT_Nomer43.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_Nomer43.Name = "TXT_Nomer43"
'
'Frame_OptionSave
'
Me.Frame_OptionSave.BackColor = System.Drawing.SystemColors.Control
Me.Frame_OptionSave.Controls.Add(Me.TableLayoutPanel3)
Me.Frame_OptionSave.Controls.Add(Me.TXT_OptionSave)
Me.Frame_OptionSave.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_OptionSave, "Frame_OptionSave")
Me.Frame_OptionSave.Name = "Frame_OptionSave"
Me.Frame_OptionSave.TabStop = False
'
'TableLayoutPanel3
'
resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
Me.TableLayoutPanel3.Controls.Add(Me.Text_PublishRastr, 1, 5)
Me.TableLayoutPanel3.Controls.Add(Me.Check_PublishAddShrift, 0, 0)
Me.TableLayoutPanel3.Controls.Add(Me.Text_PublishVector, 1, 4)
Me.TableLayoutPanel3.Controls.Add(Me.Check_PublishTextToGeom, 0, 1)
Me.TableLayoutPanel3.Controls.Add(Me.Check_PublishAddGiperSilki, 0, 3)
Me.TableLayoutPanel3.Controls.Add(Me.TXT_PublishRastr, 0, 5)
Me.TableLayoutPanel3.Controls.Add(Me.Check_PublishAddZakladki, 0, 2)
Me.TableLayoutPanel3.Controls.Add(Me.TXT_PublishVector, 0, 4)
Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
'
'TXT_OptionSave
'
Me.TXT_OptionSave.BackColor = System.Drawing.SystemColors.Control
Me.TXT_OptionSave.Cursor = System.Windows.Forms.Cursors.Default
resources.ApplyResources(Me.TXT_OptionSave, "TXT_OptionSave")
Me.TXT_OptionSave.ForeColor = System.Drawing.SystemColors.ControlText
Me.TXT_OptionSave.Name = "TXT_OptionSave"
'
'Frame_SaveFile
'
Me.Frame_SaveFile.BackColor = System.Drawing.SystemColors.Control
Me.Frame_SaveFile.Controls.Add(Me.Check_AddSHX)
Me.Frame_SaveFile.Controls.Add(Me.TXT_SelectFolder)
Me.Frame_SaveFile.Controls.Add(Me.TXT_FolderNotFound)
Me.Frame_SaveFile.Controls.Add(Me.Check_ZadanieOdinFile)
Me.Frame_SaveFile.Controls.Add(Me.Check_PublDWFx)
Me.Frame_SaveFile.Controls.Add(Me.Check_MultiPageFile)
Me.Frame_SaveFile.Controls.Add(Me.Check_AddSloiInfo)
Me.Frame_SaveFile.Controls.Add(Me.Text_NamePapkaSavePDF)
Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToSubFolder)
Me.Frame_SaveFile.Controls.Add(Me.Check_PublishFon)
Me.Frame_SaveFile.Controls.Add(Me.Check_ZamenaFailov)
Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileVozle)
Me.Frame_SaveFile.Controls.Add(Me.Check_OpenFilePDF)
Me.Frame_SaveFile.Controls.Add(Me.Text_PutSaveKuda)
Me.Frame_SaveFile.Controls.Add(Me.Button_ViborSaveKuda)
Me.Frame_SaveFile.Controls.Add(Me.Option_SaveFileToFolder)
Me.Frame_SaveFile.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Frame_SaveFile, "Frame_SaveFile")
Me.Frame_SaveFile.Name = "Frame_SaveFile"
Me.Frame_SaveFile.TabStop = False
'
'Check_AddSHX
'
resources.ApplyResources(Me.Check_AddSHX, "Check_AddSHX")
Me.Check_AddSHX.BackColor = System.Drawing.SystemColors.Control
Me.Check_AddSHX.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_AddSHX.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_AddSHX.Name = "Check_AddSHX"
Me.Check_AddSHX.UseVisualStyleBackColor = True
'
'TXT_SelectFolder
'
resources.ApplyResources(Me.TXT_SelectFolder, "TXT_SelectFolder")
Me.TXT_SelectFolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.TXT_SelectFolder.Name = "TXT_SelectFolder"
'
'TXT_FolderNotFound
'
resources.ApplyResources(Me.TXT_FolderNotFound, "TXT_FolderNotFound")
Me.TXT_FolderNotFound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.TXT_FolderNotFound.Name = "TXT_FolderNotFound"
'
'Check_ZadanieOdinFile
'
resources.ApplyResources(Me.Check_ZadanieOdinFile, "Check_ZadanieOdinFile")
Me.Check_ZadanieOdinFile.BackColor = System.Drawing.SystemColors.Control
Me.Check_ZadanieOdinFile.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_ZadanieOdinFile.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_ZadanieOdinFile.Name = "Check_ZadanieOdinFile"
Me.Check_ZadanieOdinFile.UseVisualStyleBackColor = True
'
'Check_PublDWFx
'
resources.ApplyResources(Me.Check_PublDWFx, "Check_PublDWFx")
Me.Check_PublDWFx.BackColor = System.Drawing.SystemColors.Control
Me.Check_PublDWFx.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublDWFx.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublDWFx.Name = "Check_PublDWFx"
Me.Check_PublDWFx.UseVisualStyleBackColor = True
'
'Check_MultiPageFile
'
resources.ApplyResources(Me.Check_MultiPageFile, "Check_MultiPageFile")
Me.Check_MultiPageFile.BackColor = System.Drawing.SystemColors.Control
Me.Check_MultiPageFile.Checked = True
Me.Check_MultiPageFile.CheckState = System.Windows.Forms.CheckState.Checked
Me.Check_MultiPageFile.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_MultiPageFile.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_MultiPageFile.Name = "Check_MultiPageFile"
Me.Check_MultiPageFile.UseVisualStyleBackColor = True
'
'Check_AddSloiInfo
'
resources.ApplyResources(Me.Check_AddSloiInfo, "Check_AddSloiInfo")
Me.Check_AddSloiInfo.BackColor = System.Drawing.SystemColors.Control
Me.Check_AddSloiInfo.Checked = True
Me.Check_AddSloiInfo.CheckState = System.Windows.Forms.CheckState.Checked
Me.Check_AddSloiInfo.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_AddSloiInfo.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_AddSloiInfo.Name = "Check_AddSloiInfo"
Me.Check_AddSloiInfo.UseVisualStyleBackColor = True
'
'Text_NamePapkaSavePDF
'
Me.Text_NamePapkaSavePDF.AcceptsReturn = True
Me.Text_NamePapkaSavePDF.BackColor = System.Drawing.SystemColors.Window
Me.Text_NamePapkaSavePDF.Cursor = System.Windows.Forms.Cursors.IBeam
resources.ApplyResources(Me.Text_NamePapkaSavePDF, "Text_NamePapkaSavePDF")
Me.Text_NamePapkaSavePDF.ForeColor = System.Drawing.SystemColors.WindowText
Me.Text_NamePapkaSavePDF.Name = "Text_NamePapkaSavePDF"
'
'Option_SaveFileToSubFolder
'
resources.ApplyResources(Me.Option_SaveFileToSubFolder, "Option_SaveFileToSubFolder")
Me.Option_SaveFileToSubFolder.BackColor = System.Drawing.SystemColors.Control
Me.Option_SaveFileToSubFolder.Cursor = System.Windows.Forms.Cursors.Default
Me.Option_SaveFileToSubFolder.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option_SaveFileToSubFolder.Name = "Option_SaveFileToSubFolder"
Me.Option_SaveFileToSubFolder.TabStop = True
Me.Option_SaveFileToSubFolder.UseVisualStyleBackColor = True
'
'Check_PublishFon
'
resources.ApplyResources(Me.Check_PublishFon, "Check_PublishFon")
Me.Check_PublishFon.BackColor = System.Drawing.SystemColors.Control
Me.Check_PublishFon.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_PublishFon.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_PublishFon.Name = "Check_PublishFon"
Me.Check_PublishFon.UseVisualStyleBackColor = True
'
'Check_ZamenaFailov
'
resources.ApplyResources(Me.Check_ZamenaFailov, "Check_ZamenaFailov")
Me.Check_ZamenaFailov.BackColor = System.Drawing.SystemColors.Control
Me.Check_ZamenaFailov.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_ZamenaFailov.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_ZamenaFailov.Name = "Check_ZamenaFailov"
Me.Check_ZamenaFailov.UseVisualStyleBackColor = True
'
'Option_SaveFileVozle
'
resources.ApplyResources(Me.Option_SaveFileVozle, "Option_SaveFileVozle")
Me.Option_SaveFileVozle.BackColor = System.Drawing.SystemColors.Control
Me.Option_SaveFileVozle.Checked = True
Me.Option_SaveFileVozle.Cursor = System.Windows.Forms.Cursors.Default
Me.Option_SaveFileVozle.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option_SaveFileVozle.Name = "Option_SaveFileVozle"
Me.Option_SaveFileVozle.TabStop = True
Me.Option_SaveFileVozle.UseVisualStyleBackColor = True
'
'Check_OpenFilePDF
'
resources.ApplyResources(Me.Check_OpenFilePDF, "Check_OpenFilePDF")
Me.Check_OpenFilePDF.BackColor = System.Drawing.SystemColors.Control
Me.Check_OpenFilePDF.Checked = True
Me.Check_OpenFilePDF.CheckState = System.Windows.Forms.CheckState.Checked
Me.Check_OpenFilePDF.Cursor = System.Windows.Forms.Cursors.Default
Me.Check_OpenFilePDF.ForeColor = System.Drawing.SystemColors.ControlText
Me.Check_OpenFilePDF.Name = "Check_OpenFilePDF"
Me.Check_OpenFilePDF.UseVisualStyleBackColor = True
'
'Text_PutSaveKuda
'
Me.Text_PutSaveKuda.AcceptsReturn = True
Me.Text_PutSaveKuda.BackColor = System.Drawing.SystemColors.Window
Me.Text_PutSaveKuda.Cursor = System.Windows.Forms.Cursors.IBeam
resources.ApplyResources(Me.Text_PutSaveKuda, "Text_PutSaveKuda")
Me.Text_PutSaveKuda.ForeColor = System.Drawing.SystemColors.WindowText
Me.Text_PutSaveKuda.Name = "Text_PutSaveKuda"
'
'Button_ViborSaveKuda
'
Me.Button_ViborSaveKuda.BackColor = System.Drawing.SystemColors.Control
Me.Button_ViborSaveKuda.Cursor = System.Windows.Forms.Cursors.Default
resources.ApplyResources(Me.Button_ViborSaveKuda, "Button_ViborSaveKuda")
Me.Button_ViborSaveKuda.ForeColor = System.Drawing.SystemColors.ControlText
Me.Button_ViborSaveKuda.Name = "Button_ViborSaveKuda"
Me.Button_ViborSaveKuda.UseVisualStyleBackColor = False
'
'Option_SaveFileToFolder
'
resources.ApplyResources(Me.Option_SaveFileToFolder, "Option_SaveFileToFolder")
Me.Option_SaveFileToFolder.BackColor = System.Drawing.SystemColors.Control
Me.Option_SaveFileToFolder.Cursor = System.Windows.Forms.Cursors.Default
Me.Option_SaveFileToFolder.ForeColor = System.Drawing.SystemColors.ControlText
Me.Option_SaveFileToFolder.Name = "Option_SaveFileToFolder"
Me.Option_SaveFileToFolder.TabStop = True
Me.Option_SaveFileToFolder.UseVisualStyleBackColor = True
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
'Button_Save
'
Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
resources.ApplyResources(Me.Button_Save, "Button_Save")
Me.Button_Save.Name = "Button_Save"
Me.Button_Save.UseVisualStyleBackColor = True
'
'TableLayoutPanel1
'
resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
Me.TableLayoutPanel1.Controls.Add(Me.Frame_NastrPUBLISH, 0, 0)
Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
'
'TableLayoutPanel2
'
resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
Me.TableLayoutPanel2.Controls.Add(Me.Button_Default, 1, 0)
Me.TableLayoutPanel2.Controls.Add(Me.Button_Save, 3, 0)
Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
'
'FOknoNastrPrintPUBLISH
'
resources.ApplyResources(Me, "$this")
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.Controls.Add(Me.TableLayoutPanel1)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Name = "FOknoNastrPrintPUBLISH"
Me.ShowInTaskbar = False
Me.Frame_NastrPUBLISH.ResumeLayout(False)
Me.Frame_NastrPUBLISH.PerformLayout()
Me.Frame_NameFileFile.ResumeLayout(False)
Me.GroupBox1.ResumeLayout(False)
Me.GroupBox1.PerformLayout()
Me.Frame_NameFile.ResumeLayout(False)
Me.Frame_NameFile.PerformLayout()
Me.Frame_ProgramZnachenia.ResumeLayout(False)
Me.Panel1.ResumeLayout(False)
Me.Panel1.PerformLayout()
Me.TableLayoutPanel4.ResumeLayout(False)
Me.TableLayoutPanel4.PerformLayout()
Me.Frame_OptionSave.ResumeLayout(False)
Me.Frame_OptionSave.PerformLayout()
Me.TableLayoutPanel3.ResumeLayout(False)
Me.TableLayoutPanel3.PerformLayout()
Me.Frame_SaveFile.ResumeLayout(False)
Me.Frame_SaveFile.PerformLayout()
Me.TableLayoutPanel1.ResumeLayout(False)
Me.TableLayoutPanel1.PerformLayout()
Me.TableLayoutPanel2.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub
	Friend WithEvents TXT_FolderNotFound As System.Windows.Forms.Label
	Friend WithEvents TXT_SelectFolder As System.Windows.Forms.Label
	Friend WithEvents TXT_DataDDMMYY As System.Windows.Forms.Label
	Friend WithEvents TXT_VstavitMegdu As System.Windows.Forms.Label
	Public WithEvents Check_AddSHX As System.Windows.Forms.CheckBox
	Friend WithEvents TXT_TolkoDWGtoPDF As System.Windows.Forms.Label
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
	Public WithEvents TXT_Revizia As System.Windows.Forms.Label
	Public WithEvents TXT_VsegoListov As System.Windows.Forms.Label
	Friend WithEvents TXT_SkorostPublish As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Option_NanoVstroeniiPDF As System.Windows.Forms.RadioButton
	Friend WithEvents Option_NanoPrinterPDF As System.Windows.Forms.RadioButton
#End Region
End Class
