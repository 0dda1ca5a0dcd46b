Partial Module ModulAPICAD
    ''' <summary>
    ''' Finds the object by its handle string and sets its text; an unknown handle or an object
    ''' without TextString is skipped silently under On Error Resume Next.
    ''' </summary>
    Sub PoNomeruIDTextIzmenit(ByVal IDobject As String, ByVal NoviiText As String)
        On Error Resume Next
        ThisDrawing.HandleToObject(IDobject).TextString = NoviiText
    End Sub
    ''' <summary>
    ''' Deletes the object with the given handle; a handle that cannot be resolved leaves the
    ''' drawing unchanged.
    ''' </summary>
    Sub PoNomeruIDTextDelete(ByVal IDobject As String)
        On Error Resume Next
        ThisDrawing.HandleToObject(IDobject).Delete()
    End Sub
    ''' <summary>
    ''' Sets the text of every attribute on the block reference whose tag equals NameAtribut,
    ''' ignoring case with the invariant culture, first among its ordinary attributes and then among
    ''' its constant ones; several matching tags are all changed.
    ''' </summary>
    Sub PoNomeruIDAtributIzmenit(ByVal IDobject As String, ByVal NameAtribut As String, ByVal NoviiText As String)
        On Error Resume Next
        Dim BlokRef As Object 'AcadBlockReference
        Dim A As Object 'AcadAttribute
        BlokRef = ThisDrawing.HandleToObject(IDobject)
        If BlokRef Is Nothing Then Exit Sub
        ' Both attribute groups are searched only when the reference reports HasAttributes.
        If BlokRef.HasAttributes = True Then
            A = BlokRef.GetAttributes
            If A.Count - 1 > -1 Then
                Dim i As Integer
                For i = 0 To BlokRef.GetAttributes.Count - 1 Step 1
                    Dim KodAtributa As String
                    KodAtributa = A(i).TagString
                    If String.Compare(NameAtribut, KodAtributa, StringComparison.InvariantCultureIgnoreCase) = 0 Then
                        A(i).TextString = NoviiText
                    End If
                Next
            End If
            A = BlokRef.GetConstantAttributes
            If A.Count - 1 > -1 Then
                Dim i As Integer
                For i = 0 To BlokRef.GetConstantAttributes.Count - 1 Step 1
                    Dim KodAtributa As String
                    KodAtributa = A(i).TagString
                    If String.Compare(NameAtribut, KodAtributa, StringComparison.InvariantCultureIgnoreCase) = 0 Then
                        A(i).TextString = NoviiText
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same search as PoNomeruIDAtributIzmenit, but each matching attribute is emptied instead of
    ''' getting new text.
    ''' </summary>
    Sub PoNomeruIDAtributUdalitText(ByVal IDobject As String, ByVal NameAtribut As String)
        On Error Resume Next
        Dim BlokRef As Object 'AcadBlockReference
        Dim A As Object 'AcadAttribute
        BlokRef = ThisDrawing.HandleToObject(IDobject)
        If BlokRef Is Nothing Then Exit Sub
        If BlokRef.HasAttributes = True Then
            A = BlokRef.GetAttributes
            If A.Count - 1 > -1 Then
                Dim i As Integer
                For i = 0 To BlokRef.GetAttributes.Count - 1 Step 1
                    Dim KodAtributa As String
                    KodAtributa = A(i).TagString
                    If String.Compare(NameAtribut, KodAtributa, StringComparison.InvariantCultureIgnoreCase) = 0 Then
                        A(i).TextString = ""
                    End If
                Next
            End If
            A = BlokRef.GetConstantAttributes
            If A.Count - 1 > -1 Then
                Dim i As Integer
                For i = 0 To BlokRef.GetConstantAttributes.Count - 1 Step 1
                    Dim KodAtributa As String
                    KodAtributa = A(i).TagString
                    If String.Compare(NameAtribut, KodAtributa, StringComparison.InvariantCultureIgnoreCase) = 0 Then
                        A(i).TextString = ""
                    End If
                Next
            End If
        End If
    End Sub

#Region "gl__variables"

    ''' <summary>
    ''' Has no error handler, so a failure to set FILEDIA reaches the caller.
    ''' </summary>
    Sub SetVariableFILEDIA(ByVal FILEDIA As Short)
        ThisDrawing.SetVariable("FILEDIA", FILEDIA)
    End Sub
    ''' <summary>
    ''' Writes PUBLISHINFONLY as 1 when the add-SHX box is ticked and 0 otherwise, only when
    ''' AppCADMarka equals resource string Str101; other brands are left unchanged.
    ''' </summary>
    Sub SetVariableFONPRINT()
        Dim PPechat As Short
        If FOknoNastrPrintPUBLISH.Check_AddSHX.Checked = True Then
            PPechat = 1
        Else
            PPechat = 0
        End If
        Select Case AppCADMarka
            Case My.Resources.Strings.Str101
                ThisDrawing.SetVariable("PUBLISHINFONLY", PPechat)
        End Select
    End Sub
    ''' <summary>
    ''' Like SetVariableFONPRINT, but the ticked value written to PUBLISHINFONLY is 2.
    ''' </summary>
    Sub SetVariableFONPUBLISH()
        Dim PPechat As Short
        If FOknoNastrPrintPUBLISH.Check_AddSHX.Checked = True Then
            PPechat = 2
        Else
            PPechat = 0
        End If
        Select Case AppCADMarka
            Case My.Resources.Strings.Str101
                ThisDrawing.SetVariable("PUBLISHINFONLY", PPechat)
        End Select
    End Sub
    ''' <summary>
    ''' Writes PUBLISHALLSHX as 1 or 0 from the same checkbox, only for the brands named by Str101
    ''' and Str102 and only when AppCADVersia reaches that brand's threshold.
    ''' </summary>
    Sub SetVariableAddSHX()
        Dim PPechat As Short
        If FOknoNastrPrintPUBLISH.Check_AddSHX.Checked = True Then
            PPechat = 1
        Else
            PPechat = 0
        End If
        Select Case AppCADMarka
            Case My.Resources.Strings.Str101
                If AppCADVersia >= 2016 Then
                    ThisDrawing.SetVariable("PUBLISHALLSHX", PPechat)
                End If
            Case My.Resources.Strings.Str102
                If AppCADVersia >= 200 Then
                    ThisDrawing.SetVariable("PUBLISHALLSHX", PPechat)
                End If
        End Select
    End Sub

#End Region

#Region "Prozrachnost"
    ' установка состояния прозрачности
    Function GetVariableProzrachnost() As Short
        ' If reading the variable named by Str40 fails, the function returns 0, the default for
        ' Short.
        On Error Resume Next
        GetVariableProzrachnost = ThisDrawing.GetVariable(My.Resources.Strings.Str40)
    End Function '-----
    Sub SetVariableVklusitProzrachnost()
        On Error Resume Next
        ' Always writes 2 to the variable named by Str40, whatever its current value.
        Dim prozr As Short = 2
        ThisDrawing.SetVariable(My.Resources.Strings.Str40, prozr)
    End Sub '-----
    ''' <summary>
    ''' Writes any given value to the same variable; a failed write is ignored.
    ''' </summary>
    Sub SetVariableProzrachnostTemp(ByVal Prozrachnost As Short)
        On Error Resume Next
        ThisDrawing.SetVariable(My.Resources.Strings.Str40, Prozrachnost)
    End Sub '-----
#End Region

#Region "Dialog"
    'Выбор точки В МОДЕЛИ в ручную
    Function GetPoint(ByRef TochkaVstavkiX As Double, ByRef TochkaVstavkiY As Double, ByRef Otmena As Boolean) As Object
        ' Prompts for a point in the drawing and returns the coordinate array, also passing X and
        ' Y back by reference; the prompt repeats on the retry code noted below, and any other
        ' error sets Otmena and returns Nothing.
        On Error Resume Next
        Dim TochkaVstavki(0 To 2) As Double
        Dim PPrompt As String = Environment.NewLine & My.Resources.Strings.Str45
Pov:
        ' Err is cleared on each pass so an earlier error code cannot decide the next branch.
        Err.Clear()
        Otmena = False
        Dim doubles As Object = ThisDrawing.Utility.GetPoint(, PPrompt)
        ' Two DoEvents calls let queued window messages run after the CAD prompt returns.
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()
        If Err.Number <> 0 And Err.Number <> -2145320928 Then 'отмена или сбой CAD; ввод без точки (-2145320928) запрашивается снова
            Err.Clear()
            Otmena = True
            Return Nothing
        ElseIf Err.Number Then
            GoTo Pov
        Else
            Err.Clear()
            ' Only X and Y are copied out; the third element stays only in the returned array.
            TochkaVstavkiX = doubles(0)
            TochkaVstavkiY = doubles(1)
            Return doubles
        End If
    End Function
    'Выбор объектов по фильтру
    Function GetSelectOnScreen(ByRef VibranieObiekti As Object, ByVal FilterType() As Short, ByVal FilterData() As Object) As Object
        ' Lets the user pick on screen into a selection set the caller already created, filtered
        ' by the type and data arrays; it returns 0 on success and Nothing on cancel or failure,
        ' so callers test for Nothing.
        On Error Resume Next
Povtorenie:
        Err.Clear()
        VibranieObiekti.SelectOnScreen(FilterType, FilterData)
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()
        If Err.Number <> 0 And Err.Number <> -2145320928 Then 'отмена или сбой CAD; ввод без выбора (-2145320928) запрашивается снова
            Err.Clear()
            Return Nothing
        ElseIf Err.Number Then
            ' The retry code jumps back with no limit until the user picks something or cancels.
            GoTo Povtorenie
        Else
            Err.Clear()
            Return 0
        End If
    End Function
#End Region

End Module
