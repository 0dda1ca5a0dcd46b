Partial Class FOknoNastrShtampFUser1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Text_User1X As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaRadX As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaY As System.Windows.Forms.TextBox
    Friend WithEvents Text_ReviziaX As System.Windows.Forms.TextBox
    Friend WithEvents TXT_User10 As System.Windows.Forms.Label
    Friend WithEvents TXT_User9 As System.Windows.Forms.Label
    Friend WithEvents TXT_User8 As System.Windows.Forms.Label
    Friend WithEvents TXT_User7 As System.Windows.Forms.Label
    Friend WithEvents TXT_User6 As System.Windows.Forms.Label
    Friend WithEvents TXT_User5 As System.Windows.Forms.Label
    Friend WithEvents TXT_User4 As System.Windows.Forms.Label
    Friend WithEvents TXT_User3 As System.Windows.Forms.Label
    Friend WithEvents TXT_User2 As System.Windows.Forms.Label
    Public WithEvents Check_Revizia As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents TXT_Radius As System.Windows.Forms.Label
    Friend WithEvents TXT_NomerStranici As System.Windows.Forms.Label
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
    Friend WithEvents TXT_Revizia As System.Windows.Forms.Label
    Friend WithEvents TXT_User1 As System.Windows.Forms.Label
    Public WithEvents Check_PoiskStampUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TXT_VramkeNomerStranici As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents TXT_VramkeVsego As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeList As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeShifr As System.Windows.Forms.Label
    Public WithEvents TXT_VramkeNaimenovanie As System.Windows.Forms.Label
    Public WithEvents Text_StampDopusk As System.Windows.Forms.TextBox
    Public WithEvents Text_StampVisota As System.Windows.Forms.TextBox
    Public WithEvents TXT_PlusMinusVramke As System.Windows.Forms.Label
    Public WithEvents TXT_ShtamoVisotaVramke As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttons and group boxes are Public, unlike most other controls, so code outside this
    ''' assembly can reach them. Renaming them or narrowing their access can break such callers.
    ''' </summary>
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Frame_PoiskShtamp As System.Windows.Forms.GroupBox
    Public WithEvents Frame_Forma As System.Windows.Forms.GroupBox
    Public WithEvents TXT_PlusMinusVramke1 As System.Windows.Forms.Label
End Class
