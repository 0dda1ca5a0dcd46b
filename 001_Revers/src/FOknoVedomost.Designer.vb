<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoVedomost
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As ToolTip

    Friend WithEvents Tablica As DataGridView


    Friend WithEvents Slider_RazdelitStroku As TrackBar
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents FlowLayoutPanel As FlowLayoutPanel
    Friend WithEvents TXT_VedomostComplete As Label
    Friend WithEvents TXT_GetInsertPoint As Label
    Friend WithEvents TXT_ExportComplite As Label
    Friend WithEvents TXT_Obrabotka As Label
    Friend WithEvents TempTablica As DataGridView
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents TXT_VisotaText As Label
    Friend WithEvents TXT_VisotaStrok As Label
    Friend WithEvents TXT_VisotaStroki As Label
    Friend WithEvents TXT_VisotaZagolovok As Label
    Friend WithEvents TXT_VisotaNazvanie As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TXT_ShirinaStolbecList As Label
    Friend WithEvents Frame_ViravPrim As Panel
    Friend WithEvents Frame_ViravName As Panel
    Friend WithEvents Frame_ViravList As Panel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Frame_Visota As GroupBox
    Friend WithEvents Frame_RazrivNapravlenie As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Check_TitulAsForm3 As CheckBox
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel20 As TableLayoutPanel
    Friend WithEvents Text_TextFont As TextBox
    Friend WithEvents Text_TextStyle As TextBox
    Friend WithEvents Check_TextFont As CheckBox
    Friend WithEvents Check_TextStyle As CheckBox
End Class
