Partial Class FOknoNastrShtampF6
    Inherits System.Windows.Forms.Form

    Public WithEvents Text_ShifrRadY As System.Windows.Forms.TextBox
End Class
