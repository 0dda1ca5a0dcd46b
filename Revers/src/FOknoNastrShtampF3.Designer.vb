<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FOknoNastrShtampF3
    Inherits System.Windows.Forms.Form

    Private UserFormInitialize As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_NomerStranici As System.Windows.Forms.Label
    Friend WithEvents TXT_VramkeNomerStranici As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_Revizia As System.Windows.Forms.Label
    Friend WithEvents Text_User10RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1X As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaRadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaY As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaX As System.Windows.Forms.TextBox
    Friend WithEvents TXT_User10 As System.Windows.Forms.Label
    Friend WithEvents TXT_User9 As System.Windows.Forms.Label
    Friend WithEvents TXT_User8 As System.Windows.Forms.Label
    Friend WithEvents TXT_User7 As System.Windows.Forms.Label
    Friend WithEvents TXT_User6 As System.Windows.Forms.Label
    Friend WithEvents TXT_User5 As System.Windows.Forms.Label
    Friend WithEvents TXT_User4 As System.Windows.Forms.Label
    Friend WithEvents TXT_User3 As System.Windows.Forms.Label
    Friend WithEvents TXT_User2 As System.Windows.Forms.Label
    Friend WithEvents TXT_User1 As System.Windows.Forms.Label
    Friend WithEvents Check_User10 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User9 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User8 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User7 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User6 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User5 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_User1 As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_Galochki As System.Windows.Forms.Label
    Friend WithEvents Text_ShifrRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_NaimenovanieRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerStraniciRadY As System.Windows.Forms.TextBox
    Friend WithEvents TXT_CoordH As System.Windows.Forms.Label
    Friend WithEvents Text_User1RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerListaRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_VsegoListovRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadY As TextBox
    Friend WithEvents Text_User3Y As TextBox
    'Является обязательной для конструктора форм Windows Forms

    Public WithEvents Text_StampDopusk As TextBox
    Public WithEvents Text_NomerListaY As TextBox
    Public WithEvents Text_NomerListaX As TextBox
    Public WithEvents Check_PoiskStampForm3 As CheckBox
    Public WithEvents Text_StampVisota As TextBox
    Public WithEvents Text_VsegoListovY As TextBox
    Public WithEvents Text_VsegoListovX As TextBox
    Public WithEvents Text_NaimenovanieY As TextBox
    Public WithEvents Text_NaimenovanieX As TextBox
    Public WithEvents Text_ShifrY As TextBox
    Public WithEvents Text_ShifrX As TextBox
    Public WithEvents TXT_PlusMinusVramke As Label
    Public WithEvents TXT_ShtamoVisotaVramke As Label
    Public WithEvents TXT_CoordX As Label
    Public WithEvents TXT_CoordY As Label
    Public WithEvents TXT_VramkeList As Label
    Public WithEvents TXT_VsegoListov As Label
    Public WithEvents TXT_VramkeShifr As Label
    Public WithEvents TXT_VramkeNaimenovanie As Label
    Public WithEvents TXT_List As Label
    Public WithEvents TXT_Naimenovanie As Label
    Public WithEvents TXT_Shifr As Label
    Public WithEvents Frame_Forma3 As GroupBox
    Public WithEvents Text_VsegoListovRadX As TextBox
    Public WithEvents Text_NaimenovanieRadX As TextBox
    Public WithEvents TXT_Radius As Label
    Public WithEvents Button_Default As Button
    Public WithEvents Button_Save As Button
    Public WithEvents Frame_PoiskShtamp As GroupBox

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        UserFormInitialize = False
        InitializeComponent()
        UserFormInitialize = True
    End Sub

    'Форма переопределяет метод Dispose для очистки списка компонентов.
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
    Public WithEvents TXT_VramkeVsego As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciY As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciRadX As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents TXT_PlusMinusVramke1 As System.Windows.Forms.Label
    Public WithEvents Picture_Verh As System.Windows.Forms.PictureBox
    Public WithEvents Text_ShifrRadX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaRadX As System.Windows.Forms.TextBox
    Public WithEvents Check_Shifr As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_VsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_Naimenovanie As System.Windows.Forms.CheckBox
    Public WithEvents Picture_Niz As System.Windows.Forms.PictureBox
    Public WithEvents Check_Revizia As System.Windows.Forms.CheckBox
End Class
