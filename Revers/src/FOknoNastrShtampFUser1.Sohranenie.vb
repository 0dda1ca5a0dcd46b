' Edits the placement settings for the first-sheet stamp. Each element (stamp, cipher, sheet
' number, total sheets, name, page number, revision and ten user entries) has a check box and X, Y
' and RadX text boxes, plus RadY boxes for most of them. Losing focus and saving both refill blank
' first-sheet fields with fixed default strings. The default button overwrites every element, and
' saving clears FailININeZapisan before handing off to FOknoNastrModulINI. Both buttons then
' notify FOknoMSG with the form's title. Key presses in every coordinate box go through one shared
' filter in ModulAPI.
Partial Public Class FOknoNastrShtampFUser1
    Inherits System.Windows.Forms.Form

    Public WithEvents Picture_Verh As System.Windows.Forms.PictureBox
    Public WithEvents Picture_Niz As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These fields are declared WithEvents because a Handles clause can only name WithEvents
    ''' fields. The RadY boxes here are listed in the key-press handler below.
    ''' </summary>
    Public WithEvents Text_ShifrRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciRadY As System.Windows.Forms.TextBox
    Public WithEvents TXT_CoordH As System.Windows.Forms.Label
    Public WithEvents Text_NomerListaRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovRadY As System.Windows.Forms.TextBox

    ''' <summary>
    ''' With On Error Resume Next, a failure while positioning is ignored and loading continues. The
    ''' form opens at the origin of its container.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        Me.Location = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Blank fields are refilled whenever the form loses focus, not only on save. A field cleared
    ''' by the user therefore shows its default again once focus leaves the form.
    ''' </summary>
    Private Sub Form_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        SubProverkaPustihDannih()
    End Sub
    ''' <summary>
    ''' Only an exactly empty Text is replaced. A field holding just spaces keeps them; for example,
    ''' Text_ShifrX = " " is left unchanged, while "" becomes the cipher default. The RadY boxes,
    ''' the ten user entries and all check boxes are untouched here. Those fields can stay blank,
    ''' unlike the covered ones.
    ''' </summary>
    Private Sub SubProverkaPustihDannih()
        ' If one assignment fails, the remaining checks still run, so a single bad control does
        ' not stop the others from being filled.
        On Error Resume Next
        'ПЕРВЫЙ ЛИСТ
        'ШТАМП
        If Text_StampVisota.Text = "" Then Text_StampVisota.Text = "㚘㚟"
        If Text_StampDopusk.Text = "" Then Text_StampDopusk.Text = "թ"

        'ШИФР
        If Text_ShifrX.Text = "" Then Text_ShifrX.Text = "餳餳"
        If Text_ShifrY.Text = "" Then Text_ShifrY.Text = "హస"
        If Text_ShifrRadX.Text = "" Then Text_ShifrRadX.Text = "թ"

        'НОМЕР ЛИСТА
        If Text_NomerListaX.Text = "" Then Text_NomerListaX.Text = "⮞⮜"
        If Text_NomerListaY.Text = "" Then Text_NomerListaY.Text = "卂卄"
        If Text_NomerListaRadX.Text = "" Then Text_NomerListaRadX.Text = "թ"

        'ВСЕГО ЛИСТОВ
        If Text_VsegoListovX.Text = "" Then Text_VsegoListovX.Text = "㝜㝛"
        If Text_VsegoListovY.Text = "" Then Text_VsegoListovY.Text = "卂卄"
        If Text_VsegoListovRadX.Text = "" Then Text_VsegoListovRadX.Text = "թ"

        'НАИМЕНОВАНИЕ
        If Text_NaimenovanieX.Text = "" Then Text_NaimenovanieX.Text = "粯粧"
        If Text_NaimenovanieY.Text = "" Then Text_NaimenovanieY.Text = "壩士"
        If Text_NaimenovanieRadX.Text = "" Then Text_NaimenovanieRadX.Text = "ꁿ"

        'НОМЕР СТРАНИЦЫ
        If Text_NomerStraniciX.Text = "" Then Text_NomerStraniciX.Text = "꧖꧘"
        If Text_NomerStraniciY.Text = "" Then Text_NomerStraniciY.Text = "錒"
        If Text_NomerStraniciRadX.Text = "" Then Text_NomerStraniciRadX.Text = "뵆"

        'РЕВИЗИЯ
        If Text_ReviziaX.Text = "" Then Text_ReviziaX.Text = "䊖"
        If Text_ReviziaY.Text = "" Then Text_ReviziaY.Text = "䊖"
        If Text_ReviziaRadX.Text = "" Then Text_ReviziaRadX.Text = "䊖"
    End Sub

    ''' <summary>
    ''' Unlike the blank check, this overwrites every listed field whatever it holds. It sets the
    ''' check boxes for stamp elements from cipher through page number to checked, and the revision
    ''' and all ten user entries to unchecked. The revision and user entries all receive the same
    ''' default string for X, Y and RadX. RadY boxes are not reset. Nothing is written to the
    ''' settings here; the reset values persist only if Save is pressed afterwards. The final
    ''' notification passes the form title so FOknoMSG can tell which settings form was reset.
    ''' </summary>
    Private Sub Button_Default_Click(sender As Object, e As EventArgs) Handles Button_Default.Click
        On Error Resume Next

        'Поля по умолчанию - ПЕРВЫЙ ЛИСТ
        'ШТАМП
        Text_StampVisota.Text = "㚘㚟"
        Text_StampDopusk.Text = "թ"

        'ШИФР
        Check_Shifr.Checked = True
        Text_ShifrX.Text = "餳餳"
        Text_ShifrY.Text = "హస"
        Text_ShifrRadX.Text = "թ"

        'НОМЕР ЛИСТА
        Check_NomerLista.Checked = True
        Text_NomerListaX.Text = "⮞⮜"
        Text_NomerListaY.Text = "卂卄"
        Text_NomerListaRadX.Text = "թ"

        'ВСЕГО ЛИСТОВ
        Check_VsegoListov.Checked = True
        Text_VsegoListovX.Text = "㝜㝛"
        Text_VsegoListovY.Text = "卂卄"
        Text_VsegoListovRadX.Text = "թ"

        'НАИМЕНОВАНИЕ
        Check_Naimenovanie.Checked = True
        Text_NaimenovanieX.Text = "粯粧"
        Text_NaimenovanieY.Text = "壩士"
        Text_NaimenovanieRadX.Text = "ꁿ"

        'НОМЕР СТРАНИЦЫ
        Check_NomerStranici.Checked = True
        Text_NomerStraniciX.Text = "꧖꧘"
        Text_NomerStraniciY.Text = "錒"
        Text_NomerStraniciRadX.Text = "뵆"

        'РЕВИЗИЯ
        Check_Revizia.Checked = False
        Text_ReviziaX.Text = "䊖"
        Text_ReviziaY.Text = "䊖"
        Text_ReviziaRadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User1.Checked = False
        Text_User1X.Text = "䊖"
        Text_User1Y.Text = "䊖"
        Text_User1RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User2.Checked = False
        Text_User2X.Text = "䊖"
        Text_User2Y.Text = "䊖"
        Text_User2RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User3.Checked = False
        Text_User3X.Text = "䊖"
        Text_User3Y.Text = "䊖"
        Text_User3RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User4.Checked = False
        Text_User4X.Text = "䊖"
        Text_User4Y.Text = "䊖"
        Text_User4RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User5.Checked = False
        Text_User5X.Text = "䊖"
        Text_User5Y.Text = "䊖"
        Text_User5RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User6.Checked = False
        Text_User6X.Text = "䊖"
        Text_User6Y.Text = "䊖"
        Text_User6RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User7.Checked = False
        Text_User7X.Text = "䊖"
        Text_User7Y.Text = "䊖"
        Text_User7RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User8.Checked = False
        Text_User8X.Text = "䊖"
        Text_User8Y.Text = "䊖"
        Text_User8RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User9.Checked = False
        Text_User9X.Text = "䊖"
        Text_User9Y.Text = "䊖"
        Text_User9RadX.Text = "䊖"

        'СУЩНОЕ ИМЯ
        Check_User10.Checked = False
        Text_User10X.Text = "䊖"
        Text_User10Y.Text = "䊖"
        Text_User10RadX.Text = "䊖"

        'Отсылаю значение на FormMSG, где его обрабатываю по Субтитлу формы
        FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Blanks are refilled before the save call, so the covered fields are never written to the
        ' configuration file empty. With On Error Resume Next, a failing check is skipped; a failing
        ' save shows its error instead of the save message.
        SubProverkaPustihDannih()
        ' FailININeZapisan is reset immediately before the save routine. Its value after this line
        ' comes only from the save call that follows.
        FailININeZapisan = Nothing
        ' Writing the values is delegated to the INI module. This form only prepares the fields,
        ' and the message is shown after the call returns.
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampUser1()
        'Отсылаю значение на FormMSG, где его обрабатываю по Субтитлу формы
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    ''' <summary>
    ''' A single handler serves all the coordinate, offset and RadY boxes of every element. It
    ''' passes the sender and the same KeyPressEventArgs on unchanged, so any change the ModulAPI
    ''' routine makes to the event applies to the key in the box that raised it. A new coordinate
    ''' box gets the same input rule only if it is added to this Handles list.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifraOdinZapitai_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_StampVisota.KeyPress,
        Text_StampDopusk.KeyPress,
        Text_ShifrX.KeyPress,
        Text_ShifrY.KeyPress,
        Text_ShifrRadX.KeyPress,
        Text_NomerListaX.KeyPress,
        Text_NomerListaY.KeyPress,
        Text_NomerListaRadX.KeyPress,
        Text_VsegoListovX.KeyPress,
        Text_VsegoListovY.KeyPress,
        Text_VsegoListovRadX.KeyPress,
        Text_NaimenovanieX.KeyPress,
        Text_NaimenovanieY.KeyPress,
        Text_NaimenovanieRadX.KeyPress,
        Text_NomerStraniciX.KeyPress,
        Text_NomerStraniciY.KeyPress,
        Text_NomerStraniciRadX.KeyPress,
        Text_ReviziaX.KeyPress,
        Text_ReviziaY.KeyPress,
        Text_ReviziaRadX.KeyPress,
        Text_User1X.KeyPress,
        Text_User1Y.KeyPress,
        Text_User1RadX.KeyPress,
        Text_User2X.KeyPress,
        Text_User2Y.KeyPress,
        Text_User2RadX.KeyPress,
        Text_User3X.KeyPress,
        Text_User3Y.KeyPress,
        Text_User3RadX.KeyPress,
        Text_User4X.KeyPress,
        Text_User4Y.KeyPress,
        Text_User4RadX.KeyPress,
        Text_User5X.KeyPress,
        Text_User5Y.KeyPress,
        Text_User5RadX.KeyPress,
        Text_User6X.KeyPress,
        Text_User6Y.KeyPress,
        Text_User6RadX.KeyPress,
        Text_User7X.KeyPress,
        Text_User7Y.KeyPress,
        Text_User7RadX.KeyPress,
        Text_User8X.KeyPress,
        Text_User8Y.KeyPress,
        Text_User8RadX.KeyPress,
        Text_User9X.KeyPress,
        Text_User9Y.KeyPress,
        Text_User9RadX.KeyPress,
        Text_User10X.KeyPress,
        Text_User10Y.KeyPress,
        Text_User10RadX.KeyPress,
        Text_ShifrRadY.KeyPress,
        Text_User10RadY.KeyPress,
        Text_User9RadY.KeyPress,
        Text_User8RadY.KeyPress,
        Text_User7RadY.KeyPress,
        Text_User6RadY.KeyPress,
        Text_User5RadY.KeyPress,
        Text_User4RadY.KeyPress,
        Text_User3RadY.KeyPress,
        Text_User2RadY.KeyPress,
        Text_NaimenovanieRadY.KeyPress,
        Text_NomerStraniciRadY.KeyPress,
        Text_User1RadY.KeyPress,
        Text_NomerListaRadY.KeyPress,
        Text_ReviziaRadY.KeyPress,
        Text_VsegoListovRadY.KeyPress
        ' Any error raised by the filter is ignored, so the key press event finishes without an
        ' error dialog interrupting typing.
        On Error Resume Next
        Call ModulAPI.AutoTolkoCifraOdinZapitai(sender, e)
    End Sub

End Class
