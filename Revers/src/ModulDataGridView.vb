''' <summary>
''' Gives a Windows Forms DataGridView row tools: it deletes the selected rows, moves them one step
''' up or down or all the way to the top or bottom, writes a running number into a column, selects
''' one row, and switches column sorting on or off. The row tools decide which rows are selected by
''' testing only the cell in the current cell's column, so a row counts as selected when that one
''' cell is. Each mover collects the selected indices, clears the selection and the current cell,
''' removes and reinserts the rows in an order that keeps the indices valid, then selects the moved
''' rows again. The IComparer classes order rows by one to six columns whose indices they read from
''' the shared SortStolbec fields on every call, so a caller sets those fields before handing a
''' comparer to the grid's sort. Most methods run under On Error Resume Next, so a step that raises
''' is skipped and the method carries on.
''' </summary>
Module ModulDataGridView

    ''' <summary>
    ''' Column indices shared by every comparer below: a comparer with N columns reads SortStolbec1
    ''' to SortStolbecN, in that priority order. They are read on each comparison, so they must not
    ''' change while a sort runs.
    ''' </summary>
    Public SortStolbec1 As Integer
    Public SortStolbec2 As Integer
    Public SortStolbec3 As Integer
    Public SortStolbec4 As Integer
    Public SortStolbec5 As Integer
    Public SortStolbec6 As Integer

    ''' <summary>
    ''' Deletes every row whose cell in the current column is selected. Row indices are gathered
    ''' first and only then removed, because removing while scanning forward would shift the rows
    ''' still to be visited.
    ''' </summary>
    Public Sub SubDeleteRows(ByVal Grid As DataGridView)
        On Error Resume Next
        Dim i As Integer
        Dim f As Integer
        Dim ListOfRows As List(Of Integer)

        If Grid.Rows.Count = 0 Then Exit Sub
        f = Grid.CurrentCell.ColumnIndex

        ' Parent Rows
        ' ==================== 
        ' High Level Rows. So to delete multiple rows if Parent Row deleled 
        If Grid.Rows.Count > 1 Then
            ' Reached only when the grid has two or more rows, so a grid holding a single row
            ' never has it deleted here.
            ListOfRows = New List(Of Integer)
            For i = 0 To Grid.Rows.Count - 1
                ' Only the cell in the current cell's column is tested. A row selected only
                ' through cells in other columns is kept.
                If Grid.Rows(i).Cells(f).Selected = True Then
                    ListOfRows.Add(i)
                End If
            Next

            ' Removes from the highest index down so earlier removals do not shift rows still
            ' waiting. With rows 1 and 3 selected, row 3 goes first and row 1 is still at index 1;
            ' removing row 1 first would move the old row 3 to index 2.
            For i = ListOfRows.Count - 1 To 0 Step -1
                Dim row As DataGridViewRow = Grid.Rows(ListOfRows(i))
                ' Removing the grid's row for new entries raises an error; On Error Resume Next
                ' skips it and the loop goes on to the next index.
                Grid.Rows.Remove(row)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Moves each selected row (judged by the current column) one place up and keeps it selected,
    ''' so a block of rows slides up by one.
    ''' </summary>
    Public Sub SubUpRows(ByVal Grid As DataGridView)
        On Error Resume Next

        Dim f As Integer
        Dim i As Integer  ' Counter
        Dim ListOfRows As List(Of Integer) ' A generic collection with type specific type . It is using instead of "Array", because you can use common properties and methods e.g. add, remove, indexof, insert etc. for Adding and removing items from a var of this type
        If Grid.Rows.Count = 0 Then Exit Sub

        f = Grid.CurrentCell.ColumnIndex
        ' Nothing moves when the current cell is already on the first row or when the first row's
        ' cell is selected, since that row has no row above it to swap with.
        If Grid.CurrentCell.RowIndex = 0 Then Exit Sub

        ' If top row already selected
        If Grid(f, 0).Selected = True Then
            Exit Sub
        End If


        ListOfRows = New List(Of Integer)
        For i = 0 To Grid.Rows.Count - 1
            If (Grid(f, i).Selected = True) Then

                ' Highlighted Row will be placed into collection
                ListOfRows.Add(i)
            End If
        Next

        ' All Rows that is in collection will be unselected
        Grid.ClearSelection()
        ' The current cell is cleared before the rows are removed and reinserted, and the loop
        ' sets it again after each move.
        Grid.CurrentCell = Nothing

        Dim row As DataGridViewRow = Nothing
        ' Indices are handled in rising order, each row going from k to k-1. With rows A B C D and
        ' C, D selected: C moves to 1 giving A C B D, then D (still at 3) moves to 2 giving A C D
        ' B, so the block keeps its order.
        For i = 0 To ListOfRows.Count - 1
            row = Grid.Rows(ListOfRows(i))
            Grid.Rows.Remove(row)
            Grid.Rows.Insert(ListOfRows(i) - 1, row)
            ' The current cell follows each moved row, so it ends on the last moved row, in the
            ' same column.
            Grid.CurrentCell = Grid.Rows(ListOfRows(i) - 1).Cells(f)
        Next

        ' Reselects the cell in column f at each new position k-1. Selection was cleared above, so
        ' only the moved rows end up selected.
        For i = 0 To ListOfRows.Count - 1
            Grid.Rows(ListOfRows(i) - 1).Cells(f).Selected = True
        Next
    End Sub

    ''' <summary>
    ''' Moves each selected row (judged by the current column) one place down and keeps it selected.
    ''' It is the mirror of SubUpRows.
    ''' </summary>
    Public Sub SubDownRows(ByVal Grid As DataGridView)
        On Error Resume Next
        Dim f As Integer
        Dim i As Integer  ' Counter
        Dim ListOfRows As List(Of Integer) ' A generic collection with type specific type . It is using instead of "Array" so you can use common properties and methods e.g. add, remove, indexof, insert etc. for Adding and removing items from a var of this type

        If Grid.Rows.Count = 0 Then Exit Sub
        f = Grid.CurrentCell.ColumnIndex
        ' Nothing moves when the current cell is on the last row or when the last row's cell is
        ' selected, because no row lies below it.
        If Grid.CurrentCell.RowIndex = (Grid.RowCount - 1) Then Exit Sub

        'If last row selected
        If Grid.Rows(Grid.RowCount - 1).Cells(f).Selected = True Then
            Exit Sub
        End If
        ' The last data row cannot go below the row for new entries
        If Grid.Rows(Grid.RowCount - 1).IsNewRow AndAlso Grid.RowCount > 1 AndAlso Grid.Rows(Grid.RowCount - 2).Cells(f).Selected = True Then
            Exit Sub
        End If


        ListOfRows = New List(Of Integer)
        For i = 0 To Grid.Rows.Count - 1
            If (Grid.Rows(i).Cells(f).Selected = True) Then
                ' Highlighted Row will be placed into collection
                ListOfRows.Add(i)
            End If
        Next

        ' All Rows that is in collection will be unselected
        Grid.ClearSelection()
        Grid.CurrentCell = Nothing

        ' Moving Rows from Top to the bottom
        Dim row As DataGridViewRow = Nothing
        ' Indices are handled from the highest down, each row going from k to k+1. With rows A B C
        ' D and B, C selected: C moves to 3 giving A B D C, then B moves to 2 giving A D B C.
        ' Going upward instead would push B into C's slot before C had moved.
        For i = ListOfRows.Count - 1 To 0 Step -1
            row = Grid.Rows(ListOfRows(i))
            Grid.Rows.Remove(row)
            Grid.Rows.Insert(ListOfRows(i) + 1, row)
            ' Leaves the current cell on the last row handled, which is the topmost moved row, now
            ' at its new index.
            Grid.CurrentCell = Grid.Rows(ListOfRows(i) + 1).Cells(f)

        Next
        ' Selecting Rows
        For i = ListOfRows.Count - 1 To 0 Step -1
            ' Selects the column-f cell at each row's new index k+1.
            Grid.Rows(ListOfRows(i) + 1).Cells(f).Selected = True
        Next

    End Sub


    ''' <summary>
    ''' Moves every selected row to the top of the grid, keeping their relative order, and selects
    ''' them there.
    ''' </summary>
    Public Sub SubFullUpRows(ByVal Grid As DataGridView)
        On Error Resume Next

        Dim f As Integer
        Dim i As Integer  ' Counter Variables
        Dim a As Integer
        Dim ListOfRows As List(Of Integer)

        If Grid.Rows.Count = 0 Then Exit Sub
        f = Grid.CurrentCell.ColumnIndex
        If Grid.CurrentCell.RowIndex = 0 Then Exit Sub
        ' The whole move is skipped when the first row's cell is selected, even if other selected
        ' rows lie further down.
        If Grid.Rows(0).Cells(f).Selected = True Then Exit Sub
        ListOfRows = New List(Of Integer)
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(f).Selected = True Then
                ' Highlighted Row will be placed into collection
                ListOfRows.Add(i)
            End If
        Next
        ' All Rows that is in collection will be unselected
        Grid.ClearSelection()
        Grid.CurrentCell = Nothing

        ' Moving Rows to the top
        Dim row As DataGridViewRow = Nothing

        ' a is the next free slot at the top. Each selected row comes from below that slot, so
        ' taking it out and putting it in above leaves the indices of the selected rows still
        ' further down unchanged.
        a = 0
        ' Example with A B C D E and rows 2 and 4 selected: C goes to 0 giving C A B D E, and E is
        ' still at 4, then E goes to 1 giving C E A B D.
        For i = 0 To ListOfRows.Count - 1
            row = Grid.Rows(ListOfRows(i))
            Grid.Rows.Remove(row)
            Grid.Rows.Insert(a, row)
            Grid.CurrentCell = Grid.Rows(a).Cells(f)
            a = a + 1

        Next
        ' Selecting Rows
        For i = 0 To ListOfRows.Count - 1
            ' The n moved rows now fill indices 0 to n-1, so those cells are selected.
            Grid.Rows(i).Cells(f).Selected = True
        Next
    End Sub


    ''' <summary>
    ''' Moves every selected row to the bottom of the grid, or to just above the row for new
    ''' entries, keeping their relative order, and selects them there.
    ''' </summary>
    Public Sub SubFullDownRows(ByVal Grid As DataGridView)
        On Error Resume Next
        Dim f As Integer
        Dim i As Integer  ' Counter Variables
        Dim a As Integer
        Dim ListOfRows As List(Of Integer)

        If Grid.Rows.Count = 0 Then Exit Sub
        f = Grid.CurrentCell.ColumnIndex
        If Grid.CurrentCell.RowIndex = (Grid.RowCount - 1) Then Exit Sub
        ' The move is skipped when the last row's cell is selected, even if other selected rows
        ' lie higher up.
        If Grid.Rows(Grid.RowCount - 1).Cells(f).Selected = True Then Exit Sub
        ListOfRows = New List(Of Integer)
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(f).Selected = True Then
                ' Highlighted Row will be placed in collection
                ListOfRows.Add(i)
            End If
        Next
        ' All Rows that is in collection will be unselected
        Grid.ClearSelection()
        Grid.CurrentCell = Nothing

        ' Moving Rows to the bottom
        Dim row As DataGridViewRow = Nothing

        a = Grid.Rows.Count - 1
        ' When the grid shows its row for new entries, the rows go in just above that row.
        If Grid.Rows(a).IsNewRow Then a = a - 1
        ' Rows are taken from the highest index down and placed at a, which then steps up one
        ' slot. Example with A B C D E, no new-entry row, and rows 1 and 3 selected: a=4, D goes
        ' to 4 giving A B C E D; a=3, B goes to 3 giving A C E B D; a ends at 2.
        For i = ListOfRows.Count - 1 To 0 Step -1
            row = Grid.Rows(ListOfRows(i))
            Grid.Rows.Remove(row)
            Grid.Rows.Insert(a, row)
            ' The current cell follows each placed row, so it finishes on the topmost moved row.
            Grid.CurrentCell = Grid.Rows(a).Cells(f)
            a = a - 1
        Next
        ' Selecting Rows
        For i = ListOfRows.Count - 1 To 0 Step -1
            ' With n moved rows, i runs from n-1 to 0, so this selects exactly the n moved rows.
            Grid.Rows(a + 1 + i).Cells(f).Selected = True
        Next
    End Sub

    ''' <summary>
    ''' Writes the row number, counting from 1, as text into column ItemStolbec of every row counted
    ''' by RowCount. For three rows the values become "1", "2", "3" from top to bottom.
    ''' </summary>
    Public Sub SubPereNumerovatStolbec(ByVal Grid As DataGridView, ByVal ItemStolbec As Integer)
        On Error Resume Next
        Dim i As Integer  ' Counter

        If Grid.Rows.Count = 0 Then Exit Sub
        For i = 0 To Grid.RowCount - 1
            ' CStr makes the stored value a string, not an Integer.
            Grid.Item(ItemStolbec, i).Value = CStr(i + 1)
        Next

    End Sub

    ''' <summary>
    ''' Clears the selection, moves the current cell to row ItemStroka in the column it already had,
    ''' and selects that entire row.
    ''' </summary>
    Public Sub SubVidelitStroku(ByVal Grid As DataGridView, ByVal ItemStroka As Integer)
        On Error Resume Next
        If Grid.Rows.Count = 0 Then Exit Sub

        Grid.ClearSelection()
        ' An index outside the grid raises here, and On Error Resume Next moves on to the row
        ' selection below, which raises for the same index.
        Grid.CurrentCell = Grid.Item(Grid.CurrentCell.ColumnIndex, ItemStroka)
        Grid.Rows(ItemStroka).Selected = True
    End Sub

    ''' <summary>
    ''' Sets the sort mode of every column. True gives 1, which is
    ''' DataGridViewColumnSortMode.Automatic, and False gives 0, which is NotSortable.
    ''' </summary>
    Public Sub SubSortColumnVklucit(ByVal Grid As DataGridView, ByVal Vklucit As Boolean)
        On Error Resume Next
        Dim i As Integer
        Dim Column As DataGridViewColumn

        If Vklucit = True Then
            i = 1
        Else
            i = 0
        End If

        For Each Column In Grid.Columns
            ' The Integer is converted implicitly to the DataGridViewColumnSortMode enum.
            Column.SortMode = i
        Next
        ' Clears any error that On Error Resume Next let through for a column, so the caller does
        ' not find Err still set.
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Orders grid rows by the text in column SortStolbec1, using logical string comparison.
    ''' </summary>
    Public Class RowComparer1
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        ''' <summary>
        ''' Returns StrCmpLogicalW's result for the two rows' cell texts. If a step raises, On Error
        ''' Resume Next lets the method go on; if the comparison itself fails, resultX keeps 0 and
        ''' the two rows count as equal.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            ' A null row stops an attached debugger here; with no debugger attached, execution
            ' simply continues.
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            ' The column index is read from the shared field on every call, so it must be set
            ' before sorting starts.
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)

            ' Maps a null cell text to "", so the comparison always gets real strings.
            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            ' StrCmpLogicalW compares digit runs as numbers, so "item2" comes before "item10",
            ' where a plain character comparison would put "item10" first.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            ' sortOrderModifier is private and set only in its declaration, so the sign of the
            ' comparison result is passed through unchanged and the order is ascending.
            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer1

    ''' <summary>
    ''' Orders grid rows by column SortStolbec1 read as numbers, by comparing the Double values that
    ''' CDbl_Text returns for the cell texts.
    ''' </summary>
    Public Class RowComparer1YXXY
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            ' Double.CompareTo returns -1, 0 or 1. For "9" and "10" the values compare 9 < 10,
            ' giving -1, so the row holding 9 sorts first.
            Dim resultX As Integer = CDbl_Text(Vse1).CompareTo(CDbl_Text(Vse2))
            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer1YXXY

    ''' <summary>
    ''' Orders rows by SortStolbec1 and breaks ties with SortStolbec2, both compared with logical
    ''' string comparison.
    ''' </summary>
    Public Class RowComparer2
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            ' The second column is looked at only when the first columns are equal. For rows ("A",
            ' "2") and ("A", "10"), the first column gives 0 and the second puts "2" before "10".
            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            End If

            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer2
    ''' <summary>
    ''' Two-column ordering like RowComparer2, but both columns are compared as the Double values
    ''' CDbl_Text returns.
    ''' </summary>
    Public Class RowComparer2YXXY
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.

            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            Dim resultX As Integer = CDbl_Text(Vse1).CompareTo(CDbl_Text(Vse2))
            If (resultX = 0) Then
                ' The second column's numbers are compared only when the first column's numbers
                ' are equal.
                resultX = CDbl_Text(Data1).CompareTo(CDbl_Text(Data2))
            End If

            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer2YXXY

    ''' <summary>
    ''' Orders rows by three columns, SortStolbec1 to SortStolbec3, each used only to break a tie in
    ''' the one before, all compared with logical string comparison.
    ''' </summary>
    Public Class RowComparer3
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then
                CHAS11 = ""
            End If

            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then
                CHAS22 = ""
            End If

            ' The result is the first non-zero comparison in column order, or 0 when all three
            ' columns are equal.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CHAS11, CHAS22)
            End If

            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer3


    ''' <summary>
    ''' Orders rows by four columns, SortStolbec1 to SortStolbec4, in priority order, all compared
    ''' with logical string comparison.
    ''' </summary>
    Public Class RowComparer4
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)
            Dim CUSTOMERS11 As String = CStr(DataRow1.Cells(SortStolbec4).Value)
            Dim CUSTOMERS22 As String = CStr(DataRow2.Cells(SortStolbec4).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then
                CHAS11 = ""
            End If

            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then
                CHAS22 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS11)) Or (CUSTOMERS11 Is Nothing) Then
                CUSTOMERS11 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS22)) Or (CUSTOMERS22 Is Nothing) Then
                CUSTOMERS22 = ""
            End If

            ' Each later column is consulted only while resultX is still 0, so a column with a
            ' lower number always decides before one with a higher number.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CHAS11, CHAS22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CUSTOMERS11, CUSTOMERS22)
            End If

            Return resultX * sortOrderModifier

            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer4

    ''' <summary>
    ''' Orders rows by four columns: the first two are compared as logical strings and the third and
    ''' fourth as the Double values from CDbl_Text.
    ''' </summary>
    Public Class RowComparer4YXXY
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            ' This comparer has no On Error Resume Next, so an error raised in it propagates out
            ' of Compare to the sorting call instead of being skipped.
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)
            Dim CUSTOMERS11 As String = CStr(DataRow1.Cells(SortStolbec4).Value)
            Dim CUSTOMERS22 As String = CStr(DataRow2.Cells(SortStolbec4).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then Vse1 = ""
            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then Vse2 = ""
            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then Data1 = ""
            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then Data2 = ""
            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then CHAS11 = ""
            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then CHAS22 = ""
            If (String.IsNullOrEmpty(CUSTOMERS11)) Or (CUSTOMERS11 Is Nothing) Then CUSTOMERS11 = ""
            If (String.IsNullOrEmpty(CUSTOMERS22)) Or (CUSTOMERS22 Is Nothing) Then CUSTOMERS22 = ""

            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            ' From the third column on the comparison is numeric, so "9" sorts before "10" here as
            ' a number.
            If (resultX = 0) Then resultX = CDbl_Text(CHAS11).CompareTo(CDbl_Text(CHAS22))
            If (resultX = 0) Then resultX = CDbl_Text(CUSTOMERS11).CompareTo(CDbl_Text(CUSTOMERS22))

            Return resultX * sortOrderModifier
            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer4YXXY

    ''' <summary>
    ''' Orders rows by five columns, SortStolbec1 to SortStolbec5, in priority order, all compared
    ''' with logical string comparison.
    ''' </summary>
    Public Class RowComparer5
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)
            Dim CUSTOMERS11 As String = CStr(DataRow1.Cells(SortStolbec4).Value)
            Dim CUSTOMERS22 As String = CStr(DataRow2.Cells(SortStolbec4).Value)
            Dim OPERATION11 As String = CStr(DataRow1.Cells(SortStolbec5).Value)
            Dim OPERATION22 As String = CStr(DataRow2.Cells(SortStolbec5).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then
                CHAS11 = ""
            End If

            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then
                CHAS22 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS11)) Or (CUSTOMERS11 Is Nothing) Then
                CUSTOMERS11 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS22)) Or (CUSTOMERS22 Is Nothing) Then
                CUSTOMERS22 = ""
            End If

            If (String.IsNullOrEmpty(OPERATION11)) Or (OPERATION11 Is Nothing) Then
                OPERATION11 = ""
            End If

            If (String.IsNullOrEmpty(OPERATION22)) Or (OPERATION22 Is Nothing) Then
                OPERATION22 = ""
            End If


            ' The first column that differs decides the result, and later columns only break ties.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CHAS11, CHAS22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CUSTOMERS11, CUSTOMERS22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(OPERATION11, OPERATION22)
            End If

            Return resultX * sortOrderModifier
            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer5

    ''' <summary>
    ''' Orders rows by five columns: the first three are compared as logical strings and the fourth
    ''' and fifth as the Double values from CDbl_Text.
    ''' </summary>
    Public Class RowComparer5YXXY
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)
            Dim CUSTOMERS11 As String = CStr(DataRow1.Cells(SortStolbec4).Value)
            Dim CUSTOMERS22 As String = CStr(DataRow2.Cells(SortStolbec4).Value)
            Dim OPERATION11 As String = CStr(DataRow1.Cells(SortStolbec5).Value)
            Dim OPERATION22 As String = CStr(DataRow2.Cells(SortStolbec5).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then Vse1 = ""
            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then Vse2 = ""
            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then Data1 = ""
            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then Data2 = ""
            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then CHAS11 = ""
            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then CHAS22 = ""
            If (String.IsNullOrEmpty(CUSTOMERS11)) Or (CUSTOMERS11 Is Nothing) Then CUSTOMERS11 = ""
            If (String.IsNullOrEmpty(CUSTOMERS22)) Or (CUSTOMERS22 Is Nothing) Then CUSTOMERS22 = ""
            If (String.IsNullOrEmpty(OPERATION11)) Or (OPERATION11 Is Nothing) Then OPERATION11 = ""
            If (String.IsNullOrEmpty(OPERATION22)) Or (OPERATION22 Is Nothing) Then OPERATION22 = ""

            ' Each later column is compared only while resultX is still 0. Columns four and five
            ' are compared by number, not by text.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            If (resultX = 0) Then resultX = NativeMethods.StrCmpLogicalW(CHAS11, CHAS22)
            If (resultX = 0) Then resultX = CDbl_Text(CUSTOMERS11).CompareTo(CDbl_Text(CUSTOMERS22))
            If (resultX = 0) Then resultX = CDbl_Text(OPERATION11).CompareTo(CDbl_Text(OPERATION22))

            Return resultX * sortOrderModifier
            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer5YXXY

    ''' <summary>
    ''' Orders rows by all six shared column indices, SortStolbec1 to SortStolbec6, in priority
    ''' order, all compared with logical string comparison.
    ''' </summary>
    Public Class RowComparer6
        Implements System.Collections.IComparer
        ' Member variable
        Private Shared sortOrderModifier As Integer = 1
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
           Implements System.Collections.IComparer.Compare
            On Error Resume Next
            If x Is Nothing Then System.Diagnostics.Debugger.Break()
            If y Is Nothing Then System.Diagnostics.Debugger.Break()
            ' Convert the x and y items to DataRows.
            Dim DataRow1 As DataGridViewRow = CType(x, DataGridViewRow)
            Dim DataRow2 As DataGridViewRow = CType(y, DataGridViewRow)
            Dim Vse1 As String = CStr(DataRow1.Cells(SortStolbec1).Value)
            Dim Vse2 As String = CStr(DataRow2.Cells(SortStolbec1).Value)
            Dim Data1 As String = CStr(DataRow1.Cells(SortStolbec2).Value)
            Dim Data2 As String = CStr(DataRow2.Cells(SortStolbec2).Value)
            Dim CHAS11 As String = CStr(DataRow1.Cells(SortStolbec3).Value)
            Dim CHAS22 As String = CStr(DataRow2.Cells(SortStolbec3).Value)
            Dim CUSTOMERS11 As String = CStr(DataRow1.Cells(SortStolbec4).Value)
            Dim CUSTOMERS22 As String = CStr(DataRow2.Cells(SortStolbec4).Value)
            Dim OPERATION11 As String = CStr(DataRow1.Cells(SortStolbec5).Value)
            Dim OPERATION22 As String = CStr(DataRow2.Cells(SortStolbec5).Value)
            Dim LableS1S1 As String = CStr(DataRow1.Cells(SortStolbec6).Value)
            Dim LableS2S2 As String = CStr(DataRow2.Cells(SortStolbec6).Value)

            If (String.IsNullOrEmpty(Vse1)) Or (Vse1 Is Nothing) Then
                Vse1 = ""
            End If

            If (String.IsNullOrEmpty(Vse2)) Or (Vse2 Is Nothing) Then
                Vse2 = ""
            End If

            If (String.IsNullOrEmpty(Data1)) Or (Data1 Is Nothing) Then
                Data1 = ""
            End If

            If (String.IsNullOrEmpty(Data2)) Or (Data2 Is Nothing) Then
                Data2 = ""
            End If

            If (String.IsNullOrEmpty(CHAS11)) Or (CHAS11 Is Nothing) Then
                CHAS11 = ""
            End If

            If (String.IsNullOrEmpty(CHAS22)) Or (CHAS22 Is Nothing) Then
                CHAS22 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS11)) Or (CUSTOMERS11 Is Nothing) Then
                CUSTOMERS11 = ""
            End If

            If (String.IsNullOrEmpty(CUSTOMERS22)) Or (CUSTOMERS22 Is Nothing) Then
                CUSTOMERS22 = ""
            End If

            If (String.IsNullOrEmpty(OPERATION11)) Or (OPERATION11 Is Nothing) Then
                OPERATION11 = ""
            End If

            If (String.IsNullOrEmpty(OPERATION22)) Or (OPERATION22 Is Nothing) Then
                OPERATION22 = ""
            End If

            If (String.IsNullOrEmpty(LableS1S1)) Or (OPERATION11 Is Nothing) Then
                LableS1S1 = ""
            End If

            If (String.IsNullOrEmpty(LableS2S2)) Or (OPERATION22 Is Nothing) Then
                LableS2S2 = ""
            End If

            ' Six tie-break stages: a row pair compares as equal only when all six cell texts
            ' compare equal.
            Dim resultX As Integer = NativeMethods.StrCmpLogicalW(Vse1, Vse2)
            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(Data1, Data2)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CHAS11, CHAS22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(CUSTOMERS11, CUSTOMERS22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(OPERATION11, OPERATION22)
            End If

            If (resultX = 0) Then
                resultX = NativeMethods.StrCmpLogicalW(LableS1S1, LableS2S2)
            End If

            Return resultX * sortOrderModifier
            ' Return -1, 0, 1 
        End Function 'Compare
    End Class 'RowComparer6


End Module
