'UserForm: FOknoNumeration
Imports System.Diagnostics.CodeAnalysis
Imports helpcommands.ModulReadCSV
Imports helpcommands.CustomMessageBox
Imports helpcommands.FastColoredTextBoxNS
Imports helpcommands.DialogResult
Imports helpcommands.PressKey
Imports helpcommands.ColorConverter
Imports kdmupdate

Partial Public Class FOknoNumeration
    ''' <summary>
    ''' Stays False while InitializeComponent runs. The shared CheckedChanged handler tests it, so
    ''' designer-assigned Checked values do not start a table rebuild before the form is fully
    ''' built.
    ''' </summary>
    Dim UserFormInitialize As Boolean = False
    ''' <summary>
    ''' Used as the default text for the prefix, suffix and both delta boxes in
    ''' Button_Default_Click.
    ''' </summary>
    Const CSft As String = "CSft"

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Set only after InitializeComponent returns. From then on every option change rebuilds
        ' the table through UpdateTablNomera.
        UserFormInitialize = True
    End Sub

    ''' <summary>
    ''' Lays out the Tablica grid: 51 columns, six of them visible with fill sizing and labelled
    ''' headers, all the others hidden. Sorting and adding rows are disabled. Because every error is
    ''' skipped, a column index of 51 or more just makes that line do nothing.
    ''' </summary>
    Sub SubStartFormFOknoNumeration()
        On Error Resume Next

        Dim NumColumn As Integer
        'ОБЯЗАТЕЛЬНО ДЛЯ ЦИКЛА: так как цикл использует целочисленную переменную, НЕ ИЗМЕНЯЙТЕ ЕЁ ЗНАЧЕНИЕ ВНУТРИ ЦИКЛА.Использование других переменных для управления циклом.

        With Tablica
            ' The column count must be set before any Columns(...) access below. With fewer
            ' columns each out-of-range line would be silently skipped.
            .ColumnCount = 51
            .Columns(NumerColumnStarNomerList).Width = 100
            .Columns(NumerColumnNewNomerList).Width = 100
            .Columns(NumerColumnStarNomerStranica).Width = 100
            .Columns(NumerColumnNewNomerStranica).Width = 100
            .Columns(NumerColumnStarNomerVsegoList).Width = 100
            .Columns(NumerColumnNewNomerVsegoList).Width = 100
            ' The hidden columns still hold per-row data in the grid; they are only kept out of
            ' view.
            .Columns(NumerColumnPoPoriadku).Visible = False

            .Columns(NumerColumnPerviiList).Visible = False
            .Columns(NumerColumnNomerListaPoPoriadku).Visible = False
            .Columns(NumerColumnNomerBolshoiShtamp).Visible = False
            .Columns(NumerColumnNomerListaMalenkiiShtamp).Visible = False
            .Columns(NumerColumnNEWNomerBolshoiShtamp).Visible = False
            .Columns(NumerColumnVsegoVtorihListov).Visible = False

            .Columns(NumerColumnStrokaTabliciPrint1Tablica).Visible = False


            .Columns(NumerColumnNameDoc).Visible = False
            .Columns(NumerColumnNameVkladka).Visible = False
            .Columns(NumerColumnDrawingFullPut).Visible = False
            .Columns(NumerColumnRamkaSloi).Visible = False
            .Columns(NumerColumnNameShtampForma).Visible = False
            .Columns(NumerColumnMashtabActivRamki).Visible = False
            .Columns(NumerColumnStartNomerLista).Visible = False

            .Columns(NumerColumnNomerStariiListaSushestvuet).Visible = False
            .Columns(NumerColumnStariiNomerSozdanSpomoshiu).Visible = False

            .Columns(NumerColumnIDtextaNomerLista).Visible = False

            .Columns(NumerColumnIDblokaNomerLista).Visible = False

            .Columns(NumerColumnNameAtributaNomerLista).Visible = False
            .Columns(NumerColumnStilNomerLista).Visible = False
            .Columns(NumerColumnVisotaNomerLista).Visible = False

            .Columns(NumerColumnStartVsegoListov).Visible = False


            .Columns(NumerColumnNomerStariiVsegoListovSushestvuet).Visible = False
            .Columns(NumerColumnStariiNomerVsegoListovSozdanSpomoshiu).Visible = False
            .Columns(NumerColumnIDtextaVsegoListov).Visible = False

            .Columns(NumerColumnIDblokaVsegoListov).Visible = False

            .Columns(NumerColumnNameAtributaVsegoListov).Visible = False
            .Columns(NumerColumnStilVsegoListov).Visible = False
            .Columns(NumerColumnVisotaVsegoListov).Visible = False

            .Columns(NumerColumnVsegoVtorihListovUetoiRamki).Visible = False
            .Columns(NumerColumnKolvoListov).Visible = False
            .Columns(NumerColumnStartNomerStranici).Visible = False

            .Columns(NumerColumnNomerStariiNomerStraniciSushestvuet).Visible = False
            .Columns(NumerColumnStariiNomerNomerStraniciSozdanSpomoshiu).Visible = False
            .Columns(NumerColumnIDtextaNomerStranici).Visible = False

            .Columns(NumerColumnIDblokaNomerStranici).Visible = False

            .Columns(NumerColumnNameAtributaNomerStranici).Visible = False
            .Columns(NumerColumnStilNomerStranici).Visible = False
            .Columns(NumerColumnVisotaNomerStranici).Visible = False

            .Columns(NumerColumnMaxPointX).Visible = False
            .Columns(NumerColumnMaxPointY).Visible = False
            .Columns(NumerColumnMinPointX).Visible = False
            .Columns(NumerColumnMinPointY).Visible = False
            .Columns(NumerColumnOtstupSnizuRamki).Visible = False

            ' Every column first gets its own index as header text, so column 7 reads "7". The six
            ' visible columns are relabelled just below, so this loop must come first.
            For NumColumn = 0 To .ColumnCount - 1
                .Columns(NumColumn).HeaderText = CStr(NumColumn)
            Next

            'Присвоения загаловков полей столбцам
            .Columns(NumerColumnStarNomerList).HeaderText = TXT_TablStarNoLista.Text
            .Columns(NumerColumnNewNomerList).HeaderText = TXT_TablNewNoLista.Text
            .Columns(NumerColumnStarNomerStranica).HeaderText = TXT_TablStarNoStranici.Text
            .Columns(NumerColumnNewNomerStranica).HeaderText = TXT_TablNewNoStranici.Text
            .Columns(NumerColumnStarNomerVsegoList).HeaderText = TXT_TablStarVsegoListov.Text
            .Columns(NumerColumnNewNomerVsegoList).HeaderText = TXT_TablNewVsegoListov.Text

            ' Rows come only from code; the grid never shows an empty new-row line for the user to
            ' type into.
            .AllowUserToAddRows = False

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AllowUserToResizeRows = False
            .RowHeadersVisible = False
            .Columns(NumerColumnStarNomerList).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(NumerColumnNewNomerList).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(NumerColumnStarNomerStranica).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(NumerColumnNewNomerStranica).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(NumerColumnStarNomerVsegoList).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(NumerColumnNewNomerVsegoList).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            ' Selected cells keep black text on a light background instead of the default
            ' selection colours.
            .DefaultCellStyle.SelectionBackColor = Color.NavajoWhite
            .DefaultCellStyle.SelectionForeColor = Color.Black

            ' NotSortable on every column keeps rows in the order code added them. A header click
            ' cannot reorder them.
            For Each Item As DataGridViewColumn In .Columns
                Item.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub


    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' With no owner the form keeps its default position.
        If Me.Owner Is Nothing Then Exit Sub
        ' Centres the form on its owner. Example: owner at X 100 and width 800, form width 400,
        ' gives X = 100 + 400 - 200 = 300. The / operator yields Double values, which are
        ' converted to Integer for the Point.
        Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)

    End Sub

    ''' <summary>
    ''' A user close is turned into a hide, so the instance and its control values survive until the
    ''' form is shown again. The owner is re-enabled and activated whatever the close reason.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' The owner is re-enabled before anything else, so even a cancelled close leaves it
        ' usable.
        If Me.Owner IsNot Nothing Then Me.Owner.Enabled = True
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            e.Cancel = True
            ' Here sender is this form; the Hide call is late-bound through Object.
            sender.Hide()
        End If
        If Me.Owner IsNot Nothing Then Me.Owner.Activate()
    End Sub
    ''' <summary>
    ''' One handler covers the numbering options that change the table preview; each change rebuilds
    ''' it. Switching a format option button raises CheckedChanged on both the old and the new
    ''' button, so the table is rebuilt twice.
    ''' </summary>
    Private Sub StartObnovitTablicu_CheckedChanged(sender As Object, e As EventArgs) Handles Check_DopolnitelnoIzmenitNomeraListov.CheckedChanged, Check_DopolnitelnoIzmenitNomerStranici.CheckedChanged, _
        Check_IzmenitNomeraListov.CheckedChanged, Check_IzmenitNomerStranici.CheckedChanged, _
         Check_IzmenitVsegoListov.CheckedChanged, _
        Option_Format000Nomer.CheckedChanged, Option_Format0000Nomer.CheckedChanged, _
        Option_FormatOrigNomer.CheckedChanged, Option_Format00Nomer.CheckedChanged, _
         Check_NaPervomNomeraListov.CheckedChanged, _
         Check_NaPervomVsegoListov.CheckedChanged, _
         Check_NaPervomNomerStranici.CheckedChanged, Check_PropuskTitul.CheckedChanged, Check_NomerAutoSozdat.CheckedChanged, Check_NomerStochkoi.CheckedChanged, _
         Check_NomerPoLeyout.CheckedChanged, Check_NomerPrefiks.CheckedChanged, Check_NomerSuffiks.CheckedChanged

        On Error Resume Next
        ' Ignores changes raised during construction, before the grid and options are ready.
        If Not UserFormInitialize Then Exit Sub

        UpdateTablNomera()


    End Sub
    ''' <summary>
    ''' Applies the same key filter to the two delta boxes and the start-number box.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifra_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_DeltaNomerStranica.KeyPress, Text_DeltaNomerList.KeyPress, Text_NomerNachalo.KeyPress
        On Error Resume Next
        AutoTolkoCifra(e)
    End Sub
    Private Sub Text_Nomer_Leave(sender As Object, e As EventArgs) Handles Text_DeltaNomerStranica.Leave, Text_DeltaNomerList.Leave, Text_NomerNachalo.Leave
        On Error Resume Next
        Select Case sender.ToString
            Case ""
                sender = CSft
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the selected kinds of numbers, then refreshes the table so it shows the result. At
    ''' least one of the three delete boxes must be checked.
    ''' </summary>
    Private Sub Button_UdalitNomera_Click(sender As Object, e As EventArgs) Handles Button_UdalitNomera.Click
        On Error Resume Next

        Dim SelectNomerList As Boolean
        ' The three flags copy the check boxes one to one and are passed in the order sheet
        ' number, sheet count, page number.
        If Check_UdalitNomerLista.Checked Then SelectNomerList = True Else SelectNomerList = False
        Dim SelectVsegoList As Boolean
        If Check_UdalitVsegoListov.Checked Then SelectVsegoList = True Else SelectVsegoList = False
        Dim SelectNomerStranica As Boolean
        If Check_UdalitNomerStranici.Checked Then SelectNomerStranica = True Else SelectNomerStranica = False
        ' When nothing is selected, a notice is shown and the method returns before
        ' SubUdalitNumeration is called.
        If Check_UdalitNomerLista.Checked = False And Check_UdalitVsegoListov.Checked = False And Check_UdalitNomerStranici.Checked = False Then
            TopMostMessageBox.Show(TXT_NumerNoElementDelete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        SubUdalitNumeration(SelectNomerList, SelectVsegoList, SelectNomerStranica)

        ' The rebuild runs after deletion, so the grid reflects the new state before the notice
        ' appears.
        UpdateTablNomera()

        ' Reads the check box on the FOknoNastrUvedomlenie default instance, so the notice follows
        ' that box as it currently stands there.
        If FOknoNastrUvedomlenie.Check_UvedomlenieNumeration.Checked Then
            TopMostMessageBox.Show(TXT_NumerNumerationComplete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If


    End Sub

    ''' <summary>
    ''' Most of these assignments raise CheckedChanged and so rebuild the table, possibly several
    ''' times in one reset. Check_RegenPosle and the three delete boxes are not in that handler's
    ''' list.
    ''' </summary>
    Private Sub Button_Default_Click(sender As Object, e As EventArgs) Handles Button_Default.Click
        On Error Resume Next

        Check_UdalitNomerLista.Checked = False 'False
        Check_UdalitVsegoListov.Checked = False 'False
        Check_UdalitNomerStranici.Checked = False 'False


        Check_NomerPrefiks.Checked = False 'False
        Check_NomerSuffiks.Checked = False 'False
        Check_NomerPoLeyout.Checked = False 'False
        Check_DopolnitelnoIzmenitNomeraListov.Checked = False 'False
        Check_DopolnitelnoIzmenitNomerStranici.Checked = False 'False
        Text_NomerPrefiks.Text = CSft
        Text_NomerSuffiks.Text = CSft
        ' Checking this option unchecks the other format options in its group.
        Option_FormatOrigNomer.Checked = True 'True
        Text_DeltaNomerList.Text = CSft
        Text_DeltaNomerStranica.Text = CSft
        Check_NaPervomNomeraListov.Checked = True 'True
        Check_NaPervomVsegoListov.Checked = True 'True
        Check_NaPervomNomerStranici.Checked = True 'True
        Check_PropuskTitul.Checked = True 'True
        Check_NomerAutoSozdat.Checked = True 'True
        Check_NomerStochkoi.Checked = False 'False

        Check_RegenPosle.Checked = True 'True

        Check_IzmenitNomeraListov.Checked = True 'True
        Check_IzmenitVsegoListov.Checked = True 'True
        Check_IzmenitNomerStranici.Checked = False 'False

        ' The start number resets to 1 as literal text; it does not pass through the key filter.
        Text_NomerNachalo.Text = "1"
        'FOknoMSG
        FOknoMSG.MessageSetingsDefault(Me.Text)

    End Sub
    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next

        ' Reset before the save routine runs, matching the other settings forms.
        FailININeZapisan = Nothing
        SubSohranitNastroikiOknoNumeration()
        FOknoMSG.MessageSetingsSave(Me.Text)

    End Sub


    ''' <summary>
    ''' Lets the user rebuild the table on demand, for example after the drawing changed outside
    ''' this form.
    ''' </summary>
    Private Sub Button_Update_Click(sender As Object, e As EventArgs) Handles Button_Update.Click
        On Error Resume Next
        UpdateTablNomera()
    End Sub
    Private Sub Button_Start_Click(sender As Object, e As EventArgs) Handles Button_Start.Click
        On Error Resume Next
        ' Numbering runs first, then the table is rebuilt from the result. An error in
        ' StartNumeration is skipped, so the refresh and the notice still run.
        StartNumeration()
        UpdateTablNomera()
        If FOknoNastrUvedomlenie.Check_UvedomlenieNumeration.Checked Then
            TopMostMessageBox.Show(TXT_NumerNumerationComplete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub
    ''' <summary>
    ''' Only sets the shared PrervatNumeration flag and returns; it stops nothing by itself.
    ''' </summary>
    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        PrervatNumeration = True
    End Sub
End Class
