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
    Public WithEvents Check_UchetShifr As System.Windows.Forms.CheckBox
    Public WithEvents TXT_StolbecShifr As System.Windows.Forms.Label
    Public WithEvents Text_Shapka As System.Windows.Forms.TextBox
    Public WithEvents Text_StolbecList As System.Windows.Forms.TextBox
    Public WithEvents Text_StolbecPrim As System.Windows.Forms.TextBox
    Public WithEvents Text_StolbecName As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaStrokNazvanie As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaStrokZagolovok As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaStrokStroki As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaTextNazvanie As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaTextZagolovok As System.Windows.Forms.TextBox
    Public WithEvents Text_VisotaTextStroki As System.Windows.Forms.TextBox
    Public WithEvents Text_ShirinaStolbecPrim As System.Windows.Forms.TextBox
    Public WithEvents Text_ShirinaStolbecName As System.Windows.Forms.TextBox
    Public WithEvents Text_ShirinaStolbecList As System.Windows.Forms.TextBox
    Public WithEvents Option_ViravPrimPrav As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravPrimCentr As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravPrimLevo As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravNamePrav As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravNameCentr As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravNameLevo As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravListPrav As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravListCentr As System.Windows.Forms.RadioButton
    Public WithEvents Option_ViravListLevo As System.Windows.Forms.RadioButton
    Public WithEvents Check_AddShifr As System.Windows.Forms.CheckBox
    Public WithEvents Check_ViravnivanieCol As System.Windows.Forms.CheckBox
    Public WithEvents Frame_OtstupText As System.Windows.Forms.GroupBox
    Public WithEvents Text_OtstupVertical As System.Windows.Forms.TextBox
    Public WithEvents Check_OtstupVertical As System.Windows.Forms.CheckBox
    Public WithEvents Text_OtstupGorizont As System.Windows.Forms.TextBox
    Public WithEvents Check_OtstupGorizont As System.Windows.Forms.CheckBox
    Public WithEvents Frame_Granici As System.Windows.Forms.GroupBox
    Public WithEvents Check_Granici As System.Windows.Forms.CheckBox
    Public WithEvents Combo_GraniciVnutr As System.Windows.Forms.ComboBox
    Public WithEvents Combo_GraniciVneshnie As System.Windows.Forms.ComboBox
    Public WithEvents TXT_Vnutrenie As System.Windows.Forms.Label
    Public WithEvents TXT_Vneshnie As System.Windows.Forms.Label
    Public WithEvents Frame_NastroikaText As System.Windows.Forms.GroupBox
    Public WithEvents Check_StepenSzatia As System.Windows.Forms.CheckBox
    Public WithEvents Check_UgolNaklon As System.Windows.Forms.CheckBox
End Class
