Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoPrint))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_CountA4 = New System.Windows.Forms.Button()
        Me.Option_SortirovkaСolumns = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaYX = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaXY = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaFormat = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaList = New System.Windows.Forms.RadioButton()
        Me.Check_UchetImeniSort = New System.Windows.Forms.CheckBox()
        Me.Option_SortirovkaYX2 = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaXY2 = New System.Windows.Forms.RadioButton()
        Me.Combo_Dopusk = New System.Windows.Forms.ComboBox()
        Me.Check_SortirovkaPoVerhu = New System.Windows.Forms.CheckBox()
        Me.Check_SortirovkaPoNizu = New System.Windows.Forms.CheckBox()
        Me.Check_UchetShifrSort = New System.Windows.Forms.CheckBox()
        Me.Option_SortirovkaStranica = New System.Windows.Forms.RadioButton()
        Me.Option_SortirovkaVkladka = New System.Windows.Forms.RadioButton()
        Me.TXT_Dopusk = New System.Windows.Forms.Label()
        Me.Option_DokumentAll = New System.Windows.Forms.RadioButton()
        Me.Check_VModeli = New System.Windows.Forms.CheckBox()
        Me.Check_VListe = New System.Windows.Forms.CheckBox()
        Me.Option_DokumentActiv = New System.Windows.Forms.RadioButton()
        Me.Check_VAktivnoiVkladke = New System.Windows.Forms.CheckBox()
        Me.Option_PoiskVPapke = New System.Windows.Forms.RadioButton()
        Me.Button_MashtabPoShtampu = New System.Windows.Forms.Button()
        Me.Text_ActivMashtab = New System.Windows.Forms.TextBox()
        Me.Check_TolkoSAtributami = New System.Windows.Forms.CheckBox()
        Me.Check_UchetDinamicBloki = New System.Windows.Forms.CheckBox()
        Me.Check_UchetVlojeniiBloki = New System.Windows.Forms.CheckBox()
        Me.Check_TolkoSNameBlock = New System.Windows.Forms.CheckBox()
        Me.Check_MashtabPoBlock = New System.Windows.Forms.CheckBox()
        Me.Check_BlockPoGabaritu = New System.Windows.Forms.CheckBox()
        Me.Check_TolkoZamknutai = New System.Windows.Forms.CheckBox()
        Me.Check_PoiskPoliLinii = New System.Windows.Forms.CheckBox()
        Me.Check_PoiskVIEWPORT = New System.Windows.Forms.CheckBox()
        Me.Check_PoiskOtrezkiVramki = New System.Windows.Forms.CheckBox()
        Me.Check_UchetBloki = New System.Windows.Forms.CheckBox()
        Me.Check_VSloe = New System.Windows.Forms.CheckBox()
        Me.Check_UchetSPDS = New System.Windows.Forms.CheckBox()
        Me.Check_UchetSPDSExtension = New System.Windows.Forms.CheckBox()
        Me.Check_RazreshitRedaktirovatTablicu = New System.Windows.Forms.CheckBox()
        Me.Check_DeystvieStart = New System.Windows.Forms.CheckBox()
        Me.Check_AutoFolderPrint = New System.Windows.Forms.CheckBox()
        Me.Text_PrintCopy = New System.Windows.Forms.TextBox()
        Me.Button_PublishPrinter = New System.Windows.Forms.Button()
        Me.Check_UshotProzrachnost = New System.Windows.Forms.CheckBox()
        Me.Button_PUBLISH = New System.Windows.Forms.Button()
        Me.Check_DobavitVtablicu = New System.Windows.Forms.CheckBox()
        Me.Combo_NamePrinter = New System.Windows.Forms.ComboBox()
        Me.Combo_FormatLista = New System.Windows.Forms.ComboBox()
        Me.Combo_StilPeshati = New System.Windows.Forms.ComboBox()
        Me.Button_VieportON = New System.Windows.Forms.Button()
        Me.Button_VieportOFF = New System.Windows.Forms.Button()
        Me.Button_ExportExcel = New System.Windows.Forms.Button()
        Me.Button_CheckNomer = New System.Windows.Forms.Button()
        Me.Button_NeVidelitRamki = New System.Windows.Forms.Button()
        Me.Button_VidelitRamki = New System.Windows.Forms.Button()
        Me.Button_RenameTab = New System.Windows.Forms.Button()
        Me.Button_Vedomost = New System.Windows.Forms.Button()
        Me.Button_Numeration = New System.Windows.Forms.Button()
        Me.Button_Atribut = New System.Windows.Forms.Button()
        Me.Button_PasteText = New System.Windows.Forms.Button()
        Me.Button_ViborNameBlock = New System.Windows.Forms.Button()
        Me.Button_GetSloiObject = New System.Windows.Forms.Button()
        Me.Button_ViborSpisokSloev = New System.Windows.Forms.Button()
        Me.Button_ObnovinSpisokSloev = New System.Windows.Forms.Button()
        Me.Button_MiniNastrPublishPDF = New System.Windows.Forms.Button()
        Me.Button_NaitiFormatiVnutriPolyline = New System.Windows.Forms.Button()
        Me.Button_UdalitStroku = New System.Windows.Forms.Button()
        Me.Button_MoveDown = New System.Windows.Forms.Button()
        Me.Button_MoveUP = New System.Windows.Forms.Button()
        Me.Button_MoveFullUp = New System.Windows.Forms.Button()
        Me.Button_MoveFullDown = New System.Windows.Forms.Button()
        Me.Button_PokazatRamku = New System.Windows.Forms.Button()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.Mnu_Template = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Option = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Instruments = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Vedomost = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Numeration = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Atribut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_PasteText = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_LineToFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_RenameTab = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_CheckNomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Commands = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_OpenListFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_SaveListFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_SelWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_SelAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_PublishPrinter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_PublishPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_ExportExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_VidelitRamki = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_NeVidelitRamki = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_VieportOFF = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_VieportON = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ComSep7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Lang = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_LangCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.Mnu_Bit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ProfilCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.Mnu_Profil = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ProfilAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ProfilDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Mnu_SaveOknoPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox_Sloi = New System.Windows.Forms.CheckedListBox()
        Me.Panel_Knopki = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_SaveSpisokFile = New System.Windows.Forms.Button()
        Me.Button_OpenSpisokFile = New System.Windows.Forms.Button()
        Me.Menu_DopFunction = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button_SozdatListi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button_ExportListov = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button_ExportFormatov = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button_SobratVfail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.TXT_Galochki = New System.Windows.Forms.Label()
        Me.Panel_Verh = New System.Windows.Forms.Panel()
        Me.Frame_PolniiPoisk = New System.Windows.Forms.GroupBox()
        Me.Option_BistriiPoisk = New System.Windows.Forms.RadioButton()
        Me.Option_PolniiPoisk = New System.Windows.Forms.RadioButton()
        Me.Frame_Sort = New System.Windows.Forms.GroupBox()
        Me.Picture_SortirovkaXY = New System.Windows.Forms.PictureBox()
        Me.Picture_SortirovkaXY2 = New System.Windows.Forms.PictureBox()
        Me.Picture_SortirovkaYX = New System.Windows.Forms.PictureBox()
        Me.Picture_SortirovkaYX2 = New System.Windows.Forms.PictureBox()
        Me.Picture_Dopusk = New System.Windows.Forms.PictureBox()
        Me.Frame_Osnovnoe = New System.Windows.Forms.GroupBox()
        Me.Frame_Poisk = New System.Windows.Forms.GroupBox()
        Me.Frame_Block = New System.Windows.Forms.GroupBox()
        Me.Text_NameBlock = New System.Windows.Forms.TextBox()
        Me.Frame_Poliline = New System.Windows.Forms.GroupBox()
        Me.Check_PoiskProxy = New System.Windows.Forms.CheckBox()
        Me.Frame_TolkoVSloe = New System.Windows.Forms.GroupBox()
        Me.Combo_ImiaSloyRamka = New System.Windows.Forms.ComboBox()
        Me.Frame_VersiaCAD = New System.Windows.Forms.GroupBox()
        Me.Combo_VersiaCAD = New System.Windows.Forms.ComboBox()
        Me.Combo_NomerAutoCAD = New System.Windows.Forms.ComboBox()
        Me.TXT_VersiaCAD = New System.Windows.Forms.Label()
        Me.Frame_PoiskReversObject = New System.Windows.Forms.GroupBox()
        Me.Button_ReversObject = New System.Windows.Forms.Button()
        Me.Check_PoiskReversObject = New System.Windows.Forms.CheckBox()
        Me.Frame_SPDS = New System.Windows.Forms.GroupBox()
        Me.Button_ProvSPDS = New System.Windows.Forms.Button()
        Me.Check_PoiskReversFormat = New System.Windows.Forms.CheckBox()
        Me.Panel_Centr = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TXT_Shabloni = New System.Windows.Forms.Label()
        Me.Combo_Shabloni = New System.Windows.Forms.ComboBox()
        Me.Button_PokazatStolbci = New System.Windows.Forms.Button()
        Me.Panel_Niz = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_NaitiFormati = New System.Windows.Forms.Button()
        Me.Button_Print = New System.Windows.Forms.Button()
        Me.Button_VibratNaitiFormati = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TXT_NaidenoVsego = New System.Windows.Forms.Label()
        Me.TXT_VremiaObrabotki = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Check_Zadanie = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TXT_Text_PrintCopy = New System.Windows.Forms.Label()
        Me.Panel_Tablica = New System.Windows.Forms.Panel()
        Me.NewProgressBar = New Revers.UserNewProgressBar()
        Me.FlowLayoutPanelMSG = New System.Windows.Forms.FlowLayoutPanel()
        Me.TXT_PosleIsmenenieCAD = New System.Windows.Forms.Label()
        Me.TXT_SelectBlock = New System.Windows.Forms.Label()
        Me.TXT_SelectNameBlock = New System.Windows.Forms.Label()
        Me.TXT_ErrorFileNotSave = New System.Windows.Forms.Label()
        Me.TXT_ErrorPDFOnlyAutoCAD2010 = New System.Windows.Forms.Label()
        Me.TXT_ErrorPublishNotNanoCAD = New System.Windows.Forms.Label()
        Me.TXT_ErrorPublishNotBricsCAD = New System.Windows.Forms.Label()
        Me.TXT_OkSaveFile = New System.Windows.Forms.Label()
        Me.TXT_SelectSaveFileOrFon = New System.Windows.Forms.Label()
        Me.TXT_NotShowAfterSave = New System.Windows.Forms.Label()
        Me.TXT_SelectOkSaveFile = New System.Windows.Forms.Label()
        Me.TXT_ViborFileNotNastroiki = New System.Windows.Forms.Label()
        Me.TXT_SpisokFormatovSaved = New System.Windows.Forms.Label()
        Me.TXT_SpisokFormatovOpen = New System.Windows.Forms.Label()
        Me.TXT_ErrorTemplateSelectFormat = New System.Windows.Forms.Label()
        Me.TXT_UkazanPrinter = New System.Windows.Forms.Label()
        Me.TXT_UkazanFormatVivoda = New System.Windows.Forms.Label()
        Me.TXT_VnutriCADNotFormat = New System.Windows.Forms.Label()
        Me.TXT_ObrazecPust = New System.Windows.Forms.Label()
        Me.TXT_VibranoNeskolkoObrabotkaPervii = New System.Windows.Forms.Label()
        Me.TXT_ObjectProcessNotFound = New System.Windows.Forms.Label()
        Me.TXT_FormatiNotFound = New System.Windows.Forms.Label()
        Me.TXT_SozdanoFormatov = New System.Windows.Forms.Label()
        Me.TXT_VidelitSozdanFormati = New System.Windows.Forms.Label()
        Me.TXT_NotPosibleSozdanFormati = New System.Windows.Forms.Label()
        Me.TXT_MashtabPoluchen = New System.Windows.Forms.Label()
        Me.TXT_DeleteRowsTabl = New System.Windows.Forms.Label()
        Me.TXT_PublishComplete = New System.Windows.Forms.Label()
        Me.TXT_PoiskLineOnlyNano10 = New System.Windows.Forms.Label()
        Me.TXT_PoiskOtmenilPolzovatel = New System.Windows.Forms.Label()
        Me.TXT_VremiaPoisk = New System.Windows.Forms.Label()
        Me.TXT_VsegoFormatov = New System.Windows.Forms.Label()
        Me.TXT_PoiskComplete = New System.Windows.Forms.Label()
        Me.TXT_IgnorirovanoDublicati = New System.Windows.Forms.Label()
        Me.TXT_PrintOtmenenoPolzovatel = New System.Windows.Forms.Label()
        Me.TXT_PrintComplete = New System.Windows.Forms.Label()
        Me.TXT_PrintFormatov = New System.Windows.Forms.Label()
        Me.TXT_SozdanieRamokComplete = New System.Windows.Forms.Label()
        Me.TXT_SozdanieRamokFormatov = New System.Windows.Forms.Label()
        Me.TXT_ExportComplete = New System.Windows.Forms.Label()
        Me.TXT_ExportListov = New System.Windows.Forms.Label()
        Me.TXT_ClosePrintDoc = New System.Windows.Forms.Label()
        Me.TXT_SPDSnePoklusen = New System.Windows.Forms.Label()
        Me.TXT_NeUkazanPrinterOrStil = New System.Windows.Forms.Label()
        Me.TXT_NotFormanInOblast = New System.Windows.Forms.Label()
        Me.TXT_NotOtmechenihFormatov = New System.Windows.Forms.Label()
        Me.TXT_VnimaniePoiskBlockov = New System.Windows.Forms.Label()
        Me.TXT_VnimaniePoiskSPDSGraphicsCS = New System.Windows.Forms.Label()
        Me.TXT_VnimanieBistriiPoisk = New System.Windows.Forms.Label()
        Me.TXT_VnimaniePoiskPolylinia = New System.Windows.Forms.Label()
        Me.TXT_PoiskFormatovInBlock = New System.Windows.Forms.Label()
        Me.TXT_PoiskFormatov = New System.Windows.Forms.Label()
        Me.TXT_AddTablicaFormati = New System.Windows.Forms.Label()
        Me.TXT_PoiskVSsilkachFormatov = New System.Windows.Forms.Label()
        Me.TXT_PoiskDublikatov = New System.Windows.Forms.Label()
        Me.TXT_PrintSelectFormatov = New System.Windows.Forms.Label()
        Me.TXT_SozdatListiSelectFormatov = New System.Windows.Forms.Label()
        Me.TXT_SozdatFormatOtelnoFile = New System.Windows.Forms.Label()
        Me.TXT_ExportSelectFormatov = New System.Windows.Forms.Label()
        Me.TXT_Process = New System.Windows.Forms.Label()
        Me.TXT_ProfilSelectNewName = New System.Windows.Forms.Label()
        Me.TXT_ProfilSozdat = New System.Windows.Forms.Label()
        Me.TXT_ProfilSuchestvuet = New System.Windows.Forms.Label()
        Me.TXT_ProfilDelete = New System.Windows.Forms.Label()
        Me.TXT_ProfilNotDelete = New System.Windows.Forms.Label()
        Me.Picture_PokazatRamku = New System.Windows.Forms.PictureBox()
        Me.Combo_PerevorotLista = New System.Windows.Forms.ComboBox()
        Me.TXT_TablPokazat = New System.Windows.Forms.Label()
        Me.Print1Tablica = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menu_CopyPaste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_CopyPasteCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_CopyPastePaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer_AutoFolderPrint = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Menu_ZColumn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_ZCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_ZPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_ZRazdelit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1.SuspendLayout()
        Me.Panel_Knopki.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Menu_DopFunction.SuspendLayout()
        Me.Panel_Verh.SuspendLayout()
        Me.Frame_PolniiPoisk.SuspendLayout()
        Me.Frame_Sort.SuspendLayout()
        CType(Me.Picture_SortirovkaXY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_SortirovkaXY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_SortirovkaYX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_SortirovkaYX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Dopusk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame_Osnovnoe.SuspendLayout()
        Me.Frame_Poisk.SuspendLayout()
        Me.Frame_Block.SuspendLayout()
        Me.Frame_Poliline.SuspendLayout()
        Me.Frame_TolkoVSloe.SuspendLayout()
        Me.Frame_VersiaCAD.SuspendLayout()
        Me.Frame_PoiskReversObject.SuspendLayout()
        Me.Frame_SPDS.SuspendLayout()
        Me.Panel_Centr.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel_Niz.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel_Tablica.SuspendLayout()
        Me.FlowLayoutPanelMSG.SuspendLayout()
        CType(Me.Picture_PokazatRamku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Print1Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_CopyPaste.SuspendLayout()
        Me.Menu_ZColumn.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_CountA4
        '
        Me.Button_CountA4.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CountA4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_CountA4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_CountA4, CType(StringTable.StringHolder.GetString(51, 1879049277, "ῐῦῠῡΌΌῇῚ" & ChrW(&H1FF5) & "΅ῲῩ῟ᾫ"), String))
        Me.Button_CountA4.Name = StringTable.StringHolder.GetString(52, 1879049277, "ῐῦῠῡΌΌῇῚ" & ChrW(&H1FF5) & "΅ῲῩ῟ᾫ")
        Me.ToolTip1.SetToolTip(Me.Button_CountA4, resources.GetString(StringTable.StringHolder.GetString(53, 1879049307, "῏ῳῥ῜῟Ύ·ῳῥῧῡ῝Ί῾ΈΊ΅όΊ΅ΌῬΏῬῦΎΆ῀")))
        Me.Button_CountA4.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaСolumns
        '
        resources.ApplyResources(Me.Option_SortirovkaСolumns, CType(StringTable.StringHolder.GetString(54, 1879049353, "⮱⮏ⱴⱨⱭⱭⱛⱖⱩⱵⱼⱠⱸⱤⱺⱦⱯ⠮ⱿⱽⱧⱾⱺⱦ"), String))
        Me.Option_SortirovkaСolumns.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaСolumns.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaСolumns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaСolumns.Name = StringTable.StringHolder.GetString(55, 1879049353, "⮱⮏ⱴⱨⱭⱭⱛⱖⱩⱵⱼⱠⱸⱤⱺⱦⱯ⠮ⱿⱽⱧⱾⱺⱦ")
        Me.Option_SortirovkaСolumns.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaСolumns, resources.GetString(StringTable.StringHolder.GetString(56, 1879049403, "뻟뻡뻦뻺뻻뻻뻉뻄뻷뻫뻮뻲뻮뻲뻨뻴뻁몀뻍뻏뻑뻈뻈뻔뺆뻽뻅뻄뻀뻹뻇뻟")))
        Me.Option_SortirovkaСolumns.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaYX
        '
        resources.ApplyResources(Me.Option_SortirovkaYX, CType(StringTable.StringHolder.GetString(57, 1879049469, ""), String))
        Me.Option_SortirovkaYX.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaYX.Checked = True
        Me.Option_SortirovkaYX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaYX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaYX.Name = StringTable.StringHolder.GetString(58, 1879049469, "")
        Me.Option_SortirovkaYX.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaYX, resources.GetString(StringTable.StringHolder.GetString(59, 1879049509, "瀄瀆瀓瀖瀃瀚瀜瀀瀙瀂瀃瀊瀐瀑瀃瀌瀆瀶瀞瀳瀀瀄瀋瀂瀚瀂瀔瀑")))
        Me.Option_SortirovkaYX.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaXY
        '
        resources.ApplyResources(Me.Option_SortirovkaXY, CType(StringTable.StringHolder.GetString(60, 1879049565, ""), String))
        Me.Option_SortirovkaXY.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaXY.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaXY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaXY.Name = StringTable.StringHolder.GetString(61, 1879049565, "")
        Me.Option_SortirovkaXY.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaXY, resources.GetString(StringTable.StringHolder.GetString(62, 1879049605, "尶尩尴尪尼尮尨尪小尨尻尯封尿尳尹尶尰尽尵尸")))
        Me.Option_SortirovkaXY.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaFormat
        '
        resources.ApplyResources(Me.Option_SortirovkaFormat, CType(StringTable.StringHolder.GetString(63, 1879049661, "┅┻┸┤┡┡┏│┽┡┠┼┤┸┮┲┻┝┳┯┳┾└"), String))
        Me.Option_SortirovkaFormat.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaFormat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaFormat.Name = StringTable.StringHolder.GetString(64, 1879049661, "┅┻┸┤┡┡┏│┽┡┠┼┤┸┮┲┻┝┳┯┳┾└")
        Me.Option_SortirovkaFormat.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaFormat, resources.GetString(StringTable.StringHolder.GetString(65, 1879049709, "嶦嶮嶪嶤嶭嶯嶣嶥嶺嶱嶼嶢嶯嶯嶣嶶嶠嶨嶰嶧嶼嶰嶯嶭嶩嶪嶦嶣嶼嶧嶼嶷嶨嶣嶮嶪嶤嶮")))
        Me.Option_SortirovkaFormat.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaList
        '
        resources.ApplyResources(Me.Option_SortirovkaList, CType(StringTable.StringHolder.GetString(66, 1879049773, ""), String))
        Me.Option_SortirovkaList.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaList.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaList.Name = StringTable.StringHolder.GetString(67, 1879049773, "")
        Me.Option_SortirovkaList.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaList, resources.GetString(StringTable.StringHolder.GetString(68, 1879049817, "職聯聖聞聙聚聚耶聑聙聉聗聛聝聓职聊聘聖聓聑聟聏聙聙聞能聈聜聁聇")))
        Me.Option_SortirovkaList.UseVisualStyleBackColor = True
        '
        'Check_UchetImeniSort
        '
        resources.ApplyResources(Me.Check_UchetImeniSort, CType(StringTable.StringHolder.GetString(69, 1879049877, "堼壨壤壡壨壛壐壥壯壭壽壃壦壩壣壧壜壿壣壦"), String))
        Me.Check_UchetImeniSort.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UchetImeniSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UchetImeniSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UchetImeniSort.Name = StringTable.StringHolder.GetString(70, 1879049877, "堼壨壤壡壨壛壐壥壯壭壽壃壦壩壣壧壜壿壣壦")
        Me.ToolTip1.SetToolTip(Me.Check_UchetImeniSort, resources.GetString(StringTable.StringHolder.GetString(71, 1879049919, "膼膸膲膸膱膵膼膰膶膱膢膹")))
        Me.Check_UchetImeniSort.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaYX2
        '
        resources.ApplyResources(Me.Option_SortirovkaYX2, CType(StringTable.StringHolder.GetString(72, 1879049977, ""), String))
        Me.Option_SortirovkaYX2.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaYX2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaYX2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaYX2.Name = StringTable.StringHolder.GetString(73, 1879049977, "")
        Me.Option_SortirovkaYX2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaYX2, resources.GetString(StringTable.StringHolder.GetString(74, 1879050019, "階偸偺偱偬偻偧偠偝偬偬偤偨偛偩偨傿偾偮偩偧")))
        Me.Option_SortirovkaYX2.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaXY2
        '
        resources.ApplyResources(Me.Option_SortirovkaXY2, CType(StringTable.StringHolder.GetString(75, 1879050077, ""), String))
        Me.Option_SortirovkaXY2.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaXY2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaXY2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaXY2.Name = StringTable.StringHolder.GetString(76, 1879050077, "")
        Me.Option_SortirovkaXY2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaXY2, resources.GetString(StringTable.StringHolder.GetString(77, 1879050119, "哸哱哲哹哶哶哟哧哰哶哥哵哪員哻哭哾唁唇唀唊")))
        Me.Option_SortirovkaXY2.UseVisualStyleBackColor = True
        '
        'Combo_Dopusk
        '
        Me.Combo_Dopusk.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_Dopusk.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_Dopusk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Dopusk.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_Dopusk.Items.AddRange(New Object() {resources.GetString(StringTable.StringHolder.GetString(78, 1879050177, "")), resources.GetString(StringTable.StringHolder.GetString(79, 1879050215, "⾜⾏⾌⾀⾌⾻⾡⾉⾗⾝⾚⾁⿅⾥⾙⾋⾂⾃⿀")), resources.GetString(StringTable.StringHolder.GetString(80, 1879050255, ""))})
        resources.ApplyResources(Me.Combo_Dopusk, CType(StringTable.StringHolder.GetString(81, 1879050295, "ﱁﱬﱩﱧﱩﱘﱌﱦﱺﱾﱿﱦ"), String))
        Me.Combo_Dopusk.Name = StringTable.StringHolder.GetString(82, 1879050295, "ﱁﱬﱩﱧﱩﱘﱌﱦﱺﱾﱿﱦ")
        Me.ToolTip1.SetToolTip(Me.Combo_Dopusk, resources.GetString(StringTable.StringHolder.GetString(83, 1879050321, "薶薙薚薚薖薥薿薓薍薋薌虫蘯虖虬虫虩虒虮虸")))
        '
        'Check_SortirovkaPoVerhu
        '
        Me.Check_SortirovkaPoVerhu.BackColor = System.Drawing.SystemColors.Control
        Me.Check_SortirovkaPoVerhu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_SortirovkaPoVerhu.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Check_SortirovkaPoVerhu, CType(StringTable.StringHolder.GetString(84, 1879050363, ""), String))
        Me.Check_SortirovkaPoVerhu.Name = StringTable.StringHolder.GetString(85, 1879050363, "")
        Me.ToolTip1.SetToolTip(Me.Check_SortirovkaPoVerhu, resources.GetString(StringTable.StringHolder.GetString(86, 1879050411, "아쟈쟀쟊쟉쟁쟜쟏쟇쟄쟄쟂쟎쟆쟅쟛Z쟞쟐")))
        Me.Check_SortirovkaPoVerhu.UseVisualStyleBackColor = True
        '
        'Check_SortirovkaPoNizu
        '
        Me.Check_SortirovkaPoNizu.BackColor = System.Drawing.SystemColors.Control
        Me.Check_SortirovkaPoNizu.Checked = True
        Me.Check_SortirovkaPoNizu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_SortirovkaPoNizu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_SortirovkaPoNizu.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Check_SortirovkaPoNizu, CType(StringTable.StringHolder.GetString(87, 1879050475, "✒✺✶✷✾✉✄✷✫✮✲✮✲✨✴✁✱✍✭✍✟✓"), String))
        Me.Check_SortirovkaPoNizu.Name = StringTable.StringHolder.GetString(88, 1879050475, "✒✺✶✷✾✉✄✷✫✮✲✮✲✨✴✁✱✍✭✍✟✓")
        Me.ToolTip1.SetToolTip(Me.Check_SortirovkaPoNizu, resources.GetString(StringTable.StringHolder.GetString(89, 1879050521, "ྈྤྨྭྤྏྂ" & ChrW(&HFBD) & "ྡྠྼྤྸྮྲྻྋླྒྷྷྥྕ࿏ྶྌྋྉྲྎ" & ChrW(&HF98))))
        Me.Check_SortirovkaPoNizu.UseVisualStyleBackColor = True
        '
        'Check_UchetShifrSort
        '
        resources.ApplyResources(Me.Check_UchetShifrSort, CType(StringTable.StringHolder.GetString(90, 1879050583, ""), String))
        Me.Check_UchetShifrSort.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UchetShifrSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UchetShifrSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UchetShifrSort.Name = StringTable.StringHolder.GetString(91, 1879050583, "")
        Me.ToolTip1.SetToolTip(Me.Check_UchetShifrSort, resources.GetString(StringTable.StringHolder.GetString(92, 1879050625, "՝շՅՂՉռձՆՎՂ՜պՂՂՊ՟սՀՂՅԜէ՛՚՚գՑՉ")))
        Me.Check_UchetShifrSort.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaStranica
        '
        resources.ApplyResources(Me.Option_SortirovkaStranica, CType(StringTable.StringHolder.GetString(93, 1879050683, "ؐؐؕ؋،؊غص؈ؚ؝" & ChrW(&H603) & "ؙ" & ChrW(&H603) & "؛" & ChrW(&H605) & "؎أ" & ChrW(&H605) & ChrW(&H600) & "ؚؒ" & ChrW(&H61C) & "ؕؖ"), String))
        Me.Option_SortirovkaStranica.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaStranica.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaStranica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaStranica.Name = StringTable.StringHolder.GetString(94, 1879050683, "ؐؐؕ؋،؊غص؈ؚ؝" & ChrW(&H603) & "ؙ" & ChrW(&H603) & "؛" & ChrW(&H605) & "؎أ" & ChrW(&H605) & ChrW(&H600) & "ؚؒ" & ChrW(&H61C) & "ؕؖ")
        Me.Option_SortirovkaStranica.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaStranica, resources.GetString(StringTable.StringHolder.GetString(95, 1879050735, "⒰╰╵╫╬╪╚╕╨╺╽╣╹╣╻╥╮╃╥╠╲╺╼╵╶┶╍╵╴╰╉╷╯")))
        Me.Option_SortirovkaStranica.UseVisualStyleBackColor = True
        '
        'Option_SortirovkaVkladka
        '
        resources.ApplyResources(Me.Option_SortirovkaVkladka, CType(StringTable.StringHolder.GetString(96, 1879050803, ""), String))
        Me.Option_SortirovkaVkladka.BackColor = System.Drawing.SystemColors.Control
        Me.Option_SortirovkaVkladka.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_SortirovkaVkladka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_SortirovkaVkladka.Name = StringTable.StringHolder.GetString(97, 1879050803, "")
        Me.Option_SortirovkaVkladka.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_SortirovkaVkladka, resources.GetString(StringTable.StringHolder.GetString(98, 1879050853, "锥锛锘锄锁锁锯锢锝锁销锜锄锘锎锒锛锭锗锑锟锛闫闠閬闗闫闪闪闓闡闹")))
        Me.Option_SortirovkaVkladka.UseVisualStyleBackColor = True
        '
        'TXT_Dopusk
        '
        Me.TXT_Dopusk.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Dopusk.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Dopusk.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TXT_Dopusk, CType(StringTable.StringHolder.GetString(99, 1879050919, ""), String))
        Me.TXT_Dopusk.Name = StringTable.StringHolder.GetString(100, 1879050919, "")
        Me.ToolTip1.SetToolTip(Me.TXT_Dopusk, resources.GetString(StringTable.StringHolder.GetString(101, 1879050941, "ᏽᏲ" & ChrW(&H13FF) & "ᏳᏩᏁᏟᏅᏂᏙ" & ChrW(&H139D) & "ᏠᏚᏙᏛᏬᏐᏊ")))
        '
        'Option_DokumentAll
        '
        resources.ApplyResources(Me.Option_DokumentAll, CType(StringTable.StringHolder.GetString(102, 1879050979, ""), String))
        Me.Option_DokumentAll.BackColor = System.Drawing.SystemColors.Control
        Me.Option_DokumentAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_DokumentAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_DokumentAll.Name = StringTable.StringHolder.GetString(103, 1879050979, "")
        Me.Option_DokumentAll.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_DokumentAll, resources.GetString(StringTable.StringHolder.GetString(104, 1879051017, "ὣὝ" & ChrW(&H1F5A) & ChrW(&H1F46) & "ὟὟὭίὛ" & ChrW(&H1F5E) & "ὃ" & ChrW(&H1F5A) & "Ὕὗ" & ChrW(&H1F4E) & "ὺὐὑἐὫἯἮἮ" & ChrW(&H1F17) & "Ἥἵ")))
        Me.Option_DokumentAll.UseVisualStyleBackColor = True
        '
        'Check_VModeli
        '
        resources.ApplyResources(Me.Check_VModeli, CType(StringTable.StringHolder.GetString(105, 1879051071, ""), String))
        Me.Check_VModeli.BackColor = System.Drawing.SystemColors.Control
        Me.Check_VModeli.Checked = True
        Me.Check_VModeli.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_VModeli.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_VModeli.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_VModeli.Name = StringTable.StringHolder.GetString(106, 1879051071, "")
        Me.ToolTip1.SetToolTip(Me.Check_VModeli, resources.GetString(StringTable.StringHolder.GetString(107, 1879051099, "綴綐綜継綐綣綫綳綐繤繤繮繪縪繑繩繨繤繝繣繻")))
        Me.Check_VModeli.UseVisualStyleBackColor = True
        '
        'Check_VListe
        '
        resources.ApplyResources(Me.Check_VListe, CType(StringTable.StringHolder.GetString(108, 1879051143, ""), String))
        Me.Check_VListe.BackColor = System.Drawing.SystemColors.Control
        Me.Check_VListe.Checked = True
        Me.Check_VListe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_VListe.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_VListe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_VListe.Name = StringTable.StringHolder.GetString(109, 1879051143, "")
        Me.ToolTip1.SetToolTip(Me.Check_VListe, resources.GetString(StringTable.StringHolder.GetString(110, 1879051169, "⫊⫢⫮⫯⫦⫑⫙⫝̸⫸⫡⫧⫱⪻⫂⫸⫷⫵⫎⫲⫬")))
        Me.Check_VListe.UseVisualStyleBackColor = True
        '
        'Option_DokumentActiv
        '
        resources.ApplyResources(Me.Option_DokumentActiv, CType(StringTable.StringHolder.GetString(111, 1879051211, ""), String))
        Me.Option_DokumentActiv.BackColor = System.Drawing.SystemColors.Control
        Me.Option_DokumentActiv.Checked = True
        Me.Option_DokumentActiv.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_DokumentActiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_DokumentActiv.Name = StringTable.StringHolder.GetString(112, 1879051211, "")
        Me.Option_DokumentActiv.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_DokumentActiv, resources.GetString(StringTable.StringHolder.GetString(113, 1879051253, "촱촵촩촪촣촜촔촞촺촰촷촥촪촪촰촳촯촡촳촨촜")))
        Me.Option_DokumentActiv.UseVisualStyleBackColor = True
        '
        'Check_VAktivnoiVkladke
        '
        resources.ApplyResources(Me.Check_VAktivnoiVkladke, CType(StringTable.StringHolder.GetString(114, 1879051311, ""), String))
        Me.Check_VAktivnoiVkladke.BackColor = System.Drawing.SystemColors.Control
        Me.Check_VAktivnoiVkladke.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_VAktivnoiVkladke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_VAktivnoiVkladke.Name = StringTable.StringHolder.GetString(115, 1879051311, "")
        Me.ToolTip1.SetToolTip(Me.Check_VAktivnoiVkladke, resources.GetString(StringTable.StringHolder.GetString(116, 1879051357, "먮먿먶멀먳먹먽먷먵먲먳먹먵먶메먺먴먾먻먧먠")))
        Me.Check_VAktivnoiVkladke.UseVisualStyleBackColor = True
        '
        'Option_PoiskVPapke
        '
        resources.ApplyResources(Me.Option_PoiskVPapke, CType(StringTable.StringHolder.GetString(117, 1879051419, ""), String))
        Me.Option_PoiskVPapke.BackColor = System.Drawing.SystemColors.Control
        Me.Option_PoiskVPapke.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_PoiskVPapke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_PoiskVPapke.Name = StringTable.StringHolder.GetString(118, 1879051419, "")
        Me.Option_PoiskVPapke.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option_PoiskVPapke, resources.GetString(StringTable.StringHolder.GetString(119, 1879051457, "၁ၛၗၓၞၗၙၗၔၖၕၖၒၑၑၙၭၒၖၔၑၖၟၕၙၖၕ")))
        Me.Option_PoiskVPapke.UseVisualStyleBackColor = True
        '
        'Button_MashtabPoShtampu
        '
        Me.Button_MashtabPoShtampu.BackColor = System.Drawing.SystemColors.Control
        Me.Button_MashtabPoShtampu.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_MashtabPoShtampu.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_MashtabPoShtampu, CType(StringTable.StringHolder.GetString(120, 1879051511, "ᗌᗺᗤᗥᗽᗽᗋᗘᗷᗤᗰᗭᗻᗹᗌᗲᗍᗷᗔᗀᗏᗓᗑ"), String))
        Me.Button_MashtabPoShtampu.Name = StringTable.StringHolder.GetString(121, 1879051511, "ᗌᗺᗤᗥᗽᗽᗋᗘᗷᗤᗰᗭᗻᗹᗌᗲᗍᗷᗔᗀᗏᗓᗑ")
        Me.ToolTip1.SetToolTip(Me.Button_MashtabPoShtampu, resources.GetString(StringTable.StringHolder.GetString(122, 1879051559, "ンデデダペヘヨヵヘドビトボボワクをオシゥエザゲユゝゥイ゠゙ェタ")))
        Me.Button_MashtabPoShtampu.UseVisualStyleBackColor = True
        '
        'Text_ActivMashtab
        '
        Me.Text_ActivMashtab.AcceptsReturn = True
        Me.Text_ActivMashtab.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ActivMashtab.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ActivMashtab.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ActivMashtab, CType(StringTable.StringHolder.GetString(123, 1879051623, ""), String))
        Me.Text_ActivMashtab.Name = StringTable.StringHolder.GetString(124, 1879051623, "")
        Me.ToolTip1.SetToolTip(Me.Text_ActivMashtab, resources.GetString(StringTable.StringHolder.GetString(125, 1879051659, "ㇶㇻㇸㇽㇴㇴㇳㇳㇽࡇㇱㇹㇻࡁㇸࡈㇲㇴ࠭ㇴㇹ㇙ㇱࡇㇹㇳ")))
        '
        'Check_TolkoSAtributami
        '
        resources.ApplyResources(Me.Check_TolkoSAtributami, CType(StringTable.StringHolder.GetString(126, 1879051711, ""), String))
        Me.Check_TolkoSAtributami.BackColor = System.Drawing.SystemColors.Control
        Me.Check_TolkoSAtributami.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_TolkoSAtributami.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_TolkoSAtributami.Name = StringTable.StringHolder.GetString(127, 1879051711, "")
        Me.ToolTip1.SetToolTip(Me.Check_TolkoSAtributami, resources.GetString(StringTable.StringHolder.GetString(128, 1879051757, "㖭㖩㖱㖦㖭㖥㖮㖲㖧㖩㖱㖩㖷㖹㖥㖼㖩㖫㖧㖥㖨㖦㖺")))
        Me.Check_TolkoSAtributami.UseVisualStyleBackColor = True
        '
        'Check_UchetDinamicBloki
        '
        resources.ApplyResources(Me.Check_UchetDinamicBloki, CType(StringTable.StringHolder.GetString(129, 1879051819, "ﹴ﹐﹜﹙﹐﹣﹨﹝﹗︥︵" & ChrW(&HFE06) & "︪︪︫︫︤︮" & ChrW(&HFE0B) & "︧︦︤︤"), String))
        Me.Check_UchetDinamicBloki.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UchetDinamicBloki.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UchetDinamicBloki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UchetDinamicBloki.Name = StringTable.StringHolder.GetString(130, 1879051819, "ﹴ﹐﹜﹙﹐﹣﹨﹝﹗︥︵" & ChrW(&HFE06) & "︪︪︫︫︤︮" & ChrW(&HFE0B) & "︧︦︤︤")
        Me.ToolTip1.SetToolTip(Me.Check_UchetDinamicBloki, resources.GetString(StringTable.StringHolder.GetString(131, 1879051867, "딬딘디딑딘딫딠딕딟딝딍딾딒딒딜딓딖뗣뗃뗮뗬뗯뗬떨뗓뗧뗦뗦뗟뗥뗽")))
        Me.Check_UchetDinamicBloki.UseVisualStyleBackColor = True
        '
        'Check_UchetVlojeniiBloki
        '
        resources.ApplyResources(Me.Check_UchetVlojeniiBloki, CType(StringTable.StringHolder.GetString(132, 1879051931, "⏌⏸⏴⏱⏸⏋⏀⏵⏿⏽⏭⏌⏷⏳⏷⏻⏱⏉⏈⏠⏏⏋⏎⏏"), String))
        Me.Check_UchetVlojeniiBloki.BackColor = System.Drawing.SystemColors.Control
        Me.Check_UchetVlojeniiBloki.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_UchetVlojeniiBloki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_UchetVlojeniiBloki.Name = StringTable.StringHolder.GetString(133, 1879051931, "⏌⏸⏴⏱⏸⏋⏀⏵⏿⏽⏭⏌⏷⏳⏷⏻⏱⏉⏈⏠⏏⏋⏎⏏")
        Me.ToolTip1.SetToolTip(Me.Check_UchetVlojeniiBloki, resources.GetString(StringTable.StringHolder.GetString(134, 1879051981, "꜍ꜧꜵꜲꜹ꜌꜁ꜶꜾꜲꜬ꜏ꜶꜴꜶꜸꜰꜶ꜉ꜣ꜎꜌꜏꜌Ꝉꜳ꜇꜆꜆ꜿ꜅ꜝ")))
        Me.Check_UchetVlojeniiBloki.UseVisualStyleBackColor = True
        '
        'Check_TolkoSNameBlock
        '
        resources.ApplyResources(Me.Check_TolkoSNameBlock, CType(StringTable.StringHolder.GetString(135, 1879052047, ""), String))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
