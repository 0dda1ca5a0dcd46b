Partial Class FOknoNastrShtampF3
    Inherits System.Windows.Forms.Form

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
End Class
