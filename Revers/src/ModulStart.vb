Option Strict Off
Option Explicit On

Module ModulStart
    '
    Public AppCAD As Object = Nothing
    ''' <summary>
    ''' The shared current document used by every ModulAPICAD helper. It is set by StartCAD,
    ''' DocActivate and DocSaveAllDoc.
    ''' </summary>
    Public ThisDrawing As Object = Nothing
    Public AppCADMarka As String = ""
    Public AppCADVersia As Integer = 0
    '
    'ПОДКЛЮЧАЕМСЯ К ЗАПУЩЕННОЙ CAD И ДЕЛАЕМ АКТИВНЫЙ ЧЕРТЁЖ ТЕКУЩИМ
    Public Function StartCAD(Optional ByRef Document As Object = Nothing) As Boolean
        On Error Resume Next
        StartCAD = False
        Document = Nothing
        '
        Err.Clear()
        ' Every brand is reached through the "AutoCAD.Application" ProgID. On failure the globals
        ' are cleared, a message is shown and the function returns False.
        AppCAD = CreateObject("AutoCAD.Application")
        If Err.Number <> 0 Or AppCAD Is Nothing Then
            AppCAD = Nothing
            ThisDrawing = Nothing
            Err.Clear()
            TopMostMessageBox.Show(FOknoMSG.TXT_NotConnectCAD.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If
        '
        AppCADMarka = CStr(AppCAD.Name)
        ' Val reads the leading number of Version, and CInt rounds it. Example: "24.1s" gives
        ' 24.1, then 24.
        AppCADVersia = CInt(Val(AppCAD.Version))
        '
        ThisDrawing = AppCAD.ActiveDocument
        ' With no open drawing the function returns False and ThisDrawing stays Nothing.
        If ThisDrawing Is Nothing Then
            TopMostMessageBox.Show(FOknoMSG.TXT_NotOpenDrawing.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If
        '
        Document = ThisDrawing
        StartCAD = True
    End Function
    '
End Module
