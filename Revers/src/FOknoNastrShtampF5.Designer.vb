<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrShtampF5
    Inherits System.Windows.Forms.Form

    Private UserFormInitialize As Boolean

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_NomerStranici As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TXT_VramkeNomerStranici As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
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
    Friend WithEvents Text_ReviziaRadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaY As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaX As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Revizia As System.Windows.Forms.Label
    Friend WithEvents TXT_User1 As System.Windows.Forms.Label
    Friend WithEvents TXT_User2 As System.Windows.Forms.Label
    Friend WithEvents TXT_User3 As System.Windows.Forms.Label
    Friend WithEvents TXT_User4 As System.Windows.Forms.Label
    Friend WithEvents TXT_User5 As System.Windows.Forms.Label
    Friend WithEvents TXT_User6 As System.Windows.Forms.Label
    Friend WithEvents TXT_User7 As System.Windows.Forms.Label
    Friend WithEvents TXT_User8 As System.Windows.Forms.Label
    Friend WithEvents TXT_User9 As System.Windows.Forms.Label
    Friend WithEvents TXT_User10 As System.Windows.Forms.Label
    Friend WithEvents Text_User1X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10Y As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User10RadX As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Galochki As System.Windows.Forms.Label
    Friend WithEvents Text_User10RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User9RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User8RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User7RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User6RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User5RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User4RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User1RadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaRadY As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2RadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_User2X As System.Windows.Forms.TextBox
    Friend WithEvents Text_User3X As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        UserFormInitialize = False
        InitializeComponent()
        UserFormInitialize = True
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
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

    Public WithEvents TXT_CoordX As System.Windows.Forms.Label
    Public WithEvents TXT_CoordY As System.Windows.Forms.Label
    Public WithEvents TXT_VsegoListov As System.Windows.Forms.Label
    Public WithEvents TXT_List As System.Windows.Forms.Label
    Public WithEvents TXT_Naimenovanie As System.Windows.Forms.Label
    Public WithEvents TXT_Shifr As System.Windows.Forms.Label
    Public WithEvents Text_VsegoListovRadX As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieRadX As System.Windows.Forms.TextBox
    Public WithEvents TXT_Radius As System.Windows.Forms.Label
    Public WithEvents Text_StampDopusk As System.Windows.Forms.TextBox
    Public WithEvents Text_StampVisota As System.Windows.Forms.TextBox
    Public WithEvents Check_PoiskStampForm5 As System.Windows.Forms.CheckBox
    Public WithEvents Text_NomerListaX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaY As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovY As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovX As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieY As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieX As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrY As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrX As System.Windows.Forms.TextBox
    Public WithEvents Frame_Forma5 As System.Windows.Forms.GroupBox
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Frame_PoiskShtamp As GroupBox
    Public WithEvents Text_NomerStraniciX As TextBox
    Public WithEvents Text_NomerStraniciY As TextBox
    Public WithEvents Text_NomerStraniciRadX As TextBox
    Public WithEvents Check_NomerStranici As CheckBox
    Public WithEvents TXT_VramkeVsego1 As Label
    Public WithEvents TXT_VramkeVsego As Label
    Public WithEvents TXT_VramkeList As Label
    Public WithEvents TXT_VramkeShifr As Label
    Public WithEvents TXT_VramkeNaimenovanie As Label
    Public WithEvents TXT_PlusMinusVRamke As Label
    Public WithEvents TXT_ShtamoVisotaVramke As Label
    Public WithEvents Picture_Verh As PictureBox
    Public WithEvents Text_ShifrRadX As TextBox
    Public WithEvents Text_NomerListaRadX As TextBox
    Public WithEvents Check_NomerLista As CheckBox
    Public WithEvents Check_Shifr As CheckBox
    Public WithEvents Check_VsegoListov As CheckBox
    Public WithEvents Check_Naimenovanie As CheckBox
    Public WithEvents Picture_Niz As PictureBox
    Public WithEvents Check_Revizia As CheckBox
End Class
