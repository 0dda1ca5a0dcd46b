<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrShtamp
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public WithEvents Text_PoiskStampOtstup As System.Windows.Forms.TextBox
    Public WithEvents Check_ShtampSozdanTablica As System.Windows.Forms.CheckBox
    Public WithEvents Check_ShtampSozdanBlock As System.Windows.Forms.CheckBox
    Public WithEvents Check_ShtampSozdanLinia As System.Windows.Forms.CheckBox
    Public WithEvents TXT_PoiskStampOtstupSleva As System.Windows.Forms.Label
    Public WithEvents Frame_TipShtamp As System.Windows.Forms.GroupBox
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Frame_PoiskShtamp As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_ParamShtamp As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents TablicaSortNaimenovanie As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Picture_OtstupSnizuRamki As System.Windows.Forms.PictureBox
    Public WithEvents Text_ShtampShirina As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_OtstupSnizuSprava As System.Windows.Forms.PictureBox
    Friend WithEvents Picture_OtstupSnizuSleva As System.Windows.Forms.PictureBox
    Friend WithEvents Option_OtstupSnizuSprava As System.Windows.Forms.RadioButton
    Friend WithEvents Option_OtstupSnizuSleva As System.Windows.Forms.RadioButton
    Friend WithEvents Check_OtstupSnizuRamki As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Coord000 As System.Windows.Forms.Label
    Friend WithEvents Option_ShtampShirina As System.Windows.Forms.RadioButton
    Friend WithEvents Option_ShtampShirinaNE185 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrShtamp))
        Me.Text_PoiskStampOtstup = New System.Windows.Forms.TextBox()
        Me.Frame_PoiskShtamp = New System.Windows.Forms.GroupBox()
        Me.TablicaSortNaimenovanie = New System.Windows.Forms.DataGridView()
        Me.Frame_ParamShtamp = New System.Windows.Forms.GroupBox()
        Me.Check_OtstupSnizuRamki = New System.Windows.Forms.CheckBox()
        Me.TXT_Coord000 = New System.Windows.Forms.Label()
        Me.Option_OtstupSnizuSprava = New System.Windows.Forms.RadioButton()
        Me.Option_OtstupSnizuSleva = New System.Windows.Forms.RadioButton()
        Me.Picture_OtstupSnizuSprava = New System.Windows.Forms.PictureBox()
        Me.Picture_OtstupSnizuSleva = New System.Windows.Forms.PictureBox()
        Me.Picture_OtstupSnizuRamki = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Option_ShtampShirina = New System.Windows.Forms.RadioButton()
        Me.Option_ShtampShirinaNE185 = New System.Windows.Forms.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Text_ShtampShirina = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TXT_PoiskStampOtstupSleva = New System.Windows.Forms.Label()
        Me.Frame_TipShtamp = New System.Windows.Forms.GroupBox()
        Me.Check_ShtampSozdanTablica = New System.Windows.Forms.CheckBox()
        Me.Check_ShtampSozdanBlock = New System.Windows.Forms.CheckBox()
        Me.Check_ShtampSozdanLinia = New System.Windows.Forms.CheckBox()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_PoiskShtamp.SuspendLayout()
        CType(Me.TablicaSortNaimenovanie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame_ParamShtamp.SuspendLayout()
        CType(Me.Picture_OtstupSnizuSprava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_OtstupSnizuSleva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_OtstupSnizuRamki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame_TipShtamp.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_PoiskStampOtstup
        '
        Me.Text_PoiskStampOtstup.BackColor = System.Drawing.SystemColors.Window
        Me.Text_PoiskStampOtstup.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_PoiskStampOtstup.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_PoiskStampOtstup, "Text_PoiskStampOtstup")
        Me.Text_PoiskStampOtstup.Name = "Text_PoiskStampOtstup"
        '
        'Frame_PoiskShtamp
        '
        Me.Frame_PoiskShtamp.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_PoiskShtamp.Controls.Add(Me.TablicaSortNaimenovanie)
        Me.Frame_PoiskShtamp.Controls.Add(Me.Frame_ParamShtamp)
        Me.Frame_PoiskShtamp.Controls.Add(Me.Frame_TipShtamp)
        Me.Frame_PoiskShtamp.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_PoiskShtamp, "Frame_PoiskShtamp")
        Me.Frame_PoiskShtamp.Name = "Frame_PoiskShtamp"
        Me.Frame_PoiskShtamp.TabStop = False
        '
        'TablicaSortNaimenovanie
        '
        resources.ApplyResources(Me.TablicaSortNaimenovanie, "TablicaSortNaimenovanie")
        Me.TablicaSortNaimenovanie.Name = "TablicaSortNaimenovanie"
        '
        'Frame_ParamShtamp
        '
        Me.Frame_ParamShtamp.Controls.Add(Me.Check_OtstupSnizuRamki)
        Me.Frame_ParamShtamp.Controls.Add(Me.TXT_Coord000)
        Me.Frame_ParamShtamp.Controls.Add(Me.Option_OtstupSnizuSprava)
        Me.Frame_ParamShtamp.Controls.Add(Me.Option_OtstupSnizuSleva)
        Me.Frame_ParamShtamp.Controls.Add(Me.Picture_OtstupSnizuSprava)
        Me.Frame_ParamShtamp.Controls.Add(Me.Picture_OtstupSnizuSleva)
        Me.Frame_ParamShtamp.Controls.Add(Me.Text_PoiskStampOtstup)
        Me.Frame_ParamShtamp.Controls.Add(Me.Picture_OtstupSnizuRamki)
        Me.Frame_ParamShtamp.Controls.Add(Me.Panel3)
        Me.Frame_ParamShtamp.Controls.Add(Me.TXT_PoiskStampOtstupSleva)
        resources.ApplyResources(Me.Frame_ParamShtamp, "Frame_ParamShtamp")
        Me.Frame_ParamShtamp.Name = "Frame_ParamShtamp"
        Me.Frame_ParamShtamp.TabStop = False
        '
        'Check_OtstupSnizuRamki
        '
        resources.ApplyResources(Me.Check_OtstupSnizuRamki, "Check_OtstupSnizuRamki")
        Me.Check_OtstupSnizuRamki.Name = "Check_OtstupSnizuRamki"
        Me.Check_OtstupSnizuRamki.UseVisualStyleBackColor = True
        '
        'TXT_Coord000
        '
        resources.ApplyResources(Me.TXT_Coord000, "TXT_Coord000")
        Me.TXT_Coord000.Name = "TXT_Coord000"
        '
        'Option_OtstupSnizuSprava
        '
        resources.ApplyResources(Me.Option_OtstupSnizuSprava, "Option_OtstupSnizuSprava")
        Me.Option_OtstupSnizuSprava.Name = "Option_OtstupSnizuSprava"
        Me.Option_OtstupSnizuSprava.UseVisualStyleBackColor = True
        '
        'Option_OtstupSnizuSleva
        '
        resources.ApplyResources(Me.Option_OtstupSnizuSleva, "Option_OtstupSnizuSleva")
        Me.Option_OtstupSnizuSleva.Checked = True
        Me.Option_OtstupSnizuSleva.Name = "Option_OtstupSnizuSleva"
        Me.Option_OtstupSnizuSleva.TabStop = True
        Me.Option_OtstupSnizuSleva.UseVisualStyleBackColor = True
        '
        'Picture_OtstupSnizuSprava
        '
        Me.Picture_OtstupSnizuSprava.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Picture_OtstupSnizuSprava, "Picture_OtstupSnizuSprava")
        Me.Picture_OtstupSnizuSprava.Name = "Picture_OtstupSnizuSprava"
        Me.Picture_OtstupSnizuSprava.TabStop = False
        '
        'Picture_OtstupSnizuSleva
        '
        Me.Picture_OtstupSnizuSleva.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Picture_OtstupSnizuSleva, "Picture_OtstupSnizuSleva")
        Me.Picture_OtstupSnizuSleva.Name = "Picture_OtstupSnizuSleva"
        Me.Picture_OtstupSnizuSleva.TabStop = False
        '
        'Picture_OtstupSnizuRamki
        '
        resources.ApplyResources(Me.Picture_OtstupSnizuRamki, "Picture_OtstupSnizuRamki")
        Me.Picture_OtstupSnizuRamki.Name = "Picture_OtstupSnizuRamki"
        Me.Picture_OtstupSnizuRamki.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Option_ShtampShirina)
        Me.Panel1.Controls.Add(Me.Option_ShtampShirinaNE185)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Text_ShtampShirina)
        Me.Panel1.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Option_ShtampShirina
        '
        resources.ApplyResources(Me.Option_ShtampShirina, "Option_ShtampShirina")
        Me.Option_ShtampShirina.Checked = True
        Me.Option_ShtampShirina.Name = "Option_ShtampShirina"
        Me.Option_ShtampShirina.TabStop = True
        Me.Option_ShtampShirina.UseVisualStyleBackColor = True
        '
        'Option_ShtampShirinaNE185
        '
        resources.ApplyResources(Me.Option_ShtampShirinaNE185, "Option_ShtampShirinaNE185")
        Me.Option_ShtampShirinaNE185.Name = "Option_ShtampShirinaNE185"
        Me.Option_ShtampShirinaNE185.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Text_ShtampShirina
        '
        Me.Text_ShtampShirina.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShtampShirina.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShtampShirina.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShtampShirina, "Text_ShtampShirina")
        Me.Text_ShtampShirina.Name = "Text_ShtampShirina"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'TXT_PoiskStampOtstupSleva
        '
        resources.ApplyResources(Me.TXT_PoiskStampOtstupSleva, "TXT_PoiskStampOtstupSleva")
        Me.TXT_PoiskStampOtstupSleva.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PoiskStampOtstupSleva.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PoiskStampOtstupSleva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PoiskStampOtstupSleva.Name = "TXT_PoiskStampOtstupSleva"
        '
        'Frame_TipShtamp
        '
        Me.Frame_TipShtamp.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_TipShtamp.Controls.Add(Me.Check_ShtampSozdanTablica)
        Me.Frame_TipShtamp.Controls.Add(Me.Check_ShtampSozdanBlock)
        Me.Frame_TipShtamp.Controls.Add(Me.Check_ShtampSozdanLinia)
        Me.Frame_TipShtamp.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_TipShtamp, "Frame_TipShtamp")
        Me.Frame_TipShtamp.Name = "Frame_TipShtamp"
        Me.Frame_TipShtamp.TabStop = False
        '
        'Check_ShtampSozdanTablica
        '
        resources.ApplyResources(Me.Check_ShtampSozdanTablica, "Check_ShtampSozdanTablica")
        Me.Check_ShtampSozdanTablica.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ShtampSozdanTablica.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ShtampSozdanTablica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ShtampSozdanTablica.Name = "Check_ShtampSozdanTablica"
        Me.Check_ShtampSozdanTablica.UseVisualStyleBackColor = True
        '
        'Check_ShtampSozdanBlock
        '
        resources.ApplyResources(Me.Check_ShtampSozdanBlock, "Check_ShtampSozdanBlock")
        Me.Check_ShtampSozdanBlock.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ShtampSozdanBlock.Checked = True
        Me.Check_ShtampSozdanBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_ShtampSozdanBlock.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ShtampSozdanBlock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ShtampSozdanBlock.Name = "Check_ShtampSozdanBlock"
        Me.Check_ShtampSozdanBlock.UseVisualStyleBackColor = True
        '
        'Check_ShtampSozdanLinia
        '
        resources.ApplyResources(Me.Check_ShtampSozdanLinia, "Check_ShtampSozdanLinia")
        Me.Check_ShtampSozdanLinia.BackColor = System.Drawing.SystemColors.Control
        Me.Check_ShtampSozdanLinia.Checked = True
        Me.Check_ShtampSozdanLinia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_ShtampSozdanLinia.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_ShtampSozdanLinia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_ShtampSozdanLinia.Name = "Check_ShtampSozdanLinia"
        Me.Check_ShtampSozdanLinia.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel1.Controls.Add(Me.Frame_PoiskShtamp, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'FOknoNastrShtamp
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoNastrShtamp"
        Me.ShowInTaskbar = False
        Me.Frame_PoiskShtamp.ResumeLayout(False)
        CType(Me.TablicaSortNaimenovanie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame_ParamShtamp.ResumeLayout(False)
        Me.Frame_ParamShtamp.PerformLayout()
        CType(Me.Picture_OtstupSnizuSprava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_OtstupSnizuSleva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_OtstupSnizuRamki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame_TipShtamp.ResumeLayout(False)
        Me.Frame_TipShtamp.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
