''' <summary>
''' Small form for editing a subset of the FOknoNastrPrintPUBLISH settings. StartMiniNastrPublishPDF
''' copies the controls listed in ImenaNastroek from that form into this one by name. Save copies
''' them back, writes them with SubSohranitNastroikiOknoNastrPrintPUBLISH and closes, while Close
''' discards the changes.
''' </summary>
Public Class FOknoMiniNastrPublishPDF

    'БЫСТРЫЕ НАСТРОЙКИ ПУБЛИКАЦИИ В PDF - КОПИЯ ЧАСТИ FOknoNastrPrintPUBLISH
    Private ReadOnly ImenaNastroek() As String = {"Option_SaveFileVozle", "Option_SaveFileToFolder", "Option_SaveFileToSubFolder", "Text_PutSaveKuda", "Text_NamePapkaSavePDF", "Check_ZamenaFailov", "Check_OpenFilePDF"}

    Private Sub SubKopirovatNastroiki(ByVal Iz As Form, ByVal V As Form)
        On Error Resume Next
        For Each Imia As String In ImenaNastroek
            ' Controls are found by name through all nested containers, so both forms must use the
            ' same control names; the first match is taken.
            Dim A As Object = Iz.Controls.Find(Imia, True)(0)
            Dim B As Object = V.Controls.Find(Imia, True)(0)
            ' TextBoxes copy Text and all other listed controls copy Checked, through late binding
            ' on Object.
            If TypeOf A Is TextBox Then
                B.Text = A.Text
            Else
                B.Checked = A.Checked
            End If
        Next
    End Sub

    Public Sub StartMiniNastrPublishPDF()
        On Error Resume Next
        SubKopirovatNastroiki(FOknoNastrPrintPUBLISH, Me)
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        SubOknoZakritVladelec(Me, e)
    End Sub

    Private Sub Button_ViborSaveKuda_Click(sender As Object, e As EventArgs) Handles Button_ViborSaveKuda.Click
        On Error Resume Next
        Dim Papka As String = ClassFolderSelectDialog.Show(Me.Handle, Text_PutSaveKuda.Text, FOknoNastrPrintPUBLISH.TXT_SelectFolder.Text).FileName
        ' An empty selection leaves the current folder text unchanged.
        If Papka <> "" Then Text_PutSaveKuda.Text = Papka
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        SubKopirovatNastroiki(Me, FOknoNastrPrintPUBLISH)
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrPrintPUBLISH()
        Me.Close()
    End Sub

    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        On Error Resume Next
        Me.Close()
    End Sub

End Class
