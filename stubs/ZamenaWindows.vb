' Stand-ins for the parts of Windows the program calls that Linux lacks: kernel32's profile (INI) functions
' (ModulINIPublic.vb), shlwapi's StrCmpLogicalW and user32's SetParent (NativeMethods.vb), and the
' WScript.Shell object with its shortcuts (ModulAvtozapusk.vb).
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Windows.Forms

Namespace ZamenaWindows

    ' GetPrivateProfileString and WritePrivateProfileString on INI text files: sections and keys
    ' case-blind; a key given Nothing is deleted, and a section given Nothing as key. A file keeps its
    ' encoding; a new or empty one is written as Unicode (UTF-16 with its mark).
    Public Module ProfilINI

        Private Function Stroki(Fail As String, ByRef Kodirovka As Encoding) As List(Of String)
            Kodirovka = Encoding.Unicode
            If Not File.Exists(Fail) OrElse New FileInfo(Fail).Length = 0 Then Return New List(Of String)
            Using r As New StreamReader(Fail, New UTF8Encoding(False), True)
                Dim t = r.ReadToEnd()
                Kodirovka = r.CurrentEncoding
                Return t.Replace(vbCr, "").Split(CChar(vbLf)).ToList()
            End Using
        End Function

        Private Function Razdel(s As String) As String
            s = s.Trim()
            If s.StartsWith("[") And s.Contains("]") Then Return s.Substring(1, s.IndexOf("]") - 1).Trim()
            Return Nothing
        End Function

        ' The lines of a section: from its header (Nachalo) to the line before the next one (Konec).
        Private Function Naiti(L As List(Of String), Section As String, ByRef Nachalo As Integer, ByRef Konec As Integer) As Boolean
            Nachalo = L.FindIndex(Function(s) String.Equals(Razdel(s), Section, StringComparison.OrdinalIgnoreCase))
            If Nachalo < 0 Then Return False
            Konec = Nachalo + 1
            While Konec < L.Count AndAlso Razdel(L(Konec)) Is Nothing
                Konec += 1
            End While
            Return True
        End Function

        Private Function Kluch(s As String) As String
            Return If(s.Contains("=") And Not s.TrimStart().StartsWith(";"), s.Substring(0, s.IndexOf("=")).Trim(), Nothing)
        End Function

        Public Function WritePrivateProfileString(lpAppName As String, lpKeyName As String, lpString As String, lpFileName As String) As Integer
            If lpAppName Is Nothing Then Return 0
            Try
                Dim Kodirovka As Encoding = Nothing
                Dim L = Stroki(lpFileName, Kodirovka)
                Dim a, b As Integer
                If Not Naiti(L, lpAppName, a, b) Then
                    If lpKeyName Is Nothing Or lpString Is Nothing Then Return 1
                    If L.Count > 0 AndAlso L(L.Count - 1) = "" Then L.RemoveAt(L.Count - 1)
                    L.Add("[" & lpAppName & "]")
                    L.Add(lpKeyName & "=" & lpString)
                ElseIf lpKeyName Is Nothing Then
                    L.RemoveRange(a, b - a)
                Else
                    Dim k = L.FindIndex(a + 1, b - a - 1, Function(s) String.Equals(Kluch(s), lpKeyName.Trim(), StringComparison.OrdinalIgnoreCase))
                    If lpString Is Nothing Then
                        If k >= 0 Then L.RemoveAt(k)
                    ElseIf k >= 0 Then
                        L(k) = lpKeyName & "=" & lpString
                    Else
                        While b - 1 > a AndAlso L(b - 1).Trim() = ""
                            b -= 1
                        End While
                        L.Insert(b, lpKeyName & "=" & lpString)
                    End If
                End If
                If L.Count > 0 AndAlso L(L.Count - 1) = "" Then L.RemoveAt(L.Count - 1)
                File.WriteAllText(lpFileName, String.Join(vbCrLf, L) & vbCrLf, Kodirovka)
                Return 1
            Catch ex As IOException
                Return 0
            Catch ex As UnauthorizedAccessException
                Return 0
            End Try
        End Function

        ' Puts the answer into lpReturnedString as Windows does (text, a null, the rest of the buffer) and
        ' returns its length. Nothing as section lists the sections, Nothing as key the keys, each ended by
        ' a null.
        Public Function GetPrivateProfileString(lpAppName As String, lpKeyName As String, lpDefault As String, ByRef lpReturnedString As String, nSize As Integer, lpFileName As String) As Integer
            Dim Kodirovka As Encoding = Nothing
            Dim L = Stroki(lpFileName, Kodirovka)
            Dim a, b As Integer
            Dim Otvet As String = Nothing
            Dim Spisok As IEnumerable(Of String) = Nothing
            If lpAppName Is Nothing Then
                Spisok = L.Select(AddressOf Razdel).Where(Function(s) s IsNot Nothing)
            ElseIf Naiti(L, lpAppName, a, b) Then
                If lpKeyName Is Nothing Then
                    Spisok = L.Skip(a + 1).Take(b - a - 1).Select(AddressOf Kluch).Where(Function(s) s IsNot Nothing)
                Else
                    Dim k = L.FindIndex(a + 1, b - a - 1, Function(s) String.Equals(Kluch(s), lpKeyName.Trim(), StringComparison.OrdinalIgnoreCase))
                    If k >= 0 Then
                        Otvet = L(k).Substring(L(k).IndexOf("=") + 1).Trim()
                        If Otvet.Length >= 2 AndAlso (Otvet(0) = """"c Or Otvet(0) = "'"c) AndAlso Otvet(Otvet.Length - 1) = Otvet(0) Then Otvet = Otvet.Substring(1, Otvet.Length - 2)
                    End If
                End If
            End If
            If Spisok IsNot Nothing Then
                Otvet = String.Concat(Spisok.Select(Function(s) s & vbNullChar))
            ElseIf Otvet Is Nothing Then
                Otvet = If(lpDefault, "").TrimEnd(" "c)
            End If
            If Otvet.Length > nSize - 1 Then Otvet = Otvet.Substring(0, Math.Max(nSize - 1, 0))
            Dim Ostatok = If(lpReturnedString, "")
            lpReturnedString = Otvet & vbNullChar & If(Ostatok.Length > Otvet.Length + 1, Ostatok.Substring(Otvet.Length + 1), "")
            Return If(Spisok IsNot Nothing, Math.Max(Otvet.Length - 1, 0), Otvet.Length)
        End Function
    End Module

    Public NotInheritable Class Okna

        ' Natural order: runs of digits compare as numbers, the rest letter by letter, case-blind.
        Public Shared Function StrCmpLogicalW(s1 As String, s2 As String) As Integer
            Dim a = If(s1, ""), b = If(s2, "")
            Dim i = 0, j = 0
            Dim Cifra = Function(c As Char) c >= "0"c And c <= "9"c
            While i < a.Length And j < b.Length
                If Cifra(a(i)) And Cifra(b(j)) Then
                    Dim i0 = i, j0 = j
                    While i < a.Length AndAlso Cifra(a(i))
                        i += 1
                    End While
                    While j < b.Length AndAlso Cifra(b(j))
                        j += 1
                    End While
                    Dim x = a.Substring(i0, i - i0).TrimStart("0"c), y = b.Substring(j0, j - j0).TrimStart("0"c)
                    If x.Length <> y.Length Then Return Math.Sign(x.Length - y.Length)
                    Dim c = String.CompareOrdinal(x, y)
                    If c <> 0 Then Return Math.Sign(c)
                Else
                    Dim c = String.Compare(a(i).ToString(), b(j).ToString(), StringComparison.CurrentCultureIgnoreCase)
                    If c <> 0 Then Return Math.Sign(c)
                    i += 1 : j += 1
                End If
            End While
            Return Math.Sign((a.Length - i) - (b.Length - j))
        End Function

        ' Seats the child window in the new parent, on top of its other children: a form stops being a
        ' top-level window. Returns the previous parent's handle (0 when it had none or a handle is not a
        ' control of this program).
        Public Shared Function SetParent(hWndChild As Integer, hWndNewParent As Integer) As Integer
            Dim Rebenok = Control.FromHandle(New IntPtr(hWndChild))
            Dim Roditel = Control.FromHandle(New IntPtr(hWndNewParent))
            If Rebenok Is Nothing Or Roditel Is Nothing Then Return 0
            Dim Prezhnii = If(Rebenok.Parent Is Nothing, 0, Rebenok.Parent.Handle.ToInt32())
            If TypeOf Rebenok Is Form Then CType(Rebenok, Form).TopLevel = False
            Rebenok.Parent = Nothing ' Mono puts a child window on top only when it is added anew
            Rebenok.Parent = Roditel
            Rebenok.BringToFront()
            Return Prezhnii
        End Function
    End Class

    ' The shell object: CreateShortcut(path) gives a shortcut whose Save writes a small text file.
    <ComVisible(True), ProgId("WScript.Shell")>
    Public Class WScriptShell
        Public Function CreateShortcut(PathLink As String) As Object
            Return New WScriptShortcut With {.FullName = PathLink}
        End Function
    End Class

    Public Class WScriptShortcut
        Public FullName As String = ""
        Public TargetPath As String = ""
        Public WorkingDirectory As String = ""

        Public Sub Save()
            File.WriteAllText(FullName, "[Shortcut]" & vbCrLf & "TargetPath=" & TargetPath & vbCrLf & "WorkingDirectory=" & WorkingDirectory & vbCrLf)
        End Sub
    End Class
End Namespace
