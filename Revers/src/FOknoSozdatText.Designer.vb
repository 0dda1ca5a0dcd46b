<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoSozdatText
    Inherits System.Windows.Forms.Form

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
        Me.Text_StilImia = New System.Windows.Forms.TextBox()
        Me.Text_StilSrift = New System.Windows.Forms.TextBox()
        Me.Text_TextVisota = New System.Windows.Forms.TextBox()
        Me.Text_CoordX = New System.Windows.Forms.TextBox()
        Me.Text_CoordY = New System.Windows.Forms.TextBox()
        Me.Frame_Viravnivanie = New System.Windows.Forms.GroupBox()
        Me.Option_ViravnivanieTextLeft = New System.Windows.Forms.RadioButton()
        Me.Option_ViravnivanieTextCentr = New System.Windows.Forms.RadioButton()
        Me.Option_ViravnivanieTextPravo = New System.Windows.Forms.RadioButton()
        Me.Frame_Sloi = New System.Windows.Forms.GroupBox()
        Me.Option_SloiPoRamke = New System.Windows.Forms.RadioButton()
        Me.Option_SloiPolzovatel = New System.Windows.Forms.RadioButton()
        Me.Text_NameSloi = New System.Windows.Forms.TextBox()
        Me.Frame_Block = New System.Windows.Forms.GroupBox()
        Me.Check_VstavitBlock = New System.Windows.Forms.CheckBox()
        Me.Option_VstavitBlockIzCollection = New System.Windows.Forms.RadioButton()
        Me.Option_VstavitBlockIzFile = New System.Windows.Forms.RadioButton()
        Me.Text_NameBlock = New System.Windows.Forms.TextBox()
        Me.Text_PutFileVstavitBlock = New System.Windows.Forms.TextBox()
        Me.Text_StartNomer = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel0 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel1 = New System.Windows.Forms.TextBox()
        Me.Text_Polzovatel2 = New System.Windows.Forms.TextBox()
        Me.Text_Razdelitel = New System.Windows.Forms.TextBox()
        Me.Text_StrokaNomerov = New System.Windows.Forms.TextBox()
        Me.Frame_FormatNomer = New System.Windows.Forms.GroupBox()
        Me.Option_FormatNomerOrig = New System.Windows.Forms.RadioButton()
        Me.Option_FormatNomer00 = New System.Windows.Forms.RadioButton()
        Me.Option_FormatNomer000 = New System.Windows.Forms.RadioButton()
        Me.Option_FormatNomer0000 = New System.Windows.Forms.RadioButton()
        Me.TXT_SozdatTextComlete = New System.Windows.Forms.Label()
        Me.UserNewProgressBar = New UserNewProgressBar()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Frame_Viravnivanie.SuspendLayout()
        Me.Frame_Sloi.SuspendLayout()
        Me.Frame_Block.SuspendLayout()
        Me.Frame_FormatNomer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_StilImia
        '
        Me.Text_StilImia.Location = New System.Drawing.Point(12, 12)
        Me.Text_StilImia.Name = "Text_StilImia"
        Me.Text_StilImia.Size = New System.Drawing.Size(260, 20)
        Me.Text_StilImia.TabIndex = 0
        Me.Controls.Add(Me.Text_StilImia)
        '
        'Text_StilSrift
        '
        Me.Text_StilSrift.Location = New System.Drawing.Point(12, 38)
        Me.Text_StilSrift.Name = "Text_StilSrift"
        Me.Text_StilSrift.Size = New System.Drawing.Size(260, 20)
        Me.Text_StilSrift.TabIndex = 1
        Me.Controls.Add(Me.Text_StilSrift)
        '
        'Text_TextVisota
        '
        Me.Text_TextVisota.Location = New System.Drawing.Point(12, 64)
        Me.Text_TextVisota.Name = "Text_TextVisota"
        Me.Text_TextVisota.Size = New System.Drawing.Size(260, 20)
        Me.Text_TextVisota.TabIndex = 2
        Me.Controls.Add(Me.Text_TextVisota)
        '
        'Text_CoordX
        '
        Me.Text_CoordX.Location = New System.Drawing.Point(12, 90)
        Me.Text_CoordX.Name = "Text_CoordX"
        Me.Text_CoordX.Size = New System.Drawing.Size(260, 20)
        Me.Text_CoordX.TabIndex = 3
        Me.Controls.Add(Me.Text_CoordX)
        '
        'Text_CoordY
        '
        Me.Text_CoordY.Location = New System.Drawing.Point(12, 116)
        Me.Text_CoordY.Name = "Text_CoordY"
        Me.Text_CoordY.Size = New System.Drawing.Size(260, 20)
        Me.Text_CoordY.TabIndex = 4
        Me.Controls.Add(Me.Text_CoordY)
        '
        'Frame_Viravnivanie
        '
        Me.Frame_Viravnivanie.Location = New System.Drawing.Point(12, 142)
        Me.Frame_Viravnivanie.Name = "Frame_Viravnivanie"
        Me.Frame_Viravnivanie.Size = New System.Drawing.Size(260, 100)
        Me.Frame_Viravnivanie.TabIndex = 5
        Me.Frame_Viravnivanie.Text = "Frame_Viravnivanie"
        Me.Controls.Add(Me.Frame_Viravnivanie)
        '
        'Option_ViravnivanieTextLeft
        '
        Me.Option_ViravnivanieTextLeft.Location = New System.Drawing.Point(8, 20)
        Me.Option_ViravnivanieTextLeft.Name = "Option_ViravnivanieTextLeft"
        Me.Option_ViravnivanieTextLeft.Size = New System.Drawing.Size(240, 22)
        Me.Option_ViravnivanieTextLeft.TabIndex = 0
        Me.Option_ViravnivanieTextLeft.Text = "Option_ViravnivanieTextLeft"
        Me.Option_ViravnivanieTextLeft.Checked = True
        Me.Frame_Viravnivanie.Controls.Add(Me.Option_ViravnivanieTextLeft)
        '
        'Option_ViravnivanieTextCentr
        '
        Me.Option_ViravnivanieTextCentr.Location = New System.Drawing.Point(8, 45)
        Me.Option_ViravnivanieTextCentr.Name = "Option_ViravnivanieTextCentr"
        Me.Option_ViravnivanieTextCentr.Size = New System.Drawing.Size(240, 22)
        Me.Option_ViravnivanieTextCentr.TabIndex = 1
        Me.Option_ViravnivanieTextCentr.Text = "Option_ViravnivanieTextCentr"
        Me.Frame_Viravnivanie.Controls.Add(Me.Option_ViravnivanieTextCentr)
        '
        'Option_ViravnivanieTextPravo
        '
        Me.Option_ViravnivanieTextPravo.Location = New System.Drawing.Point(8, 70)
        Me.Option_ViravnivanieTextPravo.Name = "Option_ViravnivanieTextPravo"
        Me.Option_ViravnivanieTextPravo.Size = New System.Drawing.Size(240, 22)
        Me.Option_ViravnivanieTextPravo.TabIndex = 2
        Me.Option_ViravnivanieTextPravo.Text = "Option_ViravnivanieTextPravo"
        Me.Frame_Viravnivanie.Controls.Add(Me.Option_ViravnivanieTextPravo)
        '
        'Frame_Sloi
        '
        Me.Frame_Sloi.Location = New System.Drawing.Point(12, 248)
        Me.Frame_Sloi.Name = "Frame_Sloi"
        Me.Frame_Sloi.Size = New System.Drawing.Size(260, 100)
        Me.Frame_Sloi.TabIndex = 6
        Me.Frame_Sloi.Text = "Frame_Sloi"
        Me.Controls.Add(Me.Frame_Sloi)
        '
        'Option_SloiPoRamke
        '
        Me.Option_SloiPoRamke.Location = New System.Drawing.Point(8, 20)
        Me.Option_SloiPoRamke.Name = "Option_SloiPoRamke"
        Me.Option_SloiPoRamke.Size = New System.Drawing.Size(240, 22)
        Me.Option_SloiPoRamke.TabIndex = 0
        Me.Option_SloiPoRamke.Text = "Option_SloiPoRamke"
        Me.Option_SloiPoRamke.Checked = True
        Me.Frame_Sloi.Controls.Add(Me.Option_SloiPoRamke)
        '
        'Option_SloiPolzovatel
        '
        Me.Option_SloiPolzovatel.Location = New System.Drawing.Point(8, 45)
        Me.Option_SloiPolzovatel.Name = "Option_SloiPolzovatel"
        Me.Option_SloiPolzovatel.Size = New System.Drawing.Size(240, 22)
        Me.Option_SloiPolzovatel.TabIndex = 1
        Me.Option_SloiPolzovatel.Text = "Option_SloiPolzovatel"
        Me.Frame_Sloi.Controls.Add(Me.Option_SloiPolzovatel)
        '
        'Text_NameSloi
        '
        Me.Text_NameSloi.Location = New System.Drawing.Point(8, 70)
        Me.Text_NameSloi.Name = "Text_NameSloi"
        Me.Text_NameSloi.Size = New System.Drawing.Size(240, 20)
        Me.Text_NameSloi.TabIndex = 2
        Me.Frame_Sloi.Controls.Add(Me.Text_NameSloi)
        '
        'Frame_Block
        '
        Me.Frame_Block.Location = New System.Drawing.Point(12, 354)
        Me.Frame_Block.Name = "Frame_Block"
        Me.Frame_Block.Size = New System.Drawing.Size(260, 150)
        Me.Frame_Block.TabIndex = 7
        Me.Frame_Block.Text = "Frame_Block"
        Me.Controls.Add(Me.Frame_Block)
        '
        'Check_VstavitBlock
        '
        Me.Check_VstavitBlock.Location = New System.Drawing.Point(8, 20)
        Me.Check_VstavitBlock.Name = "Check_VstavitBlock"
        Me.Check_VstavitBlock.Size = New System.Drawing.Size(240, 22)
        Me.Check_VstavitBlock.TabIndex = 0
        Me.Check_VstavitBlock.Text = "Check_VstavitBlock"
        Me.Frame_Block.Controls.Add(Me.Check_VstavitBlock)
        '
        'Option_VstavitBlockIzCollection
        '
        Me.Option_VstavitBlockIzCollection.Location = New System.Drawing.Point(8, 45)
        Me.Option_VstavitBlockIzCollection.Name = "Option_VstavitBlockIzCollection"
        Me.Option_VstavitBlockIzCollection.Size = New System.Drawing.Size(240, 22)
        Me.Option_VstavitBlockIzCollection.TabIndex = 1
        Me.Option_VstavitBlockIzCollection.Text = "Option_VstavitBlockIzCollection"
        Me.Option_VstavitBlockIzCollection.Checked = True
        Me.Frame_Block.Controls.Add(Me.Option_VstavitBlockIzCollection)
        '
        'Option_VstavitBlockIzFile
        '
        Me.Option_VstavitBlockIzFile.Location = New System.Drawing.Point(8, 70)
        Me.Option_VstavitBlockIzFile.Name = "Option_VstavitBlockIzFile"
        Me.Option_VstavitBlockIzFile.Size = New System.Drawing.Size(240, 22)
        Me.Option_VstavitBlockIzFile.TabIndex = 2
        Me.Option_VstavitBlockIzFile.Text = "Option_VstavitBlockIzFile"
        Me.Frame_Block.Controls.Add(Me.Option_VstavitBlockIzFile)
        '
        'Text_NameBlock
        '
        Me.Text_NameBlock.Location = New System.Drawing.Point(8, 95)
        Me.Text_NameBlock.Name = "Text_NameBlock"
        Me.Text_NameBlock.Size = New System.Drawing.Size(240, 20)
        Me.Text_NameBlock.TabIndex = 3
        Me.Frame_Block.Controls.Add(Me.Text_NameBlock)
        '
        'Text_PutFileVstavitBlock
        '
        Me.Text_PutFileVstavitBlock.Location = New System.Drawing.Point(8, 120)
        Me.Text_PutFileVstavitBlock.Name = "Text_PutFileVstavitBlock"
        Me.Text_PutFileVstavitBlock.Size = New System.Drawing.Size(240, 20)
        Me.Text_PutFileVstavitBlock.TabIndex = 4
        Me.Frame_Block.Controls.Add(Me.Text_PutFileVstavitBlock)
        '
        'Text_StartNomer
        '
        Me.Text_StartNomer.Location = New System.Drawing.Point(290, 12)
        Me.Text_StartNomer.Name = "Text_StartNomer"
        Me.Text_StartNomer.Size = New System.Drawing.Size(260, 20)
        Me.Text_StartNomer.TabIndex = 8
        Me.Controls.Add(Me.Text_StartNomer)
        '
        'Text_Polzovatel0
        '
        Me.Text_Polzovatel0.Location = New System.Drawing.Point(290, 38)
        Me.Text_Polzovatel0.Name = "Text_Polzovatel0"
        Me.Text_Polzovatel0.Size = New System.Drawing.Size(260, 20)
        Me.Text_Polzovatel0.TabIndex = 9
        Me.Controls.Add(Me.Text_Polzovatel0)
        '
        'Text_Polzovatel1
        '
        Me.Text_Polzovatel1.Location = New System.Drawing.Point(290, 64)
        Me.Text_Polzovatel1.Name = "Text_Polzovatel1"
        Me.Text_Polzovatel1.Size = New System.Drawing.Size(260, 20)
        Me.Text_Polzovatel1.TabIndex = 10
        Me.Controls.Add(Me.Text_Polzovatel1)
        '
        'Text_Polzovatel2
        '
        Me.Text_Polzovatel2.Location = New System.Drawing.Point(290, 90)
        Me.Text_Polzovatel2.Name = "Text_Polzovatel2"
        Me.Text_Polzovatel2.Size = New System.Drawing.Size(260, 20)
        Me.Text_Polzovatel2.TabIndex = 11
        Me.Controls.Add(Me.Text_Polzovatel2)
        '
        'Text_Razdelitel
        '
        Me.Text_Razdelitel.Location = New System.Drawing.Point(290, 116)
        Me.Text_Razdelitel.Name = "Text_Razdelitel"
        Me.Text_Razdelitel.Size = New System.Drawing.Size(260, 20)
        Me.Text_Razdelitel.TabIndex = 12
        Me.Controls.Add(Me.Text_Razdelitel)
        '
        'Text_StrokaNomerov
        '
        Me.Text_StrokaNomerov.Location = New System.Drawing.Point(290, 142)
        Me.Text_StrokaNomerov.Name = "Text_StrokaNomerov"
        Me.Text_StrokaNomerov.Size = New System.Drawing.Size(260, 100)
        Me.Text_StrokaNomerov.TabIndex = 13
        Me.Text_StrokaNomerov.Multiline = True
        Me.Controls.Add(Me.Text_StrokaNomerov)
        '
        'Frame_FormatNomer
        '
        Me.Frame_FormatNomer.Location = New System.Drawing.Point(290, 248)
        Me.Frame_FormatNomer.Name = "Frame_FormatNomer"
        Me.Frame_FormatNomer.Size = New System.Drawing.Size(260, 125)
        Me.Frame_FormatNomer.TabIndex = 14
        Me.Frame_FormatNomer.Text = "Frame_FormatNomer"
        Me.Controls.Add(Me.Frame_FormatNomer)
        '
        'Option_FormatNomerOrig
        '
        Me.Option_FormatNomerOrig.Location = New System.Drawing.Point(8, 20)
        Me.Option_FormatNomerOrig.Name = "Option_FormatNomerOrig"
        Me.Option_FormatNomerOrig.Size = New System.Drawing.Size(240, 22)
        Me.Option_FormatNomerOrig.TabIndex = 0
        Me.Option_FormatNomerOrig.Text = "Option_FormatNomerOrig"
        Me.Option_FormatNomerOrig.Checked = True
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatNomerOrig)
        '
        'Option_FormatNomer00
        '
        Me.Option_FormatNomer00.Location = New System.Drawing.Point(8, 45)
        Me.Option_FormatNomer00.Name = "Option_FormatNomer00"
        Me.Option_FormatNomer00.Size = New System.Drawing.Size(240, 22)
        Me.Option_FormatNomer00.TabIndex = 1
        Me.Option_FormatNomer00.Text = "Option_FormatNomer00"
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatNomer00)
        '
        'Option_FormatNomer000
        '
        Me.Option_FormatNomer000.Location = New System.Drawing.Point(8, 70)
        Me.Option_FormatNomer000.Name = "Option_FormatNomer000"
        Me.Option_FormatNomer000.Size = New System.Drawing.Size(240, 22)
        Me.Option_FormatNomer000.TabIndex = 2
        Me.Option_FormatNomer000.Text = "Option_FormatNomer000"
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatNomer000)
        '
        'Option_FormatNomer0000
        '
        Me.Option_FormatNomer0000.Location = New System.Drawing.Point(8, 95)
        Me.Option_FormatNomer0000.Name = "Option_FormatNomer0000"
        Me.Option_FormatNomer0000.Size = New System.Drawing.Size(240, 22)
        Me.Option_FormatNomer0000.TabIndex = 3
        Me.Option_FormatNomer0000.Text = "Option_FormatNomer0000"
        Me.Frame_FormatNomer.Controls.Add(Me.Option_FormatNomer0000)
        '
        'TXT_SozdatTextComlete
        '
        Me.TXT_SozdatTextComlete.Location = New System.Drawing.Point(290, 380)
        Me.TXT_SozdatTextComlete.Name = "TXT_SozdatTextComlete"
        Me.TXT_SozdatTextComlete.Size = New System.Drawing.Size(260, 20)
        Me.TXT_SozdatTextComlete.TabIndex = 15
        Me.TXT_SozdatTextComlete.Text = "TXT_SozdatTextComlete"
        Me.TXT_SozdatTextComlete.Visible = False
        Me.Controls.Add(Me.TXT_SozdatTextComlete)
        '
        'UserNewProgressBar
        '
        Me.UserNewProgressBar.Location = New System.Drawing.Point(12, 512)
        Me.UserNewProgressBar.Name = "UserNewProgressBar"
        Me.UserNewProgressBar.Size = New System.Drawing.Size(538, 20)
        Me.UserNewProgressBar.TabIndex = 16
        Me.Controls.Add(Me.UserNewProgressBar)
        '
        'Button_Start
        '
        Me.Button_Start.Location = New System.Drawing.Point(12, 540)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(120, 26)
        Me.Button_Start.TabIndex = 17
        Me.Button_Start.Text = "Button_Start"
        Me.Controls.Add(Me.Button_Start)
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(140, 540)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(120, 26)
        Me.Button_Save.TabIndex = 18
        Me.Button_Save.Text = "Button_Save"
        Me.Controls.Add(Me.Button_Save)
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(268, 540)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(120, 26)
        Me.Button_Cancel.TabIndex = 19
        Me.Button_Cancel.Text = "Button_Cancel"
        Me.Controls.Add(Me.Button_Cancel)
        '
        'FOknoSozdatText
        '
        Me.ClientSize = New System.Drawing.Size(564, 578)
        Me.Name = "FOknoSozdatText"
        Me.Text = "FOknoSozdatText"
        Me.Frame_Viravnivanie.ResumeLayout(False)
        Me.Frame_Sloi.ResumeLayout(False)
        Me.Frame_Block.ResumeLayout(False)
        Me.Frame_FormatNomer.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Text_StilImia As System.Windows.Forms.TextBox
    Friend WithEvents Text_StilSrift As System.Windows.Forms.TextBox
    Friend WithEvents Text_TextVisota As System.Windows.Forms.TextBox
    Friend WithEvents Text_CoordX As System.Windows.Forms.TextBox
    Friend WithEvents Text_CoordY As System.Windows.Forms.TextBox
    Friend WithEvents Frame_Viravnivanie As System.Windows.Forms.GroupBox
    Friend WithEvents Option_ViravnivanieTextLeft As System.Windows.Forms.RadioButton
    Friend WithEvents Option_ViravnivanieTextCentr As System.Windows.Forms.RadioButton
    Friend WithEvents Option_ViravnivanieTextPravo As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_Sloi As System.Windows.Forms.GroupBox
    Friend WithEvents Option_SloiPoRamke As System.Windows.Forms.RadioButton
    Friend WithEvents Option_SloiPolzovatel As System.Windows.Forms.RadioButton
    Friend WithEvents Text_NameSloi As System.Windows.Forms.TextBox
    Friend WithEvents Frame_Block As System.Windows.Forms.GroupBox
    Friend WithEvents Check_VstavitBlock As System.Windows.Forms.CheckBox
    Friend WithEvents Option_VstavitBlockIzCollection As System.Windows.Forms.RadioButton
    Friend WithEvents Option_VstavitBlockIzFile As System.Windows.Forms.RadioButton
    Friend WithEvents Text_NameBlock As System.Windows.Forms.TextBox
    Friend WithEvents Text_PutFileVstavitBlock As System.Windows.Forms.TextBox
    Friend WithEvents Text_StartNomer As System.Windows.Forms.TextBox
    Friend WithEvents Text_Polzovatel0 As System.Windows.Forms.TextBox
    Friend WithEvents Text_Polzovatel1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_Polzovatel2 As System.Windows.Forms.TextBox
    Friend WithEvents Text_Razdelitel As System.Windows.Forms.TextBox
    Friend WithEvents Text_StrokaNomerov As System.Windows.Forms.TextBox
    Friend WithEvents Frame_FormatNomer As System.Windows.Forms.GroupBox
    Friend WithEvents Option_FormatNomerOrig As System.Windows.Forms.RadioButton
    Friend WithEvents Option_FormatNomer00 As System.Windows.Forms.RadioButton
    Friend WithEvents Option_FormatNomer000 As System.Windows.Forms.RadioButton
    Friend WithEvents Option_FormatNomer0000 As System.Windows.Forms.RadioButton
    Friend WithEvents TXT_SozdatTextComlete As System.Windows.Forms.Label
    Friend WithEvents UserNewProgressBar As UserNewProgressBar
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
