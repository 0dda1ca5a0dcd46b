Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common


Imports System.Collections.Generic
Imports System.Linq

Imports System.Drawing.Printing

Imports Revers.FOknoStrelkaModul
Imports Revers.FOknoObjectModulReadWriteDWG

Imports Revers.SQL_modul_block

Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turning polyline search off also unchecks and disables the segment-in-frame option, so that
    ''' option cannot stay active on its own. Turning it on only re-enables the option and leaves it
    ''' unchecked. Both cases need setup finished and ZapuskProgrammi True.
    ''' </summary>
    Private Sub Button_PoiskPoliLinii_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Check_PoiskPoliLinii.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub
        If ZapuskProgrammi = False Then Exit Sub

        If Check_PoiskPoliLinii.Checked = True Then

            Check_PoiskOtrezkiVramki.Enabled = True

        Else

            Check_PoiskOtrezkiVramki.Checked = False
            Check_PoiskOtrezkiVramki.Enabled = False

        End If

    End Sub

    Private Sub Check_UchetBloki_Click(sender As System.Object, e As System.EventArgs) _
            Handles Check_UchetBloki.Click

        On Error Resume Next

        ' The block-search notice appears only while the program runs and the click leaves the box
        ' checked.
        If ZapuskProgrammi = False Then Exit Sub

        If Check_UchetBloki.Checked = True Then

            Call TopMostMessageBox.Show(TXT_VnimaniePoiskBlockov.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub Button_FOknoReversObject_Click(sender As System.Object, e As System.EventArgs) _
            Handles Button_ReversObject.Click

        On Error Resume Next

        ' The form is disabled before the owned window opens, so input goes to that window.
        Me.Enabled = False

        FOknoReversObject.Show(Me)

    End Sub

    Private Sub Button_ProvSPDS_Click(sender As System.Object, e As System.EventArgs) _
            Handles Button_ProvSPDS.Click

        On Error Resume Next

        ' The SPDS check runs only when StartCAD reports that the CAD is available.
        If StartCAD() = False Then Exit Sub

        Call SubProveritSPDS()

    End Sub

    Private Sub Check_UchetSPDS_Click(sender As System.Object, e As System.EventArgs) _
            Handles Check_UchetSPDS.Click

        On Error Resume Next

        If ZapuskProgrammi = False Then Exit Sub

        ' This notice also needs the matching notification setting to be on in
        ' FOknoNastrUvedomlenie.
        If FOknoNastrUvedomlenie.Check_UvedomlenieSPSDPoisk.Checked = True Then

            If Check_UchetSPDS.Checked = True Then

                Call TopMostMessageBox.Show(TXT_VnimaniePoiskSPDSGraphicsCS.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        End If

    End Sub

    Private Sub Check_UchetDinamicBloki_Click(sender As System.Object, e As System.EventArgs) _
            Handles Check_UchetDinamicBloki.Click

        On Error Resume Next

        ' Unlike the other notices here, this one has no running or setup guard, so every click
        ' that leaves the box checked shows it.
        If Check_UchetDinamicBloki.Checked = True Then Call TopMostMessageBox.Show(TXT_VnimaniePoiskBlockov.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub Button_Tolko_S_NameBlock_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Check_TolkoSNameBlock.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        ' The block name box and its picker are usable only while name filtering is on.
        If Check_TolkoSNameBlock.Checked = True Then

            Text_NameBlock.Enabled = True
            Button_ViborNameBlock.Enabled = True

        Else

            Text_NameBlock.Enabled = False
            Button_ViborNameBlock.Enabled = False

        End If

    End Sub

    Private Sub Text_NameBlock_Click(sender As System.Object, e As System.EventArgs) _
            Handles Text_NameBlock.Click

        On Error Resume Next

        ' The InputBox is prefilled with the current name. It uses the checkbox tooltip as the
        ' prompt and the frame and checkbox captions as the title. A result equal to the
        ' StringHolder value leaves the name unchanged.
        Dim ActText As String = InputBox(ToolTip1.GetToolTip(Check_TolkoSNameBlock),
                                         Frame_Block.Text & Check_TolkoSNameBlock.Text,
                                         Text_NameBlock.Text)
        If ActText = C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(797, 1879048277, "") Then Exit Sub
        Text_NameBlock.Text = ActText

    End Sub

    Private Sub Button_ViborNameBlock_Click(sender As System.Object, e As System.EventArgs) _
            Handles Button_ViborNameBlock.Click

        On Error Resume Next

        Call FAOknoPrintModul.SubViborNameBlock()

    End Sub

    ''' <summary>
    ''' All sort options share one re-sort through StartOptionSort. Option_SortirovkaFormat is wired
    ''' by CheckedChanged instead of Click, so it also re-sorts when another option unchecks it.
    ''' </summary>
    Private Sub Option_Sort_Click(sender As System.Object, e As System.EventArgs) _
            Handles Option_SortirovkaСolumns.Click,
                    Option_SortirovkaYX.Click,
                    Option_SortirovkaXY.Click,
                    Option_SortirovkaFormat.CheckedChanged,
                    Option_SortirovkaList.Click,
                    Check_UchetImeniSort.Click,
                    Option_SortirovkaYX2.Click,
                    Option_SortirovkaXY2.Click,
                    Check_UchetShifrSort.Click,
                    Option_SortirovkaStranica.Click,
                    Option_SortirovkaVkladka.Click

        On Error Resume Next

        Call StartOptionSort()

    End Sub

    ''' <summary>
    ''' Sorts the table first, then turns header-click sorting on, but only in column mode. In other
    ''' modes it is turned off, and only when column 0 still has Automatic sort mode, which is taken
    ''' as the sign that it was on. The first row is selected last.
    ''' </summary>
    Public Sub StartOptionSort()

        On Error Resume Next

        Call SubSortirovkaPrint1Tablica()

        If Option_SortirovkaСolumns.Checked = True Then

            Call SubSortColumnVklucit(Print1Tablica, True)

        Else

            If Print1Tablica.Columns(0).SortMode = DataGridViewColumnSortMode.Automatic Then Call SubSortColumnVklucit(Print1Tablica, False)

        End If

        Call SubVidelitStroku(Print1Tablica, 0)

    End Sub

    Private Sub Option_SortirovkaList_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Option_SortirovkaСolumns.CheckedChanged,
                    Option_SortirovkaYX.CheckedChanged,
                    Option_SortirovkaXY.CheckedChanged,
                    Option_SortirovkaFormat.CheckedChanged,
                    Option_SortirovkaList.CheckedChanged,
                    Check_UchetImeniSort.CheckedChanged,
                    Option_SortirovkaYX2.CheckedChanged,
                    Option_SortirovkaXY2.CheckedChanged,
                    Check_UchetShifrSort.CheckedChanged,
                    Option_SortirovkaStranica.CheckedChanged,
                    Option_SortirovkaVkladka.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        ' Name and cipher sorting refine list sort, so their boxes are enabled only while list
        ' sort is chosen. Their checked state is kept either way.
        If Option_SortirovkaList.Checked = True Then

            Check_UchetImeniSort.Enabled = True
            Check_UchetShifrSort.Enabled = True

        Else

            Check_UchetImeniSort.Enabled = False
            Check_UchetShifrSort.Enabled = False

        End If

    End Sub

    Private Sub Button_Dopusk_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
      Handles Combo_Dopusk.SelectedIndexChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        Combo_Shabloni.Text = Combo_Shabloni.Text

    End Sub

    Private Sub Check_SortirovkaPoVerhu_Click(sender As System.Object, e As System.EventArgs) _
            Handles Check_SortirovkaPoVerhu.Click

        On Error Resume Next

        Combo_Shabloni.Text = Combo_Shabloni.Text

    End Sub

    Private Sub Check_SortirovkaPoVerhu_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Check_SortirovkaPoVerhu.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        ' Top and bottom sorting exclude each other: checking one clears the other, and both may
        ' be off.
        If Check_SortirovkaPoVerhu.Checked = True Then Check_SortirovkaPoNizu.Checked = False

    End Sub

    Private Sub Check_SortirovkaPoNizu_Click(sender As System.Object, e As System.EventArgs) _
            Handles Check_SortirovkaPoNizu.Click

        On Error Resume Next

        Combo_Shabloni.Text = Combo_Shabloni.Text

    End Sub

    Private Sub Check_SortirovkaPoNizu_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Check_SortirovkaPoNizu.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        If Check_SortirovkaPoNizu.Checked = True Then Check_SortirovkaPoVerhu.Checked = False

    End Sub

    Private Sub Combo_Shabloni_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
            Handles Combo_Shabloni.SelectedIndexChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub
        If ZapuskProgrammi = False Then Exit Sub

        ' The table is refreshed from the template only after setup and while the program runs, so
        ' filling the combo during setup triggers no refresh.
        Call SubObnovitTablPoShablonu()

    End Sub

    Private Sub Check_RazreshitRedaktirovatTablicu_CheckedChanged(sender As System.Object, e As System.EventArgs) _
            Handles Check_RazreshitRedaktirovatTablicu.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub
        If ZapuskProgrammi = False Then Exit Sub

        ' Toggling table editing reloads both the printer list and the style list.
        Call SubPoluchitSpisokPrinterov()
        Call SubPoluchitSpisokStiley()

    End Sub

    Private Sub Check_AutoFolderPrint_CheckedChanged(sender As System.Object, e As System.EventArgs) _
          Handles Check_AutoFolderPrint.CheckedChanged

        On Error Resume Next

        If UserFormInitialize = False Then Exit Sub

        ' While on, auto folder printing shows a pink box, is mirrored into the settings window
        ' checkbox, and runs Timer_AutoFolderPrint every 1000 ms. Turning it off restores the
        ' default color and stops the timer.
        If Check_AutoFolderPrint.Checked = True Then

            Check_AutoFolderPrint.BackColor = Color.FromArgb(255, 128, 128)

            FOknoNastrAutoFolderPrint.Check_AutoFolderPrint.Checked = True

            Timer_AutoFolderPrint.Interval = 1000
            Timer_AutoFolderPrint.Enabled = True

        Else

            Check_AutoFolderPrint.BackColor = SystemColors.Control

            FOknoNastrAutoFolderPrint.Check_AutoFolderPrint.Checked = False

            Timer_AutoFolderPrint.Enabled = False

        End If

    End Sub

    Private Sub Button_Pokazat_Stolbci_Click(sender As System.Object, e As System.EventArgs) _
            Handles Button_PokazatStolbci.Click

        On Error Resume Next

        ' Column widths are read before this form is disabled and the column window opens.
        Call SchitatShirinuStolbec()

        Me.Enabled = False

        FOknoStolbci.Show(Me)


    End Sub

    ''' <summary>
    ''' A header click on the print column sets every eligible row to the opposite of row 0's print
    ''' flag. If row 0 is checked, all eligible rows become unchecked; if not, all become checked.
    ''' Row 0 decides even when it is not eligible itself.
    ''' </summary>
    Private Sub Print1Tablica_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles Print1Tablica.ColumnHeaderMouseClick

        On Error Resume Next

        If Print1Tablica.Rows.Count = 0 Then Exit Sub

        Dim ActiveVibr = CBool(Print1Tablica.Item(StolbecPechatIliNet, 0).Value)

        If e.ColumnIndex = StolbecPechatIliNet Then

            For i = 0 To Print1Tablica.Rows.Count - 1

                ' A row is eligible when its document name differs from one StringHolder value and
                ' its format, printer and style each differ from three StringHolder values. Other
                ' rows keep their flag.
                If Print1Tablica.Item(StolbecNameDoc, i).Value <>
                    C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(798, 1879048277, "") Then

                    If Print1Tablica.Item(StolbecPechatNaListe, i).Value _
                            <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(799, 1879048277, "") _
                        And Print1Tablica.Item(StolbecPechatNaListe, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(800, 1879067410, "") _
                        And Print1Tablica.Item(StolbecPechatNaListe, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(801, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecPrinter, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(802, 1879048277, "") _
                        And Print1Tablica.Item(StolbecPrinter, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(803, 1879067410, "") _
                        And Print1Tablica.Item(StolbecPrinter, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(804, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecStilPechati, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(805, 1879048277, "") _
                        And Print1Tablica.Item(StolbecStilPechati, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(806, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecStilPechati, i).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(807, 1879067410, "") Then

                        If ActiveVibr = True Then

                            Print1Tablica.Item(StolbecPechatIliNet, i).Value = False

                        Else

                            Print1Tablica.Item(StolbecPechatIliNet, i).Value = True

                        End If

                    End If

                End If

            Next

        End If

        ' In column sort mode a header click can reorder the rows, so the number column is
        ' renumbered and the first row selected.
        If Option_SortirovkaСolumns.Checked = True Then

            Call SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)
            Call SubVidelitStroku(Print1Tablica, 0)

        End If

    End Sub

    Private Sub Print1Tablica_SortCompare(sender As Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles Print1Tablica.SortCompare

        On Error Resume Next

        ' StrCmpLogicalW compares runs of digits as numbers, so a cell holding 2 sorts before one
        ' holding 10, unlike plain text order. If a value is Nothing, ToString fails, SortResult
        ' is not set, and the pair is still marked handled.
        e.SortResult = NativeMethods.StrCmpLogicalW(e.CellValue1.ToString(), e.CellValue2.ToString())
        e.Handled = True

    End Sub

    Private Sub Print1Tablica_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Print1Tablica.CellClick

        On Error Resume Next

        ' A click on the header row has index -1 and is ignored.
        If e.RowIndex = -1 Then Exit Sub

        If Print1Tablica.Rows.Count = 0 Then Exit Sub

        If e.ColumnIndex = StolbecPechatIliNet Then

            Dim IndexStroki As Integer = Print1Tablica.CurrentRow.Index

            If Print1Tablica.Item(StolbecNameDoc, IndexStroki).Value <>
                    C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(808, 1879048277, "") Then

                ' The eligibility rule from the header click applies here. An ineligible row is
                ' not toggled, and the user is told that the printer or style is missing. A row
                ' that fails the document-name test gets neither the toggle nor the message.
                If Print1Tablica.Item(StolbecPechatNaListe, IndexStroki).Value <>
                        C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(809, 1879048277, "") _
                        And Print1Tablica.Item(StolbecPechatNaListe, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(810, 1879067410, "") _
                        And Print1Tablica.Item(StolbecPechatNaListe, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(811, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecPrinter, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(812, 1879048277, "") _
                        And Print1Tablica.Item(StolbecPrinter, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(813, 1879067410, "") _
                        And Print1Tablica.Item(StolbecPrinter, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(814, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecStilPechati, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(815, 1879048277, "") _
                        And Print1Tablica.Item(StolbecStilPechati, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(816, 1879067418, "鴷鴕鴕鴙") _
                        And Print1Tablica.Item(StolbecStilPechati, IndexStroki).Value <>
                            C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(817, 1879067410, "") Then

                    If Print1Tablica.Item(StolbecPechatIliNet, IndexStroki).Value = True Then

                        Print1Tablica.Item(StolbecPechatIliNet, IndexStroki).Value = False

                    Else

                        Print1Tablica.Item(StolbecPechatIliNet, IndexStroki).Value = True

                    End If

                Else

                    Call TopMostMessageBox.Show(TXT_NeUkazanPrinterOrStil.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            End If

            ' With Shift or Ctrl held, the clicked row's flag, as it stands after the toggle, is
            ' copied to every selected cell of the print column. This copy ignores the eligibility
            ' rule.
            If My.Computer.Keyboard.ShiftKeyDown = True Or My.Computer.Keyboard.CtrlKeyDown = True Then

                Dim ListIndexSvetSh As New List(Of Integer)

                Dim ActivSH As Boolean

                For i = 0 To Print1Tablica.Rows.Count - 1

                    If Print1Tablica.Rows.Item(i).Cells(StolbecPechatIliNet).Selected = True Then

                        ListIndexSvetSh.Add(i)

                    End If

                Next

                ActivSH = Print1Tablica.Item(StolbecPechatIliNet, IndexStroki).Value

                For i = ListIndexSvetSh.Count - 1 To 0 Step -1

                    Print1Tablica.Item(StolbecPechatIliNet, ListIndexSvetSh(i)).Value = ActivSH

                Next

            End If

        End If

        ' A click in the show-frame column shows that row's frame and selects the row.
        If e.ColumnIndex = StolbecPokazatRamku Then

            Call SubPokazatVibranuyRamku(Print1Tablica.CurrentCell.RowIndex)

            Call SubVidelitStroku(Print1Tablica, Print1Tablica.CurrentCell.RowIndex)

        End If

    End Sub

    Private Sub Print1Tablica_DoubleClick(sender As Object, e As System.EventArgs) Handles Print1Tablica.DoubleClick

        On Error Resume Next

        If Print1Tablica.Rows.Count = 0 Then Exit Sub

        ' The floating editors open only when table editing is allowed, and only over printer,
        ' format, style and sheet-turn cells.
        If Check_RazreshitRedaktirovatTablicu.Checked = True Then

            If Print1Tablica.CurrentCell.ColumnIndex = StolbecPrinter Then

                ' The item matching the cell text is selected before GridEditCombo makes the combo
                ' visible. The change handler skips a hidden combo, so this selection is not
                ' written back to the cell. With no match, the previous selection stays.
                For i = 0 To Combo_NamePrinter.Items.Count - 1

                    If Combo_NamePrinter.Items(i).ToString = Print1Tablica.Text Then

                        Combo_NamePrinter.SelectedIndex = i

                    End If
                Next

                Call GridEditCombo(Combo_NamePrinter)

            End If

            If Print1Tablica.CurrentCell.ColumnIndex = StolbecPechatNaListe Then

                ' The format list is rebuilt for this row's printer, with the split formats added,
                ' before it is matched against the cell text.
                Call SubPoluchitSpisokFormatov(Print1Tablica.Item(StolbecPrinter, Print1Tablica.CurrentCell.RowIndex).Value)
                Call SubDobavitFormatiRazbivkiNaListi(Combo_FormatLista)

                For i = 0 To Combo_FormatLista.Items.Count - 1

                    If Combo_FormatLista.Items(i).ToString = Print1Tablica.Text Then

                        Combo_FormatLista.SelectedIndex = i

                    End If
                Next

                Call GridEditCombo(Combo_FormatLista)

            End If

            If Print1Tablica.CurrentCell.ColumnIndex = StolbecStilPechati Then

                For i = 0 To Combo_StilPeshati.Items.Count - 1

                    If Combo_StilPeshati.Items(i).ToString = Print1Tablica.Text Then

                        Combo_StilPeshati.SelectedIndex = i

                    End If

                Next

                Call GridEditCombo(Combo_StilPeshati)

            End If

            If Print1Tablica.CurrentCell.ColumnIndex = StolbecPerevorotLista Then

                For i = 0 To Combo_PerevorotLista.Items.Count - 1

                    If Combo_PerevorotLista.Items(i).ToString = Print1Tablica.Text Then

                        Combo_PerevorotLista.SelectedIndex = i

                    End If

                Next

                Call GridEditCombo(Combo_PerevorotLista)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Turns a combo into a floating cell editor. It covers the current cell, opens its list and
    ''' takes focus, so moving away fires its Leave handler, which hides it.
    ''' </summary>
    Private Sub GridEditCombo(ByRef Combo As ComboBox)

        On Error Resume Next

        Dim CurColumn As Integer = Print1Tablica.CurrentCell.ColumnIndex
        Dim CurRow As Integer = Print1Tablica.CurrentCell.RowIndex
        Dim CellRect As Rectangle = Print1Tablica.GetCellDisplayRectangle(CurColumn, CurRow, False)

        ' The cell rectangle is in grid coordinates, so adding the grid's Left and Top moves it
        ' into the coordinates of the grid's container.
        Combo.SetBounds(Print1Tablica.Left + CellRect.X,
                                Print1Tablica.Top + CellRect.Y,
                                CellRect.Width,
                                CellRect.Height)

        Dim iItemLength As Integer = 0
        Dim iMaxLength As Integer = 0
        Dim strLongestItem As String = C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(818, 1879048277, "")

        ' The drop-down is widened to fit the longest item. Text measured at 150 pixels gives a
        ' width of 172, leaving 22 pixels of room. When there is no non-empty item, the width is
        ' left unchanged.
        Dim objEnum As IEnumerator = Combo.Items.GetEnumerator()
        While objEnum.MoveNext
            Dim str As String = CType(objEnum.Current, String)
            iItemLength = str.Length
            If iItemLength > iMaxLength Then
                iMaxLength = iItemLength
                strLongestItem = str.ToString
            End If
        End While
        If TypeOf objEnum Is IDisposable Then CType(objEnum, IDisposable).Dispose()
        If iMaxLength > 0 Then
            Combo.DropDownWidth = TextRenderer.MeasureText(strLongestItem, Combo.Font).Width + 22
        End If

        Combo.DroppedDown = True
        Combo.Visible = True

        Combo.Focus()

    End Sub

    ''' <summary>
    ''' Handles two kinds of drop. Files from outside are added through SubTablDobavitFileDrop, and
    ''' a row dragged within the grid is moved. After either, the drag flag is cleared and the rows
    ''' are renumbered.
    ''' </summary>
    Private Sub Print1Tablica_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Print1Tablica.DragDrop

        On Error Resume Next

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim fileNames() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
            Call SubTablDobavitFileDrop(fileNames, C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(819, 1879067428, ""))
        End If

        ' DragEventArgs gives screen coordinates, so the point is converted to grid coordinates
        ' before HitTest.
        Dim clientPoint As Point = Print1Tablica.PointToClient(New Point(e.X, e.Y))

        ' Get the row index of the item the mouse is below
        dragIndex = Print1Tablica.HitTest(clientPoint.X, clientPoint.Y).RowIndex

        ' If the drag operation was a move then remove and insert the row
        If dragIndex > -1 Then

            If e.Effect = DragDropEffects.Move And e.Data.GetDataPresent(GetType(DataGridViewRow)) Then

                Dim rowToMove As DataGridViewRow = DirectCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
                ' The row is removed at fromIndex, which MouseDown recorded, and then inserted at
                ' the target index of the shortened list. Moving row 2 onto row 5 shifts rows 3 to
                ' 5 up by one and inserts the moved row at 5, so it lands after the row that was
                ' at 5.
                Print1Tablica.Rows.RemoveAt(fromIndex)

                Print1Tablica.Rows.Insert(dragIndex, rowToMove)

                ' The moved row's number cell becomes current, so the selection follows the row.
                Print1Tablica.CurrentCell = Print1Tablica.Rows(dragIndex).Cells(StolbecNomerStroka)

            End If

        Else

        End If

        PerenosimStroku = False

        Call SubPereNumerovatStolbec(Print1Tablica, StolbecNomerStroka)

    End Sub

    Private Sub Print1Tablica_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Print1Tablica.DragOver

        On Error Resume Next

        ' Every drag over the grid is offered as a move, and DragDrop checks for a move before
        ' moving a row.
        e.Effect = DragDropEffects.Move

    End Sub

    Private Sub Print1Tablica_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Print1Tablica.MouseDown

        On Error Resume Next

        ' fromIndex and dragRect prepare a row drag. dragRect is a box of the system DragSize
        ' centered on the press point, and a drag starts only once the pointer leaves it. A press
        ' outside any row clears the box, so no drag starts.
        fromIndex = Print1Tablica.HitTest(e.X, e.Y).RowIndex

        If fromIndex > -1 Then

            Dim dragSize As Size = SystemInformation.DragSize

            dragRect = New Rectangle(New Point(e.X - CDbl(dragSize.Width / 2),
                                      e.Y - CDbl(dragSize.Height / 2)),
                           dragSize)

        Else
            dragRect = Rectangle.Empty
        End If

        ' Only a press in the left strip, as wide as column 0 and measured from the grid's left
        ' edge, arms row dragging.
        If e.X < Print1Tablica.Columns(0).Width Then

            PerenosimStroku = True

        Else

            PerenosimStroku = False

        End If

        ' The context menus depend on CurrentCell, not on the cell under the pointer. The
        ' copy-paste menu needs editing allowed and one of the listed columns. The task-column
        ' menu is shown whether or not editing is allowed.
        If Check_RazreshitRedaktirovatTablicu.Checked = True Then

            If e.Button = MouseButtons.Right Then

                Select Case Print1Tablica.CurrentCell.ColumnIndex

                    Case Is = StolbecPechatIliNet,
                              StolbecPrinter,
                              StolbecStilPechati,
                              StolbecPechatNaListe,
                              StolbecKolichestvo,
                              StolbecNomerLista,
                              StolbecNaimenovanie,
                              StolbecShifr,
                              StolbecNomerStranici,
                              StolbecVsegoListov

                        Menu_CopyPaste.Show(Control.MousePosition)

                End Select

            End If

        End If


        If e.Button = MouseButtons.Right Then

            Select Case Print1Tablica.CurrentCell.ColumnIndex

                Case Is = StolbecZadanie

                    Menu_ZColumn.Show(Control.MousePosition)

            End Select

        End If

    End Sub

    Private Sub Print1Tablica_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Print1Tablica.MouseMove

        On Error Resume Next

        ' A drag starts only when the left button is held, MouseDown has armed the row drag, and
        ' the pointer is outside dragRect. The row at fromIndex is sent as the drag data.
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then

            If PerenosimStroku = True Then

                If dragRect <> Rectangle.Empty AndAlso
                    Not dragRect.Contains(e.X, e.Y) Then

                    Print1Tablica.DoDragDrop(Print1Tablica.Rows(fromIndex), DragDropEffects.Move)

                End If

            End If
        End If

    End Sub

    Private Sub Menu_CopyPasteCopy_Click(sender As System.Object, e As System.EventArgs) _
            Handles Menu_CopyPasteCopy.Click, Menu_ZCopy.Click

        On Error Resume Next

        ' Copies the cell at index 0 of SelectedCells, which need not be the top cell when several
        ' are selected. A value equal to the StringHolder value leaves the clipboard unchanged.
        Dim Stolec As Integer = Print1Tablica.SelectedCells(0).ColumnIndex
        Dim Stroka As Integer = Print1Tablica.SelectedCells(0).RowIndex
        Dim ActText As String = Print1Tablica.Item(Stolec, Stroka).Value.ToString

        If ActText = C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(820, 1879048277, "") Then Exit Sub

        Windows.Forms.Clipboard.SetText(ActText, TextDataFormat.UnicodeText)

    End Sub

    Private Sub Menu_CopyPastePaste_Click(sender As System.Object, e As System.EventArgs) _
            Handles Menu_CopyPastePaste.Click, Menu_ZPaste.Click

        On Error Resume Next

        If Print1Tablica.Rows.Count = 0 Then Exit Sub
        ' Paste writes the clipboard text into each selected cell of the current cell's column,
        ' and selected cells in other columns are untouched. Tables with fewer than two rows are
        ' skipped.
        If Print1Tablica.Rows.Count <= 1 Then Exit Sub

        Dim Stolbec = Print1Tablica.CurrentCell.ColumnIndex
        Dim ClipboardText = Windows.Forms.Clipboard.GetText(TextDataFormat.UnicodeText)
        Dim ListIndexSvetSh As New List(Of Integer)

        For i = 0 To Print1Tablica.Rows.Count - 1

            If Print1Tablica.Rows.Item(i).Cells(Stolbec).Selected = True Then

                ListIndexSvetSh.Add(i)

            End If

        Next

        For i = ListIndexSvetSh.Count - 1 To 0 Step -1

            Print1Tablica.Item(Stolbec, ListIndexSvetSh(i)).Value = ClipboardText

        Next

    End Sub

    Private Sub Button_Numeration_Click(sender As Object, e As EventArgs) Handles Button_Numeration.Click, Mnu_Numeration.Click
        On Error Resume Next
        ' The window is prepared, its settings loaded and the numbers updated before this form is
        ' disabled and the window is shown.
        FOknoNumeration.SubStartFormFOknoNumeration()
        SubPoluchitNastroikiOknoNumeration()
        UpdateTablNomera()
        Me.Enabled = False
        FOknoNumeration.Show(Me)
    End Sub

    Private Sub Button_CheckNomer_Click(sender As Object, e As EventArgs) Handles Button_CheckNomer.Click, Mnu_CheckNomer.Click
        On Error Resume Next
        FOknoProverkaNomer.SubStartFormFOknoProverkaNomer()
        SubPoluchitNastroikiOknoProverkaNomer()
        ' SubProverkaNomer(True) decides whether the check window appears, and this form is
        ' disabled only if it did.
        SubProverkaNomer(True)
        If FOknoProverkaNomer.Visible Then Me.Enabled = False
    End Sub

    Private Sub Button_Vedomost_Click(sender As Object, e As EventArgs) Handles Button_Vedomost.Click, Mnu_Vedomost.Click
        On Error Resume Next
        ' The order matches numbering: prepare the window, load its settings and refresh the list,
        ' then disable this form and show the window.
        FOknoVedomost.SubStartFormFOknoVedomost()
        SubPoluchitNastroikiVedomost()
        SubObnovitVedomost()
        Me.Enabled = False
        FOknoVedomost.Show(Me)
    End Sub

    Private Sub Button_Atribut_Click(sender As Object, e As EventArgs) Handles Button_Atribut.Click, Mnu_Atribut.Click
        On Error Resume Next
        ' This window opens without disabling the main form, unlike the other windows here.
        FOknoAtributIzmenit.Show(Me)
    End Sub

    Private Sub Button_PasteText_Click(sender As Object, e As EventArgs) Handles Button_PasteText.Click, Mnu_PasteText.Click
        On Error Resume Next
        SubPoluchitNastroikiOknoSozdatText()
        Me.Enabled = False
        FOknoSozdatText.Show(Me)
    End Sub

End Class
