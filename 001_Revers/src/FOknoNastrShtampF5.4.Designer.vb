Partial Class FOknoNastrShtampF5
    Inherits System.Windows.Forms.Form

    Public WithEvents Text_NomerStraniciX As TextBox
    Public WithEvents Text_NomerStraniciY As TextBox
    Public WithEvents Text_NomerStraniciRadX As TextBox
    Public WithEvents Check_NomerStranici As CheckBox
    Public WithEvents TXT_VramkeVsego1 As Label
    Public WithEvents TXT_VramkeVsego As Label
    Public WithEvents TXT_VramkeList As Label
    Public WithEvents TXT_VramkeShifr As Label
    Public WithEvents TXT_VramkeNaimenovanie As Label
    Public WithEvents TXT_PlusMinusVRamke As Label
    Public WithEvents TXT_ShtamoVisotaVramke As Label
    Public WithEvents Picture_Verh As PictureBox
    Public WithEvents Text_ShifrRadX As TextBox
    Public WithEvents Text_NomerListaRadX As TextBox
    Public WithEvents Check_NomerLista As CheckBox
    Public WithEvents Check_Shifr As CheckBox
    Public WithEvents Check_VsegoListov As CheckBox
    Public WithEvents Check_Naimenovanie As CheckBox
    Public WithEvents Picture_Niz As PictureBox
    Public WithEvents Check_Revizia As CheckBox
End Class
