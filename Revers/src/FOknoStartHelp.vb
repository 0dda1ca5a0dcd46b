' Runs a three-page start help wizard inside one form: each page window is reparented into
' PanelParent with SetParent and shown, and ActiveOkno records which page is current. SubStartForm
' has to be called first to show page 1. Next and Back then move one page at a time and disable
' the button that would go past either end. Changes to the checkbox are saved through
' FOknoStartHelpModulINI.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Public Class FOknoStartHelp
    ''' <summary>
    ''' Stays False until the constructor finishes, so CheckedChanged events raised while
    ''' InitializeComponent sets up the checkbox do not trigger a save.
    ''' </summary>
    Private UserFormInitialize As Boolean = False
    ''' <summary>
    ''' Current page, 1 to 3; it is 0 until SubStartForm runs, so neither button changes page before
    ''' that.
    ''' </summary>
    Private ActiveOkno As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        UserFormInitialize = True
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

    End Sub
    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' The owner is re-enabled on every close attempt, even when the close is cancelled below.
        If Not Me.Owner Is Nothing Then
            Me.Owner.Enabled = True
        End If

        ' Only closes started by the user are cancelled, and the close is replaced by a late-bound
        ' call of the method named by the string on this form; other close reasons proceed.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            CallByName(sender, "준줠줮줮", CallType.Method)
        End If
    End Sub

    Public Sub SubStartForm()
        On Error Resume Next
        NativeMethods.SetParent(FOknoStartHelp1.Handle.ToInt32, PanelParent.Handle.ToInt32)
        FOknoStartHelp1.Show()
        ActiveOkno = 1
    End Sub

    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        On Error Resume Next

        ' Page 2 is tested before page 1 so one click advances exactly one page; in the other
        ' order page 1 would become 2 and then immediately 3.
        If ActiveOkno = 2 Then
            NativeMethods.SetParent(FOknoStartHelp3.Handle.ToInt32, PanelParent.Handle.ToInt32)
            FOknoStartHelp3.Show()
            ActiveOkno = 3
        End If
        If ActiveOkno = 1 Then
            NativeMethods.SetParent(FOknoStartHelp2.Handle.ToInt32, PanelParent.Handle.ToInt32)
            FOknoStartHelp2.Show()
            ActiveOkno = 2
        End If
        If ActiveOkno = 1 Then
            Button_Back.Enabled = False
        Else
            Button_Back.Enabled = True
        End If
        If ActiveOkno = 3 Then
            Button_Next.Enabled = False
        Else
            Button_Next.Enabled = True
        End If
    End Sub

    Private Sub Button_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Back.Click
        On Error Resume Next

        ' Testing 2 before 3 keeps a click to one step back: from page 3 the first test is skipped
        ' and only the second moves to page 2.
        If ActiveOkno = 2 Then
            NativeMethods.SetParent(FOknoStartHelp1.Handle.ToInt32, PanelParent.Handle.ToInt32)
            FOknoStartHelp1.Show()
            ActiveOkno = 1
        End If
        If ActiveOkno = 3 Then
            NativeMethods.SetParent(FOknoStartHelp2.Handle.ToInt32, PanelParent.Handle.ToInt32)
            FOknoStartHelp2.Show()
            ActiveOkno = 2
        End If
        If ActiveOkno = 1 Then
            Button_Back.Enabled = False
        Else
            Button_Back.Enabled = True
        End If
        If ActiveOkno = 3 Then
            Button_Next.Enabled = False
        Else
            Button_Next.Enabled = True
        End If

    End Sub

    Private Sub Check_ShowStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_ShowStart.CheckedChanged
        On Error Resume Next

        If UserFormInitialize = False Then
            Exit Sub
        End If

        Call FOknoStartHelpModulINI.SubSohranitFOknoStartHelp()
    End Sub

End Class
