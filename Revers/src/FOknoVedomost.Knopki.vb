' Sets up and drives the FOknoVedomost window. SubStartFormFOknoVedomost shapes the six-column
' grid Tablica, and the window centres on its owner and is hidden, not destroyed, when the user
' closes it. Row buttons hand Tablica to shared row routines, and a group of check boxes and a
' slider rebuild the grid through SubObnovitVedomost. Most option check boxes only switch
' dependent controls on or off, and only while the shared flag UserFormInitialize is True. Every
' procedure starts with On Error Resume Next, so a failing statement is skipped and the next one
' runs.
Partial Public Class FOknoVedomost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach handlers to these controls.
    ''' </summary>
    Public WithEvents Text_StepenSzatia As System.Windows.Forms.TextBox
    Public WithEvents Text_UgolNaklon As System.Windows.Forms.TextBox
    Public WithEvents Check_TextKursiv As System.Windows.Forms.CheckBox
    Public WithEvents Frame_DobavitText As System.Windows.Forms.GroupBox
    Public WithEvents Check_DobavitTolkoEstSledusii As System.Windows.Forms.CheckBox
    Public WithEvents Check_OchistitAtribut As System.Windows.Forms.CheckBox
    Public WithEvents Check_DobavitNomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Text_VstavitStroka As System.Windows.Forms.TextBox
    Public WithEvents Text_ImiaAtribut As System.Windows.Forms.TextBox
    Public WithEvents TXT_VstavitStroka As System.Windows.Forms.Label
    Public WithEvents TXT_TextImiaAtribut As System.Windows.Forms.Label
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents TXT_RazrivNapravlenie As System.Windows.Forms.Label
    Public WithEvents Button_MoveFullDown As System.Windows.Forms.Button
    Public WithEvents Button_MoveFullUp As System.Windows.Forms.Button
    Public WithEvents Button_MoveDown As System.Windows.Forms.Button
    Public WithEvents Button_DeleteStroka As System.Windows.Forms.Button
    Public WithEvents Button_MoveUP As System.Windows.Forms.Button

    ''' <summary>
    ''' Fixes the grid at six columns, sizes the three visible ones by share of the grid width,
    ''' hides the rest, and copies header captions from text boxes on the form, so the captions
    ''' match what those boxes hold when this runs.
    ''' </summary>
    Sub SubStartFormFOknoVedomost()
        On Error Resume Next

        With Tablica
            .ColumnCount = 6

            ' The / operator yields a Double that is rounded when stored as a width. For a
            ' 1000-pixel grid the List column gets 100, Name 1000 / 100 * 75 - 350 = 400, and
            ' Primechanie 150.
            .Columns(VedomostColumnList).Width = .Width / 100 * 10
            .Columns(VedomostColumnName).Width = .Width / 100 * 75 - 350
            .Columns(VedomostColumnPrimechanie).Width = .Width / 100 * 15

            ' Shifr starts hidden; Check_UchetShifr_CheckedChanged shows or hides it later.
            .Columns(VedomostColumnShifr).Visible = False
            .Columns(VedomostColumnNumPoisk).Visible = False
            .Columns(VedomostColumnObjectID).Visible = False
            .Columns(VedomostColumnList).HeaderText = Text_StolbecList.Text
            .Columns(VedomostColumnName).HeaderText = Text_StolbecName.Text
            .Columns(VedomostColumnPrimechanie).HeaderText = Text_StolbecPrim.Text
            .Columns(VedomostColumnNumPoisk).HeaderText = ChrW(&HE98F) & ChrW(&HE9AD)
            .Columns(VedomostColumnObjectID).HeaderText = "OBJID"
            .Columns(VedomostColumnShifr).HeaderText = TXT_StolbecShifr.Text

            ' With this off the grid has no blank new-row line, so users cannot add rows directly.
            .AllowUserToAddRows = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .ColumnHeadersHeight = 30
            .AllowUserToResizeRows = False

            .RowHeadersVisible = False ' Скрываем первый столбец таблицы

            ' Fill mode lets the Name column stretch over whatever width the other visible columns
            ' leave.
            .Columns(VedomostColumnName).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .DefaultCellStyle.SelectionBackColor = Color.NavajoWhite
            .DefaultCellStyle.SelectionForeColor = Color.Black

            ' Sorting is turned off on each column so a header click cannot reorder rows, whose
            ' order the move buttons control.
            For Each Column As DataGridViewColumn In .Columns
                Column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

        ' The two border combo boxes start with fixed default text.
        Combo_GraniciVneshnie.Text = "촺촥촿촽"
        Combo_GraniciVnutr.Text = "쓔쓋쓔쓗"
    End Sub
#Region "Ðàçìåð è ïîçèöèÿ ïî öåíòðó ýêðàíà"
    Private Sub FOknoVedomost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Centres the form on its owner. Owner at X = 100 with width 800 and a form 400 wide gives
        ' X = 100 + 400 - 200 = 300; Y works the same way with heights. Without an owner the
        ' location is left unchanged.
        If Not Me.Owner Is Nothing Then Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)
    End Sub
#End Region

    ''' <summary>
    ''' The owner is re-enabled on every close. Enabling comes before Activate so the owner can take
    ''' focus again.
    ''' </summary>
    Private Sub FOknoVedomost_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If Not Me.Owner Is Nothing Then Me.Owner.Enabled = True
        ' Only a user close is cancelled and turned into Hide, keeping this instance and its
        ' settings for the next showing; closes for other reasons go ahead.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : sender.Hide()
        If Not Me.Owner Is Nothing Then Me.Owner.Activate()
    End Sub
    ''' <summary>
    ''' The four move buttons and the delete button pass this form's grid to the shared row
    ''' routines.
    ''' </summary>
    Private Sub Button_MoveFullUp_Click(sender As Object, e As EventArgs) Handles Button_MoveFullUp.Click
        On Error Resume Next
        SubFullUpRows(Me.Tablica)
    End Sub
    Private Sub Button_MoveFullDown_Click(sender As Object, e As EventArgs) Handles Button_MoveFullDown.Click
        On Error Resume Next
        SubFullDownRows(Me.Tablica)
    End Sub
    Private Sub Button_MoveUP_Click(sender As Object, e As EventArgs) Handles Button_MoveUP.Click
        On Error Resume Next
        SubUpRows(Me.Tablica)
    End Sub
    Private Sub Button_MoveDown_Click(sender As Object, e As EventArgs) Handles Button_MoveDown.Click
        On Error Resume Next
        SubDownRows(Me.Tablica)
    End Sub
    Private Sub Button_DeleteStroka_Click(sender As Object, e As EventArgs) Handles Button_DeleteStroka.Click
        On Error Resume Next
        SubDeleteRows(Me.Tablica)
    End Sub
    ''' <summary>
    ''' Ten numeric text boxes share one key filter; sender and e are passed on so
    ''' AutoTolkoCifraOdinZapitai can act on the key pressed in the box that raised it.
    ''' </summary>
    Private Sub ProverkaTolkoCifraOdinZapitai_KeyPress(sender As Object, e As KeyPressEventArgs) _
                                    Handles Text_UgolNaklon.KeyPress _
                                    , Text_StepenSzatia.KeyPress _
                                    , Text_RazrivVisota.KeyPress _
                                    , Text_RazrivInterval.KeyPress _
                                    , Text_Mashtab.KeyPress _
                                    , Text_ShirinaStolbecPrim.KeyPress _
                                    , Text_ShirinaStolbecName.KeyPress _
                                    , Text_ShirinaStolbecList.KeyPress _
                                    , Text_OtstupVertical.KeyPress _
                                    , Text_OtstupGorizont.KeyPress
        On Error Resume Next
        AutoTolkoCifraOdinZapitai(sender, e)
    End Sub
    ''' <summary>
    ''' When focus leaves an emptied scale box, a default string is put back so the box is not left
    ''' blank.
    ''' </summary>
    Private Sub Text_Mashtab_Leave(sender As Object, e As EventArgs) Handles Text_Mashtab.Leave
        On Error Resume Next
        If Me.Text_Mashtab.Text = "" Then
            Me.Text_Mashtab.Text = "Ӓ"
        End If
    End Sub
    ''' <summary>
    ''' Click is used rather than CheckedChanged, so a rebuild runs when the user clicks one of
    ''' these nine boxes but not when Checked is set from code.
    ''' </summary>
    Private Sub ObnovitVedomost_Click(sender As Object, e As EventArgs) Handles Check_TitulAsForm3.Click _
                                                                        , Check_RazdelitStroku.Click _
                                                                        , Check_UchetPosleduusihListov.Click _
                                                                        , Check_PerenosStrok.Click _
                                                                        , Check_UchetBezNomer.Click _
                                                                        , Check_UchetBezNaimenovania.Click _
                                                                        , Check_UchetVseh.Click _
                                                                        , Check_UchetShifr.Click _
                                                                        , Check_AddShifr.Click
        On Error Resume Next
        SubObnovitVedomost()
    End Sub
    ''' <summary>
    ''' While the box is checked the two narrower options are disabled. Their own Checked values are
    ''' left as they are.
    ''' </summary>
    Private Sub Check_UchetVseh_CheckedChanged(sender As Object, e As EventArgs) Handles Check_UchetVseh.CheckedChanged
        On Error Resume Next
        ' The enable/disable handlers act only when UserFormInitialize is True; otherwise a change
        ' leaves the dependent controls as they were.
        If UserFormInitialize = True Then
            If Me.Check_UchetVseh.Checked Then
                Me.Check_UchetBezNomer.Enabled = False
                Me.Check_UchetBezNaimenovania.Enabled = False
            Else
                Me.Check_UchetBezNomer.Enabled = True
                Me.Check_UchetBezNaimenovania.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Column visibility follows the check box directly, so the column can be shown or hidden
    ''' without rebuilding the grid.
    ''' </summary>
    Private Sub Check_UchetShifr_CheckedChanged(sender As Object, e As EventArgs) Handles Check_UchetShifr.CheckedChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Check_UchetShifr.Checked Then
                Me.Tablica.Columns(FOknoVedomostModul.VedomostColumnShifr).Visible = True
            Else
                Me.Tablica.Columns(FOknoVedomostModul.VedomostColumnShifr).Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' The slider is usable only while its check box is ticked.
    ''' </summary>
    Private Sub Check_RazdelitStroku_CheckedChanged(sender As Object, e As EventArgs) Handles Check_RazdelitStroku.CheckedChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Me.Check_RazdelitStroku.Checked Then
                Me.Slider_RazdelitStroku.Enabled = True
            Else
                Me.Slider_RazdelitStroku.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' The rebuild runs once when the mouse button is released, not for each value passed while
    ''' dragging.
    ''' </summary>
    Private Sub Slider_RazdelitStroku_MouseUp(sender As Object, e As MouseEventArgs) Handles Slider_RazdelitStroku.MouseUp
        On Error Resume Next
        SubObnovitVedomost()
    End Sub
    ''' <summary>
    ''' The repeat-header box, the direction frame and both break text boxes are switched together
    ''' with Check_Razriv.
    ''' </summary>
    Private Sub Check_Razriv_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Razriv.CheckedChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Me.Check_Razriv.Checked Then
                Me.Check_RazrivPovtorVerh.Enabled = True
                Me.Frame_RazrivNapravlenie.Enabled = True
                Me.Text_RazrivInterval.Enabled = True
                Me.Text_RazrivVisota.Enabled = True
            Else
                Me.Check_RazrivPovtorVerh.Enabled = False
                Me.Frame_RazrivNapravlenie.Enabled = False
                Me.Text_RazrivInterval.Enabled = False
                Me.Text_RazrivVisota.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' This and the vertical indent handler use CheckStateChanged, so each text box follows its own
    ''' check box.
    ''' </summary>
    Private Sub Check_OtstupGorizont_CheckStateChanged(sender As Object, e As EventArgs) Handles Check_OtstupGorizont.CheckStateChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Me.Check_OtstupGorizont.Checked Then
                Me.Text_OtstupGorizont.Enabled = True
            Else
                Me.Text_OtstupGorizont.Enabled = False
            End If
        End If
    End Sub
    Private Sub Check_OtstupVertical_CheckStateChanged(sender As Object, e As EventArgs) Handles Check_OtstupVertical.CheckStateChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Me.Check_OtstupVertical.Checked Then
                Me.Text_OtstupVertical.Enabled = True
            Else
                Me.Text_OtstupVertical.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disabling the containers also disables every control inside them.
    ''' </summary>
    Private Sub Check_ViravnivanieCol_CheckStateChanged(sender As Object, e As EventArgs) Handles Check_ViravnivanieCol.CheckStateChanged
        On Error Resume Next
        If UserFormInitialize = True Then
            If Me.Check_ViravnivanieCol.Checked Then
                Me.TableLayoutPanel4.Enabled = True
                Me.Frame_ViravName.Enabled = True
                Me.Frame_ViravPrim.Enabled = True
            Else
                Me.TableLayoutPanel4.Enabled = False
                Me.Frame_ViravName.Enabled = False
                Me.Frame_ViravPrim.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts a default string back into each blank size box. Only an exactly empty Text counts as
    ''' blank, so a box holding spaces is left as it is. Several boxes share the same default
    ''' string.
    ''' </summary>
    Private Sub SubProverkaPustihDannih()
        On Error Resume Next
        If Text_ShirinaStolbecList.Text = "" Then Text_ShirinaStolbecList.Text = "㝜㝛"
        If Text_ShirinaStolbecName.Text = "" Then Text_ShirinaStolbecName.Text = "òÅÔòÅ"
        If Text_ShirinaStolbecPrim.Text = "" Then Text_ShirinaStolbecPrim.Text = "걀걄"

        If Text_VisotaStrokNazvanie.Text = "" Then Text_VisotaStrokNazvanie.Text = "壩士"
        If Text_VisotaStrokZagolovok.Text = "" Then Text_VisotaStrokZagolovok.Text = "㝜㝛"
        If Text_VisotaStrokStroki.Text = "" Then Text_VisotaStrokStroki.Text = ChrW(&H2D9E)

        If Text_VisotaTextNazvanie.Text = "" Then Text_VisotaTextNazvanie.Text = "鄟"
        If Text_VisotaTextZagolovok.Text = "" Then Text_VisotaTextZagolovok.Text = "ł{ACAD}"
        If Text_VisotaTextStroki.Text = "" Then Text_VisotaTextStroki.Text = "ł{ACAD}"
    End Sub

End Class
