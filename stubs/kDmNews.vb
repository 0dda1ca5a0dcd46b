' Stand-in for the maker's kDmNews library (not available here). It reaches no server and answers
' that there is nothing new: no window is shown.
Namespace kDmNews
    Public Class GetNews
        Public Function ReaderGetNewsAll(ByVal PutPapkaINI As String, ByVal Owner As Object, ByVal Title As String, ByVal Site As String, ByVal Handshake As String, ByVal FormLoad As Integer, ByVal Prochitano As String) As Boolean
            Return False
        End Function
    End Class
End Namespace
