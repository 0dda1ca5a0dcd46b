' Reorders the rows of the print grid Print1Tablica according to whichever sort option is checked
' on FAOknoPrint. Each branch appends temporary key columns to the end of the grid and copies the
' sort keys into them, row by row. It then points the module-level SortStolbec variables at those
' columns, calls DataGridView.Sort with a RowComparer, and removes the columns again by shrinking
' ColumnCount. Every branch puts the task value first, so rows stay grouped by task unless
' Check_Zadanie is off. After all branches, the grid is passed to SubPereNumerovatStolbec together
' with the StolbecNomerStroka column.
Option Compare Text

Module FAOknoPrintModulSortTablPrint

    ''' <summary>
    ''' The option checks are separate If blocks, not ElseIf. If more than one option were checked,
    ''' each matching branch would sort the grid in turn, and the last one would decide the final
    ''' order. The routine ends by handing the grid to SubPereNumerovatStolbec in every case except
    ''' the two early exits.
    ''' </summary>
    Public Sub SubSortirovkaPrint1Tablica()
        ' When a statement fails, execution continues with the next one instead of stopping, so a
        ' bad cell value does not abort the sort.
        On Error Resume Next

        With FAOknoPrint
            ' With one row or none there is nothing to reorder, so the routine returns before
            ' adding any temporary columns.
            If .Print1Tablica.Rows.Count <= 1 Then Exit Sub
            ' Under Option Compare Text this equality is case-insensitive. The routine also leaves
            ' the grid untouched when the first two rows both hold the BuferDocument resource
            ' string in the document-name column.
            If _
                (.Print1Tablica(StolbecNameDoc, 0).Value = _
                 My.Resources.BuferDocument And .Print1Tablica(StolbecNameDoc, 1).Value = My.Resources.BuferDocument) _
                Then Exit Sub

            ' The Y-then-X order keeps the keys task, document name, tab name, negated Y, X,
            ' compared by RowComparer5YXXY.
            If .Option_SortirovkaYX.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                ' Indices are taken relative to the enlarged ColumnCount, so the five new columns
                ' are always the last five. For example, a grid with 12 columns grows to 17, and
                ' the keys land in columns 12 to 16.
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    ' The task value is always the first key, so rows are grouped by task before
                    ' any coordinate is considered.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    ' With Check_Zadanie off, every row gets the same constant 1 here. The first
                    ' key then never separates rows, and the order is decided by the remaining
                    ' keys.
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNameVkladka, x).Value
                    ' The Y value is negated before being stored as text, which is how this branch
                    ' differs from the YX2 branch below. For example, Y values 10 and 25 become
                    ' -10 and -25, whose numeric order is the reverse of the originals.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        CStr(CDbl_Text(.Print1Tablica.Item(StolbecSortMinCoordY, x).Value) * -1)
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordX, x).Value
                Next
                ' The SortStolbec indices are recomputed from ColumnCount after the columns were
                ' added, and they are set before Sort is called. This matches the example above:
                ' 12, 13, 14, 15, 16.
                SortStolbec1 = .Print1Tablica.ColumnCount - 5
                SortStolbec2 = .Print1Tablica.ColumnCount - 4
                SortStolbec3 = .Print1Tablica.ColumnCount - 3
                SortStolbec4 = .Print1Tablica.ColumnCount - 2
                SortStolbec5 = .Print1Tablica.ColumnCount - 1
                ' The sort moves whole rows, so the temporary key cells travel with the rows they
                ' were copied from.
                .Print1Tablica.Sort(New RowComparer5YXXY())
                ' Shrinking ColumnCount removes columns from the end of the grid, which drops
                ' exactly the five key columns appended above and restores the original layout.
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                '========================================================================
            End If

            ' This branch has the same keys and comparer as the YX branch, except that Y is copied
            ' as stored rather than negated.
            If .Option_SortirovkaYX2.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNameVkladka, x).Value
                    ' Y is copied unchanged here, so this key keeps the stored order of the Y
                    ' values.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordY, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordX, x).Value
                Next
                SortStolbec1 = .Print1Tablica.ColumnCount - 5
                SortStolbec2 = .Print1Tablica.ColumnCount - 4
                SortStolbec3 = .Print1Tablica.ColumnCount - 3
                SortStolbec4 = .Print1Tablica.ColumnCount - 2
                SortStolbec5 = .Print1Tablica.ColumnCount - 1
                .Print1Tablica.Sort(New RowComparer5YXXY())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                '========================================================================
            End If

            ' The X-then-Y order swaps the last two keys: X comes before the negated Y, still
            ' after task, document name and tab name.
            If .Option_SortirovkaXY.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNameVkladka, x).Value
                    ' X becomes the fourth key, so it is compared before Y only when task,
                    ' document name and tab name are equal.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordX, x).Value

                    ' Y is negated as in the YX branch. For example, 3 becomes -3 and 8 becomes
                    ' -8, so Y acts as a tie-breaker in reverse order whenever two rows share an
                    ' X.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        CStr(CDbl_Text(.Print1Tablica.Item(StolbecSortMinCoordY, x).Value) * -1)
                Next
                SortStolbec1 = .Print1Tablica.ColumnCount - 5
                SortStolbec2 = .Print1Tablica.ColumnCount - 4
                SortStolbec3 = .Print1Tablica.ColumnCount - 3
                SortStolbec4 = .Print1Tablica.ColumnCount - 2
                SortStolbec5 = .Print1Tablica.ColumnCount - 1
                .Print1Tablica.Sort(New RowComparer5YXXY())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                '========================================================================
            End If

            ' This branch has the same keys as the XY branch, with Y copied unchanged instead of
            ' negated.
            If .Option_SortirovkaXY2.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNameVkladka, x).Value

                    ' X and Y are copied as stored, so both coordinate keys keep their original
                    ' order.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordX, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecSortMinCoordY, x).Value
                Next

                SortStolbec1 = .Print1Tablica.ColumnCount - 5
                SortStolbec2 = .Print1Tablica.ColumnCount - 4
                SortStolbec3 = .Print1Tablica.ColumnCount - 3
                SortStolbec4 = .Print1Tablica.ColumnCount - 2
                SortStolbec5 = .Print1Tablica.ColumnCount - 1
                .Print1Tablica.Sort(New RowComparer5YXXY())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                '========================================================================
            End If

            ' The format order uses the keys task, document name, tab name, format, sheet number,
            ' compared with RowComparer5 instead of the coordinate comparer used above.
            If .Option_SortirovkaFormat.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNameVkladka, x).Value
                    ' The sheet format is the fourth key, so within one document and tab, rows are
                    ' grouped by format before sheet number.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecFormatLista, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecNomerLista, x).Value
                Next
                SortStolbec1 = .Print1Tablica.ColumnCount - 5
                SortStolbec2 = .Print1Tablica.ColumnCount - 4
                SortStolbec3 = .Print1Tablica.ColumnCount - 3
                SortStolbec4 = .Print1Tablica.ColumnCount - 2
                SortStolbec5 = .Print1Tablica.ColumnCount - 1
                ' RowComparer5 receives the same five SortStolbec indices as the coordinate
                ' branches, but it is a different comparer class.
                .Print1Tablica.Sort(New RowComparer5())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                '========================================================================
            End If

            ' The sheet-number order chooses one of four key layouts, depending on the two Uchet
            ' checkboxes, and always ends with the sheet number.
            If .Option_SortirovkaList.Checked = True Then
                '========================================================================
                .Check_UchetImeniSort.Enabled = True
                .Check_UchetShifrSort.Enabled = True

                If .Check_UchetImeniSort.Checked = True Or .Check_UchetShifrSort.Checked = True Then
                    '----------------------------------------
                    If .Check_UchetImeniSort.Checked = True And .Check_UchetShifrSort.Checked = False Then
                        '----------------------------------------
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 4
                        ' With only Check_UchetImeniSort checked, four keys are used: task,
                        ' document name, tab name, sheet number, compared with RowComparer4.
                        For x As Integer = 0 To .Print1Tablica.RowCount - 1

                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                                .Print1Tablica.Item(StolbecZadanie, x).Value
                            If FAOknoPrint.Check_Zadanie.Checked = False Then _
                                .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = 1
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                                .Print1Tablica.Item(StolbecNameDoc, x).Value
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                                .Print1Tablica.Item(StolbecNameVkladka, x).Value
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                                .Print1Tablica.Item(StolbecNomerLista, x).Value
                        Next
                        ' Only four indices are assigned here, because this layout adds four
                        ' columns and uses a four-key comparer.
                        SortStolbec1 = .Print1Tablica.ColumnCount - 4
                        SortStolbec2 = .Print1Tablica.ColumnCount - 3
                        SortStolbec3 = .Print1Tablica.ColumnCount - 2
                        SortStolbec4 = .Print1Tablica.ColumnCount - 1
                        .Print1Tablica.Sort(New RowComparer4())
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 4
                        '----------------------------------------
                    End If

                    '----------------------------------------
                    If .Check_UchetImeniSort.Checked = False And .Check_UchetShifrSort.Checked = True Then
                        '----------------------------------------
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 3
                        ' With only Check_UchetShifrSort checked, three keys are used: task,
                        ' Shifr, sheet number. Document and tab names do not take part.
                        For x As Integer = 0 To .Print1Tablica.RowCount - 1

                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                                .Print1Tablica.Item(StolbecZadanie, x).Value
                            If FAOknoPrint.Check_Zadanie.Checked = False Then _
                                .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = 1
                            ' The Shifr value is the second key, so it groups rows within a task
                            ' before sheet numbers are compared.
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                                .Print1Tablica.Item(StolbecShifr, x).Value
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                                .Print1Tablica.Item(StolbecNomerLista, x).Value
                        Next
                        SortStolbec1 = .Print1Tablica.ColumnCount - 3
                        SortStolbec2 = .Print1Tablica.ColumnCount - 2
                        SortStolbec3 = .Print1Tablica.ColumnCount - 1
                        ' The column count added here (3) must match the count removed on the next
                        ' line, or original grid columns would be dropped.
                        .Print1Tablica.Sort(New RowComparer3())
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 3
                        '----------------------------------------
                    End If

                    '----------------------------------------
                    If .Check_UchetImeniSort.Checked = True And .Check_UchetShifrSort.Checked = True Then
                        '----------------------------------------
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 5
                        ' With both checkboxes checked, five keys are used: task, document name,
                        ' tab name, Shifr, sheet number, compared with RowComparer5.
                        For x As Integer = 0 To .Print1Tablica.RowCount - 1

                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = _
                                .Print1Tablica.Item(StolbecZadanie, x).Value
                            If FAOknoPrint.Check_Zadanie.Checked = False Then _
                                .Print1Tablica.Item(.Print1Tablica.ColumnCount - 5, x).Value = 1
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                                .Print1Tablica.Item(StolbecNameDoc, x).Value
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                                .Print1Tablica.Item(StolbecNameVkladka, x).Value
                            ' Shifr sits between the tab name and the sheet number, so it only
                            ' separates rows that share a document and a tab.
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                                .Print1Tablica.Item(StolbecShifr, x).Value
                            .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                                .Print1Tablica.Item(StolbecNomerLista, x).Value
                        Next
                        SortStolbec1 = .Print1Tablica.ColumnCount - 5
                        SortStolbec2 = .Print1Tablica.ColumnCount - 4
                        SortStolbec3 = .Print1Tablica.ColumnCount - 3
                        SortStolbec4 = .Print1Tablica.ColumnCount - 2
                        SortStolbec5 = .Print1Tablica.ColumnCount - 1
                        .Print1Tablica.Sort(New RowComparer5())
                        .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 5
                        '----------------------------------------
                    End If
                    '----------------------------------------
                Else
                    '----------------------------------------
                    .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 2
                    ' The enlarged column count is kept in xx once, so the two key columns are
                    ' addressed as xx-2 and xx-1 for every row.
                    Dim xx As Integer = .Print1Tablica.ColumnCount
                    ' With neither checkbox checked, only task and sheet number are keys, so names
                    ' and Shifr are ignored entirely.
                    For x As Integer = 0 To .Print1Tablica.RowCount - 1

                        .Print1Tablica.Item(xx - 2, x).Value = .Print1Tablica.Item(StolbecZadanie, x).Value
                        ' As in the other branches, an unchecked Check_Zadanie turns the task key
                        ' into the constant 1, leaving the sheet number as the only effective key.
                        If FAOknoPrint.Check_Zadanie.Checked = False Then .Print1Tablica.Item(xx - 2, x).Value = 1
                        .Print1Tablica.Item(xx - 1, x).Value = .Print1Tablica.Item(StolbecNomerLista, x).Value
                    Next
                    SortStolbec1 = .Print1Tablica.ColumnCount - 2
                    SortStolbec2 = .Print1Tablica.ColumnCount - 1
                    ' The two indices set just above identify the appended columns, and those
                    ' columns are removed again right after the sort.
                    .Print1Tablica.Sort(New RowComparer2())
                    .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 2
                    '----------------------------------------
                End If
            End If

            ' The page order sorts by task, then the StolbecNomerStranici value, using
            ' RowComparer2.
            If .Option_SortirovkaStranica.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 2
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = 1
                    ' The page number is the only key after the task, so rows within a task follow
                    ' the stored page numbers.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecNomerStranici, x).Value
                Next
                SortStolbec1 = .Print1Tablica.ColumnCount - 2
                SortStolbec2 = .Print1Tablica.ColumnCount - 1
                .Print1Tablica.Sort(New RowComparer2())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 2
                '========================================================================
            End If

            ' The tab order uses the numeric columns StolbecNomerNameDoc and StolbecNomerVkladka
            ' instead of the name columns, followed by the sheet number.
            If .Option_SortirovkaVkladka.Checked = True Then
                '========================================================================
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount + 4
                For x As Integer = 0 To .Print1Tablica.RowCount - 1

                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = _
                        .Print1Tablica.Item(StolbecZadanie, x).Value
                    If FAOknoPrint.Check_Zadanie.Checked = False Then _
                        .Print1Tablica.Item(.Print1Tablica.ColumnCount - 4, x).Value = 1
                    ' The document number is used here where the other branches use the document
                    ' name, so rows follow the stored numbering rather than the name text.
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 3, x).Value = _
                        .Print1Tablica.Item(StolbecNomerNameDoc, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 2, x).Value = _
                        .Print1Tablica.Item(StolbecNomerVkladka, x).Value
                    .Print1Tablica.Item(.Print1Tablica.ColumnCount - 1, x).Value = _
                        .Print1Tablica.Item(StolbecNomerLista, x).Value
                Next
                SortStolbec1 = .Print1Tablica.ColumnCount - 4
                SortStolbec2 = .Print1Tablica.ColumnCount - 3
                SortStolbec3 = .Print1Tablica.ColumnCount - 2
                SortStolbec4 = .Print1Tablica.ColumnCount - 1
                ' RowComparer4 compares the four appended columns: task, document number, tab
                ' number, sheet number.
                .Print1Tablica.Sort(New RowComparer4())
                .Print1Tablica.ColumnCount = .Print1Tablica.ColumnCount - 4
                '========================================================================
            End If

            ' This call runs after any of the branches, and also when none of them ran. It
            ' receives the grid only after the temporary key columns have been removed, so the
            ' column layout matches what it had on entry.
            SubPereNumerovatStolbec(.Print1Tablica, StolbecNomerStroka)

        End With
    End Sub

End Module
