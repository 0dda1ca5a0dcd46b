Imports System.IO

'ВЫБОР ПАПКИ: ClassFolderSelectDialog.Show(Окно, НачальнаяПапка, Заголовок).FileName ("" ЕСЛИ ОТМЕНА)
Public Class ClassFolderSelectDialog
    Implements IWin32Window

    ''' <summary>
    ''' Owner window handle. The Handle property returns it, so the instance itself can be passed as
    ''' the dialog's owner.
    ''' </summary>
    Private HandleOkna As IntPtr
    ''' <summary>
    ''' Holds the chosen folder path, and stays empty when the dialog is cancelled.
    ''' </summary>
    Public FileName As String = ""

    Public ReadOnly Property Handle As IntPtr Implements IWin32Window.Handle
        Get
            Return HandleOkna
        End Get
    End Property

    Public Shared Function Show(ByVal Owner As IntPtr, ByVal PutPapki As String, ByVal Zagolovok As String) As ClassFolderSelectDialog
        On Error Resume Next
        Dim Otvet As New ClassFolderSelectDialog
        Otvet.HandleOkna = Owner
        Dim Dialog As New FolderBrowserDialog
        Dialog.Description = Zagolovok
        ' A start folder is applied only when it exists. Otherwise the dialog opens at its own
        ' default.
        If PutPapki <> "" AndAlso Directory.Exists(PutPapki) Then Dialog.SelectedPath = PutPapki
        ' Otvet is passed as the IWin32Window owner.
        If Dialog.ShowDialog(Otvet) = DialogResult.OK Then Otvet.FileName = Dialog.SelectedPath
        Dialog.Dispose()
        Return Otvet
    End Function

End Class
