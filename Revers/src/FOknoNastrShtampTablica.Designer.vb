<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrShtampTablica
    Inherits System.Windows.Forms.Form

    'Требуется для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Frame_ParamShtamp As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Check_UchitivatCoordinatiForm As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_Galochki As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Text_ReviziaYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Check_ReviziaUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_NomerStraniciYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_NomerStraniciXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Check_NomerStraniciUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Text_NaimenovanieYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NaimenovanieXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_ShifrYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Text_ShifrXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_VsegoListovYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_VsegoListovXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerListaYUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Text_NomerListaXUser1 As System.Windows.Forms.TextBox
    Friend WithEvents Check_ShifrUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NomerListaUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_VsegoListovUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NaimenovanieUser1 As System.Windows.Forms.CheckBox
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
    Public WithEvents Picture_Verh As PictureBox
    Public WithEvents Check_NomeraSozdaniTablicei As CheckBox
    Public WithEvents Text_NomerStraniciXForm3 As TextBox
    Public WithEvents Text_NomerStraniciYForm3 As TextBox
    Public WithEvents TXT_NomerStraniciForm3 As Label
    Public WithEvents Check_NomerStraniciForm3 As CheckBox
    Public WithEvents TXT_X3 As Label
    Public WithEvents TXT_Y3 As Label
    Public WithEvents Check_ShifrForm3 As CheckBox
    Public WithEvents Check_NomerListaForm3 As CheckBox
    Public WithEvents Check_VsegoListovForm3 As CheckBox
    Public WithEvents Check_NaimenovanieForm3 As CheckBox
    Public WithEvents TXT_NomerStraniciForm5 As Label
    Public WithEvents Text_NomerStraniciYForm5 As TextBox
    Public WithEvents Text_NomerStraniciXForm5 As TextBox
    Public WithEvents Check_NomerStraniciForm5 As CheckBox
    Public WithEvents TXT_X5 As Label
    Public WithEvents TXT_Y5 As Label
    Public WithEvents Check_ShifrForm5 As CheckBox
    Public WithEvents Check_NomerListaForm5 As CheckBox
    Public WithEvents Check_VsegoListovForm5 As CheckBox
    Public WithEvents Check_NaimenovanieForm5 As CheckBox
    Public WithEvents TXT_NomerStraniciForm6 As Label
    Public WithEvents Text_NaimenovanieYForm6 As TextBox
    Public WithEvents Text_NaimenovanieXForm6 As TextBox
    Public WithEvents TXT_NaimenovanieForm6 As Label
    Public WithEvents Text_VsegoListovYForm6 As TextBox
    Public WithEvents Text_VsegoListovXForm6 As TextBox
    Public WithEvents Text_NomerStraniciYForm6 As TextBox
    Public WithEvents Text_NomerStraniciXForm6 As TextBox
    Public WithEvents TXT_VsegoListovForm6 As Label
    Public WithEvents Check_NomerStraniciForm6 As CheckBox
    Public WithEvents TXT_X6 As Label
    Public WithEvents TXT_Y6 As Label
    Public WithEvents Check_ShifrForm6 As CheckBox
    Public WithEvents Check_NomerListaForm6 As CheckBox
    Public WithEvents Check_VsegoListovForm6 As CheckBox
    Public WithEvents Check_NaimenovanieForm6 As CheckBox
    Public WithEvents Text_ReviziaYForm3 As TextBox
    Public WithEvents Text_ReviziaXForm3 As TextBox
    Public WithEvents Check_ReviziaForm3 As CheckBox
    Public WithEvents TXT_ReviziaForm3 As Label
    Public WithEvents Text_ReviziaYForm5 As TextBox
    Public WithEvents Text_ReviziaXForm5 As TextBox
    Public WithEvents Check_ReviziaForm5 As CheckBox
    Public WithEvents TXT_ReviziaForm5 As Label
    Public WithEvents Text_ReviziaYForm6 As TextBox
    Public WithEvents Text_ReviziaXForm6 As System.Windows.Forms.TextBox
    Public WithEvents Check_ReviziaForm6 As System.Windows.Forms.CheckBox
    Public WithEvents TXT_ReviziaForm6 As System.Windows.Forms.Label
    Public WithEvents Frame_Titul As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Text_ReviziaYTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_ReviziaXTitul As System.Windows.Forms.TextBox
    Public WithEvents Check_ReviziaTitul As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciYTitul As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciXTitul As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerStraniciTitul As System.Windows.Forms.CheckBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Text_NaimenovanieYTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieXTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrYTitul As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Text_ShifrXTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovYTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovXTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaYTitul As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaXTitul As System.Windows.Forms.TextBox
    Public WithEvents Check_ShifrTitul As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerListaTitul As System.Windows.Forms.CheckBox
    Public WithEvents Check_VsegoListovTitul As System.Windows.Forms.CheckBox
    Public WithEvents Check_NaimenovanieTitul As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Text_ReviziaYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_ReviziaXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Check_ReviziaUser2 As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerStraniciUser2 As System.Windows.Forms.CheckBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Text_NaimenovanieYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Text_ShifrXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaYUser2 As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaXUser2 As System.Windows.Forms.TextBox
    Public WithEvents Check_ShifrUser2 As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerListaUser2 As System.Windows.Forms.CheckBox
    Public WithEvents Check_VsegoListovUser2 As System.Windows.Forms.CheckBox
    Public WithEvents Check_NaimenovanieUser2 As System.Windows.Forms.CheckBox
End Class
