Public Class FOknoVsegoA4
End Class
