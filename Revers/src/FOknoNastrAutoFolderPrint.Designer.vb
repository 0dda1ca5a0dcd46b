<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrAutoFolderPrint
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

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Check_CloseNewCADAutoFolderPrint As System.Windows.Forms.CheckBox
    Public WithEvents Check_NewCADAutoFolderPrint As System.Windows.Forms.CheckBox
    Public WithEvents Check_AutoFolderPrint As System.Windows.Forms.CheckBox
    Public WithEvents Text_PeriodProverka As System.Windows.Forms.TextBox
    Public WithEvents Option_KudaPrintPublishPDF As System.Windows.Forms.RadioButton
    Public WithEvents Option_KudaPrintNaPrinter As System.Windows.Forms.RadioButton
    Public WithEvents Option_KudaPrintPrint As System.Windows.Forms.RadioButton
    Public WithEvents Text_PutFolderPrint As System.Windows.Forms.TextBox
    Public WithEvents Button_ViborPutFolderPrint As System.Windows.Forms.Button
    Public WithEvents TXT_PeriodProverka As System.Windows.Forms.Label
    Public WithEvents TXT_PutFolderPrint As System.Windows.Forms.Label
    Public WithEvents Frame_Folder As System.Windows.Forms.GroupBox
    Public WithEvents Option_SaveFileDelete As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileVozle As System.Windows.Forms.RadioButton
    Public WithEvents Option_SaveFileToFolder As System.Windows.Forms.RadioButton
    Public WithEvents Text_PutSaveKuda As System.Windows.Forms.TextBox
    Public WithEvents Button_ViborSaveKuda As System.Windows.Forms.Button
    Public WithEvents Text_NamePapkaSave As System.Windows.Forms.TextBox
    Public WithEvents Option_SaveFileToSubFolder As System.Windows.Forms.RadioButton
    Public WithEvents Frame_Move As System.Windows.Forms.GroupBox
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Frame_AutoFolderPrint As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrAutoFolderPrint))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame_AutoFolderPrint = New System.Windows.Forms.GroupBox()
        Me.Check_CloseNewCADAutoFolderPrint = New System.Windows.Forms.CheckBox()
        Me.Check_NewCADAutoFolderPrint = New System.Windows.Forms.CheckBox()
        Me.Check_AutoFolderPrint = New System.Windows.Forms.CheckBox()
        Me.Frame_Folder = New System.Windows.Forms.GroupBox()
        Me.TXT_SelectFolder = New System.Windows.Forms.Label()
        Me.TXT_FolderNotFound = New System.Windows.Forms.Label()
        Me.Text_PeriodProverka = New System.Windows.Forms.TextBox()
        Me.Option_KudaPrintPublishPDF = New System.Windows.Forms.RadioButton()
        Me.Option_KudaPrintNaPrinter = New System.Windows.Forms.RadioButton()
        Me.Option_KudaPrintPrint = New System.Windows.Forms.RadioButton()
        Me.Text_PutFolderPrint = New System.Windows.Forms.TextBox()
        Me.Button_ViborPutFolderPrint = New System.Windows.Forms.Button()
        Me.TXT_PeriodProverka = New System.Windows.Forms.Label()
        Me.TXT_PutFolderPrint = New System.Windows.Forms.Label()
        Me.Frame_Move = New System.Windows.Forms.GroupBox()
        Me.Option_SaveFileDelete = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileVozle = New System.Windows.Forms.RadioButton()
        Me.Option_SaveFileToFolder = New System.Windows.Forms.RadioButton()
        Me.Text_PutSaveKuda = New System.Windows.Forms.TextBox()
        Me.Button_ViborSaveKuda = New System.Windows.Forms.Button()
        Me.Text_NamePapkaSave = New System.Windows.Forms.TextBox()
        Me.Option_SaveFileToSubFolder = New System.Windows.Forms.RadioButton()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_AutoFolderPrint.SuspendLayout()
        Me.Frame_Folder.SuspendLayout()
        Me.Frame_Move.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame_AutoFolderPrint
        '
        Me.Frame_AutoFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_AutoFolderPrint.Controls.Add(Me.Check_CloseNewCADAutoFolderPrint)
        Me.Frame_AutoFolderPrint.Controls.Add(Me.Check_NewCADAutoFolderPrint)
        Me.Frame_AutoFolderPrint.Controls.Add(Me.Check_AutoFolderPrint)
        Me.Frame_AutoFolderPrint.Controls.Add(Me.Frame_Folder)
        Me.Frame_AutoFolderPrint.Controls.Add(Me.Frame_Move)
        Me.Frame_AutoFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_AutoFolderPrint, "Frame_AutoFolderPrint")
        Me.Frame_AutoFolderPrint.Name = "Frame_AutoFolderPrint"
        Me.Frame_AutoFolderPrint.TabStop = False
        '
        'Check_CloseNewCADAutoFolderPrint
        '
        resources.ApplyResources(Me.Check_CloseNewCADAutoFolderPrint, "Check_CloseNewCADAutoFolderPrint")
        Me.Check_CloseNewCADAutoFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Check_CloseNewCADAutoFolderPrint.Checked = True
        Me.Check_CloseNewCADAutoFolderPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_CloseNewCADAutoFolderPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_CloseNewCADAutoFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_CloseNewCADAutoFolderPrint.Name = "Check_CloseNewCADAutoFolderPrint"
        Me.Check_CloseNewCADAutoFolderPrint.UseVisualStyleBackColor = True
        '
        'Check_NewCADAutoFolderPrint
        '
        resources.ApplyResources(Me.Check_NewCADAutoFolderPrint, "Check_NewCADAutoFolderPrint")
        Me.Check_NewCADAutoFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NewCADAutoFolderPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NewCADAutoFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NewCADAutoFolderPrint.Name = "Check_NewCADAutoFolderPrint"
        Me.Check_NewCADAutoFolderPrint.UseVisualStyleBackColor = True
        '
        'Check_AutoFolderPrint
        '
        resources.ApplyResources(Me.Check_AutoFolderPrint, "Check_AutoFolderPrint")
        Me.Check_AutoFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Check_AutoFolderPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_AutoFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_AutoFolderPrint.Name = "Check_AutoFolderPrint"
        Me.Check_AutoFolderPrint.UseVisualStyleBackColor = True
        '
        'Frame_Folder
        '
        Me.Frame_Folder.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Folder.Controls.Add(Me.TXT_SelectFolder)
        Me.Frame_Folder.Controls.Add(Me.TXT_FolderNotFound)
        Me.Frame_Folder.Controls.Add(Me.Text_PeriodProverka)
        Me.Frame_Folder.Controls.Add(Me.Option_KudaPrintPublishPDF)
        Me.Frame_Folder.Controls.Add(Me.Option_KudaPrintNaPrinter)
        Me.Frame_Folder.Controls.Add(Me.Option_KudaPrintPrint)
        Me.Frame_Folder.Controls.Add(Me.Text_PutFolderPrint)
        Me.Frame_Folder.Controls.Add(Me.Button_ViborPutFolderPrint)
        Me.Frame_Folder.Controls.Add(Me.TXT_PeriodProverka)
        Me.Frame_Folder.Controls.Add(Me.TXT_PutFolderPrint)
        Me.Frame_Folder.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Folder, "Frame_Folder")
        Me.Frame_Folder.Name = "Frame_Folder"
        Me.Frame_Folder.TabStop = False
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
        'Text_PeriodProverka
        '
        Me.Text_PeriodProverka.AcceptsReturn = True
        Me.Text_PeriodProverka.BackColor = System.Drawing.SystemColors.Window
        Me.Text_PeriodProverka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_PeriodProverka.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_PeriodProverka, "Text_PeriodProverka")
        Me.Text_PeriodProverka.Name = "Text_PeriodProverka"
        '
        'Option_KudaPrintPublishPDF
        '
        resources.ApplyResources(Me.Option_KudaPrintPublishPDF, "Option_KudaPrintPublishPDF")
        Me.Option_KudaPrintPublishPDF.BackColor = System.Drawing.SystemColors.Control
        Me.Option_KudaPrintPublishPDF.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_KudaPrintPublishPDF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_KudaPrintPublishPDF.Name = "Option_KudaPrintPublishPDF"
        Me.Option_KudaPrintPublishPDF.TabStop = True
        Me.Option_KudaPrintPublishPDF.UseVisualStyleBackColor = True
        '
        'Option_KudaPrintNaPrinter
        '
        resources.ApplyResources(Me.Option_KudaPrintNaPrinter, "Option_KudaPrintNaPrinter")
        Me.Option_KudaPrintNaPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.Option_KudaPrintNaPrinter.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_KudaPrintNaPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_KudaPrintNaPrinter.Name = "Option_KudaPrintNaPrinter"
        Me.Option_KudaPrintNaPrinter.TabStop = True
        Me.Option_KudaPrintNaPrinter.UseVisualStyleBackColor = True
        '
        'Option_KudaPrintPrint
        '
        resources.ApplyResources(Me.Option_KudaPrintPrint, "Option_KudaPrintPrint")
        Me.Option_KudaPrintPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Option_KudaPrintPrint.Checked = True
        Me.Option_KudaPrintPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_KudaPrintPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_KudaPrintPrint.Name = "Option_KudaPrintPrint"
        Me.Option_KudaPrintPrint.TabStop = True
        Me.Option_KudaPrintPrint.UseVisualStyleBackColor = True
        '
        'Text_PutFolderPrint
        '
        Me.Text_PutFolderPrint.AcceptsReturn = True
        Me.Text_PutFolderPrint.BackColor = System.Drawing.SystemColors.Window
        Me.Text_PutFolderPrint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_PutFolderPrint.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_PutFolderPrint, "Text_PutFolderPrint")
        Me.Text_PutFolderPrint.Name = "Text_PutFolderPrint"
        '
        'Button_ViborPutFolderPrint
        '
        resources.ApplyResources(Me.Button_ViborPutFolderPrint, "Button_ViborPutFolderPrint")
        Me.Button_ViborPutFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ViborPutFolderPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ViborPutFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_ViborPutFolderPrint.Name = "Button_ViborPutFolderPrint"
        Me.Button_ViborPutFolderPrint.UseVisualStyleBackColor = True
        '
        'TXT_PeriodProverka
        '
        resources.ApplyResources(Me.TXT_PeriodProverka, "TXT_PeriodProverka")
        Me.TXT_PeriodProverka.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PeriodProverka.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PeriodProverka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PeriodProverka.Name = "TXT_PeriodProverka"
        '
        'TXT_PutFolderPrint
        '
        resources.ApplyResources(Me.TXT_PutFolderPrint, "TXT_PutFolderPrint")
        Me.TXT_PutFolderPrint.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PutFolderPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PutFolderPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PutFolderPrint.Name = "TXT_PutFolderPrint"
        '
        'Frame_Move
        '
        Me.Frame_Move.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Move.Controls.Add(Me.Option_SaveFileDelete)
        Me.Frame_Move.Controls.Add(Me.Option_SaveFileVozle)
        Me.Frame_Move.Controls.Add(Me.Option_SaveFileToFolder)
        Me.Frame_Move.Controls.Add(Me.Text_PutSaveKuda)
        Me.Frame_Move.Controls.Add(Me.Button_ViborSaveKuda)
        Me.Frame_Move.Controls.Add(Me.Text_NamePapkaSave)
        Me.Frame_Move.Controls.Add(Me.Option_SaveFileToSubFolder)
        Me.Frame_Move.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Move, "Frame_Move")
        Me.Frame_Move.Name = "Frame_Move"
        Me.Frame_Move.TabStop = False
        '
        'Option_SaveFileDelete
        '
        resources.ApplyResources(Me.Option_SaveFileDelete, "Option_SaveFileDelete")
        Me.Option_SaveFileDelete.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SaveFileDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SaveFileDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SaveFileDelete.Name = "Option_SaveFileDelete"
        Me.Option_SaveFileDelete.TabStop = True
        Me.Option_SaveFileDelete.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.Button_ViborSaveKuda, "Button_ViborSaveKuda")
        Me.Button_ViborSaveKuda.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ViborSaveKuda.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ViborSaveKuda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_ViborSaveKuda.Name = "Button_ViborSaveKuda"
        Me.Button_ViborSaveKuda.UseVisualStyleBackColor = True
        '
        'Text_NamePapkaSave
        '
        Me.Text_NamePapkaSave.AcceptsReturn = True
        Me.Text_NamePapkaSave.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NamePapkaSave.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text_NamePapkaSave, "Text_NamePapkaSave")
        Me.Text_NamePapkaSave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text_NamePapkaSave.Name = "Text_NamePapkaSave"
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
        'Button_Save
        '
        resources.ApplyResources(Me.Button_Save, "Button_Save")
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_Default
        '
        resources.ApplyResources(Me.Button_Default, "Button_Default")
        Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Frame_AutoFolderPrint, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'FOknoNastrAutoFolderPrint
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FOknoNastrAutoFolderPrint"
        Me.ShowInTaskbar = False
        Me.Frame_AutoFolderPrint.ResumeLayout(False)
        Me.Frame_AutoFolderPrint.PerformLayout()
        Me.Frame_Folder.ResumeLayout(False)
        Me.Frame_Folder.PerformLayout()
        Me.Frame_Move.ResumeLayout(False)
        Me.Frame_Move.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TXT_FolderNotFound As System.Windows.Forms.Label
    Friend WithEvents TXT_SelectFolder As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
