'Stand-in for the string holders that the protected build carries and that are not in the sources.
'It decodes nothing: a hidden string stands as a token, the key as text where the call passes one
'(every call site of one string passes the same key), the index as text where it does not.
Public Class StringHolder
    Public Shared Function GetString(ByVal Nomer As Integer) As String
        Return CStr(Nomer)
    End Function

    Public Shared Function GetString(ByVal Nomer As Integer, ByVal Kluch As Integer, ByVal Zashifrovano As String) As String
        Return CStr(Kluch)
    End Function
End Class

Public Module ModulStringHolder
    Public Function GetString(ByVal Nomer As Integer) As String
        Return StringHolder.GetString(Nomer)
    End Function

    Public Function GetString(ByVal Nomer As Integer, ByVal Kluch As Integer, ByVal Zashifrovano As String) As String
        Return StringHolder.GetString(Nomer, Kluch, Zashifrovano)
    End Function
End Module

Namespace Global.ProtectedStrings
    Public Class StringHolder
        Inherits Global.Revers.StringHolder
    End Class
End Namespace

Namespace Global.StringTable
    Public Class StringHolder
        Inherits Global.Revers.StringHolder
    End Class
End Namespace

Namespace Global.StringsRes
    Public Class StringHolder
        Inherits Global.Revers.StringHolder
    End Class
End Namespace

Namespace Global.C15075CC8EBC2545A1E0D436900F224C
    Public Class StringHolder
        Inherits Global.Revers.StringHolder
    End Class
End Namespace

Namespace My.Resources
    Public Class StringHolder
        Inherits Global.Revers.StringHolder
    End Class
End Namespace
