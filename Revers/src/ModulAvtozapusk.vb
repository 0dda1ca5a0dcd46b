Imports System.IO

Module ModulAvtozapusk
    Const ConstComShell As String = "WScript.Shell"
    Public Sub AddToStartup()
        On Error Resume Next
        ' Creates, through the WScript.Shell COM object, a shortcut named after the assembly in
        ' the user's Startup folder. It points at the running executable, with its folder as the
        ' working directory.
        Dim Shell = CreateObject(ConstComShell)
        Dim AppFolder = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
        Dim Shortcut = Shell.CreateShortcut(System.IO.Path.Combine(AppFolder, My.Application.Info.AssemblyName) & ".lnk")
        Shortcut.TargetPath = Application.ExecutablePath
        Shortcut.WorkingDirectory = Application.StartupPath
        Shortcut.Save()
    End Sub

    Public Sub DeleteFromStartup()
        On Error Resume Next
        Dim AppFolder = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
        ' The path is built the same way as in AddToStartup, so this removes that shortcut;
        ' nothing happens if it is absent.
        Dim PutStartupFile = System.IO.Path.Combine(AppFolder, My.Application.Info.AssemblyName) & ".lnk"
        If File.Exists(PutStartupFile) Then
            File.Delete(PutStartupFile)
        End If
    End Sub

End Module
