' Builds new names for the sheet layouts listed in the print window's table and then applies them
' to the open drawing. The fill routine copies every row with a tab name from
' FAOknoPrint.Print1Tablica into FOknoPereimenovatLeyout.Tablica. For each row it assembles a name
' from a token template with GetNameFileVseListiPoTablica, then makes it unique with
' ProverkaSushestvovaniaImeni, which shares the module counter NomerKopiiNameLeyout with the
' caller. The rename routine should run after the table is filled. It prefixes every layout with
' "@", renames each "@old" layout to its new name, and finally strips the "@" from whatever
' layouts still carry it.
Imports System.IO

Module FOknoPereimenovatLeyoutModulPoTablica

    Private Const sString As String = ""
    ''' <summary>
    ''' Each template token's value is its own name, so a template is these names joined by the
    ''' cСимвол_Ёлка token, for example "cСимвол_ШарпcСимвол_ЁлкаcСимвол_Juk".
    ''' </summary>
    Private Const cСимвол_Ёлка As String = "cСимвол_Ёлка"
    Private Const cСимвол_Шарп As String = "cСимвол_Шарп"
    Private Const cСимвол_бобер As String = "cСимвол_бобер"
    Private Const cСимвол_павлин As String = "cСимвол_павлин"
    Private Const cСимвол_медведь As String = "cСимвол_медведь"
    Private Const cСимвол_лиса As String = "cСимвол_лиса"
    Private Const cСимвол_кабанчик As String = "cСимвол_кабанчик"
    Private Const cСимвол_орел As String = "cСимвол_орел"
    Private Const cСимвол_коза As String = "cСимвол_коза"
    Private Const cСимвол_лошадь As String = "cСимвол_лошадь"
    Private Const cСимвол_Хитрая6 As String = "cСимвол_Хитрая6"
    Private Const cСимвол_Квадрат1 As String = "cСимвол_Квадрат1"
    Private Const cСимвол_Квадрат4 As String = "cСимвол_Квадрат4"
    Private Const cСимвол_Квадрат5 As String = "cСимвол_Квадрат5"
    Private Const cСимвол_Квадрат8 As String = "cСимвол_Квадрат8"
    Private Const cСимвол_Курсив1 As String = "cСимвол_Курсив1"
    Private Const cСимвол_Курсив2 As String = "cСимвол_Курсив2"
    Private Const cСимвол_Курсив3 As String = "cСимвол_Курсив3"
    Private Const cСимвол_Курсив4 As String = "cСимвол_Курсив4"
    Private Const cСимвол_Курсив5 As String = "cСимвол_Курсив5"
    Private Const cСимвол_Курсив6 As String = "cСимвол_Курсив6"
    Private Const cСимвол_Полужирный2 As String = "cСимвол_Полужирный2"
    Private Const cСимвол_Полужирный4 As String = "cСимвол_Полужирный4"
    Private Const cСимвол_Juk As String = "cСимвол_Juk"
    Private Const cСимвол_nomer As String = "cСимвол_nomer"
    Private Const cСимвол_Калька As String = "cСимвол_Калька"
    Private Const cСимвол_gvozd As String = "cСимвол_gvozd"

    ' =================================================== ПЕРЕИМЕНОВАТЬ ЛЕЙАУТЫ В ЛИСТЕ ПЕЧАТИ ===================

    Private NomerKopiiNameLeyout As Integer = 0 'Для проверки на существование

    ''' <summary>
    ''' Rebuilds the rename table from scratch. Old names come from the print table's tab column,
    ''' and new names come from the template, the running number and the replace, prefix and suffix
    ''' settings on the form.
    ''' </summary>
    Sub SubPereimenovatLeyoutPoTablicaZapolnitTablicu()

        ' With errors ignored, a failed step leaves its variable unchanged and execution
        ' continues. For example, non-numeric start text keeps the running number at 1.
        On Error Resume Next
        Dim NomerPoPoradku As Integer = 1
        Dim SchetcikStrok As Integer = 0

        With FOknoPereimenovatLeyout

            .Tablica.Rows.Clear()
            ' Rows with an empty tab name are not copied, so the rename table can be shorter than
            ' the print table. Column PereimLeyoutColumnNomer keeps the print-table index so later
            ' lookups still reach the right source row.
            For i As Integer = 0 To FAOknoPrint.Print1Tablica.RowCount - 1
                If FAOknoPrint.Print1Tablica.Item(StolbecNameVkladka, i).Value = "" Then Continue For
                Dim Co1 As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingName, i).Value
                Dim Co2 As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingFullPut, i).Value
                Dim Co3 As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecDrawingFolder, i).Value
                Dim Co8 As String = FAOknoPrint.Print1Tablica.Item(FAOknoPrintModul.StolbecNameVkladka, i).Value
                .Tablica.Rows.Add("")
                .Tablica.Item(PereimLeyoutColumnNomer, SchetcikStrok).Value = i 'Номер строки в таблице печати
                .Tablica.Item(PereimLeyoutColumnStaroeName, SchetcikStrok).Value = Co8
                SchetcikStrok = SchetcikStrok + 1
            Next

            NomerPoPoradku = 1
            ' The start number is converted implicitly from the text box. The value 1 set just
            ' above stays in place if that conversion fails.
            NomerPoPoradku = .Text_StartNomer.Text
            Dim StrokaNomerov As String = .Text_StrokaNameFile.Text
            Dim Razdelitel As String = .Text_Razdelitel.Text

            For i As Integer = 0 To .Tablica.Rows.Count - 1

                If .Tablica.Item(PereimLeyoutColumnStaroeName, i).Value = "" Then Continue For
                Dim NameFile As String = ""
                ' Passes the stored print-table row index, not the rename-table index, so all
                ' attribute columns are read from the source row.
                NameFile = GetNameFileVseListiPoTablica(StrokaNomerov, .Tablica.Item(PereimLeyoutColumnNomer, i).Value, NomerPoPoradku, Razdelitel)

                'Заменить что-то на что-то
                If .Text_NameZamenitShto.Text <> "" Then NameFile = NameFile.Replace(.Text_NameZamenitShto.Text, .Text_NameZamenitNa.Text)
                'Проверяем на пустую строку
                If NameFile = "" Then NameFile = "_"

                'Сбрасываем значение
                NomerKopiiNameLeyout = 0

                'Проверяем на наличие такого лейаута (своё прежнее имя лист сохраняет)
                If NameFile <> .Tablica.Item(PereimLeyoutColumnStaroeName, i).Value Then NameFile = ProverkaSushestvovaniaImeni(NameFile, NameFile)
                ' Uniqueness is checked only when the name actually changes. A layout that keeps
                ' its old name is never given a _copy suffix. The check compares against both old
                ' and new name columns of every row, including rows filled earlier in this loop.
                .Tablica.Item(PereimLeyoutColumnNovoeName, i).Value = NameFile

                ' The running number advances only for rows that reached this point. With a start
                ' of 5, the first three non-empty rows get 5, 6 and 7 even if empty rows lie
                ' between them.
                NomerPoPoradku = NomerPoPoradku + 1
            Next

            ' Column PereimLeyoutColumnNomer is renumbered here, after the names are built,
            ' because the build loop still needed the print-table indexes it held.
            SubPereNumerovatStolbec(.Tablica, PereimLeyoutColumnNomer) 'Перенумеруем строки
            SubVidelitStroku(.Tablica, 0)

        End With

    End Sub

    '............................... ПЕРЕИМЕНОВАТЬ ЛЕЙАУТЫ .................................................

    Sub SubPereimenovatPoTablicaLeyouts()
        ' Renames the drawing's layouts using the table built by
        ' SubPereimenovatLeyoutPoTablicaZapolnitTablicu. Errors are ignored, so a layout that
        ' cannot be found or renamed is skipped silently.
        On Error Resume Next
        With FOknoPereimenovatLeyout
            Dim AolDataGridViewCount As Integer = .Tablica.Rows.Count - 1
            Dim Schetchik1 As Integer = 0
            ' The progress maximum is the last row index, matching the range of the main loop
            ' below.
            .UserNewProgressBar.Maximum = AolDataGridViewCount 'устанавливаем максимальное значение 
            SubActivateCAD()
            Application.DoEvents()
            Application.DoEvents()
            SubActivationProgram(FOknoPereimenovatLeyout)
            Application.DoEvents()
            Application.DoEvents()
            '----------------------------------- Активируем все лейауты -------------------------------------------------------
            For Each Layout As Object In ThisDrawing.Layouts
                Dim NameLeyoutAlul As String = Layout.Name
                ' Every named layout first gets an "@" prefix. A new name can then never collide
                ' with an old name still in use. For example, swapping "A" and "B" works because
                ' the originals are "@A" and "@B" while the renames happen.
                If NameLeyoutAlul <> "" Then Layout.Name = "@" & Layout.Name
            Next

            For i As Integer = 0 To AolDataGridViewCount
                ' The interrupt flag is polled once per row, so a stop request takes effect before
                ' the next row. Layouts already renamed keep their new names, and the final loop
                ' still removes the "@" from the rest.
                If ModulAPI.PrervatPereimenovatLeyoutProverka = True Then Exit For

                .UserNewProgressBar.Value = i
                If .Tablica.Item(PereimLeyoutColumnStaroeName, i).Value = "" Then Continue For
                SubVidelitStroku(.Tablica, i)

                For k As Integer = 0 To Revers.FOknoPereimenovatLeyout.Tablica.Rows.Count - 1 'Цикл по количеству строк
                    Dim StaroeOboznachenie As String = .Tablica.Item(PereimLeyoutColumnStaroeName, i).Value
                    Dim NovoeOboznachenie As String = .Tablica.Item(PereimLeyoutColumnNovoeName, i).Value

                    ' The stored old name lacks the prefix added above, so the "@" is added back
                    ' to address the layout as it is named now.
                    StaroeOboznachenie = "@" & StaroeOboznachenie 'Восстанавливаем первоначальный знак активации

                    'Переименовываем лейаут
                    ThisDrawing.Layouts.Item(StaroeOboznachenie).Name = NovoeOboznachenie
                    'Если лейаут в которой переименовываем уже активирован, то сбрасываем его на удаление
                    If ThisDrawing.Layouts.Item(NovoeOboznachenie).Name <> NovoeOboznachenie Then
                        ' If the layout found under the new name does not report that exact name,
                        ' the row's new-name cell is overwritten with a fixed marker text.
                        .Tablica.Item(PereimLeyoutColumnNovoeName, i).Value = "без_имени"
                    End If
                Next

                Application.DoEvents()
                Application.DoEvents()

                ' Counts every non-empty row that was processed, so the reported total can include
                ' rows whose rename did not succeed.
                Schetchik1 = Schetchik1 + 1
            Next

            ' Возвращаем деактивированные лейауты
            For Each Layout As Object In ThisDrawing.Layouts
                Dim NameLeyoutAlul As String = Layout.Name
                If NameLeyoutAlul <> "" Then
                    If NameLeyoutAlul.Contains("@") = True Then
                        ' Replace removes every "@" in the name, not only the prefix added
                        ' earlier. Layouts whose original or new name contained "@" therefore end
                        ' up without it.
                        NameLeyoutAlul = NameLeyoutAlul.Replace("@", "") 'Деактивируем лейаут для переименования
                        Layout.Name = NameLeyoutAlul
                    End If
                End If
            Next

            .UserNewProgressBar.Value = 0 'Очищаем progress

            ' The completion message is shown only when the export notification option is checked.
            ' It quotes the counted row total.
            If FOknoNastrUvedomlenie.Check_UvedomlenieExport.Checked = True Then
                TopMostMessageBox.Show(.TXT_PereimenovanoComplete.Text + Environment.NewLine + Environment.NewLine _
                                            + .TXT_Pereimenovano.Text + """" + CStr(Schetchik1) + """" + .TXT_PereimenovanoListov.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End With
    End Sub
    '----------------------------------- Проверка на наличие имени --------------------------------------------------------------------------------

    Private Function ProverkaSushestvovaniaImeni(ByVal NameVkladki As String, ByVal KopiaNameLeyout As String) As String
        ' Returns NameVkladki unchanged when no table row uses it as an old or new name. Otherwise
        ' it returns NameVkladki_N_copy, where N comes from the shared counter
        ' NomerKopiiNameLeyout.
        On Error Resume Next

        ' An empty name is replaced by the cСимвол_Шарп token text before any comparison is made.
        If NameVkladki = "" Then NameVkladki = cСимвол_Шарп
        If KopiaNameLeyout = "" Then KopiaNameLeyout = cСимвол_Шарп

        '--------------------------------- Проверка на наличие листа 
        With FOknoPereimenovatLeyout
            For iSprav As Integer = 0 To .Tablica.Rows.Count - 1
                If .Tablica.Item(PereimLeyoutColumnStaroeName, iSprav).Value = KopiaNameLeyout Or .Tablica.Item(PereimLeyoutColumnNovoeName, iSprav).Value = KopiaNameLeyout Then
                    ' On the first match the counter rises and the next candidate is built from
                    ' the base name, for example "Лист1" becomes "Лист1_1_copy".
                    NomerKopiiNameLeyout = NomerKopiiNameLeyout + 1
                    KopiaNameLeyout = NameVkladki + "_" + CStr(NomerKopiiNameLeyout) + "_copy"
                    ' The recursive call's return value is discarded. What matters is its effect
                    ' on the shared counter. If "Лист1_1_copy" is also taken, the nested call
                    ' raises the counter to 2 and the outer call then returns "Лист1_2_copy".
                    ProverkaSushestvovaniaImeni(NameVkladki, KopiaNameLeyout)
                    Exit For
                End If
            Next
            ' The result is derived from the counter alone. Whichever recursion level computes it
            ' gets the same name as the deepest level did.
            If NomerKopiiNameLeyout = 0 Then
                ProverkaSushestvovaniaImeni = NameVkladki
            Else
                ProverkaSushestvovaniaImeni = NameVkladki + "_" + CStr(NomerKopiiNameLeyout) + "_copy"
            End If
        End With
    End Function

    '----------------------------------- ФУНКЦИЯ: Имя файла из таблицы для всех листов -----------------------------------------------------------
    Private Function GetNameFileVseListiPoTablica(ByVal StrokaNomerov As String, ByVal StrokaTablica As Integer, ByVal NomerPoPoradku As Integer, ByVal Razdelitel As String) As String
        ' Builds one layout name from the template. Each recognised token appends the separator
        ' plus a value taken from print-table row StrokaTablica, from a form field, or from the
        ' running number. Pieces that match no token contribute nothing.
        On Error Resume Next

        Dim RezultatName As String = sString
        Dim TablicaConst As DataGridView = FAOknoPrint.Print1Tablica
        ' The template is split on the text of the cСимвол_Ёлка token, so each piece must equal a
        ' token name exactly to be recognised.
        Dim words As String() = StrokaNomerov.Split(New String() {cСимвол_Ёлка}, StringSplitOptions.None)
        Dim NomerPoPoradku1 As String
        If words.Length - 1 >= 0 Then
            For i As Integer = 0 To words.Length - 1
                Dim word As String = words(i)
                If word = cСимвол_Шарп Then
                    ' Cell values are Objects. The & operator turns an empty cell into empty text,
                    ' so the separator is still appended.
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut1, StrokaTablica).Value
                End If
                If word = cСимвол_бобер Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut2, StrokaTablica).Value
                End If
                If word = cСимвол_павлин Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut3, StrokaTablica).Value
                End If
                If word = cСимвол_медведь Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut4, StrokaTablica).Value
                End If
                If word = cСимвол_лиса Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut5, StrokaTablica).Value
                End If
                If word = cСимвол_кабанчик Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut6, StrokaTablica).Value
                End If
                If word = cСимвол_орел Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut7, StrokaTablica).Value
                End If
                If word = cСимвол_коза Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut8, StrokaTablica).Value
                End If
                If word = cСимвол_лошадь Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecAtribut9, StrokaTablica).Value
                End If
                If word = cСимвол_Хитрая6 Then
                    ' Only the file name without its folder or extension is used. For example, a
                    ' document path ending in "\plan.dwg" contributes "plan".
                    RezultatName = RezultatName + Razdelitel + Path.GetFileNameWithoutExtension(TablicaConst.Item(FAOknoPrintModul.StolbecNameDoc, StrokaTablica).Value)
                End If
                If word = cСимвол_Квадрат4 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecNameVkladka, StrokaTablica).Value
                End If
                If word = cСимвол_Курсив4 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecFormatLista, StrokaTablica).Value
                End If
                If word = cСимвол_Полужирный2 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecPechatNaListe, StrokaTablica).Value
                End If
                If word = cСимвол_Полужирный4 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecStilPechati, StrokaTablica).Value
                End If
                If word = cСимвол_Juk Then
                    NomerPoPoradku1 = CStr(NomerPoPoradku)
                    ' This branch tests whether the running number's text contains the
                    ' cСимвол_nomer token. The only difference between the two branches is the
                    ' CStr_Tochka wrapping.
                    If NomerPoPoradku1.Contains(cСимвол_nomer) = True Then
                        If FOknoPereimenovatLeyout.Option_FormatOrigNomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr(NomerPoPoradku)
                        ' Each checked format option appends its own copy of the number. With
                        ' number 7, the 00 format gives "07" and the 000 format gives "007".
                        If FOknoPereimenovatLeyout.Option_Format00Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:00}", CDbl_Text(NomerPoPoradku)))
                        If FOknoPereimenovatLeyout.Option_Format000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:000}", CDbl_Text(NomerPoPoradku)))
                        If FOknoPereimenovatLeyout.Option_Format0000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:0000}", CDbl_Text(NomerPoPoradku)))
                    Else
                        If FOknoPereimenovatLeyout.Option_FormatOrigNomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr(NomerPoPoradku)
                        If FOknoPereimenovatLeyout.Option_Format00Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:00}", CDbl_Text(NomerPoPoradku))
                        If FOknoPereimenovatLeyout.Option_Format000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:000}", CDbl_Text(NomerPoPoradku))
                        If FOknoPereimenovatLeyout.Option_Format0000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:0000}", CDbl_Text(NomerPoPoradku))
                    End If
                End If

                If word = cСимвол_Калька Then
                    RezultatName = RezultatName + Razdelitel + FOknoPereimenovatLeyout.Text_Polzovatel0.Text
                End If
                If word = cСимвол_Курсив1 Then
                    RezultatName = RezultatName + Razdelitel + FOknoPereimenovatLeyout.Text_Polzovatel1.Text
                End If
                If word = cСимвол_Курсив2 Then
                    RezultatName = RezultatName + Razdelitel + FOknoPereimenovatLeyout.Text_Polzovatel2.Text
                End If
                If word = cСимвол_Курсив3 Then
                    ' Same formatting choice as the running number, but applied to the
                    ' sheet-number cell. The padded formats first convert that cell with
                    ' CDbl_Text.
                    If TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value.ToString().Contains(cСимвол_nomer) = True Then
                        If FOknoPereimenovatLeyout.Option_FormatOrigNomer.Checked = True Then RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value
                        If FOknoPereimenovatLeyout.Option_Format00Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:00}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value)))
                        If FOknoPereimenovatLeyout.Option_Format000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:000}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value)))
                        If FOknoPereimenovatLeyout.Option_Format0000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + CStr_Tochka(String.Format("{0:0000}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value)))
                    Else
                        If FOknoPereimenovatLeyout.Option_FormatOrigNomer.Checked = True Then RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value
                        If FOknoPereimenovatLeyout.Option_Format00Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:00}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value))
                        If FOknoPereimenovatLeyout.Option_Format000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:000}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value))
                        If FOknoPereimenovatLeyout.Option_Format0000Nomer.Checked = True Then RezultatName = RezultatName + Razdelitel + String.Format("{0:0000}", CDbl_Text(TablicaConst.Item(FAOknoPrintModul.StolbecNomerLista, StrokaTablica).Value))
                    End If
                End If

                If word = cСимвол_Квадрат1 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecNaimenovanie, StrokaTablica).Value
                End If
                If word = cСимвол_Квадрат5 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecShifr, StrokaTablica).Value
                End If
                If word = cСимвол_Курсив5 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecNomerStranici, StrokaTablica).Value
                End If
                If word = cСимвол_Курсив6 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecVsegoListov, StrokaTablica).Value
                End If
                If word = cСимвол_Квадрат8 Then
                    RezultatName = RezultatName + Razdelitel & TablicaConst.Item(FAOknoPrintModul.StolbecRevizia, StrokaTablica).Value
                End If

                If Razdelitel <> sString Then
                    ' Only after the first piece are leading copies of the separator's first
                    ' character trimmed. A template "Шарп-token, Juk-token" with separator "-",
                    ' attribute "A12" and number 3 in 00 format gives "A12-03". If the first piece
                    ' appends nothing, the separator added by the second piece stays at the front.
                    ' The trim also strips any such characters at the start of the first value
                    ' itself.
                    If i = 0 Then RezultatName = RezultatName.TrimStart(CChar(Razdelitel))
                End If
            Next
        Else
            ' Fallback that uses the running number alone as the name.
            RezultatName = NomerPoPoradku
        End If

        ' Line breaks taken from cell text are replaced with the cСимвол_gvozd token text.
        RezultatName = RezultatName.Replace(vbCrLfChr, cСимвол_gvozd)

        ' Transliteration runs before the prefix and suffix are added, so those two texts are
        ' never transliterated.
        If FOknoPereimenovatLeyout.Check_TranslitGOST52535.Checked = True Then RezultatName = FunctionTranslitGOST52535(RezultatName)   'Основной транслит
        If FOknoPereimenovatLeyout.Check_TranslitZakaz1.Checked = True Then RezultatName = FunctionTranslitZakaz1(RezultatName)

        Dim TextPrefiks As String = FOknoPereimenovatLeyout.Text_TextPrefiks.Text
        Dim TextSuffiks As String = FOknoPereimenovatLeyout.Text_TextSuffiks.Text

        ' The prefix and suffix are added before the special-character replacement below, so they
        ' are cleaned as well.
        If FOknoPereimenovatLeyout.Check_AddPrefiks.Checked = True Then RezultatName = TextPrefiks + RezultatName
        If FOknoPereimenovatLeyout.Check_AddSuffiks.Checked = True Then RezultatName = RezultatName + TextSuffiks

        'Исправляем недопустимые символы
        RezultatName = ZamenitCpecSimvolWindows(RezultatName)

        ' The caller still applies its own text replace and empty-name fallback, then the
        ' uniqueness check, to this result.
        Return RezultatName
    End Function

End Module
