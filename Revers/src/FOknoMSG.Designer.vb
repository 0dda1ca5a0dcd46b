<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoMSG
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoMSG))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TXT_OtpravlenoNaPrinter = New System.Windows.Forms.Label()
        Me.TXT_VsegoOtpravlenoNaPrinter = New System.Windows.Forms.Label()
        Me.TXT_SegodniaOtpravlenoNaPrinter = New System.Windows.Forms.Label()
        Me.TXT_ListovOtpravlenoNaPrinter = New System.Windows.Forms.Label()
        Me.TXT_OtpravlenoNaPublish = New System.Windows.Forms.Label()
        Me.TXT_NotOpenCAD = New System.Windows.Forms.Label()
        Me.TXT_OpenCADprogramm = New System.Windows.Forms.Label()
        Me.TXT_NotConnectCAD = New System.Windows.Forms.Label()
        Me.TXT_OkOpenCAD = New System.Windows.Forms.Label()
        Me.TXT_NotOpenDrawing = New System.Windows.Forms.Label()
        Me.TXT_ProverkaNewVersion = New System.Windows.Forms.Label()
        Me.TXT_EstNewVersion = New System.Windows.Forms.Label()
        Me.TXT_OpenSite = New System.Windows.Forms.Label()
        Me.TXT_SetingsSave = New System.Windows.Forms.Label()
        Me.TXT_SetingsDefault = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OtpravlenoNaPrinter)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_VsegoOtpravlenoNaPrinter)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_SegodniaOtpravlenoNaPrinter)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_ListovOtpravlenoNaPrinter)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OtpravlenoNaPublish)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_NotOpenCAD)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OpenCADprogramm)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_NotConnectCAD)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OkOpenCAD)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_NotOpenDrawing)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_ProverkaNewVersion)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_EstNewVersion)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OpenSite)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_SetingsSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_SetingsDefault)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'TXT_OtpravlenoNaPrinter
        '
        resources.ApplyResources(Me.TXT_OtpravlenoNaPrinter, "TXT_OtpravlenoNaPrinter")
        Me.TXT_OtpravlenoNaPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OtpravlenoNaPrinter.Name = "TXT_OtpravlenoNaPrinter"
        '
        'TXT_VsegoOtpravlenoNaPrinter
        '
        resources.ApplyResources(Me.TXT_VsegoOtpravlenoNaPrinter, "TXT_VsegoOtpravlenoNaPrinter")
        Me.TXT_VsegoOtpravlenoNaPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VsegoOtpravlenoNaPrinter.Name = "TXT_VsegoOtpravlenoNaPrinter"
        '
        'TXT_SegodniaOtpravlenoNaPrinter
        '
        resources.ApplyResources(Me.TXT_SegodniaOtpravlenoNaPrinter, "TXT_SegodniaOtpravlenoNaPrinter")
        Me.TXT_SegodniaOtpravlenoNaPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SegodniaOtpravlenoNaPrinter.Name = "TXT_SegodniaOtpravlenoNaPrinter"
        '
        'TXT_ListovOtpravlenoNaPrinter
        '
        resources.ApplyResources(Me.TXT_ListovOtpravlenoNaPrinter, "TXT_ListovOtpravlenoNaPrinter")
        Me.TXT_ListovOtpravlenoNaPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ListovOtpravlenoNaPrinter.Name = "TXT_ListovOtpravlenoNaPrinter"
        '
        'TXT_OtpravlenoNaPublish
        '
        resources.ApplyResources(Me.TXT_OtpravlenoNaPublish, "TXT_OtpravlenoNaPublish")
        Me.TXT_OtpravlenoNaPublish.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OtpravlenoNaPublish.Name = "TXT_OtpravlenoNaPublish"
        '
        'TXT_NotOpenCAD
        '
        resources.ApplyResources(Me.TXT_NotOpenCAD, "TXT_NotOpenCAD")
        Me.TXT_NotOpenCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotOpenCAD.Name = "TXT_NotOpenCAD"
        '
        'TXT_OpenCADprogramm
        '
        resources.ApplyResources(Me.TXT_OpenCADprogramm, "TXT_OpenCADprogramm")
        Me.TXT_OpenCADprogramm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OpenCADprogramm.Name = "TXT_OpenCADprogramm"
        '
        'TXT_NotConnectCAD
        '
        resources.ApplyResources(Me.TXT_NotConnectCAD, "TXT_NotConnectCAD")
        Me.TXT_NotConnectCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotConnectCAD.Name = "TXT_NotConnectCAD"
        '
        'TXT_OkOpenCAD
        '
        resources.ApplyResources(Me.TXT_OkOpenCAD, "TXT_OkOpenCAD")
        Me.TXT_OkOpenCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OkOpenCAD.Name = "TXT_OkOpenCAD"
        '
        'TXT_NotOpenDrawing
        '
        resources.ApplyResources(Me.TXT_NotOpenDrawing, "TXT_NotOpenDrawing")
        Me.TXT_NotOpenDrawing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotOpenDrawing.Name = "TXT_NotOpenDrawing"
        '
        'TXT_ProverkaNewVersion
        '
        resources.ApplyResources(Me.TXT_ProverkaNewVersion, "TXT_ProverkaNewVersion")
        Me.TXT_ProverkaNewVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ProverkaNewVersion.Name = "TXT_ProverkaNewVersion"
        '
        'TXT_EstNewVersion
        '
        resources.ApplyResources(Me.TXT_EstNewVersion, "TXT_EstNewVersion")
        Me.TXT_EstNewVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_EstNewVersion.Name = "TXT_EstNewVersion"
        '
        'TXT_OpenSite
        '
        resources.ApplyResources(Me.TXT_OpenSite, "TXT_OpenSite")
        Me.TXT_OpenSite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OpenSite.Name = "TXT_OpenSite"
        '
        'TXT_SetingsSave
        '
        resources.ApplyResources(Me.TXT_SetingsSave, "TXT_SetingsSave")
        Me.TXT_SetingsSave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SetingsSave.Name = "TXT_SetingsSave"
        '
        'TXT_SetingsDefault
        '
        resources.ApplyResources(Me.TXT_SetingsDefault, "TXT_SetingsDefault")
        Me.TXT_SetingsDefault.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SetingsDefault.Name = "TXT_SetingsDefault"
        '
        'FOknoMSG
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "FOknoMSG"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TXT_OtpravlenoNaPrinter As Label
    Friend WithEvents TXT_VsegoOtpravlenoNaPrinter As Label
    Friend WithEvents TXT_SegodniaOtpravlenoNaPrinter As Label
    Friend WithEvents TXT_ListovOtpravlenoNaPrinter As Label
    Friend WithEvents TXT_OtpravlenoNaPublish As Label
    Friend WithEvents TXT_NotOpenCAD As Label
    Friend WithEvents TXT_OpenCADprogramm As Label
    Friend WithEvents TXT_NotConnectCAD As Label
    Friend WithEvents TXT_OkOpenCAD As Label
    Friend WithEvents TXT_NotOpenDrawing As Label
    Friend WithEvents TXT_ProverkaNewVersion As Label
    Friend WithEvents TXT_EstNewVersion As Label
    Friend WithEvents TXT_OpenSite As Label
    Friend WithEvents TXT_SetingsSave As Label
    Friend WithEvents TXT_SetingsDefault As Label
End Class
