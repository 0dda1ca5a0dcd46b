''' <summary>
''' Declares the FOknoSplitListi form class without adding any members or event handlers.
''' </summary>
Public Class FOknoSplitListi

End Class
