<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrObshii
    Inherits FOknoNastrPanel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Check_UpdateTablPrint = New System.Windows.Forms.CheckBox()
        Me.Check_IgnorDublicatRamka = New System.Windows.Forms.CheckBox()
        Me.Check_UchetMashtabDopusk = New System.Windows.Forms.CheckBox()
        Me.Check_AutoViewportOffOn = New System.Windows.Forms.CheckBox()
        Me.Frame_CpecSimvol = New System.Windows.Forms.GroupBox()
        Me.Option_ZamenaCpecSimvolNaSlech = New System.Windows.Forms.RadioButton()
        Me.Option_ZamenaCpecSimvolNaProbel = New System.Windows.Forms.RadioButton()
        Me.Option_UdalitCpecSimvol = New System.Windows.Forms.RadioButton()
        Me.Frame_TablDragDrop = New System.Windows.Forms.GroupBox()
        Me.Check_TablDragDropActiv = New System.Windows.Forms.CheckBox()
        Me.Radio_TablDragDropOpenFindPrint = New System.Windows.Forms.RadioButton()
        Me.Radio_TablDragDropOpenFindPublish = New System.Windows.Forms.RadioButton()
        Me.Frame_CpecSimvol.SuspendLayout()
        Me.Frame_TablDragDrop.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check_UpdateTablPrint
        '
        Me.Check_UpdateTablPrint.Checked = True
        Me.Check_UpdateTablPrint.Location = New System.Drawing.Point(3, 35)
        Me.Check_UpdateTablPrint.Name = "Check_UpdateTablPrint"
        Me.Check_UpdateTablPrint.Size = New System.Drawing.Size(560, 20)
        Me.Check_UpdateTablPrint.TabIndex = 0
        Me.Check_UpdateTablPrint.Text = "Check_UpdateTablPrint"
        Me.Check_UpdateTablPrint.UseVisualStyleBackColor = True
        '
        'Check_IgnorDublicatRamka
        '
        Me.Check_IgnorDublicatRamka.Checked = True
        Me.Check_IgnorDublicatRamka.Location = New System.Drawing.Point(3, 60)
        Me.Check_IgnorDublicatRamka.Name = "Check_IgnorDublicatRamka"
        Me.Check_IgnorDublicatRamka.Size = New System.Drawing.Size(560, 20)
        Me.Check_IgnorDublicatRamka.TabIndex = 1
        Me.Check_IgnorDublicatRamka.Text = "Check_IgnorDublicatRamka"
        Me.Check_IgnorDublicatRamka.UseVisualStyleBackColor = True
        '
        'Check_UchetMashtabDopusk
        '
        Me.Check_UchetMashtabDopusk.Checked = True
        Me.Check_UchetMashtabDopusk.Location = New System.Drawing.Point(3, 85)
        Me.Check_UchetMashtabDopusk.Name = "Check_UchetMashtabDopusk"
        Me.Check_UchetMashtabDopusk.Size = New System.Drawing.Size(560, 20)
        Me.Check_UchetMashtabDopusk.TabIndex = 2
        Me.Check_UchetMashtabDopusk.Text = "Check_UchetMashtabDopusk"
        Me.Check_UchetMashtabDopusk.UseVisualStyleBackColor = True
        '
        'Check_AutoViewportOffOn
        '
        Me.Check_AutoViewportOffOn.Location = New System.Drawing.Point(3, 110)
        Me.Check_AutoViewportOffOn.Name = "Check_AutoViewportOffOn"
        Me.Check_AutoViewportOffOn.Size = New System.Drawing.Size(560, 20)
        Me.Check_AutoViewportOffOn.TabIndex = 3
        Me.Check_AutoViewportOffOn.Text = "Check_AutoViewportOffOn"
        Me.Check_AutoViewportOffOn.UseVisualStyleBackColor = True
        '
        'Frame_CpecSimvol
        '
        Me.Frame_CpecSimvol.Controls.Add(Me.Option_ZamenaCpecSimvolNaSlech)
        Me.Frame_CpecSimvol.Controls.Add(Me.Option_ZamenaCpecSimvolNaProbel)
        Me.Frame_CpecSimvol.Controls.Add(Me.Option_UdalitCpecSimvol)
        Me.Frame_CpecSimvol.Location = New System.Drawing.Point(3, 137)
        Me.Frame_CpecSimvol.Name = "Frame_CpecSimvol"
        Me.Frame_CpecSimvol.Size = New System.Drawing.Size(560, 95)
        Me.Frame_CpecSimvol.TabIndex = 4
        Me.Frame_CpecSimvol.Text = "Frame_CpecSimvol"
        '
        'Option_ZamenaCpecSimvolNaSlech
        '
        Me.Option_ZamenaCpecSimvolNaSlech.Location = New System.Drawing.Point(10, 20)
        Me.Option_ZamenaCpecSimvolNaSlech.Name = "Option_ZamenaCpecSimvolNaSlech"
        Me.Option_ZamenaCpecSimvolNaSlech.Size = New System.Drawing.Size(540, 20)
        Me.Option_ZamenaCpecSimvolNaSlech.TabIndex = 0
        Me.Option_ZamenaCpecSimvolNaSlech.Text = "Option_ZamenaCpecSimvolNaSlech"
        Me.Option_ZamenaCpecSimvolNaSlech.UseVisualStyleBackColor = True
        '
        'Option_ZamenaCpecSimvolNaProbel
        '
        Me.Option_ZamenaCpecSimvolNaProbel.Checked = True
        Me.Option_ZamenaCpecSimvolNaProbel.Location = New System.Drawing.Point(10, 45)
        Me.Option_ZamenaCpecSimvolNaProbel.Name = "Option_ZamenaCpecSimvolNaProbel"
        Me.Option_ZamenaCpecSimvolNaProbel.Size = New System.Drawing.Size(540, 20)
        Me.Option_ZamenaCpecSimvolNaProbel.TabIndex = 1
        Me.Option_ZamenaCpecSimvolNaProbel.Text = "Option_ZamenaCpecSimvolNaProbel"
        Me.Option_ZamenaCpecSimvolNaProbel.UseVisualStyleBackColor = True
        '
        'Option_UdalitCpecSimvol
        '
        Me.Option_UdalitCpecSimvol.Location = New System.Drawing.Point(10, 70)
        Me.Option_UdalitCpecSimvol.Name = "Option_UdalitCpecSimvol"
        Me.Option_UdalitCpecSimvol.Size = New System.Drawing.Size(540, 20)
        Me.Option_UdalitCpecSimvol.TabIndex = 2
        Me.Option_UdalitCpecSimvol.Text = "Option_UdalitCpecSimvol"
        Me.Option_UdalitCpecSimvol.UseVisualStyleBackColor = True
        '
        'Frame_TablDragDrop
        '
        Me.Frame_TablDragDrop.Controls.Add(Me.Check_TablDragDropActiv)
        Me.Frame_TablDragDrop.Controls.Add(Me.Radio_TablDragDropOpenFindPrint)
        Me.Frame_TablDragDrop.Controls.Add(Me.Radio_TablDragDropOpenFindPublish)
        Me.Frame_TablDragDrop.Location = New System.Drawing.Point(3, 237)
        Me.Frame_TablDragDrop.Name = "Frame_TablDragDrop"
        Me.Frame_TablDragDrop.Size = New System.Drawing.Size(560, 95)
        Me.Frame_TablDragDrop.TabIndex = 5
        Me.Frame_TablDragDrop.Text = "Frame_TablDragDrop"
        '
        'Check_TablDragDropActiv
        '
        Me.Check_TablDragDropActiv.Location = New System.Drawing.Point(10, 20)
        Me.Check_TablDragDropActiv.Name = "Check_TablDragDropActiv"
        Me.Check_TablDragDropActiv.Size = New System.Drawing.Size(540, 20)
        Me.Check_TablDragDropActiv.TabIndex = 0
        Me.Check_TablDragDropActiv.Text = "Check_TablDragDropActiv"
        Me.Check_TablDragDropActiv.UseVisualStyleBackColor = True
        '
        'Radio_TablDragDropOpenFindPrint
        '
        Me.Radio_TablDragDropOpenFindPrint.Checked = True
        Me.Radio_TablDragDropOpenFindPrint.Location = New System.Drawing.Point(10, 45)
        Me.Radio_TablDragDropOpenFindPrint.Name = "Radio_TablDragDropOpenFindPrint"
        Me.Radio_TablDragDropOpenFindPrint.Size = New System.Drawing.Size(540, 20)
        Me.Radio_TablDragDropOpenFindPrint.TabIndex = 1
        Me.Radio_TablDragDropOpenFindPrint.Text = "Radio_TablDragDropOpenFindPrint"
        Me.Radio_TablDragDropOpenFindPrint.UseVisualStyleBackColor = True
        '
        'Radio_TablDragDropOpenFindPublish
        '
        Me.Radio_TablDragDropOpenFindPublish.Location = New System.Drawing.Point(10, 70)
        Me.Radio_TablDragDropOpenFindPublish.Name = "Radio_TablDragDropOpenFindPublish"
        Me.Radio_TablDragDropOpenFindPublish.Size = New System.Drawing.Size(540, 20)
        Me.Radio_TablDragDropOpenFindPublish.TabIndex = 2
        Me.Radio_TablDragDropOpenFindPublish.Text = "Radio_TablDragDropOpenFindPublish"
        Me.Radio_TablDragDropOpenFindPublish.UseVisualStyleBackColor = True
        '
        'FOknoNastrObshii
        '
        Me.ClientSize = New System.Drawing.Size(840, 770)
        Me.Controls.Add(Me.Check_UpdateTablPrint)
        Me.Controls.Add(Me.Check_IgnorDublicatRamka)
        Me.Controls.Add(Me.Check_UchetMashtabDopusk)
        Me.Controls.Add(Me.Check_AutoViewportOffOn)
        Me.Controls.Add(Me.Frame_CpecSimvol)
        Me.Controls.Add(Me.Frame_TablDragDrop)
        Me.Name = "FOknoNastrObshii"
        Me.Text = "FOknoNastrObshii"
        Me.Frame_CpecSimvol.ResumeLayout(False)
        Me.Frame_TablDragDrop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Check_UpdateTablPrint As System.Windows.Forms.CheckBox
    Public WithEvents Check_IgnorDublicatRamka As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetMashtabDopusk As System.Windows.Forms.CheckBox
    Public WithEvents Check_AutoViewportOffOn As System.Windows.Forms.CheckBox
    Public WithEvents Frame_CpecSimvol As System.Windows.Forms.GroupBox
    Public WithEvents Option_ZamenaCpecSimvolNaSlech As System.Windows.Forms.RadioButton
    Public WithEvents Option_ZamenaCpecSimvolNaProbel As System.Windows.Forms.RadioButton
    Public WithEvents Option_UdalitCpecSimvol As System.Windows.Forms.RadioButton
    Public WithEvents Frame_TablDragDrop As System.Windows.Forms.GroupBox
    Public WithEvents Check_TablDragDropActiv As System.Windows.Forms.CheckBox
    Public WithEvents Radio_TablDragDropOpenFindPrint As System.Windows.Forms.RadioButton
    Public WithEvents Radio_TablDragDropOpenFindPublish As System.Windows.Forms.RadioButton
End Class
