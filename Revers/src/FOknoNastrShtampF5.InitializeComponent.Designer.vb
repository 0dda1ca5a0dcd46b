Partial Class FOknoNastrShtampF5
    Inherits System.Windows.Forms.Form

    'NOTE: для следующей процедуры требуется Конструктор форм Windows
    'Для ее изменения используйте Конструктор форм Windows.  
    'В редакторе исходного кода изменить ее нельзя.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrShtampF5))
        Me.Text_VsegoListovRadX = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieRadX = New System.Windows.Forms.TextBox()
        Me.Frame_PoiskShtamp = New System.Windows.Forms.GroupBox()
        Me.TXT_Galochki = New System.Windows.Forms.Label()
        Me.Frame_Forma5 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TXT_VramkeVsego1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Text_User2RadX = New System.Windows.Forms.TextBox()
        Me.Text_User2X = New System.Windows.Forms.TextBox()
        Me.Text_User3RadX = New System.Windows.Forms.TextBox()
        Me.Text_User3X = New System.Windows.Forms.TextBox()
        Me.Text_User10RadY = New System.Windows.Forms.TextBox()
        Me.Text_ShifrRadY = New System.Windows.Forms.TextBox()
        Me.Text_User9RadY = New System.Windows.Forms.TextBox()
        Me.Text_User1RadX = New System.Windows.Forms.TextBox()
        Me.Text_User8RadY = New System.Windows.Forms.TextBox()
        Me.Text_User7RadY = New System.Windows.Forms.TextBox()
        Me.Text_User6RadY = New System.Windows.Forms.TextBox()
        Me.Text_User4RadX = New System.Windows.Forms.TextBox()
        Me.Text_User5RadY = New System.Windows.Forms.TextBox()
        Me.Text_User5RadX = New System.Windows.Forms.TextBox()
        Me.Text_User4RadY = New System.Windows.Forms.TextBox()
        Me.Text_User6RadX = New System.Windows.Forms.TextBox()
        Me.Text_User3RadY = New System.Windows.Forms.TextBox()
        Me.Text_User7RadX = New System.Windows.Forms.TextBox()
        Me.Text_User2RadY = New System.Windows.Forms.TextBox()
        Me.Text_User8RadX = New System.Windows.Forms.TextBox()
        Me.Text_User1RadY = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciRadY = New System.Windows.Forms.TextBox()
        Me.Text_ReviziaRadY = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieRadY = New System.Windows.Forms.TextBox()
        Me.Text_User9RadX = New System.Windows.Forms.TextBox()
        Me.Text_User10RadX = New System.Windows.Forms.TextBox()
        Me.Text_User1Y = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaRadY = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovRadY = New System.Windows.Forms.TextBox()
        Me.Text_User2Y = New System.Windows.Forms.TextBox()
        Me.TXT_CoordH = New System.Windows.Forms.Label()
        Me.Text_User3Y = New System.Windows.Forms.TextBox()
        Me.Text_User4Y = New System.Windows.Forms.TextBox()
        Me.Text_User5Y = New System.Windows.Forms.TextBox()
        Me.Text_User6Y = New System.Windows.Forms.TextBox()
        Me.Text_User7Y = New System.Windows.Forms.TextBox()
        Me.Text_User8Y = New System.Windows.Forms.TextBox()
        Me.Text_User9Y = New System.Windows.Forms.TextBox()
        Me.Text_User10Y = New System.Windows.Forms.TextBox()
        Me.Text_User1X = New System.Windows.Forms.TextBox()
        Me.Text_User4X = New System.Windows.Forms.TextBox()
        Me.Text_User5X = New System.Windows.Forms.TextBox()
        Me.Text_User6X = New System.Windows.Forms.TextBox()
        Me.Text_User7X = New System.Windows.Forms.TextBox()
        Me.Text_User8X = New System.Windows.Forms.TextBox()
        Me.Text_User10X = New System.Windows.Forms.TextBox()
        Me.TXT_User1 = New System.Windows.Forms.Label()
        Me.TXT_User2 = New System.Windows.Forms.Label()
        Me.TXT_User3 = New System.Windows.Forms.Label()
        Me.TXT_User4 = New System.Windows.Forms.Label()
        Me.TXT_User5 = New System.Windows.Forms.Label()
        Me.TXT_User6 = New System.Windows.Forms.Label()
        Me.TXT_User7 = New System.Windows.Forms.Label()
        Me.TXT_User8 = New System.Windows.Forms.Label()
        Me.TXT_User9 = New System.Windows.Forms.Label()
        Me.TXT_User10 = New System.Windows.Forms.Label()
        Me.Text_ReviziaRadX = New System.Windows.Forms.TextBox()
        Me.Check_NomerStranici = New System.Windows.Forms.CheckBox()
        Me.Text_ReviziaY = New System.Windows.Forms.TextBox()
        Me.TXT_Radius = New System.Windows.Forms.Label()
        Me.Text_ReviziaX = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovY = New System.Windows.Forms.TextBox()
        Me.TXT_Revizia = New System.Windows.Forms.Label()
        Me.Check_Revizia = New System.Windows.Forms.CheckBox()
        Me.Text_NaimenovanieY = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaY = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieX = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovX = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaX = New System.Windows.Forms.TextBox()
        Me.TXT_NomerStranici = New System.Windows.Forms.Label()
        Me.Text_NomerStraniciRadX = New System.Windows.Forms.TextBox()
        Me.Text_NomerStraniciY = New System.Windows.Forms.TextBox()
        Me.TXT_CoordX = New System.Windows.Forms.Label()
        Me.TXT_CoordY = New System.Windows.Forms.Label()
        Me.Text_ShifrY = New System.Windows.Forms.TextBox()
        Me.Text_ShifrX = New System.Windows.Forms.TextBox()
        Me.TXT_Naimenovanie = New System.Windows.Forms.Label()
        Me.Text_NomerStraniciX = New System.Windows.Forms.TextBox()
        Me.TXT_VsegoListov = New System.Windows.Forms.Label()
        Me.TXT_List = New System.Windows.Forms.Label()
        Me.TXT_Shifr = New System.Windows.Forms.Label()
        Me.Text_ShifrRadX = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaRadX = New System.Windows.Forms.TextBox()
        Me.Check_NomerLista = New System.Windows.Forms.CheckBox()
        Me.Check_Shifr = New System.Windows.Forms.CheckBox()
        Me.Check_VsegoListov = New System.Windows.Forms.CheckBox()
        Me.Check_Naimenovanie = New System.Windows.Forms.CheckBox()
        Me.Check_User10 = New System.Windows.Forms.CheckBox()
        Me.Check_User9 = New System.Windows.Forms.CheckBox()
        Me.Check_User8 = New System.Windows.Forms.CheckBox()
        Me.Check_User7 = New System.Windows.Forms.CheckBox()
        Me.Check_User6 = New System.Windows.Forms.CheckBox()
        Me.Check_User5 = New System.Windows.Forms.CheckBox()
        Me.Check_User3 = New System.Windows.Forms.CheckBox()
        Me.Check_User2 = New System.Windows.Forms.CheckBox()
        Me.Check_User1 = New System.Windows.Forms.CheckBox()
        Me.Check_User4 = New System.Windows.Forms.CheckBox()
        Me.Text_User9X = New System.Windows.Forms.TextBox()
        Me.Check_PoiskStampForm5 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TXT_VramkeNomerStranici = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TXT_VramkeVsego = New System.Windows.Forms.Label()
        Me.TXT_VramkeList = New System.Windows.Forms.Label()
        Me.TXT_VramkeShifr = New System.Windows.Forms.Label()
        Me.TXT_VramkeNaimenovanie = New System.Windows.Forms.Label()
        Me.Text_StampDopusk = New System.Windows.Forms.TextBox()
        Me.Text_StampVisota = New System.Windows.Forms.TextBox()
        Me.TXT_PlusMinusVRamke = New System.Windows.Forms.Label()
        Me.TXT_ShtamoVisotaVramke = New System.Windows.Forms.Label()
        Me.Picture_Verh = New System.Windows.Forms.PictureBox()
        Me.Picture_Niz = New System.Windows.Forms.PictureBox()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_PoiskShtamp.SuspendLayout()
        Me.Frame_Forma5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Niz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_VsegoListovRadX
        '
        Me.Text_VsegoListovRadX.AcceptsReturn = True
        Me.Text_VsegoListovRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovRadX, Global.Revers.My.Resources.StringHolder.GetString(7791, 1879116806, "樭樟樃樈樢樨樌櫥櫦櫭櫏櫭櫶櫲櫨櫾櫛櫫櫯櫔"))
        Me.Text_VsegoListovRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7792, 1879116806, "樭樟樃樈樢樨樌櫥櫦櫭櫏櫭櫶櫲櫨櫾櫛櫫櫯櫔")
        '
        'Text_NaimenovanieRadX
        '
        Me.Text_NaimenovanieRadX.AcceptsReturn = True
        Me.Text_NaimenovanieRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieRadX, Global.Revers.My.Resources.StringHolder.GetString(7793, 1879116848, ""))
        Me.Text_NaimenovanieRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7794, 1879116848, "")
        '
        'Frame_PoiskShtamp
        '
        Me.Frame_PoiskShtamp.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_PoiskShtamp.Controls.Add(Me.TXT_Galochki)
        Me.Frame_PoiskShtamp.Controls.Add(Me.Frame_Forma5)
        Me.Frame_PoiskShtamp.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_PoiskShtamp, Global.Revers.My.Resources.StringHolder.GetString(7795, 1879112976, ""))
        Me.Frame_PoiskShtamp.Name = Global.Revers.My.Resources.StringHolder.GetString(7796, 1879112976, "")
        Me.Frame_PoiskShtamp.TabStop = False
        '
        'TXT_Galochki
        '
        resources.ApplyResources(Me.TXT_Galochki, Global.Revers.My.Resources.StringHolder.GetString(7797, 1879058771, ""))
        Me.TXT_Galochki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TXT_Galochki.Name = Global.Revers.My.Resources.StringHolder.GetString(7798, 1879058771, "")
        '
        'Frame_Forma5
        '
        Me.Frame_Forma5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Forma5.Controls.Add(Me.Panel7)
        Me.Frame_Forma5.Controls.Add(Me.Check_PoiskStampForm5)
        Me.Frame_Forma5.Controls.Add(Me.Panel4)
        Me.Frame_Forma5.Controls.Add(Me.Picture_Verh)
        Me.Frame_Forma5.Controls.Add(Me.Picture_Niz)
        Me.Frame_Forma5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Forma5, Global.Revers.My.Resources.StringHolder.GetString(7799, 1879119844, ""))
        Me.Frame_Forma5.Name = Global.Revers.My.Resources.StringHolder.GetString(7800, 1879119844, "")
        Me.Frame_Forma5.TabStop = False
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, Global.Revers.My.Resources.StringHolder.GetString(7801, 1879114664, ChrW(&HA8DB) & "꣭꣣꣫꣣ꢧ"))
        Me.Panel7.Controls.Add(Me.TXT_VramkeVsego1)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel7.Name = Global.Revers.My.Resources.StringHolder.GetString(7802, 1879114664, ChrW(&HA8DB) & "꣭꣣꣫꣣ꢧ")
        '
        'TXT_VramkeVsego1
        '
        resources.ApplyResources(Me.TXT_VramkeVsego1, Global.Revers.My.Resources.StringHolder.GetString(7803, 1879119870, ""))
        Me.TXT_VramkeVsego1.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeVsego1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeVsego1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeVsego1.Name = Global.Revers.My.Resources.StringHolder.GetString(7804, 1879119870, "")
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, Global.Revers.My.Resources.StringHolder.GetString(7805, 1879061533, ""))
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2RadX, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2X, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3RadX, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3X, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10RadY, 6, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadY, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9RadY, 6, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1RadX, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8RadY, 6, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7RadY, 6, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6RadY, 6, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4RadX, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5RadY, 6, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5RadX, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4RadY, 6, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6RadX, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3RadY, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7RadX, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2RadY, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8RadX, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1RadY, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciRadY, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaRadY, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieRadY, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9RadX, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10RadX, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1Y, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaRadY, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovRadY, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2Y, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordH, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3Y, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4Y, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5Y, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6Y, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7Y, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8Y, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9Y, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10Y, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1X, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4X, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5X, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6X, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7X, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8X, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10X, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User1, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User2, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User3, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User4, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User5, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User6, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User7, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User8, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User9, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User10, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaRadX, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerStranici, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaY, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Radius, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaX, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovY, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Revizia, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Revizia, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieY, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaY, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieX, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovX, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaX, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_NomerStranici, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciRadX, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciY, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieRadX, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordX, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordY, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrY, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrX, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Naimenovanie, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciX, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_VsegoListov, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovRadX, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_List, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Shifr, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadX, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaRadX, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerLista, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Shifr, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_VsegoListov, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Naimenovanie, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User10, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User9, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User8, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User7, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User6, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User5, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User3, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User2, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User1, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User4, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9X, 2, 15)
        Me.TableLayoutPanel1.Name = Global.Revers.My.Resources.StringHolder.GetString(7806, 1879061533, "")
        '
        'Text_User2RadX
        '
        resources.ApplyResources(Me.Text_User2RadX, Global.Revers.My.Resources.StringHolder.GetString(7807, 1879117812, ""))
        Me.Text_User2RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7808, 1879117812, "")
        '
        'Text_User2X
        '
        resources.ApplyResources(Me.Text_User2X, Global.Revers.My.Resources.StringHolder.GetString(7809, 1879117866, ""))
        Me.Text_User2X.Name = Global.Revers.My.Resources.StringHolder.GetString(7810, 1879117866, "")
        '
        'Text_User3RadX
        '
        resources.ApplyResources(Me.Text_User3RadX, Global.Revers.My.Resources.StringHolder.GetString(7811, 1879117758, "൫ഥഹശജ" & ChrW(&HD11) & "ശണവൻഛഫയഔ"))
        Me.Text_User3RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7812, 1879117758, "൫ഥഹശജ" & ChrW(&HD11) & "ശണവൻഛഫയഔ")
        '
        'Text_User3X
        '
        resources.ApplyResources(Me.Text_User3X, Global.Revers.My.Resources.StringHolder.GetString(7813, 1879117788, ""))
        Me.Text_User3X.Name = Global.Revers.My.Resources.StringHolder.GetString(7814, 1879117788, "")
        '
        'Text_User10RadY
        '
        resources.ApplyResources(Me.Text_User10RadY, Global.Revers.My.Resources.StringHolder.GetString(7815, 1879118786, "﹟﹩" & ChrW(&HFE75) & "ﹺ﹐﹅﹢ﹷ﹡︥︥﹄ﹶﹼ﹀"))
        Me.Text_User10RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7816, 1879118786, "﹟﹩" & ChrW(&HFE75) & "ﹺ﹐﹅﹢ﹷ﹡︥︥﹄ﹶﹼ﹀")
        '
        'Text_ShifrRadY
        '
        Me.Text_ShifrRadY.AcceptsReturn = True
        Me.Text_ShifrRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrRadY, Global.Revers.My.Resources.StringHolder.GetString(7817, 1879117314, ""))
        Me.Text_ShifrRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7818, 1879117314, "")
        '
        'Text_User9RadY
        '
        resources.ApplyResources(Me.Text_User9RadY, Global.Revers.My.Resources.StringHolder.GetString(7819, 1879118818, ""))
        Me.Text_User9RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7820, 1879118818, "")
        '
        'Text_User1RadX
        '
        resources.ApplyResources(Me.Text_User1RadX, Global.Revers.My.Resources.StringHolder.GetString(7821, 1879117890, "ﲩﲛﲇﵴﵞﵗﵰﵡﵷﴷﵕﵩﵭﵒ"))
        Me.Text_User1RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7822, 1879117890, "ﲩﲛﲇﵴﵞﵗﵰﵡﵷﴷﵕﵩﵭﵒ")
        '
        'Text_User8RadY
        '
        resources.ApplyResources(Me.Text_User8RadY, Global.Revers.My.Resources.StringHolder.GetString(7823, 1879118848, "┈┸┦┫┿┴┑┆┖╝┴┆┌┰"))
        Me.Text_User8RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7824, 1879118848, "┈┸┦┫┿┴┑┆┖╝┴┆┌┰")
        '
        'Text_User7RadY
        '
        resources.ApplyResources(Me.Text_User7RadY, Global.Revers.My.Resources.StringHolder.GetString(7825, 1879118878, "ϝϯϳϸϒϛϼϵϣΥρϵϱϏ"))
        Me.Text_User7RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7826, 1879118878, "ϝϯϳϸϒϛϼϵϣΥρϵϱϏ")
        '
        'Text_User6RadY
        '
        resources.ApplyResources(Me.Text_User6RadY, Global.Revers.My.Resources.StringHolder.GetString(7827, 1879118908, "ࢼࢌ" & ChrW(&H892) & "࢟ࢳࢸ࢝ࢊࢂࣇࢠ" & ChrW(&H892) & ChrW(&H890) & "ࢬ"))
        Me.Text_User6RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7828, 1879118908, "ࢼࢌ" & ChrW(&H892) & "࢟ࢳࢸ࢝ࢊࢂࣇࢠ" & ChrW(&H892) & ChrW(&H890) & "ࢬ")
        '
        'Text_User4RadX
        '
        resources.ApplyResources(Me.Text_User4RadX, Global.Revers.My.Resources.StringHolder.GetString(7829, 1879117680, ""))
        Me.Text_User4RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7830, 1879117680, "")
        '
        'Text_User5RadY
        '
        resources.ApplyResources(Me.Text_User5RadY, Global.Revers.My.Resources.StringHolder.GetString(7831, 1879118938, "パャヿーブミヸラヿセポヱヵニ"))
        Me.Text_User5RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7832, 1879118938, "パャヿーブミヸラヿセポヱヵニ")
        '
        'Text_User5RadX
        '
        resources.ApplyResources(Me.Text_User5RadX, Global.Revers.My.Resources.StringHolder.GetString(7833, 1879117602, ""))
        Me.Text_User5RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7834, 1879117602, "")
        '
        'Text_User4RadY
        '
        resources.ApplyResources(Me.Text_User4RadY, Global.Revers.My.Resources.StringHolder.GetString(7835, 1879118968, ""))
        Me.Text_User4RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7836, 1879118968, "")
        '
        'Text_User6RadX
        '
        resources.ApplyResources(Me.Text_User6RadX, Global.Revers.My.Resources.StringHolder.GetString(7837, 1879117524, ""))
        Me.Text_User6RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7838, 1879117524, "")
        '
        'Text_User3RadY
        '
        resources.ApplyResources(Me.Text_User3RadY, Global.Revers.My.Resources.StringHolder.GetString(7839, 1879119746, ""))
        Me.Text_User3RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7840, 1879119746, "")
        '
        'Text_User7RadX
        '
        resources.ApplyResources(Me.Text_User7RadX, Global.Revers.My.Resources.StringHolder.GetString(7841, 1879117446, "ܶ܆ܜܑܹܲܛ܌ܘݜܾ܌܊ܷ"))
        Me.Text_User7RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7842, 1879117446, "ܶ܆ܜܑܹܲܛ܌ܘݜܾ܌܊ܷ")
        '
        'Text_User2RadY
        '
        resources.ApplyResources(Me.Text_User2RadY, Global.Revers.My.Resources.StringHolder.GetString(7843, 1879118998, "┡┓┏┌┦┯┈┙┏╌┭◡◥◛"))
        Me.Text_User2RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7844, 1879118998, "┡┓┏┌┦┯┈┙┏╌┭◡◥◛")
        '
        'Text_User8RadX
        '
        resources.ApplyResources(Me.Text_User8RadX, Global.Revers.My.Resources.StringHolder.GetString(7845, 1879117368, ""))
        Me.Text_User8RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7846, 1879117368, "")
        '
        'Text_User1RadY
        '
        resources.ApplyResources(Me.Text_User1RadY, Global.Revers.My.Resources.StringHolder.GetString(7847, 1879119140, "갣객각갎갤갩갎갛갍겱곓곣곧곝"))
        Me.Text_User1RadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7848, 1879119140, "갣객각갎갤갩갎갛갍겱곓곣곧곝")
        '
        'Text_NomerStraniciRadY
        '
        Me.Text_NomerStraniciRadY.AcceptsReturn = True
        Me.Text_NomerStraniciRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciRadY, Global.Revers.My.Resources.StringHolder.GetString(7849, 1879119072, ""))
        Me.Text_NomerStraniciRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7850, 1879119072, "")
        '
        'Text_ReviziaRadY
        '
        resources.ApplyResources(Me.Text_ReviziaRadY, Global.Revers.My.Resources.StringHolder.GetString(7851, 1879119210, ""))
        Me.Text_ReviziaRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7852, 1879119210, "")
        '
        'Text_NaimenovanieRadY
        '
        Me.Text_NaimenovanieRadY.AcceptsReturn = True
        Me.Text_NaimenovanieRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieRadY, Global.Revers.My.Resources.StringHolder.GetString(7853, 1879119028, ""))
        Me.Text_NaimenovanieRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7854, 1879119028, "")
        '
        'Text_User9RadX
        '
        resources.ApplyResources(Me.Text_User9RadX, Global.Revers.My.Resources.StringHolder.GetString(7855, 1879117260, ""))
        Me.Text_User9RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7856, 1879117260, "")
        '
        'Text_User10RadX
        '
        resources.ApplyResources(Me.Text_User10RadX, Global.Revers.My.Resources.StringHolder.GetString(7857, 1879117176, ""))
        Me.Text_User10RadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7858, 1879117176, "")
        '
        'Text_User1Y
        '
        resources.ApplyResources(Me.Text_User1Y, Global.Revers.My.Resources.StringHolder.GetString(7859, 1879117920, ""))
        Me.Text_User1Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7860, 1879117920, "")
        '
        'Text_NomerListaRadY
        '
        Me.Text_NomerListaRadY.AcceptsReturn = True
        Me.Text_NomerListaRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaRadY, Global.Revers.My.Resources.StringHolder.GetString(7861, 1879119170, ""))
        Me.Text_NomerListaRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7862, 1879119170, "")
        '
        'Text_VsegoListovRadY
        '
        Me.Text_VsegoListovRadY.AcceptsReturn = True
        Me.Text_VsegoListovRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovRadY, Global.Revers.My.Resources.StringHolder.GetString(7863, 1879119244, ""))
        Me.Text_VsegoListovRadY.Name = Global.Revers.My.Resources.StringHolder.GetString(7864, 1879119244, "")
        '
        'Text_User2Y
        '
        resources.ApplyResources(Me.Text_User2Y, Global.Revers.My.Resources.StringHolder.GetString(7865, 1879117842, ""))
        Me.Text_User2Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7866, 1879117842, "")
        '
        'TXT_CoordH
        '
        resources.ApplyResources(Me.TXT_CoordH, Global.Revers.My.Resources.StringHolder.GetString(7867, 1879119118, ""))
        Me.TXT_CoordH.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordH.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordH.Name = Global.Revers.My.Resources.StringHolder.GetString(7868, 1879119118, "")
        '
        'Text_User3Y
        '
        resources.ApplyResources(Me.Text_User3Y, Global.Revers.My.Resources.StringHolder.GetString(7869, 1879119722, "ݣݝ݁ݎݤݩݎݛݍݳܘ"))
        Me.Text_User3Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7870, 1879119722, "ݣݝ݁ݎݤݩݎݛݍݳܘ")
        '
        'Text_User4Y
        '
        resources.ApplyResources(Me.Text_User4Y, Global.Revers.My.Resources.StringHolder.GetString(7871, 1879117710, "ﺱﺃﺟﺜﺶﺿﺘﺉﺟﻚﺶ"))
        Me.Text_User4Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7872, 1879117710, "ﺱﺃﺟﺜﺶﺿﺘﺉﺟﻚﺶ")
        '
        'Text_User5Y
        '
        resources.ApplyResources(Me.Text_User5Y, Global.Revers.My.Resources.StringHolder.GetString(7873, 1879117632, ""))
        Me.Text_User5Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7874, 1879117632, "")
        '
        'Text_User6Y
        '
        resources.ApplyResources(Me.Text_User6Y, Global.Revers.My.Resources.StringHolder.GetString(7875, 1879117554, ""))
        Me.Text_User6Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7876, 1879117554, "")
        '
        'Text_User7Y
        '
        resources.ApplyResources(Me.Text_User7Y, Global.Revers.My.Resources.StringHolder.GetString(7877, 1879117476, ""))
        Me.Text_User7Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7878, 1879117476, "")
        '
        'Text_User8Y
        '
        resources.ApplyResources(Me.Text_User8Y, Global.Revers.My.Resources.StringHolder.GetString(7879, 1879117398, ""))
        Me.Text_User8Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7880, 1879117398, "")
        '
        'Text_User9Y
        '
        resources.ApplyResources(Me.Text_User9Y, Global.Revers.My.Resources.StringHolder.GetString(7881, 1879117290, ""))
        Me.Text_User9Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7882, 1879117290, "")
        '
        'Text_User10Y
        '
        resources.ApplyResources(Me.Text_User10Y, Global.Revers.My.Resources.StringHolder.GetString(7883, 1879117208, "ⷶⷆⷜⷑⷹⷲⷛⷌⷘ" & ChrW(&H2D9A) & ChrW(&H2D9C) & "ⷴ"))
        Me.Text_User10Y.Name = Global.Revers.My.Resources.StringHolder.GetString(7884, 1879117208, "ⷶⷆⷜⷑⷹⷲⷛⷌⷘ" & ChrW(&H2D9A) & ChrW(&H2D9C) & "ⷴ")
        '
        'Text_User1X
        '
        resources.ApplyResources(Me.Text_User1X, Global.Revers.My.Resources.StringHolder.GetString(7885, 1879117944, ""))
        Me.Text_User1X.Name = Global.Revers.My.Resources.StringHolder.GetString(7886, 1879117944, "")
        '
        'Text_User4X
        '
        resources.ApplyResources(Me.Text_User4X, Global.Revers.My.Resources.StringHolder.GetString(7887, 1879117734, ""))
        Me.Text_User4X.Name = Global.Revers.My.Resources.StringHolder.GetString(7888, 1879117734, "")
        '
        'Text_User5X
        '
        resources.ApplyResources(Me.Text_User5X, Global.Revers.My.Resources.StringHolder.GetString(7889, 1879117656, ""))
        Me.Text_User5X.Name = Global.Revers.My.Resources.StringHolder.GetString(7890, 1879117656, "")
        '
        'Text_User6X
        '
        resources.ApplyResources(Me.Text_User6X, Global.Revers.My.Resources.StringHolder.GetString(7891, 1879117578, ""))
        Me.Text_User6X.Name = Global.Revers.My.Resources.StringHolder.GetString(7892, 1879117578, "")
        '
        'Text_User7X
        '
        resources.ApplyResources(Me.Text_User7X, Global.Revers.My.Resources.StringHolder.GetString(7893, 1879117500, ""))
        Me.Text_User7X.Name = Global.Revers.My.Resources.StringHolder.GetString(7894, 1879117500, "")
        '
        'Text_User8X
        '
        resources.ApplyResources(Me.Text_User8X, Global.Revers.My.Resources.StringHolder.GetString(7895, 1879117422, ""))
        Me.Text_User8X.Name = Global.Revers.My.Resources.StringHolder.GetString(7896, 1879117422, "")
        '
        'Text_User10X
        '
        resources.ApplyResources(Me.Text_User10X, Global.Revers.My.Resources.StringHolder.GetString(7897, 1879117234, ""))
        Me.Text_User10X.Name = Global.Revers.My.Resources.StringHolder.GetString(7898, 1879117234, "")
        '
        'TXT_User1
        '
        resources.ApplyResources(Me.TXT_User1, Global.Revers.My.Resources.StringHolder.GetString(7899, 1879118766, ""))
        Me.TXT_User1.Name = Global.Revers.My.Resources.StringHolder.GetString(7900, 1879118766, "")
        '
        'TXT_User2
        '
        resources.ApplyResources(Me.TXT_User2, Global.Revers.My.Resources.StringHolder.GetString(7901, 1879118220, ""))
        Me.TXT_User2.Name = Global.Revers.My.Resources.StringHolder.GetString(7902, 1879118220, "")
        '
        'TXT_User3
        '
        resources.ApplyResources(Me.TXT_User3, Global.Revers.My.Resources.StringHolder.GetString(7903, 1879118200, ""))
        Me.TXT_User3.Name = Global.Revers.My.Resources.StringHolder.GetString(7904, 1879118200, "")
        '
        'TXT_User4
        '
        resources.ApplyResources(Me.TXT_User4, Global.Revers.My.Resources.StringHolder.GetString(7905, 1879118180, ""))
        Me.TXT_User4.Name = Global.Revers.My.Resources.StringHolder.GetString(7906, 1879118180, "")
        '
        'TXT_User5
        '
        resources.ApplyResources(Me.TXT_User5, Global.Revers.My.Resources.StringHolder.GetString(7907, 1879118160, ""))
        Me.TXT_User5.Name = Global.Revers.My.Resources.StringHolder.GetString(7908, 1879118160, "")
        '
        'TXT_User6
        '
        resources.ApplyResources(Me.TXT_User6, Global.Revers.My.Resources.StringHolder.GetString(7909, 1879118140, ""))
        Me.TXT_User6.Name = Global.Revers.My.Resources.StringHolder.GetString(7910, 1879118140, "")
        '
        'TXT_User7
        '
        resources.ApplyResources(Me.TXT_User7, Global.Revers.My.Resources.StringHolder.GetString(7911, 1879118120, ""))
        Me.TXT_User7.Name = Global.Revers.My.Resources.StringHolder.GetString(7912, 1879118120, "")
        '
        'TXT_User8
        '
        resources.ApplyResources(Me.TXT_User8, Global.Revers.My.Resources.StringHolder.GetString(7913, 1879118100, ""))
        Me.TXT_User8.Name = Global.Revers.My.Resources.StringHolder.GetString(7914, 1879118100, "")
        '
        'TXT_User9
        '
        resources.ApplyResources(Me.TXT_User9, Global.Revers.My.Resources.StringHolder.GetString(7915, 1879118080, ""))
        Me.TXT_User9.Name = Global.Revers.My.Resources.StringHolder.GetString(7916, 1879118080, "")
        '
        'TXT_User10
        '
        resources.ApplyResources(Me.TXT_User10, Global.Revers.My.Resources.StringHolder.GetString(7917, 1879118058, ""))
        Me.TXT_User10.Name = Global.Revers.My.Resources.StringHolder.GetString(7918, 1879118058, "")
        '
        'Text_ReviziaRadX
        '
        resources.ApplyResources(Me.Text_ReviziaRadX, Global.Revers.My.Resources.StringHolder.GetString(7919, 1879117968, ""))
        Me.Text_ReviziaRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7920, 1879117968, "")
        '
        'Check_NomerStranici
        '
        resources.ApplyResources(Me.Check_NomerStranici, Global.Revers.My.Resources.StringHolder.GetString(7921, 1879115584, ""))
        Me.Check_NomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerStranici.Name = Global.Revers.My.Resources.StringHolder.GetString(7922, 1879115584, "")
        Me.Check_NomerStranici.UseVisualStyleBackColor = True
        '
        'Text_ReviziaY
        '
        resources.ApplyResources(Me.Text_ReviziaY, Global.Revers.My.Resources.StringHolder.GetString(7923, 1879118002, ""))
        Me.Text_ReviziaY.Name = Global.Revers.My.Resources.StringHolder.GetString(7924, 1879118002, "")
        '
        'TXT_Radius
        '
        resources.ApplyResources(Me.TXT_Radius, Global.Revers.My.Resources.StringHolder.GetString(7925, 1879118240, ""))
        Me.TXT_Radius.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Radius.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Radius.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Radius.Name = Global.Revers.My.Resources.StringHolder.GetString(7926, 1879118240, "")
        '
        'Text_ReviziaX
        '
        resources.ApplyResources(Me.Text_ReviziaX, Global.Revers.My.Resources.StringHolder.GetString(7927, 1879118030, ""))
        Me.Text_ReviziaX.Name = Global.Revers.My.Resources.StringHolder.GetString(7928, 1879118030, "")
        '
        'Text_VsegoListovY
        '
        Me.Text_VsegoListovY.AcceptsReturn = True
        Me.Text_VsegoListovY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovY, Global.Revers.My.Resources.StringHolder.GetString(7929, 1879118544, ""))
        Me.Text_VsegoListovY.Name = Global.Revers.My.Resources.StringHolder.GetString(7930, 1879118544, "")
        '
        'TXT_Revizia
        '
        resources.ApplyResources(Me.TXT_Revizia, Global.Revers.My.Resources.StringHolder.GetString(7931, 1879085127, ""))
        Me.TXT_Revizia.Name = Global.Revers.My.Resources.StringHolder.GetString(7932, 1879085127, "")
        '
        'Check_Revizia
        '
        resources.ApplyResources(Me.Check_Revizia, Global.Revers.My.Resources.StringHolder.GetString(7933, 1879114980, ""))
        Me.Check_Revizia.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Revizia.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Revizia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Revizia.Name = Global.Revers.My.Resources.StringHolder.GetString(7934, 1879114980, "")
        Me.Check_Revizia.UseVisualStyleBackColor = True
        '
        'Text_NaimenovanieY
        '
        Me.Text_NaimenovanieY.AcceptsReturn = True
        Me.Text_NaimenovanieY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieY, Global.Revers.My.Resources.StringHolder.GetString(7935, 1879118392, ""))
        Me.Text_NaimenovanieY.Name = Global.Revers.My.Resources.StringHolder.GetString(7936, 1879118392, "")
        '
        'Text_NomerListaY
        '
        Me.Text_NomerListaY.AcceptsReturn = True
        Me.Text_NomerListaY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaY, Global.Revers.My.Resources.StringHolder.GetString(7937, 1879118614, ""))
        Me.Text_NomerListaY.Name = Global.Revers.My.Resources.StringHolder.GetString(7938, 1879118614, "")
        '
        'Text_NaimenovanieX
        '
        Me.Text_NaimenovanieX.AcceptsReturn = True
        Me.Text_NaimenovanieX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieX, Global.Revers.My.Resources.StringHolder.GetString(7939, 1879118430, "ᅕᅧᅻᅰᅚᅈᅦᅡᅤᅯᅥᅣᅻᅯᅡᅹᅴᅊ"))
        Me.Text_NaimenovanieX.Name = Global.Revers.My.Resources.StringHolder.GetString(7940, 1879118430, "ᅕᅧᅻᅰᅚᅈᅦᅡᅤᅯᅥᅣᅻᅯᅡᅹᅴᅊ")
        '
        'Text_VsegoListovX
        '
        Me.Text_VsegoListovX.AcceptsReturn = True
        Me.Text_VsegoListovX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovX, Global.Revers.My.Resources.StringHolder.GetString(7941, 1879118508, "❫✥✹✶✜✒✶✣✠✧✅✣✸✸✢✸✗"))
        Me.Text_VsegoListovX.Name = Global.Revers.My.Resources.StringHolder.GetString(7942, 1879118508, "❫✥✹✶✜✒✶✣✠✧✅✣✸✸✢✸✗")
        '
        'Text_NomerListaX
        '
        Me.Text_NomerListaX.AcceptsReturn = True
        Me.Text_NomerListaX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaX, Global.Revers.My.Resources.StringHolder.GetString(7943, 1879118580, ""))
        Me.Text_NomerListaX.Name = Global.Revers.My.Resources.StringHolder.GetString(7944, 1879118580, "")
        '
        'TXT_NomerStranici
        '
        resources.ApplyResources(Me.TXT_NomerStranici, Global.Revers.My.Resources.StringHolder.GetString(7945, 1879115624, ""))
        Me.TXT_NomerStranici.Name = Global.Revers.My.Resources.StringHolder.GetString(7946, 1879115624, "")
        '
        'Text_NomerStraniciRadX
        '
        Me.Text_NomerStraniciRadX.AcceptsReturn = True
        Me.Text_NomerStraniciRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciRadX, Global.Revers.My.Resources.StringHolder.GetString(7947, 1879118262, "⽸⽈⽖⽛⽯⽿⽝⽞⽑⽇⽥⽃⽊⽘⽔⽒⽟⽔⽬⽞⼤⼙"))
        Me.Text_NomerStraniciRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7948, 1879118262, "⽸⽈⽖⽛⽯⽿⽝⽞⽑⽇⽥⽃⽊⽘⽔⽒⽟⽔⽬⽞⼤⼙")
        '
        'Text_NomerStraniciY
        '
        Me.Text_NomerStraniciY.AcceptsReturn = True
        Me.Text_NomerStraniciY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciY, Global.Revers.My.Resources.StringHolder.GetString(7949, 1879118308, ""))
        Me.Text_NomerStraniciY.Name = Global.Revers.My.Resources.StringHolder.GetString(7950, 1879118308, "")
        '
        'TXT_CoordX
        '
        resources.ApplyResources(Me.TXT_CoordX, Global.Revers.My.Resources.StringHolder.GetString(7951, 1879118348, ""))
        Me.TXT_CoordX.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordX.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordX.Name = Global.Revers.My.Resources.StringHolder.GetString(7952, 1879118348, "")
        '
        'TXT_CoordY
        '
        resources.ApplyResources(Me.TXT_CoordY, Global.Revers.My.Resources.StringHolder.GetString(7953, 1879118370, ""))
        Me.TXT_CoordY.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordY.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordY.Name = Global.Revers.My.Resources.StringHolder.GetString(7954, 1879118370, "")
        '
        'Text_ShifrY
        '
        Me.Text_ShifrY.AcceptsReturn = True
        Me.Text_ShifrY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrY, Global.Revers.My.Resources.StringHolder.GetString(7955, 1879118672, ""))
        Me.Text_ShifrY.Name = Global.Revers.My.Resources.StringHolder.GetString(7956, 1879118672, "")
        '
        'Text_ShifrX
        '
        Me.Text_ShifrX.AcceptsReturn = True
        Me.Text_ShifrX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrX, Global.Revers.My.Resources.StringHolder.GetString(7957, 1879118648, ""))
        Me.Text_ShifrX.Name = Global.Revers.My.Resources.StringHolder.GetString(7958, 1879118648, "")
        '
        'TXT_Naimenovanie
        '
        resources.ApplyResources(Me.TXT_Naimenovanie, Global.Revers.My.Resources.StringHolder.GetString(7959, 1879085433, ""))
        Me.TXT_Naimenovanie.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Naimenovanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Naimenovanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Naimenovanie.Name = Global.Revers.My.Resources.StringHolder.GetString(7960, 1879085433, "")
        '
        'Text_NomerStraniciX
        '
        Me.Text_NomerStraniciX.AcceptsReturn = True
        Me.Text_NomerStraniciX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciX, Global.Revers.My.Resources.StringHolder.GetString(7961, 1879118468, ""))
        Me.Text_NomerStraniciX.Name = Global.Revers.My.Resources.StringHolder.GetString(7962, 1879118468, "")
        '
        'TXT_VsegoListov
        '
        resources.ApplyResources(Me.TXT_VsegoListov, Global.Revers.My.Resources.StringHolder.GetString(7963, 1879085151, "Ⅎℿℼℶℼ℘℉ℊ℁℣ℙℂ℆ℜℂ"))
        Me.TXT_VsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VsegoListov.Name = Global.Revers.My.Resources.StringHolder.GetString(7964, 1879085151, "Ⅎℿℼℶℼ℘℉ℊ℁℣ℙℂ℆ℜℂ")
        '
        'TXT_List
        '
        resources.ApplyResources(Me.TXT_List, Global.Revers.My.Resources.StringHolder.GetString(7965, 1879085547, "ﯗﯜ﯑ﯙ﯋ﯡﯺﯾ"))
        Me.TXT_List.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_List.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_List.Name = Global.Revers.My.Resources.StringHolder.GetString(7966, 1879085547, "ﯗﯜ﯑ﯙ﯋ﯡﯺﯾ")
        '
        'TXT_Shifr
        '
        resources.ApplyResources(Me.TXT_Shifr, Global.Revers.My.Resources.StringHolder.GetString(7967, 1879085331, ""))
        Me.TXT_Shifr.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Shifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Shifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Shifr.Name = Global.Revers.My.Resources.StringHolder.GetString(7968, 1879085331, "")
        '
        'Text_ShifrRadX
        '
        Me.Text_ShifrRadX.AcceptsReturn = True
        Me.Text_ShifrRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrRadX, Global.Revers.My.Resources.StringHolder.GetString(7969, 1879118696, "‶" & ChrW(&H2006) & ChrW(&H201C) & "‑‹‴" & ChrW(&H2000) & ChrW(&H2000) & ChrW(&H200C) & "’‾" & ChrW(&H200C) & ChrW(&H200A) & "‷"))
        Me.Text_ShifrRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7970, 1879118696, "‶" & ChrW(&H2006) & ChrW(&H201C) & "‑‹‴" & ChrW(&H2000) & ChrW(&H2000) & ChrW(&H200C) & "’‾" & ChrW(&H200C) & ChrW(&H200A) & "‷")
        '
        'Text_NomerListaRadX
        '
        Me.Text_NomerListaRadX.AcceptsReturn = True
        Me.Text_NomerListaRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaRadX, Global.Revers.My.Resources.StringHolder.GetString(7971, 1879118726, ""))
        Me.Text_NomerListaRadX.Name = Global.Revers.My.Resources.StringHolder.GetString(7972, 1879118726, "")
        '
        'Check_NomerLista
        '
        resources.ApplyResources(Me.Check_NomerLista, Global.Revers.My.Resources.StringHolder.GetString(7973, 1879115714, ""))
        Me.Check_NomerLista.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerLista.Checked = True
        Me.Check_NomerLista.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NomerLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerLista.Name = Global.Revers.My.Resources.StringHolder.GetString(7974, 1879115714, "")
        Me.Check_NomerLista.UseVisualStyleBackColor = True
        '
        'Check_Shifr
        '
        resources.ApplyResources(Me.Check_Shifr, Global.Revers.My.Resources.StringHolder.GetString(7975, 1879115690, ""))
        Me.Check_Shifr.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Shifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Shifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Shifr.Name = Global.Revers.My.Resources.StringHolder.GetString(7976, 1879115690, "")
        Me.Check_Shifr.UseVisualStyleBackColor = True
        '
        'Check_VsegoListov
        '
        resources.ApplyResources(Me.Check_VsegoListov, Global.Revers.My.Resources.StringHolder.GetString(7977, 1879115748, "랾랖랚롣롪록롕롷론롡롨롄론롹롿롣롻"))
        Me.Check_VsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_VsegoListov.Checked = True
        Me.Check_VsegoListov.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_VsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_VsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_VsegoListov.Name = Global.Revers.My.Resources.StringHolder.GetString(7978, 1879115748, "랾랖랚롣롪록롕롷론롡롨롄론롹롿롣롻")
        Me.Check_VsegoListov.UseVisualStyleBackColor = True
        '
        'Check_Naimenovanie
        '
        resources.ApplyResources(Me.Check_Naimenovanie, Global.Revers.My.Resources.StringHolder.GetString(7979, 1879115784, ""))
        Me.Check_Naimenovanie.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Naimenovanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Naimenovanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Naimenovanie.Name = Global.Revers.My.Resources.StringHolder.GetString(7980, 1879115784, "")
        Me.Check_Naimenovanie.UseVisualStyleBackColor = True
        '
        'Check_User10
        '
        resources.ApplyResources(Me.Check_User10, Global.Revers.My.Resources.StringHolder.GetString(7981, 1879116934, "稸稔稘稝稔竟竔竱竦競窴窶"))
        Me.Check_User10.Name = Global.Revers.My.Resources.StringHolder.GetString(7982, 1879116934, "稸稔稘稝稔竟竔竱竦競窴窶")
        Me.Check_User10.UseVisualStyleBackColor = True
        '
        'Check_User9
        '
        resources.ApplyResources(Me.Check_User9, Global.Revers.My.Resources.StringHolder.GetString(7983, 1879116960, ""))
        Me.Check_User9.Name = Global.Revers.My.Resources.StringHolder.GetString(7984, 1879116960, "")
        Me.Check_User9.UseVisualStyleBackColor = True
        '
        'Check_User8
        '
        resources.ApplyResources(Me.Check_User8, Global.Revers.My.Resources.StringHolder.GetString(7985, 1879116984, ""))
        Me.Check_User8.Name = Global.Revers.My.Resources.StringHolder.GetString(7986, 1879116984, "")
        Me.Check_User8.UseVisualStyleBackColor = True
        '
        'Check_User7
        '
        resources.ApplyResources(Me.Check_User7, Global.Revers.My.Resources.StringHolder.GetString(7987, 1879117008, ""))
        Me.Check_User7.Name = Global.Revers.My.Resources.StringHolder.GetString(7988, 1879117008, "")
        Me.Check_User7.UseVisualStyleBackColor = True
        '
        'Check_User6
        '
        resources.ApplyResources(Me.Check_User6, Global.Revers.My.Resources.StringHolder.GetString(7989, 1879117032, ""))
        Me.Check_User6.Name = Global.Revers.My.Resources.StringHolder.GetString(7990, 1879117032, "")
        Me.Check_User6.UseVisualStyleBackColor = True
        '
        'Check_User5
        '
        resources.ApplyResources(Me.Check_User5, Global.Revers.My.Resources.StringHolder.GetString(7991, 1879117056, "ှဖယუცოზჷრჴႲ"))
        Me.Check_User5.Name = Global.Revers.My.Resources.StringHolder.GetString(7992, 1879117056, "ှဖယუცოზჷრჴႲ")
        Me.Check_User5.UseVisualStyleBackColor = True
        '
        'Check_User3
        '
        resources.ApplyResources(Me.Check_User3, Global.Revers.My.Resources.StringHolder.GetString(7993, 1879117104, "㍪㍂㍎㍏㍆㍱㍺㍃㍔㍀㌀"))
        Me.Check_User3.Name = Global.Revers.My.Resources.StringHolder.GetString(7994, 1879117104, "㍪㍂㍎㍏㍆㍱㍺㍃㍔㍀㌀")
        Me.Check_User3.UseVisualStyleBackColor = True
        '
        'Check_User2
        '
        resources.ApplyResources(Me.Check_User2, Global.Revers.My.Resources.StringHolder.GetString(7995, 1879117128, ""))
        Me.Check_User2.Name = Global.Revers.My.Resources.StringHolder.GetString(7996, 1879117128, "")
        Me.Check_User2.UseVisualStyleBackColor = True
        '
        'Check_User1
        '
        resources.ApplyResources(Me.Check_User1, Global.Revers.My.Resources.StringHolder.GetString(7997, 1879117152, ""))
        Me.Check_User1.Name = Global.Revers.My.Resources.StringHolder.GetString(7998, 1879117152, "")
        Me.Check_User1.UseVisualStyleBackColor = True
        '
        'Check_User4
        '
        resources.ApplyResources(Me.Check_User4, Global.Revers.My.Resources.StringHolder.GetString(7999, 1879117080, "ﭳﭙﭗﭐﭟﭪﭣפּﭝוֹ" & ChrW(&HFB0E)))
        Me.Check_User4.Name = Global.Revers.My.Resources.StringHolder.GetString(8000, 1879117080, "ﭳﭙﭗﭐﭟﭪﭣפּﭝוֹ" & ChrW(&HFB0E))
        Me.Check_User4.UseVisualStyleBackColor = True
        '
        'Text_User9X
        '
        resources.ApplyResources(Me.Text_User9X, Global.Revers.My.Resources.StringHolder.GetString(8001, 1879117344, "∎∾∤∩∁∊∓∄∐≚∼"))
        Me.Text_User9X.Name = Global.Revers.My.Resources.StringHolder.GetString(8002, 1879117344, "∎∾∤∩∁∊∓∄∐≚∼")
        '
        'Check_PoiskStampForm5
        '
        resources.ApplyResources(Me.Check_PoiskStampForm5, Global.Revers.My.Resources.StringHolder.GetString(8003, 1879119904, ""))
        Me.Check_PoiskStampForm5.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PoiskStampForm5.Checked = True
        Me.Check_PoiskStampForm5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_PoiskStampForm5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PoiskStampForm5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PoiskStampForm5.Name = Global.Revers.My.Resources.StringHolder.GetString(8004, 1879119904, "")
        Me.Check_PoiskStampForm5.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.Panel4, Global.Revers.My.Resources.StringHolder.GetString(8005, 1879119948, "⎏⎁⎏⎇⎏⏐"))
        Me.Panel4.Name = Global.Revers.My.Resources.StringHolder.GetString(8006, 1879119948, "⎏⎁⎏⎇⎏⏐")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TXT_VramkeNomerStranici)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Text_StampDopusk)
        Me.Panel1.Controls.Add(Me.Text_StampVisota)
        Me.Panel1.Controls.Add(Me.TXT_PlusMinusVRamke)
        Me.Panel1.Controls.Add(Me.TXT_ShtamoVisotaVramke)
        resources.ApplyResources(Me.Panel1, Global.Revers.My.Resources.StringHolder.GetString(8007, 1879083509, ""))
        Me.Panel1.Name = Global.Revers.My.Resources.StringHolder.GetString(8008, 1879083509, "")
        '
        'TXT_VramkeNomerStranici
        '
        resources.ApplyResources(Me.TXT_VramkeNomerStranici, Global.Revers.My.Resources.StringHolder.GetString(8009, 1879119330, ""))
        Me.TXT_VramkeNomerStranici.Name = Global.Revers.My.Resources.StringHolder.GetString(8010, 1879119330, "")
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TXT_VramkeVsego)
        Me.Panel2.Controls.Add(Me.TXT_VramkeList)
        Me.Panel2.Controls.Add(Me.TXT_VramkeShifr)
        Me.Panel2.Controls.Add(Me.TXT_VramkeNaimenovanie)
        resources.ApplyResources(Me.Panel2, Global.Revers.My.Resources.StringHolder.GetString(8011, 1879088681, ""))
        Me.Panel2.Name = Global.Revers.My.Resources.StringHolder.GetString(8012, 1879088681, "")
        '
        'TXT_VramkeVsego
        '
        resources.ApplyResources(Me.TXT_VramkeVsego, Global.Revers.My.Resources.StringHolder.GetString(8013, 1879119378, ""))
        Me.TXT_VramkeVsego.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeVsego.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeVsego.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeVsego.Name = Global.Revers.My.Resources.StringHolder.GetString(8014, 1879119378, "")
        '
        'TXT_VramkeList
        '
        resources.ApplyResources(Me.TXT_VramkeList, Global.Revers.My.Resources.StringHolder.GetString(8015, 1879119410, ""))
        Me.TXT_VramkeList.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeList.Name = Global.Revers.My.Resources.StringHolder.GetString(8016, 1879119410, "")
        '
        'TXT_VramkeShifr
        '
        resources.ApplyResources(Me.TXT_VramkeShifr, Global.Revers.My.Resources.StringHolder.GetString(8017, 1879119440, ""))
        Me.TXT_VramkeShifr.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeShifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeShifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeShifr.Name = Global.Revers.My.Resources.StringHolder.GetString(8018, 1879119440, "")
        '
        'TXT_VramkeNaimenovanie
        '
        resources.ApplyResources(Me.TXT_VramkeNaimenovanie, Global.Revers.My.Resources.StringHolder.GetString(8019, 1879119472, ""))
        Me.TXT_VramkeNaimenovanie.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeNaimenovanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeNaimenovanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeNaimenovanie.Name = Global.Revers.My.Resources.StringHolder.GetString(8020, 1879119472, "")
        '
        'Text_StampDopusk
        '
        Me.Text_StampDopusk.AcceptsReturn = True
        Me.Text_StampDopusk.BackColor = System.Drawing.SystemColors.Window
        Me.Text_StampDopusk.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_StampDopusk.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_StampDopusk, Global.Revers.My.Resources.StringHolder.GetString(8021, 1879119518, "⺐⺠⺾⺳⺗" & ChrW(&H2E9A) & "⺾⺪⺡⺽⺊⺠⺠⺤⺡⺸"))
        Me.Text_StampDopusk.Name = Global.Revers.My.Resources.StringHolder.GetString(8022, 1879119518, "⺐⺠⺾⺳⺗" & ChrW(&H2E9A) & "⺾⺪⺡⺽⺊⺠⺠⺤⺡⺸")
        '
        'Text_StampVisota
        '
        Me.Text_StampVisota.AcceptsReturn = True
        Me.Text_StampVisota.BackColor = System.Drawing.SystemColors.Window
        Me.Text_StampVisota.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_StampVisota.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_StampVisota, Global.Revers.My.Resources.StringHolder.GetString(8023, 1879119552, "재잜잂잏잣잮잊잞졭족졔졪졷졪졲졦"))
        Me.Text_StampVisota.Name = Global.Revers.My.Resources.StringHolder.GetString(8024, 1879119552, "재잜잂잏잣잮잊잞졭족졔졪졷졪졲졦")
        '
        'TXT_PlusMinusVRamke
        '
        resources.ApplyResources(Me.TXT_PlusMinusVRamke, Global.Revers.My.Resources.StringHolder.GetString(8025, 1879119962, "ﻲ" & ChrW(&HFEFF) & "ﻼﻶﻺﻇﻙﻞﻣﻆﻞﻄﻁﻥﻦﻔﻛﻜﻝ"))
        Me.TXT_PlusMinusVRamke.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PlusMinusVRamke.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PlusMinusVRamke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PlusMinusVRamke.Name = Global.Revers.My.Resources.StringHolder.GetString(8026, 1879119962, "ﻲ" & ChrW(&HFEFF) & "ﻼﻶﻺﻇﻙﻞﻣﻆﻞﻄﻁﻥﻦﻔﻛﻜﻝ")
        '
        'TXT_ShtamoVisotaVramke
        '
        resources.ApplyResources(Me.TXT_ShtamoVisotaVramke, Global.Revers.My.Resources.StringHolder.GetString(8027, 1879119626, ""))
        Me.TXT_ShtamoVisotaVramke.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_ShtamoVisotaVramke.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_ShtamoVisotaVramke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_ShtamoVisotaVramke.Name = Global.Revers.My.Resources.StringHolder.GetString(8028, 1879119626, "")
        '
        'Picture_Verh
        '
        Me.Picture_Verh.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_Verh.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Verh.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_Verh, Global.Revers.My.Resources.StringHolder.GetString(8029, 1879119672, ""))
        Me.Picture_Verh.Name = Global.Revers.My.Resources.StringHolder.GetString(8030, 1879119672, "")
        Me.Picture_Verh.TabStop = False
        '
        'Picture_Niz
        '
        Me.Picture_Niz.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_Niz.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Niz.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_Niz, Global.Revers.My.Resources.StringHolder.GetString(8031, 1879119698, ""))
        Me.Picture_Niz.Name = Global.Revers.My.Resources.StringHolder.GetString(8032, 1879119698, "")
        Me.Picture_Niz.TabStop = False
        '
        'Button_Default
        '
        Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Default, Global.Revers.My.Resources.StringHolder.GetString(8033, 1879084875, ""))
        Me.Button_Default.Name = Global.Revers.My.Resources.StringHolder.GetString(8034, 1879084875, "")
        Me.Button_Default.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Save, Global.Revers.My.Resources.StringHolder.GetString(8035, 1879081027, ""))
        Me.Button_Save.Name = Global.Revers.My.Resources.StringHolder.GetString(8036, 1879081027, "")
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, Global.Revers.My.Resources.StringHolder.GetString(8037, 1879061687, ""))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Frame_PoiskShtamp, 0, 0)
        Me.TableLayoutPanel2.Name = Global.Revers.My.Resources.StringHolder.GetString(8038, 1879061687, "")
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, Global.Revers.My.Resources.StringHolder.GetString(8039, 1879061833, ""))
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel3.Name = Global.Revers.My.Resources.StringHolder.GetString(8040, 1879061833, "")
        '
        'FOknoNastrShtampF5
        '
        resources.ApplyResources(Me, Global.Revers.My.Resources.StringHolder.GetString(8041, 1879065659, "滞溏溔溔溍"))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = Global.Revers.My.Resources.StringHolder.GetString(8042, 1879120002, ChrW(&H74B) & "݁ݤݾݾݜݲݧݡݤ݄ݰݭݻݶݬݛܫ")
        Me.ShowInTaskbar = False
        Me.Frame_PoiskShtamp.ResumeLayout(False)
        Me.Frame_PoiskShtamp.PerformLayout()
        Me.Frame_Forma5.ResumeLayout(False)
        Me.Frame_Forma5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Niz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
