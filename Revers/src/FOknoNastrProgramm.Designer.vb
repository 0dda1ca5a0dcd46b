<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrProgramm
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

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrProgramm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Check_PoverhVsehFZagruzka = New System.Windows.Forms.CheckBox()
        Me.Check_PredupreditUdalitStroka = New System.Windows.Forms.CheckBox()
        Me.Check_ZakritFailPoslePechati = New System.Windows.Forms.CheckBox()
        Me.Frame_NastrProgramm = New System.Windows.Forms.GroupBox()
        Me.TXT_Prochitano = New System.Windows.Forms.Label()
        Me.Frame_Save = New System.Windows.Forms.GroupBox()
        Me.Check_SaveAllNastrClose = New System.Windows.Forms.CheckBox()
        Me.Check_SaveKoordinatiOknoPrint = New System.Windows.Forms.CheckBox()
        Me.Frame_Avtozapusk = New System.Windows.Forms.GroupBox()
        Me.Check_Avtozapusk = New System.Windows.Forms.CheckBox()
        Me.Check_ProverkaObnovlenia = New System.Windows.Forms.CheckBox()
        Me.Check_SvernutAvtozapusk = New System.Windows.Forms.CheckBox()
        Me.Frame_Visota = New System.Windows.Forms.GroupBox()
        Me.Check_OknoProverkaPUBLISH = New System.Windows.Forms.CheckBox()
        Me.Frame_TablPrint = New System.Windows.Forms.GroupBox()
        Me.Check_ScrollFullTabl = New System.Windows.Forms.CheckBox()
        Me.Button_ShowNews = New System.Windows.Forms.Button()
        Me.Button_ShowStartHelp = New System.Windows.Forms.Button()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_NastrProgramm.SuspendLayout()
        Me.Frame_Save.SuspendLayout()
        Me.Frame_Avtozapusk.SuspendLayout()
        Me.Frame_Visota.SuspendLayout()
        Me.Frame_TablPrint.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        'Check_PoverhVsehFZagruzka
        resources.ApplyResources(Me.Check_PoverhVsehFZagruzka, "Check_PoverhVsehFZagruzka")
        Me.Check_PoverhVsehFZagruzka.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PoverhVsehFZagruzka.Checked = True
        Me.Check_PoverhVsehFZagruzka.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_PoverhVsehFZagruzka.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PoverhVsehFZagruzka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PoverhVsehFZagruzka.Name = "Check_PoverhVsehFZagruzka"
        Me.Check_PoverhVsehFZagruzka.UseVisualStyleBackColor = True
        'Check_PredupreditUdalitStroka
        resources.ApplyResources(Me.Check_PredupreditUdalitStroka, "Check_PredupreditUdalitStroka")
        Me.Check_PredupreditUdalitStroka.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PredupreditUdalitStroka.Checked = True
        Me.Check_PredupreditUdalitStroka.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_PredupreditUdalitStroka.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PredupreditUdalitStroka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PredupreditUdalitStroka.Name = "Check_PredupreditUdalitStroka"
        Me.Check_PredupreditUdalitStroka.UseVisualStyleBackColor = True
        'Check_ZakritFailPoslePechati
        resources.ApplyResources(Me.Check_ZakritFailPoslePechati, "Check_ZakritFailPoslePechati")
        Me.Check_ZakritFailPoslePechati.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ZakritFailPoslePechati.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ZakritFailPoslePechati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ZakritFailPoslePechati.Name = "Check_ZakritFailPoslePechati"
        Me.Check_ZakritFailPoslePechati.UseVisualStyleBackColor = True
        'Frame_NastrProgramm
        Me.Frame_NastrProgramm.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_NastrProgramm.Controls.Add(Me.TXT_Prochitano)
        Me.Frame_NastrProgramm.Controls.Add(Me.Frame_Save)
        Me.Frame_NastrProgramm.Controls.Add(Me.Frame_Avtozapusk)
        Me.Frame_NastrProgramm.Controls.Add(Me.Frame_Visota)
        Me.Frame_NastrProgramm.Controls.Add(Me.Frame_TablPrint)
        Me.Frame_NastrProgramm.Controls.Add(Me.Button_ShowNews)
        Me.Frame_NastrProgramm.Controls.Add(Me.Button_ShowStartHelp)
        Me.Frame_NastrProgramm.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_NastrProgramm, "Frame_NastrProgramm")
        Me.Frame_NastrProgramm.Name = "Frame_NastrProgramm"
        Me.Frame_NastrProgramm.TabStop = False
        'TXT_Prochitano
        resources.ApplyResources(Me.TXT_Prochitano, "TXT_Prochitano")
        Me.TXT_Prochitano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_Prochitano.Name = "TXT_Prochitano"
        'Frame_Save
        Me.Frame_Save.Controls.Add(Me.Check_SaveAllNastrClose)
        Me.Frame_Save.Controls.Add(Me.Check_SaveKoordinatiOknoPrint)
        resources.ApplyResources(Me.Frame_Save, "Frame_Save")
        Me.Frame_Save.Name = "Frame_Save"
        Me.Frame_Save.TabStop = False
        'Check_SaveAllNastrClose
        resources.ApplyResources(Me.Check_SaveAllNastrClose, "Check_SaveAllNastrClose")
        Me.Check_SaveAllNastrClose.BackColor = System.Drawing.SystemColors.Control
        Me.Check_SaveAllNastrClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_SaveAllNastrClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_SaveAllNastrClose.Name = "Check_SaveAllNastrClose"
        Me.Check_SaveAllNastrClose.UseVisualStyleBackColor = True
        'Check_SaveKoordinatiOknoPrint
        resources.ApplyResources(Me.Check_SaveKoordinatiOknoPrint, "Check_SaveKoordinatiOknoPrint")
        Me.Check_SaveKoordinatiOknoPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Check_SaveKoordinatiOknoPrint.Checked = True
        Me.Check_SaveKoordinatiOknoPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_SaveKoordinatiOknoPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_SaveKoordinatiOknoPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_SaveKoordinatiOknoPrint.Name = "Check_SaveKoordinatiOknoPrint"
        Me.Check_SaveKoordinatiOknoPrint.UseVisualStyleBackColor = True
        'Frame_Avtozapusk
        Me.Frame_Avtozapusk.Controls.Add(Me.Check_Avtozapusk)
        Me.Frame_Avtozapusk.Controls.Add(Me.Check_ProverkaObnovlenia)
        Me.Frame_Avtozapusk.Controls.Add(Me.Check_SvernutAvtozapusk)
        resources.ApplyResources(Me.Frame_Avtozapusk, "Frame_Avtozapusk")
        Me.Frame_Avtozapusk.Name = "Frame_Avtozapusk"
        Me.Frame_Avtozapusk.TabStop = False
        'Check_Avtozapusk
        resources.ApplyResources(Me.Check_Avtozapusk, "Check_Avtozapusk")
        Me.Check_Avtozapusk.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Avtozapusk.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Avtozapusk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Avtozapusk.Name = "Check_Avtozapusk"
        Me.Check_Avtozapusk.UseVisualStyleBackColor = True
        'Check_ProverkaObnovlenia
        resources.ApplyResources(Me.Check_ProverkaObnovlenia, "Check_ProverkaObnovlenia")
        Me.Check_ProverkaObnovlenia.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ProverkaObnovlenia.Checked = True
        Me.Check_ProverkaObnovlenia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_ProverkaObnovlenia.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ProverkaObnovlenia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ProverkaObnovlenia.Name = "Check_ProverkaObnovlenia"
        Me.Check_ProverkaObnovlenia.UseVisualStyleBackColor = True
        'Check_SvernutAvtozapusk
        resources.ApplyResources(Me.Check_SvernutAvtozapusk, "Check_SvernutAvtozapusk")
        Me.Check_SvernutAvtozapusk.BackColor = System.Drawing.SystemColors.Control
        Me.Check_SvernutAvtozapusk.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_SvernutAvtozapusk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_SvernutAvtozapusk.Name = "Check_SvernutAvtozapusk"
        Me.Check_SvernutAvtozapusk.UseVisualStyleBackColor = True
        'Frame_Visota
        Me.Frame_Visota.Controls.Add(Me.Check_OknoProverkaPUBLISH)
        Me.Frame_Visota.Controls.Add(Me.Check_PoverhVsehFZagruzka)
        Me.Frame_Visota.Controls.Add(Me.Check_ZakritFailPoslePechati)
        resources.ApplyResources(Me.Frame_Visota, "Frame_Visota")
        Me.Frame_Visota.Name = "Frame_Visota"
        Me.Frame_Visota.TabStop = False
        'Check_OknoProverkaPUBLISH
        resources.ApplyResources(Me.Check_OknoProverkaPUBLISH, "Check_OknoProverkaPUBLISH")
        Me.Check_OknoProverkaPUBLISH.Checked = True
        Me.Check_OknoProverkaPUBLISH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_OknoProverkaPUBLISH.Name = "Check_OknoProverkaPUBLISH"
        Me.Check_OknoProverkaPUBLISH.UseVisualStyleBackColor = True
        'Frame_TablPrint
        Me.Frame_TablPrint.Controls.Add(Me.Check_PredupreditUdalitStroka)
        Me.Frame_TablPrint.Controls.Add(Me.Check_ScrollFullTabl)
        resources.ApplyResources(Me.Frame_TablPrint, "Frame_TablPrint")
        Me.Frame_TablPrint.Name = "Frame_TablPrint"
        Me.Frame_TablPrint.TabStop = False
        'Check_ScrollFullTabl
        resources.ApplyResources(Me.Check_ScrollFullTabl, "Check_ScrollFullTabl")
        Me.Check_ScrollFullTabl.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ScrollFullTabl.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ScrollFullTabl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ScrollFullTabl.Name = "Check_ScrollFullTabl"
        Me.Check_ScrollFullTabl.UseVisualStyleBackColor = True
        'Button_ShowNews
        resources.ApplyResources(Me.Button_ShowNews, "Button_ShowNews")
        Me.Button_ShowNews.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ShowNews.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ShowNews.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_ShowNews.Name = "Button_ShowNews"
        Me.Button_ShowNews.UseVisualStyleBackColor = True
        'Button_ShowStartHelp
        resources.ApplyResources(Me.Button_ShowStartHelp, "Button_ShowStartHelp")
        Me.Button_ShowStartHelp.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ShowStartHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ShowStartHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_ShowStartHelp.Name = "Button_ShowStartHelp"
        Me.Button_ShowStartHelp.UseVisualStyleBackColor = True
        'Button_Default
        Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Default, "Button_Default")
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.UseVisualStyleBackColor = True
        'Button_Save
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Save, "Button_Save")
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        'TableLayoutPanel1
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Frame_NastrProgramm, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        'TableLayoutPanel2
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        'FOknoNastrProgramm
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoNastrProgramm"
        Me.ShowInTaskbar = False
        Me.Frame_NastrProgramm.ResumeLayout(False)
        Me.Frame_NastrProgramm.PerformLayout()
        Me.Frame_Save.ResumeLayout(False)
        Me.Frame_Save.PerformLayout()
        Me.Frame_Avtozapusk.ResumeLayout(False)
        Me.Frame_Avtozapusk.PerformLayout()
        Me.Frame_Visota.ResumeLayout(False)
        Me.Frame_Visota.PerformLayout()
        Me.Frame_TablPrint.ResumeLayout(False)
        Me.Frame_TablPrint.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Button_ShowNews As System.Windows.Forms.Button
    Public WithEvents Button_ShowStartHelp As System.Windows.Forms.Button

    Public WithEvents Check_SvernutAvtozapusk As System.Windows.Forms.CheckBox
    Public WithEvents Check_Avtozapusk As System.Windows.Forms.CheckBox
    Public WithEvents Check_SaveKoordinatiOknoPrint As System.Windows.Forms.CheckBox
    Public WithEvents Check_ScrollFullTabl As System.Windows.Forms.CheckBox
    Public WithEvents Check_PoverhVsehFZagruzka As System.Windows.Forms.CheckBox
    Public WithEvents Check_ProverkaObnovlenia As System.Windows.Forms.CheckBox
    Public WithEvents Check_PredupreditUdalitStroka As System.Windows.Forms.CheckBox
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Check_ZakritFailPoslePechati As System.Windows.Forms.CheckBox
    Public WithEvents Frame_NastrProgramm As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Avtozapusk As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Visota As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_TablPrint As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Save As System.Windows.Forms.GroupBox
    Public WithEvents Check_SaveAllNastrClose As System.Windows.Forms.CheckBox
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Friend WithEvents Check_OknoProverkaPUBLISH As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Prochitano As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
