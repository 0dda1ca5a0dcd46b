' Exposes SetParent and StrCmpLogicalW as shared methods that pass their arguments to
' ZamenaWindows.Okna and return its result unchanged.
Imports System.Runtime.InteropServices

Friend NotInheritable Class NativeMethods
    Public Shared Function SetParent(hWndChild As Integer, hWndNewParent As Integer) As Integer
        Return ZamenaWindows.Okna.SetParent(hWndChild, hWndNewParent)
    End Function

    Public Shared Function StrCmpLogicalW(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef s1 As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef s2 As String) As Integer
        Return ZamenaWindows.Okna.StrCmpLogicalW(s1, s2)
    End Function
End Class
