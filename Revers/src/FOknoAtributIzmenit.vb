''' <summary>
''' One handler serves both buttons. For every frame block listed in FAOknoPrint.Print1Tablica,
''' Button_Udalit clears the named attribute and Button_Izmenit sets it to the entered value.
''' Drawings are switched as the rows require, and the drawing is regenerated once at the end.
''' </summary>
Public Class FOknoAtributIzmenit

    Public Sub New()
        InitializeComponent()
    End Sub

    'Меняем (или очищаем) значение атрибута в блоках рамок главной таблицы
    Private Sub Button_Izmenit_Click(sender As Object, e As EventArgs) Handles Button_Izmenit.Click, Button_Udalit.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        SubActivateCAD()
        Dim DocOpen As String = ""
        For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
            Dim IDBlock As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecIDRamkaBlock, i).Value)
            ' Rows without a block id are skipped.
            If IDBlock = "" Then Continue For
            Dim DrawingFullPut As String = CStr(FAOknoPrint.Print1Tablica.Item(StolbecDrawingFullPut, i).Value)
            ' A drawing is activated only when its path differs from the previous row's, so
            ' consecutive rows of one drawing avoid repeated activation.
            If DrawingFullPut <> DocOpen Then
                DocActivate(DrawingFullPut)
                DocOpen = DrawingFullPut
            End If
            If sender Is Button_Udalit Then
                PoNomeruIDAtributUdalitText(IDBlock, Text_NameAtribut.Text)
            Else
                PoNomeruIDAtributIzmenit(IDBlock, Text_NameAtribut.Text, Text_ZnachenieAtribut.Text)
            End If
        Next
        ThisDrawing.Regen(0)
        TopMostMessageBox.Show(TXT_AtributIzmenitComplete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
