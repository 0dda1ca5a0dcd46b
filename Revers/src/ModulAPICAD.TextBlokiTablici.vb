Partial Module ModulAPICAD

    ' вставка текста
    Function TextAdd(ByVal PointX As Double, ByVal PointY As Double, ByVal DlinaX As Double, ByVal Viravnivanie As Double,
                     ByVal TextStroka As String, ByVal VisotaTeksta As Double, ByVal Povorot As Double, ByVal Treking As Double,
                     ByVal TextStilName As String, ByVal Layer As String, ByVal NameColor As String) As Object

        ' Errors are suppressed, so a failing step, such as an unknown style or layer, is skipped.
        ' The function then returns the MText it created, or Nothing if creation failed.
        On Error Resume Next
        TextAdd = Nothing
        Dim Tochka(2) As Double

        ' Empty text creates nothing, and the function returns Nothing.
        If TextStroka <> vbNullString Then
            Tochka(0) = PointX
            Tochka(1) = PointY
            Tochka(2) = 0

            ' Tracking other than 1 is written as an MText width-factor code around the text, and
            ' a trailing \W1.0000; restores the factor. The comma is replaced because CStr can
            ' give a comma decimal separator. Example: 0,8 becomes "\W0.8;Text\W1.0000;".
            If Treking <> 1 Then
                Dim Treck = CStr(Treking)
                Dim Razdelitel = Treck.Replace(",", ".")
                TextStroka = "\W" & Razdelitel & ";" & TextStroka & "\W1.0000;"
            End If

            ' ActiveSpace 0 is paper space here, so the text goes into whichever space is
            ' currently active.
            If ThisDrawing.ActiveSpace = 0 Then
                TextAdd = ThisDrawing.PaperSpace.AddMText(Tochka, DlinaX, TextStroka)
            Else
                TextAdd = ThisDrawing.ModelSpace.AddMText(Tochka, DlinaX, TextStroka)
            End If

            ' Only the "GC" and "GS" brands with attachment 5 (middle centre in the AutoCAD
            ' attachment enum) shift the point by half the width. The shift is along Y when
            ' Povorot is 90 and along X otherwise. Example: X 100 with DlinaX 40 gives 120, so the
            ' box centre lands on the shifted point. Other brands keep the point as given.
            Select Case AppCADMarka
                Case "GC"
                    If Viravnivanie = 5 Then
                        If Povorot = 90 Then
                            Tochka(1) = Tochka(1) + DlinaX / 2
                        Else
                            Tochka(0) = Tochka(0) + DlinaX / 2
                        End If
                    End If
                Case "GS"
                    If Viravnivanie = 5 Then
                        If Povorot = 90 Then
                            Tochka(1) = Tochka(1) + DlinaX / 2
                        Else
                            Tochka(0) = Tochka(0) + DlinaX / 2
                        End If
                    End If
            End Select

            TextAdd.StyleName = TextStilName
            TextAdd.Height = VisotaTeksta
            ' AttachmentPoint is set before InsertionPoint, so the final position is Tochka
            ' measured at the chosen attachment.
            TextAdd.AttachmentPoint = Viravnivanie
            TextAdd.InsertionPoint = Tochka

            If NameColor <> vbNullString Then
                TextAdd.TrueColor = NameColor
            End If
            If Layer <> vbNullString Then
                TextAdd.Layer = Layer
            End If
            '-------- Поворот текста на 1.570796
            If Povorot = 90 Then
                ' Only exactly 90 rotates the text; 1.570796 radians is about 90 degrees, turned
                ' about the insertion point. Any other Povorot value leaves the text unrotated.
                Dim Ugol = 1.570796
                TextAdd.Rotate(Tochka, Ugol)
            End If
        End If
    End Function

    ''' <summary>
    ''' Scans the drawing's block table and returns True at the first block whose name equals
    ''' NameBlock.
    ''' </summary>
    Function BlockTablEst(ByVal NameBlock As String) As Boolean
        On Error Resume Next

        For Each Blk As Object In ThisDrawing.Blocks
            If Blk.Name = NameBlock Then
                Return True
            End If
        Next
        Return False
    End Function

    ' вставка блока
    Function AddBLOK(ByVal PointX As Double, ByVal PointY As Double, ByVal imageName As String) As Object
        ' Inserts the named block at scale 1 on all three axes with zero rotation, in paper space
        ' when ActiveSpace is 0 and model space otherwise. If InsertBlock raises an error,
        ' execution resumes past the Return and the function ends with Nothing.
        On Error Resume Next
        Dim Tochka(2) As Double
        Dim Property1, Ugol As Double
        Tochka(0) = PointX
        Tochka(1) = PointY
        Tochka(2) = 0
        Property1 = 1
        Ugol = 0
        If ThisDrawing.ActiveSpace = 0 Then
            Return ThisDrawing.PaperSpace.InsertBlock(Tochka, imageName, Property1, Property1, Property1, Ugol)
        Else
            Return ThisDrawing.ModelSpace.InsertBlock(Tochka, imageName, Property1, Property1, Property1, Ugol)
        End If
    End Function

    ''' <summary>
    ''' Does nothing if a style of this name already exists, so repeated calls keep the first
    ''' settings. This method has no error handler, so dictionary errors reach the caller.
    ''' </summary>
    Sub TableStyleAdd(ByVal NameTableStyle As String, ByVal TextStil As String)
        If TableStyleProverkaEst(NameTableStyle) = True Then Exit Sub
        '---------- Создаем вид таблицы -------------
        Dim TableStyle = ThisDrawing.Dictionaries.Item("ACAD_TABLESTYLE")
        Dim tbstyle = TableStyle.addObject(NameTableStyle, "AcadTableStyle")
        '-------------------------
        'стили заполнения ячеек
        '-------------------------
        tbstyle.SetText(7, TextStil)       'шрифт для всех типов строк
        '------------------------
        'размеры полей ячеек
        '------------------------
        'высота строки
        tbstyle.SetRowHeight(2, 3.5)
        ' Row types are AutoCAD row-type bit flags: 1 data, 2 title, 4 header. The 7 passed to
        ' SetText is their sum. Title rows get 3.5, and header and data rows get 2.5.
        tbstyle.SetRowHeight(4, 2.5)
        tbstyle.SetRowHeight(1, 2.5)
        'отступы от краев ячейки
        tbstyle.HorzCellMargin = 1.5
        tbstyle.VertCellMargin = 1.5

        '-----------------------------
        ' свойства границ ячеек
        '-----------------------------
        'ширина линии (толщина)
        tbstyle.SetGridLineWeight(2, 5)
        ' Line weight 5 is the AutoCAD lineweight enum value for 0.05 mm, applied to all three row
        ' types.
        tbstyle.SetGridLineWeight(4, 5)
        tbstyle.SetGridLineWeight(1, 5)
    End Sub

    ''' <summary>
    ''' Walks the ACAD_TABLESTYLE dictionary comparing each entry's Name. There is no error handler,
    ''' so a failing lookup propagates.
    ''' </summary>
    Function TableStyleProverkaEst(ByVal NameTableStyle As String) As Boolean
        Dim TableStyle = ThisDrawing.Dictionaries.Item("ACAD_TABLESTYLE")
        For Each itm In TableStyle
            If itm.Name = NameTableStyle Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Draws into the block of the named layout rather than the active space, so the target tab
    ''' does not need to be active.
    ''' </summary>
    Function LineAddpoNameVkladka(ByVal NameVkladka As String, _
                                  ByVal StartX As Double, ByVal StartY As Double, ByVal EndX As Double, ByVal EndY As Double, _
                                  ByVal NameLayer As String, ByVal NameColor As String, ByVal Linetype As String, ByVal TolchinaLinii As String) As Object
        On Error Resume Next
        Dim StartPoint(2) As Double
        Dim EndPoint(2) As Double

        StartPoint(0) = StartX : StartPoint(1) = StartY : StartPoint(2) = 0 'точка начала
        EndPoint(0) = EndX : EndPoint(1) = EndY : EndPoint(2) = 0 'точка конца

        Dim Nevid As Object = Nothing

        Nevid = ThisDrawing.Layouts.Item(NameVkladka).Block

        If Nevid Is Nothing Then
            Nevid = ThisDrawing.Layouts.Item(NameVkladka).Block
        End If


        '------------------- Добавляем линию на указанный Лейаут

        LineAddpoNameVkladka = Nevid.AddLine(StartPoint, EndPoint)

        If Nevid Is Nothing Then
            Return Nothing
        End If
        ' Colour, linetype, lineweight and layer are each applied only when their string is
        ' non-empty; an empty string keeps what the line got on creation.
        If NameColor <> vbNullString Then
            LineAddpoNameVkladka.TrueColor = NameColor
        End If
        If Linetype <> vbNullString Then
            LineAddpoNameVkladka.Linetype = Linetype
        End If
        If TolchinaLinii <> vbNullString Then
            LineAddpoNameVkladka.Lineweight = TolchinaLinii
        End If
        If NameLayer <> vbNullString Then
            LineAddpoNameVkladka.Layer = NameLayer
        End If

        ' Forces the new line to be regenerated on screen after its properties change.
        LineAddpoNameVkladka.update()

    End Function

End Module
