Partial Class FOknoVedomost
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Tablica = New DataGridView()
        Me.FlowLayoutPanel = New FlowLayoutPanel()
        Me.Button_MoveFullUp = New Button()
        Me.Button_MoveUP = New Button()
        Me.Button_MoveDown = New Button()
        Me.Button_MoveFullDown = New Button()
        Me.Button_DeleteStroka = New Button()
        Me.TableLayoutPanel5 = New TableLayoutPanel()
        Me.TXT_MashtabVstavka = New Label()
        Me.Text_Mashtab = New TextBox()
        Me.Button_Vstavit = New Button()
        Me.Button_ExportExcel = New Button()
        Me.Button_Default = New Button()
        Me.Button_Save = New Button()
        Me.Panel2 = New Panel()
        Me.TableLayoutPanel6 = New TableLayoutPanel()
        Me.TableLayoutPanel8 = New TableLayoutPanel()
        Me.Check_UchetVseh = New CheckBox()
        Me.Check_UchetBezNomer = New CheckBox()
        Me.Check_UchetBezNaimenovania = New CheckBox()
        Me.Check_UchetPosleduusihListov = New CheckBox()
        Me.Check_UchetShifr = New CheckBox()
        Me.Check_TitulAsForm3 = New CheckBox()
        Me.Check_PerenosStrok = New CheckBox()
        Me.Text_AutoPerenos = New TextBox()
        Me.Check_RazdelitStroku = New CheckBox()
        Me.Slider_RazdelitStroku = New TrackBar()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Text_Shapka = New TextBox()
        Me.TXT_ShirinaStolbecList = New Label()
        Me.Check_ViravnivanieCol = New CheckBox()
        Me.Text_StolbecList = New TextBox()
        Me.Text_ShirinaStolbecList = New TextBox()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.Frame_ViravList = New Panel()
        Me.Option_ViravListLevo = New RadioButton()
        Me.Option_ViravListCentr = New RadioButton()
        Me.Option_ViravListPrav = New RadioButton()
        Me.Text_StolbecName = New TextBox()
        Me.Text_ShirinaStolbecName = New TextBox()
        Me.Frame_ViravName = New Panel()
        Me.Option_ViravNameLevo = New RadioButton()
        Me.Option_ViravNameCentr = New RadioButton()
        Me.Option_ViravNamePrav = New RadioButton()
        Me.Text_StolbecPrim = New TextBox()
        Me.Text_ShirinaStolbecPrim = New TextBox()
        Me.Frame_ViravPrim = New Panel()
        Me.Option_ViravPrimLevo = New RadioButton()
        Me.Option_ViravPrimCentr = New RadioButton()
        Me.Option_ViravPrimPrav = New RadioButton()
        Me.TXT_StolbecShifr = New Label()
        Me.Check_AddShifr = New CheckBox()
        Me.Frame_Visota = New GroupBox()
        Me.TableLayoutPanel9 = New TableLayoutPanel()
        Me.TXT_VisotaText = New Label()
        Me.TXT_VisotaStrok = New Label()
        Me.TXT_VisotaNazvanie = New Label()
        Me.Text_VisotaTextNazvanie = New TextBox()
        Me.Text_VisotaStrokNazvanie = New TextBox()
        Me.TXT_VisotaZagolovok = New Label()
        Me.Text_VisotaTextZagolovok = New TextBox()
        Me.Text_VisotaStrokZagolovok = New TextBox()
        Me.TXT_VisotaStroki = New Label()
        Me.Text_VisotaTextStroki = New TextBox()
        Me.Text_VisotaStrokStroki = New TextBox()
        Me.Frame_Razriv = New GroupBox()
        Me.Check_Razriv = New CheckBox()
        Me.Check_RazrivPovtorVerh = New CheckBox()
        Me.TXT_RazrivInterval = New Label()
        Me.Text_RazrivInterval = New TextBox()
        Me.TXT_RazrivVisota = New Label()
        Me.Text_RazrivVisota = New TextBox()
        Me.Frame_RazrivNapravlenie = New Panel()
        Me.TXT_RazrivNapravlenie = New Label()
        Me.Option_RazrivVlevo = New RadioButton()
        Me.Option_RazrivCentr = New RadioButton()
        Me.Option_RazrivVpravo = New RadioButton()
        Me.TableLayoutPanel7 = New TableLayoutPanel()
        Me.Frame_OtstupText = New GroupBox()
        Me.Check_OtstupGorizont = New CheckBox()
        Me.Text_OtstupGorizont = New TextBox()
        Me.Check_OtstupVertical = New CheckBox()
        Me.Text_OtstupVertical = New TextBox()
        Me.Frame_Granici = New GroupBox()
        Me.Check_Granici = New CheckBox()
        Me.TXT_Vneshnie = New Label()
        Me.Combo_GraniciVneshnie = New ComboBox()
        Me.TXT_Vnutrenie = New Label()
        Me.Combo_GraniciVnutr = New ComboBox()
        Me.Frame_NastroikaText = New GroupBox()
        Me.TableLayoutPanel10 = New TableLayoutPanel()
        Me.Check_UgolNaklon = New CheckBox()
        Me.Text_UgolNaklon = New TextBox()
        Me.Check_StepenSzatia = New CheckBox()
        Me.Text_StepenSzatia = New TextBox()
        Me.Check_TextKursiv = New CheckBox()
        Me.TableLayoutPanel20 = New TableLayoutPanel()
        Me.Check_TextStyle = New CheckBox()
        Me.Text_TextStyle = New TextBox()
        Me.Check_TextFont = New CheckBox()
        Me.Text_TextFont = New TextBox()
        Me.Frame_DobavitText = New GroupBox()
        Me.Panel3 = New Panel()
        Me.Check_VstavitText = New CheckBox()
        Me.Check_DobavitNomerLista = New CheckBox()
        Me.Check_DobavitTolkoEstSledusii = New CheckBox()
        Me.Check_OchistitAtribut = New CheckBox()
        Me.TXT_VstavitStroka = New Label()
        Me.Text_VstavitStroka = New TextBox()
        Me.TXT_TextImiaAtribut = New Label()
        Me.Text_ImiaAtribut = New TextBox()
        Me.Panel1 = New Panel()
        Me.TXT_VedomostComplete = New Label()
        Me.TXT_GetInsertPoint = New Label()
        Me.TXT_ExportComplite = New Label()
        Me.TXT_Obrabotka = New Label()
        Me.TempTablica = New DataGridView()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.Slider_RazdelitStroku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Frame_ViravList.SuspendLayout()
        Me.Frame_ViravName.SuspendLayout()
        Me.Frame_ViravPrim.SuspendLayout()
        Me.Frame_Visota.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Frame_Razriv.SuspendLayout()
        Me.Frame_RazrivNapravlenie.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Frame_OtstupText.SuspendLayout()
        Me.Frame_Granici.SuspendLayout()
        Me.Frame_NastroikaText.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Frame_DobavitText.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TempTablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Location = New Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.Size = New Size(1587, 976)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Tablica, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 1)
        Me.TableLayoutPanel2.Location = New Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.Size = New Size(647, 634)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Tablica
        '
        Me.Tablica.Location = New Point(3, 3)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New Size(480, 560)
        Me.Tablica.TabIndex = 0
        '
        'FlowLayoutPanel
        '
        Me.FlowLayoutPanel.FlowDirection = FlowDirection.TopDown
        Me.FlowLayoutPanel.Controls.Add(Me.Button_MoveFullUp)
        Me.FlowLayoutPanel.Controls.Add(Me.Button_MoveUP)
        Me.FlowLayoutPanel.Controls.Add(Me.Button_MoveDown)
        Me.FlowLayoutPanel.Controls.Add(Me.Button_MoveFullDown)
        Me.FlowLayoutPanel.Controls.Add(Me.Button_DeleteStroka)
        Me.FlowLayoutPanel.Location = New Point(489, 3)
        Me.FlowLayoutPanel.Name = "FlowLayoutPanel"
        Me.FlowLayoutPanel.Size = New Size(155, 155)
        Me.FlowLayoutPanel.TabIndex = 1
        '
        'Button_MoveFullUp
        '
        Me.Button_MoveFullUp.Location = New Point(3, 3)
        Me.Button_MoveFullUp.Name = "Button_MoveFullUp"
        Me.Button_MoveFullUp.Size = New Size(135, 25)
        Me.Button_MoveFullUp.TabIndex = 0
        Me.Button_MoveFullUp.Text = "Button_MoveFullUp"
        '
        'Button_MoveUP
        '
        Me.Button_MoveUP.Location = New Point(3, 34)
        Me.Button_MoveUP.Name = "Button_MoveUP"
        Me.Button_MoveUP.Size = New Size(107, 25)
        Me.Button_MoveUP.TabIndex = 1
        Me.Button_MoveUP.Text = "Button_MoveUP"
        '
        'Button_MoveDown
        '
        Me.Button_MoveDown.Location = New Point(3, 65)
        Me.Button_MoveDown.Name = "Button_MoveDown"
        Me.Button_MoveDown.Size = New Size(121, 25)
        Me.Button_MoveDown.TabIndex = 2
        Me.Button_MoveDown.Text = "Button_MoveDown"
        '
        'Button_MoveFullDown
        '
        Me.Button_MoveFullDown.Location = New Point(3, 96)
        Me.Button_MoveFullDown.Name = "Button_MoveFullDown"
        Me.Button_MoveFullDown.Size = New Size(149, 25)
        Me.Button_MoveFullDown.TabIndex = 3
        Me.Button_MoveFullDown.Text = "Button_MoveFullDown"
        '
        'Button_DeleteStroka
        '
        Me.Button_DeleteStroka.Location = New Point(3, 127)
        Me.Button_DeleteStroka.Name = "Button_DeleteStroka"
        Me.Button_DeleteStroka.Size = New Size(149, 25)
        Me.Button_DeleteStroka.TabIndex = 4
        Me.Button_DeleteStroka.Text = "Button_DeleteStroka"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.TXT_MashtabVstavka, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Text_Mashtab, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_Vstavit, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_ExportExcel, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_Default, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Button_Save, 2, 1)
        Me.TableLayoutPanel5.Location = New Point(3, 569)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel5.Size = New Size(388, 62)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'TXT_MashtabVstavka
        '
        Me.TXT_MashtabVstavka.Location = New Point(3, 3)
        Me.TXT_MashtabVstavka.Name = "TXT_MashtabVstavka"
        Me.TXT_MashtabVstavka.Size = New Size(116, 20)
        Me.TXT_MashtabVstavka.TabIndex = 0
        Me.TXT_MashtabVstavka.Text = "TXT_MashtabVstavka"
        '
        'Text_Mashtab
        '
        Me.Text_Mashtab.Location = New Point(151, 3)
        Me.Text_Mashtab.Name = "Text_Mashtab"
        Me.Text_Mashtab.Size = New Size(100, 20)
        Me.Text_Mashtab.TabIndex = 1
        '
        'Button_Vstavit
        '
        Me.Button_Vstavit.Location = New Point(271, 3)
        Me.Button_Vstavit.Name = "Button_Vstavit"
        Me.Button_Vstavit.Size = New Size(114, 25)
        Me.Button_Vstavit.TabIndex = 2
        Me.Button_Vstavit.Text = "Button_Vstavit"
        '
        'Button_ExportExcel
        '
        Me.Button_ExportExcel.Location = New Point(3, 34)
        Me.Button_ExportExcel.Name = "Button_ExportExcel"
        Me.Button_ExportExcel.Size = New Size(142, 25)
        Me.Button_ExportExcel.TabIndex = 3
        Me.Button_ExportExcel.Text = "Button_ExportExcel"
        '
        'Button_Default
        '
        Me.Button_Default.Location = New Point(151, 34)
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.Size = New Size(114, 25)
        Me.Button_Default.TabIndex = 4
        Me.Button_Default.Text = "Button_Default"
        '
        'Button_Save
        '
        Me.Button_Save.Location = New Point(271, 34)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New Size(93, 25)
        Me.Button_Save.TabIndex = 5
        Me.Button_Save.Text = "Button_Save"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel2.Location = New Point(656, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(928, 970)
        Me.Panel2.TabIndex = 1
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Frame_Visota, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Frame_Razriv, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Frame_NastroikaText, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Frame_DobavitText, 1, 3)
        Me.TableLayoutPanel6.Location = New Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel6.Size = New Size(919, 958)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.AutoSize = True
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel8.Controls.Add(Me.Check_UchetVseh, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_UchetBezNomer, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_UchetBezNaimenovania, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_UchetPosleduusihListov, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_UchetShifr, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_TitulAsForm3, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_PerenosStrok, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Text_AutoPerenos, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Check_RazdelitStroku, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Slider_RazdelitStroku, 1, 4)
        Me.TableLayoutPanel8.Location = New Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 5
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel8.Size = New Size(384, 171)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'Check_UchetVseh
        '
        Me.Check_UchetVseh.Location = New Point(3, 3)
        Me.Check_UchetVseh.Name = "Check_UchetVseh"
        Me.Check_UchetVseh.Size = New Size(114, 24)
        Me.Check_UchetVseh.TabIndex = 0
        Me.Check_UchetVseh.Text = "Check_UchetVseh"
        '
        'Check_UchetBezNomer
        '
        Me.Check_UchetBezNomer.Location = New Point(189, 3)
        Me.Check_UchetBezNomer.Name = "Check_UchetBezNomer"
        Me.Check_UchetBezNomer.Size = New Size(138, 24)
        Me.Check_UchetBezNomer.TabIndex = 1
        Me.Check_UchetBezNomer.Text = "Check_UchetBezNomer"
        '
        'Check_UchetBezNaimenovania
        '
        Me.Check_UchetBezNaimenovania.Location = New Point(3, 33)
        Me.Check_UchetBezNaimenovania.Name = "Check_UchetBezNaimenovania"
        Me.Check_UchetBezNaimenovania.Size = New Size(180, 24)
        Me.Check_UchetBezNaimenovania.TabIndex = 2
        Me.Check_UchetBezNaimenovania.Text = "Check_UchetBezNaimenovania"
        '
        'Check_UchetPosleduusihListov
        '
        Me.Check_UchetPosleduusihListov.Location = New Point(189, 33)
        Me.Check_UchetPosleduusihListov.Name = "Check_UchetPosleduusihListov"
        Me.Check_UchetPosleduusihListov.Size = New Size(192, 24)
        Me.Check_UchetPosleduusihListov.TabIndex = 3
        Me.Check_UchetPosleduusihListov.Text = "Check_UchetPosleduusihListov"
        '
        'Check_UchetShifr
        '
        Me.Check_UchetShifr.Location = New Point(3, 63)
        Me.Check_UchetShifr.Name = "Check_UchetShifr"
        Me.Check_UchetShifr.Size = New Size(120, 24)
        Me.Check_UchetShifr.TabIndex = 4
        Me.Check_UchetShifr.Text = "Check_UchetShifr"
        '
        'Check_TitulAsForm3
        '
        Me.Check_TitulAsForm3.Location = New Point(189, 63)
        Me.Check_TitulAsForm3.Name = "Check_TitulAsForm3"
        Me.Check_TitulAsForm3.Size = New Size(132, 24)
        Me.Check_TitulAsForm3.TabIndex = 5
        Me.Check_TitulAsForm3.Text = "Check_TitulAsForm3"
        '
        'Check_PerenosStrok
        '
        Me.Check_PerenosStrok.Location = New Point(3, 93)
        Me.Check_PerenosStrok.Name = "Check_PerenosStrok"
        Me.Check_PerenosStrok.Size = New Size(132, 24)
        Me.Check_PerenosStrok.TabIndex = 6
        Me.Check_PerenosStrok.Text = "Check_PerenosStrok"
        '
        'Text_AutoPerenos
        '
        Me.Text_AutoPerenos.Location = New Point(189, 93)
        Me.Text_AutoPerenos.Name = "Text_AutoPerenos"
        Me.Text_AutoPerenos.Size = New Size(100, 20)
        Me.Text_AutoPerenos.TabIndex = 7
        '
        'Check_RazdelitStroku
        '
        Me.Check_RazdelitStroku.Location = New Point(3, 123)
        Me.Check_RazdelitStroku.Name = "Check_RazdelitStroku"
        Me.Check_RazdelitStroku.Size = New Size(144, 24)
        Me.Check_RazdelitStroku.TabIndex = 8
        Me.Check_RazdelitStroku.Text = "Check_RazdelitStroku"
        '
        'Slider_RazdelitStroku
        '
        Me.Slider_RazdelitStroku.Location = New Point(189, 123)
        Me.Slider_RazdelitStroku.Name = "Slider_RazdelitStroku"
        Me.Slider_RazdelitStroku.Size = New Size(104, 45)
        Me.Slider_RazdelitStroku.TabIndex = 9
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Text_Shapka, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_ShirinaStolbecList, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_ViravnivanieCol, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_StolbecList, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ShirinaStolbecList, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_StolbecName, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ShirinaStolbecName, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Frame_ViravName, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_StolbecPrim, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Text_ShirinaStolbecPrim, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Frame_ViravPrim, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TXT_StolbecShifr, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Check_AddShifr, 1, 4)
        Me.TableLayoutPanel3.Location = New Point(3, 241)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.Size = New Size(523, 372)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Text_Shapka
        '
        Me.Text_Shapka.Location = New Point(3, 3)
        Me.Text_Shapka.Name = "Text_Shapka"
        Me.Text_Shapka.Size = New Size(200, 20)
        Me.Text_Shapka.TabIndex = 0
        '
        'TXT_ShirinaStolbecList
        '
        Me.TXT_ShirinaStolbecList.Location = New Point(209, 3)
        Me.TXT_ShirinaStolbecList.Name = "TXT_ShirinaStolbecList"
        Me.TXT_ShirinaStolbecList.Size = New Size(140, 20)
        Me.TXT_ShirinaStolbecList.TabIndex = 1
        Me.TXT_ShirinaStolbecList.Text = "TXT_ShirinaStolbecList"
        '
        'Check_ViravnivanieCol
        '
        Me.Check_ViravnivanieCol.Location = New Point(355, 3)
        Me.Check_ViravnivanieCol.Name = "Check_ViravnivanieCol"
        Me.Check_ViravnivanieCol.Size = New Size(150, 24)
        Me.Check_ViravnivanieCol.TabIndex = 2
        Me.Check_ViravnivanieCol.Text = "Check_ViravnivanieCol"
        '
        'Text_StolbecList
        '
        Me.Text_StolbecList.Location = New Point(3, 33)
        Me.Text_StolbecList.Name = "Text_StolbecList"
        Me.Text_StolbecList.Size = New Size(100, 20)
        Me.Text_StolbecList.TabIndex = 3
        '
        'Text_ShirinaStolbecList
        '
        Me.Text_ShirinaStolbecList.Location = New Point(209, 33)
        Me.Text_ShirinaStolbecList.Name = "Text_ShirinaStolbecList"
        Me.Text_ShirinaStolbecList.Size = New Size(100, 20)
        Me.Text_ShirinaStolbecList.TabIndex = 4
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Frame_ViravList, 0, 0)
        Me.TableLayoutPanel4.Location = New Point(355, 33)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.Size = New Size(165, 102)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'Frame_ViravList
        '
        Me.Frame_ViravList.Controls.Add(Me.Option_ViravListLevo)
        Me.Frame_ViravList.Controls.Add(Me.Option_ViravListCentr)
        Me.Frame_ViravList.Controls.Add(Me.Option_ViravListPrav)
        Me.Frame_ViravList.Location = New Point(3, 3)
        Me.Frame_ViravList.Name = "Frame_ViravList"
        Me.Frame_ViravList.Size = New Size(159, 96)
        Me.Frame_ViravList.TabIndex = 0
        '
        'Option_ViravListLevo
        '
        Me.Option_ViravListLevo.Location = New Point(3, 3)
        Me.Option_ViravListLevo.Name = "Option_ViravListLevo"
        Me.Option_ViravListLevo.Size = New Size(144, 24)
        Me.Option_ViravListLevo.TabIndex = 0
        Me.Option_ViravListLevo.Text = "Option_ViravListLevo"
        '
        'Option_ViravListCentr
        '
        Me.Option_ViravListCentr.Location = New Point(3, 33)
        Me.Option_ViravListCentr.Name = "Option_ViravListCentr"
        Me.Option_ViravListCentr.Size = New Size(150, 24)
        Me.Option_ViravListCentr.TabIndex = 1
        Me.Option_ViravListCentr.Text = "Option_ViravListCentr"
        '
        'Option_ViravListPrav
        '
        Me.Option_ViravListPrav.Location = New Point(3, 63)
        Me.Option_ViravListPrav.Name = "Option_ViravListPrav"
        Me.Option_ViravListPrav.Size = New Size(144, 24)
        Me.Option_ViravListPrav.TabIndex = 2
        Me.Option_ViravListPrav.Text = "Option_ViravListPrav"
        '
        'Text_StolbecName
        '
        Me.Text_StolbecName.Location = New Point(3, 141)
        Me.Text_StolbecName.Name = "Text_StolbecName"
        Me.Text_StolbecName.Size = New Size(100, 20)
        Me.Text_StolbecName.TabIndex = 6
        '
        'Text_ShirinaStolbecName
        '
        Me.Text_ShirinaStolbecName.Location = New Point(209, 141)
        Me.Text_ShirinaStolbecName.Name = "Text_ShirinaStolbecName"
        Me.Text_ShirinaStolbecName.Size = New Size(100, 20)
        Me.Text_ShirinaStolbecName.TabIndex = 7
        '
        'Frame_ViravName
        '
        Me.Frame_ViravName.Controls.Add(Me.Option_ViravNameLevo)
        Me.Frame_ViravName.Controls.Add(Me.Option_ViravNameCentr)
        Me.Frame_ViravName.Controls.Add(Me.Option_ViravNamePrav)
        Me.Frame_ViravName.Location = New Point(355, 141)
        Me.Frame_ViravName.Name = "Frame_ViravName"
        Me.Frame_ViravName.Size = New Size(159, 96)
        Me.Frame_ViravName.TabIndex = 8
        '
        'Option_ViravNameLevo
        '
        Me.Option_ViravNameLevo.Location = New Point(3, 3)
        Me.Option_ViravNameLevo.Name = "Option_ViravNameLevo"
        Me.Option_ViravNameLevo.Size = New Size(144, 24)
        Me.Option_ViravNameLevo.TabIndex = 0
        Me.Option_ViravNameLevo.Text = "Option_ViravNameLevo"
        '
        'Option_ViravNameCentr
        '
        Me.Option_ViravNameCentr.Location = New Point(3, 33)
        Me.Option_ViravNameCentr.Name = "Option_ViravNameCentr"
        Me.Option_ViravNameCentr.Size = New Size(150, 24)
        Me.Option_ViravNameCentr.TabIndex = 1
        Me.Option_ViravNameCentr.Text = "Option_ViravNameCentr"
        '
        'Option_ViravNamePrav
        '
        Me.Option_ViravNamePrav.Location = New Point(3, 63)
        Me.Option_ViravNamePrav.Name = "Option_ViravNamePrav"
        Me.Option_ViravNamePrav.Size = New Size(144, 24)
        Me.Option_ViravNamePrav.TabIndex = 2
        Me.Option_ViravNamePrav.Text = "Option_ViravNamePrav"
        '
        'Text_StolbecPrim
        '
        Me.Text_StolbecPrim.Location = New Point(3, 243)
        Me.Text_StolbecPrim.Name = "Text_StolbecPrim"
        Me.Text_StolbecPrim.Size = New Size(100, 20)
        Me.Text_StolbecPrim.TabIndex = 9
        '
        'Text_ShirinaStolbecPrim
        '
        Me.Text_ShirinaStolbecPrim.Location = New Point(209, 243)
        Me.Text_ShirinaStolbecPrim.Name = "Text_ShirinaStolbecPrim"
        Me.Text_ShirinaStolbecPrim.Size = New Size(100, 20)
        Me.Text_ShirinaStolbecPrim.TabIndex = 10
        '
        'Frame_ViravPrim
        '
        Me.Frame_ViravPrim.Controls.Add(Me.Option_ViravPrimLevo)
        Me.Frame_ViravPrim.Controls.Add(Me.Option_ViravPrimCentr)
        Me.Frame_ViravPrim.Controls.Add(Me.Option_ViravPrimPrav)
        Me.Frame_ViravPrim.Location = New Point(355, 243)
        Me.Frame_ViravPrim.Name = "Frame_ViravPrim"
        Me.Frame_ViravPrim.Size = New Size(159, 96)
        Me.Frame_ViravPrim.TabIndex = 11
        '
        'Option_ViravPrimLevo
        '
        Me.Option_ViravPrimLevo.Location = New Point(3, 3)
        Me.Option_ViravPrimLevo.Name = "Option_ViravPrimLevo"
        Me.Option_ViravPrimLevo.Size = New Size(144, 24)
        Me.Option_ViravPrimLevo.TabIndex = 0
        Me.Option_ViravPrimLevo.Text = "Option_ViravPrimLevo"
        '
        'Option_ViravPrimCentr
        '
        Me.Option_ViravPrimCentr.Location = New Point(3, 33)
        Me.Option_ViravPrimCentr.Name = "Option_ViravPrimCentr"
        Me.Option_ViravPrimCentr.Size = New Size(150, 24)
        Me.Option_ViravPrimCentr.TabIndex = 1
        Me.Option_ViravPrimCentr.Text = "Option_ViravPrimCentr"
        '
        'Option_ViravPrimPrav
        '
        Me.Option_ViravPrimPrav.Location = New Point(3, 63)
        Me.Option_ViravPrimPrav.Name = "Option_ViravPrimPrav"
        Me.Option_ViravPrimPrav.Size = New Size(144, 24)
        Me.Option_ViravPrimPrav.TabIndex = 2
        Me.Option_ViravPrimPrav.Text = "Option_ViravPrimPrav"
        '
        'TXT_StolbecShifr
        '
        Me.TXT_StolbecShifr.Location = New Point(3, 345)
        Me.TXT_StolbecShifr.Name = "TXT_StolbecShifr"
        Me.TXT_StolbecShifr.Size = New Size(104, 20)
        Me.TXT_StolbecShifr.TabIndex = 12
        Me.TXT_StolbecShifr.Text = "TXT_StolbecShifr"
        '
        'Check_AddShifr
        '
        Me.Check_AddShifr.Location = New Point(209, 345)
        Me.Check_AddShifr.Name = "Check_AddShifr"
        Me.Check_AddShifr.Size = New Size(108, 24)
        Me.Check_AddShifr.TabIndex = 13
        Me.Check_AddShifr.Text = "Check_AddShifr"
        '
        'Frame_Visota
        '
        Me.Frame_Visota.Controls.Add(Me.TableLayoutPanel9)
        Me.Frame_Visota.Location = New Point(3, 619)
        Me.Frame_Visota.Name = "Frame_Visota"
        Me.Frame_Visota.Size = New Size(349, 132)
        Me.Frame_Visota.TabIndex = 2
        Me.Frame_Visota.Text = "Frame_Visota"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.AutoSize = True
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_VisotaText, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_VisotaStrok, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_VisotaNazvanie, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaTextNazvanie, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaStrokNazvanie, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_VisotaZagolovok, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaTextZagolovok, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaStrokZagolovok, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_VisotaStroki, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaTextStroki, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Text_VisotaStrokStroki, 2, 3)
        Me.TableLayoutPanel9.Location = New Point(3, 19)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 4
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel9.Size = New Size(340, 104)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'TXT_VisotaText
        '
        Me.TXT_VisotaText.Location = New Point(131, 3)
        Me.TXT_VisotaText.Name = "TXT_VisotaText"
        Me.TXT_VisotaText.Size = New Size(92, 20)
        Me.TXT_VisotaText.TabIndex = 0
        Me.TXT_VisotaText.Text = "TXT_VisotaText"
        '
        'TXT_VisotaStrok
        '
        Me.TXT_VisotaStrok.Location = New Point(237, 3)
        Me.TXT_VisotaStrok.Name = "TXT_VisotaStrok"
        Me.TXT_VisotaStrok.Size = New Size(98, 20)
        Me.TXT_VisotaStrok.TabIndex = 1
        Me.TXT_VisotaStrok.Text = "TXT_VisotaStrok"
        '
        'TXT_VisotaNazvanie
        '
        Me.TXT_VisotaNazvanie.Location = New Point(3, 29)
        Me.TXT_VisotaNazvanie.Name = "TXT_VisotaNazvanie"
        Me.TXT_VisotaNazvanie.Size = New Size(116, 20)
        Me.TXT_VisotaNazvanie.TabIndex = 2
        Me.TXT_VisotaNazvanie.Text = "TXT_VisotaNazvanie"
        '
        'Text_VisotaTextNazvanie
        '
        Me.Text_VisotaTextNazvanie.Location = New Point(131, 29)
        Me.Text_VisotaTextNazvanie.Name = "Text_VisotaTextNazvanie"
        Me.Text_VisotaTextNazvanie.Size = New Size(100, 20)
        Me.Text_VisotaTextNazvanie.TabIndex = 3
        '
        'Text_VisotaStrokNazvanie
        '
        Me.Text_VisotaStrokNazvanie.Location = New Point(237, 29)
        Me.Text_VisotaStrokNazvanie.Name = "Text_VisotaStrokNazvanie"
        Me.Text_VisotaStrokNazvanie.Size = New Size(100, 20)
        Me.Text_VisotaStrokNazvanie.TabIndex = 4
        '
        'TXT_VisotaZagolovok
        '
        Me.TXT_VisotaZagolovok.Location = New Point(3, 55)
        Me.TXT_VisotaZagolovok.Name = "TXT_VisotaZagolovok"
        Me.TXT_VisotaZagolovok.Size = New Size(122, 20)
        Me.TXT_VisotaZagolovok.TabIndex = 5
        Me.TXT_VisotaZagolovok.Text = "TXT_VisotaZagolovok"
        '
        'Text_VisotaTextZagolovok
        '
        Me.Text_VisotaTextZagolovok.Location = New Point(131, 55)
        Me.Text_VisotaTextZagolovok.Name = "Text_VisotaTextZagolovok"
        Me.Text_VisotaTextZagolovok.Size = New Size(100, 20)
        Me.Text_VisotaTextZagolovok.TabIndex = 6
        '
        'Text_VisotaStrokZagolovok
        '
        Me.Text_VisotaStrokZagolovok.Location = New Point(237, 55)
        Me.Text_VisotaStrokZagolovok.Name = "Text_VisotaStrokZagolovok"
        Me.Text_VisotaStrokZagolovok.Size = New Size(100, 20)
        Me.Text_VisotaStrokZagolovok.TabIndex = 7
        '
        'TXT_VisotaStroki
        '
        Me.TXT_VisotaStroki.Location = New Point(3, 81)
        Me.TXT_VisotaStroki.Name = "TXT_VisotaStroki"
        Me.TXT_VisotaStroki.Size = New Size(104, 20)
        Me.TXT_VisotaStroki.TabIndex = 8
        Me.TXT_VisotaStroki.Text = "TXT_VisotaStroki"
        '
        'Text_VisotaTextStroki
        '
        Me.Text_VisotaTextStroki.Location = New Point(131, 81)
        Me.Text_VisotaTextStroki.Name = "Text_VisotaTextStroki"
        Me.Text_VisotaTextStroki.Size = New Size(100, 20)
        Me.Text_VisotaTextStroki.TabIndex = 9
        '
        'Text_VisotaStrokStroki
        '
        Me.Text_VisotaStrokStroki.Location = New Point(237, 81)
        Me.Text_VisotaStrokStroki.Name = "Text_VisotaStrokStroki"
        Me.Text_VisotaStrokStroki.Size = New Size(100, 20)
        Me.Text_VisotaStrokStroki.TabIndex = 10
        '
        'Frame_Razriv
        '
        Me.Frame_Razriv.Controls.Add(Me.Check_Razriv)
        Me.Frame_Razriv.Controls.Add(Me.Check_RazrivPovtorVerh)
        Me.Frame_Razriv.Controls.Add(Me.TXT_RazrivInterval)
        Me.Frame_Razriv.Controls.Add(Me.Text_RazrivInterval)
        Me.Frame_Razriv.Controls.Add(Me.TXT_RazrivVisota)
        Me.Frame_Razriv.Controls.Add(Me.Text_RazrivVisota)
        Me.Frame_Razriv.Controls.Add(Me.Frame_RazrivNapravlenie)
        Me.Frame_Razriv.Location = New Point(532, 3)
        Me.Frame_Razriv.Name = "Frame_Razriv"
        Me.Frame_Razriv.Size = New Size(318, 232)
        Me.Frame_Razriv.TabIndex = 3
        Me.Frame_Razriv.Text = "Frame_Razriv"
        '
        'Check_Razriv
        '
        Me.Check_Razriv.Location = New Point(3, 19)
        Me.Check_Razriv.Name = "Check_Razriv"
        Me.Check_Razriv.Size = New Size(96, 24)
        Me.Check_Razriv.TabIndex = 0
        Me.Check_Razriv.Text = "Check_Razriv"
        '
        'Check_RazrivPovtorVerh
        '
        Me.Check_RazrivPovtorVerh.Location = New Point(156, 19)
        Me.Check_RazrivPovtorVerh.Name = "Check_RazrivPovtorVerh"
        Me.Check_RazrivPovtorVerh.Size = New Size(156, 24)
        Me.Check_RazrivPovtorVerh.TabIndex = 1
        Me.Check_RazrivPovtorVerh.Text = "Check_RazrivPovtorVerh"
        '
        'TXT_RazrivInterval
        '
        Me.TXT_RazrivInterval.Location = New Point(3, 49)
        Me.TXT_RazrivInterval.Name = "TXT_RazrivInterval"
        Me.TXT_RazrivInterval.Size = New Size(116, 20)
        Me.TXT_RazrivInterval.TabIndex = 2
        Me.TXT_RazrivInterval.Text = "TXT_RazrivInterval"
        '
        'Text_RazrivInterval
        '
        Me.Text_RazrivInterval.Location = New Point(156, 49)
        Me.Text_RazrivInterval.Name = "Text_RazrivInterval"
        Me.Text_RazrivInterval.Size = New Size(100, 20)
        Me.Text_RazrivInterval.TabIndex = 3
        '
        'TXT_RazrivVisota
        '
        Me.TXT_RazrivVisota.Location = New Point(3, 75)
        Me.TXT_RazrivVisota.Name = "TXT_RazrivVisota"
        Me.TXT_RazrivVisota.Size = New Size(104, 20)
        Me.TXT_RazrivVisota.TabIndex = 4
        Me.TXT_RazrivVisota.Text = "TXT_RazrivVisota"
        '
        'Text_RazrivVisota
        '
        Me.Text_RazrivVisota.Location = New Point(156, 75)
        Me.Text_RazrivVisota.Name = "Text_RazrivVisota"
        Me.Text_RazrivVisota.Size = New Size(100, 20)
        Me.Text_RazrivVisota.TabIndex = 5
        '
        'Frame_RazrivNapravlenie
        '
        Me.Frame_RazrivNapravlenie.Controls.Add(Me.TXT_RazrivNapravlenie)
        Me.Frame_RazrivNapravlenie.Controls.Add(Me.Option_RazrivVlevo)
        Me.Frame_RazrivNapravlenie.Controls.Add(Me.Option_RazrivCentr)
        Me.Frame_RazrivNapravlenie.Controls.Add(Me.Option_RazrivVpravo)
        Me.Frame_RazrivNapravlenie.Location = New Point(3, 101)
        Me.Frame_RazrivNapravlenie.Name = "Frame_RazrivNapravlenie"
        Me.Frame_RazrivNapravlenie.Size = New Size(147, 122)
        Me.Frame_RazrivNapravlenie.TabIndex = 6
        '
        'TXT_RazrivNapravlenie
        '
        Me.TXT_RazrivNapravlenie.Location = New Point(3, 3)
        Me.TXT_RazrivNapravlenie.Name = "TXT_RazrivNapravlenie"
        Me.TXT_RazrivNapravlenie.Size = New Size(134, 20)
        Me.TXT_RazrivNapravlenie.TabIndex = 0
        Me.TXT_RazrivNapravlenie.Text = "TXT_RazrivNapravlenie"
        '
        'Option_RazrivVlevo
        '
        Me.Option_RazrivVlevo.Location = New Point(3, 29)
        Me.Option_RazrivVlevo.Name = "Option_RazrivVlevo"
        Me.Option_RazrivVlevo.Size = New Size(132, 24)
        Me.Option_RazrivVlevo.TabIndex = 1
        Me.Option_RazrivVlevo.Text = "Option_RazrivVlevo"
        '
        'Option_RazrivCentr
        '
        Me.Option_RazrivCentr.Location = New Point(3, 59)
        Me.Option_RazrivCentr.Name = "Option_RazrivCentr"
        Me.Option_RazrivCentr.Size = New Size(132, 24)
        Me.Option_RazrivCentr.TabIndex = 2
        Me.Option_RazrivCentr.Text = "Option_RazrivCentr"
        '
        'Option_RazrivVpravo
        '
        Me.Option_RazrivVpravo.Location = New Point(3, 89)
        Me.Option_RazrivVpravo.Name = "Option_RazrivVpravo"
        Me.Option_RazrivVpravo.Size = New Size(138, 24)
        Me.Option_RazrivVpravo.TabIndex = 3
        Me.Option_RazrivVpravo.Text = "Option_RazrivVpravo"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.Frame_OtstupText, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Frame_Granici, 0, 1)
        Me.TableLayoutPanel7.Location = New Point(532, 241)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel7.Size = New Size(265, 200)
        Me.TableLayoutPanel7.TabIndex = 4
        '
        'Frame_OtstupText
        '
        Me.Frame_OtstupText.Controls.Add(Me.Check_OtstupGorizont)
        Me.Frame_OtstupText.Controls.Add(Me.Text_OtstupGorizont)
        Me.Frame_OtstupText.Controls.Add(Me.Check_OtstupVertical)
        Me.Frame_OtstupText.Controls.Add(Me.Text_OtstupVertical)
        Me.Frame_OtstupText.Location = New Point(3, 3)
        Me.Frame_OtstupText.Name = "Frame_OtstupText"
        Me.Frame_OtstupText.Size = New Size(259, 82)
        Me.Frame_OtstupText.TabIndex = 0
        Me.Frame_OtstupText.Text = "Frame_OtstupText"
        '
        'Check_OtstupGorizont
        '
        Me.Check_OtstupGorizont.Location = New Point(3, 19)
        Me.Check_OtstupGorizont.Name = "Check_OtstupGorizont"
        Me.Check_OtstupGorizont.Size = New Size(144, 24)
        Me.Check_OtstupGorizont.TabIndex = 0
        Me.Check_OtstupGorizont.Text = "Check_OtstupGorizont"
        '
        'Text_OtstupGorizont
        '
        Me.Text_OtstupGorizont.Location = New Point(153, 19)
        Me.Text_OtstupGorizont.Name = "Text_OtstupGorizont"
        Me.Text_OtstupGorizont.Size = New Size(100, 20)
        Me.Text_OtstupGorizont.TabIndex = 1
        '
        'Check_OtstupVertical
        '
        Me.Check_OtstupVertical.Location = New Point(3, 49)
        Me.Check_OtstupVertical.Name = "Check_OtstupVertical"
        Me.Check_OtstupVertical.Size = New Size(144, 24)
        Me.Check_OtstupVertical.TabIndex = 2
        Me.Check_OtstupVertical.Text = "Check_OtstupVertical"
        '
        'Text_OtstupVertical
        '
        Me.Text_OtstupVertical.Location = New Point(153, 49)
        Me.Text_OtstupVertical.Name = "Text_OtstupVertical"
        Me.Text_OtstupVertical.Size = New Size(100, 20)
        Me.Text_OtstupVertical.TabIndex = 3
        '
        'Frame_Granici
        '
        Me.Frame_Granici.Controls.Add(Me.Check_Granici)
        Me.Frame_Granici.Controls.Add(Me.TXT_Vneshnie)
        Me.Frame_Granici.Controls.Add(Me.Combo_GraniciVneshnie)
        Me.Frame_Granici.Controls.Add(Me.TXT_Vnutrenie)
        Me.Frame_Granici.Controls.Add(Me.Combo_GraniciVnutr)
        Me.Frame_Granici.Location = New Point(3, 91)
        Me.Frame_Granici.Name = "Frame_Granici"
        Me.Frame_Granici.Size = New Size(238, 106)
        Me.Frame_Granici.TabIndex = 1
        Me.Frame_Granici.Text = "Frame_Granici"
        '
        'Check_Granici
        '
        Me.Check_Granici.Location = New Point(3, 19)
        Me.Check_Granici.Name = "Check_Granici"
        Me.Check_Granici.Size = New Size(102, 24)
        Me.Check_Granici.TabIndex = 0
        Me.Check_Granici.Text = "Check_Granici"
        '
        'TXT_Vneshnie
        '
        Me.TXT_Vneshnie.Location = New Point(3, 49)
        Me.TXT_Vneshnie.Name = "TXT_Vneshnie"
        Me.TXT_Vneshnie.Size = New Size(80, 20)
        Me.TXT_Vneshnie.TabIndex = 1
        Me.TXT_Vneshnie.Text = "TXT_Vneshnie"
        '
        'Combo_GraniciVneshnie
        '
        Me.Combo_GraniciVneshnie.Location = New Point(111, 49)
        Me.Combo_GraniciVneshnie.Name = "Combo_GraniciVneshnie"
        Me.Combo_GraniciVneshnie.Size = New Size(121, 21)
        Me.Combo_GraniciVneshnie.TabIndex = 2
        '
        'TXT_Vnutrenie
        '
        Me.TXT_Vnutrenie.Location = New Point(3, 76)
        Me.TXT_Vnutrenie.Name = "TXT_Vnutrenie"
        Me.TXT_Vnutrenie.Size = New Size(86, 20)
        Me.TXT_Vnutrenie.TabIndex = 3
        Me.TXT_Vnutrenie.Text = "TXT_Vnutrenie"
        '
        'Combo_GraniciVnutr
        '
        Me.Combo_GraniciVnutr.Location = New Point(111, 76)
        Me.Combo_GraniciVnutr.Name = "Combo_GraniciVnutr"
        Me.Combo_GraniciVnutr.Size = New Size(121, 21)
        Me.Combo_GraniciVnutr.TabIndex = 4
        '
        'Frame_NastroikaText
        '
        Me.Frame_NastroikaText.Controls.Add(Me.TableLayoutPanel10)
        Me.Frame_NastroikaText.Location = New Point(532, 619)
        Me.Frame_NastroikaText.Name = "Frame_NastroikaText"
        Me.Frame_NastroikaText.Size = New Size(347, 184)
        Me.Frame_NastroikaText.TabIndex = 5
        Me.Frame_NastroikaText.Text = "Frame_NastroikaText"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.AutoSize = True
        Me.TableLayoutPanel10.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel10.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel10.Controls.Add(Me.Check_UgolNaklon, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Text_UgolNaklon, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Check_StepenSzatia, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Text_StepenSzatia, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Check_TextKursiv, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel20, 0, 3)
        Me.TableLayoutPanel10.Location = New Point(3, 19)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel10.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel10.Size = New Size(338, 156)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'Check_UgolNaklon
        '
        Me.Check_UgolNaklon.Location = New Point(3, 3)
        Me.Check_UgolNaklon.Name = "Check_UgolNaklon"
        Me.Check_UgolNaklon.Size = New Size(120, 24)
        Me.Check_UgolNaklon.TabIndex = 0
        Me.Check_UgolNaklon.Text = "Check_UgolNaklon"
        '
        'Text_UgolNaklon
        '
        Me.Text_UgolNaklon.Location = New Point(235, 3)
        Me.Text_UgolNaklon.Name = "Text_UgolNaklon"
        Me.Text_UgolNaklon.Size = New Size(100, 20)
        Me.Text_UgolNaklon.TabIndex = 1
        '
        'Check_StepenSzatia
        '
        Me.Check_StepenSzatia.Location = New Point(3, 33)
        Me.Check_StepenSzatia.Name = "Check_StepenSzatia"
        Me.Check_StepenSzatia.Size = New Size(132, 24)
        Me.Check_StepenSzatia.TabIndex = 2
        Me.Check_StepenSzatia.Text = "Check_StepenSzatia"
        '
        'Text_StepenSzatia
        '
        Me.Text_StepenSzatia.Location = New Point(235, 33)
        Me.Text_StepenSzatia.Name = "Text_StepenSzatia"
        Me.Text_StepenSzatia.Size = New Size(100, 20)
        Me.Text_StepenSzatia.TabIndex = 3
        '
        'Check_TextKursiv
        '
        Me.Check_TextKursiv.Location = New Point(3, 63)
        Me.Check_TextKursiv.Name = "Check_TextKursiv"
        Me.Check_TextKursiv.Size = New Size(120, 24)
        Me.Check_TextKursiv.TabIndex = 4
        Me.Check_TextKursiv.Text = "Check_TextKursiv"
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.AutoSize = True
        Me.TableLayoutPanel20.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel20.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel20.Controls.Add(Me.Check_TextStyle, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Text_TextStyle, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Check_TextFont, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Text_TextFont, 1, 1)
        Me.TableLayoutPanel20.Location = New Point(3, 93)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel20.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel20.Size = New Size(226, 60)
        Me.TableLayoutPanel20.TabIndex = 5
        '
        'Check_TextStyle
        '
        Me.Check_TextStyle.Location = New Point(3, 3)
        Me.Check_TextStyle.Name = "Check_TextStyle"
        Me.Check_TextStyle.Size = New Size(114, 24)
        Me.Check_TextStyle.TabIndex = 0
        Me.Check_TextStyle.Text = "Check_TextStyle"
        '
        'Text_TextStyle
        '
        Me.Text_TextStyle.Location = New Point(123, 3)
        Me.Text_TextStyle.Name = "Text_TextStyle"
        Me.Text_TextStyle.Size = New Size(100, 20)
        Me.Text_TextStyle.TabIndex = 1
        '
        'Check_TextFont
        '
        Me.Check_TextFont.Location = New Point(3, 33)
        Me.Check_TextFont.Name = "Check_TextFont"
        Me.Check_TextFont.Size = New Size(108, 24)
        Me.Check_TextFont.TabIndex = 2
        Me.Check_TextFont.Text = "Check_TextFont"
        '
        'Text_TextFont
        '
        Me.Text_TextFont.Location = New Point(123, 33)
        Me.Text_TextFont.Name = "Text_TextFont"
        Me.Text_TextFont.Size = New Size(100, 20)
        Me.Text_TextFont.TabIndex = 3
        '
        'Frame_DobavitText
        '
        Me.Frame_DobavitText.Controls.Add(Me.Panel3)
        Me.Frame_DobavitText.Location = New Point(532, 809)
        Me.Frame_DobavitText.Name = "Frame_DobavitText"
        Me.Frame_DobavitText.Size = New Size(384, 146)
        Me.Frame_DobavitText.TabIndex = 6
        Me.Frame_DobavitText.Text = "Frame_DobavitText"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Check_VstavitText)
        Me.Panel3.Controls.Add(Me.Check_DobavitNomerLista)
        Me.Panel3.Controls.Add(Me.Check_DobavitTolkoEstSledusii)
        Me.Panel3.Controls.Add(Me.Check_OchistitAtribut)
        Me.Panel3.Controls.Add(Me.TXT_VstavitStroka)
        Me.Panel3.Controls.Add(Me.Text_VstavitStroka)
        Me.Panel3.Controls.Add(Me.TXT_TextImiaAtribut)
        Me.Panel3.Controls.Add(Me.Text_ImiaAtribut)
        Me.Panel3.Location = New Point(3, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(375, 118)
        Me.Panel3.TabIndex = 0
        '
        'Check_VstavitText
        '
        Me.Check_VstavitText.Location = New Point(3, 3)
        Me.Check_VstavitText.Name = "Check_VstavitText"
        Me.Check_VstavitText.Size = New Size(126, 24)
        Me.Check_VstavitText.TabIndex = 0
        Me.Check_VstavitText.Text = "Check_VstavitText"
        '
        'Check_DobavitNomerLista
        '
        Me.Check_DobavitNomerLista.Location = New Point(207, 3)
        Me.Check_DobavitNomerLista.Name = "Check_DobavitNomerLista"
        Me.Check_DobavitNomerLista.Size = New Size(162, 24)
        Me.Check_DobavitNomerLista.TabIndex = 1
        Me.Check_DobavitNomerLista.Text = "Check_DobavitNomerLista"
        '
        'Check_DobavitTolkoEstSledusii
        '
        Me.Check_DobavitTolkoEstSledusii.Location = New Point(3, 33)
        Me.Check_DobavitTolkoEstSledusii.Name = "Check_DobavitTolkoEstSledusii"
        Me.Check_DobavitTolkoEstSledusii.Size = New Size(198, 24)
        Me.Check_DobavitTolkoEstSledusii.TabIndex = 2
        Me.Check_DobavitTolkoEstSledusii.Text = "Check_DobavitTolkoEstSledusii"
        '
        'Check_OchistitAtribut
        '
        Me.Check_OchistitAtribut.Location = New Point(207, 33)
        Me.Check_OchistitAtribut.Name = "Check_OchistitAtribut"
        Me.Check_OchistitAtribut.Size = New Size(150, 24)
        Me.Check_OchistitAtribut.TabIndex = 3
        Me.Check_OchistitAtribut.Text = "Check_OchistitAtribut"
        '
        'TXT_VstavitStroka
        '
        Me.TXT_VstavitStroka.Location = New Point(3, 63)
        Me.TXT_VstavitStroka.Name = "TXT_VstavitStroka"
        Me.TXT_VstavitStroka.Size = New Size(110, 20)
        Me.TXT_VstavitStroka.TabIndex = 4
        Me.TXT_VstavitStroka.Text = "TXT_VstavitStroka"
        '
        'Text_VstavitStroka
        '
        Me.Text_VstavitStroka.Location = New Point(207, 63)
        Me.Text_VstavitStroka.Name = "Text_VstavitStroka"
        Me.Text_VstavitStroka.Size = New Size(100, 20)
        Me.Text_VstavitStroka.TabIndex = 5
        '
        'TXT_TextImiaAtribut
        '
        Me.TXT_TextImiaAtribut.Location = New Point(3, 89)
        Me.TXT_TextImiaAtribut.Name = "TXT_TextImiaAtribut"
        Me.TXT_TextImiaAtribut.Size = New Size(122, 20)
        Me.TXT_TextImiaAtribut.TabIndex = 6
        Me.TXT_TextImiaAtribut.Text = "TXT_TextImiaAtribut"
        '
        'Text_ImiaAtribut
        '
        Me.Text_ImiaAtribut.Location = New Point(207, 89)
        Me.Text_ImiaAtribut.Name = "Text_ImiaAtribut"
        Me.Text_ImiaAtribut.Size = New Size(100, 20)
        Me.Text_ImiaAtribut.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Visible = False
        Me.Panel1.Controls.Add(Me.TXT_VedomostComplete)
        Me.Panel1.Controls.Add(Me.TXT_GetInsertPoint)
        Me.Panel1.Controls.Add(Me.TXT_ExportComplite)
        Me.Panel1.Controls.Add(Me.TXT_Obrabotka)
        Me.Panel1.Controls.Add(Me.TempTablica)
        Me.Panel1.Location = New Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(719, 112)
        Me.Panel1.TabIndex = 1
        '
        'TXT_VedomostComplete
        '
        Me.TXT_VedomostComplete.Location = New Point(3, 3)
        Me.TXT_VedomostComplete.Name = "TXT_VedomostComplete"
        Me.TXT_VedomostComplete.Size = New Size(128, 20)
        Me.TXT_VedomostComplete.TabIndex = 0
        Me.TXT_VedomostComplete.Text = "TXT_VedomostComplete"
        '
        'TXT_GetInsertPoint
        '
        Me.TXT_GetInsertPoint.Location = New Point(137, 3)
        Me.TXT_GetInsertPoint.Name = "TXT_GetInsertPoint"
        Me.TXT_GetInsertPoint.Size = New Size(116, 20)
        Me.TXT_GetInsertPoint.TabIndex = 1
        Me.TXT_GetInsertPoint.Text = "TXT_GetInsertPoint"
        '
        'TXT_ExportComplite
        '
        Me.TXT_ExportComplite.Location = New Point(259, 3)
        Me.TXT_ExportComplite.Name = "TXT_ExportComplite"
        Me.TXT_ExportComplite.Size = New Size(116, 20)
        Me.TXT_ExportComplite.TabIndex = 2
        Me.TXT_ExportComplite.Text = "TXT_ExportComplite"
        '
        'TXT_Obrabotka
        '
        Me.TXT_Obrabotka.Location = New Point(381, 3)
        Me.TXT_Obrabotka.Name = "TXT_Obrabotka"
        Me.TXT_Obrabotka.Size = New Size(86, 20)
        Me.TXT_Obrabotka.TabIndex = 3
        Me.TXT_Obrabotka.Text = "TXT_Obrabotka"
        '
        'TempTablica
        '
        Me.TempTablica.Location = New Point(473, 3)
        Me.TempTablica.Name = "TempTablica"
        Me.TempTablica.Size = New Size(240, 100)
        Me.TempTablica.TabIndex = 4
        '
        'FOknoVedomost
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1180, 900)
        Me.AutoScroll = True
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FOknoVedomost"
        Me.Text = "FOknoVedomost"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel.ResumeLayout(False)
        Me.FlowLayoutPanel.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.Slider_RazdelitStroku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Frame_ViravList.ResumeLayout(False)
        Me.Frame_ViravList.PerformLayout()
        Me.Frame_ViravName.ResumeLayout(False)
        Me.Frame_ViravName.PerformLayout()
        Me.Frame_ViravPrim.ResumeLayout(False)
        Me.Frame_ViravPrim.PerformLayout()
        Me.Frame_Visota.ResumeLayout(False)
        Me.Frame_Visota.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.Frame_Razriv.ResumeLayout(False)
        Me.Frame_Razriv.PerformLayout()
        Me.Frame_RazrivNapravlenie.ResumeLayout(False)
        Me.Frame_RazrivNapravlenie.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.Frame_OtstupText.ResumeLayout(False)
        Me.Frame_OtstupText.PerformLayout()
        Me.Frame_Granici.ResumeLayout(False)
        Me.Frame_Granici.PerformLayout()
        Me.Frame_NastroikaText.ResumeLayout(False)
        Me.Frame_NastroikaText.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.Frame_DobavitText.ResumeLayout(False)
        Me.Frame_DobavitText.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TempTablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
