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
End Class
