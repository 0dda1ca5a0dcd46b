' Stand-in for the maker's HelpCommands library (not available here). The program only creates
' its GetForm object at start and calls no member of it.
Namespace HelpCommands
    Public Class GetForm
    End Class
End Namespace
