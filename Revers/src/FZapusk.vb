''' <summary>
''' Class with an empty body, declaring no members or event handlers.
''' </summary>
Public Class FZapusk

End Class
