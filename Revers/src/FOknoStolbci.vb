''' <summary>
''' Column setup window for the main print table. Each row of its own table describes one
''' print-table column: ColumnID holds the column index, ColumnVibor its visibility and ColumnSirina
''' its width. The row's position becomes the column's DisplayIndex. The up and down buttons move
''' rows and renumber ColumnNomer after each move. Apply writes every row to the print table and
''' closes the window. Reset works directly on the print table and then calls
''' StartProgrProverkaZadanie and SchitatShirinuStolbec. The window centres on its owner when
''' loaded, and closing is handed to SubOknoZakritVladelec with the event arguments.
''' </summary>
Public Class FOknoStolbci
    '===============================================
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        SubOknoPoCentruVladelca(Me)
    End Sub
    '===============================================
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SubOknoZakritVladelec(Me, e)
    End Sub
    '===============================================
    'ПОРЯДОК, ВИДИМОСТЬ И ШИРИНА СТОЛБЦОВ ТАБЛИЦЫ ПЕЧАТИ - ПО СТРОКАМ ЭТОЙ ТАБЛИЦЫ
    Private Sub Button_Primenit_Click(sender As Object, e As EventArgs) Handles Button_Primenit.Click
        On Error Resume Next
        For i As Integer = 0 To Tablica.RowCount - 1
            With FAOknoPrint.Print1Tablica.Columns(CInt(Tablica.Item(ColumnID.Index, i).Value))
                .DisplayIndex = i
                .Visible = CBool(Tablica.Item(ColumnVibor.Index, i).Value)
                .Width = CInt(Tablica.Item(ColumnSirina.Index, i).Value)
            End With
        Next
        Me.Close()
    End Sub
    'СТОЛБЦЫ ПО ПОРЯДКУ, ВСЕ ВИДИМЫ (СТОЛБЕЦ ЗАДАНИЙ - ПО ГАЛОЧКЕ ОКНА ПЕЧАТИ)
    Private Sub Button_Reset_Click(sender As Object, e As EventArgs) Handles Button_Reset.Click
        On Error Resume Next
        For Each Stolbec As DataGridViewColumn In FAOknoPrint.Print1Tablica.Columns
            Stolbec.DisplayIndex = Stolbec.Index
            Stolbec.Visible = True
        Next
        FAOknoPrint.StartProgrProverkaZadanie()
        Call SchitatShirinuStolbec()
    End Sub
    Private Sub Button_PeremestitVverh_Click(sender As Object, e As EventArgs) Handles Button_PeremestitVverh.Click
        On Error Resume Next
        SubUpRows(Tablica)
        SubPereNumerovatStolbec(Tablica, ColumnNomer.Index)
    End Sub
    Private Sub Button_PeremestitVniz_Click(sender As Object, e As EventArgs) Handles Button_PeremestitVniz.Click
        On Error Resume Next
        SubDownRows(Tablica)
        SubPereNumerovatStolbec(Tablica, ColumnNomer.Index)
    End Sub
End Class
