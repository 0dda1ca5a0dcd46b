' Stand-in for the maker's kDmUpDate library (not available here). It reaches no server and answers
' that the running version is current: no window is shown.
Namespace kDmUpDate
    Public Class GetUpdate
        Public Function GetUpdate(ByVal Owner As Object, ByVal NameProgram As String, ByVal Site As String, ByVal TextProverka As String, ByVal TextEstNew As String, ByVal TextOpenSite As String, ByVal Icon1 As Object, ByVal Icon2 As Object, ByVal PutFileVersion As String, ByVal NomerVersion As String, ByVal Handshake As String, ByVal FormLoad As Integer) As Boolean
            Return False
        End Function
    End Class
End Namespace
