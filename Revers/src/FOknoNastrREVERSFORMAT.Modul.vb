' Marks, unmarks and shows drawing text objects by the XData application name "ПАРАМЕТР". Each
' procedure starts and activates the CAD session, then deletes and re-adds its named selection set
' so a rerun never collides with a leftover set. Marking and unmarking filter on entity type TEXT,
' while viewing filters on the XData application name and highlights the matches. Each ends by
' reporting the selection count.
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

Module FOknoNastrREVERSFORMATModul
Public Sub SubAddREVERSStringFormat()
' Errors are skipped rather than raised, so a failed XData write leaves the loop running and the
' reported count is still the selection size.
On Error Resume Next
Dim massobject As Object = Nothing
If Not StartCAD(massobject) Then Exit Sub
SubActivateCAD()
' Delete first, since adding a selection set whose name already exists fails.
SelectionSetsDelete("SSSREVERSTEXT")
Dim SelSet As Object = ThisDrawing.SelectionSets.Add("SSSREVERSTEXT")
Dim grcodes(0) As Short, DataValues(0) As Object
' Group code 0 is the entity type, so only TEXT entities are kept.
grcodes(0) = 0
DataValues(0) = "TEXT"
SelSet.Select(grcodes, DataValues) ',filterType,filterData - структура фильтра
If SelSet.Count = 0 Then
 Call TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
 Exit Sub
End If
Dim counts As Integer = SelSet.Count
Dim grcodes1(1) As Short, DataValues1(1) As Object

For Each PLAN In SelSet
 ' 1001 names the XData application and 1000 holds a string value.
 grcodes1(0) = 1001
 DataValues1(0) = "ПАРАМЕТР"
 grcodes1(1) = 1000
 DataValues1(1) = "ПАРАМЕТР"
 PLAN.XData(grcodes1, DataValues1)
Next
Call TopMostMessageBox.Show("Обработано текстовых обьектов " & counts, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
End Sub
Public Sub SubRemoveREVERSStringFormat()
On Error Resume Next
Dim massobject As Object = Nothing
If Not StartCAD(massobject) Then Exit Sub
SubActivateCAD()
SelectionSetsDelete("SSSREVERSTEXT")
Dim SelSet As Object = ThisDrawing.SelectionSets.Add("SSSREVERSTEXT")
Dim grcodes(0) As Short, DataValues(0) As Object
grcodes(0) = 0
DataValues(0) = "TEXT"
SelSet.Select(grcodes, DataValues) ',filterType,filterData - структура фильтра
If SelSet.Count = 0 Then
 Call TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
 Exit Sub
End If
Dim counts As Integer = SelSet.Count
Dim grcodes1(0) As Short, DataValues1(0) As Object

For Each PLAN In SelSet
 ' Only the 1001 application name is written, with no 1000 string after it.
 grcodes1(0) = 1001
 DataValues1(0) = "ПАРАМЕТР"
 PLAN.XData(grcodes1, DataValues1)
Next
Call TopMostMessageBox.Show("Обработано текстовых обьектов " & counts, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
End Sub
Public Sub SubViewREVERSStringFormat()
On Error Resume Next
Dim massobject As Object = Nothing
If Not StartCAD(massobject) Then Exit Sub
SubActivateCAD()
SelectionSetsDelete("")
Dim SelSet As Object = ThisDrawing.SelectionSets.Add("")
Dim grcodes(0) As Short, DataValues(0) As Object
grcodes(0) = 1001
DataValues(0) = "ПАРАМЕТР"
Dim PLMY As Object = 5
' These two CAD brands take the first Select argument as 11 instead of 5.
If AppCADMarka = "ZWCAD" Or AppCADMarka = "GstarCAD" Then PLMY = 11
SelSet.Select(PLMY, , , grcodes, DataValues) ',filterType,filterData - структура фильтра
If SelSet.Count = 0 Then
 Call TopMostMessageBox.Show(FAOknoPrint.TXT_ObjectProcessNotFound.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Error)
 Exit Sub
End If
Dim counts As Integer = SelSet.Count
For Each PLAN In SelSet
 ' Highlight changes only the display and leaves the entity data unchanged.
 PLAN.Highlight(True)
Next
Call TopMostMessageBox.Show("Обработано текстовых обьектов " & counts, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
End Sub
End Module
