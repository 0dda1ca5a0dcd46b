<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FOknoStolbci
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tablica As System.Windows.Forms.DataGridView
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_PeremestitVniz As System.Windows.Forms.Button
    Friend WithEvents Button_PeremestitVverh As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_TablNomer As System.Windows.Forms.Label
    Friend WithEvents TXT_TablPokazat As System.Windows.Forms.Label
    Friend WithEvents ColumnNomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVibor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnSirina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_StolbecDrawingSave As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecPrirostLista As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingFullPut As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingNameRashirenie As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingName As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingRashirenie As System.Windows.Forms.CheckBox
    Friend WithEvents Check_SaveStolbciProfil As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecIDblokaRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecNameBlokaRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecNameAtributaRevizia As System.Windows.Forms.CheckBox
End Class
