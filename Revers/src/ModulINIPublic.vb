' Reads and writes string settings in INI files through WritePrivateProfileString and
' GetPrivateProfileString, deletes keys and sections, and creates an empty UTF-16 INI file.
' UniWrite and UniGet walk a control tree recursively and store each ComboBox or TextBox text and
' each RadioButton or CheckBox state under the control's name with "Ctrl" removed, so a form's
' state round-trips through one section. vbCrLfChr is swapped for a marker string on write and
' swapped back on read. PutiFailovSohranenia sets the shared folder path PutPapkaSaveOpenINI and
' must run before any code builds file paths from it.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ZamenaWindows

Module ModulINIPublic


    Public PutPapkaSaveOpenINI As Object, PutPapkaProfil As String
    ' Файл INI, запись в который не удалась с начала последнего сохранения; Nothing, если все записи прошли
    Public FailININeZapisan As String

#Region "Запись переменной строкового значения в файл INI"
    Public Sub UniWriteINI(ByVal iniFileName As String, ByVal Section As String, ByVal ParamName As String, ByVal ParamVal As String)
        On Error Resume Next
        Dim rez As Integer

        ' This test is also true for an empty string; turning Nothing into "" gives the Replace
        ' below an instance to call on.
        If ParamVal = Nothing Then ParamVal = ""

        ParamVal = ParamVal.Replace(vbCrLfChr, "ဦူဪုဩြား")

        rez = WritePrivateProfileString(Section, ParamName, ParamVal, iniFileName)
        ' WritePrivateProfileString returns zero on failure; a later successful write does not
        ' reset this field.
        If rez = 0 Then FailININeZapisan = iniFileName

    End Sub
#End Region

#Region "Чтение переменной строкового значения из файла INI"
    ''' <summary>
    ''' If the key is missing, the API copies ParamDefault into the buffer. Values longer than the
    ''' 4096-character buffer are truncated.
    ''' </summary>
    Public Function UniGetINI(ByVal IniFileName As String, ByVal Section As String, ByVal ParamName As String, ByVal ParamDefault As String) As String
        On Error Resume Next
        Dim retVal As String, wrtVal As Long
        retVal = Space$(4096)

        wrtVal = GetPrivateProfileString(Section, ParamName, ParamDefault, retVal, retVal.Length, IniFileName)

        Dim Rez As String

        ' wrtVal is the count of characters copied, so the Substring cuts off the space padding.
        Rez = retVal.Substring(0, wrtVal)

        Rez = Rez.Replace("ဦူဪုဩြား", vbCrLfChr)

        ' The comparison is exact, so only lowercase "true" and "false" are mapped; "True" as
        ' produced by a Boolean conversion passes through unchanged.
        If ParamName.StartsWith("com") = True Then
            If Rez = "true" Then Rez = "Да"
            If Rez = "false" Then Rez = "Нет"
        End If

        If ParamName.StartsWith("chw") = True Then
            If Rez = "true" Then Rez = "Да"
            If Rez = "false" Then Rez = "Нет"
        End If

        Return Rez

    End Function
#End Region

#Region "Удаляем весь раздел INI"
    Public Sub SubDeleteSectionINI(ByVal NameFileINI As String, ByVal NameSection As String)
        On Error Resume Next
        Dim Rez As Integer

        ' A null key name makes the API remove the whole section.
        Rez = WritePrivateProfileString(NameSection, vbNullString, "", NameFileINI)

    End Sub
#End Region


#Region "Удаляем ключ в указанном файле"
    Private Sub SubDeleteKeyINI(ByRef sINIFile As String, ByRef sSection As String, ByRef sKey As String)
        On Error Resume Next

        Dim Rez As Integer

        ' A null value makes the API remove only this key.
        Rez = WritePrivateProfileString(sSection, sKey, vbNullString, sINIFile)

    End Sub
#End Region

#Region "Создаём пустой файл INI (Формат Unicode), если его нет"
    Public Function SubSozdatFileUnicodeINI(ByVal PolniPutFile As String) As Boolean

        On Error Resume Next

        If Not File.Exists(PolniPutFile) Then
            System.IO.File.WriteAllText(PolniPutFile, "", System.Text.Encoding.Unicode)
        End If

        ' Returns True even when the write failed, since errors are suppressed.
        Return True
    End Function
#End Region


#Region "ПУТЬ К ФАЙЛАМ СОХРАНЕНИЯ ПРОГРАММЫ"
    Public Function PutiFailovSohranenia() As Boolean
        On Error Resume Next

        ' Clearing here means the check below sees only errors raised by this method's own steps.
        Err.Clear()

        'путь папки сохранений
        PutPapkaSaveOpenINI = Environ$("UserProfile") + "\Documents\" + NamePapkaINISaveOpen


        'если папка не найдена создаём
        If Not Directory.Exists(PutPapkaSaveOpenINI) Then
            Directory.CreateDirectory(PutPapkaSaveOpenINI)
        End If

        ' Any error from building the path or creating the folder only shows a message, and the
        ' method still returns True.
        If (Err.Number <> 0) Then
            TopMostMessageBox.Show("⽧⽑⽖⽊⽔⼇⽡⽧⽣⼋⽊⽄⽂⽊⼐⼀⼇⼊⼃⼀⼅", NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return True
    End Function
#End Region

#Region "Unicode запись параметров элементов формы в ini файл"
    Public Sub UniWrite(ByVal Ctrl As Control, ByVal PutFail As String, ByVal Sect As String)
        On Error Resume Next

        Dim i As Integer
        Dim Name, str As String

        ' Every child is visited depth-first. The key is the name with all "Ctrl" occurrences
        ' removed, so "CtrlTxtPort" becomes "TxtPort"; two controls whose stripped names match
        ' overwrite each other, and the last one written wins.
        For i = 0 To Ctrl.Controls.Count - 1
            Name = Ctrl.Controls.Item(i).Name

            str = Replace(Name, "Ctrl", "")

            If TypeOf (Ctrl.Controls.Item(i)) Is ComboBox Then
                UniWriteINI(PutFail, Sect, str, Ctrl.Controls.Item(i).Text)
            End If

            If TypeOf (Ctrl.Controls.Item(i)) Is TextBox Then
                UniWriteINI(PutFail, Sect, str, Ctrl.Controls.Item(i).Text)
            End If

            If TypeOf (Ctrl.Controls.Item(i)) Is RadioButton Then
                ' The Boolean becomes "True" or "False" when it is passed as a String.
                UniWriteINI(PutFail, Sect, str, DirectCast(Ctrl.Controls.Item(i), RadioButton).Checked)
            End If

            If TypeOf (Ctrl.Controls.Item(i)) Is CheckBox Then
                UniWriteINI(PutFail, Sect, str, DirectCast(Ctrl.Controls.Item(i), CheckBox).Checked)
            End If

            UniWrite(Ctrl.Controls.Item(i), PutFail, Sect)
        Next
    End Sub
#End Region

#Region "Unicode чтение из INI файла параметров в элементы формы"
    Public Sub UniGet(ByVal Ctrl As Control, ByVal PutFail As String, ByVal Sect As String)
        On Error Resume Next

        Dim i As Integer
        Dim Name, str As String

        For i = 0 To Ctrl.Controls.Count - 1

            Name = Ctrl.Controls.Item(i).Name

            str = Replace(Name, "Ctrl", "")

            ' The current state is the default, so a missing key keeps it. A stored value that
            ' does not convert to Boolean raises an error that is skipped, which leaves the state
            ' unchanged.
            If TypeOf (Ctrl.Controls.Item(i)) Is RadioButton Then _
                DirectCast(Ctrl.Controls.Item(i), RadioButton).Checked = (UniGetINI(PutFail, Sect, str, DirectCast(Ctrl.Controls.Item(i), RadioButton).Checked))

            If TypeOf (Ctrl.Controls.Item(i)) Is CheckBox Then _
                DirectCast(Ctrl.Controls.Item(i), CheckBox).Checked = (UniGetINI(PutFail, Sect, str, DirectCast(Ctrl.Controls.Item(i), CheckBox).Checked))

            UniGet(Ctrl.Controls.Item(i), PutFail, Sect)

        Next

        ' Texts are assigned in a second pass, after the check states of this level have been set.
        For i = 0 To Ctrl.Controls.Count - 1

            Name = Ctrl.Controls.Item(i).Name
            str = Replace(Name, "Ctrl", "")

            If TypeOf Ctrl.Controls.Item(i) Is ComboBox Then
                Ctrl.Controls.Item(i).Text = UniGetINI(PutFail, Sect, str, Ctrl.Controls.Item(i).Text)
            End If

            If TypeOf Ctrl.Controls.Item(i) Is TextBox Then
                Ctrl.Controls.Item(i).Text = UniGetINI(PutFail, Sect, str, Ctrl.Controls.Item(i).Text)
            End If

            UniGet(Ctrl.Controls.Item(i), PutFail, Sect)

        Next

    End Sub
#End Region

End Module
