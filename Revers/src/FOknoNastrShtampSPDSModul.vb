''' <summary>
''' Copies the stamp-settings form's text boxes into the shared ParamPoiskSPDS search parameters,
''' and checks an open drawing for SPDS frames, reporting the result in a top-most message box.
''' SubPoluchitSPDSAtributi fills the parameters that other code reads, so it has to run after the
''' user edits the form and before ParamPoiskSPDS is used. SubProveritSPDS calls StartCAD, gets the
''' application through CreateObject and looks for a selection set named SPDS; if there is none, it
''' builds a new set named RPDS with a nested filter and reports what it found. Both procedures run
''' under On Error Resume Next, so any failing step is skipped silently.
''' </summary>
Module FOknoNastrShtampSPDSModul

    Sub SubPoluchitSPDSAtributi()
        ' Because of On Error Resume Next, a text box that cannot be read leaves its
        ' ParamPoiskSPDS field unchanged, and the remaining copies still run.
        On Error Resume Next

        ' Uses the form's default instance, so the values are whatever its text boxes hold at the
        ' moment of the call.
        Dim OknoNastrShtampSPDS As FOknoNastrShtampSPDS = FOknoNastrShtampSPDS

        ' Each setting comes in three variants, numbered 1 to 3, each copied from the text box
        ' with the same suffix; the text is assigned as read, with no trimming or checks.
        ParamPoiskSPDS.Shifr1 = OknoNastrShtampSPDS.Text_Shifr1.Text
        ParamPoiskSPDS.Shifr2 = OknoNastrShtampSPDS.Text_Shifr2.Text
        ParamPoiskSPDS.Shifr3 = OknoNastrShtampSPDS.Text_Shifr3.Text

        ParamPoiskSPDS.NomerLista1 = OknoNastrShtampSPDS.Text_NomerLista1.Text
        ParamPoiskSPDS.NomerLista2 = OknoNastrShtampSPDS.Text_NomerLista2.Text
        ParamPoiskSPDS.NomerLista3 = OknoNastrShtampSPDS.Text_NomerLista3.Text

        ParamPoiskSPDS.VsegoListov1 = OknoNastrShtampSPDS.Text_VsegoListov1.Text
        ParamPoiskSPDS.VsegoListov2 = OknoNastrShtampSPDS.Text_VsegoListov2.Text
        ParamPoiskSPDS.VsegoListov3 = OknoNastrShtampSPDS.Text_VsegoListov3.Text

        ParamPoiskSPDS.Naimenovanie1 = OknoNastrShtampSPDS.Text_Naimenovanie1.Text
        ParamPoiskSPDS.Naimenovanie2 = OknoNastrShtampSPDS.Text_Naimenovanie2.Text
        ParamPoiskSPDS.Naimenovanie3 = OknoNastrShtampSPDS.Text_Naimenovanie3.Text

        ParamPoiskSPDS.NomerStranici1 = OknoNastrShtampSPDS.Text_NomerStranici1.Text
        ParamPoiskSPDS.NomerStranici2 = OknoNastrShtampSPDS.Text_NomerStranici2.Text
        ParamPoiskSPDS.NomerStranici3 = OknoNastrShtampSPDS.Text_NomerStranici3.Text

        ParamPoiskSPDS.OtstupSnizu1 = OknoNastrShtampSPDS.Text_OtstupSnizu1.Text
        ParamPoiskSPDS.OtstupSnizu2 = OknoNastrShtampSPDS.Text_OtstupSnizu2.Text
        ParamPoiskSPDS.OtstupSnizu3 = OknoNastrShtampSPDS.Text_OtstupSnizu3.Text

        ParamPoiskSPDS.Revizia1 = OknoNastrShtampSPDS.Text_Revizia1.Text
        ParamPoiskSPDS.Revizia2 = OknoNastrShtampSPDS.Text_Revizia2.Text
        ParamPoiskSPDS.Revizia3 = OknoNastrShtampSPDS.Text_Revizia3.Text

        ' Attribute names are offset by one: Atribut1 takes Text_ImiaAtribut0 and Atribut10 takes
        ' Text_ImiaAtribut9, so ten boxes fill ten fields.
        ParamPoiskSPDS.Atribut1 = OknoNastrShtampSPDS.Text_ImiaAtribut0.Text
        ParamPoiskSPDS.Atribut2 = OknoNastrShtampSPDS.Text_ImiaAtribut1.Text
        ParamPoiskSPDS.Atribut3 = OknoNastrShtampSPDS.Text_ImiaAtribut2.Text
        ParamPoiskSPDS.Atribut4 = OknoNastrShtampSPDS.Text_ImiaAtribut3.Text
        ParamPoiskSPDS.Atribut5 = OknoNastrShtampSPDS.Text_ImiaAtribut4.Text
        ParamPoiskSPDS.Atribut6 = OknoNastrShtampSPDS.Text_ImiaAtribut5.Text
        ParamPoiskSPDS.Atribut7 = OknoNastrShtampSPDS.Text_ImiaAtribut6.Text
        ParamPoiskSPDS.Atribut8 = OknoNastrShtampSPDS.Text_ImiaAtribut7.Text
        ParamPoiskSPDS.Atribut9 = OknoNastrShtampSPDS.Text_ImiaAtribut8.Text
        ParamPoiskSPDS.Atribut10 = OknoNastrShtampSPDS.Text_ImiaAtribut9.Text

        ' Only the local reference is cleared; the form and the text in it stay as they were.
        OknoNastrShtampSPDS = Nothing

    End Sub


#Region "Проверка наличия чертежей СПДС"
    Sub SubProveritSPDS()
        On Error Resume Next

        Dim MSG As String = "Атрибуты СПДС: "
        Dim ibSpds, SSpds, SSpdsCollection

        ' If StartCAD returns False, nothing is shown and the procedure ends.
        If StartCAD(ibSpds) = False Then Exit Sub
        ibSpds = CreateObject("Inventor.Application")

        ' If this lookup raises an error, it is skipped and SSpds stays Nothing, which sends
        ' control to the branch that builds a new set.
        SSpds = ibSpds.SelectionSets("SPDS")

        If SSpds Is Nothing Then

            ' Removes any earlier RPDS set before a new set with that name is added.
            ModulAPICAD.SelectionSetsDelete("RPDS")

            SSpdsCollection = ThisDrawing.SelectionSets.Add("RPDS")

            ' The type and data arrays are grown in lockstep, so the group code at index i always
            ' pairs with the value at the same index.
            Dim FilterTypeSPDS(0) As Short
            Dim FilterDataSPDS(0) As Object

            FilterTypeSPDS(0) = -4
            FilterDataSPDS(0) = "<or"

            ' With AppCADMarka set, the finished filter has six pairs (indexes 0 to 5): <or, the
            ' extra 0 pair, <AND, 301 with FRAME_TEXT, AND>, OR>; without it there are five pairs
            ' (indexes 0 to 4).
            If AppCADMarka <> "" Then
                ReDim Preserve FilterTypeSPDS(UBound(FilterTypeSPDS) + 1)
                ReDim Preserve FilterDataSPDS(UBound(FilterDataSPDS) + 1)
                FilterTypeSPDS(UBound(FilterTypeSPDS)) = 0
                FilterDataSPDS(UBound(FilterDataSPDS)) = 0
            End If

            ReDim Preserve FilterTypeSPDS(UBound(FilterTypeSPDS) + 1)
            ReDim Preserve FilterDataSPDS(UBound(FilterDataSPDS) + 1)

            FilterTypeSPDS(UBound(FilterTypeSPDS)) = -4
            FilterDataSPDS(UBound(FilterDataSPDS)) = "<AND"

            ReDim Preserve FilterTypeSPDS(UBound(FilterTypeSPDS) + 1)
            ReDim Preserve FilterDataSPDS(UBound(FilterDataSPDS) + 1)

            FilterTypeSPDS(UBound(FilterTypeSPDS)) = 301
            FilterDataSPDS(UBound(FilterDataSPDS)) = "FRAME_TEXT"

            ReDim Preserve FilterTypeSPDS(UBound(FilterTypeSPDS) + 1)
            ReDim Preserve FilterDataSPDS(UBound(FilterDataSPDS) + 1)

            FilterTypeSPDS(UBound(FilterTypeSPDS)) = -4
            FilterDataSPDS(UBound(FilterDataSPDS)) = "AND>"

            ReDim Preserve FilterTypeSPDS(UBound(FilterTypeSPDS) + 1)
            ReDim Preserve FilterDataSPDS(UBound(FilterDataSPDS) + 1)

            FilterTypeSPDS(UBound(FilterTypeSPDS)) = -4
            FilterDataSPDS(UBound(FilterDataSPDS)) = "OR>"

            ' The selection is filled using the filter built above, and its count decides which
            ' message follows.
            SSpdsCollection.Select(5, , , FilterTypeSPDS, FilterDataSPDS)

            ' Both outcomes show a message and end the procedure; an empty set asks the user to
            ' check that the drawing has frames, while a non-empty one points to the settings
            ' file.
            If SSpdsCollection.Count = 0 Then

                MSG &= "В чертеже не найдены атрибуты!" & System.Environment.NewLine & System.Environment.NewLine
                MSG &= System.Environment.NewLine & System.Environment.NewLine
                MSG &= "Проверьте наличие рамок чертежей в чертеже." & System.Environment.NewLine & System.Environment.NewLine

                TopMostMessageBox.Show(MSG, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            Else
                MSG &= "В чертеже не найдены атрибуты!" & System.Environment.NewLine & System.Environment.NewLine
                MSG &= System.Environment.NewLine & System.Environment.NewLine
                MSG &= "Проверьте настройки программы в файле настройки." & System.Environment.NewLine & System.Environment.NewLine

                TopMostMessageBox.Show(MSG, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If

        Else

            ' An existing but empty SPDS set reports missing frames and stops before any item is
            ' read.
            If SSpds.Count = 0 Then
                MSG &= "В чертеже не найдены рамки чертежей!" & System.Environment.NewLine & System.Environment.NewLine
                MSG &= System.Environment.NewLine & System.Environment.NewLine
                MSG &= "Проверьте наличие рамок чертежей в чертеже." & System.Environment.NewLine & System.Environment.NewLine

                TopMostMessageBox.Show(MSG, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If

            MSG &= "В чертеже не найдены рамки чертежей!" & System.Environment.NewLine & System.Environment.NewLine
            MSG &= System.Environment.NewLine & System.Environment.NewLine

            ' Takes the text of the attribute at index 2 of the first selected item's attributes
            ' and appends it to the message.
            Dim NomerSloya As String = CStr(SSpds.Item(1).GetAttributes.Item(2).TextString)

            MSG &= NomerSloya & System.Environment.NewLine & System.Environment.NewLine
            MSG &= "" & CStr(SSpds.Item(1).GetAttributes("").TextString) & System.Environment.NewLine & System.Environment.NewLine

            TopMostMessageBox.Show(MSG, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

    End Sub
#End Region


End Module
