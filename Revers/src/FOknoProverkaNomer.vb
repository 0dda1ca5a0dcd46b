''' <summary>
''' Builds and runs a window that shows numbering data in a six-column grid.
''' SubStartFormFOknoProverkaNomer must run before the grid is used, because it creates the columns
''' and copies their captions from FAOknoPrint.Print1Tablica. The update button calls
''' SubProverkaNomer with False. The other buttons reset the checkboxes or save the settings. When
''' the user closes the window it is hidden rather than disposed, so the grid and checkbox state are
''' kept, and the owner is re-enabled and activated.
''' </summary>
Public Class FOknoProverkaNomer


	Public Sub SubStartFormFOknoProverkaNomer()
		On Error Resume Next
		Dim TA As System.Windows.Forms.DataGridView = Tablica

		With TA
			' The column count is set first because every Columns(index) call below needs its
			' column to exist; under On Error Resume Next a bad index would just skip that line.
			.ColumnCount = 6
			.Columns(ProvNomerColumnNomer).Width = 30
			.Columns(ProvNomerColumnNameDoc).Width = 100
			.Columns(ProvNomerColumnNomerLista).Width = 100
			.Columns(ProvNomerColumnNomerStranici).Width = 100
			.Columns(ProvNomerColumnCopyNomerLista).Width = 100
			.Columns(ProvNomerColumnCopyNomerStranici).Width = 100

			' The two copy columns stay hidden, and their headers get a leading "&" to tell them
			' apart from the visible list and page columns.
			.Columns(ProvNomerColumnCopyNomerLista).Visible = False
			.Columns(ProvNomerColumnCopyNomerStranici).Visible = False

			' The captions are read from the print window's grid, so that grid must already have
			' its columns when this runs.
			.Columns(ProvNomerColumnNomer).HeaderText = FAOknoPrint.Print1Tablica.Columns(StolbecNomerStroka).HeaderText
			.Columns(ProvNomerColumnNameDoc).HeaderText = FAOknoPrint.Print1Tablica.Columns(StolbecNameDoc).HeaderText
			.Columns(ProvNomerColumnNomerLista).HeaderText = FAOknoPrint.Print1Tablica.Columns(StolbecNomerLista).HeaderText
			.Columns(ProvNomerColumnNomerStranici).HeaderText = FAOknoPrint.Print1Tablica.Columns(StolbecNomerStranici).HeaderText
			.Columns(ProvNomerColumnCopyNomerLista).HeaderText = "&" + FAOknoPrint.Print1Tablica.Columns(StolbecNomerLista).HeaderText
			.Columns(ProvNomerColumnCopyNomerStranici).HeaderText = "&" + FAOknoPrint.Print1Tablica.Columns(StolbecNomerStranici).HeaderText

			.Columns(ProvNomerColumnNomerLista).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
			.Columns(ProvNomerColumnNomerStranici).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
			.Columns(ProvNomerColumnCopyNomerLista).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
			.Columns(ProvNomerColumnCopyNomerStranici).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
			.AllowUserToAddRows = False
			.ColumnHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
			.AllowUserToResizeRows = False
			.RowHeadersVisible = False
			' With Fill mode, the name column takes whatever width the fixed columns leave.
			.Columns(ProvNomerColumnNameDoc).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill

			.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.NavajoWhite
			.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black

			.Columns(ProvNomerColumnNomer).DefaultCellStyle.BackColor = System.Drawing.SystemColors.Control

			Dim b As System.Windows.Forms.DataGridViewColumn
			' Every column is made unsortable, so rows keep the order in which they were added.
			For Each b In .Columns
				b.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
			Next

		End With
	End Sub

	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next
		If Me.Owner IsNot Nothing Then
			' Centres the form on its owner: for an owner at X=100 with width 800 and this form
			' 300 wide, X = 100 + 400 - 150 = 350.
			Me.Location = New System.Drawing.Point(CInt((Me.Owner.Location.X + (Me.Owner.Width / 2)) - (Me.Width / 2)), CInt((Me.Owner.Location.Y + (Me.Owner.Height / 2)) - (Me.Height / 2)))
		End If

	End Sub

	Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		On Error Resume Next

		If Me.Owner IsNot Nothing Then Owner.Enabled = True
		' Only a user close is cancelled and turned into a hide; other close reasons let the form
		' close.
		If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
			e.Cancel = True
			sender.hide()
		End If
		If Me.Owner IsNot Nothing Then Owner.Activate()
	End Sub

	Private Sub Button_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Update.Click
		On Error Resume Next

		SubProverkaNomer(False)
	End Sub

	Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
		On Error Resume Next

		' In the default state only the list check is on.
		Check_ProverkaList.Checked = True
		Check_ProverkaStranica.Checked = False
		Check_ProverkaPustoiList.Checked = False
		Check_ProverkaPustoiStranica.Checked = False
		Check_ProverkaUchetNameFile.Checked = False

		FOknoMSG.MessageSetingsDefault(Me.Text)
	End Sub

	Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
		On Error Resume Next
		' Reset to Nothing before the save routine runs; the message then uses the window title.
		FailININeZapisan = Nothing
		SubSohranitNastroikiOknoProverkaNomer()
		FOknoMSG.MessageSetingsSave(Me.Text)
	End Sub
End Class
