Partial Class FOknoNastrShtampFTitul
    Inherits System.Windows.Forms.Form

    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Frame_PoiskShtamp As System.Windows.Forms.GroupBox
    Public WithEvents Frame_FormaTitul As System.Windows.Forms.GroupBox
    Public WithEvents TXT_PlusMinusVramke1 As System.Windows.Forms.Label
End Class
