Partial Class FOknoNastrShtampF6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FOknoNastrShtampF6))
        Me.Frame_PoiskShtamp = New System.Windows.Forms.GroupBox()
        Me.TXT_Galochki = New System.Windows.Forms.Label()
        Me.Frame_Forma6 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Text_User10RadY = New System.Windows.Forms.TextBox()
        Me.Text_ShifrRadY = New System.Windows.Forms.TextBox()
        Me.Text_User9RadY = New System.Windows.Forms.TextBox()
        Me.Text_User1RadX = New System.Windows.Forms.TextBox()
        Me.Text_User8RadY = New System.Windows.Forms.TextBox()
        Me.Text_User2RadX = New System.Windows.Forms.TextBox()
        Me.Text_User7RadY = New System.Windows.Forms.TextBox()
        Me.Text_User3RadX = New System.Windows.Forms.TextBox()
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
        Me.Text_User2X = New System.Windows.Forms.TextBox()
        Me.Text_User3X = New System.Windows.Forms.TextBox()
        Me.Text_User4X = New System.Windows.Forms.TextBox()
        Me.Text_User5X = New System.Windows.Forms.TextBox()
        Me.Text_User6X = New System.Windows.Forms.TextBox()
        Me.Text_User7X = New System.Windows.Forms.TextBox()
        Me.Text_User9X = New System.Windows.Forms.TextBox()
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
        Me.Check_User10 = New System.Windows.Forms.CheckBox()
        Me.Text_ReviziaY = New System.Windows.Forms.TextBox()
        Me.Check_NomerStranici = New System.Windows.Forms.CheckBox()
        Me.Text_ReviziaX = New System.Windows.Forms.TextBox()
        Me.TXT_Radius = New System.Windows.Forms.Label()
        Me.TXT_Revizia = New System.Windows.Forms.Label()
        Me.Check_Revizia = New System.Windows.Forms.CheckBox()
        Me.Check_User8 = New System.Windows.Forms.CheckBox()
        Me.TXT_NomerStranici = New System.Windows.Forms.Label()
        Me.Check_User7 = New System.Windows.Forms.CheckBox()
        Me.Text_NomerStraniciRadX = New System.Windows.Forms.TextBox()
        Me.Check_User6 = New System.Windows.Forms.CheckBox()
        Me.Text_NomerStraniciY = New System.Windows.Forms.TextBox()
        Me.Check_User5 = New System.Windows.Forms.CheckBox()
        Me.Text_NaimenovanieRadX = New System.Windows.Forms.TextBox()
        Me.TXT_CoordX = New System.Windows.Forms.Label()
        Me.Check_User3 = New System.Windows.Forms.CheckBox()
        Me.TXT_CoordY = New System.Windows.Forms.Label()
        Me.Check_User2 = New System.Windows.Forms.CheckBox()
        Me.Text_NaimenovanieY = New System.Windows.Forms.TextBox()
        Me.Text_NaimenovanieX = New System.Windows.Forms.TextBox()
        Me.TXT_Naimenovanie = New System.Windows.Forms.Label()
        Me.Text_NomerStraniciX = New System.Windows.Forms.TextBox()
        Me.TXT_VsegoListov = New System.Windows.Forms.Label()
        Me.Text_VsegoListovX = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovY = New System.Windows.Forms.TextBox()
        Me.Text_VsegoListovRadX = New System.Windows.Forms.TextBox()
        Me.TXT_List = New System.Windows.Forms.Label()
        Me.Text_NomerListaX = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaY = New System.Windows.Forms.TextBox()
        Me.TXT_Shifr = New System.Windows.Forms.Label()
        Me.Text_ShifrX = New System.Windows.Forms.TextBox()
        Me.Text_ShifrY = New System.Windows.Forms.TextBox()
        Me.Text_ShifrRadX = New System.Windows.Forms.TextBox()
        Me.Text_NomerListaRadX = New System.Windows.Forms.TextBox()
        Me.Check_Shifr = New System.Windows.Forms.CheckBox()
        Me.Check_NomerLista = New System.Windows.Forms.CheckBox()
        Me.Check_VsegoListov = New System.Windows.Forms.CheckBox()
        Me.Check_Naimenovanie = New System.Windows.Forms.CheckBox()
        Me.Check_User1 = New System.Windows.Forms.CheckBox()
        Me.Check_User4 = New System.Windows.Forms.CheckBox()
        Me.Check_User9 = New System.Windows.Forms.CheckBox()
        Me.Text_User8X = New System.Windows.Forms.TextBox()
        Me.TXT_PlusMinus1 = New System.Windows.Forms.Label()
        Me.Check_PoiskStampForm6 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TXT_VramkeNomerStranici = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TXT_VramkeList = New System.Windows.Forms.Label()
        Me.TXT_VramkeShifr = New System.Windows.Forms.Label()
        Me.Text_StampDopusk = New System.Windows.Forms.TextBox()
        Me.Text_StampVisota = New System.Windows.Forms.TextBox()
        Me.TXT_PlusMinus = New System.Windows.Forms.Label()
        Me.TXT_StampVisota = New System.Windows.Forms.Label()
        Me.Picture_Verh = New System.Windows.Forms.PictureBox()
        Me.Picture_Niz = New System.Windows.Forms.PictureBox()
        Me.Button_Default = New System.Windows.Forms.Button()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Frame_PoiskShtamp.SuspendLayout()
        Me.Frame_Forma6.SuspendLayout()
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
        'Frame_PoiskShtamp
        '
        Me.Frame_PoiskShtamp.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_PoiskShtamp.Controls.Add(Me.TXT_Galochki)
        Me.Frame_PoiskShtamp.Controls.Add(Me.Frame_Forma6)
        Me.Frame_PoiskShtamp.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_PoiskShtamp, Global.Revers.My.Resources.Resources.FOknoNastrF4_Frame_PoiskShtamp1)
        Me.Frame_PoiskShtamp.Name = Global.Revers.My.Resources.Resources.FOknoNastrF4_Frame_PoiskShtamp
        Me.Frame_PoiskShtamp.TabStop = False
        '
        'TXT_Galochki
        '
        resources.ApplyResources(Me.TXT_Galochki, Global.Revers.My.Resources.Resources.OknoOsnovnoy_TXT_VelichinaHarakter)
        Me.TXT_Galochki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TXT_Galochki.Name = Global.Revers.My.Resources.Resources.OknoOsnovnoy_TXT_VelichinaHarakter
        '
        'Frame_Forma6
        '
        Me.Frame_Forma6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Forma6.Controls.Add(Me.Panel7)
        Me.Frame_Forma6.Controls.Add(Me.Check_PoiskStampForm6)
        Me.Frame_Forma6.Controls.Add(Me.Panel4)
        Me.Frame_Forma6.Controls.Add(Me.Picture_Verh)
        Me.Frame_Forma6.Controls.Add(Me.Picture_Niz)
        Me.Frame_Forma6.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Forma6, Global.Revers.My.Resources.Resources.Frame_Poiskforma6_1)
        Me.Frame_Forma6.Name = Global.Revers.My.Resources.Resources.Frame_Poiskforma6
        Me.Frame_Forma6.TabStop = False
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, Global.Revers.My.Resources.Resources.Panel7_1)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel7.Controls.Add(Me.TXT_PlusMinus1)
        Me.Panel7.Name = Global.Revers.My.Resources.Resources.Panel7
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, Global.Revers.My.Resources.Resources.TableLayoutPanel1_1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10RadY, 6, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadY, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9RadY, 6, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1RadX, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8RadY, 6, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2RadX, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7RadY, 6, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3RadX, 5, 9)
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
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2X, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3X, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4X, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5X, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6X, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7X, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9X, 2, 15)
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
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User10, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaY, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerStranici, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaX, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Radius, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Revizia, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Revizia, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User8, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_NomerStranici, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User7, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciRadX, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User6, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciY, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User5, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieRadX, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordX, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User3, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordY, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User2, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieY, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieX, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Naimenovanie, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciX, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_VsegoListov, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovX, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovY, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovRadX, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_List, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaX, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaY, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Shifr, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrX, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrY, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadX, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaRadX, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Shifr, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerLista, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_VsegoListov, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Naimenovanie, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User1, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User4, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User9, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8X, 2, 14)
        Me.TableLayoutPanel1.Name = Global.Revers.My.Resources.Resources.TableLayoutPanel1
        '
        'Text_User10RadY
        '
        resources.ApplyResources(Me.Text_User10RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY)
        Me.Text_User10RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY8
        '
        'Text_ShifrRadY
        '
        Me.Text_ShifrRadY.AcceptsReturn = True
        Me.Text_ShifrRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrRadY, Global.Revers.My.Resources.Resources.DrRadY)
        Me.Text_ShifrRadY.Name = Global.Revers.My.Resources.Resources.DrRadY1
        '
        'Text_User9RadY
        '
        resources.ApplyResources(Me.Text_User9RadY, Global.Revers.My.Resources.Resources.DrRadY2)
        Me.Text_User9RadY.Name = Global.Revers.My.Resources.Resources.DrRadY12
        '
        'Text_User1RadX
        '
        resources.ApplyResources(Me.Text_User1RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY)
        Me.Text_User1RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY1
        '
        'Text_User8RadY
        '
        resources.ApplyResources(Me.Text_User8RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY2)
        Me.Text_User8RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY3
        '
        'Text_User2RadX
        '
        resources.ApplyResources(Me.Text_User2RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY4)
        Me.Text_User2RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY5
        '
        'Text_User7RadY
        '
        resources.ApplyResources(Me.Text_User7RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY6)
        Me.Text_User7RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY7
        '
        'Text_User3RadX
        '
        resources.ApplyResources(Me.Text_User3RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX)
        Me.Text_User3RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX1
        '
        'Text_User6RadY
        '
        resources.ApplyResources(Me.Text_User6RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY8)
        Me.Text_User6RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY9
        '
        'Text_User4RadX
        '
        resources.ApplyResources(Me.Text_User4RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX2)
        Me.Text_User4RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX3
        '
        'Text_User5RadY
        '
        resources.ApplyResources(Me.Text_User5RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY10)
        Me.Text_User5RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY11
        '
        'Text_User5RadX
        '
        resources.ApplyResources(Me.Text_User5RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX4)
        Me.Text_User5RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX5
        '
        'Text_User4RadY
        '
        resources.ApplyResources(Me.Text_User4RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY12)
        Me.Text_User4RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY13
        '
        'Text_User6RadX
        '
        resources.ApplyResources(Me.Text_User6RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX6)
        Me.Text_User6RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX7
        '
        'Text_User3RadY
        '
        resources.ApplyResources(Me.Text_User3RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY14)
        Me.Text_User3RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY15
        '
        'Text_User7RadX
        '
        resources.ApplyResources(Me.Text_User7RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX8)
        Me.Text_User7RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX9
        '
        'Text_User2RadY
        '
        resources.ApplyResources(Me.Text_User2RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY16)
        Me.Text_User2RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY17
        '
        'Text_User8RadX
        '
        resources.ApplyResources(Me.Text_User8RadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX10)
        Me.Text_User8RadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadX11
        '
        'Text_User1RadY
        '
        resources.ApplyResources(Me.Text_User1RadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY18)
        Me.Text_User1RadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_ShifrRadY19
        '
        'Text_NomerStraniciRadY
        '
        Me.Text_NomerStraniciRadY.AcceptsReturn = True
        Me.Text_NomerStraniciRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciRadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY)
        Me.Text_NomerStraniciRadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY1
        '
        'Text_ReviziaRadY
        '
        resources.ApplyResources(Me.Text_ReviziaRadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY2)
        Me.Text_ReviziaRadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_NomerStraniciRadY3
        '
        'Text_NaimenovanieRadY
        '
        Me.Text_NaimenovanieRadY.AcceptsReturn = True
        Me.Text_NaimenovanieRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieRadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_Tolshina)
        Me.Text_NaimenovanieRadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_Tolshina1
        '
        'Text_User9RadX
        '
        resources.ApplyResources(Me.Text_User9RadX, Global.Revers.My.Resources.Resources.DrRadX2)
        Me.Text_User9RadX.Name = Global.Revers.My.Resources.Resources.DrRadX12
        '
        'Text_User10RadX
        '
        resources.ApplyResources(Me.Text_User10RadX, Global.Revers.My.Resources.Resources.OknoNastrShtampF3_DR_RadX1)
        Me.Text_User10RadX.Name = Global.Revers.My.Resources.Resources.OknoNastrShtampF3_DR_RadX8
        '
        'Text_User1Y
        '
        resources.ApplyResources(Me.Text_User1Y, Global.Revers.My.Resources.Resources.DrryMesto)
        Me.Text_User1Y.Name = Global.Revers.My.Resources.Resources.DrryMesto1
        '
        'Text_NomerListaRadY
        '
        Me.Text_NomerListaRadY.AcceptsReturn = True
        Me.Text_NomerListaRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaRadY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_Harakter)
        Me.Text_NomerListaRadY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_Harakter1
        '
        'Text_VsegoListovRadY
        '
        Me.Text_VsegoListovRadY.AcceptsReturn = True
        Me.Text_VsegoListovRadY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovRadY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovRadY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovRadY, Global.Revers.My.Resources.Resources.Frame_NastrSortTaba1)
        Me.Text_VsegoListovRadY.Name = Global.Revers.My.Resources.Resources.Frame_NastrSortTaba
        '
        'Text_User2Y
        '
        resources.ApplyResources(Me.Text_User2Y, Global.Revers.My.Resources.Resources.DrryMesto3)
        Me.Text_User2Y.Name = Global.Revers.My.Resources.Resources.DrryMesto13
        '
        'TXT_CoordH
        '
        resources.ApplyResources(Me.TXT_CoordH, Global.Revers.My.Resources.Resources.OknoNastrF5_Nadpis_Dr)
        Me.TXT_CoordH.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordH.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordH.Name = Global.Revers.My.Resources.Resources.OknoNastrF5_Nadpis_Dr1
        '
        'Text_User3Y
        '
        resources.ApplyResources(Me.Text_User3Y, Global.Revers.My.Resources.Resources.DrryMesto4)
        Me.Text_User3Y.Name = Global.Revers.My.Resources.Resources.DrryMesto14
        '
        'Text_User4Y
        '
        resources.ApplyResources(Me.Text_User4Y, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrX)
        Me.Text_User4Y.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrX1
        '
        'Text_User5Y
        '
        resources.ApplyResources(Me.Text_User5Y, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrY)
        Me.Text_User5Y.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrY1
        '
        'Text_User6Y
        '
        resources.ApplyResources(Me.Text_User6Y, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaX)
        Me.Text_User6Y.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaX1
        '
        'Text_User7Y
        '
        resources.ApplyResources(Me.Text_User7Y, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaY)
        Me.Text_User7Y.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaY1
        '
        'Text_User8Y
        '
        resources.ApplyResources(Me.Text_User8Y, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DataX)
        Me.Text_User8Y.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DataX1
        '
        'Text_User9Y
        '
        resources.ApplyResources(Me.Text_User9Y, Global.Revers.My.Resources.Resources.DropDown_NomerSkladskoyEdenici)
        Me.Text_User9Y.Name = Global.Revers.My.Resources.Resources.DropDown_NomerSkladskoyEdenici1
        '
        'Text_User10Y
        '
        resources.ApplyResources(Me.Text_User10Y, Global.Revers.My.Resources.Resources.OknoNastrF3_TipPlaka)
        Me.Text_User10Y.Name = Global.Revers.My.Resources.Resources.OknoNastrF3_TipPlaka1
        '
        'Text_User1X
        '
        resources.ApplyResources(Me.Text_User1X, Global.Revers.My.Resources.Resources.DrryMesto5)
        Me.Text_User1X.Name = Global.Revers.My.Resources.Resources.DrryMesto15
        '
        'Text_User2X
        '
        resources.ApplyResources(Me.Text_User2X, Global.Revers.My.Resources.Resources.DrryMesto6)
        Me.Text_User2X.Name = Global.Revers.My.Resources.Resources.DrryMesto16
        '
        'Text_User3X
        '
        resources.ApplyResources(Me.Text_User3X, Global.Revers.My.Resources.Resources.DrryMesto7)
        Me.Text_User3X.Name = Global.Revers.My.Resources.Resources.DrryMesto17
        '
        'Text_User4X
        '
        resources.ApplyResources(Me.Text_User4X, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrX2)
        Me.Text_User4X.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrX3
        '
        'Text_User5X
        '
        resources.ApplyResources(Me.Text_User5X, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrY2)
        Me.Text_User5X.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_DrY3
        '
        'Text_User6X
        '
        resources.ApplyResources(Me.Text_User6X, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaX2)
        Me.Text_User6X.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaX3
        '
        'Text_User7X
        '
        resources.ApplyResources(Me.Text_User7X, Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaY2)
        Me.Text_User7X.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF5_Text_ImyaY3
        '
        'Text_User9X
        '
        resources.ApplyResources(Me.Text_User9X, Global.Revers.My.Resources.Resources.DropDown_NomerSkladskoyEdenici2)
        Me.Text_User9X.Name = Global.Revers.My.Resources.Resources.DropDown_NomerSkladskoyEdenici3
        '
        'Text_User10X
        '
        resources.ApplyResources(Me.Text_User10X, Global.Revers.My.Resources.Resources.OknoNastrF3_TipPlaka2)
        Me.Text_User10X.Name = Global.Revers.My.Resources.Resources.OknoNastrF3_TipPlaka3
        '
        'TXT_User1
        '
        resources.ApplyResources(Me.TXT_User1, Global.Revers.My.Resources.Resources.MoveDr)
        Me.TXT_User1.Name = Global.Revers.My.Resources.Resources.MoveDr1
        '
        'TXT_User2
        '
        resources.ApplyResources(Me.TXT_User2, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_CopyDr)
        Me.TXT_User2.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_CopyDr1
        '
        'TXT_User3
        '
        resources.ApplyResources(Me.TXT_User3, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Poisk)
        Me.TXT_User3.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Poisk1
        '
        'TXT_User4
        '
        resources.ApplyResources(Me.TXT_User4, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Watch)
        Me.TXT_User4.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Watch1
        '
        'TXT_User5
        '
        resources.ApplyResources(Me.TXT_User5, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Dr)
        Me.TXT_User5.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Dr1
        '
        'TXT_User6
        '
        resources.ApplyResources(Me.TXT_User6, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Name)
        Me.TXT_User6.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Name1
        '
        'TXT_User7
        '
        resources.ApplyResources(Me.TXT_User7, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Date)
        Me.TXT_User7.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Date1
        '
        'TXT_User8
        '
        resources.ApplyResources(Me.TXT_User8, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_NomerSkladesEdenici)
        Me.TXT_User8.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_NomerSkladesEdenici1
        '
        'TXT_User9
        '
        resources.ApplyResources(Me.TXT_User9, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_TipPlaka)
        Me.TXT_User9.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_TipPlaka1
        '
        'TXT_User10
        '
        resources.ApplyResources(Me.TXT_User10, Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Tip)
        Me.TXT_User10.Name = Global.Revers.My.Resources.Resources.FOknoNastrF1ext_Tip1
        '
        'Text_ReviziaRadX
        '
        resources.ApplyResources(Me.Text_ReviziaRadX, Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_Harakter)
        Me.Text_ReviziaRadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_Harakter1
        '
        'Check_User10
        '
        resources.ApplyResources(Me.Check_User10, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr)
        Me.Check_User10.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr1
        Me.Check_User10.UseVisualStyleBackColor = True
        '
        'Text_ReviziaY
        '
        resources.ApplyResources(Me.Text_ReviziaY, Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_DrMesto)
        Me.Text_ReviziaY.Name = Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_DrMesto1
        '
        'Check_NomerStranici
        '
        resources.ApplyResources(Me.Check_NomerStranici, Global.Revers.My.Resources.Resources.CheckStamp)
        Me.Check_NomerStranici.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerStranici.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerStranici.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerStranici.Name = Global.Revers.My.Resources.Resources.CheckStamp1
        Me.Check_NomerStranici.UseVisualStyleBackColor = True
        '
        'Text_ReviziaX
        '
        resources.ApplyResources(Me.Text_ReviziaX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_DrMesto)
        Me.Text_ReviziaX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_Text_DrMesto1
        '
        'TXT_Radius
        '
        resources.ApplyResources(Me.TXT_Radius, Global.Revers.My.Resources.Resources.TXT_VelichinaBolt)
        Me.TXT_Radius.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Radius.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Radius.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Radius.Name = Global.Revers.My.Resources.Resources.TXT_VelichinaBolt1
        '
        'TXT_Revizia
        '
        resources.ApplyResources(Me.TXT_Revizia, Global.Revers.My.Resources.Resources.TXT_Revizia)
        Me.TXT_Revizia.Name = Global.Revers.My.Resources.Resources.TXT_Revizia1
        '
        'Check_Revizia
        '
        resources.ApplyResources(Me.Check_Revizia, Global.Revers.My.Resources.Resources.CheckRevizia)
        Me.Check_Revizia.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Revizia.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Revizia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Revizia.Name = Global.Revers.My.Resources.Resources.CheckRevizia1
        Me.Check_Revizia.UseVisualStyleBackColor = True
        '
        'Check_User8
        '
        resources.ApplyResources(Me.Check_User8, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Shifr)
        Me.Check_User8.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Shifr1
        Me.Check_User8.UseVisualStyleBackColor = True
        '
        'TXT_NomerStranici
        '
        resources.ApplyResources(Me.TXT_NomerStranici, Global.Revers.My.Resources.Resources.CheckAllStamp)
        Me.TXT_NomerStranici.Name = Global.Revers.My.Resources.Resources.CheckAllStamp1
        '
        'Check_User7
        '
        resources.ApplyResources(Me.Check_User7, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_List)
        Me.Check_User7.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_List1
        Me.Check_User7.UseVisualStyleBackColor = True
        '
        'Text_NomerStraniciRadX
        '
        Me.Text_NomerStraniciRadX.AcceptsReturn = True
        Me.Text_NomerStraniciRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciRadX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_Dr)
        Me.Text_NomerStraniciRadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_Dr1
        '
        'Check_User6
        '
        resources.ApplyResources(Me.Check_User6, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr2)
        Me.Check_User6.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr3
        Me.Check_User6.UseVisualStyleBackColor = True
        '
        'Text_NomerStraniciY
        '
        Me.Text_NomerStraniciY.AcceptsReturn = True
        Me.Text_NomerStraniciY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciY, Global.Revers.My.Resources.Resources.IsoSoprovoditelniyList_TXT_ListovStr)
        Me.Text_NomerStraniciY.Name = Global.Revers.My.Resources.Resources.IsoSoprovoditelniyList_TXT_ListovStr1
        '
        'Check_User5
        '
        resources.ApplyResources(Me.Check_User5, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Check_Format)
        Me.Check_User5.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Check_Format1
        Me.Check_User5.UseVisualStyleBackColor = True
        '
        'Text_NaimenovanieRadX
        '
        Me.Text_NaimenovanieRadX.AcceptsReturn = True
        Me.Text_NaimenovanieRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieRadX, Global.Revers.My.Resources.Resources.Drry)
        Me.Text_NaimenovanieRadX.Name = Global.Revers.My.Resources.Resources.Drry1
        '
        'TXT_CoordX
        '
        resources.ApplyResources(Me.TXT_CoordX, Global.Revers.My.Resources.Resources.DrryMesto)
        Me.TXT_CoordX.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordX.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordX.Name = Global.Revers.My.Resources.Resources.DrryMesto2
        '
        'Check_User3
        '
        resources.ApplyResources(Me.Check_User3, Global.Revers.My.Resources.Resources.PlotnostForm6_Check)
        Me.Check_User3.Name = Global.Revers.My.Resources.Resources.PlotnostForm6_Check1
        Me.Check_User3.UseVisualStyleBackColor = True
        '
        'TXT_CoordY
        '
        resources.ApplyResources(Me.TXT_CoordY, Global.Revers.My.Resources.Resources.ToDoubleN)
        Me.TXT_CoordY.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_CoordY.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_CoordY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_CoordY.Name = Global.Revers.My.Resources.Resources.ToDoubleN1
        '
        'Check_User2
        '
        resources.ApplyResources(Me.Check_User2, Global.Revers.My.Resources.Resources.MaterialForm6_Check)
        Me.Check_User2.Name = Global.Revers.My.Resources.Resources.MaterialForm6_Check1
        Me.Check_User2.UseVisualStyleBackColor = True
        '
        'Text_NaimenovanieY
        '
        Me.Text_NaimenovanieY.AcceptsReturn = True
        Me.Text_NaimenovanieY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieY, Global.Revers.My.Resources.Resources.Naimenovanie_Dr)
        Me.Text_NaimenovanieY.Name = Global.Revers.My.Resources.Resources.Naimenovanie_Dr1
        '
        'Text_NaimenovanieX
        '
        Me.Text_NaimenovanieX.AcceptsReturn = True
        Me.Text_NaimenovanieX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NaimenovanieX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NaimenovanieX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NaimenovanieX, Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_Naimenovanie)
        Me.Text_NaimenovanieX.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF6_Text_Naimenovanie1
        '
        'TXT_Naimenovanie
        '
        resources.ApplyResources(Me.TXT_Naimenovanie, Global.Revers.My.Resources.Resources.CheckNaimenovanie)
        Me.TXT_Naimenovanie.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Naimenovanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Naimenovanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Naimenovanie.Name = Global.Revers.My.Resources.Resources.CheckNaimenovanie1
        '
        'Text_NomerStraniciX
        '
        Me.Text_NomerStraniciX.AcceptsReturn = True
        Me.Text_NomerStraniciX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerStraniciX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerStraniciX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerStraniciX, Global.Revers.My.Resources.Resources.DrryDrMesto)
        Me.Text_NomerStraniciX.Name = Global.Revers.My.Resources.Resources.DrryDrMesto1
        '
        'TXT_VsegoListov
        '
        resources.ApplyResources(Me.TXT_VsegoListov, Global.Revers.My.Resources.Resources.CheckSelectAll)
        Me.TXT_VsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VsegoListov.Name = Global.Revers.My.Resources.Resources.CheckSelectAll1
        '
        'Text_VsegoListovX
        '
        Me.Text_VsegoListovX.AcceptsReturn = True
        Me.Text_VsegoListovX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovX, Global.Revers.My.Resources.Resources.VsegoListov_Dr)
        Me.Text_VsegoListovX.Name = Global.Revers.My.Resources.Resources.VsegoListov_Dr1
        '
        'Text_VsegoListovY
        '
        Me.Text_VsegoListovY.AcceptsReturn = True
        Me.Text_VsegoListovY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovY, Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_Listov)
        Me.Text_VsegoListovY.Name = Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_Listov1
        '
        'Text_VsegoListovRadX
        '
        Me.Text_VsegoListovRadX.AcceptsReturn = True
        Me.Text_VsegoListovRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_VsegoListovRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_VsegoListovRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_VsegoListovRadX, Global.Revers.My.Resources.Resources.FOknoNastrF6_Text_Listov)
        Me.Text_VsegoListovRadX.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Text_Listov1
        '
        'TXT_List
        '
        resources.ApplyResources(Me.TXT_List, Global.Revers.My.Resources.Resources.CheckNomerStrVgrupe1)
        Me.TXT_List.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_List.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_List.Name = Global.Revers.My.Resources.Resources.CheckNomerStrVgrupe2
        '
        'Text_NomerListaX
        '
        Me.Text_NomerListaX.AcceptsReturn = True
        Me.Text_NomerListaX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaX, Global.Revers.My.Resources.Resources.FOknoNastrF4_Harakter)
        Me.Text_NomerListaX.Name = Global.Revers.My.Resources.Resources.FOknoNastrF4_Harakter1
        '
        'Text_NomerListaY
        '
        Me.Text_NomerListaY.AcceptsReturn = True
        Me.Text_NomerListaY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaY, Global.Revers.My.Resources.Resources.FOknoNastrShtampF4_Text_Dr)
        Me.Text_NomerListaY.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF4_Text_Dr1
        '
        'TXT_Shifr
        '
        resources.ApplyResources(Me.TXT_Shifr, Global.Revers.My.Resources.Resources.CheckShifr)
        Me.TXT_Shifr.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Shifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Shifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Shifr.Name = Global.Revers.My.Resources.Resources.CheckShifr1
        '
        'Text_ShifrX
        '
        Me.Text_ShifrX.AcceptsReturn = True
        Me.Text_ShifrX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrX, Global.Revers.My.Resources.Resources.TextDrX)
        Me.Text_ShifrX.Name = Global.Revers.My.Resources.Resources.TextDrX1
        '
        'Text_ShifrY
        '
        Me.Text_ShifrY.AcceptsReturn = True
        Me.Text_ShifrY.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrY.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrY, Global.Revers.My.Resources.Resources.TextDrY)
        Me.Text_ShifrY.Name = Global.Revers.My.Resources.Resources.TextDrY1
        '
        'Text_ShifrRadX
        '
        Me.Text_ShifrRadX.AcceptsReturn = True
        Me.Text_ShifrRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_ShifrRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_ShifrRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_ShifrRadX, Global.Revers.My.Resources.Resources.TextRadY)
        Me.Text_ShifrRadX.Name = Global.Revers.My.Resources.Resources.TextRadY1
        '
        'Text_NomerListaRadX
        '
        Me.Text_NomerListaRadX.AcceptsReturn = True
        Me.Text_NomerListaRadX.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NomerListaRadX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_NomerListaRadX.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_NomerListaRadX, Global.Revers.My.Resources.Resources.TextDrX2)
        Me.Text_NomerListaRadX.Name = Global.Revers.My.Resources.Resources.TextDrX3
        '
        'Check_Shifr
        '
        resources.ApplyResources(Me.Check_Shifr, Global.Revers.My.Resources.Resources.CheckSheetsInGroup)
        Me.Check_Shifr.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Shifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Shifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Shifr.Name = Global.Revers.My.Resources.Resources.CheckSheetsInGroup1
        Me.Check_Shifr.UseVisualStyleBackColor = True
        '
        'Check_NomerLista
        '
        resources.ApplyResources(Me.Check_NomerLista, Global.Revers.My.Resources.Resources.Poisk)
        Me.Check_NomerLista.BackColor = System.Drawing.SystemColors.Control
        Me.Check_NomerLista.Checked = True
        Me.Check_NomerLista.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NomerLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_NomerLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_NomerLista.Name = Global.Revers.My.Resources.Resources.Poisk1
        Me.Check_NomerLista.UseVisualStyleBackColor = True
        '
        'Check_VsegoListov
        '
        resources.ApplyResources(Me.Check_VsegoListov, Global.Revers.My.Resources.Resources.Tip_Izd3)
        Me.Check_VsegoListov.BackColor = System.Drawing.SystemColors.Control
        Me.Check_VsegoListov.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_VsegoListov.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_VsegoListov.Name = Global.Revers.My.Resources.Resources.Tip_Izd4
        Me.Check_VsegoListov.UseVisualStyleBackColor = True
        '
        'Check_Naimenovanie
        '
        resources.ApplyResources(Me.Check_Naimenovanie, Global.Revers.My.Resources.Resources.Check)
        Me.Check_Naimenovanie.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Naimenovanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Naimenovanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Naimenovanie.Name = Global.Revers.My.Resources.Resources.Check1
        Me.Check_Naimenovanie.UseVisualStyleBackColor = True
        '
        'Check_User1
        '
        resources.ApplyResources(Me.Check_User1, Global.Revers.My.Resources.Resources.MainForm_Check_All)
        Me.Check_User1.Name = Global.Revers.My.Resources.Resources.MainForm_Check_All1
        Me.Check_User1.UseVisualStyleBackColor = True
        '
        'Check_User4
        '
        resources.ApplyResources(Me.Check_User4, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Name)
        Me.Check_User4.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Name1
        Me.Check_User4.UseVisualStyleBackColor = True
        '
        'Check_User9
        '
        resources.ApplyResources(Me.Check_User9, Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr4)
        Me.Check_User9.Name = Global.Revers.My.Resources.Resources.FOknoNastrF6_Check_Dr5
        Me.Check_User9.UseVisualStyleBackColor = True
        '
        'Text_User8X
        '
        resources.ApplyResources(Me.Text_User8X, Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_ChertezhRazmerX)
        Me.Text_User8X.Name = Global.Revers.My.Resources.Resources.FOknoNastrF3_Text_ChertezhRazmerX1
        '
        'TXT_PlusMinus1
        '
        resources.ApplyResources(Me.TXT_PlusMinus1, Global.Revers.My.Resources.Resources.Frame_Poiskforma51)
        Me.TXT_PlusMinus1.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PlusMinus1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PlusMinus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PlusMinus1.Name = Global.Revers.My.Resources.Resources.Frame_Poiskforma52
        '
        'Check_PoiskStampForm6
        '
        resources.ApplyResources(Me.Check_PoiskStampForm6, Global.Revers.My.Resources.Resources.Check_Poiskforma6)
        Me.Check_PoiskStampForm6.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PoiskStampForm6.Checked = True
        Me.Check_PoiskStampForm6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_PoiskStampForm6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PoiskStampForm6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PoiskStampForm6.Name = Global.Revers.My.Resources.Resources.Check_Poiskforma61
        Me.Check_PoiskStampForm6.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.Panel4, Global.Revers.My.Resources.Resources.FOknoNastrLevSin_Panel4)
        Me.Panel4.Name = Global.Revers.My.Resources.Resources.FOknoNastrLevSin_Panel41
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TXT_VramkeNomerStranici)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Text_StampDopusk)
        Me.Panel1.Controls.Add(Me.Text_StampVisota)
        Me.Panel1.Controls.Add(Me.TXT_PlusMinus)
        Me.Panel1.Controls.Add(Me.TXT_StampVisota)
        resources.ApplyResources(Me.Panel1, Global.Revers.My.Resources.Resources.Panel3)
        Me.Panel1.Name = Global.Revers.My.Resources.Resources.Panel31
        '
        'TXT_VramkeNomerStranici
        '
        resources.ApplyResources(Me.TXT_VramkeNomerStranici, Global.Revers.My.Resources.Resources.Vramke_NomerStranici)
        Me.TXT_VramkeNomerStranici.Name = Global.Revers.My.Resources.Resources.Vramke_NomerStranici1
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TXT_VramkeList)
        Me.Panel2.Controls.Add(Me.TXT_VramkeShifr)
        resources.ApplyResources(Me.Panel2, Global.Revers.My.Resources.Resources.VramkeShifr)
        Me.Panel2.Name = Global.Revers.My.Resources.Resources.VramkeShifr1
        '
        'TXT_VramkeList
        '
        resources.ApplyResources(Me.TXT_VramkeList, Global.Revers.My.Resources.Resources.Vramke_List)
        Me.TXT_VramkeList.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeList.Name = Global.Revers.My.Resources.Resources.Vramke_List1
        '
        'TXT_VramkeShifr
        '
        resources.ApplyResources(Me.TXT_VramkeShifr, Global.Revers.My.Resources.Resources.Vramke_Shifr)
        Me.TXT_VramkeShifr.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VramkeShifr.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VramkeShifr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VramkeShifr.Name = Global.Revers.My.Resources.Resources.Vramke_Shifr1
        '
        'Text_StampDopusk
        '
        Me.Text_StampDopusk.AcceptsReturn = True
        Me.Text_StampDopusk.BackColor = System.Drawing.SystemColors.Window
        Me.Text_StampDopusk.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_StampDopusk.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_StampDopusk, Global.Revers.My.Resources.Resources.PanelStampVisota)
        Me.Text_StampDopusk.Name = Global.Revers.My.Resources.Resources.PanelStampVisota1
        '
        'Text_StampVisota
        '
        Me.Text_StampVisota.AcceptsReturn = True
        Me.Text_StampVisota.BackColor = System.Drawing.SystemColors.Window
        Me.Text_StampVisota.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_StampVisota.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_StampVisota, Global.Revers.My.Resources.Resources.tipform6)
        Me.Text_StampVisota.Name = Global.Revers.My.Resources.Resources.tipform61
        '
        'TXT_PlusMinus
        '
        resources.ApplyResources(Me.TXT_PlusMinus, Global.Revers.My.Resources.Resources.panelField)
        Me.TXT_PlusMinus.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_PlusMinus.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_PlusMinus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_PlusMinus.Name = Global.Revers.My.Resources.Resources.panelField1
        '
        'TXT_StampVisota
        '
        resources.ApplyResources(Me.TXT_StampVisota, Global.Revers.My.Resources.Resources.TXT_StampVisota)
        Me.TXT_StampVisota.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_StampVisota.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_StampVisota.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_StampVisota.Name = Global.Revers.My.Resources.Resources.TXT_StampVisota1
        '
        'Picture_Verh
        '
        Me.Picture_Verh.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_Verh.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Verh.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_Verh, Global.Revers.My.Resources.Resources.Picture_VerhitOpisanie)
        Me.Picture_Verh.Name = Global.Revers.My.Resources.Resources.Picture_VerhitOpisanie1
        Me.Picture_Verh.TabStop = False
        '
        'Picture_Niz
        '
        Me.Picture_Niz.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_Niz.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_Niz.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_Niz, Global.Revers.My.Resources.Resources.Picture_NizitStamp)
        Me.Picture_Niz.Name = Global.Revers.My.Resources.Resources.Picture_NizitStamp1
        Me.Picture_Niz.TabStop = False
        '
        'Button_Default
        '
        Me.Button_Default.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Default.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Default, Global.Revers.My.Resources.Resources.Button_Default)
        Me.Button_Default.Name = Global.Revers.My.Resources.Resources.Button_Default1
        Me.Button_Default.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Save.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_Save, Global.Revers.My.Resources.Resources.Button_Save)
        Me.Button_Save.Name = Global.Revers.My.Resources.Resources.Button_Save1
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, Global.Revers.My.Resources.Resources.TableLayoutPanel2_2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Frame_PoiskShtamp, 0, 0)
        Me.TableLayoutPanel2.Name = Global.Revers.My.Resources.Resources.TableLayoutPanel2_1
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_TableLayoutPanel3)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel3.Name = Global.Revers.My.Resources.Resources.FOknoNastrShtampF3_TableLayoutPanel31
        '
        'FOknoNastrShtampF6
        '
        resources.ApplyResources(Me, Global.Revers.My.Resources.Resources.Form_PoiskForma6)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = Global.Revers.My.Resources.Resources.Form_PoiskForma6_2
        Me.ShowInTaskbar = False
        Me.Frame_PoiskShtamp.ResumeLayout(False)
        Me.Frame_PoiskShtamp.PerformLayout()
        Me.Frame_Forma6.ResumeLayout(False)
        Me.Frame_Forma6.PerformLayout()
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
