<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FOknoNastrOptionPrint
    Inherits FOknoNastrPanel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FOknoNastrOptionPrint
        '
        Me.ClientSize = New System.Drawing.Size(570, 35)
        Me.Name = "FOknoNastrOptionPrint"
        Me.Text = "FOknoNastrOptionPrint"
        Me.ResumeLayout(False)

    End Sub

End Class
