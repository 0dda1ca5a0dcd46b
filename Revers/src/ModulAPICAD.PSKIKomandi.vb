Partial Module ModulAPICAD

    ''' <summary>
    ''' Brand names compared with AppCADMarka in SendCommand and TARGETSetNul to choose the call
    ''' path.
    ''' </summary>
    Public Const ConstCADBaseMulti As String = "ConstCADBaseMulti"
    Public Const ConstCADIntelicad As String = "ConstCADIntelicad"
    Public Const ConstCADRenga As String = "ConstCADRenga"
    Public Const ConstCADGstarCAD As String = "GstarCAD"

    'Делает мировую систему координат текущей
    Public Sub UCSSetWorld()
        On Error Resume Next
        ' Nothing is sent when WORLDUCS already reads 1; otherwise the UCS command and its World
        ' option go through SendCommand, which adds the final terminator.
        If ThisDrawing.GetVariable("WORLDUCS") = 1 Then Exit Sub
        SendCommand("_UCS" & vbCrChr13 & "_W")
    End Sub

    ''' <summary>
    ''' Moves the current display coordinate system to the origin only while ActiveSpace reads 1;
    ''' for ConstCADBaseMulti it also requires a nonzero element in the custom viewport scale it
    ''' reads.
    ''' </summary>
    Public Sub TARGETSetNul()
        On Error Resume Next
        Dim s, x, o
        Dim y1(2) As Double
        Dim Layout = ThisDrawing.ActiveSpace
        If Layout = 1 Then
            If AppCADMarka = ConstCADBaseMulti Then
                s = ThisDrawing.ActiveViewport
                o = ThisDrawing.GetCustomScaleForViewport(s, 0, 0, False)
                If o(0) <> 0 Or o(1) <> 0 Then
                    x = ThisDrawing.Utility
                    y1(0) = 0
                    y1(1) = 0
                    y1(2) = 0
                    x.SetCurrentDCS(y1)
                    Dim args7(0) As Object
                    args7(0) = x
                    ' After SetCurrentDCS, the changed Utility object is written back to the
                    ' document's Utility property by reflection.
                    ThisDrawing.GetType.InvokeMember("Utility", Reflection.BindingFlags.SetProperty, Nothing, ThisDrawing, args7)
                End If
            Else
                x = ThisDrawing.Utility
                y1(0) = 0
                y1(1) = 0
                y1(2) = 0
                x.SetCurrentDCS(y1)
                Dim args7(0) As Object
                args7(0) = x
                ThisDrawing.GetType.InvokeMember("Utility", Reflection.BindingFlags.SetProperty, Nothing, ThisDrawing, args7)
            End If
        End If

        ' Runs in every case, including when nothing was changed.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sends a command string to the drawing with vbCrChr13 appended; every brand branch appends
    ''' the same terminator, and failures are ignored.
    ''' </summary>
    Sub SendCommand(ComStr As String)
        On Error Resume Next
        Select Case AppCADMarka
            Case ConstCADBaseMulti
                If AppCADVersia >= 2015 Then
                    ThisDrawing.SendCOmmand(ComStr & vbCrChr13)
                Else
                    ThisDrawing.SendCommand(ComStr & vbCrChr13)
                End If
            Case ConstCADIntelicad
                ThisDrawing.SendCommand(ComStr & vbCrChr13)
            Case ConstCADRenga
                ThisDrawing.SendCommand(ComStr & vbCrChr13)
            Case ConstCADGstarCAD
                If AppCADVersia = 2020 Then
                    ThisDrawing.SendCOmmand(ComStr & vbCrChr13)
                Else
                    ThisDrawing.SendCOmmand(ComStr & vbCrChr13)
                End If
            Case Else
                ThisDrawing.SendCommand(ComStr & vbCrChr13)
        End Select
    End Sub

End Module
