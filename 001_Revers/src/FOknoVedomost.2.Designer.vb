Partial Class FOknoVedomost
    Inherits System.Windows.Forms.Form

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
