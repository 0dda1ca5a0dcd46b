Partial Class FOknoStolbci
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Tablica = New DataGridView()
        Me.ColumnNomer = New DataGridViewTextBoxColumn()
        Me.ColumnName = New DataGridViewTextBoxColumn()
        Me.ColumnVibor = New DataGridViewCheckBoxColumn()
        Me.ColumnSirina = New DataGridViewTextBoxColumn()
        Me.ColumnID = New DataGridViewTextBoxColumn()
        Me.FlowLayoutPanel2 = New FlowLayoutPanel()
        Me.Button_PeremestitVverh = New Button()
        Me.Button_PeremestitVniz = New Button()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Check_SaveStolbciProfil = New CheckBox()
        Me.FlowLayoutPanel3 = New FlowLayoutPanel()
        Me.Button_Reset = New Button()
        Me.Button_Primenit = New Button()
        Me.Panel1 = New Panel()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.TXT_TablNomer = New Label()
        Me.TXT_TablStolbec = New Label()
        Me.TXT_TablPokazat = New Label()
        Me.TXT_TablShirina = New Label()
        Me.TXT_TablColumnID = New Label()
        Me.Check_StolbecZadanie = New CheckBox()
        Me.Check_StolbecNomerStroka = New CheckBox()
        Me.Check_StolbecNomerStranici = New CheckBox()
        Me.Check_StolbecNameBlokU = New CheckBox()
        Me.Check_StolbecNameBlok = New CheckBox()
        Me.Check_StolbecShifr = New CheckBox()
        Me.Check_StolbecVsegoListov = New CheckBox()
        Me.Check_StolbecNomerLista = New CheckBox()
        Me.Check_StolbecShtampForma = New CheckBox()
        Me.Check_StolbecPokazatRamku = New CheckBox()
        Me.Check_StolbecAtribut10 = New CheckBox()
        Me.Check_StolbecNameDoc = New CheckBox()
        Me.Check_StolbecNameVkladka = New CheckBox()
        Me.Check_StolbecFormatLista = New CheckBox()
        Me.Check_StolbecPechatIliNet = New CheckBox()
        Me.Check_StolbecPechatNaListe = New CheckBox()
        Me.Check_StolbecPrinter = New CheckBox()
        Me.Check_StolbecStilPechati = New CheckBox()
        Me.Check_StolbecMashtabPechati = New CheckBox()
        Me.Check_StolbecSmecheniePechati = New CheckBox()
        Me.Check_StolbecNaimenovanie = New CheckBox()
        Me.Check_StolbecPerevorotLista = New CheckBox()
        Me.Check_StolbecKolichestvo = New CheckBox()
        Me.Check_StolbecAtribut3 = New CheckBox()
        Me.Check_StolbecAtribut2 = New CheckBox()
        Me.Check_StolbecAtribut1 = New CheckBox()
        Me.Check_StolbecOrientaciaLista = New CheckBox()
        Me.Check_StolbecAtribut4 = New CheckBox()
        Me.Check_StolbecAtribut5 = New CheckBox()
        Me.Check_StolbecAtribut6 = New CheckBox()
        Me.Check_StolbecAtribut7 = New CheckBox()
        Me.Check_StolbecAtribut8 = New CheckBox()
        Me.Check_StolbecAtribut9 = New CheckBox()
        Me.Check_StolbecIDRamkaREVERSFORMAT = New CheckBox()
        Me.Check_StolbecIDRamka = New CheckBox()
        Me.Check_StolbecNomerNameDoc = New CheckBox()
        Me.Check_StolbecNomerVkladka = New CheckBox()
        Me.Check_StolbecIDRamkaBlock = New CheckBox()
        Me.Check_StolbecMashtabSPDSCSOFT = New CheckBox()
        Me.Check_StolbecMashtabRamki = New CheckBox()
        Me.Check_StolbecDrawingFolder = New CheckBox()
        Me.Check_StolbecOtstupSnizuRamki = New CheckBox()
        Me.Check_StolbecIDRamkaSPDSCSOFT = New CheckBox()
        Me.Check_StolbecVisotaNomerStranici = New CheckBox()
        Me.Check_StolbecStilNomerStranici = New CheckBox()
        Me.Check_StolbecVisotaShifr = New CheckBox()
        Me.Check_StolbecStilShifr = New CheckBox()
        Me.Check_StolbecVisotaNaimenovanie = New CheckBox()
        Me.Check_StolbecStilNaimenovanie = New CheckBox()
        Me.Check_StolbecVisotaVsegoListov = New CheckBox()
        Me.Check_StolbecStilVsegoListov = New CheckBox()
        Me.Check_StolbecVisotaNomerLista = New CheckBox()
        Me.Check_StolbecStilNomerLista = New CheckBox()
        Me.Check_StolbecRamkaObject = New CheckBox()
        Me.Check_StolbecRamkaSloi = New CheckBox()
        Me.Check_StolbecNameBlokaNomerStranici = New CheckBox()
        Me.Check_StolbecIDblokaNomerStranici = New CheckBox()
        Me.Check_StolbecIDtextaNomerStranici = New CheckBox()
        Me.Check_StolbecNameAtributaNomerStranici = New CheckBox()
        Me.Check_StolbecNameBlokaShifr = New CheckBox()
        Me.Check_StolbecIDblokaShifr = New CheckBox()
        Me.Check_StolbecIDtextaShifr = New CheckBox()
        Me.Check_StolbecNameAtributaShifr = New CheckBox()
        Me.Check_StolbecNameBlokaNaimenovanie = New CheckBox()
        Me.Check_StolbecIDblokaNaimenovanie = New CheckBox()
        Me.Check_StolbecIDtextaNaimenovanie = New CheckBox()
        Me.Check_StolbecNameAtributaNaimenovanie = New CheckBox()
        Me.Check_StolbecIDtextaNomerLista = New CheckBox()
        Me.Check_StolbecIDblokaNomerLista = New CheckBox()
        Me.Check_StolbecNameBlokaNomerLista = New CheckBox()
        Me.Check_StolbecNameAtributaNomerLista = New CheckBox()
        Me.Check_StolbecNameAtributaVsegoListov = New CheckBox()
        Me.Check_StolbecIDtextaVsegoListov = New CheckBox()
        Me.Check_StolbecIDblokaVsegoListov = New CheckBox()
        Me.Check_StolbecNameBlokaVsegoListov = New CheckBox()
        Me.Check_StolbecPrintPointY2 = New CheckBox()
        Me.Check_StolbecPrintPointX2 = New CheckBox()
        Me.Check_StolbecPrintPointY1 = New CheckBox()
        Me.Check_StolbecPrintPointX1 = New CheckBox()
        Me.Check_StolbecTochnoMaxUgolTochkaX = New CheckBox()
        Me.Check_StolbecTochnoMaxUgolTochkaY = New CheckBox()
        Me.Check_StolbecTochnoMinUgolTochkaX = New CheckBox()
        Me.Check_StolbecTochnoMinUgolTochkaY = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina = New CheckBox()
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota = New CheckBox()
        Me.Check_StolbecSortMinCoordY = New CheckBox()
        Me.Check_StolbecSortMinCoordX = New CheckBox()
        Me.Check_StolbecDrawingSave = New CheckBox()
        Me.Check_StolbecPrirostLista = New CheckBox()
        Me.Check_StolbecDrawingFullPut = New CheckBox()
        Me.Check_StolbecDrawingNameRashirenie = New CheckBox()
        Me.Check_StolbecDrawingName = New CheckBox()
        Me.Check_StolbecDrawingRashirenie = New CheckBox()
        Me.Check_StolbecRevizia = New CheckBox()
        Me.Check_StolbecIDblokaRevizia = New CheckBox()
        Me.Check_StolbecNameBlokaRevizia = New CheckBox()
        Me.Check_StolbecNameAtributaRevizia = New CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Location = New Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.Size = New Size(923, 621)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Tablica, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel2, 1, 0)
        Me.TableLayoutPanel2.Location = New Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.Size = New Size(917, 306)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Tablica
        '
        Me.Tablica.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tablica.Columns.AddRange(New DataGridViewColumn() {Me.ColumnNomer, Me.ColumnName, Me.ColumnVibor, Me.ColumnSirina, Me.ColumnID})
        Me.Tablica.Location = New Point(3, 3)
        Me.Tablica.Name = "Tablica"
        Me.Tablica.Size = New Size(560, 300)
        Me.Tablica.TabIndex = 0
        '
        'ColumnNomer
        '
        Me.ColumnNomer.HeaderText = "ColumnNomer"
        Me.ColumnNomer.Name = "ColumnNomer"
        '
        'ColumnName
        '
        Me.ColumnName.HeaderText = "ColumnName"
        Me.ColumnName.Name = "ColumnName"
        '
        'ColumnVibor
        '
        Me.ColumnVibor.HeaderText = "ColumnVibor"
        Me.ColumnVibor.Name = "ColumnVibor"
        '
        'ColumnSirina
        '
        Me.ColumnSirina.HeaderText = "ColumnSirina"
        Me.ColumnSirina.Name = "ColumnSirina"
        '
        'ColumnID
        '
        Me.ColumnID.HeaderText = "ColumnID"
        Me.ColumnID.Name = "ColumnID"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Button_PeremestitVverh)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button_PeremestitVniz)
        Me.FlowLayoutPanel2.Location = New Point(569, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New Size(345, 31)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'Button_PeremestitVverh
        '
        Me.Button_PeremestitVverh.Location = New Point(3, 3)
        Me.Button_PeremestitVverh.Name = "Button_PeremestitVverh"
        Me.Button_PeremestitVverh.Size = New Size(170, 25)
        Me.Button_PeremestitVverh.TabIndex = 0
        Me.Button_PeremestitVverh.Text = "Button_PeremestitVverh"
        '
        'Button_PeremestitVniz
        '
        Me.Button_PeremestitVniz.Location = New Point(179, 3)
        Me.Button_PeremestitVniz.Name = "Button_PeremestitVniz"
        Me.Button_PeremestitVniz.Size = New Size(163, 25)
        Me.Button_PeremestitVniz.TabIndex = 1
        Me.Button_PeremestitVniz.Text = "Button_PeremestitVniz"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Check_SaveStolbciProfil, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel3.Location = New Point(3, 315)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.Size = New Size(407, 37)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Check_SaveStolbciProfil
        '
        Me.Check_SaveStolbciProfil.Location = New Point(3, 3)
        Me.Check_SaveStolbciProfil.Name = "Check_SaveStolbciProfil"
        Me.Check_SaveStolbciProfil.Size = New Size(162, 24)
        Me.Check_SaveStolbciProfil.TabIndex = 0
        Me.Check_SaveStolbciProfil.Text = "Check_SaveStolbciProfil"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Button_Reset)
        Me.FlowLayoutPanel3.Controls.Add(Me.Button_Primenit)
        Me.FlowLayoutPanel3.Location = New Point(171, 3)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New Size(233, 31)
        Me.FlowLayoutPanel3.TabIndex = 1
        '
        'Button_Reset
        '
        Me.Button_Reset.Location = New Point(3, 3)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New Size(100, 25)
        Me.Button_Reset.TabIndex = 0
        Me.Button_Reset.Text = "Button_Reset"
        '
        'Button_Primenit
        '
        Me.Button_Primenit.Location = New Point(109, 3)
        Me.Button_Primenit.Name = "Button_Primenit"
        Me.Button_Primenit.Size = New Size(121, 25)
        Me.Button_Primenit.TabIndex = 1
        Me.Button_Primenit.Text = "Button_Primenit"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel1.Location = New Point(3, 358)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(798, 260)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_TablNomer, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_TablStolbec, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_TablPokazat, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_TablShirina, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_TablColumnID, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecZadanie, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNomerStroka, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNomerStranici, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokU, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlok, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecShifr, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVsegoListov, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNomerLista, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecShtampForma, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPokazatRamku, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut10, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameDoc, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameVkladka, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecFormatLista, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPechatIliNet, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPechatNaListe, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrinter, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilPechati, 2, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecMashtabPechati, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecSmecheniePechati, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNaimenovanie, 2, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPerevorotLista, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecKolichestvo, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut3, 2, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut2, 0, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut1, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecOrientaciaLista, 2, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut4, 0, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut5, 1, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut6, 2, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut7, 0, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut8, 1, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecAtribut9, 2, 12)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDRamkaREVERSFORMAT, 0, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDRamka, 1, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNomerNameDoc, 2, 13)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNomerVkladka, 0, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDRamkaBlock, 1, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecMashtabSPDSCSOFT, 2, 14)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecMashtabRamki, 0, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingFolder, 1, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecOtstupSnizuRamki, 2, 15)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDRamkaSPDSCSOFT, 0, 16)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVisotaNomerStranici, 1, 16)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilNomerStranici, 2, 16)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVisotaShifr, 0, 17)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilShifr, 1, 17)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVisotaNaimenovanie, 2, 17)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilNaimenovanie, 0, 18)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVisotaVsegoListov, 1, 18)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilVsegoListov, 2, 18)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecVisotaNomerLista, 0, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecStilNomerLista, 1, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecRamkaObject, 2, 19)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecRamkaSloi, 0, 20)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaNomerStranici, 1, 20)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaNomerStranici, 2, 20)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDtextaNomerStranici, 0, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaNomerStranici, 1, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaShifr, 2, 21)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaShifr, 0, 22)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDtextaShifr, 1, 22)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaShifr, 2, 22)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaNaimenovanie, 0, 23)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaNaimenovanie, 1, 23)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDtextaNaimenovanie, 2, 23)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaNaimenovanie, 0, 24)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDtextaNomerLista, 1, 24)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaNomerLista, 2, 24)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaNomerLista, 0, 25)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaNomerLista, 1, 25)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaVsegoListov, 2, 25)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDtextaVsegoListov, 0, 26)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaVsegoListov, 1, 26)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaVsegoListov, 2, 26)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrintPointY2, 0, 27)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrintPointX2, 1, 27)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrintPointY1, 2, 27)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrintPointX1, 0, 28)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecTochnoMaxUgolTochkaX, 1, 28)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecTochnoMaxUgolTochkaY, 2, 28)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecTochnoMinUgolTochkaX, 0, 29)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecTochnoMinUgolTochkaY, 1, 29)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeMaxZnacX, 2, 29)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeMaxZnacY, 0, 30)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeMinZnacX, 1, 30)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeMinZnacY, 2, 30)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeRamkaDlina, 0, 31)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPoiskKopiaCeloeRamkaVisota, 1, 31)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecSortMinCoordY, 2, 31)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecSortMinCoordX, 0, 32)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingSave, 1, 32)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecPrirostLista, 2, 32)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingFullPut, 0, 33)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingNameRashirenie, 1, 33)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingName, 2, 33)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecDrawingRashirenie, 0, 34)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecRevizia, 1, 34)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecIDblokaRevizia, 2, 34)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameBlokaRevizia, 0, 35)
        Me.TableLayoutPanel4.Controls.Add(Me.Check_StolbecNameAtributaRevizia, 1, 35)
        Me.TableLayoutPanel4.Location = New Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 36
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel4.Size = New Size(768, 1072)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'TXT_TablNomer
        '
        Me.TXT_TablNomer.Location = New Point(3, 3)
        Me.TXT_TablNomer.Name = "TXT_TablNomer"
        Me.TXT_TablNomer.Size = New Size(86, 20)
        Me.TXT_TablNomer.TabIndex = 0
        Me.TXT_TablNomer.Text = "TXT_TablNomer"
        '
        'TXT_TablStolbec
        '
        Me.TXT_TablStolbec.Location = New Point(261, 3)
        Me.TXT_TablStolbec.Name = "TXT_TablStolbec"
        Me.TXT_TablStolbec.Size = New Size(98, 20)
        Me.TXT_TablStolbec.TabIndex = 1
        Me.TXT_TablStolbec.Text = "TXT_TablStolbec"
        '
        'TXT_TablPokazat
        '
        Me.TXT_TablPokazat.Location = New Point(525, 3)
        Me.TXT_TablPokazat.Name = "TXT_TablPokazat"
        Me.TXT_TablPokazat.Size = New Size(98, 20)
        Me.TXT_TablPokazat.TabIndex = 2
        Me.TXT_TablPokazat.Text = "TXT_TablPokazat"
        '
        'TXT_TablShirina
        '
        Me.TXT_TablShirina.Location = New Point(3, 29)
        Me.TXT_TablShirina.Name = "TXT_TablShirina"
        Me.TXT_TablShirina.Size = New Size(98, 20)
        Me.TXT_TablShirina.TabIndex = 3
        Me.TXT_TablShirina.Text = "TXT_TablShirina"
        '
        'TXT_TablColumnID
        '
        Me.TXT_TablColumnID.Location = New Point(261, 29)
        Me.TXT_TablColumnID.Name = "TXT_TablColumnID"
        Me.TXT_TablColumnID.Size = New Size(104, 20)
        Me.TXT_TablColumnID.TabIndex = 4
        Me.TXT_TablColumnID.Text = "TXT_TablColumnID"
        '
        'Check_StolbecZadanie
        '
        Me.Check_StolbecZadanie.Location = New Point(3, 55)
        Me.Check_StolbecZadanie.Name = "Check_StolbecZadanie"
        Me.Check_StolbecZadanie.Size = New Size(144, 24)
        Me.Check_StolbecZadanie.TabIndex = 5
        Me.Check_StolbecZadanie.Text = "Check_StolbecZadanie"
        '
        'Check_StolbecNomerStroka
        '
        Me.Check_StolbecNomerStroka.Location = New Point(261, 55)
        Me.Check_StolbecNomerStroka.Name = "Check_StolbecNomerStroka"
        Me.Check_StolbecNomerStroka.Size = New Size(168, 24)
        Me.Check_StolbecNomerStroka.TabIndex = 6
        Me.Check_StolbecNomerStroka.Text = "Check_StolbecNomerStroka"
        '
        'Check_StolbecNomerStranici
        '
        Me.Check_StolbecNomerStranici.Location = New Point(525, 55)
        Me.Check_StolbecNomerStranici.Name = "Check_StolbecNomerStranici"
        Me.Check_StolbecNomerStranici.Size = New Size(180, 24)
        Me.Check_StolbecNomerStranici.TabIndex = 7
        Me.Check_StolbecNomerStranici.Text = "Check_StolbecNomerStranici"
        '
        'Check_StolbecNameBlokU
        '
        Me.Check_StolbecNameBlokU.Location = New Point(3, 85)
        Me.Check_StolbecNameBlokU.Name = "Check_StolbecNameBlokU"
        Me.Check_StolbecNameBlokU.Size = New Size(156, 24)
        Me.Check_StolbecNameBlokU.TabIndex = 8
        Me.Check_StolbecNameBlokU.Text = "Check_StolbecNameBlokU"
        '
        'Check_StolbecNameBlok
        '
        Me.Check_StolbecNameBlok.Location = New Point(261, 85)
        Me.Check_StolbecNameBlok.Name = "Check_StolbecNameBlok"
        Me.Check_StolbecNameBlok.Size = New Size(150, 24)
        Me.Check_StolbecNameBlok.TabIndex = 9
        Me.Check_StolbecNameBlok.Text = "Check_StolbecNameBlok"
        '
        'Check_StolbecShifr
        '
        Me.Check_StolbecShifr.Location = New Point(525, 85)
        Me.Check_StolbecShifr.Name = "Check_StolbecShifr"
        Me.Check_StolbecShifr.Size = New Size(132, 24)
        Me.Check_StolbecShifr.TabIndex = 10
        Me.Check_StolbecShifr.Text = "Check_StolbecShifr"
        '
        'Check_StolbecVsegoListov
        '
        Me.Check_StolbecVsegoListov.Location = New Point(3, 115)
        Me.Check_StolbecVsegoListov.Name = "Check_StolbecVsegoListov"
        Me.Check_StolbecVsegoListov.Size = New Size(168, 24)
        Me.Check_StolbecVsegoListov.TabIndex = 11
        Me.Check_StolbecVsegoListov.Text = "Check_StolbecVsegoListov"
        '
        'Check_StolbecNomerLista
        '
        Me.Check_StolbecNomerLista.Location = New Point(261, 115)
        Me.Check_StolbecNomerLista.Name = "Check_StolbecNomerLista"
        Me.Check_StolbecNomerLista.Size = New Size(162, 24)
        Me.Check_StolbecNomerLista.TabIndex = 12
        Me.Check_StolbecNomerLista.Text = "Check_StolbecNomerLista"
        '
        'Check_StolbecShtampForma
        '
        Me.Check_StolbecShtampForma.Location = New Point(525, 115)
        Me.Check_StolbecShtampForma.Name = "Check_StolbecShtampForma"
        Me.Check_StolbecShtampForma.Size = New Size(168, 24)
        Me.Check_StolbecShtampForma.TabIndex = 13
        Me.Check_StolbecShtampForma.Text = "Check_StolbecShtampForma"
        '
        'Check_StolbecPokazatRamku
        '
        Me.Check_StolbecPokazatRamku.Location = New Point(3, 145)
        Me.Check_StolbecPokazatRamku.Name = "Check_StolbecPokazatRamku"
        Me.Check_StolbecPokazatRamku.Size = New Size(174, 24)
        Me.Check_StolbecPokazatRamku.TabIndex = 14
        Me.Check_StolbecPokazatRamku.Text = "Check_StolbecPokazatRamku"
        '
        'Check_StolbecAtribut10
        '
        Me.Check_StolbecAtribut10.Location = New Point(261, 145)
        Me.Check_StolbecAtribut10.Name = "Check_StolbecAtribut10"
        Me.Check_StolbecAtribut10.Size = New Size(156, 24)
        Me.Check_StolbecAtribut10.TabIndex = 15
        Me.Check_StolbecAtribut10.Text = "Check_StolbecAtribut10"
        '
        'Check_StolbecNameDoc
        '
        Me.Check_StolbecNameDoc.Location = New Point(525, 145)
        Me.Check_StolbecNameDoc.Name = "Check_StolbecNameDoc"
        Me.Check_StolbecNameDoc.Size = New Size(144, 24)
        Me.Check_StolbecNameDoc.TabIndex = 16
        Me.Check_StolbecNameDoc.Text = "Check_StolbecNameDoc"
        '
        'Check_StolbecNameVkladka
        '
        Me.Check_StolbecNameVkladka.Location = New Point(3, 175)
        Me.Check_StolbecNameVkladka.Name = "Check_StolbecNameVkladka"
        Me.Check_StolbecNameVkladka.Size = New Size(168, 24)
        Me.Check_StolbecNameVkladka.TabIndex = 17
        Me.Check_StolbecNameVkladka.Text = "Check_StolbecNameVkladka"
        '
        'Check_StolbecFormatLista
        '
        Me.Check_StolbecFormatLista.Location = New Point(261, 175)
        Me.Check_StolbecFormatLista.Name = "Check_StolbecFormatLista"
        Me.Check_StolbecFormatLista.Size = New Size(168, 24)
        Me.Check_StolbecFormatLista.TabIndex = 18
        Me.Check_StolbecFormatLista.Text = "Check_StolbecFormatLista"
        '
        'Check_StolbecPechatIliNet
        '
        Me.Check_StolbecPechatIliNet.Location = New Point(525, 175)
        Me.Check_StolbecPechatIliNet.Name = "Check_StolbecPechatIliNet"
        Me.Check_StolbecPechatIliNet.Size = New Size(174, 24)
        Me.Check_StolbecPechatIliNet.TabIndex = 19
        Me.Check_StolbecPechatIliNet.Text = "Check_StolbecPechatIliNet"
        '
        'Check_StolbecPechatNaListe
        '
        Me.Check_StolbecPechatNaListe.Location = New Point(3, 205)
        Me.Check_StolbecPechatNaListe.Name = "Check_StolbecPechatNaListe"
        Me.Check_StolbecPechatNaListe.Size = New Size(180, 24)
        Me.Check_StolbecPechatNaListe.TabIndex = 20
        Me.Check_StolbecPechatNaListe.Text = "Check_StolbecPechatNaListe"
        '
        'Check_StolbecPrinter
        '
        Me.Check_StolbecPrinter.Location = New Point(261, 205)
        Me.Check_StolbecPrinter.Name = "Check_StolbecPrinter"
        Me.Check_StolbecPrinter.Size = New Size(144, 24)
        Me.Check_StolbecPrinter.TabIndex = 21
        Me.Check_StolbecPrinter.Text = "Check_StolbecPrinter"
        '
        'Check_StolbecStilPechati
        '
        Me.Check_StolbecStilPechati.Location = New Point(525, 205)
        Me.Check_StolbecStilPechati.Name = "Check_StolbecStilPechati"
        Me.Check_StolbecStilPechati.Size = New Size(168, 24)
        Me.Check_StolbecStilPechati.TabIndex = 22
        Me.Check_StolbecStilPechati.Text = "Check_StolbecStilPechati"
        '
        'Check_StolbecMashtabPechati
        '
        Me.Check_StolbecMashtabPechati.Location = New Point(3, 235)
        Me.Check_StolbecMashtabPechati.Name = "Check_StolbecMashtabPechati"
        Me.Check_StolbecMashtabPechati.Size = New Size(186, 24)
        Me.Check_StolbecMashtabPechati.TabIndex = 23
        Me.Check_StolbecMashtabPechati.Text = "Check_StolbecMashtabPechati"
        '
        'Check_StolbecSmecheniePechati
        '
        Me.Check_StolbecSmecheniePechati.Location = New Point(261, 235)
        Me.Check_StolbecSmecheniePechati.Name = "Check_StolbecSmecheniePechati"
        Me.Check_StolbecSmecheniePechati.Size = New Size(198, 24)
        Me.Check_StolbecSmecheniePechati.TabIndex = 24
        Me.Check_StolbecSmecheniePechati.Text = "Check_StolbecSmecheniePechati"
        '
        'Check_StolbecNaimenovanie
        '
        Me.Check_StolbecNaimenovanie.Location = New Point(525, 235)
        Me.Check_StolbecNaimenovanie.Name = "Check_StolbecNaimenovanie"
        Me.Check_StolbecNaimenovanie.Size = New Size(174, 24)
        Me.Check_StolbecNaimenovanie.TabIndex = 25
        Me.Check_StolbecNaimenovanie.Text = "Check_StolbecNaimenovanie"
        '
        'Check_StolbecPerevorotLista
        '
        Me.Check_StolbecPerevorotLista.Location = New Point(3, 265)
        Me.Check_StolbecPerevorotLista.Name = "Check_StolbecPerevorotLista"
        Me.Check_StolbecPerevorotLista.Size = New Size(186, 24)
        Me.Check_StolbecPerevorotLista.TabIndex = 26
        Me.Check_StolbecPerevorotLista.Text = "Check_StolbecPerevorotLista"
        '
        'Check_StolbecKolichestvo
        '
        Me.Check_StolbecKolichestvo.Location = New Point(261, 265)
        Me.Check_StolbecKolichestvo.Name = "Check_StolbecKolichestvo"
        Me.Check_StolbecKolichestvo.Size = New Size(168, 24)
        Me.Check_StolbecKolichestvo.TabIndex = 27
        Me.Check_StolbecKolichestvo.Text = "Check_StolbecKolichestvo"
        '
        'Check_StolbecAtribut3
        '
        Me.Check_StolbecAtribut3.Location = New Point(525, 265)
        Me.Check_StolbecAtribut3.Name = "Check_StolbecAtribut3"
        Me.Check_StolbecAtribut3.Size = New Size(150, 24)
        Me.Check_StolbecAtribut3.TabIndex = 28
        Me.Check_StolbecAtribut3.Text = "Check_StolbecAtribut3"
        '
        'Check_StolbecAtribut2
        '
        Me.Check_StolbecAtribut2.Location = New Point(3, 295)
        Me.Check_StolbecAtribut2.Name = "Check_StolbecAtribut2"
        Me.Check_StolbecAtribut2.Size = New Size(150, 24)
        Me.Check_StolbecAtribut2.TabIndex = 29
        Me.Check_StolbecAtribut2.Text = "Check_StolbecAtribut2"
        '
        'Check_StolbecAtribut1
        '
        Me.Check_StolbecAtribut1.Location = New Point(261, 295)
        Me.Check_StolbecAtribut1.Name = "Check_StolbecAtribut1"
        Me.Check_StolbecAtribut1.Size = New Size(150, 24)
        Me.Check_StolbecAtribut1.TabIndex = 30
        Me.Check_StolbecAtribut1.Text = "Check_StolbecAtribut1"
        '
        'Check_StolbecOrientaciaLista
        '
        Me.Check_StolbecOrientaciaLista.Location = New Point(525, 295)
        Me.Check_StolbecOrientaciaLista.Name = "Check_StolbecOrientaciaLista"
        Me.Check_StolbecOrientaciaLista.Size = New Size(192, 24)
        Me.Check_StolbecOrientaciaLista.TabIndex = 31
        Me.Check_StolbecOrientaciaLista.Text = "Check_StolbecOrientaciaLista"
        '
        'Check_StolbecAtribut4
        '
        Me.Check_StolbecAtribut4.Location = New Point(3, 325)
        Me.Check_StolbecAtribut4.Name = "Check_StolbecAtribut4"
        Me.Check_StolbecAtribut4.Size = New Size(150, 24)
        Me.Check_StolbecAtribut4.TabIndex = 32
        Me.Check_StolbecAtribut4.Text = "Check_StolbecAtribut4"
        '
        'Check_StolbecAtribut5
        '
        Me.Check_StolbecAtribut5.Location = New Point(261, 325)
        Me.Check_StolbecAtribut5.Name = "Check_StolbecAtribut5"
        Me.Check_StolbecAtribut5.Size = New Size(150, 24)
        Me.Check_StolbecAtribut5.TabIndex = 33
        Me.Check_StolbecAtribut5.Text = "Check_StolbecAtribut5"
        '
        'Check_StolbecAtribut6
        '
        Me.Check_StolbecAtribut6.Location = New Point(525, 325)
        Me.Check_StolbecAtribut6.Name = "Check_StolbecAtribut6"
        Me.Check_StolbecAtribut6.Size = New Size(150, 24)
        Me.Check_StolbecAtribut6.TabIndex = 34
        Me.Check_StolbecAtribut6.Text = "Check_StolbecAtribut6"
        '
        'Check_StolbecAtribut7
        '
        Me.Check_StolbecAtribut7.Location = New Point(3, 355)
        Me.Check_StolbecAtribut7.Name = "Check_StolbecAtribut7"
        Me.Check_StolbecAtribut7.Size = New Size(150, 24)
        Me.Check_StolbecAtribut7.TabIndex = 35
        Me.Check_StolbecAtribut7.Text = "Check_StolbecAtribut7"
        '
        'Check_StolbecAtribut8
        '
        Me.Check_StolbecAtribut8.Location = New Point(261, 355)
        Me.Check_StolbecAtribut8.Name = "Check_StolbecAtribut8"
        Me.Check_StolbecAtribut8.Size = New Size(150, 24)
        Me.Check_StolbecAtribut8.TabIndex = 36
        Me.Check_StolbecAtribut8.Text = "Check_StolbecAtribut8"
        '
        'Check_StolbecAtribut9
        '
        Me.Check_StolbecAtribut9.Location = New Point(525, 355)
        Me.Check_StolbecAtribut9.Name = "Check_StolbecAtribut9"
        Me.Check_StolbecAtribut9.Size = New Size(150, 24)
        Me.Check_StolbecAtribut9.TabIndex = 37
        Me.Check_StolbecAtribut9.Text = "Check_StolbecAtribut9"
        '
        'Check_StolbecIDRamkaREVERSFORMAT
        '
        Me.Check_StolbecIDRamkaREVERSFORMAT.Location = New Point(3, 385)
        Me.Check_StolbecIDRamkaREVERSFORMAT.Name = "Check_StolbecIDRamkaREVERSFORMAT"
        Me.Check_StolbecIDRamkaREVERSFORMAT.Size = New Size(216, 24)
        Me.Check_StolbecIDRamkaREVERSFORMAT.TabIndex = 38
        Me.Check_StolbecIDRamkaREVERSFORMAT.Text = "Check_StolbecIDRamkaREVERSFORMAT"
        '
        'Check_StolbecIDRamka
        '
        Me.Check_StolbecIDRamka.Location = New Point(261, 385)
        Me.Check_StolbecIDRamka.Name = "Check_StolbecIDRamka"
        Me.Check_StolbecIDRamka.Size = New Size(144, 24)
        Me.Check_StolbecIDRamka.TabIndex = 39
        Me.Check_StolbecIDRamka.Text = "Check_StolbecIDRamka"
        '
        'Check_StolbecNomerNameDoc
        '
        Me.Check_StolbecNomerNameDoc.Location = New Point(525, 385)
        Me.Check_StolbecNomerNameDoc.Name = "Check_StolbecNomerNameDoc"
        Me.Check_StolbecNomerNameDoc.Size = New Size(174, 24)
        Me.Check_StolbecNomerNameDoc.TabIndex = 40
        Me.Check_StolbecNomerNameDoc.Text = "Check_StolbecNomerNameDoc"
        '
        'Check_StolbecNomerVkladka
        '
        Me.Check_StolbecNomerVkladka.Location = New Point(3, 415)
        Me.Check_StolbecNomerVkladka.Name = "Check_StolbecNomerVkladka"
        Me.Check_StolbecNomerVkladka.Size = New Size(174, 24)
        Me.Check_StolbecNomerVkladka.TabIndex = 41
        Me.Check_StolbecNomerVkladka.Text = "Check_StolbecNomerVkladka"
        '
        'Check_StolbecIDRamkaBlock
        '
        Me.Check_StolbecIDRamkaBlock.Location = New Point(261, 415)
        Me.Check_StolbecIDRamkaBlock.Name = "Check_StolbecIDRamkaBlock"
        Me.Check_StolbecIDRamkaBlock.Size = New Size(174, 24)
        Me.Check_StolbecIDRamkaBlock.TabIndex = 42
        Me.Check_StolbecIDRamkaBlock.Text = "Check_StolbecIDRamkaBlock"
        '
        'Check_StolbecMashtabSPDSCSOFT
        '
        Me.Check_StolbecMashtabSPDSCSOFT.Location = New Point(525, 415)
        Me.Check_StolbecMashtabSPDSCSOFT.Name = "Check_StolbecMashtabSPDSCSOFT"
        Me.Check_StolbecMashtabSPDSCSOFT.Size = New Size(198, 24)
        Me.Check_StolbecMashtabSPDSCSOFT.TabIndex = 43
        Me.Check_StolbecMashtabSPDSCSOFT.Text = "Check_StolbecMashtabSPDSCSOFT"
        '
        'Check_StolbecMashtabRamki
        '
        Me.Check_StolbecMashtabRamki.Location = New Point(3, 445)
        Me.Check_StolbecMashtabRamki.Name = "Check_StolbecMashtabRamki"
        Me.Check_StolbecMashtabRamki.Size = New Size(174, 24)
        Me.Check_StolbecMashtabRamki.TabIndex = 44
        Me.Check_StolbecMashtabRamki.Text = "Check_StolbecMashtabRamki"
        '
        'Check_StolbecDrawingFolder
        '
        Me.Check_StolbecDrawingFolder.Location = New Point(261, 445)
        Me.Check_StolbecDrawingFolder.Name = "Check_StolbecDrawingFolder"
        Me.Check_StolbecDrawingFolder.Size = New Size(180, 24)
        Me.Check_StolbecDrawingFolder.TabIndex = 45
        Me.Check_StolbecDrawingFolder.Text = "Check_StolbecDrawingFolder"
        '
        'Check_StolbecOtstupSnizuRamki
        '
        Me.Check_StolbecOtstupSnizuRamki.Location = New Point(525, 445)
        Me.Check_StolbecOtstupSnizuRamki.Name = "Check_StolbecOtstupSnizuRamki"
        Me.Check_StolbecOtstupSnizuRamki.Size = New Size(198, 24)
        Me.Check_StolbecOtstupSnizuRamki.TabIndex = 46
        Me.Check_StolbecOtstupSnizuRamki.Text = "Check_StolbecOtstupSnizuRamki"
        '
        'Check_StolbecIDRamkaSPDSCSOFT
        '
        Me.Check_StolbecIDRamkaSPDSCSOFT.Location = New Point(3, 475)
        Me.Check_StolbecIDRamkaSPDSCSOFT.Name = "Check_StolbecIDRamkaSPDSCSOFT"
        Me.Check_StolbecIDRamkaSPDSCSOFT.Size = New Size(198, 24)
        Me.Check_StolbecIDRamkaSPDSCSOFT.TabIndex = 47
        Me.Check_StolbecIDRamkaSPDSCSOFT.Text = "Check_StolbecIDRamkaSPDSCSOFT"
        '
        'Check_StolbecVisotaNomerStranici
        '
        Me.Check_StolbecVisotaNomerStranici.Location = New Point(261, 475)
        Me.Check_StolbecVisotaNomerStranici.Name = "Check_StolbecVisotaNomerStranici"
        Me.Check_StolbecVisotaNomerStranici.Size = New Size(216, 24)
        Me.Check_StolbecVisotaNomerStranici.TabIndex = 48
        Me.Check_StolbecVisotaNomerStranici.Text = "Check_StolbecVisotaNomerStranici"
        '
        'Check_StolbecStilNomerStranici
        '
        Me.Check_StolbecStilNomerStranici.Location = New Point(525, 475)
        Me.Check_StolbecStilNomerStranici.Name = "Check_StolbecStilNomerStranici"
        Me.Check_StolbecStilNomerStranici.Size = New Size(204, 24)
        Me.Check_StolbecStilNomerStranici.TabIndex = 49
        Me.Check_StolbecStilNomerStranici.Text = "Check_StolbecStilNomerStranici"
        '
        'Check_StolbecVisotaShifr
        '
        Me.Check_StolbecVisotaShifr.Location = New Point(3, 505)
        Me.Check_StolbecVisotaShifr.Name = "Check_StolbecVisotaShifr"
        Me.Check_StolbecVisotaShifr.Size = New Size(168, 24)
        Me.Check_StolbecVisotaShifr.TabIndex = 50
        Me.Check_StolbecVisotaShifr.Text = "Check_StolbecVisotaShifr"
        '
        'Check_StolbecStilShifr
        '
        Me.Check_StolbecStilShifr.Location = New Point(261, 505)
        Me.Check_StolbecStilShifr.Name = "Check_StolbecStilShifr"
        Me.Check_StolbecStilShifr.Size = New Size(156, 24)
        Me.Check_StolbecStilShifr.TabIndex = 51
        Me.Check_StolbecStilShifr.Text = "Check_StolbecStilShifr"
        '
        'Check_StolbecVisotaNaimenovanie
        '
        Me.Check_StolbecVisotaNaimenovanie.Location = New Point(525, 505)
        Me.Check_StolbecVisotaNaimenovanie.Name = "Check_StolbecVisotaNaimenovanie"
        Me.Check_StolbecVisotaNaimenovanie.Size = New Size(210, 24)
        Me.Check_StolbecVisotaNaimenovanie.TabIndex = 52
        Me.Check_StolbecVisotaNaimenovanie.Text = "Check_StolbecVisotaNaimenovanie"
        '
        'Check_StolbecStilNaimenovanie
        '
        Me.Check_StolbecStilNaimenovanie.Location = New Point(3, 535)
        Me.Check_StolbecStilNaimenovanie.Name = "Check_StolbecStilNaimenovanie"
        Me.Check_StolbecStilNaimenovanie.Size = New Size(198, 24)
        Me.Check_StolbecStilNaimenovanie.TabIndex = 53
        Me.Check_StolbecStilNaimenovanie.Text = "Check_StolbecStilNaimenovanie"
        '
        'Check_StolbecVisotaVsegoListov
        '
        Me.Check_StolbecVisotaVsegoListov.Location = New Point(261, 535)
        Me.Check_StolbecVisotaVsegoListov.Name = "Check_StolbecVisotaVsegoListov"
        Me.Check_StolbecVisotaVsegoListov.Size = New Size(204, 24)
        Me.Check_StolbecVisotaVsegoListov.TabIndex = 54
        Me.Check_StolbecVisotaVsegoListov.Text = "Check_StolbecVisotaVsegoListov"
        '
        'Check_StolbecStilVsegoListov
        '
        Me.Check_StolbecStilVsegoListov.Location = New Point(525, 535)
        Me.Check_StolbecStilVsegoListov.Name = "Check_StolbecStilVsegoListov"
        Me.Check_StolbecStilVsegoListov.Size = New Size(192, 24)
        Me.Check_StolbecStilVsegoListov.TabIndex = 55
        Me.Check_StolbecStilVsegoListov.Text = "Check_StolbecStilVsegoListov"
        '
        'Check_StolbecVisotaNomerLista
        '
        Me.Check_StolbecVisotaNomerLista.Location = New Point(3, 565)
        Me.Check_StolbecVisotaNomerLista.Name = "Check_StolbecVisotaNomerLista"
        Me.Check_StolbecVisotaNomerLista.Size = New Size(198, 24)
        Me.Check_StolbecVisotaNomerLista.TabIndex = 56
        Me.Check_StolbecVisotaNomerLista.Text = "Check_StolbecVisotaNomerLista"
        '
        'Check_StolbecStilNomerLista
        '
        Me.Check_StolbecStilNomerLista.Location = New Point(261, 565)
        Me.Check_StolbecStilNomerLista.Name = "Check_StolbecStilNomerLista"
        Me.Check_StolbecStilNomerLista.Size = New Size(186, 24)
        Me.Check_StolbecStilNomerLista.TabIndex = 57
        Me.Check_StolbecStilNomerLista.Text = "Check_StolbecStilNomerLista"
        '
        'Check_StolbecRamkaObject
        '
        Me.Check_StolbecRamkaObject.Location = New Point(525, 565)
        Me.Check_StolbecRamkaObject.Name = "Check_StolbecRamkaObject"
        Me.Check_StolbecRamkaObject.Size = New Size(168, 24)
        Me.Check_StolbecRamkaObject.TabIndex = 58
        Me.Check_StolbecRamkaObject.Text = "Check_StolbecRamkaObject"
        '
        'Check_StolbecRamkaSloi
        '
        Me.Check_StolbecRamkaSloi.Location = New Point(3, 595)
        Me.Check_StolbecRamkaSloi.Name = "Check_StolbecRamkaSloi"
        Me.Check_StolbecRamkaSloi.Size = New Size(156, 24)
        Me.Check_StolbecRamkaSloi.TabIndex = 59
        Me.Check_StolbecRamkaSloi.Text = "Check_StolbecRamkaSloi"
        '
        'Check_StolbecNameBlokaNomerStranici
        '
        Me.Check_StolbecNameBlokaNomerStranici.Location = New Point(261, 595)
        Me.Check_StolbecNameBlokaNomerStranici.Name = "Check_StolbecNameBlokaNomerStranici"
        Me.Check_StolbecNameBlokaNomerStranici.Size = New Size(234, 24)
        Me.Check_StolbecNameBlokaNomerStranici.TabIndex = 60
        Me.Check_StolbecNameBlokaNomerStranici.Text = "Check_StolbecNameBlokaNomerStranici"
        '
        'Check_StolbecIDblokaNomerStranici
        '
        Me.Check_StolbecIDblokaNomerStranici.Location = New Point(525, 595)
        Me.Check_StolbecIDblokaNomerStranici.Name = "Check_StolbecIDblokaNomerStranici"
        Me.Check_StolbecIDblokaNomerStranici.Size = New Size(222, 24)
        Me.Check_StolbecIDblokaNomerStranici.TabIndex = 61
        Me.Check_StolbecIDblokaNomerStranici.Text = "Check_StolbecIDblokaNomerStranici"
        '
        'Check_StolbecIDtextaNomerStranici
        '
        Me.Check_StolbecIDtextaNomerStranici.Location = New Point(3, 625)
        Me.Check_StolbecIDtextaNomerStranici.Name = "Check_StolbecIDtextaNomerStranici"
        Me.Check_StolbecIDtextaNomerStranici.Size = New Size(222, 24)
        Me.Check_StolbecIDtextaNomerStranici.TabIndex = 62
        Me.Check_StolbecIDtextaNomerStranici.Text = "Check_StolbecIDtextaNomerStranici"
        '
        'Check_StolbecNameAtributaNomerStranici
        '
        Me.Check_StolbecNameAtributaNomerStranici.Location = New Point(261, 625)
        Me.Check_StolbecNameAtributaNomerStranici.Name = "Check_StolbecNameAtributaNomerStranici"
        Me.Check_StolbecNameAtributaNomerStranici.Size = New Size(252, 24)
        Me.Check_StolbecNameAtributaNomerStranici.TabIndex = 63
        Me.Check_StolbecNameAtributaNomerStranici.Text = "Check_StolbecNameAtributaNomerStranici"
        '
        'Check_StolbecNameBlokaShifr
        '
        Me.Check_StolbecNameBlokaShifr.Location = New Point(525, 625)
        Me.Check_StolbecNameBlokaShifr.Name = "Check_StolbecNameBlokaShifr"
        Me.Check_StolbecNameBlokaShifr.Size = New Size(186, 24)
        Me.Check_StolbecNameBlokaShifr.TabIndex = 64
        Me.Check_StolbecNameBlokaShifr.Text = "Check_StolbecNameBlokaShifr"
        '
        'Check_StolbecIDblokaShifr
        '
        Me.Check_StolbecIDblokaShifr.Location = New Point(3, 655)
        Me.Check_StolbecIDblokaShifr.Name = "Check_StolbecIDblokaShifr"
        Me.Check_StolbecIDblokaShifr.Size = New Size(174, 24)
        Me.Check_StolbecIDblokaShifr.TabIndex = 65
        Me.Check_StolbecIDblokaShifr.Text = "Check_StolbecIDblokaShifr"
        '
        'Check_StolbecIDtextaShifr
        '
        Me.Check_StolbecIDtextaShifr.Location = New Point(261, 655)
        Me.Check_StolbecIDtextaShifr.Name = "Check_StolbecIDtextaShifr"
        Me.Check_StolbecIDtextaShifr.Size = New Size(174, 24)
        Me.Check_StolbecIDtextaShifr.TabIndex = 66
        Me.Check_StolbecIDtextaShifr.Text = "Check_StolbecIDtextaShifr"
        '
        'Check_StolbecNameAtributaShifr
        '
        Me.Check_StolbecNameAtributaShifr.Location = New Point(525, 655)
        Me.Check_StolbecNameAtributaShifr.Name = "Check_StolbecNameAtributaShifr"
        Me.Check_StolbecNameAtributaShifr.Size = New Size(204, 24)
        Me.Check_StolbecNameAtributaShifr.TabIndex = 67
        Me.Check_StolbecNameAtributaShifr.Text = "Check_StolbecNameAtributaShifr"
        '
        'Check_StolbecNameBlokaNaimenovanie
        '
        Me.Check_StolbecNameBlokaNaimenovanie.Location = New Point(3, 685)
        Me.Check_StolbecNameBlokaNaimenovanie.Name = "Check_StolbecNameBlokaNaimenovanie"
        Me.Check_StolbecNameBlokaNaimenovanie.Size = New Size(228, 24)
        Me.Check_StolbecNameBlokaNaimenovanie.TabIndex = 68
        Me.Check_StolbecNameBlokaNaimenovanie.Text = "Check_StolbecNameBlokaNaimenovanie"
        '
        'Check_StolbecIDblokaNaimenovanie
        '
        Me.Check_StolbecIDblokaNaimenovanie.Location = New Point(261, 685)
        Me.Check_StolbecIDblokaNaimenovanie.Name = "Check_StolbecIDblokaNaimenovanie"
        Me.Check_StolbecIDblokaNaimenovanie.Size = New Size(216, 24)
        Me.Check_StolbecIDblokaNaimenovanie.TabIndex = 69
        Me.Check_StolbecIDblokaNaimenovanie.Text = "Check_StolbecIDblokaNaimenovanie"
        '
        'Check_StolbecIDtextaNaimenovanie
        '
        Me.Check_StolbecIDtextaNaimenovanie.Location = New Point(525, 685)
        Me.Check_StolbecIDtextaNaimenovanie.Name = "Check_StolbecIDtextaNaimenovanie"
        Me.Check_StolbecIDtextaNaimenovanie.Size = New Size(216, 24)
        Me.Check_StolbecIDtextaNaimenovanie.TabIndex = 70
        Me.Check_StolbecIDtextaNaimenovanie.Text = "Check_StolbecIDtextaNaimenovanie"
        '
        'Check_StolbecNameAtributaNaimenovanie
        '
        Me.Check_StolbecNameAtributaNaimenovanie.Location = New Point(3, 715)
        Me.Check_StolbecNameAtributaNaimenovanie.Name = "Check_StolbecNameAtributaNaimenovanie"
        Me.Check_StolbecNameAtributaNaimenovanie.Size = New Size(246, 24)
        Me.Check_StolbecNameAtributaNaimenovanie.TabIndex = 71
        Me.Check_StolbecNameAtributaNaimenovanie.Text = "Check_StolbecNameAtributaNaimenovanie"
        '
        'Check_StolbecIDtextaNomerLista
        '
        Me.Check_StolbecIDtextaNomerLista.Location = New Point(261, 715)
        Me.Check_StolbecIDtextaNomerLista.Name = "Check_StolbecIDtextaNomerLista"
        Me.Check_StolbecIDtextaNomerLista.Size = New Size(204, 24)
        Me.Check_StolbecIDtextaNomerLista.TabIndex = 72
        Me.Check_StolbecIDtextaNomerLista.Text = "Check_StolbecIDtextaNomerLista"
        '
        'Check_StolbecIDblokaNomerLista
        '
        Me.Check_StolbecIDblokaNomerLista.Location = New Point(525, 715)
        Me.Check_StolbecIDblokaNomerLista.Name = "Check_StolbecIDblokaNomerLista"
        Me.Check_StolbecIDblokaNomerLista.Size = New Size(204, 24)
        Me.Check_StolbecIDblokaNomerLista.TabIndex = 73
        Me.Check_StolbecIDblokaNomerLista.Text = "Check_StolbecIDblokaNomerLista"
        '
        'Check_StolbecNameBlokaNomerLista
        '
        Me.Check_StolbecNameBlokaNomerLista.Location = New Point(3, 745)
        Me.Check_StolbecNameBlokaNomerLista.Name = "Check_StolbecNameBlokaNomerLista"
        Me.Check_StolbecNameBlokaNomerLista.Size = New Size(216, 24)
        Me.Check_StolbecNameBlokaNomerLista.TabIndex = 74
        Me.Check_StolbecNameBlokaNomerLista.Text = "Check_StolbecNameBlokaNomerLista"
        '
        'Check_StolbecNameAtributaNomerLista
        '
        Me.Check_StolbecNameAtributaNomerLista.Location = New Point(261, 745)
        Me.Check_StolbecNameAtributaNomerLista.Name = "Check_StolbecNameAtributaNomerLista"
        Me.Check_StolbecNameAtributaNomerLista.Size = New Size(234, 24)
        Me.Check_StolbecNameAtributaNomerLista.TabIndex = 75
        Me.Check_StolbecNameAtributaNomerLista.Text = "Check_StolbecNameAtributaNomerLista"
        '
        'Check_StolbecNameAtributaVsegoListov
        '
        Me.Check_StolbecNameAtributaVsegoListov.Location = New Point(525, 745)
        Me.Check_StolbecNameAtributaVsegoListov.Name = "Check_StolbecNameAtributaVsegoListov"
        Me.Check_StolbecNameAtributaVsegoListov.Size = New Size(240, 24)
        Me.Check_StolbecNameAtributaVsegoListov.TabIndex = 76
        Me.Check_StolbecNameAtributaVsegoListov.Text = "Check_StolbecNameAtributaVsegoListov"
        '
        'Check_StolbecIDtextaVsegoListov
        '
        Me.Check_StolbecIDtextaVsegoListov.Location = New Point(3, 775)
        Me.Check_StolbecIDtextaVsegoListov.Name = "Check_StolbecIDtextaVsegoListov"
        Me.Check_StolbecIDtextaVsegoListov.Size = New Size(210, 24)
        Me.Check_StolbecIDtextaVsegoListov.TabIndex = 77
        Me.Check_StolbecIDtextaVsegoListov.Text = "Check_StolbecIDtextaVsegoListov"
        '
        'Check_StolbecIDblokaVsegoListov
        '
        Me.Check_StolbecIDblokaVsegoListov.Location = New Point(261, 775)
        Me.Check_StolbecIDblokaVsegoListov.Name = "Check_StolbecIDblokaVsegoListov"
        Me.Check_StolbecIDblokaVsegoListov.Size = New Size(210, 24)
        Me.Check_StolbecIDblokaVsegoListov.TabIndex = 78
        Me.Check_StolbecIDblokaVsegoListov.Text = "Check_StolbecIDblokaVsegoListov"
        '
        'Check_StolbecNameBlokaVsegoListov
        '
        Me.Check_StolbecNameBlokaVsegoListov.Location = New Point(525, 775)
        Me.Check_StolbecNameBlokaVsegoListov.Name = "Check_StolbecNameBlokaVsegoListov"
        Me.Check_StolbecNameBlokaVsegoListov.Size = New Size(222, 24)
        Me.Check_StolbecNameBlokaVsegoListov.TabIndex = 79
        Me.Check_StolbecNameBlokaVsegoListov.Text = "Check_StolbecNameBlokaVsegoListov"
        '
        'Check_StolbecPrintPointY2
        '
        Me.Check_StolbecPrintPointY2.Location = New Point(3, 805)
        Me.Check_StolbecPrintPointY2.Name = "Check_StolbecPrintPointY2"
        Me.Check_StolbecPrintPointY2.Size = New Size(174, 24)
        Me.Check_StolbecPrintPointY2.TabIndex = 80
        Me.Check_StolbecPrintPointY2.Text = "Check_StolbecPrintPointY2"
        '
        'Check_StolbecPrintPointX2
        '
        Me.Check_StolbecPrintPointX2.Location = New Point(261, 805)
        Me.Check_StolbecPrintPointX2.Name = "Check_StolbecPrintPointX2"
        Me.Check_StolbecPrintPointX2.Size = New Size(174, 24)
        Me.Check_StolbecPrintPointX2.TabIndex = 81
        Me.Check_StolbecPrintPointX2.Text = "Check_StolbecPrintPointX2"
        '
        'Check_StolbecPrintPointY1
        '
        Me.Check_StolbecPrintPointY1.Location = New Point(525, 805)
        Me.Check_StolbecPrintPointY1.Name = "Check_StolbecPrintPointY1"
        Me.Check_StolbecPrintPointY1.Size = New Size(174, 24)
        Me.Check_StolbecPrintPointY1.TabIndex = 82
        Me.Check_StolbecPrintPointY1.Text = "Check_StolbecPrintPointY1"
        '
        'Check_StolbecPrintPointX1
        '
        Me.Check_StolbecPrintPointX1.Location = New Point(3, 835)
        Me.Check_StolbecPrintPointX1.Name = "Check_StolbecPrintPointX1"
        Me.Check_StolbecPrintPointX1.Size = New Size(174, 24)
        Me.Check_StolbecPrintPointX1.TabIndex = 83
        Me.Check_StolbecPrintPointX1.Text = "Check_StolbecPrintPointX1"
        '
        'Check_StolbecTochnoMaxUgolTochkaX
        '
        Me.Check_StolbecTochnoMaxUgolTochkaX.Location = New Point(261, 835)
        Me.Check_StolbecTochnoMaxUgolTochkaX.Name = "Check_StolbecTochnoMaxUgolTochkaX"
        Me.Check_StolbecTochnoMaxUgolTochkaX.Size = New Size(222, 24)
        Me.Check_StolbecTochnoMaxUgolTochkaX.TabIndex = 84
        Me.Check_StolbecTochnoMaxUgolTochkaX.Text = "Check_StolbecTochnoMaxUgolTochkaX"
        '
        'Check_StolbecTochnoMaxUgolTochkaY
        '
        Me.Check_StolbecTochnoMaxUgolTochkaY.Location = New Point(525, 835)
        Me.Check_StolbecTochnoMaxUgolTochkaY.Name = "Check_StolbecTochnoMaxUgolTochkaY"
        Me.Check_StolbecTochnoMaxUgolTochkaY.Size = New Size(222, 24)
        Me.Check_StolbecTochnoMaxUgolTochkaY.TabIndex = 85
        Me.Check_StolbecTochnoMaxUgolTochkaY.Text = "Check_StolbecTochnoMaxUgolTochkaY"
        '
        'Check_StolbecTochnoMinUgolTochkaX
        '
        Me.Check_StolbecTochnoMinUgolTochkaX.Location = New Point(3, 865)
        Me.Check_StolbecTochnoMinUgolTochkaX.Name = "Check_StolbecTochnoMinUgolTochkaX"
        Me.Check_StolbecTochnoMinUgolTochkaX.Size = New Size(222, 24)
        Me.Check_StolbecTochnoMinUgolTochkaX.TabIndex = 86
        Me.Check_StolbecTochnoMinUgolTochkaX.Text = "Check_StolbecTochnoMinUgolTochkaX"
        '
        'Check_StolbecTochnoMinUgolTochkaY
        '
        Me.Check_StolbecTochnoMinUgolTochkaY.Location = New Point(261, 865)
        Me.Check_StolbecTochnoMinUgolTochkaY.Name = "Check_StolbecTochnoMinUgolTochkaY"
        Me.Check_StolbecTochnoMinUgolTochkaY.Size = New Size(222, 24)
        Me.Check_StolbecTochnoMinUgolTochkaY.TabIndex = 87
        Me.Check_StolbecTochnoMinUgolTochkaY.Text = "Check_StolbecTochnoMinUgolTochkaY"
        '
        'Check_StolbecPoiskKopiaCeloeMaxZnacX
        '
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX.Location = New Point(525, 865)
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX.Name = "Check_StolbecPoiskKopiaCeloeMaxZnacX"
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX.Size = New Size(240, 24)
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX.TabIndex = 88
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacX.Text = "Check_StolbecPoiskKopiaCeloeMaxZnacX"
        '
        'Check_StolbecPoiskKopiaCeloeMaxZnacY
        '
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY.Location = New Point(3, 895)
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY.Name = "Check_StolbecPoiskKopiaCeloeMaxZnacY"
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY.Size = New Size(240, 24)
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY.TabIndex = 89
        Me.Check_StolbecPoiskKopiaCeloeMaxZnacY.Text = "Check_StolbecPoiskKopiaCeloeMaxZnacY"
        '
        'Check_StolbecPoiskKopiaCeloeMinZnacX
        '
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX.Location = New Point(261, 895)
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX.Name = "Check_StolbecPoiskKopiaCeloeMinZnacX"
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX.Size = New Size(240, 24)
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX.TabIndex = 90
        Me.Check_StolbecPoiskKopiaCeloeMinZnacX.Text = "Check_StolbecPoiskKopiaCeloeMinZnacX"
        '
        'Check_StolbecPoiskKopiaCeloeMinZnacY
        '
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY.Location = New Point(525, 895)
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY.Name = "Check_StolbecPoiskKopiaCeloeMinZnacY"
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY.Size = New Size(240, 24)
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY.TabIndex = 91
        Me.Check_StolbecPoiskKopiaCeloeMinZnacY.Text = "Check_StolbecPoiskKopiaCeloeMinZnacY"
        '
        'Check_StolbecPoiskKopiaCeloeRamkaDlina
        '
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina.Location = New Point(3, 925)
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina.Name = "Check_StolbecPoiskKopiaCeloeRamkaDlina"
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina.Size = New Size(252, 24)
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina.TabIndex = 92
        Me.Check_StolbecPoiskKopiaCeloeRamkaDlina.Text = "Check_StolbecPoiskKopiaCeloeRamkaDlina"
        '
        'Check_StolbecPoiskKopiaCeloeRamkaVisota
        '
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota.Location = New Point(261, 925)
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota.Name = "Check_StolbecPoiskKopiaCeloeRamkaVisota"
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota.Size = New Size(258, 24)
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota.TabIndex = 93
        Me.Check_StolbecPoiskKopiaCeloeRamkaVisota.Text = "Check_StolbecPoiskKopiaCeloeRamkaVisota"
        '
        'Check_StolbecSortMinCoordY
        '
        Me.Check_StolbecSortMinCoordY.Location = New Point(525, 925)
        Me.Check_StolbecSortMinCoordY.Name = "Check_StolbecSortMinCoordY"
        Me.Check_StolbecSortMinCoordY.Size = New Size(180, 24)
        Me.Check_StolbecSortMinCoordY.TabIndex = 94
        Me.Check_StolbecSortMinCoordY.Text = "Check_StolbecSortMinCoordY"
        '
        'Check_StolbecSortMinCoordX
        '
        Me.Check_StolbecSortMinCoordX.Location = New Point(3, 955)
        Me.Check_StolbecSortMinCoordX.Name = "Check_StolbecSortMinCoordX"
        Me.Check_StolbecSortMinCoordX.Size = New Size(180, 24)
        Me.Check_StolbecSortMinCoordX.TabIndex = 95
        Me.Check_StolbecSortMinCoordX.Text = "Check_StolbecSortMinCoordX"
        '
        'Check_StolbecDrawingSave
        '
        Me.Check_StolbecDrawingSave.Location = New Point(261, 955)
        Me.Check_StolbecDrawingSave.Name = "Check_StolbecDrawingSave"
        Me.Check_StolbecDrawingSave.Size = New Size(168, 24)
        Me.Check_StolbecDrawingSave.TabIndex = 96
        Me.Check_StolbecDrawingSave.Text = "Check_StolbecDrawingSave"
        '
        'Check_StolbecPrirostLista
        '
        Me.Check_StolbecPrirostLista.Location = New Point(525, 955)
        Me.Check_StolbecPrirostLista.Name = "Check_StolbecPrirostLista"
        Me.Check_StolbecPrirostLista.Size = New Size(174, 24)
        Me.Check_StolbecPrirostLista.TabIndex = 97
        Me.Check_StolbecPrirostLista.Text = "Check_StolbecPrirostLista"
        '
        'Check_StolbecDrawingFullPut
        '
        Me.Check_StolbecDrawingFullPut.Location = New Point(3, 985)
        Me.Check_StolbecDrawingFullPut.Name = "Check_StolbecDrawingFullPut"
        Me.Check_StolbecDrawingFullPut.Size = New Size(186, 24)
        Me.Check_StolbecDrawingFullPut.TabIndex = 98
        Me.Check_StolbecDrawingFullPut.Text = "Check_StolbecDrawingFullPut"
        '
        'Check_StolbecDrawingNameRashirenie
        '
        Me.Check_StolbecDrawingNameRashirenie.Location = New Point(261, 985)
        Me.Check_StolbecDrawingNameRashirenie.Name = "Check_StolbecDrawingNameRashirenie"
        Me.Check_StolbecDrawingNameRashirenie.Size = New Size(228, 24)
        Me.Check_StolbecDrawingNameRashirenie.TabIndex = 99
        Me.Check_StolbecDrawingNameRashirenie.Text = "Check_StolbecDrawingNameRashirenie"
        '
        'Check_StolbecDrawingName
        '
        Me.Check_StolbecDrawingName.Location = New Point(525, 985)
        Me.Check_StolbecDrawingName.Name = "Check_StolbecDrawingName"
        Me.Check_StolbecDrawingName.Size = New Size(168, 24)
        Me.Check_StolbecDrawingName.TabIndex = 100
        Me.Check_StolbecDrawingName.Text = "Check_StolbecDrawingName"
        '
        'Check_StolbecDrawingRashirenie
        '
        Me.Check_StolbecDrawingRashirenie.Location = New Point(3, 1015)
        Me.Check_StolbecDrawingRashirenie.Name = "Check_StolbecDrawingRashirenie"
        Me.Check_StolbecDrawingRashirenie.Size = New Size(204, 24)
        Me.Check_StolbecDrawingRashirenie.TabIndex = 101
        Me.Check_StolbecDrawingRashirenie.Text = "Check_StolbecDrawingRashirenie"
        '
        'Check_StolbecRevizia
        '
        Me.Check_StolbecRevizia.Location = New Point(261, 1015)
        Me.Check_StolbecRevizia.Name = "Check_StolbecRevizia"
        Me.Check_StolbecRevizia.Size = New Size(144, 24)
        Me.Check_StolbecRevizia.TabIndex = 102
        Me.Check_StolbecRevizia.Text = "Check_StolbecRevizia"
        '
        'Check_StolbecIDblokaRevizia
        '
        Me.Check_StolbecIDblokaRevizia.Location = New Point(525, 1015)
        Me.Check_StolbecIDblokaRevizia.Name = "Check_StolbecIDblokaRevizia"
        Me.Check_StolbecIDblokaRevizia.Size = New Size(186, 24)
        Me.Check_StolbecIDblokaRevizia.TabIndex = 103
        Me.Check_StolbecIDblokaRevizia.Text = "Check_StolbecIDblokaRevizia"
        '
        'Check_StolbecNameBlokaRevizia
        '
        Me.Check_StolbecNameBlokaRevizia.Location = New Point(3, 1045)
        Me.Check_StolbecNameBlokaRevizia.Name = "Check_StolbecNameBlokaRevizia"
        Me.Check_StolbecNameBlokaRevizia.Size = New Size(198, 24)
        Me.Check_StolbecNameBlokaRevizia.TabIndex = 104
        Me.Check_StolbecNameBlokaRevizia.Text = "Check_StolbecNameBlokaRevizia"
        '
        'Check_StolbecNameAtributaRevizia
        '
        Me.Check_StolbecNameAtributaRevizia.Location = New Point(261, 1045)
        Me.Check_StolbecNameAtributaRevizia.Name = "Check_StolbecNameAtributaRevizia"
        Me.Check_StolbecNameAtributaRevizia.Size = New Size(216, 24)
        Me.Check_StolbecNameAtributaRevizia.TabIndex = 105
        Me.Check_StolbecNameAtributaRevizia.Text = "Check_StolbecNameAtributaRevizia"
        '
        'FOknoStolbci
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(932, 633)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FOknoStolbci"
        Me.Text = "FOknoStolbci"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
