Partial Class FOknoNastrShtampF3
    Inherits System.Windows.Forms.Form

    Public WithEvents TXT_VramkeVsego As System.Windows.Forms.Label
    Public WithEvents Text_NomerStraniciX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciY As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciRadX As System.Windows.Forms.TextBox
    Public WithEvents Check_NomerStranici As System.Windows.Forms.CheckBox
    Public WithEvents TXT_PlusMinusVramke1 As System.Windows.Forms.Label
    Public WithEvents Picture_Verh As System.Windows.Forms.PictureBox
    Public WithEvents Text_ShifrRadX As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerListaRadX As System.Windows.Forms.TextBox
    Public WithEvents Check_Shifr As System.Windows.Forms.CheckBox
    Public WithEvents Check_NomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_VsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_Naimenovanie As System.Windows.Forms.CheckBox
    Public WithEvents Picture_Niz As System.Windows.Forms.PictureBox
    Public WithEvents Check_Revizia As System.Windows.Forms.CheckBox
End Class
