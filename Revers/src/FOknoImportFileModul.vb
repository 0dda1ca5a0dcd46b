''' <summary>
''' Inserts the files picked in a multi-select dialog into model space one after another. Each file
''' is added as a raster image, an external reference or a block, depending on the form's options.
''' Each file's bounding box can be outlined with a polyline and sets where the next file goes, to
''' the right or above the previous one.
''' </summary>
Module FOknoImportFileModul

    'Импорт файлов: выбранные файлы вставляются в модель текущего чертежа один за другим
    Public Sub SubImportFile()
        On Error Resume Next
        ' The insertion point starts at the origin, may be replaced by a picked point, and is
        ' moved after each file; Z stays 0 because GetPoint fills only X and Y.
        Dim Tochka() As Double = {0, 0, 0}
        Dim Min As Object = Nothing, Max As Object = Nothing
        Dim Otmena As Boolean
        With FOknoImportFile
            Dim Dialog As New OpenFileDialog With {.Multiselect = True, .Filter = "*.dwg|*.dwg"}
            ' Later checks override earlier ones, so the raster filter wins over DXF, and DWG is
            ' the default.
            If .Option_TipFileDXF.Checked = True Then Dialog.Filter = "*.dxf|*.dxf"
            If .Option_TipFileRaster.Checked = True Then Dialog.Filter = "*.bmp;*.jpg;*.png;*.tif|*.bmp;*.jpg;*.png;*.tif"
            If Dialog.ShowDialog(FOknoImportFile) <> DialogResult.OK Then Exit Sub

            If .Check_TochkaVstavki.Checked = True Then
                GetPoint(Tochka(0), Tochka(1), Otmena)
                ' Cancelling the point pick aborts the import before anything is inserted.
                If Otmena = True Then Exit Sub
            End If

            ' Switches to model space because all inserts go into ModelSpace.
            LayoutModelActivate()
            For Each Fail As String In Dialog.FileNames
                Dim Vstavka As Object
                If .Option_TipFileRaster.Checked = True Then
                    Vstavka = ThisDrawing.ModelSpace.AddRaster(Fail, Tochka, 1, 0)
                ElseIf .Check_VneshSsilka.Checked = True Then
                    Vstavka = ThisDrawing.ModelSpace.AttachExternalReference(Fail, IO.Path.GetFileNameWithoutExtension(Fail), Tochka, 1, 1, 1, 0, False)
                Else
                    Vstavka = ThisDrawing.ModelSpace.InsertBlock(Tochka, Fail, 1, 1, 1, 0)
                End If
                ' Min and Max receive the corner coordinates of the inserted object; they drive
                ' both the outline and the next insertion point.
                Vstavka.GetBoundingBox(Min, Max)

                If .Check_AddGranici.Checked = True Then
                    ' Four corners, counter-clockwise from Min: a sheet spanning 0,0 to 420,297
                    ' gives 0,0 then 420,0 then 420,297 then 0,297.
                    Dim Granici() As Double = {Min(0), Min(1), 0, Max(0), Min(1), 0, Max(0), Max(1), 0, Min(0), Max(1), 0}
                    AddPolyline(Granici, "", 0)
                End If
                ' Raster images are never exploded. For others, the pieces replace the original,
                ' and the box was already taken before the delete.
                If .Check_SsilkaExplode.Checked = True And .Option_TipFileRaster.Checked = False Then
                    Vstavka.Explode()
                    Vstavka.Delete()
                End If

                'Следующий файл - справа или выше
                If .Option_Gorizontalno.Checked = True Then Tochka(0) = Max(0)
                ' Only one coordinate moves: after a sheet ending at x 420, the next horizontal
                ' insert starts at x 420 with the same y.
                If .Option_Verticalno.Checked = True Then Tochka(1) = Max(1)
            Next
        End With
    End Sub

End Module
