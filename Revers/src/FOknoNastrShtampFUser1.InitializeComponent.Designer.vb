Partial Class FOknoNastrShtampFUser1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Frame_PoiskShtamp = New GroupBox()
        Me.TXT_Galochki = New Label()
        Me.Frame_Forma = New GroupBox()
        Me.Check_PoiskStampUser1 = New CheckBox()
        Me.Panel7 = New Panel()
        Me.TXT_PlusMinusVramke1 = New Label()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.TXT_CoordX = New Label()
        Me.TXT_CoordY = New Label()
        Me.TXT_Radius = New Label()
        Me.TXT_CoordH = New Label()
        Me.Check_Shifr = New CheckBox()
        Me.TXT_Shifr = New Label()
        Me.Text_ShifrX = New TextBox()
        Me.Text_ShifrY = New TextBox()
        Me.Text_ShifrRadX = New TextBox()
        Me.Text_ShifrRadY = New TextBox()
        Me.Check_NomerLista = New CheckBox()
        Me.TXT_List = New Label()
        Me.Text_NomerListaX = New TextBox()
        Me.Text_NomerListaY = New TextBox()
        Me.Text_NomerListaRadX = New TextBox()
        Me.Text_NomerListaRadY = New TextBox()
        Me.Check_VsegoListov = New CheckBox()
        Me.TXT_VsegoListov = New Label()
        Me.Text_VsegoListovX = New TextBox()
        Me.Text_VsegoListovY = New TextBox()
        Me.Text_VsegoListovRadX = New TextBox()
        Me.Text_VsegoListovRadY = New TextBox()
        Me.Check_Naimenovanie = New CheckBox()
        Me.TXT_Naimenovanie = New Label()
        Me.Text_NaimenovanieX = New TextBox()
        Me.Text_NaimenovanieY = New TextBox()
        Me.Text_NaimenovanieRadX = New TextBox()
        Me.Text_NaimenovanieRadY = New TextBox()
        Me.Check_NomerStranici = New CheckBox()
        Me.TXT_NomerStranici = New Label()
        Me.Text_NomerStraniciX = New TextBox()
        Me.Text_NomerStraniciY = New TextBox()
        Me.Text_NomerStraniciRadX = New TextBox()
        Me.Text_NomerStraniciRadY = New TextBox()
        Me.Check_Revizia = New CheckBox()
        Me.TXT_Revizia = New Label()
        Me.Text_ReviziaX = New TextBox()
        Me.Text_ReviziaY = New TextBox()
        Me.Text_ReviziaRadX = New TextBox()
        Me.Text_ReviziaRadY = New TextBox()
        Me.Check_User1 = New CheckBox()
        Me.TXT_User1 = New Label()
        Me.Text_User1X = New TextBox()
        Me.Text_User1Y = New TextBox()
        Me.Text_User1RadX = New TextBox()
        Me.Text_User1RadY = New TextBox()
        Me.Check_User2 = New CheckBox()
        Me.TXT_User2 = New Label()
        Me.Text_User2X = New TextBox()
        Me.Text_User2Y = New TextBox()
        Me.Text_User2RadX = New TextBox()
        Me.Text_User2RadY = New TextBox()
        Me.Check_User3 = New CheckBox()
        Me.TXT_User3 = New Label()
        Me.Text_User3X = New TextBox()
        Me.Text_User3Y = New TextBox()
        Me.Text_User3RadX = New TextBox()
        Me.Text_User3RadY = New TextBox()
        Me.Check_User4 = New CheckBox()
        Me.TXT_User4 = New Label()
        Me.Text_User4X = New TextBox()
        Me.Text_User4Y = New TextBox()
        Me.Text_User4RadX = New TextBox()
        Me.Text_User4RadY = New TextBox()
        Me.Check_User5 = New CheckBox()
        Me.TXT_User5 = New Label()
        Me.Text_User5X = New TextBox()
        Me.Text_User5Y = New TextBox()
        Me.Text_User5RadX = New TextBox()
        Me.Text_User5RadY = New TextBox()
        Me.Check_User6 = New CheckBox()
        Me.TXT_User6 = New Label()
        Me.Text_User6X = New TextBox()
        Me.Text_User6Y = New TextBox()
        Me.Text_User6RadX = New TextBox()
        Me.Text_User6RadY = New TextBox()
        Me.Check_User7 = New CheckBox()
        Me.TXT_User7 = New Label()
        Me.Text_User7X = New TextBox()
        Me.Text_User7Y = New TextBox()
        Me.Text_User7RadX = New TextBox()
        Me.Text_User7RadY = New TextBox()
        Me.Check_User8 = New CheckBox()
        Me.TXT_User8 = New Label()
        Me.Text_User8X = New TextBox()
        Me.Text_User8Y = New TextBox()
        Me.Text_User8RadX = New TextBox()
        Me.Text_User8RadY = New TextBox()
        Me.Check_User9 = New CheckBox()
        Me.TXT_User9 = New Label()
        Me.Text_User9X = New TextBox()
        Me.Text_User9Y = New TextBox()
        Me.Text_User9RadX = New TextBox()
        Me.Text_User9RadY = New TextBox()
        Me.Check_User10 = New CheckBox()
        Me.TXT_User10 = New Label()
        Me.Text_User10X = New TextBox()
        Me.Text_User10Y = New TextBox()
        Me.Text_User10RadX = New TextBox()
        Me.Text_User10RadY = New TextBox()
        Me.Panel3 = New Panel()
        Me.Panel1 = New Panel()
        Me.TXT_ShtamoVisotaVramke = New Label()
        Me.Text_StampVisota = New TextBox()
        Me.TXT_PlusMinusVramke = New Label()
        Me.Text_StampDopusk = New TextBox()
        Me.TXT_VramkeNomerStranici = New Label()
        Me.Panel2 = New Panel()
        Me.TXT_VramkeShifr = New Label()
        Me.TXT_VramkeList = New Label()
        Me.TXT_VramkeVsego = New Label()
        Me.TXT_VramkeNaimenovanie = New Label()
        Me.Picture_Verh = New PictureBox()
        Me.Picture_Niz = New PictureBox()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Button_Default = New Button()
        Me.Button_Save = New Button()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Frame_PoiskShtamp.SuspendLayout()
        Me.Frame_Forma.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Niz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Frame_PoiskShtamp, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Location = New Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel2.Size = New Size(824, 755)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Frame_PoiskShtamp
        '
        Me.Frame_PoiskShtamp.Controls.Add(Me.TXT_Galochki)
        Me.Frame_PoiskShtamp.Controls.Add(Me.Frame_Forma)
        Me.Frame_PoiskShtamp.Location = New Point(3, 3)
        Me.Frame_PoiskShtamp.Name = "Frame_PoiskShtamp"
        Me.Frame_PoiskShtamp.Size = New Size(818, 712)
        Me.Frame_PoiskShtamp.TabIndex = 0
        Me.Frame_PoiskShtamp.Text = "Frame_PoiskShtamp"
        '
        'TXT_Galochki
        '
        Me.TXT_Galochki.Location = New Point(3, 19)
        Me.TXT_Galochki.Name = "TXT_Galochki"
        Me.TXT_Galochki.Size = New Size(80, 20)
        Me.TXT_Galochki.TabIndex = 0
        Me.TXT_Galochki.Text = "TXT_Galochki"
        '
        'Frame_Forma
        '
        Me.Frame_Forma.Controls.Add(Me.Check_PoiskStampUser1)
        Me.Frame_Forma.Controls.Add(Me.Panel7)
        Me.Frame_Forma.Controls.Add(Me.Panel3)
        Me.Frame_Forma.Controls.Add(Me.Picture_Verh)
        Me.Frame_Forma.Controls.Add(Me.Picture_Niz)
        Me.Frame_Forma.Location = New Point(3, 45)
        Me.Frame_Forma.Name = "Frame_Forma"
        Me.Frame_Forma.Size = New Size(809, 658)
        Me.Frame_Forma.TabIndex = 1
        Me.Frame_Forma.Text = "Frame_Forma"
        '
        'Check_PoiskStampUser1
        '
        Me.Check_PoiskStampUser1.Location = New Point(3, 19)
        Me.Check_PoiskStampUser1.Name = "Check_PoiskStampUser1"
        Me.Check_PoiskStampUser1.Size = New Size(150, 24)
        Me.Check_PoiskStampUser1.TabIndex = 0
        Me.Check_PoiskStampUser1.Text = "Check_PoiskStampUser1"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.TXT_PlusMinusVramke1)
        Me.Panel7.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel7.Location = New Point(3, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Size(571, 544)
        Me.Panel7.TabIndex = 1
        '
        'TXT_PlusMinusVramke1
        '
        Me.TXT_PlusMinusVramke1.Location = New Point(3, 3)
        Me.TXT_PlusMinusVramke1.Name = "TXT_PlusMinusVramke1"
        Me.TXT_PlusMinusVramke1.Size = New Size(128, 20)
        Me.TXT_PlusMinusVramke1.TabIndex = 0
        Me.TXT_PlusMinusVramke1.Text = "TXT_PlusMinusVramke1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordX, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordY, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Radius, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_CoordH, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Shifr, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Shifr, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrX, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrY, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadX, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ShifrRadY, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerLista, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_List, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaX, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaY, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaRadX, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerListaRadY, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_VsegoListov, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_VsegoListov, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovX, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovY, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovRadX, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_VsegoListovRadY, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Naimenovanie, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Naimenovanie, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieX, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieY, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieRadX, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NaimenovanieRadY, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_NomerStranici, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_NomerStranici, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciX, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciY, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciRadX, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_NomerStraniciRadY, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_Revizia, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_Revizia, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaX, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaY, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaRadX, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_ReviziaRadY, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User1, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User1, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1X, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1Y, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1RadX, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User1RadY, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User2, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User2, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2X, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2Y, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2RadX, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User2RadY, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User3, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User3, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3X, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3Y, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3RadX, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User3RadY, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User4, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User4, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4X, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4Y, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4RadX, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User4RadY, 6, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User5, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User5, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5X, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5Y, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5RadX, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User5RadY, 6, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User6, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User6, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6X, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6Y, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6RadX, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User6RadY, 6, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User7, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User7, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7X, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7Y, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7RadX, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User7RadY, 6, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User8, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User8, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8X, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8Y, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8RadX, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User8RadY, 6, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User9, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User9, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9X, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9Y, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9RadX, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User9RadY, 6, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Check_User10, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TXT_User10, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10X, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10Y, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10RadX, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Text_User10RadY, 6, 16)
        Me.TableLayoutPanel1.Location = New Point(3, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 17
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel1.Size = New Size(562, 506)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TXT_CoordX
        '
        Me.TXT_CoordX.Location = New Point(263, 3)
        Me.TXT_CoordX.Name = "TXT_CoordX"
        Me.TXT_CoordX.Size = New Size(68, 20)
        Me.TXT_CoordX.TabIndex = 0
        Me.TXT_CoordX.Text = "TXT_CoordX"
        '
        'TXT_CoordY
        '
        Me.TXT_CoordY.Location = New Point(337, 3)
        Me.TXT_CoordY.Name = "TXT_CoordY"
        Me.TXT_CoordY.Size = New Size(68, 20)
        Me.TXT_CoordY.TabIndex = 1
        Me.TXT_CoordY.Text = "TXT_CoordY"
        '
        'TXT_Radius
        '
        Me.TXT_Radius.Location = New Point(417, 3)
        Me.TXT_Radius.Name = "TXT_Radius"
        Me.TXT_Radius.Size = New Size(68, 20)
        Me.TXT_Radius.TabIndex = 2
        Me.TXT_Radius.Text = "TXT_Radius"
        '
        'TXT_CoordH
        '
        Me.TXT_CoordH.Location = New Point(491, 3)
        Me.TXT_CoordH.Name = "TXT_CoordH"
        Me.TXT_CoordH.Size = New Size(68, 20)
        Me.TXT_CoordH.TabIndex = 3
        Me.TXT_CoordH.Text = "TXT_CoordH"
        '
        'Check_Shifr
        '
        Me.Check_Shifr.Location = New Point(3, 29)
        Me.Check_Shifr.Name = "Check_Shifr"
        Me.Check_Shifr.Size = New Size(90, 24)
        Me.Check_Shifr.TabIndex = 4
        Me.Check_Shifr.Text = "Check_Shifr"
        '
        'TXT_Shifr
        '
        Me.TXT_Shifr.Location = New Point(147, 29)
        Me.TXT_Shifr.Name = "TXT_Shifr"
        Me.TXT_Shifr.Size = New Size(62, 20)
        Me.TXT_Shifr.TabIndex = 5
        Me.TXT_Shifr.Text = "TXT_Shifr"
        '
        'Text_ShifrX
        '
        Me.Text_ShifrX.Location = New Point(263, 29)
        Me.Text_ShifrX.Name = "Text_ShifrX"
        Me.Text_ShifrX.Size = New Size(50, 20)
        Me.Text_ShifrX.TabIndex = 6
        '
        'Text_ShifrY
        '
        Me.Text_ShifrY.Location = New Point(337, 29)
        Me.Text_ShifrY.Name = "Text_ShifrY"
        Me.Text_ShifrY.Size = New Size(50, 20)
        Me.Text_ShifrY.TabIndex = 7
        '
        'Text_ShifrRadX
        '
        Me.Text_ShifrRadX.Location = New Point(417, 29)
        Me.Text_ShifrRadX.Name = "Text_ShifrRadX"
        Me.Text_ShifrRadX.Size = New Size(50, 20)
        Me.Text_ShifrRadX.TabIndex = 8
        '
        'Text_ShifrRadY
        '
        Me.Text_ShifrRadY.Location = New Point(491, 29)
        Me.Text_ShifrRadY.Name = "Text_ShifrRadY"
        Me.Text_ShifrRadY.Size = New Size(50, 20)
        Me.Text_ShifrRadY.TabIndex = 9
        '
        'Check_NomerLista
        '
        Me.Check_NomerLista.Location = New Point(3, 59)
        Me.Check_NomerLista.Name = "Check_NomerLista"
        Me.Check_NomerLista.Size = New Size(120, 24)
        Me.Check_NomerLista.TabIndex = 10
        Me.Check_NomerLista.Text = "Check_NomerLista"
        '
        'TXT_List
        '
        Me.TXT_List.Location = New Point(147, 59)
        Me.TXT_List.Name = "TXT_List"
        Me.TXT_List.Size = New Size(56, 20)
        Me.TXT_List.TabIndex = 11
        Me.TXT_List.Text = "TXT_List"
        '
        'Text_NomerListaX
        '
        Me.Text_NomerListaX.Location = New Point(263, 59)
        Me.Text_NomerListaX.Name = "Text_NomerListaX"
        Me.Text_NomerListaX.Size = New Size(50, 20)
        Me.Text_NomerListaX.TabIndex = 12
        '
        'Text_NomerListaY
        '
        Me.Text_NomerListaY.Location = New Point(337, 59)
        Me.Text_NomerListaY.Name = "Text_NomerListaY"
        Me.Text_NomerListaY.Size = New Size(50, 20)
        Me.Text_NomerListaY.TabIndex = 13
        '
        'Text_NomerListaRadX
        '
        Me.Text_NomerListaRadX.Location = New Point(417, 59)
        Me.Text_NomerListaRadX.Name = "Text_NomerListaRadX"
        Me.Text_NomerListaRadX.Size = New Size(50, 20)
        Me.Text_NomerListaRadX.TabIndex = 14
        '
        'Text_NomerListaRadY
        '
        Me.Text_NomerListaRadY.Location = New Point(491, 59)
        Me.Text_NomerListaRadY.Name = "Text_NomerListaRadY"
        Me.Text_NomerListaRadY.Size = New Size(50, 20)
        Me.Text_NomerListaRadY.TabIndex = 15
        '
        'Check_VsegoListov
        '
        Me.Check_VsegoListov.Location = New Point(3, 89)
        Me.Check_VsegoListov.Name = "Check_VsegoListov"
        Me.Check_VsegoListov.Size = New Size(126, 24)
        Me.Check_VsegoListov.TabIndex = 16
        Me.Check_VsegoListov.Text = "Check_VsegoListov"
        '
        'TXT_VsegoListov
        '
        Me.TXT_VsegoListov.Location = New Point(147, 89)
        Me.TXT_VsegoListov.Name = "TXT_VsegoListov"
        Me.TXT_VsegoListov.Size = New Size(98, 20)
        Me.TXT_VsegoListov.TabIndex = 17
        Me.TXT_VsegoListov.Text = "TXT_VsegoListov"
        '
        'Text_VsegoListovX
        '
        Me.Text_VsegoListovX.Location = New Point(263, 89)
        Me.Text_VsegoListovX.Name = "Text_VsegoListovX"
        Me.Text_VsegoListovX.Size = New Size(50, 20)
        Me.Text_VsegoListovX.TabIndex = 18
        '
        'Text_VsegoListovY
        '
        Me.Text_VsegoListovY.Location = New Point(337, 89)
        Me.Text_VsegoListovY.Name = "Text_VsegoListovY"
        Me.Text_VsegoListovY.Size = New Size(50, 20)
        Me.Text_VsegoListovY.TabIndex = 19
        '
        'Text_VsegoListovRadX
        '
        Me.Text_VsegoListovRadX.Location = New Point(417, 89)
        Me.Text_VsegoListovRadX.Name = "Text_VsegoListovRadX"
        Me.Text_VsegoListovRadX.Size = New Size(50, 20)
        Me.Text_VsegoListovRadX.TabIndex = 20
        '
        'Text_VsegoListovRadY
        '
        Me.Text_VsegoListovRadY.Location = New Point(491, 89)
        Me.Text_VsegoListovRadY.Name = "Text_VsegoListovRadY"
        Me.Text_VsegoListovRadY.Size = New Size(50, 20)
        Me.Text_VsegoListovRadY.TabIndex = 21
        '
        'Check_Naimenovanie
        '
        Me.Check_Naimenovanie.Location = New Point(3, 119)
        Me.Check_Naimenovanie.Name = "Check_Naimenovanie"
        Me.Check_Naimenovanie.Size = New Size(132, 24)
        Me.Check_Naimenovanie.TabIndex = 22
        Me.Check_Naimenovanie.Text = "Check_Naimenovanie"
        '
        'TXT_Naimenovanie
        '
        Me.TXT_Naimenovanie.Location = New Point(147, 119)
        Me.TXT_Naimenovanie.Name = "TXT_Naimenovanie"
        Me.TXT_Naimenovanie.Size = New Size(104, 20)
        Me.TXT_Naimenovanie.TabIndex = 23
        Me.TXT_Naimenovanie.Text = "TXT_Naimenovanie"
        '
        'Text_NaimenovanieX
        '
        Me.Text_NaimenovanieX.Location = New Point(263, 119)
        Me.Text_NaimenovanieX.Name = "Text_NaimenovanieX"
        Me.Text_NaimenovanieX.Size = New Size(50, 20)
        Me.Text_NaimenovanieX.TabIndex = 24
        '
        'Text_NaimenovanieY
        '
        Me.Text_NaimenovanieY.Location = New Point(337, 119)
        Me.Text_NaimenovanieY.Name = "Text_NaimenovanieY"
        Me.Text_NaimenovanieY.Size = New Size(50, 20)
        Me.Text_NaimenovanieY.TabIndex = 25
        '
        'Text_NaimenovanieRadX
        '
        Me.Text_NaimenovanieRadX.Location = New Point(417, 119)
        Me.Text_NaimenovanieRadX.Name = "Text_NaimenovanieRadX"
        Me.Text_NaimenovanieRadX.Size = New Size(50, 20)
        Me.Text_NaimenovanieRadX.TabIndex = 26
        '
        'Text_NaimenovanieRadY
        '
        Me.Text_NaimenovanieRadY.Location = New Point(491, 119)
        Me.Text_NaimenovanieRadY.Name = "Text_NaimenovanieRadY"
        Me.Text_NaimenovanieRadY.Size = New Size(50, 20)
        Me.Text_NaimenovanieRadY.TabIndex = 27
        '
        'Check_NomerStranici
        '
        Me.Check_NomerStranici.Location = New Point(3, 149)
        Me.Check_NomerStranici.Name = "Check_NomerStranici"
        Me.Check_NomerStranici.Size = New Size(138, 24)
        Me.Check_NomerStranici.TabIndex = 28
        Me.Check_NomerStranici.Text = "Check_NomerStranici"
        '
        'TXT_NomerStranici
        '
        Me.TXT_NomerStranici.Location = New Point(147, 149)
        Me.TXT_NomerStranici.Name = "TXT_NomerStranici"
        Me.TXT_NomerStranici.Size = New Size(110, 20)
        Me.TXT_NomerStranici.TabIndex = 29
        Me.TXT_NomerStranici.Text = "TXT_NomerStranici"
        '
        'Text_NomerStraniciX
        '
        Me.Text_NomerStraniciX.Location = New Point(263, 149)
        Me.Text_NomerStraniciX.Name = "Text_NomerStraniciX"
        Me.Text_NomerStraniciX.Size = New Size(50, 20)
        Me.Text_NomerStraniciX.TabIndex = 30
        '
        'Text_NomerStraniciY
        '
        Me.Text_NomerStraniciY.Location = New Point(337, 149)
        Me.Text_NomerStraniciY.Name = "Text_NomerStraniciY"
        Me.Text_NomerStraniciY.Size = New Size(50, 20)
        Me.Text_NomerStraniciY.TabIndex = 31
        '
        'Text_NomerStraniciRadX
        '
        Me.Text_NomerStraniciRadX.Location = New Point(417, 149)
        Me.Text_NomerStraniciRadX.Name = "Text_NomerStraniciRadX"
        Me.Text_NomerStraniciRadX.Size = New Size(50, 20)
        Me.Text_NomerStraniciRadX.TabIndex = 32
        '
        'Text_NomerStraniciRadY
        '
        Me.Text_NomerStraniciRadY.Location = New Point(491, 149)
        Me.Text_NomerStraniciRadY.Name = "Text_NomerStraniciRadY"
        Me.Text_NomerStraniciRadY.Size = New Size(50, 20)
        Me.Text_NomerStraniciRadY.TabIndex = 33
        '
        'Check_Revizia
        '
        Me.Check_Revizia.Location = New Point(3, 179)
        Me.Check_Revizia.Name = "Check_Revizia"
        Me.Check_Revizia.Size = New Size(102, 24)
        Me.Check_Revizia.TabIndex = 34
        Me.Check_Revizia.Text = "Check_Revizia"
        '
        'TXT_Revizia
        '
        Me.TXT_Revizia.Location = New Point(147, 179)
        Me.TXT_Revizia.Name = "TXT_Revizia"
        Me.TXT_Revizia.Size = New Size(74, 20)
        Me.TXT_Revizia.TabIndex = 35
        Me.TXT_Revizia.Text = "TXT_Revizia"
        '
        'Text_ReviziaX
        '
        Me.Text_ReviziaX.Location = New Point(263, 179)
        Me.Text_ReviziaX.Name = "Text_ReviziaX"
        Me.Text_ReviziaX.Size = New Size(50, 20)
        Me.Text_ReviziaX.TabIndex = 36
        '
        'Text_ReviziaY
        '
        Me.Text_ReviziaY.Location = New Point(337, 179)
        Me.Text_ReviziaY.Name = "Text_ReviziaY"
        Me.Text_ReviziaY.Size = New Size(50, 20)
        Me.Text_ReviziaY.TabIndex = 37
        '
        'Text_ReviziaRadX
        '
        Me.Text_ReviziaRadX.Location = New Point(417, 179)
        Me.Text_ReviziaRadX.Name = "Text_ReviziaRadX"
        Me.Text_ReviziaRadX.Size = New Size(50, 20)
        Me.Text_ReviziaRadX.TabIndex = 38
        '
        'Text_ReviziaRadY
        '
        Me.Text_ReviziaRadY.Location = New Point(491, 179)
        Me.Text_ReviziaRadY.Name = "Text_ReviziaRadY"
        Me.Text_ReviziaRadY.Size = New Size(50, 20)
        Me.Text_ReviziaRadY.TabIndex = 39
        '
        'Check_User1
        '
        Me.Check_User1.Location = New Point(3, 209)
        Me.Check_User1.Name = "Check_User1"
        Me.Check_User1.Size = New Size(90, 24)
        Me.Check_User1.TabIndex = 40
        Me.Check_User1.Text = "Check_User1"
        '
        'TXT_User1
        '
        Me.TXT_User1.Location = New Point(147, 209)
        Me.TXT_User1.Name = "TXT_User1"
        Me.TXT_User1.Size = New Size(62, 20)
        Me.TXT_User1.TabIndex = 41
        Me.TXT_User1.Text = "TXT_User1"
        '
        'Text_User1X
        '
        Me.Text_User1X.Location = New Point(263, 209)
        Me.Text_User1X.Name = "Text_User1X"
        Me.Text_User1X.Size = New Size(50, 20)
        Me.Text_User1X.TabIndex = 42
        '
        'Text_User1Y
        '
        Me.Text_User1Y.Location = New Point(337, 209)
        Me.Text_User1Y.Name = "Text_User1Y"
        Me.Text_User1Y.Size = New Size(50, 20)
        Me.Text_User1Y.TabIndex = 43
        '
        'Text_User1RadX
        '
        Me.Text_User1RadX.Location = New Point(417, 209)
        Me.Text_User1RadX.Name = "Text_User1RadX"
        Me.Text_User1RadX.Size = New Size(50, 20)
        Me.Text_User1RadX.TabIndex = 44
        '
        'Text_User1RadY
        '
        Me.Text_User1RadY.Location = New Point(491, 209)
        Me.Text_User1RadY.Name = "Text_User1RadY"
        Me.Text_User1RadY.Size = New Size(50, 20)
        Me.Text_User1RadY.TabIndex = 45
        '
        'Check_User2
        '
        Me.Check_User2.Location = New Point(3, 239)
        Me.Check_User2.Name = "Check_User2"
        Me.Check_User2.Size = New Size(90, 24)
        Me.Check_User2.TabIndex = 46
        Me.Check_User2.Text = "Check_User2"
        '
        'TXT_User2
        '
        Me.TXT_User2.Location = New Point(147, 239)
        Me.TXT_User2.Name = "TXT_User2"
        Me.TXT_User2.Size = New Size(62, 20)
        Me.TXT_User2.TabIndex = 47
        Me.TXT_User2.Text = "TXT_User2"
        '
        'Text_User2X
        '
        Me.Text_User2X.Location = New Point(263, 239)
        Me.Text_User2X.Name = "Text_User2X"
        Me.Text_User2X.Size = New Size(50, 20)
        Me.Text_User2X.TabIndex = 48
        '
        'Text_User2Y
        '
        Me.Text_User2Y.Location = New Point(337, 239)
        Me.Text_User2Y.Name = "Text_User2Y"
        Me.Text_User2Y.Size = New Size(50, 20)
        Me.Text_User2Y.TabIndex = 49
        '
        'Text_User2RadX
        '
        Me.Text_User2RadX.Location = New Point(417, 239)
        Me.Text_User2RadX.Name = "Text_User2RadX"
        Me.Text_User2RadX.Size = New Size(50, 20)
        Me.Text_User2RadX.TabIndex = 50
        '
        'Text_User2RadY
        '
        Me.Text_User2RadY.Location = New Point(491, 239)
        Me.Text_User2RadY.Name = "Text_User2RadY"
        Me.Text_User2RadY.Size = New Size(50, 20)
        Me.Text_User2RadY.TabIndex = 51
        '
        'Check_User3
        '
        Me.Check_User3.Location = New Point(3, 269)
        Me.Check_User3.Name = "Check_User3"
        Me.Check_User3.Size = New Size(90, 24)
        Me.Check_User3.TabIndex = 52
        Me.Check_User3.Text = "Check_User3"
        '
        'TXT_User3
        '
        Me.TXT_User3.Location = New Point(147, 269)
        Me.TXT_User3.Name = "TXT_User3"
        Me.TXT_User3.Size = New Size(62, 20)
        Me.TXT_User3.TabIndex = 53
        Me.TXT_User3.Text = "TXT_User3"
        '
        'Text_User3X
        '
        Me.Text_User3X.Location = New Point(263, 269)
        Me.Text_User3X.Name = "Text_User3X"
        Me.Text_User3X.Size = New Size(50, 20)
        Me.Text_User3X.TabIndex = 54
        '
        'Text_User3Y
        '
        Me.Text_User3Y.Location = New Point(337, 269)
        Me.Text_User3Y.Name = "Text_User3Y"
        Me.Text_User3Y.Size = New Size(50, 20)
        Me.Text_User3Y.TabIndex = 55
        '
        'Text_User3RadX
        '
        Me.Text_User3RadX.Location = New Point(417, 269)
        Me.Text_User3RadX.Name = "Text_User3RadX"
        Me.Text_User3RadX.Size = New Size(50, 20)
        Me.Text_User3RadX.TabIndex = 56
        '
        'Text_User3RadY
        '
        Me.Text_User3RadY.Location = New Point(491, 269)
        Me.Text_User3RadY.Name = "Text_User3RadY"
        Me.Text_User3RadY.Size = New Size(50, 20)
        Me.Text_User3RadY.TabIndex = 57
        '
        'Check_User4
        '
        Me.Check_User4.Location = New Point(3, 299)
        Me.Check_User4.Name = "Check_User4"
        Me.Check_User4.Size = New Size(90, 24)
        Me.Check_User4.TabIndex = 58
        Me.Check_User4.Text = "Check_User4"
        '
        'TXT_User4
        '
        Me.TXT_User4.Location = New Point(147, 299)
        Me.TXT_User4.Name = "TXT_User4"
        Me.TXT_User4.Size = New Size(62, 20)
        Me.TXT_User4.TabIndex = 59
        Me.TXT_User4.Text = "TXT_User4"
        '
        'Text_User4X
        '
        Me.Text_User4X.Location = New Point(263, 299)
        Me.Text_User4X.Name = "Text_User4X"
        Me.Text_User4X.Size = New Size(50, 20)
        Me.Text_User4X.TabIndex = 60
        '
        'Text_User4Y
        '
        Me.Text_User4Y.Location = New Point(337, 299)
        Me.Text_User4Y.Name = "Text_User4Y"
        Me.Text_User4Y.Size = New Size(50, 20)
        Me.Text_User4Y.TabIndex = 61
        '
        'Text_User4RadX
        '
        Me.Text_User4RadX.Location = New Point(417, 299)
        Me.Text_User4RadX.Name = "Text_User4RadX"
        Me.Text_User4RadX.Size = New Size(50, 20)
        Me.Text_User4RadX.TabIndex = 62
        '
        'Text_User4RadY
        '
        Me.Text_User4RadY.Location = New Point(491, 299)
        Me.Text_User4RadY.Name = "Text_User4RadY"
        Me.Text_User4RadY.Size = New Size(50, 20)
        Me.Text_User4RadY.TabIndex = 63
        '
        'Check_User5
        '
        Me.Check_User5.Location = New Point(3, 329)
        Me.Check_User5.Name = "Check_User5"
        Me.Check_User5.Size = New Size(90, 24)
        Me.Check_User5.TabIndex = 64
        Me.Check_User5.Text = "Check_User5"
        '
        'TXT_User5
        '
        Me.TXT_User5.Location = New Point(147, 329)
        Me.TXT_User5.Name = "TXT_User5"
        Me.TXT_User5.Size = New Size(62, 20)
        Me.TXT_User5.TabIndex = 65
        Me.TXT_User5.Text = "TXT_User5"
        '
        'Text_User5X
        '
        Me.Text_User5X.Location = New Point(263, 329)
        Me.Text_User5X.Name = "Text_User5X"
        Me.Text_User5X.Size = New Size(50, 20)
        Me.Text_User5X.TabIndex = 66
        '
        'Text_User5Y
        '
        Me.Text_User5Y.Location = New Point(337, 329)
        Me.Text_User5Y.Name = "Text_User5Y"
        Me.Text_User5Y.Size = New Size(50, 20)
        Me.Text_User5Y.TabIndex = 67
        '
        'Text_User5RadX
        '
        Me.Text_User5RadX.Location = New Point(417, 329)
        Me.Text_User5RadX.Name = "Text_User5RadX"
        Me.Text_User5RadX.Size = New Size(50, 20)
        Me.Text_User5RadX.TabIndex = 68
        '
        'Text_User5RadY
        '
        Me.Text_User5RadY.Location = New Point(491, 329)
        Me.Text_User5RadY.Name = "Text_User5RadY"
        Me.Text_User5RadY.Size = New Size(50, 20)
        Me.Text_User5RadY.TabIndex = 69
        '
        'Check_User6
        '
        Me.Check_User6.Location = New Point(3, 359)
        Me.Check_User6.Name = "Check_User6"
        Me.Check_User6.Size = New Size(90, 24)
        Me.Check_User6.TabIndex = 70
        Me.Check_User6.Text = "Check_User6"
        '
        'TXT_User6
        '
        Me.TXT_User6.Location = New Point(147, 359)
        Me.TXT_User6.Name = "TXT_User6"
        Me.TXT_User6.Size = New Size(62, 20)
        Me.TXT_User6.TabIndex = 71
        Me.TXT_User6.Text = "TXT_User6"
        '
        'Text_User6X
        '
        Me.Text_User6X.Location = New Point(263, 359)
        Me.Text_User6X.Name = "Text_User6X"
        Me.Text_User6X.Size = New Size(50, 20)
        Me.Text_User6X.TabIndex = 72
        '
        'Text_User6Y
        '
        Me.Text_User6Y.Location = New Point(337, 359)
        Me.Text_User6Y.Name = "Text_User6Y"
        Me.Text_User6Y.Size = New Size(50, 20)
        Me.Text_User6Y.TabIndex = 73
        '
        'Text_User6RadX
        '
        Me.Text_User6RadX.Location = New Point(417, 359)
        Me.Text_User6RadX.Name = "Text_User6RadX"
        Me.Text_User6RadX.Size = New Size(50, 20)
        Me.Text_User6RadX.TabIndex = 74
        '
        'Text_User6RadY
        '
        Me.Text_User6RadY.Location = New Point(491, 359)
        Me.Text_User6RadY.Name = "Text_User6RadY"
        Me.Text_User6RadY.Size = New Size(50, 20)
        Me.Text_User6RadY.TabIndex = 75
        '
        'Check_User7
        '
        Me.Check_User7.Location = New Point(3, 389)
        Me.Check_User7.Name = "Check_User7"
        Me.Check_User7.Size = New Size(90, 24)
        Me.Check_User7.TabIndex = 76
        Me.Check_User7.Text = "Check_User7"
        '
        'TXT_User7
        '
        Me.TXT_User7.Location = New Point(147, 389)
        Me.TXT_User7.Name = "TXT_User7"
        Me.TXT_User7.Size = New Size(62, 20)
        Me.TXT_User7.TabIndex = 77
        Me.TXT_User7.Text = "TXT_User7"
        '
        'Text_User7X
        '
        Me.Text_User7X.Location = New Point(263, 389)
        Me.Text_User7X.Name = "Text_User7X"
        Me.Text_User7X.Size = New Size(50, 20)
        Me.Text_User7X.TabIndex = 78
        '
        'Text_User7Y
        '
        Me.Text_User7Y.Location = New Point(337, 389)
        Me.Text_User7Y.Name = "Text_User7Y"
        Me.Text_User7Y.Size = New Size(50, 20)
        Me.Text_User7Y.TabIndex = 79
        '
        'Text_User7RadX
        '
        Me.Text_User7RadX.Location = New Point(417, 389)
        Me.Text_User7RadX.Name = "Text_User7RadX"
        Me.Text_User7RadX.Size = New Size(50, 20)
        Me.Text_User7RadX.TabIndex = 80
        '
        'Text_User7RadY
        '
        Me.Text_User7RadY.Location = New Point(491, 389)
        Me.Text_User7RadY.Name = "Text_User7RadY"
        Me.Text_User7RadY.Size = New Size(50, 20)
        Me.Text_User7RadY.TabIndex = 81
        '
        'Check_User8
        '
        Me.Check_User8.Location = New Point(3, 419)
        Me.Check_User8.Name = "Check_User8"
        Me.Check_User8.Size = New Size(90, 24)
        Me.Check_User8.TabIndex = 82
        Me.Check_User8.Text = "Check_User8"
        '
        'TXT_User8
        '
        Me.TXT_User8.Location = New Point(147, 419)
        Me.TXT_User8.Name = "TXT_User8"
        Me.TXT_User8.Size = New Size(62, 20)
        Me.TXT_User8.TabIndex = 83
        Me.TXT_User8.Text = "TXT_User8"
        '
        'Text_User8X
        '
        Me.Text_User8X.Location = New Point(263, 419)
        Me.Text_User8X.Name = "Text_User8X"
        Me.Text_User8X.Size = New Size(50, 20)
        Me.Text_User8X.TabIndex = 84
        '
        'Text_User8Y
        '
        Me.Text_User8Y.Location = New Point(337, 419)
        Me.Text_User8Y.Name = "Text_User8Y"
        Me.Text_User8Y.Size = New Size(50, 20)
        Me.Text_User8Y.TabIndex = 85
        '
        'Text_User8RadX
        '
        Me.Text_User8RadX.Location = New Point(417, 419)
        Me.Text_User8RadX.Name = "Text_User8RadX"
        Me.Text_User8RadX.Size = New Size(50, 20)
        Me.Text_User8RadX.TabIndex = 86
        '
        'Text_User8RadY
        '
        Me.Text_User8RadY.Location = New Point(491, 419)
        Me.Text_User8RadY.Name = "Text_User8RadY"
        Me.Text_User8RadY.Size = New Size(50, 20)
        Me.Text_User8RadY.TabIndex = 87
        '
        'Check_User9
        '
        Me.Check_User9.Location = New Point(3, 449)
        Me.Check_User9.Name = "Check_User9"
        Me.Check_User9.Size = New Size(90, 24)
        Me.Check_User9.TabIndex = 88
        Me.Check_User9.Text = "Check_User9"
        '
        'TXT_User9
        '
        Me.TXT_User9.Location = New Point(147, 449)
        Me.TXT_User9.Name = "TXT_User9"
        Me.TXT_User9.Size = New Size(62, 20)
        Me.TXT_User9.TabIndex = 89
        Me.TXT_User9.Text = "TXT_User9"
        '
        'Text_User9X
        '
        Me.Text_User9X.Location = New Point(263, 449)
        Me.Text_User9X.Name = "Text_User9X"
        Me.Text_User9X.Size = New Size(50, 20)
        Me.Text_User9X.TabIndex = 90
        '
        'Text_User9Y
        '
        Me.Text_User9Y.Location = New Point(337, 449)
        Me.Text_User9Y.Name = "Text_User9Y"
        Me.Text_User9Y.Size = New Size(50, 20)
        Me.Text_User9Y.TabIndex = 91
        '
        'Text_User9RadX
        '
        Me.Text_User9RadX.Location = New Point(417, 449)
        Me.Text_User9RadX.Name = "Text_User9RadX"
        Me.Text_User9RadX.Size = New Size(50, 20)
        Me.Text_User9RadX.TabIndex = 92
        '
        'Text_User9RadY
        '
        Me.Text_User9RadY.Location = New Point(491, 449)
        Me.Text_User9RadY.Name = "Text_User9RadY"
        Me.Text_User9RadY.Size = New Size(50, 20)
        Me.Text_User9RadY.TabIndex = 93
        '
        'Check_User10
        '
        Me.Check_User10.Location = New Point(3, 479)
        Me.Check_User10.Name = "Check_User10"
        Me.Check_User10.Size = New Size(96, 24)
        Me.Check_User10.TabIndex = 94
        Me.Check_User10.Text = "Check_User10"
        '
        'TXT_User10
        '
        Me.TXT_User10.Location = New Point(147, 479)
        Me.TXT_User10.Name = "TXT_User10"
        Me.TXT_User10.Size = New Size(68, 20)
        Me.TXT_User10.TabIndex = 95
        Me.TXT_User10.Text = "TXT_User10"
        '
        'Text_User10X
        '
        Me.Text_User10X.Location = New Point(263, 479)
        Me.Text_User10X.Name = "Text_User10X"
        Me.Text_User10X.Size = New Size(50, 20)
        Me.Text_User10X.TabIndex = 96
        '
        'Text_User10Y
        '
        Me.Text_User10Y.Location = New Point(337, 479)
        Me.Text_User10Y.Name = "Text_User10Y"
        Me.Text_User10Y.Size = New Size(50, 20)
        Me.Text_User10Y.TabIndex = 97
        '
        'Text_User10RadX
        '
        Me.Text_User10RadX.Location = New Point(417, 479)
        Me.Text_User10RadX.Name = "Text_User10RadX"
        Me.Text_User10RadX.Size = New Size(50, 20)
        Me.Text_User10RadX.TabIndex = 98
        '
        'Text_User10RadY
        '
        Me.Text_User10RadY.Location = New Point(491, 479)
        Me.Text_User10RadY.Name = "Text_User10RadY"
        Me.Text_User10RadY.Size = New Size(50, 20)
        Me.Text_User10RadY.TabIndex = 99
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Location = New Point(580, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(223, 212)
        Me.Panel3.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TXT_ShtamoVisotaVramke)
        Me.Panel1.Controls.Add(Me.Text_StampVisota)
        Me.Panel1.Controls.Add(Me.TXT_PlusMinusVramke)
        Me.Panel1.Controls.Add(Me.Text_StampDopusk)
        Me.Panel1.Controls.Add(Me.TXT_VramkeNomerStranici)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(214, 200)
        Me.Panel1.TabIndex = 0
        '
        'TXT_ShtamoVisotaVramke
        '
        Me.TXT_ShtamoVisotaVramke.Location = New Point(3, 3)
        Me.TXT_ShtamoVisotaVramke.Name = "TXT_ShtamoVisotaVramke"
        Me.TXT_ShtamoVisotaVramke.Size = New Size(140, 20)
        Me.TXT_ShtamoVisotaVramke.TabIndex = 0
        Me.TXT_ShtamoVisotaVramke.Text = "TXT_ShtamoVisotaVramke"
        '
        'Text_StampVisota
        '
        Me.Text_StampVisota.Location = New Point(158, 3)
        Me.Text_StampVisota.Name = "Text_StampVisota"
        Me.Text_StampVisota.Size = New Size(50, 20)
        Me.Text_StampVisota.TabIndex = 1
        '
        'TXT_PlusMinusVramke
        '
        Me.TXT_PlusMinusVramke.Location = New Point(3, 29)
        Me.TXT_PlusMinusVramke.Name = "TXT_PlusMinusVramke"
        Me.TXT_PlusMinusVramke.Size = New Size(122, 20)
        Me.TXT_PlusMinusVramke.TabIndex = 2
        Me.TXT_PlusMinusVramke.Text = "TXT_PlusMinusVramke"
        '
        'Text_StampDopusk
        '
        Me.Text_StampDopusk.Location = New Point(158, 29)
        Me.Text_StampDopusk.Name = "Text_StampDopusk"
        Me.Text_StampDopusk.Size = New Size(50, 20)
        Me.Text_StampDopusk.TabIndex = 3
        '
        'TXT_VramkeNomerStranici
        '
        Me.TXT_VramkeNomerStranici.Location = New Point(3, 55)
        Me.TXT_VramkeNomerStranici.Name = "TXT_VramkeNomerStranici"
        Me.TXT_VramkeNomerStranici.Size = New Size(146, 20)
        Me.TXT_VramkeNomerStranici.TabIndex = 4
        Me.TXT_VramkeNomerStranici.Text = "TXT_VramkeNomerStranici"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TXT_VramkeShifr)
        Me.Panel2.Controls.Add(Me.TXT_VramkeList)
        Me.Panel2.Controls.Add(Me.TXT_VramkeVsego)
        Me.Panel2.Controls.Add(Me.TXT_VramkeNaimenovanie)
        Me.Panel2.Location = New Point(3, 81)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(149, 110)
        Me.Panel2.TabIndex = 5
        '
        'TXT_VramkeShifr
        '
        Me.TXT_VramkeShifr.Location = New Point(3, 3)
        Me.TXT_VramkeShifr.Name = "TXT_VramkeShifr"
        Me.TXT_VramkeShifr.Size = New Size(98, 20)
        Me.TXT_VramkeShifr.TabIndex = 0
        Me.TXT_VramkeShifr.Text = "TXT_VramkeShifr"
        '
        'TXT_VramkeList
        '
        Me.TXT_VramkeList.Location = New Point(3, 29)
        Me.TXT_VramkeList.Name = "TXT_VramkeList"
        Me.TXT_VramkeList.Size = New Size(92, 20)
        Me.TXT_VramkeList.TabIndex = 1
        Me.TXT_VramkeList.Text = "TXT_VramkeList"
        '
        'TXT_VramkeVsego
        '
        Me.TXT_VramkeVsego.Location = New Point(3, 55)
        Me.TXT_VramkeVsego.Name = "TXT_VramkeVsego"
        Me.TXT_VramkeVsego.Size = New Size(98, 20)
        Me.TXT_VramkeVsego.TabIndex = 2
        Me.TXT_VramkeVsego.Text = "TXT_VramkeVsego"
        '
        'TXT_VramkeNaimenovanie
        '
        Me.TXT_VramkeNaimenovanie.Location = New Point(3, 81)
        Me.TXT_VramkeNaimenovanie.Name = "TXT_VramkeNaimenovanie"
        Me.TXT_VramkeNaimenovanie.Size = New Size(140, 20)
        Me.TXT_VramkeNaimenovanie.TabIndex = 3
        Me.TXT_VramkeNaimenovanie.Text = "TXT_VramkeNaimenovanie"
        '
        'Picture_Verh
        '
        Me.Picture_Verh.Location = New Point(3, 599)
        Me.Picture_Verh.Name = "Picture_Verh"
        Me.Picture_Verh.Size = New Size(100, 50)
        Me.Picture_Verh.TabIndex = 3
        '
        'Picture_Niz
        '
        Me.Picture_Niz.Location = New Point(580, 599)
        Me.Picture_Niz.Name = "Picture_Niz"
        Me.Picture_Niz.Size = New Size(100, 50)
        Me.Picture_Niz.TabIndex = 4
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Default, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_Save, 3, 0)
        Me.TableLayoutPanel3.Location = New Point(3, 721)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New RowStyle())
        Me.TableLayoutPanel3.Size = New Size(231, 31)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Button_Default
        '
        Me.Button_Default.Location = New Point(9, 3)
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.Size = New Size(114, 25)
        Me.Button_Default.TabIndex = 0
        Me.Button_Default.Text = "Button_Default"
        '
        'Button_Save
        '
        Me.Button_Save.Location = New Point(135, 3)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New Size(93, 25)
        Me.Button_Save.TabIndex = 1
        Me.Button_Save.Text = "Button_Save"
        '
        'FOknoNastrShtampFUser1
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(833, 767)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "FOknoNastrShtampFUser1"
        Me.ShowInTaskbar = False
        Me.Text = "FOknoNastrShtampFUser1"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Frame_PoiskShtamp.ResumeLayout(False)
        Me.Frame_PoiskShtamp.PerformLayout()
        Me.Frame_Forma.ResumeLayout(False)
        Me.Frame_Forma.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Picture_Verh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Niz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
