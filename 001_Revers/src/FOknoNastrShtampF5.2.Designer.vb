Partial Class FOknoNastrShtampF5
    Inherits System.Windows.Forms.Form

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
End Class
