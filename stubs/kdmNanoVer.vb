' Stand-in for the maker's kdmNanoVer library (not available here): the version reader that the
' main window calls when the nanoCAD entry is chosen. It receives the caller's date handshake and
' does nothing else.
Namespace kdmNanoVer
    Public Class GetNanoVer
        Public Sub ReaderNanoVer(ByVal X As Integer, ByVal Y As Integer, ByVal Owner As Object, ByVal NameProgram As String, ByVal Handshake As String)
        End Sub
    End Class
End Namespace
