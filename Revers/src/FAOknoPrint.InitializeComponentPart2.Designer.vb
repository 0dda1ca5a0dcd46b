Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    'Раскладка окна и главное меню: имена, положения и размеры элементов, которые остальные части
    'InitializeComponent берут из ресурсов формы
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Commands, Me.Mnu_Instruments, Me.Mnu_Lang, Me.Mnu_About, Me.Mnu_Profil, Me.Mnu_ProfilCombo})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1400, 24)
        Me.Mnu_Commands.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_SelAll, Me.Mnu_SelWindow, Me.Mnu_ComSep1, Me.Mnu_Print, Me.Mnu_PublishPDF, Me.Mnu_PublishPrinter, Me.Mnu_ComSep2, Me.Mnu_SaveListFormat, Me.Mnu_OpenListFormat, Me.Mnu_ComSep3, Me.Mnu_Numeration, Me.Mnu_CheckNomer, Me.Mnu_Vedomost, Me.Mnu_Atribut, Me.Mnu_PasteText, Me.Mnu_RenameTab, Me.Mnu_ComSep4, Me.Mnu_ExportExcel, Me.Mnu_ComSep5, Me.Mnu_VidelitRamki, Me.Mnu_NeVidelitRamki, Me.Mnu_ComSep6, Me.Mnu_VieportOFF, Me.Mnu_VieportON, Me.Mnu_ComSep7, Me.Mnu_Exit})
        Me.Mnu_Instruments.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Template, Me.Mnu_LineToFormat, Me.Mnu_Option, Me.Mnu_Bit})
        Me.Mnu_Lang.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_LangCombo})
        Me.Mnu_Commands.Text = "Mnu_Commands"
        Me.Mnu_Instruments.Text = "Mnu_Instruments"
        Me.Mnu_Lang.Text = "Mnu_Lang"
        Me.Mnu_About.Text = "Mnu_About"
        Me.Mnu_Profil.Text = "Mnu_Profil"
        Me.Mnu_ProfilAdd.Text = "Mnu_ProfilAdd"
        Me.Mnu_ProfilDelete.Text = "Mnu_ProfilDelete"
        Me.Mnu_SaveOknoPrint.Text = "Mnu_SaveOknoPrint"
        Me.Mnu_SelAll.Text = "Mnu_SelAll"
        Me.Mnu_SelWindow.Text = "Mnu_SelWindow"
        Me.Mnu_Print.Text = "Mnu_Print"
        Me.Mnu_PublishPDF.Text = "Mnu_PublishPDF"
        Me.Mnu_PublishPrinter.Text = "Mnu_PublishPrinter"
        Me.Mnu_SaveListFormat.Text = "Mnu_SaveListFormat"
        Me.Mnu_OpenListFormat.Text = "Mnu_OpenListFormat"
        Me.Mnu_Numeration.Text = "Mnu_Numeration"
        Me.Mnu_CheckNomer.Text = "Mnu_CheckNomer"
        Me.Mnu_Vedomost.Text = "Mnu_Vedomost"
        Me.Mnu_Atribut.Text = "Mnu_Atribut"
        Me.Mnu_PasteText.Text = "Mnu_PasteText"
        Me.Mnu_RenameTab.Text = "Mnu_RenameTab"
        Me.Mnu_ExportExcel.Text = "Mnu_ExportExcel"
        Me.Mnu_VidelitRamki.Text = "Mnu_VidelitRamki"
        Me.Mnu_NeVidelitRamki.Text = "Mnu_NeVidelitRamki"
        Me.Mnu_VieportOFF.Text = "Mnu_VieportOFF"
        Me.Mnu_VieportON.Text = "Mnu_VieportON"
        Me.Mnu_Exit.Text = "Mnu_Exit"
        Me.Mnu_Template.Text = "Mnu_Template"
        Me.Mnu_LineToFormat.Text = "Mnu_LineToFormat"
        Me.Mnu_Option.Text = "Mnu_Option"
        Me.Mnu_Bit.Text = "Mnu_Bit"
        Me.Menu_DopFunction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        Me.Button_SozdatListi.Text = "Button_SozdatListi"
        Me.Button_ExportListov.Text = "Button_ExportListov"
        Me.Button_ExportFormatov.Text = "Button_ExportFormatov"
        Me.Button_SobratVfail.Text = "Button_SobratVfail"
        Me.Menu_CopyPasteCopy.Text = "Menu_CopyPasteCopy"
        Me.Menu_CopyPastePaste.Text = "Menu_CopyPastePaste"
        Me.Menu_ZCopy.Text = "Menu_ZCopy"
        Me.Menu_ZPaste.Text = "Menu_ZPaste"
        Me.Menu_ZRazdelit.Text = "Menu_ZRazdelit"
        '
        'Panel_Knopki
        '
        Me.Panel_Knopki.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Knopki.Size = New System.Drawing.Size(1400, 36)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.ColumnCount = 22
        Me.TableLayoutPanel8.RowCount = 1
        For i As Integer = 0 To 20
            Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.7!))
        Next
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.Button_OpenSpisokFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_OpenSpisokFile.Text = "Button_OpenSpisokFile"
        Me.Button_SaveSpisokFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_SaveSpisokFile.Text = "Button_SaveSpisokFile"
        Me.Button_Vedomost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Vedomost.Text = "Button_Vedomost"
        Me.Button_Numeration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Numeration.Text = "Button_Numeration"
        Me.Button_Atribut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Atribut.Text = "Button_Atribut"
        Me.Button_PasteText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_PasteText.Text = "Button_PasteText"
        Me.Button_RenameTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_RenameTab.Text = "Button_RenameTab"
        Me.Button_CheckNomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_CheckNomer.Text = "Button_CheckNomer"
        Me.Button_VidelitRamki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_VidelitRamki.Text = "Button_VidelitRamki"
        Me.Button_NeVidelitRamki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_NeVidelitRamki.Text = "Button_NeVidelitRamki"
        Me.Button_ExportExcel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_ExportExcel.Text = "Button_ExportExcel"
        Me.Button_CountA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_CountA4.Text = "Button_CountA4"
        Me.Button_VieportOFF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_VieportOFF.Text = "Button_VieportOFF"
        Me.Button_VieportON.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_VieportON.Text = "Button_VieportON"
        Me.TXT_Galochki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_Galochki.Text = "TXT_Galochki"
        '
        'Panel_Verh
        '
        Me.Panel_Verh.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Verh.Size = New System.Drawing.Size(1400, 262)
        '
        'Frame_Osnovnoe
        '
        Me.Frame_Osnovnoe.Location = New System.Drawing.Point(4, 2)
        Me.Frame_Osnovnoe.Size = New System.Drawing.Size(190, 158)
        Me.Frame_Osnovnoe.Text = "Frame_Osnovnoe"
        Me.Option_DokumentActiv.Location = New System.Drawing.Point(8, 18)
        Me.Option_DokumentActiv.Size = New System.Drawing.Size(174, 21)
        Me.Option_DokumentActiv.Text = "Option_DokumentActiv"
        Me.Option_DokumentAll.Location = New System.Drawing.Point(8, 40)
        Me.Option_DokumentAll.Size = New System.Drawing.Size(174, 21)
        Me.Option_DokumentAll.Text = "Option_DokumentAll"
        Me.Option_PoiskVPapke.Location = New System.Drawing.Point(8, 62)
        Me.Option_PoiskVPapke.Size = New System.Drawing.Size(174, 21)
        Me.Option_PoiskVPapke.Text = "Option_PoiskVPapke"
        Me.Check_VAktivnoiVkladke.Location = New System.Drawing.Point(8, 84)
        Me.Check_VAktivnoiVkladke.Size = New System.Drawing.Size(174, 21)
        Me.Check_VAktivnoiVkladke.Text = "Check_VAktivnoiVkladke"
        Me.Check_VModeli.Location = New System.Drawing.Point(8, 106)
        Me.Check_VModeli.Size = New System.Drawing.Size(174, 21)
        Me.Check_VModeli.Text = "Check_VModeli"
        Me.Check_VListe.Location = New System.Drawing.Point(8, 128)
        Me.Check_VListe.Size = New System.Drawing.Size(174, 21)
        Me.Check_VListe.Text = "Check_VListe"
        '
        'Frame_PolniiPoisk
        '
        Me.Frame_PolniiPoisk.Location = New System.Drawing.Point(4, 162)
        Me.Frame_PolniiPoisk.Size = New System.Drawing.Size(190, 70)
        Me.Frame_PolniiPoisk.Text = "Frame_PolniiPoisk"
        Me.Option_PolniiPoisk.Location = New System.Drawing.Point(8, 18)
        Me.Option_PolniiPoisk.Size = New System.Drawing.Size(174, 21)
        Me.Option_PolniiPoisk.Text = "Option_PolniiPoisk"
        Me.Option_BistriiPoisk.Location = New System.Drawing.Point(8, 40)
        Me.Option_BistriiPoisk.Size = New System.Drawing.Size(174, 21)
        Me.Option_BistriiPoisk.Text = "Option_BistriiPoisk"
        '
        'Frame_Sort
        '
        Me.Frame_Sort.Location = New System.Drawing.Point(198, 2)
        Me.Frame_Sort.Size = New System.Drawing.Size(380, 204)
        Me.Frame_Sort.Text = "Frame_Sort"
        Me.Option_SortirovkaXY.Location = New System.Drawing.Point(8, 18)
        Me.Option_SortirovkaXY.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaXY.Text = "Option_SortirovkaXY"
        Me.Option_SortirovkaYX.Location = New System.Drawing.Point(198, 18)
        Me.Option_SortirovkaYX.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaYX.Text = "Option_SortirovkaYX"
        Me.Option_SortirovkaXY2.Location = New System.Drawing.Point(8, 40)
        Me.Option_SortirovkaXY2.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaXY2.Text = "Option_SortirovkaXY2"
        Me.Option_SortirovkaYX2.Location = New System.Drawing.Point(198, 40)
        Me.Option_SortirovkaYX2.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaYX2.Text = "Option_SortirovkaYX2"
        Me.Option_SortirovkaFormat.Location = New System.Drawing.Point(8, 62)
        Me.Option_SortirovkaFormat.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaFormat.Text = "Option_SortirovkaFormat"
        Me.Option_SortirovkaList.Location = New System.Drawing.Point(198, 62)
        Me.Option_SortirovkaList.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaList.Text = "Option_SortirovkaList"
        Me.Option_SortirovkaStranica.Location = New System.Drawing.Point(8, 84)
        Me.Option_SortirovkaStranica.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaStranica.Text = "Option_SortirovkaStranica"
        Me.Option_SortirovkaVkladka.Location = New System.Drawing.Point(198, 84)
        Me.Option_SortirovkaVkladka.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaVkladka.Text = "Option_SortirovkaVkladka"
        Me.Option_SortirovkaСolumns.Location = New System.Drawing.Point(8, 106)
        Me.Option_SortirovkaСolumns.Size = New System.Drawing.Size(178, 20)
        Me.Option_SortirovkaСolumns.Text = "Option_SortirovkaСolumns"
        Me.Check_UchetImeniSort.Location = New System.Drawing.Point(198, 106)
        Me.Check_UchetImeniSort.Size = New System.Drawing.Size(178, 20)
        Me.Check_UchetImeniSort.Text = "Check_UchetImeniSort"
        Me.Check_UchetShifrSort.Location = New System.Drawing.Point(8, 128)
        Me.Check_UchetShifrSort.Size = New System.Drawing.Size(178, 20)
        Me.Check_UchetShifrSort.Text = "Check_UchetShifrSort"
        Me.Check_SortirovkaPoVerhu.Location = New System.Drawing.Point(198, 128)
        Me.Check_SortirovkaPoVerhu.Size = New System.Drawing.Size(178, 20)
        Me.Check_SortirovkaPoVerhu.Text = "Check_SortirovkaPoVerhu"
        Me.Check_SortirovkaPoNizu.Location = New System.Drawing.Point(8, 150)
        Me.Check_SortirovkaPoNizu.Size = New System.Drawing.Size(178, 20)
        Me.Check_SortirovkaPoNizu.Text = "Check_SortirovkaPoNizu"
        Me.TXT_Dopusk.Location = New System.Drawing.Point(198, 150)
        Me.TXT_Dopusk.Size = New System.Drawing.Size(178, 20)
        Me.TXT_Dopusk.Text = "TXT_Dopusk"
        Me.Combo_Dopusk.Location = New System.Drawing.Point(8, 172)
        Me.Combo_Dopusk.Size = New System.Drawing.Size(178, 20)
        Me.Picture_SortirovkaXY.Location = New System.Drawing.Point(350, 178)
        Me.Picture_SortirovkaXY.Size = New System.Drawing.Size(20, 20)
        Me.Picture_SortirovkaYX.Location = New System.Drawing.Point(326, 178)
        Me.Picture_SortirovkaYX.Size = New System.Drawing.Size(20, 20)
        Me.Picture_SortirovkaXY2.Location = New System.Drawing.Point(302, 178)
        Me.Picture_SortirovkaXY2.Size = New System.Drawing.Size(20, 20)
        Me.Picture_SortirovkaYX2.Location = New System.Drawing.Point(278, 178)
        Me.Picture_SortirovkaYX2.Size = New System.Drawing.Size(20, 20)
        Me.Picture_Dopusk.Location = New System.Drawing.Point(254, 178)
        Me.Picture_Dopusk.Size = New System.Drawing.Size(20, 20)
        '
        'Frame_Poisk
        '
        Me.Frame_Poisk.Location = New System.Drawing.Point(582, 2)
        Me.Frame_Poisk.Size = New System.Drawing.Size(190, 70)
        Me.Frame_Poisk.Text = "Frame_Poisk"
        Me.Text_ActivMashtab.Location = New System.Drawing.Point(8, 18)
        Me.Text_ActivMashtab.Size = New System.Drawing.Size(174, 21)
        Me.Button_MashtabPoShtampu.Location = New System.Drawing.Point(8, 40)
        Me.Button_MashtabPoShtampu.Size = New System.Drawing.Size(174, 23)
        Me.Button_MashtabPoShtampu.Text = "Button_MashtabPoShtampu"
        '
        'Frame_VersiaCAD
        '
        Me.Frame_VersiaCAD.Location = New System.Drawing.Point(582, 74)
        Me.Frame_VersiaCAD.Size = New System.Drawing.Size(190, 92)
        Me.Frame_VersiaCAD.Text = "Frame_VersiaCAD"
        Me.TXT_VersiaCAD.Location = New System.Drawing.Point(8, 18)
        Me.TXT_VersiaCAD.Size = New System.Drawing.Size(174, 21)
        Me.TXT_VersiaCAD.Text = "TXT_VersiaCAD"
        Me.Combo_VersiaCAD.Location = New System.Drawing.Point(8, 40)
        Me.Combo_VersiaCAD.Size = New System.Drawing.Size(174, 21)
        Me.Combo_NomerAutoCAD.Location = New System.Drawing.Point(8, 62)
        Me.Combo_NomerAutoCAD.Size = New System.Drawing.Size(174, 21)
        '
        'Frame_PoiskReversObject
        '
        Me.Frame_PoiskReversObject.Location = New System.Drawing.Point(582, 168)
        Me.Frame_PoiskReversObject.Size = New System.Drawing.Size(190, 70)
        Me.Frame_PoiskReversObject.Text = "Frame_PoiskReversObject"
        Me.Check_PoiskReversObject.Location = New System.Drawing.Point(8, 18)
        Me.Check_PoiskReversObject.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskReversObject.Text = "Check_PoiskReversObject"
        Me.Button_ReversObject.Location = New System.Drawing.Point(8, 40)
        Me.Button_ReversObject.Size = New System.Drawing.Size(174, 23)
        Me.Button_ReversObject.Text = "Button_ReversObject"
        '
        'Frame_Block
        '
        Me.Frame_Block.Location = New System.Drawing.Point(776, 2)
        Me.Frame_Block.Size = New System.Drawing.Size(190, 202)
        Me.Frame_Block.Text = "Frame_Block"
        Me.Check_UchetVlojeniiBloki.Location = New System.Drawing.Point(8, 18)
        Me.Check_UchetVlojeniiBloki.Size = New System.Drawing.Size(174, 21)
        Me.Check_UchetVlojeniiBloki.Text = "Check_UchetVlojeniiBloki"
        Me.Check_UchetDinamicBloki.Location = New System.Drawing.Point(8, 40)
        Me.Check_UchetDinamicBloki.Size = New System.Drawing.Size(174, 21)
        Me.Check_UchetDinamicBloki.Text = "Check_UchetDinamicBloki"
        Me.Check_TolkoSAtributami.Location = New System.Drawing.Point(8, 62)
        Me.Check_TolkoSAtributami.Size = New System.Drawing.Size(174, 21)
        Me.Check_TolkoSAtributami.Text = "Check_TolkoSAtributami"
        Me.Check_TolkoSNameBlock.Location = New System.Drawing.Point(8, 84)
        Me.Check_TolkoSNameBlock.Size = New System.Drawing.Size(174, 21)
        Me.Check_TolkoSNameBlock.Text = "Check_TolkoSNameBlock"
        Me.Text_NameBlock.Location = New System.Drawing.Point(8, 106)
        Me.Text_NameBlock.Size = New System.Drawing.Size(174, 21)
        Me.Button_ViborNameBlock.Location = New System.Drawing.Point(8, 128)
        Me.Button_ViborNameBlock.Size = New System.Drawing.Size(174, 23)
        Me.Button_ViborNameBlock.Text = "Button_ViborNameBlock"
        Me.Check_MashtabPoBlock.Location = New System.Drawing.Point(8, 150)
        Me.Check_MashtabPoBlock.Size = New System.Drawing.Size(174, 21)
        Me.Check_MashtabPoBlock.Text = "Check_MashtabPoBlock"
        Me.Check_BlockPoGabaritu.Location = New System.Drawing.Point(8, 172)
        Me.Check_BlockPoGabaritu.Size = New System.Drawing.Size(174, 21)
        Me.Check_BlockPoGabaritu.Text = "Check_BlockPoGabaritu"
        '
        'Frame_Poliline
        '
        Me.Frame_Poliline.Location = New System.Drawing.Point(970, 2)
        Me.Frame_Poliline.Size = New System.Drawing.Size(190, 158)
        Me.Frame_Poliline.Text = "Frame_Poliline"
        Me.Check_PoiskPoliLinii.Location = New System.Drawing.Point(8, 18)
        Me.Check_PoiskPoliLinii.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskPoliLinii.Text = "Check_PoiskPoliLinii"
        Me.Check_PoiskPoliLinii.Checked = True
        Me.Check_TolkoZamknutai.Location = New System.Drawing.Point(8, 40)
        Me.Check_TolkoZamknutai.Size = New System.Drawing.Size(174, 21)
        Me.Check_TolkoZamknutai.Text = "Check_TolkoZamknutai"
        Me.Check_PoiskOtrezkiVramki.Location = New System.Drawing.Point(8, 62)
        Me.Check_PoiskOtrezkiVramki.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskOtrezkiVramki.Text = "Check_PoiskOtrezkiVramki"
        Me.Check_PoiskVIEWPORT.Location = New System.Drawing.Point(8, 84)
        Me.Check_PoiskVIEWPORT.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskVIEWPORT.Text = "Check_PoiskVIEWPORT"
        Me.Check_PoiskProxy.Location = New System.Drawing.Point(8, 106)
        Me.Check_PoiskProxy.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskProxy.Text = "Check_PoiskProxy"
        Me.Check_UchetBloki.Location = New System.Drawing.Point(8, 128)
        Me.Check_UchetBloki.Size = New System.Drawing.Size(174, 21)
        Me.Check_UchetBloki.Text = "Check_UchetBloki"
        '
        'Frame_TolkoVSloe
        '
        Me.Frame_TolkoVSloe.Location = New System.Drawing.Point(1164, 2)
        Me.Frame_TolkoVSloe.Size = New System.Drawing.Size(190, 136)
        Me.Frame_TolkoVSloe.Text = "Frame_TolkoVSloe"
        Me.Check_VSloe.Location = New System.Drawing.Point(8, 18)
        Me.Check_VSloe.Size = New System.Drawing.Size(174, 21)
        Me.Check_VSloe.Text = "Check_VSloe"
        Me.Combo_ImiaSloyRamka.Location = New System.Drawing.Point(8, 40)
        Me.Combo_ImiaSloyRamka.Size = New System.Drawing.Size(174, 21)
        Me.Button_ViborSpisokSloev.Location = New System.Drawing.Point(8, 62)
        Me.Button_ViborSpisokSloev.Size = New System.Drawing.Size(174, 23)
        Me.Button_ViborSpisokSloev.Text = "Button_ViborSpisokSloev"
        Me.Button_GetSloiObject.Location = New System.Drawing.Point(8, 84)
        Me.Button_GetSloiObject.Size = New System.Drawing.Size(174, 23)
        Me.Button_GetSloiObject.Text = "Button_GetSloiObject"
        Me.Button_ObnovinSpisokSloev.Location = New System.Drawing.Point(8, 106)
        Me.Button_ObnovinSpisokSloev.Size = New System.Drawing.Size(174, 23)
        Me.Button_ObnovinSpisokSloev.Text = "Button_ObnovinSpisokSloev"
        '
        'Frame_SPDS
        '
        Me.Frame_SPDS.Location = New System.Drawing.Point(1164, 140)
        Me.Frame_SPDS.Size = New System.Drawing.Size(190, 114)
        Me.Frame_SPDS.Text = "Frame_SPDS"
        Me.Check_UchetSPDS.Location = New System.Drawing.Point(8, 18)
        Me.Check_UchetSPDS.Size = New System.Drawing.Size(174, 21)
        Me.Check_UchetSPDS.Text = "Check_UchetSPDS"
        Me.Check_UchetSPDSExtension.Location = New System.Drawing.Point(8, 40)
        Me.Check_UchetSPDSExtension.Size = New System.Drawing.Size(174, 21)
        Me.Check_UchetSPDSExtension.Text = "Check_UchetSPDSExtension"
        Me.Check_PoiskReversFormat.Location = New System.Drawing.Point(8, 62)
        Me.Check_PoiskReversFormat.Size = New System.Drawing.Size(174, 21)
        Me.Check_PoiskReversFormat.Text = "Check_PoiskReversFormat"
        Me.Button_ProvSPDS.Location = New System.Drawing.Point(8, 84)
        Me.Button_ProvSPDS.Size = New System.Drawing.Size(174, 23)
        Me.Button_ProvSPDS.Text = "Button_ProvSPDS"
        '
        'Panel_Centr
        '
        Me.Panel_Centr.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Centr.Size = New System.Drawing.Size(1400, 32)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.ColumnCount = 9
        Me.TableLayoutPanel9.RowCount = 1
        For i As Integer = 0 To 8
            Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.1!))
        Next
        Me.TXT_Shabloni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_Shabloni.Text = "TXT_Shabloni"
        Me.Combo_Shabloni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_RazreshitRedaktirovatTablicu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_RazreshitRedaktirovatTablicu.Text = "Check_RazreshitRedaktirovatTablicu"
        Me.Check_DeystvieStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_DeystvieStart.Text = "Check_DeystvieStart"
        Me.Check_AutoFolderPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_AutoFolderPrint.Text = "Check_AutoFolderPrint"
        Me.Button_PokazatStolbci.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_PokazatStolbci.Text = "Button_PokazatStolbci"
        '
        'Panel_Niz
        '
        Me.Panel_Niz.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Niz.Size = New System.Drawing.Size(1400, 90)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ColumnCount = 14
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 330.0!))
        For i As Integer = 1 To 13
            Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.7!))
        Next
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.RowCount = 1
        For Each Tablica As System.Windows.Forms.TableLayoutPanel In {Me.TableLayoutPanel1, Me.TableLayoutPanel2, Me.TableLayoutPanel3, Me.TableLayoutPanel4, Me.TableLayoutPanel5, Me.TableLayoutPanel6, Me.TableLayoutPanel7}
            For i As Integer = Tablica.ColumnStyles.Count + 1 To Tablica.ColumnCount
                Tablica.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
            Next
            For i As Integer = 1 To Tablica.RowCount
                Tablica.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
            Next
        Next
        Me.Button_PokazatRamku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_PokazatRamku.Text = "Button_PokazatRamku"
        Me.Button_VibratNaitiFormati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_VibratNaitiFormati.Text = "Button_VibratNaitiFormati"
        Me.Button_NaitiFormatiVnutriPolyline.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_NaitiFormatiVnutriPolyline.Text = "Button_NaitiFormatiVnutriPolyline"
        Me.Button_NaitiFormati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_NaitiFormati.Text = "Button_NaitiFormati"
        Me.Button_Print.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Print.Text = "Button_Print"
        Me.Button_PublishPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_PublishPrinter.Text = "Button_PublishPrinter"
        Me.Button_PUBLISH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_PUBLISH.Text = "Button_PUBLISH"
        Me.Button_MiniNastrPublishPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_MiniNastrPublishPDF.Text = "Button_MiniNastrPublishPDF"
        Me.Button_UdalitStroku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_UdalitStroku.Text = "Button_UdalitStroku"
        Me.Button_MoveDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_MoveDown.Text = "Button_MoveDown"
        Me.Button_MoveUP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_MoveUP.Text = "Button_MoveUP"
        Me.Button_MoveFullUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_MoveFullUp.Text = "Button_MoveFullUp"
        Me.Button_MoveFullDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_MoveFullDown.Text = "Button_MoveFullDown"
        Me.TXT_NaidenoVsego.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_NaidenoVsego.Text = "TXT_NaidenoVsego"
        Me.TXT_VremiaObrabotki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_VremiaObrabotki.Text = "TXT_VremiaObrabotki"
        Me.Check_DobavitVtablicu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_DobavitVtablicu.Text = "Check_DobavitVtablicu"
        Me.Check_Zadanie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_Zadanie.Text = "Check_Zadanie"
        Me.Check_UshotProzrachnost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check_UshotProzrachnost.Text = "Check_UshotProzrachnost"
        Me.TXT_Text_PrintCopy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_Text_PrintCopy.Text = "TXT_Text_PrintCopy"
        Me.Text_PrintCopy.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel_Tablica
        '
        Me.Panel_Tablica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Print1Tablica.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NewProgressBar.Size = New System.Drawing.Size(1400, 8)
        Me.Combo_NamePrinter.Visible = False
        Me.Combo_FormatLista.Visible = False
        Me.Combo_StilPeshati.Visible = False
        Me.Combo_PerevorotLista.Visible = False
        Me.Picture_PokazatRamku.Visible = False
        Me.TXT_TablPokazat.Visible = False
        Me.FlowLayoutPanelMSG.Visible = False
        Me.ListBox_Sloi.Visible = False
        Me.ListBox_Sloi.Size = New System.Drawing.Size(174, 150)
        '
        'Тексты сообщений
        '
        Me.TXT_AddTablicaFormati.Text = "TXT_AddTablicaFormati"
        Me.TXT_ClosePrintDoc.Text = "TXT_ClosePrintDoc"
        Me.TXT_DeleteRowsTabl.Text = "TXT_DeleteRowsTabl"
        Me.TXT_ErrorFileNotSave.Text = "TXT_ErrorFileNotSave"
        Me.TXT_ErrorPDFOnlyAutoCAD2010.Text = "TXT_ErrorPDFOnlyAutoCAD2010"
        Me.TXT_ErrorPublishNotBricsCAD.Text = "TXT_ErrorPublishNotBricsCAD"
        Me.TXT_ErrorPublishNotNanoCAD.Text = "TXT_ErrorPublishNotNanoCAD"
        Me.TXT_ErrorTemplateSelectFormat.Text = "TXT_ErrorTemplateSelectFormat"
        Me.TXT_ExportComplete.Text = "TXT_ExportComplete"
        Me.TXT_ExportListov.Text = "TXT_ExportListov"
        Me.TXT_ExportSelectFormatov.Text = "TXT_ExportSelectFormatov"
        Me.TXT_FormatiNotFound.Text = "TXT_FormatiNotFound"
        Me.TXT_IgnorirovanoDublicati.Text = "TXT_IgnorirovanoDublicati"
        Me.TXT_MashtabPoluchen.Text = "TXT_MashtabPoluchen"
        Me.TXT_NeUkazanPrinterOrStil.Text = "TXT_NeUkazanPrinterOrStil"
        Me.TXT_NotFormanInOblast.Text = "TXT_NotFormanInOblast"
        Me.TXT_NotOtmechenihFormatov.Text = "TXT_NotOtmechenihFormatov"
        Me.TXT_NotPosibleSozdanFormati.Text = "TXT_NotPosibleSozdanFormati"
        Me.TXT_NotShowAfterSave.Text = "TXT_NotShowAfterSave"
        Me.TXT_ObjectProcessNotFound.Text = "TXT_ObjectProcessNotFound"
        Me.TXT_ObrazecPust.Text = "TXT_ObrazecPust"
        Me.TXT_OkSaveFile.Text = "TXT_OkSaveFile"
        Me.TXT_PoiskComplete.Text = "TXT_PoiskComplete"
        Me.TXT_PoiskDublikatov.Text = "TXT_PoiskDublikatov"
        Me.TXT_PoiskFormatov.Text = "TXT_PoiskFormatov"
        Me.TXT_PoiskFormatovInBlock.Text = "TXT_PoiskFormatovInBlock"
        Me.TXT_PoiskLineOnlyNano10.Text = "TXT_PoiskLineOnlyNano10"
        Me.TXT_PoiskOtmenilPolzovatel.Text = "TXT_PoiskOtmenilPolzovatel"
        Me.TXT_PoiskVSsilkachFormatov.Text = "TXT_PoiskVSsilkachFormatov"
        Me.TXT_PosleIsmenenieCAD.Text = "TXT_PosleIsmenenieCAD"
        Me.TXT_PrintComplete.Text = "TXT_PrintComplete"
        Me.TXT_PrintFormatov.Text = "TXT_PrintFormatov"
        Me.TXT_PrintOtmenenoPolzovatel.Text = "TXT_PrintOtmenenoPolzovatel"
        Me.TXT_PrintSelectFormatov.Text = "TXT_PrintSelectFormatov"
        Me.TXT_Process.Text = "TXT_Process"
        Me.TXT_ProfilDelete.Text = "TXT_ProfilDelete"
        Me.TXT_ProfilNotDelete.Text = "TXT_ProfilNotDelete"
        Me.TXT_ProfilSelectNewName.Text = "TXT_ProfilSelectNewName"
        Me.TXT_ProfilSozdat.Text = "TXT_ProfilSozdat"
        Me.TXT_ProfilSuchestvuet.Text = "TXT_ProfilSuchestvuet"
        Me.TXT_PublishComplete.Text = "TXT_PublishComplete"
        Me.TXT_SPDSnePoklusen.Text = "TXT_SPDSnePoklusen"
        Me.TXT_SelectBlock.Text = "TXT_SelectBlock"
        Me.TXT_SelectNameBlock.Text = "TXT_SelectNameBlock"
        Me.TXT_SelectOkSaveFile.Text = "TXT_SelectOkSaveFile"
        Me.TXT_SelectSaveFileOrFon.Text = "TXT_SelectSaveFileOrFon"
        Me.TXT_SozdanieRamokComplete.Text = "TXT_SozdanieRamokComplete"
        Me.TXT_SozdanieRamokFormatov.Text = "TXT_SozdanieRamokFormatov"
        Me.TXT_SozdanoFormatov.Text = "TXT_SozdanoFormatov"
        Me.TXT_SozdatFormatOtelnoFile.Text = "TXT_SozdatFormatOtelnoFile"
        Me.TXT_SozdatListiSelectFormatov.Text = "TXT_SozdatListiSelectFormatov"
        Me.TXT_SpisokFormatovOpen.Text = "TXT_SpisokFormatovOpen"
        Me.TXT_SpisokFormatovSaved.Text = "TXT_SpisokFormatovSaved"
        Me.TXT_TablPokazat.Text = "TXT_TablPokazat"
        Me.TXT_UkazanFormatVivoda.Text = "TXT_UkazanFormatVivoda"
        Me.TXT_UkazanPrinter.Text = "TXT_UkazanPrinter"
        Me.TXT_ViborFileNotNastroiki.Text = "TXT_ViborFileNotNastroiki"
        Me.TXT_VibranoNeskolkoObrabotkaPervii.Text = "TXT_VibranoNeskolkoObrabotkaPervii"
        Me.TXT_VidelitSozdanFormati.Text = "TXT_VidelitSozdanFormati"
        Me.TXT_VnimanieBistriiPoisk.Text = "TXT_VnimanieBistriiPoisk"
        Me.TXT_VnimaniePoiskBlockov.Text = "TXT_VnimaniePoiskBlockov"
        Me.TXT_VnimaniePoiskPolylinia.Text = "TXT_VnimaniePoiskPolylinia"
        Me.TXT_VnimaniePoiskSPDSGraphicsCS.Text = "TXT_VnimaniePoiskSPDSGraphicsCS"
        Me.TXT_VnutriCADNotFormat.Text = "TXT_VnutriCADNotFormat"
        Me.TXT_VremiaPoisk.Text = "TXT_VremiaPoisk"
        Me.TXT_VsegoFormatov.Text = "TXT_VsegoFormatov"
        '
        'FAOknoPrint
        '
        Me.ClientSize = New System.Drawing.Size(1400, 900)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainMenuStrip = Me.MainMenu1
        Me.Text = "FAOknoPrint"
    End Sub
End Class
