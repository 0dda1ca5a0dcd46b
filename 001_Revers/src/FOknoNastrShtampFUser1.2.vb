Partial Public Class FOknoNastrShtampFUser1
    Inherits System.Windows.Forms.Form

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
