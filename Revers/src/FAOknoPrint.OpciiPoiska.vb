Partial Public Class FAOknoPrint
Inherits System.Windows.Forms.Form

''' <summary>
''' Runs only after setup has finished. The enable states below change on every later choice. The
''' notices further down also need ZapuskProgrammi to be True.
''' </summary>
Private Sub Button_VersiaCAD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_VersiaCAD.SelectedIndexChanged
On Error Resume Next


'только при инициализации программы менять отображение формы
If UserFormInitialize = False Then
Exit Sub
End If


' The CAD number combo is usable for this one CAD choice only and is disabled for all others.
If Combo_VersiaCAD.Text = GetString(465) Then
Combo_NomerAutoCAD.Enabled = True
Else
Combo_NomerAutoCAD.Enabled = False
End If

If Combo_VersiaCAD.Text = GetString(475) Then
Else
Check_PoiskOtrezkiVramki.Enabled = True
End If

'проверяем запущена ли программа
If ZapuskProgrammi = False Then
Exit Sub
End If

' For this CAD choice a value is built and passed to DLLNanoVer.ReaderNanoVer, together with the
' pointer position, the form and the program name.
If Combo_VersiaCAD.Text = GetString(477) Then
    Cursor = New System.Windows.Forms.Cursor( _
        Cursor.Current.Handle)
    Windows.Forms.Cursor.Position = New Point( _
        Windows.Forms.Cursor.Position.X, _
        Windows.Forms.Cursor.Position.Y)

    Dim isalign As Integer

    Randomize()
    ' Int(-6 * Rnd()) lies from -6 to 0, so isalign lies from 3 to 9.
    isalign = CInt(Int(-6 * Rnd())) + 9
    Dim Calc1 As String
    Dim DS As String = DateString
    Dim Slova() As String = DS.Split(New String() {GetString(478)}, StringSplitOptions.None)
    ' Calc1 is built from the three parts of DateString, split at the GetString(478) separator.
    ' They are multiplied together and by isalign, and isalign is then appended as text. With
    ' parts a, b, c and isalign 5, the result is the digits of a*b*c*5 followed by 5.
    Calc1 = CStr(CInt(Slova(0)) * CInt(Slova(1)) * CInt(Slova(2)) * isalign) & CStr(isalign)

    DLLNanoVer.ReaderNanoVer(Windows.Forms.Cursor.Position.X, _
                           Windows.Forms.Cursor.Position.Y, Me, _
                           NamePrograma, Calc1)
End If

' Once the program is running, this notice appears after every CAD change, whatever the choice.
TopMostMessageBox.Show(TXT_PosleIsmenenieCAD.Text, NamePrograma, _
    MessageBoxButtons.OK, MessageBoxIcon.Information)

If Combo_VersiaCAD.Text = GetString(479) Then
' The two extra warnings appear only for this CAD choice, and only when the active language
' matches one of three values.
If ActivLang = GetString(480) Or ActivLang = GetString(483) Or ActivLang = GetString(486) Then
TopMostMessageBox.Show(GetString(481), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
TopMostMessageBox.Show(GetString(482), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
End If
End If

End Sub

''' <summary>
''' Choosing folder search also checks Option_DokumentActiv. The form is then disabled and the
''' auto-print window is shown as its owned window, so input goes to that window.
''' </summary>
Private Sub Option_PoiskVPapke_Click(sender As Object, e As EventArgs) Handles Option_PoiskVPapke.Click
On Error Resume Next

If Option_PoiskVPapke.Checked = True Then
Option_DokumentActiv.Checked = True
Me.Enabled = False
FOknoAutoPrint.Show(Me)
End If


End Sub

Private Sub Button_TolkoVAktivnoiVkladke_CheckedChanged(sender As Object, e As EventArgs) Handles Check_VAktivnoiVkladke.CheckedChanged
On Error Resume Next

    'только при инициализации программы менять отображение формы
    If UserFormInitialize = False Then
        Exit Sub
    End If

    ' The model and layout boxes are locked while the active-tab option is on. Both are set
    ' checked either way, so turning the option off does not restore earlier choices.
    If Check_VAktivnoiVkladke.Checked = True Then
        Check_VModeli.Enabled = False
        Check_VListe.Enabled = False
    Else
        Check_VModeli.Enabled = True
        Check_VListe.Enabled = True
    End If
    Check_VModeli.Checked = True
    Check_VListe.Checked = True

End Sub

Private Sub Text_ActivMashtab_TextChanged(sender As Object, e As EventArgs) Handles Text_ActivMashtab.TextChanged
On Error Resume Next

' In VB an empty string compares equal to Nothing, so clearing the box refills it with the default
' text. The change that refill causes finds text and stops.
If sender.Text = Nothing Then
sender.Text = GetString(1248)
End If


End Sub

Private Sub Button_MashtabPoShtampu_Click(sender As Object, e As EventArgs) Handles Button_MashtabPoShtampu.Click
On Error Resume Next


' The scale is the distance the user measures divided by GetMashtab. A distance of 370 gives 370 /
' 185 = 2, which goes into Text_ActivMashtab and is reported in a message.
Dim GetMashtab As Double = 185
Dim GetTempScale As Double = 1
Dim Tekscale As Double = 0
Dim InsPoint2() As Double


If StartCAD = False Then
Exit Sub
End If
SubActivateCAD()


Dim InfoMashtab As String = GetString(863)


' For this CAD make the user first picks a base point and the distance is measured from it.
' Version 51 passes a zero point array as the base for GetPoint; other versions pass none. Any
' other make calls GetDistance alone, so the user picks both points.
If AppCADMarka = GetString(864) Then
If AppCADVersia = 51 Then

Dim InsPoint(2) As Double

InsPoint2 = CType(ThisDrawing.Utility.GetPoint(InsPoint, InfoMashtab), Double())
Tekscale = CDbl(ThisDrawing.Utility.GetDistance(InsPoint2, InfoMashtab))

Else
InsPoint2 = CType(ThisDrawing.Utility.GetPoint(, InfoMashtab), Double())
Tekscale = CDbl(ThisDrawing.Utility.GetDistance(InsPoint2, InfoMashtab))

End If
Else
Tekscale = CDbl(ThisDrawing.Utility.GetDistance(, InfoMashtab))

End If


GetTempScale = Tekscale / GetMashtab
' A zero result, for example when Tekscale stays 0 because measuring failed, leaves the scale box
' unchanged and shows no message.
If GetTempScale = 0 Then
Exit Sub
End If
' The value is rounded to four decimals, so a measured 100 gives 0.5405.
GetTempScale = Math.Round(GetTempScale, 4)
Text_ActivMashtab.Text = CStr(GetTempScale)

TopMostMessageBox.Show(TXT_MashtabPoluchen.Text & GetString(1249) & CStr(GetTempScale), NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)


End Sub

Private Sub Option_BistriiPoisk_Click(sender As Object, e As EventArgs) Handles Option_BistriiPoisk.Click
On Error Resume Next

If ZapuskProgrammi = False Then
Exit Sub
End If

' The fast-search notice appears only while the program runs and the click leaves the option
' checked.
If Option_BistriiPoisk.Checked = True Then
TopMostMessageBox.Show(TXT_VnimanieBistriiPoisk.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
End If


End Sub

Private Sub Check_VSloe_CheckedChanged(sender As Object, e As EventArgs) Handles Check_VSloe.CheckedChanged
On Error Resume Next


'только при инициализации программы менять отображение формы
If UserFormInitialize = False Then
Exit Sub
End If


' The layer name combo and its three buttons are enabled together, only while layer filtering is
' on.
If Check_VSloe.Checked = True Then
Combo_ImiaSloyRamka.Enabled = True
Button_GetSloiObject.Enabled = True
Button_ObnovinSpisokSloev.Enabled = True
Button_ViborSpisokSloev.Enabled = True
Else
Combo_ImiaSloyRamka.Enabled = False
Button_GetSloiObject.Enabled = False
Button_ObnovinSpisokSloev.Enabled = False
Button_ViborSpisokSloev.Enabled = False
End If


End Sub

Private Sub Check_VSloe_Click(sender As Object, e As EventArgs) Handles Check_VSloe.Click
On Error Resume Next

' This runs on Click rather than CheckedChanged, so setting Checked from code does not trigger
' SubTolkoVSloe.
SubTolkoVSloe()


End Sub

Private Sub Button_GetSloiObject_Click(sender As Object, e As EventArgs) Handles Button_GetSloiObject.Click
On Error Resume Next

'получаем слой любого объекта
SubViborSloiObject()

End Sub

Private Sub Button_ObnovinSpisokSloev_Click(sender As Object, e As EventArgs) Handles Button_ObnovinSpisokSloev.Click
On Error Resume Next

' The layer list is emptied first, so no earlier entries remain when SubTolkoVSloe runs.
ListBox_Sloi.Items.Clear()
SubTolkoVSloe()


End Sub

''' <summary>
''' A second press hides the layer pick list. Opening it needs layer filtering on, the program
''' running and the CAD available.
''' </summary>
Private Sub Button_ViborSpisokSloev_Click(sender As Object, e As EventArgs) Handles Button_ViborSpisokSloev.Click
On Error Resume Next

Dim Naiden As Boolean = False


Dim represent
Dim VSsloe As String = GetString(1828)

If Check_VSloe.Checked = False Then
Exit Sub
End If

If ListBox_Sloi.Visible = True Then
ListBox_Sloi.Visible = False
Else
If ZapuskProgrammi = True Then

If StartCAD = False Then
Exit Sub
End If

ListBox_Sloi.Visible = False
' Each drawing layer is added once. The inner scan skips names already listed, so opening the list
' again adds no duplicates.
For Each represent In ThisDrawing.Layers
VSsloe = represent.Name
Naiden = False
For k = 0 To ListBox_Sloi.Items.Count - 1 Step 1
If ListBox_Sloi.Items(k).ToString = VSsloe Then
Naiden = True
End If
Next
If Naiden = False Then
ListBox_Sloi.Items.Add(represent.Name)
End If
Next represent

' The combo text and each candidate name are wrapped in the same delimiter. A layer is therefore
' checked only where its name appears bounded by that delimiter, not merely inside a longer name.
VSsloe = GetString(1829) & Combo_ImiaSloyRamka.Text & GetString(1829)
For i = 0 To ListBox_Sloi.Items.Count - 1 Step 1
If VSsloe.Contains(GetString(1829) & ListBox_Sloi.Items(i).ToString & GetString(1829)) Then
ListBox_Sloi.SetItemChecked(i, True)
End If
Next i

ListBox_Sloi.Location = New Point(2 + Frame_TolkoVSloe.Location.X + Combo_ImiaSloyRamka.Location.X, Panel_Verh.Location.Y + Frame_TolkoVSloe.Location.Y + Combo_ImiaSloyRamka.Location.Y + Combo_ImiaSloyRamka.Height)
ListBox_Sloi.Width = Combo_ImiaSloyRamka.Width
' Height is capped at ten rows; below that one spare row is added, so 4 layers give 5 row heights.
If ListBox_Sloi.Items.Count > 10 Then
ListBox_Sloi.Height = 10 * ListBox_Sloi.ItemHeight
Else
ListBox_Sloi.Height = (ListBox_Sloi.Items.Count + 1) * ListBox_Sloi.ItemHeight
End If
ListBox_Sloi.Visible = True
ListBox_Sloi.BringToFront()
ListBox_Sloi.Focus()

End If
End If


End Sub

''' <summary>
''' Rebuilds the combo text from all checked layers in list order, joined by the GetString(1831)
''' separator. With nothing checked, only the reset value from GetString(1830) remains.
''' </summary>
Private Sub List_Sloi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Sloi.SelectedIndexChanged
On Error Resume Next

'только после инициализации программы
If UserFormInitialize = False Then
Exit Sub
End If

Combo_ImiaSloyRamka.Text = GetString(1830)

Dim FirstChecked As Boolean = True

If ListBox_Sloi.CheckedIndices.Count = 0 Then
Exit Sub
End If

For Progress2 = 0 To ListBox_Sloi.Items.Count - 1 Step 1
If ListBox_Sloi.GetItemChecked(Progress2) = True Then
If FirstChecked = True Then
FirstChecked = False
Else
Combo_ImiaSloyRamka.Text = Combo_ImiaSloyRamka.Text & GetString(1831)
End If
Combo_ImiaSloyRamka.Text = Combo_ImiaSloyRamka.Text & ListBox_Sloi.Items(Progress2).ToString
End If
Next

End Sub

''' <summary>
''' Hiding the list on leave keeps the popup from floating over other controls once focus has moved
''' away.
''' </summary>
Private Sub ListBox_Sloi_Leave(sender As Object, e As EventArgs) Handles ListBox_Sloi.Leave
On Error Resume Next

If ListBox_Sloi.Visible = True Then
ListBox_Sloi.Visible = False
End If

End Sub

Private Sub Check_PoiskPoliLinii_Click(sender As Object, e As EventArgs) Handles Check_PoiskPoliLinii.Click
On Error Resume Next


'только после инициализации программы
If UserFormInitialize = False Then
Exit Sub
End If


If ZapuskProgrammi = False Then
Exit Sub
End If


If Check_PoiskPoliLinii.Checked = True Then
TopMostMessageBox.Show(TXT_VnimaniePoiskPolylinia.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
End If


End Sub


Private Sub Mnu_Print_Click(sender As Object, e As EventArgs) Handles Mnu_Print.Click
On Error Resume Next
SubStartPrint()
End Sub

Private Sub Mnu_PublishPDF_Click(sender As Object, e As EventArgs) Handles Mnu_PublishPDF.Click
On Error Resume Next
SubStartPUBLISH()
End Sub

Private Sub Mnu_PublishPrinter_Click(sender As Object, e As EventArgs) Handles Mnu_PublishPrinter.Click
On Error Resume Next
SubPublishPrinter()
End Sub

Private Sub Mnu_Template_Click(sender As Object, e As EventArgs) Handles Mnu_Template.Click
On Error Resume Next
Me.Enabled = False
FAOknoShablon.Show(Me)
End Sub


End Class
