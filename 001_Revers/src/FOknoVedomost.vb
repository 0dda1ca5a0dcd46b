Imports System.Runtime.InteropServices.Marshal

Partial Public Class FOknoVedomost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays False for the whole of InitializeComponent and becomes True only once it has returned.
    ''' </summary>
    Dim UserFormInitialize As Boolean = False

    Public WithEvents Button_ExportExcel As System.Windows.Forms.Button
    Public WithEvents Text_RazrivVisota As System.Windows.Forms.TextBox
    Public WithEvents Check_VstavitText As System.Windows.Forms.CheckBox
    Public WithEvents Check_RazrivPovtorVerh As System.Windows.Forms.CheckBox
    Public WithEvents Text_RazrivInterval As System.Windows.Forms.TextBox
    Public WithEvents Option_RazrivVlevo As System.Windows.Forms.RadioButton
    Public WithEvents Option_RazrivCentr As System.Windows.Forms.RadioButton
    Public WithEvents Option_RazrivVpravo As System.Windows.Forms.RadioButton
    Public WithEvents Check_Razriv As System.Windows.Forms.CheckBox
    Public WithEvents TXT_RazrivVisota As System.Windows.Forms.Label
    Public WithEvents TXT_RazrivInterval As System.Windows.Forms.Label
    Public WithEvents Frame_Razriv As System.Windows.Forms.GroupBox
    Public WithEvents Check_RazdelitStroku As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetPosleduusihListov As System.Windows.Forms.CheckBox
    Public WithEvents Text_Mashtab As System.Windows.Forms.TextBox
    Public WithEvents Check_PerenosStrok As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetBezNomer As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetBezNaimenovania As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetVseh As System.Windows.Forms.CheckBox
    Public WithEvents Button_Vstavit As System.Windows.Forms.Button
    Public WithEvents Text_AutoPerenos As System.Windows.Forms.TextBox
    Public WithEvents TXT_MashtabVstavka As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        ' Set after InitializeComponent so that control values assigned during designer setup
        ' happen while the flag is still False.
        UserFormInitialize = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer, and then the managed components must
        ' not be touched.
        If Disposing Then
            ' Stays Nothing when the designer created no components.
            If components IsNot Nothing Then components.Dispose()
        End If
        ' Always runs, so the form's handle and controls are released either way.
        MyBase.Dispose(Disposing)
    End Sub

End Class
