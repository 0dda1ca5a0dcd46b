Imports System.Runtime.InteropServices

Friend NotInheritable Class NativeMethods
    <DllImport("user32", EntryPoint:="SetParent", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
    Public Shared Function SetParent(hWndChild As Integer, hWndNewParent As Integer) As Integer
    End Function

    <DllImport("shlwapi.dll", EntryPoint:="StrCmpLogicalW", CharSet:=CharSet.Unicode, ExactSpelling:=True, SetLastError:=True)>
    Public Shared Function StrCmpLogicalW(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef s1 As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef s2 As String) As Integer
    End Function
End Class
