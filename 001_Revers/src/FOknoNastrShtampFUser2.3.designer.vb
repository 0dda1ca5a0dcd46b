Partial Class FOknoNastrShtampFUser2
    Inherits System.Windows.Forms.Form

    Public WithEvents Check_Revizia As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents TXT_Radius As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciRadX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciY As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieRadX As System.Windows.Forms.TextBox
    Public WithEvents TXT_CoordX As System.Windows.Forms.Label
    Public WithEvents TXT_CoordY As System.Windows.Forms.Label
    Public WithEvents Text_NaimenovanieY As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieX As System.Windows.Forms.TextBox
    Public WithEvents TXT_Naimenovanie As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciX As System.Windows.Forms.TextBox
    Public WithEvents TXT_VsegoListov As System.Windows.Forms.Label
    Public WithEvents Text_VsegoListovX As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovY As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovRadX As System.Windows.Forms.TextBox
    Public WithEvents TXT_List As System.Windows.Forms.Label
    Public WithEvents Text_NomerListaX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaY As System.Windows.Forms.TextBox
    Public WithEvents TXT_Shifr As System.Windows.Forms.Label
    Public WithEvents Text_ShifrX As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrY As System.Windows.Forms.TextBox
    Public WithEvents Text_ShifrRadX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaRadX As System.Windows.Forms.TextBox
    Public WithEvents Check_Shifr As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_VsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_Naimenovanie As System.Windows.Forms.CheckBox
    Public WithEvents Check_PoiskStampUser2 As System.Windows.Forms.CheckBox
    Public WithEvents TXT_VramkeVsego As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeList As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeShifr As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeNaimenovanie As System.Windows.Forms.Label
    Public WithEvents Text_StampDopusk As System.Windows.Forms.TextBox
    Public WithEvents Text_StampVisota As System.Windows.Forms.TextBox
    Public WithEvents TXT_PlusMinusVramke As System.Windows.Forms.Label
    Public WithEvents TXT_ShtamoVisotaVramke As System.Windows.Forms.Label
End Class
