''' <summary>
''' Settings dialog that lists settings sections and shows the chosen section's own form inside
''' PictureParent, embedding that form's window with SetParent. SubStartFormFAOknoNastroika fills
''' List_ViborNastroika in a fixed order, and the selection handler maps each list index to a
''' section form by that same order, so the two must stay in step. When the user closes the dialog
''' it is only hidden, with an optional save of all settings first, so the instance and its embedded
''' forms stay alive for the next opening.
''' </summary>
Public Class FAOknoNastroika
    ''' <summary>
    ''' Set to True in the constructor, only after InitializeComponent has built the controls.
    ''' </summary>
    Dim UserFormInitialize As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        UserFormInitialize = True
    End Sub

#Region "************************************************* Другие процедуры *************************************************"
    Sub SubStartFormFAOknoNastroika()
        ' With On Error Resume Next a failing line is skipped and the following lines still run,
        ' so one failing Add does not stop the rest of the list or the embedding of the general
        ' section.
        On Error Resume Next
        ' Item order here fixes the indexes used in ListViborNastroika_SelectedIndexChanged. Empty
        ' strings are separator rows at indexes 1, 5, 16, 19, 21, 23, 26 and 28, which that
        ' handler leaves as empty cases. Inserting or moving an item shifts every later index, and
        ' the handler must be changed to match.
        List_ViborNastroika.Items.Add(TXT_Obshie.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_PrintPUBLISH.Text)
        List_ViborNastroika.Items.Add(TXT_PrintPDF.Text)
        List_ViborNastroika.Items.Add(TXT_OptionPrint.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_PoiskStamp.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampBlockAtribut.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampTitul.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampF3.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampF5.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampF6.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampUser1.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampUser2.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampTabl.Text)
        List_ViborNastroika.Items.Add(TXT_PoiskStampSPDS.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_OtrezkiVRamki.Text)
        List_ViborNastroika.Items.Add(TXT_REVERSFORMAT.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_AutoFolderPrint.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_Deystvie.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_ExportNastroek.Text)
        List_ViborNastroika.Items.Add(TXT_LogPrint.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_Uvedomlenie.Text)
        List_ViborNastroika.Items.Add("")
        List_ViborNastroika.Items.Add(TXT_Programm.Text)

        ' The general section is embedded at start so the host area already shows something before
        ' any selection. PictureParent is resized to that form so the form fits in it.
        NativeMethods.SetParent(FOknoNastrObshii.Handle.ToInt32, PictureParent.Handle.ToInt32)
        PictureParent.Size = FOknoNastrObshii.Size
        FOknoNastrObshii.Show()

    End Sub
#End Region
#Region "************************************************* Подпрограммы формы *************************************************"
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        If Owner Is Nothing = False Then
            ' Centres the dialog over its owner. For example, with the owner at X=100 and width
            ' 800 and this form 400 wide, X = 100 + 400 - 200 = 300. The same calculation is done
            ' for Y. The division yields Double values, which are converted to integers for Point.
            Location = New Point((Owner.Location.X) + (Owner.Width / 2) - (Me.Width / 2), (Owner.Location.Y) + (Owner.Height / 2) - (Me.Height / 2))
        End If
    End Sub
    Private Sub Form_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        If Owner Is Nothing = False Then
            ' Re-enables the owner on every close reason, before the hide logic runs.
            Owner.Enabled = True
        End If


        ' A close by the user is cancelled and the form is hidden instead. This keeps the instance
        ' for reuse. Closes for other reasons are not cancelled.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            ' Saving on close depends on a checkbox that lives on the Programm section form, not
            ' on this dialog.
            If FOknoNastrProgramm.Check_SaveAllNastrClose.Checked = True Then
                FOknoNastrModulINI.SubSohranitALLNastroiki()
            End If
            sender.Hide()
        End If

        If Owner Is Nothing = False Then
            ' Gives focus back to the owner after the dialog is hidden or closed.
            Owner.Activate()
        End If
    End Sub
    Private Sub ListViborNastroika_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_ViborNastroika.SelectedIndexChanged
        On Error Resume Next
        ' Indexes follow the item order set in SubStartFormFAOknoNastroika. Selecting a separator
        ' row lands in an empty case and changes nothing.
        Select Case List_ViborNastroika.SelectedIndex
            Case 0
                ' Only this branch also resizes PictureParent. The other branches show their form
                ' at whatever size PictureParent already has.
                NativeMethods.SetParent(FOknoNastrObshii.Handle.ToInt32, PictureParent.Handle.ToInt32)
                PictureParent.Size = FOknoNastrObshii.Size
                FOknoNastrObshii.Show()
            Case 1
            Case 2
                NativeMethods.SetParent(FOknoNastrPrintPUBLISH.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrPrintPUBLISH.Show()
            Case 3
                NativeMethods.SetParent(FOknoNastrPrintPDF.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrPrintPDF.Show()
            Case 4
                NativeMethods.SetParent(FOknoNastrOptionPrint.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrOptionPrint.Show()
            Case 5
            Case 6
                NativeMethods.SetParent(FOknoNastrShtamp.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtamp.Show()
            Case 7
                NativeMethods.SetParent(FOknoNastrShtampBlock.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampBlock.Show()
            Case 8
                NativeMethods.SetParent(FOknoNastrShtampFTitul.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampFTitul.Show()
            Case 9
                NativeMethods.SetParent(FOknoNastrShtampF3.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampF3.Show()
            Case 10
                NativeMethods.SetParent(FOknoNastrShtampF5.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampF5.Show()
            Case 11
                NativeMethods.SetParent(FOknoNastrShtampF6.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampF6.Show()
            Case 12
                NativeMethods.SetParent(FOknoNastrShtampFUser1.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampFUser1.Show()
            Case 13
                NativeMethods.SetParent(FOknoNastrShtampFUser2.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampFUser2.Show()
            Case 14
                NativeMethods.SetParent(FOknoNastrShtampTablica.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampTablica.Show()
            Case 15
                NativeMethods.SetParent(FOknoNastrShtampSPDS.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrShtampSPDS.Show()
            Case 16
            Case 17
                NativeMethods.SetParent(FOknoNastrOtrezkiVRamki.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrOtrezkiVRamki.Show()
            Case 18
                NativeMethods.SetParent(FOknoNastrREVERSFORMAT.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrREVERSFORMAT.Show()
            Case 19
            Case 20
                NativeMethods.SetParent(FOknoNastrAutoFolderPrint.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrAutoFolderPrint.Show()
            Case 21
            Case 22
                NativeMethods.SetParent(FOknoNastrDeystvie.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrDeystvie.Show()
            Case 23
            Case 24
                NativeMethods.SetParent(FOknoNastrExportNastroek.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrExportNastroek.Show()
            Case 25
                ' The log entry embeds no form; it only calls SubPoluchitLogPUBLISH.
                FOknoNastrModulINI.SubPoluchitLogPUBLISH()
            Case 26
            Case 27
                NativeMethods.SetParent(FOknoNastrUvedomlenie.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrUvedomlenie.Show()
            Case 28
            Case 29
                ' Index 29 is the last item added, so the Programm section closes the list.
                NativeMethods.SetParent(FOknoNastrProgramm.Handle.ToInt32, PictureParent.Handle.ToInt32)
                FOknoNastrProgramm.Show()
        End Select
    End Sub
#End Region
End Class
