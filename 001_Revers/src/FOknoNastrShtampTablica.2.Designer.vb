Partial Class FOknoNastrShtampTablica
    Inherits System.Windows.Forms.Form

    'Необходима для конструктора форм Windows Forms
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Check_IacheikaSnizuVerh As System.Windows.Forms.CheckBox
    Public WithEvents Text_ShifrXForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrYForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieXForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieYForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovXForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovYForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaYForm5 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaXForm5 As System.Windows.Forms.TextBox
    Public WithEvents TXT_ShifrForm5 As System.Windows.Forms.Label
    Public WithEvents TXT_NaimenovanieForm5 As System.Windows.Forms.Label
    Public WithEvents TXT_NomerListForm5 As System.Windows.Forms.Label
    Public WithEvents TXT_Forma5 As System.Windows.Forms.Label
    Public WithEvents TXT_VsegoListovForm5 As System.Windows.Forms.Label
    Public WithEvents Frame_Forma5 As System.Windows.Forms.GroupBox
    Public WithEvents Text_ShifrXForm6 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrYForm6 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaYForm6 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaXForm6 As System.Windows.Forms.TextBox
    Public WithEvents TXT_ShifrForm6 As System.Windows.Forms.Label
    Public WithEvents TXT_NomerListForm6 As System.Windows.Forms.Label
    Public WithEvents TXT_Forma6 As System.Windows.Forms.Label
    Public WithEvents Frame_Forma6 As System.Windows.Forms.GroupBox
    Public WithEvents Text_ShifrXForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrYForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieXForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieYForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovXForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovYForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaXForm3 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaYForm3 As System.Windows.Forms.TextBox
    Public WithEvents TXT_ShifrForm3 As System.Windows.Forms.Label
    Public WithEvents TXT_NaimenovanieForm3 As System.Windows.Forms.Label
    Public WithEvents TXT_NomerListForm3 As System.Windows.Forms.Label
    Public WithEvents TXT_VsegoListovForm3 As System.Windows.Forms.Label
    Public WithEvents TXT_Forma3 As System.Windows.Forms.Label
    Public WithEvents Frame_Forma3 As System.Windows.Forms.GroupBox
    Public WithEvents Frame_ShtampTablica As System.Windows.Forms.GroupBox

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
End Class
