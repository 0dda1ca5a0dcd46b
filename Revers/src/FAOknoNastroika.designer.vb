<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAOknoNastroika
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoNastroika))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureParent = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.List_ViborNastroika = New System.Windows.Forms.ListBox()
        Me.TXT_Kategorii = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TXT_Obshie = New System.Windows.Forms.Label()
        Me.TXT_PrintPUBLISH = New System.Windows.Forms.Label()
        Me.TXT_PrintPDF = New System.Windows.Forms.Label()
        Me.TXT_OptionPrint = New System.Windows.Forms.Label()
        Me.TXT_PoiskStamp = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampBlockAtribut = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampTitul = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampF3 = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampF5 = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampF6 = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampUser1 = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampUser2 = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampTabl = New System.Windows.Forms.Label()
        Me.TXT_PoiskStampSPDS = New System.Windows.Forms.Label()
        Me.TXT_OtrezkiVRamki = New System.Windows.Forms.Label()
        Me.TXT_REVERSFORMAT = New System.Windows.Forms.Label()
        Me.TXT_TablVedomost = New System.Windows.Forms.Label()
        Me.TXT_AutoFolderPrint = New System.Windows.Forms.Label()
        Me.TXT_ProverkaNomer = New System.Windows.Forms.Label()
        Me.TXT_Deystvie = New System.Windows.Forms.Label()
        Me.TXT_ExportNastroek = New System.Windows.Forms.Label()
        Me.TXT_Uvedomlenie = New System.Windows.Forms.Label()
        Me.TXT_Programm = New System.Windows.Forms.Label()
        Me.TXT_LogPrint = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.PictureParent, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'PictureParent
        '
        resources.ApplyResources(Me.PictureParent, "PictureParent")
        Me.PictureParent.Name = "PictureParent"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.List_ViborNastroika, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TXT_Kategorii, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'List_ViborNastroika
        '
        Me.List_ViborNastroika.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.List_ViborNastroika, "List_ViborNastroika")
        Me.List_ViborNastroika.FormattingEnabled = True
        Me.List_ViborNastroika.Name = "List_ViborNastroika"
        '
        'TXT_Kategorii
        '
        resources.ApplyResources(Me.TXT_Kategorii, "TXT_Kategorii")
        Me.TXT_Kategorii.Name = "TXT_Kategorii"
        '
        'FlowLayoutPanel1
        '
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_Obshie)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PrintPUBLISH)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PrintPDF)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OptionPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStamp)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampBlockAtribut)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampTitul)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampF3)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampF5)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampF6)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampUser1)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampUser2)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampTabl)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_PoiskStampSPDS)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_OtrezkiVRamki)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_REVERSFORMAT)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_TablVedomost)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_AutoFolderPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_ProverkaNomer)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_Deystvie)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_ExportNastroek)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_Uvedomlenie)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_Programm)
        Me.FlowLayoutPanel1.Controls.Add(Me.TXT_LogPrint)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'TXT_Obshie
        '
        resources.ApplyResources(Me.TXT_Obshie, "TXT_Obshie")
        Me.TXT_Obshie.Name = "TXT_Obshie"
        '
        'TXT_PrintPUBLISH
        '
        resources.ApplyResources(Me.TXT_PrintPUBLISH, "TXT_PrintPUBLISH")
        Me.TXT_PrintPUBLISH.Name = "TXT_PrintPUBLISH"
        '
        'TXT_PrintPDF
        '
        resources.ApplyResources(Me.TXT_PrintPDF, "TXT_PrintPDF")
        Me.TXT_PrintPDF.Name = "TXT_PrintPDF"
        '
        'TXT_OptionPrint
        '
        resources.ApplyResources(Me.TXT_OptionPrint, "TXT_OptionPrint")
        Me.TXT_OptionPrint.Name = "TXT_OptionPrint"
        '
        'TXT_PoiskStamp
        '
        resources.ApplyResources(Me.TXT_PoiskStamp, "TXT_PoiskStamp")
        Me.TXT_PoiskStamp.Name = "TXT_PoiskStamp"
        '
        'TXT_PoiskStampBlockAtribut
        '
        resources.ApplyResources(Me.TXT_PoiskStampBlockAtribut, "TXT_PoiskStampBlockAtribut")
        Me.TXT_PoiskStampBlockAtribut.Name = "TXT_PoiskStampBlockAtribut"
        '
        'TXT_PoiskStampTitul
        '
        resources.ApplyResources(Me.TXT_PoiskStampTitul, "TXT_PoiskStampTitul")
        Me.TXT_PoiskStampTitul.Name = "TXT_PoiskStampTitul"
        '
        'TXT_PoiskStampF3
        '
        resources.ApplyResources(Me.TXT_PoiskStampF3, "TXT_PoiskStampF3")
        Me.TXT_PoiskStampF3.Name = "TXT_PoiskStampF3"
        '
        'TXT_PoiskStampF5
        '
        resources.ApplyResources(Me.TXT_PoiskStampF5, "TXT_PoiskStampF5")
        Me.TXT_PoiskStampF5.Name = "TXT_PoiskStampF5"
        '
        'TXT_PoiskStampF6
        '
        resources.ApplyResources(Me.TXT_PoiskStampF6, "TXT_PoiskStampF6")
        Me.TXT_PoiskStampF6.Name = "TXT_PoiskStampF6"
        '
        'TXT_PoiskStampUser1
        '
        resources.ApplyResources(Me.TXT_PoiskStampUser1, "TXT_PoiskStampUser1")
        Me.TXT_PoiskStampUser1.Name = "TXT_PoiskStampUser1"
        '
        'TXT_PoiskStampUser2
        '
        resources.ApplyResources(Me.TXT_PoiskStampUser2, "TXT_PoiskStampUser2")
        Me.TXT_PoiskStampUser2.Name = "TXT_PoiskStampUser2"
        '
        'TXT_PoiskStampTabl
        '
        resources.ApplyResources(Me.TXT_PoiskStampTabl, "TXT_PoiskStampTabl")
        Me.TXT_PoiskStampTabl.Name = "TXT_PoiskStampTabl"
        '
        'TXT_PoiskStampSPDS
        '
        resources.ApplyResources(Me.TXT_PoiskStampSPDS, "TXT_PoiskStampSPDS")
        Me.TXT_PoiskStampSPDS.Name = "TXT_PoiskStampSPDS"
        '
        'TXT_OtrezkiVRamki
        '
        resources.ApplyResources(Me.TXT_OtrezkiVRamki, "TXT_OtrezkiVRamki")
        Me.TXT_OtrezkiVRamki.Name = "TXT_OtrezkiVRamki"
        '
        'TXT_REVERSFORMAT
        '
        resources.ApplyResources(Me.TXT_REVERSFORMAT, "TXT_REVERSFORMAT")
        Me.TXT_REVERSFORMAT.Name = "TXT_REVERSFORMAT"
        '
        'TXT_TablVedomost
        '
        resources.ApplyResources(Me.TXT_TablVedomost, "TXT_TablVedomost")
        Me.TXT_TablVedomost.Name = "TXT_TablVedomost"
        '
        'TXT_AutoFolderPrint
        '
        resources.ApplyResources(Me.TXT_AutoFolderPrint, "TXT_AutoFolderPrint")
        Me.TXT_AutoFolderPrint.Name = "TXT_AutoFolderPrint"
        '
        'TXT_ProverkaNomer
        '
        resources.ApplyResources(Me.TXT_ProverkaNomer, "TXT_ProverkaNomer")
        Me.TXT_ProverkaNomer.Name = "TXT_ProverkaNomer"
        '
        'TXT_Deystvie
        '
        resources.ApplyResources(Me.TXT_Deystvie, "TXT_Deystvie")
        Me.TXT_Deystvie.Name = "TXT_Deystvie"
        '
        'TXT_ExportNastroek
        '
        resources.ApplyResources(Me.TXT_ExportNastroek, "TXT_ExportNastroek")
        Me.TXT_ExportNastroek.Name = "TXT_ExportNastroek"
        '
        'TXT_Uvedomlenie
        '
        resources.ApplyResources(Me.TXT_Uvedomlenie, "TXT_Uvedomlenie")
        Me.TXT_Uvedomlenie.Name = "TXT_Uvedomlenie"
        '
        'TXT_Programm
        '
        resources.ApplyResources(Me.TXT_Programm, "TXT_Programm")
        Me.TXT_Programm.Name = "TXT_Programm"
        '
        'TXT_LogPrint
        '
        resources.ApplyResources(Me.TXT_LogPrint, "TXT_LogPrint")
        Me.TXT_LogPrint.Name = "TXT_LogPrint"
        '
        'FAOknoNastroika
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FAOknoNastroika"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents List_ViborNastroika As System.Windows.Forms.ListBox
    Friend WithEvents TXT_Obshie As System.Windows.Forms.Label
    Friend WithEvents TXT_LogPrint As System.Windows.Forms.Label
    Friend WithEvents TXT_ExportNastroek As System.Windows.Forms.Label
    Friend WithEvents TXT_Deystvie As System.Windows.Forms.Label
    Friend WithEvents TXT_ProverkaNomer As System.Windows.Forms.Label
    Friend WithEvents TXT_AutoFolderPrint As System.Windows.Forms.Label
    Friend WithEvents TXT_TablVedomost As System.Windows.Forms.Label
    Friend WithEvents TXT_OptionPrint As System.Windows.Forms.Label
    Friend WithEvents TXT_PrintPDF As System.Windows.Forms.Label
    Friend WithEvents TXT_PrintPUBLISH As System.Windows.Forms.Label
    Friend WithEvents TXT_REVERSFORMAT As System.Windows.Forms.Label
    Friend WithEvents TXT_OtrezkiVRamki As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampF3 As System.Windows.Forms.Label
    Friend WithEvents PictureParent As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_Kategorii As System.Windows.Forms.Label
    Friend WithEvents TXT_Uvedomlenie As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStamp As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampTabl As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampF6 As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampF5 As System.Windows.Forms.Label
    Friend WithEvents TXT_Programm As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampBlockAtribut As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampSPDS As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampTitul As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TXT_PoiskStampUser1 As System.Windows.Forms.Label
    Friend WithEvents TXT_PoiskStampUser2 As System.Windows.Forms.Label
End Class
