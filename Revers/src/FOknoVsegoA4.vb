''' <summary>
''' Estimates how many A4 sheets the frames of the print-table rows marked for printing cover, and
''' shows the total rounded to one decimal.
''' </summary>
Public Class FOknoVsegoA4
    'СКОЛЬКО ЛИСТОВ A4 ЗАНИМАЮТ РАМКИ ОТМЕЧЕННЫХ СТРОК ТАБЛИЦЫ (ПЛОЩАДЬ РАМКИ БЕЗ МАСШТАБА / ПЛОЩАДЬ A4)
    Public Sub SubPodschitatA4()
        On Error Resume Next
        Dim Vsego As Double = 0
        With FAOknoPrint.Print1Tablica
            For i As Integer = 0 To .RowCount - 1
                If .Item(StolbecPechatIliNet, i).Value = True Then
                    Dim Mashtab As Double = CDbl(.Item(StolbecMashtabRamki, i).Value)
                    ' A zero or negative scale counts as 1; for example a 420 by 297 frame at
                    ' scale 2 gives 124740 / (4 × 62370) = 0.5 sheet.
                    If Mashtab <= 0 Then Mashtab = 1
                    Vsego = Vsego + CDbl(.Item(StolbecPoiskKopiaCeloeRamkaDlina, i).Value) * CDbl(.Item(StolbecPoiskKopiaCeloeRamkaVisota, i).Value) / (Mashtab * Mashtab * 210 * 297)
                End If
            Next
        End With
        Text_VsegoA4.Text = CStr(Math.Round(Vsego, 1))
    End Sub
End Class
