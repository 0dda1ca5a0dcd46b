' Builds a duplicate report for the print list. Rows from FAOknoPrint.Print1Tablica are copied
' into FOknoProverkaNomer.Tablica. Each pair of rows is then compared by a key of document name
' and sheet number, and again by a key of document name and page number, with the parts used
' chosen by the form's check boxes. Rows that match get their number written into the copy
' columns. Rows with no match are removed unless the Pustoi checks keep them, and the rest are
' sorted and shown. The check box states are read here, so they must already hold the wanted
' settings.
Imports System.ComponentModel

Module FOknoProverkaNomerModul

  ''' <summary>
  ''' Column indices of Tablica used by every cell access below; they must match the column order on
  ''' FOknoProverkaNomer, with 4 and 5 receiving the sheet and page numbers of rows found to be
  ''' duplicates.
  ''' </summary>
  Public ProvNomerColumnNomer As Integer = 0
  Public ProvNomerColumnNameDoc As Integer = 1
  Public ProvNomerColumnNomerLista As Integer = 2
  Public ProvNomerColumnNomerStranici As Integer = 3
  Public ProvNomerColumnCopyNomerLista As Integer = 4
  Public ProvNomerColumnCopyNomerStranici As Integer = 5

  Sub SubProverkaNomer(ByVal PokazatSoobsenie As Boolean)
    ' With On Error Resume Next a failing statement is skipped and the loop carries on, so one bad
    ' cell does not stop the whole check.
    On Error Resume Next
    Dim StroksPechats As Integer
    ' These hold the key parts last read; when a check box is off its variable is never
    ' reassigned, so that part of every key keeps its starting value and no longer tells rows
    ' apart.
    Dim CtoPechatat As String = GetString(11305, 1879048277, "")
    Dim Sostoianie As String = GetString(11306, 1879048277, "")
    Dim NomStr As String = GetString(11307, 1879048277, "")
    Dim FileDruga As String = GetString(11308, 1879048277, "")
    Dim StrokaDruga As String = GetString(11309, 1879048277, "")
    Dim NomStrDruga As String = GetString(11310, 1879048277, "")
    With FOknoProverkaNomer
      .Tablica.Rows.Clear()


      For StroksPechats = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
        ' The row is added with one cell filled, then its first four columns are overwritten by
        ' index from the same row of the print list, so both grids line up by position at this
        ' stage.
        .Tablica.Rows.Add(New Object() {GetString(11311, 1879048277, "")})
        .Tablica.Item(ProvNomerColumnNomer, StroksPechats).Value = FAOknoPrint.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecNomerStroka, StroksPechats).Value
        .Tablica.Item(ProvNomerColumnNameDoc, StroksPechats).Value = FAOknoPrint.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecNameDoc, StroksPechats).Value
        .Tablica.Item(ProvNomerColumnNomerLista, StroksPechats).Value = FAOknoPrint.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecNomerLista, StroksPechats).Value
        .Tablica.Item(ProvNomerColumnNomerStranici, StroksPechats).Value = FAOknoPrint.Print1Tablica.Item(Revers.FAOknoPrintModul.StolbecNomerStranici, StroksPechats).Value
      Next

      ' Each Sort reorders the whole grid by one column, so the last sort applied, the sheet
      ' column when a sheet check is on, decides the order the duplicate loops walk.
      .Tablica.Sort(.Tablica.Columns.Item(ProvNomerColumnNomerLista), ListSortDirection.Ascending)

      If .Check_ProverkaStranica.Checked = True Or .Check_ProverkaPustoiStranica.Checked = True Then
        .Tablica.Columns.Item(ProvNomerColumnNomerStranici).Visible = True
        .Tablica.Sort(.Tablica.Columns.Item(ProvNomerColumnNomerStranici), ListSortDirection.Ascending)
      Else
        .Tablica.Columns.Item(ProvNomerColumnNomerStranici).Visible = False
      End If

      If .Check_ProverkaList.Checked = True Or .Check_ProverkaPustoiList.Checked = True Then
        .Tablica.Columns.Item(ProvNomerColumnNomerLista).Visible = True
        .Tablica.Sort(.Tablica.Columns.Item(ProvNomerColumnNomerLista), ListSortDirection.Ascending)
      Else
        .Tablica.Columns.Item(ProvNomerColumnNomerLista).Visible = False
      End If


      For StroksPechats = 0 To .Tablica.Rows.Count - 1

        If .Check_ProverkaUchetNameFile.Checked Then
          CtoPechatat = CStr(.Tablica.Item(ProvNomerColumnNameDoc, StroksPechats).Value)
        End If
        If .Check_ProverkaList.Checked Then
          Sostoianie = CStr(.Tablica.Item(ProvNomerColumnNomerLista, StroksPechats).Value)
        End If
        Dim ProvNomerListStroka As String = GetString(11312, 1879048277, "")
        ProvNomerListStroka &= CtoPechatat & GetString(11313, 1879134506, "巧巽巸") & Sostoianie

        ' Row i is compared only with the rows after it, so each pair is tested once: n rows give
        ' n(n-1)/2 comparisons, for example 10 for 5 rows.
        For StroksPechats1 As Integer = StroksPechats + 1 To .Tablica.Rows.Count - 1

          If .Check_ProverkaUchetNameFile.Checked Then
            FileDruga = CStr(.Tablica.Item(ProvNomerColumnNameDoc, StroksPechats1).Value)
          End If
          If .Check_ProverkaList.Checked Then
            StrokaDruga = CStr(.Tablica.Item(ProvNomerColumnNomerLista, StroksPechats1).Value)
          End If

          Dim ProvNomerListStrokaDruga As String = GetString(11314, 1879048277, "")
          ProvNomerListStrokaDruga &= FileDruga & GetString(11315, 1879134506, "巧巽巸") & StrokaDruga
          ' On a match both rows are marked: with the name check on, doc A sheet 3 and doc A sheet
          ' 3 both get 3 in the sheet copy column, while doc A sheet 3 and doc B sheet 3 do not.
          If Equals(ProvNomerListStroka, ProvNomerListStrokaDruga) Then .Tablica.Item(ProvNomerColumnCopyNomerLista, StroksPechats).Value = Sostoianie : .Tablica.Item(ProvNomerColumnCopyNomerLista, StroksPechats1).Value = StrokaDruga
        Next
      Next

      ' Same pairwise pass for page numbers, writing into the page copy column independently of
      ' the sheet pass.
      For StroksPechats = 0 To .Tablica.Rows.Count - 1

        If .Check_ProverkaUchetNameFile.Checked Then
          CtoPechatat = CStr(.Tablica.Item(ProvNomerColumnNameDoc, StroksPechats).Value)
        End If
        If .Check_ProverkaStranica.Checked Then
          NomStr = CStr(.Tablica.Item(ProvNomerColumnNomerStranici, StroksPechats).Value)
        End If
        Dim ProvNomerStranica As String = GetString(11316, 1879048277, "")
        ProvNomerStranica &= CtoPechatat & GetString(11317, 1879134506, "巧巽巸") & NomStr

        For StroksPechats1 As Integer = StroksPechats + 1 To .Tablica.Rows.Count - 1

          If .Check_ProverkaUchetNameFile.Checked Then
            FileDruga = CStr(.Tablica.Item(ProvNomerColumnNameDoc, StroksPechats1).Value)
          End If
          If .Check_ProverkaStranica.Checked Then
            NomStrDruga = CStr(.Tablica.Item(ProvNomerColumnNomerStranici, StroksPechats1).Value)
          End If
          Dim ProvNomerStranicaDruga As String = GetString(11318, 1879048277, "")
          ProvNomerStranicaDruga &= FileDruga & GetString(11319, 1879134506, "巧巽巸") & NomStrDruga
          If Equals(ProvNomerStranica, ProvNomerStranicaDruga) Then .Tablica.Item(ProvNomerColumnCopyNomerStranici, StroksPechats).Value = NomStr : .Tablica.Item(ProvNomerColumnCopyNomerStranici, StroksPechats1).Value = NomStrDruga
        Next
      Next

      ' Walks backwards so RemoveAt only shifts rows already visited; a forward loop would skip
      ' the row after each removed one.
      For StroksPechats = .Tablica.Rows.Count - 1 To 0 Step -1
        ' When a Pustoi check box is on and the row's sheet or page cell equals the value from
        ' GetString, GoTo Pustoi skips the removal so the row stays in the report; VB's And
        ' evaluates both sides here.
        If .Check_ProverkaPustoiList.Checked And .Tablica.Item(ProvNomerColumnNomerLista, StroksPechats).Value = GetString(11320, 1879048277, "") Then GoTo Pustoi
        If .Check_ProverkaPustoiStranica.Checked And .Tablica.Item(ProvNomerColumnNomerStranici, StroksPechats).Value = GetString(11321, 1879048277, "") Then GoTo Pustoi
        ' Rows whose two copy cells both equal these values are removed; the copy cells are
        ' written only when a duplicate partner is found.
        If .Tablica.Item(ProvNomerColumnCopyNomerLista, StroksPechats).Value = GetString(11322, 1879048277, "") And .Tablica.Item(ProvNomerColumnCopyNomerStranici, StroksPechats).Value = GetString(11323, 1879048277, "") Then
          .Tablica.Rows.RemoveAt(StroksPechats)
        End If
Pustoi:

      Next


      ' Stores the sheet and page column indices in ModulDataGridView's shared fields so they are
      ' set before the RowComparer2 sort runs.
      ModulDataGridView.SortStolbec1 = ProvNomerColumnNomerLista
      ModulDataGridView.SortStolbec2 = ProvNomerColumnNomerStranici

      .Tablica.Sort(New ModulDataGridView.RowComparer2)

      ' An empty grid means no row survived the removal; the message appears only when the caller
      ' asks for it, while any remaining rows open the form with FAOknoPrint as owner.
      If .Tablica.Rows.Count = 0 Then
        If PokazatSoobsenie Then TopMostMessageBox.Show(.TXT_NetDublikatov.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Else
        FOknoProverkaNomer.Show(FAOknoPrint)
      End If
    End With

  End Sub

End Module
