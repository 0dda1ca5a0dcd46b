' Wraps file and folder operations from Microsoft.VisualBasic.FileIO and My.Computer.FileSystem in
' small functions that never pass an error to the caller. Each starts with On Error Resume Next,
' so a failing statement is skipped and execution moves to the next one. Where a Boolean result is
' assigned after the call, it comes from that assignment, not from the call itself.
Imports System.IO
Imports System.Text

Module ModulAPIUnicode

    Public Function UnicodeNaitiFail(strFileName As String) As Boolean
        On Error Resume Next
        Dim fileobject = FileIO.FileSystem.FileExists(strFileName)
        If fileobject = True Then
            UnicodeNaitiFail = True
        Else
            UnicodeNaitiFail = False
        End If
    End Function

    ''' <summary>
    ''' Appending an empty string creates the file when it is missing and leaves an existing file's
    ''' content in place.
    ''' </summary>
    Public Sub UnicodeSozdatFile(PutFail As String)
        On Error Resume Next
        FileIO.FileSystem.WriteAllText(PutFail, String.Empty, True, System.Text.Encoding.Unicode)
    End Sub

    Public Function UnicodeDeleteFile(PutFail As String) As Boolean
        On Error Resume Next
        FileIO.FileSystem.DeleteFile(PutFail)
        UnicodeDeleteFile = True
    End Function

    Public Function UnicodeCopyFile(PutFailOriginal As String, PutFailNew As String) As Boolean
        On Error Resume Next
        ' Overwrite is True, so an existing file at PutFailNew is replaced.
        FileIO.FileSystem.CopyFile(PutFailOriginal, PutFailNew, True)
        UnicodeCopyFile = True
    End Function

    Public Function UnicodeMoveFile(PutFailOriginal As String, PutFailNew As String) As Boolean
        On Error Resume Next
        ' Called without an overwrite argument, so an existing target makes MoveFile raise an
        ' error, which is then skipped.
        FileIO.FileSystem.MoveFile(PutFailOriginal, PutFailNew)
        UnicodeMoveFile = True
    End Function

    Public Function UnicodeNaitiPapku(strPathName As String) As Boolean
        On Error Resume Next
        Dim folderobject = FileIO.FileSystem.DirectoryExists(strPathName)
        If folderobject = True Then
            UnicodeNaitiPapku = True
        Else
            UnicodeNaitiPapku = False
        End If
    End Function

    Public Function UnicodeSozdatFolder(PutFolder As String) As Boolean
        On Error Resume Next
        FileIO.FileSystem.CreateDirectory(PutFolder)
        UnicodeSozdatFolder = True
    End Function

    Public Function UnicodeDeleteFolder(PutFolder As String) As Boolean
        On Error Resume Next
        ' DeleteAllContents removes the folder together with every file and subfolder in it.
        FileIO.FileSystem.DeleteDirectory(PutFolder, FileIO.DeleteDirectoryOption.DeleteAllContents)
        UnicodeDeleteFolder = True
    End Function

    Public Function UnicodeCopyFolder(PutFailOriginal As String, PutFailNew As String) As Boolean
        On Error Resume Next
        ' No overwrite argument is given, so a file that already exists under PutFailNew raises an
        ' error, which is then skipped.
        My.Computer.FileSystem.CopyDirectory(PutFailOriginal, PutFailNew)
        UnicodeCopyFolder = True
    End Function

    Public Function UnicodeCountFileAllFolder(strPathName As String, type As String) As Integer
        On Error Resume Next
        Dim folderobject = FileIO.FileSystem.DirectoryExists(strPathName)
        If folderobject = True Then
            ' type is the wildcard pattern passed to GetFiles, for example "*.pdf", and the search
            ' covers every subfolder; a missing folder gives 0.
            UnicodeCountFileAllFolder = My.Computer.FileSystem.GetFiles(strPathName, FileIO.SearchOption.SearchAllSubDirectories, type).Count
        Else
            UnicodeCountFileAllFolder = 0
        End If
    End Function

    Public Function UnicodeAddStringToFileUTF8(PutFail As String, NewString As String) As Boolean
        On Error Resume Next
        ' Append mode adds to the end of the file, creating it if needed, and writes UTF-8 by
        ' default; Using closes the file even when WriteLine fails.
        Using file As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(PutFail, True)
            file.WriteLine(NewString)
        End Using
        UnicodeAddStringToFileUTF8 = True
    End Function

    Public Function UnicodeSizeFile(PutFail As String) As Integer
        On Error Resume Next
        Dim My_File_Info As New System.IO.FileInfo(PutFail)
        ' Length is a Long assigned to an Integer. For a missing file, Length raises an error that
        ' is skipped, leaving the function's default result of 0.
        UnicodeSizeFile = My_File_Info.Length
    End Function

End Module
