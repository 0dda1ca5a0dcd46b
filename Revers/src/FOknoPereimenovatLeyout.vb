''' <summary>
''' Window for renaming layouts. On load it centres itself on its owner and fills its table. The
''' Update button and the rename-all option both refill the table, using either the all-layouts
''' routine or the by-table routine depending on that option. Rename clears the shared
''' PrervatPereimenovatLeyout flag and then runs the matching rename routine. Cancel and closing the
''' window set the flag to True.
''' </summary>
Public Class FOknoPereimenovatLeyout

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubOknoPoCentruVladelca(Me)
        SubZapolnitTablicu()
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        PrervatPereimenovatLeyout = True
    End Sub

    Private Sub SubZapolnitTablicu()
        On Error Resume Next
        If Option_PereimenovatVse.Checked = True Then
            SubPereimenovatLeyoutAllZapolnitTablicu()
        Else
            SubPereimenovatLeyoutPoTablicaZapolnitTablicu()
        End If
    End Sub

    Private Sub Button_Obnovit_Click(sender As Object, e As EventArgs) Handles Button_Obnovit.Click, Option_PereimenovatVse.CheckedChanged
        On Error Resume Next
        SubZapolnitTablicu()
    End Sub

    Private Sub Button_Pereimenovat_Click(sender As Object, e As EventArgs) Handles Button_Pereimenovat.Click
        On Error Resume Next
        PrervatPereimenovatLeyout = False
        If Option_PereimenovatVse.Checked = True Then
            SubPereimenovatAllLeyouts()
        Else
            SubPereimenovatPoTablicaLeyouts()
        End If
    End Sub

    Private Sub Button_Otmena_Click(sender As Object, e As EventArgs) Handles Button_Otmena.Click
        PrervatPereimenovatLeyout = True
    End Sub

End Class
