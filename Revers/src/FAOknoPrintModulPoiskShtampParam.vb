' Caches title-block (stamp) search settings from the settings windows in module fields, then
' turns one stamp type's settings into search regions. SubGetAllParamShtampCoordinati copies every
' check box and number from six frame windows and one table window into the fields.
' SubPoluchitKoordinatiShtamp picks the field set that matches a stamp name, scales and offsets it
' against the frame extents, and writes it into ParamPoiskText. It then calls
' SubPoluchitKoordinatiShtampTablica, which adds the table coordinates. The coordinate subs read
' only the fields, so the reading sub must run first. SubGetFormaParamBlockAtributi separately
' fills ParamAtribut with block attribute names.
Imports System.Math
Imports Revers.ModulAPI

Module FAOknoPrintModulPoiskShtampParam



#Region "Координаты штампов. Рамка"
    'Координаты для титульного листа
    Dim CheckShifrTitul As Boolean
    ''' <summary>
    ''' A module-level Dim keeps these fields private to the module for the whole run, so values
    ''' read by SubGetAllParamShtampCoordinati persist until the next read. The Check flag on the
    ''' line above decides whether SubPoluchitKoordinatiShtamp fills this slot at all. X is scaled
    ''' and subtracted from MaxX, and Y is scaled and added to MinY. RadX and RadY are only
    ''' multiplied by the frame scale, never placed against an edge, so they act as sizes of the
    ''' search area rather than positions.
    ''' </summary>
    Dim TextShifrXTitul, TextShifrYTitul, TextShifrRadXTitul, TextShifrRadYTitul As Double

    ''' <summary>
    ''' Titul slot feeding ParamPoiskText.NomerLista, placed against the bottom-right corner like
    ''' Shifr. With X = 30, Y = 8 and scale 1 on a frame whose MaxX is 420 and MinY is 0, the search
    ''' point lands at (390, 8) when the bottom offset is 0.
    ''' </summary>
    Dim CheckNomerListaTitul As Boolean
    Dim TextNomerListaXTitul, TextNomerListaYTitul, TextNomerListaRadXTitul, TextNomerListaRadYTitul As Double

    ''' <summary>
    ''' Titul slot feeding ParamPoiskText.VsegoListov. The numbers come only from CDbl_Text applied
    ''' to the settings window text. Nothing in this module checks that they are positive or that
    ''' the resulting point falls inside the frame.
    ''' </summary>
    Dim CheckVsegoListovTitul As Boolean
    Dim TextVsegoListovXTitul, TextVsegoListovYTitul, TextVsegoListovRadXTitul, TextVsegoListovRadYTitul As Double

    ''' <summary>
    ''' Titul slot feeding ParamPoiskText.Naimenovanie. Its RadX and RadY are scaled the same way as
    ''' the position, so with a frame scale of 2 a RadX of 50 becomes 100 in drawing units.
    ''' </summary>
    Dim CheckNaimenovanieTitul As Boolean
    Dim TextNaimenovanieXTitul, TextNaimenovanieYTitul, TextNaimenovanieRadXTitul, TextNaimenovanieRadYTitul As Double

    ''' <summary>
    ''' Titul page-number slot. Its Y is measured down from MaxY instead of up from MinY. A Y of 10
    ''' at scale 1 on a frame whose MaxY is 297 gives 287 with no offset, and 282 when the bottom
    ''' offset of 5 applies.
    ''' </summary>
    Dim CheckNomerStraniciTitul As Boolean
    Dim TextNomerStraniciXTitul, TextNomerStraniciYTitul, TextNomerStraniciRadXTitul, TextNomerStraniciRadYTitul As Double

    ''' <summary>
    ''' Titul slot feeding ParamPoiskText.Revizia. It is placed from MaxX and MinY like Shifr, with
    ''' the bottom offset added to Y before scaling.
    ''' </summary>
    Dim CheckReviziaTitul As Boolean
    Dim TextReviziaXTitul, TextReviziaYTitul, TextReviziaRadXTitul, TextReviziaRadYTitul As Double

    ''' <summary>
    ''' Each stamp type carries ten extra slots, User1 to User10, beside the six named ones. They
    ''' take part only in the frame search: the table region below declares no User fields, and
    ''' SubPoluchitKoordinatiShtampTablica writes only the six named slots.
    ''' </summary>
    Dim CheckUser1Titul As Boolean
    Dim TextUser1XTitul, TextUser1YTitul, TextUser1RadXTitul, TextUser1RadYTitul As Double

    ''' <summary>
    ''' Second extra Titul slot, feeding ParamPoiskText.User2. Its Check, X, Y, RadX and RadY follow
    ''' the same rules as every other frame slot.
    ''' </summary>
    Dim CheckUser2Titul As Boolean
    Dim TextUser2XTitul, TextUser2YTitul, TextUser2RadXTitul, TextUser2RadYTitul As Double

    Dim CheckUser3Titul As Boolean
    Dim TextUser3XTitul, TextUser3YTitul, TextUser3RadXTitul, TextUser3RadYTitul As Double

    Dim CheckUser4Titul As Boolean
    Dim TextUser4XTitul, TextUser4YTitul, TextUser4RadXTitul, TextUser4RadYTitul As Double

    Dim CheckUser5Titul As Boolean
    Dim TextUser5XTitul, TextUser5YTitul, TextUser5RadXTitul, TextUser5RadYTitul As Double

    Dim CheckUser6Titul As Boolean
    Dim TextUser6XTitul, TextUser6YTitul, TextUser6RadXTitul, TextUser6RadYTitul As Double

    Dim CheckUser7Titul As Boolean
    Dim TextUser7XTitul, TextUser7YTitul, TextUser7RadXTitul, TextUser7RadYTitul As Double

    Dim CheckUser8Titul As Boolean
    Dim TextUser8XTitul, TextUser8YTitul, TextUser8RadXTitul, TextUser8RadYTitul As Double

    Dim CheckUser9Titul As Boolean
    Dim TextUser9XTitul, TextUser9YTitul, TextUser9RadXTitul, TextUser9RadYTitul As Double

    Dim CheckUser10Titul As Boolean
    ''' <summary>
    ''' User10 ends the sixteen slots of a frame stamp type (six named plus ten extra). A further
    ''' slot would need a field group here for each stamp type, a read block in every With of
    ''' SubGetAllParamShtampCoordinati, and an If block in every stamp branch of
    ''' SubPoluchitKoordinatiShtamp.
    ''' </summary>
    Dim TextUser10XTitul, TextUser10YTitul, TextUser10RadXTitul, TextUser10RadYTitul As Double

    '_________________________________________

    'Координаты для Формы3
    Dim CheckShifrForm3 As Boolean
    ''' <summary>
    ''' Form 3 frame slots. They are filled from FOknoNastrShtampF3 and used only when the stamp
    ''' name is "Форма 3". The meaning matches the Titul set: X from the right edge, Y from the
    ''' bottom, RadX and RadY as sizes.
    ''' </summary>
    Dim TextShifrXForm3, TextShifrYForm3, TextShifrRadXForm3, TextShifrRadYForm3 As Double

    Dim CheckNomerListaForm3 As Boolean
    Dim TextNomerListaXForm3, TextNomerListaYForm3, TextNomerListaRadXForm3, TextNomerListaRadYForm3 As Double

    Dim CheckVsegoListovForm3 As Boolean
    Dim TextVsegoListovXForm3, TextVsegoListovYForm3, TextVsegoListovRadXForm3, TextVsegoListovRadYForm3 As Double

    Dim CheckNaimenovanieForm3 As Boolean
    Dim TextNaimenovanieXForm3, TextNaimenovanieYForm3, TextNaimenovanieRadXForm3, TextNaimenovanieRadYForm3 As Double

    Dim CheckNomerStraniciForm3 As Boolean
    ''' <summary>
    ''' For Форма 3 the page-number Y is subtracted from MaxY without the bottom offset. With Y =
    ''' 10, scale 1, MaxY = 297 and the "Снизу всего листа" option, this point stays at 287, while
    ''' the other Form 3 slots move up by 5 scaled units.
    ''' </summary>
    Dim TextNomerStraniciXForm3, TextNomerStraniciYForm3, TextNomerStraniciRadXForm3, TextNomerStraniciRadYForm3 As Double

    Dim CheckReviziaForm3 As Boolean
    Dim TextReviziaXForm3, TextReviziaYForm3, TextReviziaRadXForm3, TextReviziaRadYForm3 As Double

    Dim CheckUser1Form3 As Boolean
    ''' <summary>
    ''' Form 3 extra slots. Each is copied into ParamPoiskText only when its Check flag is True, so
    ''' an unchecked slot leaves ParamPoiskText.UserN as the reset at the start of
    ''' SubPoluchitKoordinatiShtamp left it.
    ''' </summary>
    Dim TextUser1XForm3, TextUser1YForm3, TextUser1RadXForm3, TextUser1RadYForm3 As Double

    Dim CheckUser2Form3 As Boolean
    Dim TextUser2XForm3, TextUser2YForm3, TextUser2RadXForm3, TextUser2RadYForm3 As Double

    Dim CheckUser3Form3 As Boolean
    Dim TextUser3XForm3, TextUser3YForm3, TextUser3RadXForm3, TextUser3RadYForm3 As Double

    Dim CheckUser4Form3 As Boolean
    Dim TextUser4XForm3, TextUser4YForm3, TextUser4RadXForm3, TextUser4RadYForm3 As Double

    Dim CheckUser5Form3 As Boolean
    Dim TextUser5XForm3, TextUser5YForm3, TextUser5RadXForm3, TextUser5RadYForm3 As Double

    Dim CheckUser6Form3 As Boolean
    Dim TextUser6XForm3, TextUser6YForm3, TextUser6RadXForm3, TextUser6RadYForm3 As Double

    Dim CheckUser7Form3 As Boolean
    Dim TextUser7XForm3, TextUser7YForm3, TextUser7RadXForm3, TextUser7RadYForm3 As Double

    Dim CheckUser8Form3 As Boolean
    Dim TextUser8XForm3, TextUser8YForm3, TextUser8RadXForm3, TextUser8RadYForm3 As Double

    Dim CheckUser9Form3 As Boolean
    Dim TextUser9XForm3, TextUser9YForm3, TextUser9RadXForm3, TextUser9RadYForm3 As Double

    Dim CheckUser10Form3 As Boolean
    Dim TextUser10XForm3, TextUser10YForm3, TextUser10RadXForm3, TextUser10RadYForm3 As Double

    '____________________________________

    'Координаты для Формы5
    Dim CheckShifrForm5 As Boolean
    ''' <summary>
    ''' Form 5 frame slots, read from FOknoNastrShtampF5 and chosen by the stamp name "Форма 5".
    ''' </summary>
    Dim TextShifrXForm5, TextShifrYForm5, TextShifrRadXForm5, TextShifrRadYForm5 As Double

    Dim CheckNomerListaForm5 As Boolean
    Dim TextNomerListaXForm5, TextNomerListaYForm5, TextNomerListaRadXForm5, TextNomerListaRadYForm5 As Double

    Dim CheckVsegoListovForm5 As Boolean
    Dim TextVsegoListovXForm5, TextVsegoListovYForm5, TextVsegoListovRadXForm5, TextVsegoListovRadYForm5 As Double

    Dim CheckNaimenovanieForm5 As Boolean
    Dim TextNaimenovanieXForm5, TextNaimenovanieYForm5, TextNaimenovanieRadXForm5, TextNaimenovanieRadYForm5 As Double

    Dim CheckNomerStraniciForm5 As Boolean
    ''' <summary>
    ''' Form 5 page number: measured down from MaxY with the bottom offset included. Y = 10, scale
    ''' 1, MaxY = 297 and offset 5 give 282, which differs from Form 3, where the offset is left
    ''' out.
    ''' </summary>
    Dim TextNomerStraniciXForm5, TextNomerStraniciYForm5, TextNomerStraniciRadXForm5, TextNomerStraniciRadYForm5 As Double

    Dim CheckReviziaForm5 As Boolean
    Dim TextReviziaXForm5, TextReviziaYForm5, TextReviziaRadXForm5, TextReviziaRadYForm5 As Double

    Dim CheckUser1Form5 As Boolean
    Dim TextUser1XForm5, TextUser1YForm5, TextUser1RadXForm5, TextUser1RadYForm5 As Double

    Dim CheckUser2Form5 As Boolean
    Dim TextUser2XForm5, TextUser2YForm5, TextUser2RadXForm5, TextUser2RadYForm5 As Double

    Dim CheckUser3Form5 As Boolean
    Dim TextUser3XForm5, TextUser3YForm5, TextUser3RadXForm5, TextUser3RadYForm5 As Double

    Dim CheckUser4Form5 As Boolean
    Dim TextUser4XForm5, TextUser4YForm5, TextUser4RadXForm5, TextUser4RadYForm5 As Double

    Dim CheckUser5Form5 As Boolean
    Dim TextUser5XForm5, TextUser5YForm5, TextUser5RadXForm5, TextUser5RadYForm5 As Double

    Dim CheckUser6Form5 As Boolean
    Dim TextUser6XForm5, TextUser6YForm5, TextUser6RadXForm5, TextUser6RadYForm5 As Double

    Dim CheckUser7Form5 As Boolean
    Dim TextUser7XForm5, TextUser7YForm5, TextUser7RadXForm5, TextUser7RadYForm5 As Double

    Dim CheckUser8Form5 As Boolean
    Dim TextUser8XForm5, TextUser8YForm5, TextUser8RadXForm5, TextUser8RadYForm5 As Double

    Dim CheckUser9Form5 As Boolean
    Dim TextUser9XForm5, TextUser9YForm5, TextUser9RadXForm5, TextUser9RadYForm5 As Double

    Dim CheckUser10Form5 As Boolean
    Dim TextUser10XForm5, TextUser10YForm5, TextUser10RadXForm5, TextUser10RadYForm5 As Double

    '____________________________________

    'Координаты для Формы6
    Dim CheckShifrForm6 As Boolean
    ''' <summary>
    ''' Form 6 frame slots, read from FOknoNastrShtampF6 and chosen by the stamp name "Форма 6".
    ''' Their formulas match Form 5 slot for slot.
    ''' </summary>
    Dim TextShifrXForm6, TextShifrYForm6, TextShifrRadXForm6, TextShifrRadYForm6 As Double

    Dim CheckNomerListaForm6 As Boolean
    Dim TextNomerListaXForm6, TextNomerListaYForm6, TextNomerListaRadXForm6, TextNomerListaRadYForm6 As Double

    Dim CheckVsegoListovForm6 As Boolean
    Dim TextVsegoListovXForm6, TextVsegoListovYForm6, TextVsegoListovRadXForm6, TextVsegoListovRadYForm6 As Double

    Dim CheckNaimenovanieForm6 As Boolean
    Dim TextNaimenovanieXForm6, TextNaimenovanieYForm6, TextNaimenovanieRadXForm6, TextNaimenovanieRadYForm6 As Double

    Dim CheckNomerStraniciForm6 As Boolean
    ''' <summary>
    ''' Form 6 page number, placed like Form 5: MaxY minus (Y + offset) times the scale.
    ''' </summary>
    Dim TextNomerStraniciXForm6, TextNomerStraniciYForm6, TextNomerStraniciRadXForm6, TextNomerStraniciRadYForm6 As Double

    Dim CheckReviziaForm6 As Boolean
    Dim TextReviziaXForm6, TextReviziaYForm6, TextReviziaRadXForm6, TextReviziaRadYForm6 As Double

    Dim CheckUser1Form6 As Boolean
    Dim TextUser1XForm6, TextUser1YForm6, TextUser1RadXForm6, TextUser1RadYForm6 As Double

    Dim CheckUser2Form6 As Boolean
    Dim TextUser2XForm6, TextUser2YForm6, TextUser2RadXForm6, TextUser2RadYForm6 As Double

    Dim CheckUser3Form6 As Boolean
    Dim TextUser3XForm6, TextUser3YForm6, TextUser3RadXForm6, TextUser3RadYForm6 As Double

    Dim CheckUser4Form6 As Boolean
    Dim TextUser4XForm6, TextUser4YForm6, TextUser4RadXForm6, TextUser4RadYForm6 As Double

    Dim CheckUser5Form6 As Boolean
    Dim TextUser5XForm6, TextUser5YForm6, TextUser5RadXForm6, TextUser5RadYForm6 As Double

    Dim CheckUser6Form6 As Boolean
    Dim TextUser6XForm6, TextUser6YForm6, TextUser6RadXForm6, TextUser6RadYForm6 As Double

    Dim CheckUser7Form6 As Boolean
    Dim TextUser7XForm6, TextUser7YForm6, TextUser7RadXForm6, TextUser7RadYForm6 As Double

    Dim CheckUser8Form6 As Boolean
    Dim TextUser8XForm6, TextUser8YForm6, TextUser8RadXForm6, TextUser8RadYForm6 As Double

    Dim CheckUser9Form6 As Boolean
    Dim TextUser9XForm6, TextUser9YForm6, TextUser9RadXForm6, TextUser9RadYForm6 As Double

    Dim CheckUser10Form6 As Boolean
    Dim TextUser10XForm6, TextUser10YForm6, TextUser10RadXForm6, TextUser10RadYForm6 As Double

    '____________________________________

    'Координаты для Доп форма1
    Dim CheckShifrUser1 As Boolean
    ''' <summary>
    ''' Slots of the first extra stamp type, read from FOknoNastrShtampFUser1 and selected by the
    ''' stamp name "ФормаUser 1". The trailing User1 names the stamp type. In a name such as
    ''' TextUser1XUser1, the first User1 is that type's first extra slot.
    ''' </summary>
    Dim TextShifrXUser1, TextShifrYUser1, TextShifrRadXUser1, TextShifrRadYUser1 As Double

    Dim CheckNomerListaUser1 As Boolean
    Dim TextNomerListaXUser1, TextNomerListaYUser1, TextNomerListaRadXUser1, TextNomerListaRadYUser1 As Double

    Dim CheckVsegoListovUser1 As Boolean
    Dim TextVsegoListovXUser1, TextVsegoListovYUser1, TextVsegoListovRadXUser1, TextVsegoListovRadYUser1 As Double

    Dim CheckNaimenovanieUser1 As Boolean
    Dim TextNaimenovanieXUser1, TextNaimenovanieYUser1, TextNaimenovanieRadXUser1, TextNaimenovanieRadYUser1 As Double

    Dim CheckNomerStraniciUser1 As Boolean
    Dim TextNomerStraniciXUser1, TextNomerStraniciYUser1, TextNomerStraniciRadXUser1, TextNomerStraniciRadYUser1 As Double

    Dim CheckReviziaUser1 As Boolean
    Dim TextReviziaXUser1, TextReviziaYUser1, TextReviziaRadXUser1, TextReviziaRadYUser1 As Double

    Dim CheckUser1User1 As Boolean
    ''' <summary>
    ''' First extra slot of the first extra stamp type. It feeds ParamPoiskText.User1 only when the
    ''' stamp name is "ФормаUser 1".
    ''' </summary>
    Dim TextUser1XUser1, TextUser1YUser1, TextUser1RadXUser1, TextUser1RadYUser1 As Double

    Dim CheckUser2User1 As Boolean
    Dim TextUser2XUser1, TextUser2YUser1, TextUser2RadXUser1, TextUser2RadYUser1 As Double

    Dim CheckUser3User1 As Boolean
    Dim TextUser3XUser1, TextUser3YUser1, TextUser3RadXUser1, TextUser3RadYUser1 As Double

    Dim CheckUser4User1 As Boolean
    Dim TextUser4XUser1, TextUser4YUser1, TextUser4RadXUser1, TextUser4RadYUser1 As Double

    Dim CheckUser5User1 As Boolean
    Dim TextUser5XUser1, TextUser5YUser1, TextUser5RadXUser1, TextUser5RadYUser1 As Double

    Dim CheckUser6User1 As Boolean
    Dim TextUser6XUser1, TextUser6YUser1, TextUser6RadXUser1, TextUser6RadYUser1 As Double

    Dim CheckUser7User1 As Boolean
    Dim TextUser7XUser1, TextUser7YUser1, TextUser7RadXUser1, TextUser7RadYUser1 As Double

    Dim CheckUser8User1 As Boolean
    Dim TextUser8XUser1, TextUser8YUser1, TextUser8RadXUser1, TextUser8RadYUser1 As Double

    Dim CheckUser9User1 As Boolean
    Dim TextUser9XUser1, TextUser9YUser1, TextUser9RadXUser1, TextUser9RadYUser1 As Double

    Dim CheckUser10User1 As Boolean
    Dim TextUser10XUser1, TextUser10YUser1, TextUser10RadXUser1, TextUser10RadYUser1 As Double

    '_________________________________________

    'Координаты для Доп Формы2
    Dim CheckShifrUser2 As Boolean
    ''' <summary>
    ''' Slots of the second extra stamp type, read from FOknoNastrShtampFUser2 and selected by
    ''' "ФормаUser 2". That string has no space between Форма and User.
    ''' </summary>
    Dim TextShifrXUser2, TextShifrYUser2, TextShifrRadXUser2, TextShifrRadYUser2 As Double

    Dim CheckNomerListaUser2 As Boolean
    Dim TextNomerListaXUser2, TextNomerListaYUser2, TextNomerListaRadXUser2, TextNomerListaRadYUser2 As Double

    Dim CheckVsegoListovUser2 As Boolean
    Dim TextVsegoListovXUser2, TextVsegoListovYUser2, TextVsegoListovRadXUser2, TextVsegoListovRadYUser2 As Double

    Dim CheckNaimenovanieUser2 As Boolean
    Dim TextNaimenovanieXUser2, TextNaimenovanieYUser2, TextNaimenovanieRadXUser2, TextNaimenovanieRadYUser2 As Double

    Dim CheckNomerStraniciUser2 As Boolean
    Dim TextNomerStraniciXUser2, TextNomerStraniciYUser2, TextNomerStraniciRadXUser2, TextNomerStraniciRadYUser2 As Double

    Dim CheckReviziaUser2 As Boolean
    Dim TextReviziaXUser2, TextReviziaYUser2, TextReviziaRadXUser2, TextReviziaRadYUser2 As Double

    Dim CheckUser1User2 As Boolean
    Dim TextUser1XUser2, TextUser1YUser2, TextUser1RadXUser2, TextUser1RadYUser2 As Double

    Dim CheckUser2User2 As Boolean
    Dim TextUser2XUser2, TextUser2YUser2, TextUser2RadXUser2, TextUser2RadYUser2 As Double

    Dim CheckUser3User2 As Boolean
    Dim TextUser3XUser2, TextUser3YUser2, TextUser3RadXUser2, TextUser3RadYUser2 As Double

    Dim CheckUser4User2 As Boolean
    Dim TextUser4XUser2, TextUser4YUser2, TextUser4RadXUser2, TextUser4RadYUser2 As Double

    Dim CheckUser5User2 As Boolean
    Dim TextUser5XUser2, TextUser5YUser2, TextUser5RadXUser2, TextUser5RadYUser2 As Double

    Dim CheckUser6User2 As Boolean
    Dim TextUser6XUser2, TextUser6YUser2, TextUser6RadXUser2, TextUser6RadYUser2 As Double

    Dim CheckUser7User2 As Boolean
    Dim TextUser7XUser2, TextUser7YUser2, TextUser7RadXUser2, TextUser7RadYUser2 As Double

    Dim CheckUser8User2 As Boolean
    Dim TextUser8XUser2, TextUser8YUser2, TextUser8RadXUser2, TextUser8RadYUser2 As Double

    Dim CheckUser9User2 As Boolean
    Dim TextUser9XUser2, TextUser9YUser2, TextUser9RadXUser2, TextUser9RadYUser2 As Double

    Dim CheckUser10User2 As Boolean
    Dim TextUser10XUser2, TextUser10YUser2, TextUser10RadXUser2, TextUser10RadYUser2 As Double

#End Region


#Region "Координаты штампов. Таблица"
    'Координаты для титульного листа

    Dim TablCheckShifrTitul As Boolean
    ''' <summary>
    ''' Table coordinates for the Titul stamp. Each of the six named slots has one check flag and an
    ''' X, Y pair, with no Rad sizes. They are copied into ParamPoiskText as they are, without the
    ''' frame scale or bottom offset the frame slots receive.
    ''' </summary>
    Dim TablTextShifrXTitul, TablTextShifrYTitul As Double

    Dim TablCheckNomerListaTitul As Boolean
    ''' <summary>
    ''' Titul table point for NomerLista. It is copied into NomerLista.CoordXTabl and CoordYTabl
    ''' without change.
    ''' </summary>
    Dim TablTextNomerListaXTitul, TablTextNomerListaYTitul As Double

    Dim TablCheckVsegoListovTitul As Boolean
    Dim TablTextVsegoListovXTitul, TablTextVsegoListovYTitul As Double

    Dim TablCheckNaimenovanieTitul As Boolean
    Dim TablTextNaimenovanieXTitul, TablTextNaimenovanieYTitul As Double

    Dim TablCheckNomerStraniciTitul As Boolean
    ''' <summary>
    ''' Titul table point for the page number. Unlike the frame page number, it gets no top-edge
    ''' handling; its Y is copied like every other table Y.
    ''' </summary>
    Dim TablTextNomerStraniciXTitul, TablTextNomerStraniciYTitul As Double

    Dim TablCheckReviziaTitul As Boolean
    ''' <summary>
    ''' Titul table point for Revizia, the last of the six table slots each stamp type has.
    ''' </summary>
    Dim TablTextReviziaXTitul, TablTextReviziaYTitul As Double

    '____________________________________

    'Координаты для форм3
    Dim TablCheckShifrForm3 As Boolean
    ''' <summary>
    ''' Form 3 table slots. Like all table fields, they are read from the single window
    ''' FOknoNastrShtampTablica, whose control names end in the stamp type, for example
    ''' Text_ShifrXForm3.
    ''' </summary>
    Dim TablTextShifrXForm3, TablTextShifrYForm3 As Double

    Dim TablCheckNomerListaForm3 As Boolean
    Dim TablTextNomerListaXForm3, TablTextNomerListaYForm3 As Double

    Dim TablCheckVsegoListovForm3 As Boolean
    Dim TablTextVsegoListovXForm3, TablTextVsegoListovYForm3 As Double

    Dim TablCheckNaimenovanieForm3 As Boolean
    Dim TablTextNaimenovanieXForm3, TablTextNaimenovanieYForm3 As Double

    Dim TablCheckNomerStraniciForm3 As Boolean
    Dim TablTextNomerStraniciXForm3, TablTextNomerStraniciYForm3 As Double

    Dim TablCheckReviziaForm3 As Boolean
    Dim TablTextReviziaXForm3, TablTextReviziaYForm3 As Double

    '____________________________________

    'Координаты для форм5

    Dim TablCheckShifrForm5 As Boolean
    ''' <summary>
    ''' Form 5 table slots, read from the controls ending in Form5 on the table window.
    ''' </summary>
    Dim TablTextShifrXForm5, TablTextShifrYForm5 As Double

    Dim TablCheckNomerListaForm5 As Boolean
    Dim TablTextNomerListaXForm5, TablTextNomerListaYForm5 As Double

    Dim TablCheckVsegoListovForm5 As Boolean
    Dim TablTextVsegoListovXForm5, TablTextVsegoListovYForm5 As Double

    Dim TablCheckNaimenovanieForm5 As Boolean
    Dim TablTextNaimenovanieXForm5, TablTextNaimenovanieYForm5 As Double

    Dim TablCheckNomerStraniciForm5 As Boolean
    Dim TablTextNomerStraniciXForm5, TablTextNomerStraniciYForm5 As Double

    Dim TablCheckReviziaForm5 As Boolean
    Dim TablTextReviziaXForm5, TablTextReviziaYForm5 As Double

    '____________________________________

    'Координаты для форм6
    Dim TablCheckShifrForm6 As Boolean
    ''' <summary>
    ''' Form 6 table slots, read from the controls ending in Form6 on the table window.
    ''' </summary>
    Dim TablTextShifrXForm6, TablTextShifrYForm6 As Double

    Dim TablCheckNomerListaForm6 As Boolean
    Dim TablTextNomerListaXForm6, TablTextNomerListaYForm6 As Double

    Dim TablCheckVsegoListovForm6 As Boolean
    Dim TablTextVsegoListovXForm6, TablTextVsegoListovYForm6 As Double

    Dim TablCheckNaimenovanieForm6 As Boolean
    Dim TablTextNaimenovanieXForm6, TablTextNaimenovanieYForm6 As Double

    Dim TablCheckNomerStraniciForm6 As Boolean
    Dim TablTextNomerStraniciXForm6, TablTextNomerStraniciYForm6 As Double

    Dim TablCheckReviziaForm6 As Boolean
    Dim TablTextReviziaXForm6, TablTextReviziaYForm6 As Double

    '____________________________________

    'Координаты для dop форм1
    Dim TablCheckShifrUser1 As Boolean
    ''' <summary>
    ''' Table slots of the first extra stamp type, applied when the stamp name is "ФормаUser 1".
    ''' </summary>
    Dim TablTextShifrXUser1, TablTextShifrYUser1 As Double

    Dim TablCheckNomerListaUser1 As Boolean
    Dim TablTextNomerListaXUser1, TablTextNomerListaYUser1 As Double

    Dim TablCheckVsegoListovUser1 As Boolean
    Dim TablTextVsegoListovXUser1, TablTextVsegoListovYUser1 As Double

    Dim TablCheckNaimenovanieUser1 As Boolean
    Dim TablTextNaimenovanieXUser1, TablTextNaimenovanieYUser1 As Double

    Dim TablCheckNomerStraniciUser1 As Boolean
    Dim TablTextNomerStraniciXUser1, TablTextNomerStraniciYUser1 As Double

    Dim TablCheckReviziaUser1 As Boolean
    Dim TablTextReviziaXUser1, TablTextReviziaYUser1 As Double

    '____________________________________
    'Координаты для dop форм2
    Dim TablCheckShifrUser2 As Boolean
    ''' <summary>
    ''' Table slots of the second extra stamp type, applied when the stamp name is "ФормаUser 2".
    ''' </summary>
    Dim TablTextShifrXUser2, TablTextShifrYUser2 As Double

    Dim TablCheckNomerListaUser2 As Boolean
    Dim TablTextNomerListaXUser2, TablTextNomerListaYUser2 As Double

    Dim TablCheckVsegoListovUser2 As Boolean
    Dim TablTextVsegoListovXUser2, TablTextVsegoListovYUser2 As Double

    Dim TablCheckNaimenovanieUser2 As Boolean
    Dim TablTextNaimenovanieXUser2, TablTextNaimenovanieYUser2 As Double

    Dim TablCheckNomerStraniciUser2 As Boolean
    Dim TablTextNomerStraniciXUser2, TablTextNomerStraniciYUser2 As Double

    Dim TablCheckReviziaUser2 As Boolean
    Dim TablTextReviziaXUser2, TablTextReviziaYUser2 As Double

    '________

#End Region
    ''' <summary>
    ''' Copies every check box and numeric box of the six frame windows and the table window into
    ''' the module fields. Call it after the settings change and before SubPoluchitKoordinatiShtamp,
    ''' which reads only these fields and never the windows. It returns nothing and reports no
    ''' failure. A box that cannot be read or converted leaves its field unchanged.
    ''' </summary>
    Public Sub SubGetAllParamShtampCoordinati()


        ' Under On Error Resume Next a statement that raises an error is skipped. If a control
        ' read or CDbl_Text fails, the field on the left is not assigned and keeps its value from
        ' the previous run (False or 0 on the first run), and the remaining fields are still read.
        On Error Resume Next
        ' All six frame windows expose the same control names (Check_Shifr, Text_ShifrX and so
        ' on). That is why the six With blocks differ only in their target fields, and why a
        ' control renamed on one window must be renamed on all.
        With FOknoNastrShtampFTitul
#Region "Координаты рамки"
            'титулбьный лист
            CheckShifrTitul = .Check_Shifr.Checked
            ' CDbl_Text turns the box text into a Double. What it returns for empty or non-numeric
            ' text is up to that helper. Any error it raises is absorbed by On Error Resume Next,
            ' leaving the previous value in place.
            TextShifrXTitul = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYTitul = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXTitul = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYTitul = CDbl_Text(.Text_ShifrRadY.Text)

            ' The check box value is stored as it is. An unchecked slot still has its numbers read
            ' on the following lines, but SubPoluchitKoordinatiShtamp ignores them.
            CheckNomerListaTitul = .Check_NomerLista.Checked
            TextNomerListaXTitul = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYTitul = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXTitul = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYTitul = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovTitul = .Check_VsegoListov.Checked
            TextVsegoListovXTitul = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYTitul = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXTitul = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYTitul = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieTitul = .Check_Naimenovanie.Checked
            TextNaimenovanieXTitul = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYTitul = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXTitul = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYTitul = CDbl_Text(.Text_NaimenovanieRadY.Text)

            ' The page-number Y read here is later measured down from MaxY, not up from MinY. The
            ' same number in this box therefore means a different place than in the other Y boxes
            ' of the window.
            CheckNomerStraniciTitul = .Check_NomerStranici.Checked
            TextNomerStraniciXTitul = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYTitul = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXTitul = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYTitul = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaTitul = .Check_Revizia.Checked
            TextReviziaXTitul = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYTitul = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXTitul = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYTitul = CDbl_Text(.Text_ReviziaRadY.Text)

            ' The ten User boxes on the window feed the ten extra slots. They are read even when
            ' their check box is off, so unchecked slots keep their last numbers.
            CheckUser1Titul = .Check_User1.Checked
            TextUser1XTitul = CDbl_Text(.Text_User1X.Text)
            TextUser1YTitul = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXTitul = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYTitul = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2Titul = .Check_User2.Checked
            TextUser2XTitul = CDbl_Text(.Text_User2X.Text)
            TextUser2YTitul = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXTitul = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYTitul = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3Titul = .Check_User3.Checked
            TextUser3XTitul = CDbl_Text(.Text_User3X.Text)
            TextUser3YTitul = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXTitul = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYTitul = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4Titul = .Check_User4.Checked
            TextUser4XTitul = CDbl_Text(.Text_User4X.Text)
            TextUser4YTitul = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXTitul = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYTitul = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5Titul = .Check_User5.Checked
            TextUser5XTitul = CDbl_Text(.Text_User5X.Text)
            TextUser5YTitul = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXTitul = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYTitul = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6Titul = .Check_User6.Checked
            TextUser6XTitul = CDbl_Text(.Text_User6X.Text)
            TextUser6YTitul = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXTitul = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYTitul = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7Titul = .Check_User7.Checked
            TextUser7XTitul = CDbl_Text(.Text_User7X.Text)
            TextUser7YTitul = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXTitul = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYTitul = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8Titul = .Check_User8.Checked
            TextUser8XTitul = CDbl_Text(.Text_User8X.Text)
            TextUser8YTitul = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXTitul = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYTitul = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9Titul = .Check_User9.Checked
            TextUser9XTitul = CDbl_Text(.Text_User9X.Text)
            TextUser9YTitul = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXTitul = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYTitul = CDbl_Text(.Text_User9RadY.Text)

            ' Last Titul slot. The Titul With block ends after it, and the Form 3 window is read
            ' next.
            CheckUser10Titul = .Check_User10.Checked
            TextUser10XTitul = CDbl_Text(.Text_User10X.Text)
            TextUser10YTitul = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXTitul = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYTitul = CDbl_Text(.Text_User10RadY.Text)

#End Region

        End With

        'Форма3
        With FOknoNastrShtampF3
            ' Form 3 window, with the same control names, stored into the Form3 fields. Because
            ' errors resume at the next statement, a failure in the Titul block does not stop this
            ' block from being read.
            CheckShifrForm3 = .Check_Shifr.Checked
            TextShifrXForm3 = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYForm3 = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXForm3 = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYForm3 = CDbl_Text(.Text_ShifrRadY.Text)

            CheckNomerListaForm3 = .Check_NomerLista.Checked
            TextNomerListaXForm3 = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYForm3 = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXForm3 = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYForm3 = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovForm3 = .Check_VsegoListov.Checked
            TextVsegoListovXForm3 = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYForm3 = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXForm3 = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYForm3 = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieForm3 = .Check_Naimenovanie.Checked
            TextNaimenovanieXForm3 = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYForm3 = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXForm3 = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYForm3 = CDbl_Text(.Text_NaimenovanieRadY.Text)

            ' Form 3 page-number boxes. In SubPoluchitKoordinatiShtamp this Y is subtracted from
            ' MaxY without the bottom offset.
            CheckNomerStraniciForm3 = .Check_NomerStranici.Checked
            TextNomerStraniciXForm3 = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYForm3 = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXForm3 = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYForm3 = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaForm3 = .Check_Revizia.Checked
            TextReviziaXForm3 = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYForm3 = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXForm3 = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYForm3 = CDbl_Text(.Text_ReviziaRadY.Text)

            ' Form 3 extra slots, read in the same order as on every other frame window.
            CheckUser1Form3 = .Check_User1.Checked
            TextUser1XForm3 = CDbl_Text(.Text_User1X.Text)
            TextUser1YForm3 = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXForm3 = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYForm3 = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2Form3 = .Check_User2.Checked
            TextUser2XForm3 = CDbl_Text(.Text_User2X.Text)
            TextUser2YForm3 = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXForm3 = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYForm3 = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3Form3 = .Check_User3.Checked
            TextUser3XForm3 = CDbl_Text(.Text_User3X.Text)
            TextUser3YForm3 = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXForm3 = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYForm3 = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4Form3 = .Check_User4.Checked
            TextUser4XForm3 = CDbl_Text(.Text_User4X.Text)
            TextUser4YForm3 = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXForm3 = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYForm3 = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5Form3 = .Check_User5.Checked
            TextUser5XForm3 = CDbl_Text(.Text_User5X.Text)
            TextUser5YForm3 = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXForm3 = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYForm3 = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6Form3 = .Check_User6.Checked
            TextUser6XForm3 = CDbl_Text(.Text_User6X.Text)
            TextUser6YForm3 = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXForm3 = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYForm3 = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7Form3 = .Check_User7.Checked
            TextUser7XForm3 = CDbl_Text(.Text_User7X.Text)
            TextUser7YForm3 = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXForm3 = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYForm3 = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8Form3 = .Check_User8.Checked
            TextUser8XForm3 = CDbl_Text(.Text_User8X.Text)
            TextUser8YForm3 = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXForm3 = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYForm3 = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9Form3 = .Check_User9.Checked
            TextUser9XForm3 = CDbl_Text(.Text_User9X.Text)
            TextUser9YForm3 = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXForm3 = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYForm3 = CDbl_Text(.Text_User9RadY.Text)

            CheckUser10Form3 = .Check_User10.Checked
            TextUser10XForm3 = CDbl_Text(.Text_User10X.Text)
            TextUser10YForm3 = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXForm3 = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYForm3 = CDbl_Text(.Text_User10RadY.Text)

        End With

        'Форма5
        With FOknoNastrShtampF5
            ' Form 5 window, stored into the Form5 fields.
            CheckShifrForm5 = .Check_Shifr.Checked
            TextShifrXForm5 = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYForm5 = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXForm5 = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYForm5 = CDbl_Text(.Text_ShifrRadY.Text)

            CheckNomerListaForm5 = .Check_NomerLista.Checked
            TextNomerListaXForm5 = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYForm5 = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXForm5 = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYForm5 = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovForm5 = .Check_VsegoListov.Checked
            TextVsegoListovXForm5 = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYForm5 = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXForm5 = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYForm5 = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieForm5 = .Check_Naimenovanie.Checked
            TextNaimenovanieXForm5 = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYForm5 = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXForm5 = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYForm5 = CDbl_Text(.Text_NaimenovanieRadY.Text)

            ' Form 5 page-number boxes. This Y is later subtracted from MaxY together with the
            ' bottom offset.
            CheckNomerStraniciForm5 = .Check_NomerStranici.Checked
            TextNomerStraniciXForm5 = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYForm5 = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXForm5 = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYForm5 = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaForm5 = .Check_Revizia.Checked
            TextReviziaXForm5 = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYForm5 = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXForm5 = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYForm5 = CDbl_Text(.Text_ReviziaRadY.Text)

            CheckUser1Form5 = .Check_User1.Checked
            TextUser1XForm5 = CDbl_Text(.Text_User1X.Text)
            TextUser1YForm5 = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXForm5 = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYForm5 = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2Form5 = .Check_User2.Checked
            TextUser2XForm5 = CDbl_Text(.Text_User2X.Text)
            TextUser2YForm5 = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXForm5 = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYForm5 = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3Form5 = .Check_User3.Checked
            TextUser3XForm5 = CDbl_Text(.Text_User3X.Text)
            TextUser3YForm5 = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXForm5 = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYForm5 = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4Form5 = .Check_User4.Checked
            TextUser4XForm5 = CDbl_Text(.Text_User4X.Text)
            TextUser4YForm5 = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXForm5 = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYForm5 = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5Form5 = .Check_User5.Checked
            TextUser5XForm5 = CDbl_Text(.Text_User5X.Text)
            TextUser5YForm5 = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXForm5 = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYForm5 = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6Form5 = .Check_User6.Checked
            TextUser6XForm5 = CDbl_Text(.Text_User6X.Text)
            TextUser6YForm5 = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXForm5 = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYForm5 = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7Form5 = .Check_User7.Checked
            TextUser7XForm5 = CDbl_Text(.Text_User7X.Text)
            TextUser7YForm5 = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXForm5 = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYForm5 = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8Form5 = .Check_User8.Checked
            TextUser8XForm5 = CDbl_Text(.Text_User8X.Text)
            TextUser8YForm5 = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXForm5 = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYForm5 = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9Form5 = .Check_User9.Checked
            TextUser9XForm5 = CDbl_Text(.Text_User9X.Text)
            TextUser9YForm5 = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXForm5 = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYForm5 = CDbl_Text(.Text_User9RadY.Text)

            CheckUser10Form5 = .Check_User10.Checked
            TextUser10XForm5 = CDbl_Text(.Text_User10X.Text)
            TextUser10YForm5 = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXForm5 = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYForm5 = CDbl_Text(.Text_User10RadY.Text)

        End With

        'Форма6
        With FOknoNastrShtampF6
            ' Form 6 window, stored into the Form6 fields.
            CheckShifrForm6 = .Check_Shifr.Checked
            TextShifrXForm6 = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYForm6 = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXForm6 = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYForm6 = CDbl_Text(.Text_ShifrRadY.Text)

            CheckNomerListaForm6 = .Check_NomerLista.Checked
            TextNomerListaXForm6 = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYForm6 = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXForm6 = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYForm6 = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovForm6 = .Check_VsegoListov.Checked
            TextVsegoListovXForm6 = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYForm6 = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXForm6 = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYForm6 = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieForm6 = .Check_Naimenovanie.Checked
            TextNaimenovanieXForm6 = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYForm6 = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXForm6 = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYForm6 = CDbl_Text(.Text_NaimenovanieRadY.Text)

            ' Form 6 page-number boxes, measured from MaxY like Form 5.
            CheckNomerStraniciForm6 = .Check_NomerStranici.Checked
            TextNomerStraniciXForm6 = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYForm6 = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXForm6 = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYForm6 = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaForm6 = .Check_Revizia.Checked
            TextReviziaXForm6 = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYForm6 = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXForm6 = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYForm6 = CDbl_Text(.Text_ReviziaRadY.Text)

            CheckUser1Form6 = .Check_User1.Checked
            TextUser1XForm6 = CDbl_Text(.Text_User1X.Text)
            TextUser1YForm6 = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXForm6 = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYForm6 = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2Form6 = .Check_User2.Checked
            TextUser2XForm6 = CDbl_Text(.Text_User2X.Text)
            TextUser2YForm6 = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXForm6 = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYForm6 = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3Form6 = .Check_User3.Checked
            TextUser3XForm6 = CDbl_Text(.Text_User3X.Text)
            TextUser3YForm6 = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXForm6 = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYForm6 = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4Form6 = .Check_User4.Checked
            TextUser4XForm6 = CDbl_Text(.Text_User4X.Text)
            TextUser4YForm6 = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXForm6 = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYForm6 = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5Form6 = .Check_User5.Checked
            TextUser5XForm6 = CDbl_Text(.Text_User5X.Text)
            TextUser5YForm6 = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXForm6 = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYForm6 = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6Form6 = .Check_User6.Checked
            TextUser6XForm6 = CDbl_Text(.Text_User6X.Text)
            TextUser6YForm6 = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXForm6 = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYForm6 = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7Form6 = .Check_User7.Checked
            TextUser7XForm6 = CDbl_Text(.Text_User7X.Text)
            TextUser7YForm6 = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXForm6 = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYForm6 = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8Form6 = .Check_User8.Checked
            TextUser8XForm6 = CDbl_Text(.Text_User8X.Text)
            TextUser8YForm6 = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXForm6 = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYForm6 = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9Form6 = .Check_User9.Checked
            TextUser9XForm6 = CDbl_Text(.Text_User9X.Text)
            TextUser9YForm6 = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXForm6 = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYForm6 = CDbl_Text(.Text_User9RadY.Text)

            CheckUser10Form6 = .Check_User10.Checked
            TextUser10XForm6 = CDbl_Text(.Text_User10X.Text)
            TextUser10YForm6 = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXForm6 = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYForm6 = CDbl_Text(.Text_User10RadY.Text)

        End With

        'Форма User1
        With FOknoNastrShtampFUser1
            ' Window of the first extra stamp type, stored into the fields ending in User1.
            CheckShifrUser1 = .Check_Shifr.Checked
            TextShifrXUser1 = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYUser1 = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXUser1 = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYUser1 = CDbl_Text(.Text_ShifrRadY.Text)

            CheckNomerListaUser1 = .Check_NomerLista.Checked
            TextNomerListaXUser1 = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYUser1 = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXUser1 = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYUser1 = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovUser1 = .Check_VsegoListov.Checked
            TextVsegoListovXUser1 = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYUser1 = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXUser1 = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYUser1 = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieUser1 = .Check_Naimenovanie.Checked
            TextNaimenovanieXUser1 = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYUser1 = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXUser1 = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYUser1 = CDbl_Text(.Text_NaimenovanieRadY.Text)

            CheckNomerStraniciUser1 = .Check_NomerStranici.Checked
            TextNomerStraniciXUser1 = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYUser1 = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXUser1 = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYUser1 = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaUser1 = .Check_Revizia.Checked
            TextReviziaXUser1 = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYUser1 = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXUser1 = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYUser1 = CDbl_Text(.Text_ReviziaRadY.Text)

            ' CheckUser1User1 reads the first extra slot of the first extra stamp type from
            ' Check_User1 on that window.
            CheckUser1User1 = .Check_User1.Checked
            TextUser1XUser1 = CDbl_Text(.Text_User1X.Text)
            TextUser1YUser1 = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXUser1 = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYUser1 = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2User1 = .Check_User2.Checked
            TextUser2XUser1 = CDbl_Text(.Text_User2X.Text)
            TextUser2YUser1 = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXUser1 = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYUser1 = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3User1 = .Check_User3.Checked
            TextUser3XUser1 = CDbl_Text(.Text_User3X.Text)
            TextUser3YUser1 = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXUser1 = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYUser1 = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4User1 = .Check_User4.Checked
            TextUser4XUser1 = CDbl_Text(.Text_User4X.Text)
            TextUser4YUser1 = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXUser1 = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYUser1 = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5User1 = .Check_User5.Checked
            TextUser5XUser1 = CDbl_Text(.Text_User5X.Text)
            TextUser5YUser1 = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXUser1 = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYUser1 = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6User1 = .Check_User6.Checked
            TextUser6XUser1 = CDbl_Text(.Text_User6X.Text)
            TextUser6YUser1 = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXUser1 = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYUser1 = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7User1 = .Check_User7.Checked
            TextUser7XUser1 = CDbl_Text(.Text_User7X.Text)
            TextUser7YUser1 = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXUser1 = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYUser1 = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8User1 = .Check_User8.Checked
            TextUser8XUser1 = CDbl_Text(.Text_User8X.Text)
            TextUser8YUser1 = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXUser1 = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYUser1 = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9User1 = .Check_User9.Checked
            TextUser9XUser1 = CDbl_Text(.Text_User9X.Text)
            TextUser9YUser1 = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXUser1 = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYUser1 = CDbl_Text(.Text_User9RadY.Text)

            CheckUser10User1 = .Check_User10.Checked
            TextUser10XUser1 = CDbl_Text(.Text_User10X.Text)
            TextUser10YUser1 = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXUser1 = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYUser1 = CDbl_Text(.Text_User10RadY.Text)

        End With

        'Форма User 2
        With FOknoNastrShtampFUser2
            ' Window of the second extra stamp type, stored into the fields ending in User2.
            CheckShifrUser2 = .Check_Shifr.Checked
            TextShifrXUser2 = CDbl_Text(.Text_ShifrX.Text)
            TextShifrYUser2 = CDbl_Text(.Text_ShifrY.Text)
            TextShifrRadXUser2 = CDbl_Text(.Text_ShifrRadX.Text)
            TextShifrRadYUser2 = CDbl_Text(.Text_ShifrRadY.Text)

            CheckNomerListaUser2 = .Check_NomerLista.Checked
            TextNomerListaXUser2 = CDbl_Text(.Text_NomerListaX.Text)
            TextNomerListaYUser2 = CDbl_Text(.Text_NomerListaY.Text)
            TextNomerListaRadXUser2 = CDbl_Text(.Text_NomerListaRadX.Text)
            TextNomerListaRadYUser2 = CDbl_Text(.Text_NomerListaRadY.Text)

            CheckVsegoListovUser2 = .Check_VsegoListov.Checked
            TextVsegoListovXUser2 = CDbl_Text(.Text_VsegoListovX.Text)
            TextVsegoListovYUser2 = CDbl_Text(.Text_VsegoListovY.Text)
            TextVsegoListovRadXUser2 = CDbl_Text(.Text_VsegoListovRadX.Text)
            TextVsegoListovRadYUser2 = CDbl_Text(.Text_VsegoListovRadY.Text)

            CheckNaimenovanieUser2 = .Check_Naimenovanie.Checked
            TextNaimenovanieXUser2 = CDbl_Text(.Text_NaimenovanieX.Text)
            TextNaimenovanieYUser2 = CDbl_Text(.Text_NaimenovanieY.Text)
            TextNaimenovanieRadXUser2 = CDbl_Text(.Text_NaimenovanieRadX.Text)
            TextNaimenovanieRadYUser2 = CDbl_Text(.Text_NaimenovanieRadY.Text)

            CheckNomerStraniciUser2 = .Check_NomerStranici.Checked
            TextNomerStraniciXUser2 = CDbl_Text(.Text_NomerStraniciX.Text)
            TextNomerStraniciYUser2 = CDbl_Text(.Text_NomerStraniciY.Text)
            TextNomerStraniciRadXUser2 = CDbl_Text(.Text_NomerStraniciRadX.Text)
            TextNomerStraniciRadYUser2 = CDbl_Text(.Text_NomerStraniciRadY.Text)

            CheckReviziaUser2 = .Check_Revizia.Checked
            TextReviziaXUser2 = CDbl_Text(.Text_ReviziaX.Text)
            TextReviziaYUser2 = CDbl_Text(.Text_ReviziaY.Text)
            TextReviziaRadXUser2 = CDbl_Text(.Text_ReviziaRadX.Text)
            TextReviziaRadYUser2 = CDbl_Text(.Text_ReviziaRadY.Text)

            CheckUser1User2 = .Check_User1.Checked
            TextUser1XUser2 = CDbl_Text(.Text_User1X.Text)
            TextUser1YUser2 = CDbl_Text(.Text_User1Y.Text)
            TextUser1RadXUser2 = CDbl_Text(.Text_User1RadX.Text)
            TextUser1RadYUser2 = CDbl_Text(.Text_User1RadY.Text)

            CheckUser2User2 = .Check_User2.Checked
            TextUser2XUser2 = CDbl_Text(.Text_User2X.Text)
            TextUser2YUser2 = CDbl_Text(.Text_User2Y.Text)
            TextUser2RadXUser2 = CDbl_Text(.Text_User2RadX.Text)
            TextUser2RadYUser2 = CDbl_Text(.Text_User2RadY.Text)

            CheckUser3User2 = .Check_User3.Checked
            TextUser3XUser2 = CDbl_Text(.Text_User3X.Text)
            TextUser3YUser2 = CDbl_Text(.Text_User3Y.Text)
            TextUser3RadXUser2 = CDbl_Text(.Text_User3RadX.Text)
            TextUser3RadYUser2 = CDbl_Text(.Text_User3RadY.Text)

            CheckUser4User2 = .Check_User4.Checked
            TextUser4XUser2 = CDbl_Text(.Text_User4X.Text)
            TextUser4YUser2 = CDbl_Text(.Text_User4Y.Text)
            TextUser4RadXUser2 = CDbl_Text(.Text_User4RadX.Text)
            TextUser4RadYUser2 = CDbl_Text(.Text_User4RadY.Text)

            CheckUser5User2 = .Check_User5.Checked
            TextUser5XUser2 = CDbl_Text(.Text_User5X.Text)
            TextUser5YUser2 = CDbl_Text(.Text_User5Y.Text)
            TextUser5RadXUser2 = CDbl_Text(.Text_User5RadX.Text)
            TextUser5RadYUser2 = CDbl_Text(.Text_User5RadY.Text)

            CheckUser6User2 = .Check_User6.Checked
            TextUser6XUser2 = CDbl_Text(.Text_User6X.Text)
            TextUser6YUser2 = CDbl_Text(.Text_User6Y.Text)
            TextUser6RadXUser2 = CDbl_Text(.Text_User6RadX.Text)
            TextUser6RadYUser2 = CDbl_Text(.Text_User6RadY.Text)

            CheckUser7User2 = .Check_User7.Checked
            TextUser7XUser2 = CDbl_Text(.Text_User7X.Text)
            TextUser7YUser2 = CDbl_Text(.Text_User7Y.Text)
            TextUser7RadXUser2 = CDbl_Text(.Text_User7RadX.Text)
            TextUser7RadYUser2 = CDbl_Text(.Text_User7RadY.Text)

            CheckUser8User2 = .Check_User8.Checked
            TextUser8XUser2 = CDbl_Text(.Text_User8X.Text)
            TextUser8YUser2 = CDbl_Text(.Text_User8Y.Text)
            TextUser8RadXUser2 = CDbl_Text(.Text_User8RadX.Text)
            TextUser8RadYUser2 = CDbl_Text(.Text_User8RadY.Text)

            CheckUser9User2 = .Check_User9.Checked
            TextUser9XUser2 = CDbl_Text(.Text_User9X.Text)
            TextUser9YUser2 = CDbl_Text(.Text_User9Y.Text)
            TextUser9RadXUser2 = CDbl_Text(.Text_User9RadX.Text)
            TextUser9RadYUser2 = CDbl_Text(.Text_User9RadY.Text)

            ' Last frame slot read. The table window is read after all six frame windows.
            CheckUser10User2 = .Check_User10.Checked
            TextUser10XUser2 = CDbl_Text(.Text_User10X.Text)
            TextUser10YUser2 = CDbl_Text(.Text_User10Y.Text)
            TextUser10RadXUser2 = CDbl_Text(.Text_User10RadX.Text)
            TextUser10RadYUser2 = CDbl_Text(.Text_User10RadY.Text)

        End With

        ' All table coordinates come from one window. Its control names carry the stamp type as a
        ' suffix, for example Check_ShifrTitul or Text_ShifrXForm3, instead of the settings being
        ' spread over one window per stamp type.
        With FOknoNastrShtampTablica
            ' Titul table slots. Only a check and an X, Y pair are read here; there are no Rad
            ' boxes.
            TablCheckShifrTitul = .Check_ShifrTitul.Checked
            TablTextShifrXTitul = CDbl_Text(.Text_ShifrXTitul.Text)
            TablTextShifrYTitul = CDbl_Text(.Text_ShifrYTitul.Text)

            TablCheckNomerListaTitul = .Check_NomerListaTitul.Checked
            TablTextNomerListaXTitul = CDbl_Text(.Text_NomerListaXTitul.Text)
            TablTextNomerListaYTitul = CDbl_Text(.Text_NomerListaYTitul.Text)

            TablCheckVsegoListovTitul = .Check_VsegoListovTitul.Checked
            TablTextVsegoListovXTitul = CDbl_Text(.Text_VsegoListovXTitul.Text)
            TablTextVsegoListovYTitul = CDbl_Text(.Text_VsegoListovYTitul.Text)

            TablCheckNaimenovanieTitul = .Check_NaimenovanieTitul.Checked
            TablTextNaimenovanieXTitul = CDbl_Text(.Text_NaimenovanieXTitul.Text)
            TablTextNaimenovanieYTitul = CDbl_Text(.Text_NaimenovanieYTitul.Text)

            TablCheckNomerStraniciTitul = .Check_NomerStraniciTitul.Checked
            TablTextNomerStraniciXTitul = CDbl_Text(.Text_NomerStraniciXTitul.Text)
            TablTextNomerStraniciYTitul = CDbl_Text(.Text_NomerStraniciYTitul.Text)

            TablCheckReviziaTitul = .Check_ReviziaTitul.Checked
            TablTextReviziaXTitul = CDbl_Text(.Text_ReviziaXTitul.Text)
            TablTextReviziaYTitul = CDbl_Text(.Text_ReviziaYTitul.Text)

            ' Form 3 table slots.
            TablCheckShifrForm3 = .Check_ShifrForm3.Checked
            TablTextShifrXForm3 = CDbl_Text(.Text_ShifrXForm3.Text)
            TablTextShifrYForm3 = CDbl_Text(.Text_ShifrYForm3.Text)

            TablCheckNomerListaForm3 = .Check_NomerListaForm3.Checked
            TablTextNomerListaXForm3 = CDbl_Text(.Text_NomerListaXForm3.Text)
            TablTextNomerListaYForm3 = CDbl_Text(.Text_NomerListaYForm3.Text)

            TablCheckVsegoListovForm3 = .Check_VsegoListovForm3.Checked
            TablTextVsegoListovXForm3 = CDbl_Text(.Text_VsegoListovXForm3.Text)
            TablTextVsegoListovYForm3 = CDbl_Text(.Text_VsegoListovYForm3.Text)

            TablCheckNaimenovanieForm3 = .Check_NaimenovanieForm3.Checked
            TablTextNaimenovanieXForm3 = CDbl_Text(.Text_NaimenovanieXForm3.Text)
            TablTextNaimenovanieYForm3 = CDbl_Text(.Text_NaimenovanieYForm3.Text)

            TablCheckNomerStraniciForm3 = .Check_NomerStraniciForm3.Checked
            TablTextNomerStraniciXForm3 = CDbl_Text(.Text_NomerStraniciXForm3.Text)
            TablTextNomerStraniciYForm3 = CDbl_Text(.Text_NomerStraniciYForm3.Text)

            TablCheckReviziaForm3 = .Check_ReviziaForm3.Checked
            TablTextReviziaXForm3 = CDbl_Text(.Text_ReviziaXForm3.Text)
            TablTextReviziaYForm3 = CDbl_Text(.Text_ReviziaYForm3.Text)

            ' Form 5 table slots.
            TablCheckShifrForm5 = .Check_ShifrForm5.Checked
            TablTextShifrXForm5 = CDbl_Text(.Text_ShifrXForm5.Text)
            TablTextShifrYForm5 = CDbl_Text(.Text_ShifrYForm5.Text)

            TablCheckNomerListaForm5 = .Check_NomerListaForm5.Checked
            TablTextNomerListaXForm5 = CDbl_Text(.Text_NomerListaXForm5.Text)
            TablTextNomerListaYForm5 = CDbl_Text(.Text_NomerListaYForm5.Text)

            TablCheckVsegoListovForm5 = .Check_VsegoListovForm5.Checked
            TablTextVsegoListovXForm5 = CDbl_Text(.Text_VsegoListovXForm5.Text)
            TablTextVsegoListovYForm5 = CDbl_Text(.Text_VsegoListovYForm5.Text)

            TablCheckNaimenovanieForm5 = .Check_NaimenovanieForm5.Checked
            TablTextNaimenovanieXForm5 = CDbl_Text(.Text_NaimenovanieXForm5.Text)
            TablTextNaimenovanieYForm5 = CDbl_Text(.Text_NaimenovanieYForm5.Text)

            TablCheckNomerStraniciForm5 = .Check_NomerStraniciForm5.Checked
            TablTextNomerStraniciXForm5 = CDbl_Text(.Text_NomerStraniciXForm5.Text)
            TablTextNomerStraniciYForm5 = CDbl_Text(.Text_NomerStraniciYForm5.Text)

            TablCheckReviziaForm5 = .Check_ReviziaForm5.Checked
            TablTextReviziaXForm5 = CDbl_Text(.Text_ReviziaXForm5.Text)
            TablTextReviziaYForm5 = CDbl_Text(.Text_ReviziaYForm5.Text)

            ' Form 6 table slots.
            TablCheckShifrForm6 = .Check_ShifrForm6.Checked
            TablTextShifrXForm6 = CDbl_Text(.Text_ShifrXForm6.Text)
            TablTextShifrYForm6 = CDbl_Text(.Text_ShifrYForm6.Text)

            TablCheckNomerListaForm6 = .Check_NomerListaForm6.Checked
            TablTextNomerListaXForm6 = CDbl_Text(.Text_NomerListaXForm6.Text)
            TablTextNomerListaYForm6 = CDbl_Text(.Text_NomerListaYForm6.Text)

            TablCheckVsegoListovForm6 = .Check_VsegoListovForm6.Checked
            TablTextVsegoListovXForm6 = CDbl_Text(.Text_VsegoListovXForm6.Text)
            TablTextVsegoListovYForm6 = CDbl_Text(.Text_VsegoListovYForm6.Text)

            TablCheckNaimenovanieForm6 = .Check_NaimenovanieForm6.Checked
            TablTextNaimenovanieXForm6 = CDbl_Text(.Text_NaimenovanieXForm6.Text)
            TablTextNaimenovanieYForm6 = CDbl_Text(.Text_NaimenovanieYForm6.Text)

            TablCheckNomerStraniciForm6 = .Check_NomerStraniciForm6.Checked
            TablTextNomerStraniciXForm6 = CDbl_Text(.Text_NomerStraniciXForm6.Text)
            TablTextNomerStraniciYForm6 = CDbl_Text(.Text_NomerStraniciYForm6.Text)

            TablCheckReviziaForm6 = .Check_ReviziaForm6.Checked
            TablTextReviziaXForm6 = CDbl_Text(.Text_ReviziaXForm6.Text)
            TablTextReviziaYForm6 = CDbl_Text(.Text_ReviziaYForm6.Text)

            ' Table slots of the first extra stamp type.
            TablCheckShifrUser1 = .Check_ShifrUser1.Checked
            TablTextShifrXUser1 = CDbl_Text(.Text_ShifrXUser1.Text)
            TablTextShifrYUser1 = CDbl_Text(.Text_ShifrYUser1.Text)

            TablCheckNomerListaUser1 = .Check_NomerListaUser1.Checked
            TablTextNomerListaXUser1 = CDbl_Text(.Text_NomerListaXUser1.Text)
            TablTextNomerListaYUser1 = CDbl_Text(.Text_NomerListaYUser1.Text)

            TablCheckVsegoListovUser1 = .Check_VsegoListovUser1.Checked
            TablTextVsegoListovXUser1 = CDbl_Text(.Text_VsegoListovXUser1.Text)
            TablTextVsegoListovYUser1 = CDbl_Text(.Text_VsegoListovYUser1.Text)

            TablCheckNaimenovanieUser1 = .Check_NaimenovanieUser1.Checked
            TablTextNaimenovanieXUser1 = CDbl_Text(.Text_NaimenovanieXUser1.Text)
            TablTextNaimenovanieYUser1 = CDbl_Text(.Text_NaimenovanieYUser1.Text)

            TablCheckNomerStraniciUser1 = .Check_NomerStraniciUser1.Checked
            TablTextNomerStraniciXUser1 = CDbl_Text(.Text_NomerStraniciXUser1.Text)
            TablTextNomerStraniciYUser1 = CDbl_Text(.Text_NomerStraniciYUser1.Text)

            TablCheckReviziaUser1 = .Check_ReviziaUser1.Checked
            TablTextReviziaXUser1 = CDbl_Text(.Text_ReviziaXUser1.Text)
            TablTextReviziaYUser1 = CDbl_Text(.Text_ReviziaYUser1.Text)

            ' Table slots of the second extra stamp type, the last values read. A failure here
            ' affects only these fields.
            TablCheckShifrUser2 = .Check_ShifrUser2.Checked
            TablTextShifrXUser2 = CDbl_Text(.Text_ShifrXUser2.Text)
            TablTextShifrYUser2 = CDbl_Text(.Text_ShifrYUser2.Text)

            TablCheckNomerListaUser2 = .Check_NomerListaUser2.Checked
            TablTextNomerListaXUser2 = CDbl_Text(.Text_NomerListaXUser2.Text)
            TablTextNomerListaYUser2 = CDbl_Text(.Text_NomerListaYUser2.Text)

            TablCheckVsegoListovUser2 = .Check_VsegoListovUser2.Checked
            TablTextVsegoListovXUser2 = CDbl_Text(.Text_VsegoListovXUser2.Text)
            TablTextVsegoListovYUser2 = CDbl_Text(.Text_VsegoListovYUser2.Text)

            TablCheckNaimenovanieUser2 = .Check_NaimenovanieUser2.Checked
            TablTextNaimenovanieXUser2 = CDbl_Text(.Text_NaimenovanieXUser2.Text)
            TablTextNaimenovanieYUser2 = CDbl_Text(.Text_NaimenovanieYUser2.Text)

            TablCheckNomerStraniciUser2 = .Check_NomerStraniciUser2.Checked
            TablTextNomerStraniciXUser2 = CDbl_Text(.Text_NomerStraniciXUser2.Text)
            TablTextNomerStraniciYUser2 = CDbl_Text(.Text_NomerStraniciYUser2.Text)

            TablCheckReviziaUser2 = .Check_ReviziaUser2.Checked
            TablTextReviziaXUser2 = CDbl_Text(.Text_ReviziaXUser2.Text)
            TablTextReviziaYUser2 = CDbl_Text(.Text_ReviziaYUser2.Text)

        End With

    End Sub

    ''' <summary>
    ''' Builds the frame search parameters for one stamp type into ParamPoiskText from the cached
    ''' fields, then adds that type's table coordinates. MaxX, MaxY and MinY are the frame extents
    ''' supplied by the caller, and MashtabRamki scales every stored number. OtstupSnizuRamkiY is an
    ''' option string that selects an extra Y offset. No left edge is passed, so every X position is
    ''' measured leftwards from MaxX.
    ''' </summary>
    Public Sub SubPoluchitKoordinatiShtamp(ByVal Stamp As String, ByVal MaxX As Double, ByVal MaxY As Double, ByVal MinY As Double, ByVal OtstupSnizuRamkiY As String, ByVal MashtabRamki As Double)
        ' Errors resume at the next statement, so a failing assignment leaves that one member
        ' unset while the rest of the stamp is still filled.
        On Error Resume Next

        ' Offset added to each stored Y before scaling. It starts at 0.0, so any option string
        ' other than the three tested below also yields 0.
        Dim OtstupSnizuRamki = 0.0
        ' "Снизу рамки" and "Сверху всего листа" both give 0. Their assignments repeat the
        ' starting value.
        If OtstupSnizuRamkiY = "Снизу рамки" Then
            OtstupSnizuRamki = 0.0
        End If
        If OtstupSnizuRamkiY = "Сверху всего листа" Then
            OtstupSnizuRamki = 0.0
        End If
        ' Only "Снизу всего листа" adds 5 units. At scale 2 this raises every bottom-measured
        ' point by 10 drawing units. It lowers the page-number point by the same amount, because
        ' that Y is subtracted from MaxY, except for Form 3.
        If OtstupSnizuRamkiY = "Снизу всего листа" Then
            OtstupSnizuRamki = 5.0
        End If

        '"Титул", "Форма 3", "Форма 5", "Форма 6"

        ParamPoiskText = Nothing
#Region "Координаты рамки"
        'Титул
        If Stamp = "Титул" Then
            ' ParamPoiskText is reset just before this branch, and each If below writes a slot
            ' only when its check is on. After the call, ParamPoiskText therefore holds only slots
            ' enabled for the chosen stamp.
            With FOknoNastrShtampFTitul

                ' The slot is written only when its Check is True, so TextCheck is set to True
                ' here and is never written False by this sub. An unchecked slot keeps what the
                ' reset left.
                If CheckShifrTitul Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrTitul
                    ' X is a distance leftwards from the frame's right edge. MaxX = 420, X = 20
                    ' and scale 1 give 400; at scale 2 the same setting gives 380.
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXTitul * MashtabRamki
                    ' Y is measured up from MinY, and the offset is added before scaling. MinY =
                    ' 0, Y = 10, offset 5 and scale 2 give 0 + (10 + 5) * 2 = 30.
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYTitul + OtstupSnizuRamki) * MashtabRamki
                    ' Sizes are only scaled, with no edge or offset. RadX = 15 at scale 2 becomes
                    ' 30, so the search area grows with the frame.
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXTitul * MashtabRamki

                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYTitul * MashtabRamki
                End If
                ' NomerLista follows the same corner rule: MaxX minus scaled X, and MinY plus
                ' scaled (Y + offset).
                If CheckNomerListaTitul Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaTitul
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXTitul * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXTitul * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYTitul * MashtabRamki
                End If

                ' VsegoListov: same bottom-right rule as Shifr.
                If CheckVsegoListovTitul Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovTitul
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXTitul * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXTitul * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYTitul * MashtabRamki
                End If

                ' Naimenovanie: same bottom-right rule as Shifr.
                If CheckNaimenovanieTitul Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieTitul
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXTitul * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXTitul * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYTitul * MashtabRamki
                End If
                ' Page number is the one slot placed from the top edge. MaxY = 297, Y = 10, offset
                ' 5 and scale 1 give 297 - 15 = 282. A larger offset therefore moves this point
                ' down while it moves the other slots up.
                If CheckNomerStraniciTitul Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciTitul
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXTitul * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordY = MaxY - (TextNomerStraniciYTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXTitul * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYTitul * MashtabRamki
                End If
                ' Revizia: placed from the bottom-right corner like Shifr.
                If CheckReviziaTitul Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaTitul
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXTitul * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXTitul * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYTitul * MashtabRamki
                End If
                ' The ten extra slots repeat the bottom-right rule, each written only when its own
                ' check is on.
                If CheckUser1Titul Then
                    ParamPoiskText.User1.TextCheck = CheckUser1Titul
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XTitul * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXTitul * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYTitul * MashtabRamki
                End If
                If CheckUser2Titul Then
                    ParamPoiskText.User2.TextCheck = CheckUser2Titul
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XTitul * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXTitul * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYTitul * MashtabRamki
                End If
                If CheckUser3Titul Then
                    ParamPoiskText.User3.TextCheck = CheckUser3Titul
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XTitul * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXTitul * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYTitul * MashtabRamki
                End If
                If CheckUser4Titul Then
                    ParamPoiskText.User4.TextCheck = CheckUser4Titul
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XTitul * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXTitul * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYTitul * MashtabRamki
                End If
                If CheckUser5Titul Then
                    ParamPoiskText.User5.TextCheck = CheckUser5Titul
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XTitul * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXTitul * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYTitul * MashtabRamki
                End If
                If CheckUser6Titul Then
                    ParamPoiskText.User6.TextCheck = CheckUser6Titul
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XTitul * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXTitul * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYTitul * MashtabRamki
                End If
                If CheckUser7Titul Then
                    ParamPoiskText.User7.TextCheck = CheckUser7Titul
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XTitul * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXTitul * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYTitul * MashtabRamki
                End If
                If CheckUser8Titul Then
                    ParamPoiskText.User8.TextCheck = CheckUser8Titul
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XTitul * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXTitul * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYTitul * MashtabRamki
                End If
                If CheckUser9Titul Then
                    ParamPoiskText.User9.TextCheck = CheckUser9Titul
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XTitul * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXTitul * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYTitul * MashtabRamki
                End If
                ' Last Titul slot. No other stamp branch can run after this one for the same Stamp
                ' value, because each branch tests a different fixed string.
                If CheckUser10Titul Then
                    ParamPoiskText.User10.TextCheck = CheckUser10Titul
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XTitul * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YTitul + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXTitul * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYTitul * MashtabRamki
                End If

            End With
        End If

        'Форма3
        If Stamp = "Форма 3" Then        'Форма3
            ' Form 3 branch. Each stamp name is tested in a separate If, so only one branch
            ' matches a given Stamp, and the order of the blocks does not change the result.
            With FOknoNastrShtampF3
                ' Form 3 Shifr: MaxX minus scaled X, and MinY plus scaled (Y + offset).
                If CheckShifrForm3 Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrForm3
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXForm3 * MashtabRamki
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXForm3 * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYForm3 * MashtabRamki
                End If

                If CheckNomerListaForm3 Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaForm3
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXForm3 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXForm3 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYForm3 * MashtabRamki
                End If
                If CheckVsegoListovForm3 Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovForm3
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXForm3 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXForm3 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYForm3 * MashtabRamki
                End If

                If CheckNaimenovanieForm3 Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieForm3
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXForm3 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXForm3 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYForm3 * MashtabRamki

                End If
                ' Form 3 page number, placed from the top edge.
                If CheckNomerStraniciForm3 Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciForm3
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXForm3 * MashtabRamki
                    ' The offset is not added here. MaxY = 297, Y = 10 and scale 1 give 287 for
                    ' every option string, while the Titul, Form 5, Form 6 and extra-type page
                    ' numbers subtract the scaled (Y + offset).
                    ParamPoiskText.NomerStranici.CoordY = MaxY - TextNomerStraniciYForm3 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXForm3 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYForm3 * MashtabRamki
                End If

                If CheckReviziaForm3 Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaForm3
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXForm3 * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXForm3 * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYForm3 * MashtabRamki
                End If

                ' Form 3 extra slots, using the bottom-right rule with the offset.
                If CheckUser1Form3 Then
                    ParamPoiskText.User1.TextCheck = CheckUser1Form3
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XForm3 * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXForm3 * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYForm3 * MashtabRamki
                End If
                If CheckUser2Form3 Then
                    ParamPoiskText.User2.TextCheck = CheckUser2Form3
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XForm3 * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXForm3 * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYForm3 * MashtabRamki
                End If
                If CheckUser3Form3 Then
                    ParamPoiskText.User3.TextCheck = CheckUser3Form3
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XForm3 * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXForm3 * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYForm3 * MashtabRamki
                End If
                If CheckUser4Form3 Then
                    ParamPoiskText.User4.TextCheck = CheckUser4Form3
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XForm3 * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXForm3 * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYForm3 * MashtabRamki
                End If
                If CheckUser5Form3 Then
                    ParamPoiskText.User5.TextCheck = CheckUser5Form3
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XForm3 * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXForm3 * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYForm3 * MashtabRamki
                End If
                If CheckUser6Form3 Then
                    ParamPoiskText.User6.TextCheck = CheckUser6Form3
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XForm3 * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXForm3 * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYForm3 * MashtabRamki
                End If
                If CheckUser7Form3 Then
                    ParamPoiskText.User7.TextCheck = CheckUser7Form3
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XForm3 * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXForm3 * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYForm3 * MashtabRamki
                End If
                If CheckUser8Form3 Then
                    ParamPoiskText.User8.TextCheck = CheckUser8Form3
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XForm3 * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXForm3 * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYForm3 * MashtabRamki
                End If
                If CheckUser9Form3 Then
                    ParamPoiskText.User9.TextCheck = CheckUser9Form3
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XForm3 * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXForm3 * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYForm3 * MashtabRamki
                End If
                If CheckUser10Form3 Then
                    ParamPoiskText.User10.TextCheck = CheckUser10Form3
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XForm3 * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YForm3 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXForm3 * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYForm3 * MashtabRamki
                End If

            End With
        End If
        'Форма5
        If Stamp = "Форма 5" Then
            ' Form 5 branch, using the Form5 fields cached by SubGetAllParamShtampCoordinati.
            With FOknoNastrShtampF5
                If CheckShifrForm5 Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrForm5
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXForm5 * MashtabRamki
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXForm5 * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYForm5 * MashtabRamki
                End If
                If CheckNomerListaForm5 Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaForm5
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXForm5 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXForm5 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYForm5 * MashtabRamki
                End If

                If CheckVsegoListovForm5 Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovForm5
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXForm5 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXForm5 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYForm5 * MashtabRamki
                End If
                If CheckNaimenovanieForm5 Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieForm5
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXForm5 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXForm5 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYForm5 * MashtabRamki
                End If
                ' Form 5 page number, placed from the top edge.
                If CheckNomerStraniciForm5 Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciForm5
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXForm5 * MashtabRamki
                    ' The offset is included here. With MaxY = 297, Y = 10, offset 5 and scale 2,
                    ' the result is 297 - 30 = 267.
                    ParamPoiskText.NomerStranici.CoordY = MaxY - (TextNomerStraniciYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXForm5 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYForm5 * MashtabRamki
                End If
                If CheckReviziaForm5 Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaForm5
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXForm5 * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXForm5 * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYForm5 * MashtabRamki
                End If

                ' Form 5 extra slots, using the bottom-right rule with the offset.
                If CheckUser1Form5 Then
                    ParamPoiskText.User1.TextCheck = CheckUser1Form5
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XForm5 * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXForm5 * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYForm5 * MashtabRamki
                End If
                If CheckUser2Form5 Then
                    ParamPoiskText.User2.TextCheck = CheckUser2Form5
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XForm5 * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXForm5 * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYForm5 * MashtabRamki
                End If
                If CheckUser3Form5 Then
                    ParamPoiskText.User3.TextCheck = CheckUser3Form5
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XForm5 * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXForm5 * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYForm5 * MashtabRamki
                End If
                If CheckUser4Form5 Then
                    ParamPoiskText.User4.TextCheck = CheckUser4Form5
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XForm5 * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXForm5 * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYForm5 * MashtabRamki
                End If
                If CheckUser5Form5 Then
                    ParamPoiskText.User5.TextCheck = CheckUser5Form5
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XForm5 * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXForm5 * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYForm5 * MashtabRamki
                End If
                If CheckUser6Form5 Then
                    ParamPoiskText.User6.TextCheck = CheckUser6Form5
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XForm5 * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXForm5 * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYForm5 * MashtabRamki
                End If
                If CheckUser7Form5 Then
                    ParamPoiskText.User7.TextCheck = CheckUser7Form5
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XForm5 * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXForm5 * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYForm5 * MashtabRamki
                End If
                If CheckUser8Form5 Then
                    ParamPoiskText.User8.TextCheck = CheckUser8Form5
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XForm5 * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXForm5 * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYForm5 * MashtabRamki
                End If
                If CheckUser9Form5 Then
                    ParamPoiskText.User9.TextCheck = CheckUser9Form5
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XForm5 * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXForm5 * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYForm5 * MashtabRamki
                End If
                If CheckUser10Form5 Then
                    ParamPoiskText.User10.TextCheck = CheckUser10Form5
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XForm5 * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YForm5 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXForm5 * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYForm5 * MashtabRamki
                End If

            End With
        End If
        'Форма6
        If Stamp = "Форма 6" Then
            ' Form 6 branch, using the Form6 fields.
            With FOknoNastrShtampF6
                If CheckShifrForm6 Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrForm6
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXForm6 * MashtabRamki
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXForm6 * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYForm6 * MashtabRamki
                End If
                If CheckNomerListaForm6 Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaForm6
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXForm6 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXForm6 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYForm6 * MashtabRamki
                End If

                If CheckVsegoListovForm6 Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovForm6
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXForm6 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXForm6 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYForm6 * MashtabRamki
                End If
                If CheckNaimenovanieForm6 Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieForm6
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXForm6 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXForm6 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYForm6 * MashtabRamki
                End If
                If CheckNomerStraniciForm6 Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciForm6
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXForm6 * MashtabRamki
                    ' Form 6 page number: MaxY minus scaled (Y + offset), the same as Form 5.
                    ParamPoiskText.NomerStranici.CoordY = MaxY - (TextNomerStraniciYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXForm6 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYForm6 * MashtabRamki
                End If
                If CheckReviziaForm6 Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaForm6
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXForm6 * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXForm6 * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYForm6 * MashtabRamki
                End If
                ' Form 6 extra slots.
                If CheckUser1Form6 Then
                    ParamPoiskText.User1.TextCheck = CheckUser1Form6
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XForm6 * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXForm6 * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYForm6 * MashtabRamki
                End If
                If CheckUser2Form6 Then
                    ParamPoiskText.User2.TextCheck = CheckUser2Form6
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XForm6 * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXForm6 * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYForm6 * MashtabRamki
                End If
                If CheckUser3Form6 Then
                    ParamPoiskText.User3.TextCheck = CheckUser3Form6
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XForm6 * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXForm6 * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYForm6 * MashtabRamki
                End If
                If CheckUser4Form6 Then
                    ParamPoiskText.User4.TextCheck = CheckUser4Form6
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XForm6 * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXForm6 * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYForm6 * MashtabRamki
                End If
                If CheckUser5Form6 Then
                    ParamPoiskText.User5.TextCheck = CheckUser5Form6
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XForm6 * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXForm6 * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYForm6 * MashtabRamki
                End If
                If CheckUser6Form6 Then
                    ParamPoiskText.User6.TextCheck = CheckUser6Form6
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XForm6 * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXForm6 * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYForm6 * MashtabRamki
                End If
                If CheckUser7Form6 Then
                    ParamPoiskText.User7.TextCheck = CheckUser7Form6
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XForm6 * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXForm6 * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYForm6 * MashtabRamki
                End If
                If CheckUser8Form6 Then
                    ParamPoiskText.User8.TextCheck = CheckUser8Form6
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XForm6 * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXForm6 * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYForm6 * MashtabRamki
                End If
                If CheckUser9Form6 Then
                    ParamPoiskText.User9.TextCheck = CheckUser9Form6
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XForm6 * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXForm6 * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYForm6 * MashtabRamki
                End If
                If CheckUser10Form6 Then
                    ParamPoiskText.User10.TextCheck = CheckUser10Form6
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XForm6 * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YForm6 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXForm6 * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYForm6 * MashtabRamki
                End If

            End With
        End If
        'Форма User 1                        
        If Stamp = "ФормаUser 1" Then
            ' The stamp string "ФормаUser 1" has no space between Форма and User. A caller passing
            ' a differently spaced name matches no branch, and ParamPoiskText keeps only the reset
            ' values.
            With FOknoNastrShtampFUser1
                If CheckShifrUser1 Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrUser1
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXUser1 * MashtabRamki
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXUser1 * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYUser1 * MashtabRamki
                End If
                If CheckNomerListaUser1 Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaUser1
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXUser1 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXUser1 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYUser1 * MashtabRamki
                End If

                If CheckVsegoListovUser1 Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovUser1
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXUser1 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXUser1 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYUser1 * MashtabRamki
                End If
                If CheckNaimenovanieUser1 Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieUser1
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXUser1 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXUser1 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYUser1 * MashtabRamki
                End If
                If CheckNomerStraniciUser1 Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciUser1
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXUser1 * MashtabRamki
                    ' Page number of the first extra stamp type, measured from MaxY with the
                    ' offset included.
                    ParamPoiskText.NomerStranici.CoordY = MaxY - (TextNomerStraniciYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXUser1 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYUser1 * MashtabRamki
                End If
                If CheckReviziaUser1 Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaUser1
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXUser1 * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXUser1 * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYUser1 * MashtabRamki
                End If
                ' CheckUser1User1 is the first extra slot of the first extra stamp type. It feeds
                ' ParamPoiskText.User1.
                If CheckUser1User1 Then
                    ParamPoiskText.User1.TextCheck = CheckUser1User1
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XUser1 * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXUser1 * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYUser1 * MashtabRamki
                End If
                If CheckUser2User1 Then
                    ParamPoiskText.User2.TextCheck = CheckUser2User1
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XUser1 * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXUser1 * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYUser1 * MashtabRamki
                End If
                If CheckUser3User1 Then
                    ParamPoiskText.User3.TextCheck = CheckUser3User1
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XUser1 * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXUser1 * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYUser1 * MashtabRamki
                End If
                If CheckUser4User1 Then
                    ParamPoiskText.User4.TextCheck = CheckUser4User1
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XUser1 * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXUser1 * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYUser1 * MashtabRamki
                End If
                If CheckUser5User1 Then
                    ParamPoiskText.User5.TextCheck = CheckUser5User1
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XUser1 * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXUser1 * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYUser1 * MashtabRamki
                End If
                If CheckUser6User1 Then
                    ParamPoiskText.User6.TextCheck = CheckUser6User1
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XUser1 * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXUser1 * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYUser1 * MashtabRamki
                End If
                If CheckUser7User1 Then
                    ParamPoiskText.User7.TextCheck = CheckUser7User1
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XUser1 * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXUser1 * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYUser1 * MashtabRamki
                End If
                If CheckUser8User1 Then
                    ParamPoiskText.User8.TextCheck = CheckUser8User1
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XUser1 * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXUser1 * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYUser1 * MashtabRamki
                End If
                If CheckUser9User1 Then
                    ParamPoiskText.User9.TextCheck = CheckUser9User1
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XUser1 * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXUser1 * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYUser1 * MashtabRamki
                End If
                If CheckUser10User1 Then
                    ParamPoiskText.User10.TextCheck = CheckUser10User1
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XUser1 * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YUser1 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXUser1 * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYUser1 * MashtabRamki
                End If

            End With
        End If
        'Форма User2
        If Stamp = "ФормаUser 2" Then
            ' Branch for the second extra stamp type, "ФормаUser 2", using the fields ending in
            ' User2.
            With FOknoNastrShtampFUser2
                If CheckShifrUser2 Then
                    ParamPoiskText.Shifr.TextCheck = CheckShifrUser2
                    ParamPoiskText.Shifr.CoordX = MaxX - TextShifrXUser2 * MashtabRamki
                    ParamPoiskText.Shifr.CoordY = MinY + (TextShifrYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadX = TextShifrRadXUser2 * MashtabRamki
                    ParamPoiskText.Shifr.CoordRadY = TextShifrRadYUser2 * MashtabRamki
                End If
                If CheckNomerListaUser2 Then
                    ParamPoiskText.NomerLista.TextCheck = CheckNomerListaUser2
                    ParamPoiskText.NomerLista.CoordX = MaxX - TextNomerListaXUser2 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordY = MinY + (TextNomerListaYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadX = TextNomerListaRadXUser2 * MashtabRamki
                    ParamPoiskText.NomerLista.CoordRadY = TextNomerListaRadYUser2 * MashtabRamki
                End If

                If CheckVsegoListovUser2 Then
                    ParamPoiskText.VsegoListov.TextCheck = CheckVsegoListovUser2
                    ParamPoiskText.VsegoListov.CoordX = MaxX - TextVsegoListovXUser2 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordY = MinY + (TextVsegoListovYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadX = TextVsegoListovRadXUser2 * MashtabRamki
                    ParamPoiskText.VsegoListov.CoordRadY = TextVsegoListovRadYUser2 * MashtabRamki
                End If
                If CheckNaimenovanieUser2 Then
                    ParamPoiskText.Naimenovanie.TextCheck = CheckNaimenovanieUser2
                    ParamPoiskText.Naimenovanie.CoordX = MaxX - TextNaimenovanieXUser2 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordY = MinY + (TextNaimenovanieYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadX = TextNaimenovanieRadXUser2 * MashtabRamki
                    ParamPoiskText.Naimenovanie.CoordRadY = TextNaimenovanieRadYUser2 * MashtabRamki
                End If
                If CheckNomerStraniciUser2 Then
                    ParamPoiskText.NomerStranici.TextCheck = CheckNomerStraniciUser2
                    ParamPoiskText.NomerStranici.CoordX = MaxX - TextNomerStraniciXUser2 * MashtabRamki
                    ' Page number of the second extra stamp type, measured from MaxY with the
                    ' offset included.
                    ParamPoiskText.NomerStranici.CoordY = MaxY - (TextNomerStraniciYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadX = TextNomerStraniciRadXUser2 * MashtabRamki
                    ParamPoiskText.NomerStranici.CoordRadY = TextNomerStraniciRadYUser2 * MashtabRamki
                End If
                If CheckReviziaUser2 Then
                    ParamPoiskText.Revizia.TextCheck = CheckReviziaUser2
                    ParamPoiskText.Revizia.CoordX = MaxX - TextReviziaXUser2 * MashtabRamki
                    ParamPoiskText.Revizia.CoordY = MinY + (TextReviziaYUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadX = TextReviziaRadXUser2 * MashtabRamki
                    ParamPoiskText.Revizia.CoordRadY = TextReviziaRadYUser2 * MashtabRamki
                End If
                If CheckUser1User2 Then
                    ParamPoiskText.User1.TextCheck = CheckUser1User2
                    ParamPoiskText.User1.CoordX = MaxX - TextUser1XUser2 * MashtabRamki
                    ParamPoiskText.User1.CoordY = MinY + (TextUser1YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User1.CoordRadX = TextUser1RadXUser2 * MashtabRamki
                    ParamPoiskText.User1.CoordRadY = TextUser1RadYUser2 * MashtabRamki
                End If
                If CheckUser2User2 Then
                    ParamPoiskText.User2.TextCheck = CheckUser2User2
                    ParamPoiskText.User2.CoordX = MaxX - TextUser2XUser2 * MashtabRamki
                    ParamPoiskText.User2.CoordY = MinY + (TextUser2YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User2.CoordRadX = TextUser2RadXUser2 * MashtabRamki
                    ParamPoiskText.User2.CoordRadY = TextUser2RadYUser2 * MashtabRamki
                End If
                If CheckUser3User2 Then
                    ParamPoiskText.User3.TextCheck = CheckUser3User2
                    ParamPoiskText.User3.CoordX = MaxX - TextUser3XUser2 * MashtabRamki
                    ParamPoiskText.User3.CoordY = MinY + (TextUser3YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User3.CoordRadX = TextUser3RadXUser2 * MashtabRamki
                    ParamPoiskText.User3.CoordRadY = TextUser3RadYUser2 * MashtabRamki
                End If
                If CheckUser4User2 Then
                    ParamPoiskText.User4.TextCheck = CheckUser4User2
                    ParamPoiskText.User4.CoordX = MaxX - TextUser4XUser2 * MashtabRamki
                    ParamPoiskText.User4.CoordY = MinY + (TextUser4YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User4.CoordRadX = TextUser4RadXUser2 * MashtabRamki
                    ParamPoiskText.User4.CoordRadY = TextUser4RadYUser2 * MashtabRamki
                End If
                If CheckUser5User2 Then
                    ParamPoiskText.User5.TextCheck = CheckUser5User2
                    ParamPoiskText.User5.CoordX = MaxX - TextUser5XUser2 * MashtabRamki
                    ParamPoiskText.User5.CoordY = MinY + (TextUser5YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User5.CoordRadX = TextUser5RadXUser2 * MashtabRamki
                    ParamPoiskText.User5.CoordRadY = TextUser5RadYUser2 * MashtabRamki
                End If
                If CheckUser6User2 Then
                    ParamPoiskText.User6.TextCheck = CheckUser6User2
                    ParamPoiskText.User6.CoordX = MaxX - TextUser6XUser2 * MashtabRamki
                    ParamPoiskText.User6.CoordY = MinY + (TextUser6YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User6.CoordRadX = TextUser6RadXUser2 * MashtabRamki
                    ParamPoiskText.User6.CoordRadY = TextUser6RadYUser2 * MashtabRamki
                End If
                If CheckUser7User2 Then
                    ParamPoiskText.User7.TextCheck = CheckUser7User2
                    ParamPoiskText.User7.CoordX = MaxX - TextUser7XUser2 * MashtabRamki
                    ParamPoiskText.User7.CoordY = MinY + (TextUser7YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User7.CoordRadX = TextUser7RadXUser2 * MashtabRamki
                    ParamPoiskText.User7.CoordRadY = TextUser7RadYUser2 * MashtabRamki
                End If
                If CheckUser8User2 Then
                    ParamPoiskText.User8.TextCheck = CheckUser8User2
                    ParamPoiskText.User8.CoordX = MaxX - TextUser8XUser2 * MashtabRamki
                    ParamPoiskText.User8.CoordY = MinY + (TextUser8YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User8.CoordRadX = TextUser8RadXUser2 * MashtabRamki
                    ParamPoiskText.User8.CoordRadY = TextUser8RadYUser2 * MashtabRamki
                End If
                If CheckUser9User2 Then
                    ParamPoiskText.User9.TextCheck = CheckUser9User2
                    ParamPoiskText.User9.CoordX = MaxX - TextUser9XUser2 * MashtabRamki
                    ParamPoiskText.User9.CoordY = MinY + (TextUser9YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User9.CoordRadX = TextUser9RadXUser2 * MashtabRamki
                    ParamPoiskText.User9.CoordRadY = TextUser9RadYUser2 * MashtabRamki
                End If
                ' Last frame slot of the last stamp branch. After this, only the table coordinates
                ' remain.
                If CheckUser10User2 Then
                    ParamPoiskText.User10.TextCheck = CheckUser10User2
                    ParamPoiskText.User10.CoordX = MaxX - TextUser10XUser2 * MashtabRamki
                    ParamPoiskText.User10.CoordY = MinY + (TextUser10YUser2 + OtstupSnizuRamki) * MashtabRamki
                    ParamPoiskText.User10.CoordRadX = TextUser10RadXUser2 * MashtabRamki
                    ParamPoiskText.User10.CoordRadY = TextUser10RadYUser2 * MashtabRamki
                End If

            End With
        End If
#End Region
        ' Table coordinates are added last, using the same Stamp string. An unknown stamp
        ' therefore leaves both the frame part and the table part unset. This is the only call to
        ' SubPoluchitKoordinatiShtampTablica in the module.
        SubPoluchitKoordinatiShtampTablica(Stamp)

    End Sub

    ''' <summary>
    ''' Copies the stored table check and X, Y of the six named slots for one stamp type into the
    ''' Tabl members of ParamPoiskText. Unlike the frame sub, it does not test the check flags,
    ''' apply the scale, add an offset or reset ParamPoiskText. It relies on the reset already done
    ''' by SubPoluchitKoordinatiShtamp.
    ''' </summary>
    Public Sub SubPoluchitKoordinatiShtampTablica(ByVal Stamp As String)
        ' Errors resume at the next statement, so one failing copy does not stop the other slots.
        On Error Resume Next


        With FOknoNastrShtampTablica


#Region "Таблица"
            ' Titul table branch. Like the frame branches, each stamp name has its own If, so at
            ' most one branch runs.
            If Stamp = "Титул" Then


                ' TablCheck is copied even when False, so each of the six slots gets an explicit
                ' table flag. The coordinates are copied regardless of the flag, so a False flag
                ' can sit next to non-zero coordinates.
                ParamPoiskText.Shifr.TablCheck = TablCheckShifrTitul
                ' Stored as entered in the table window. MashtabRamki is not applied, so changing
                ' the frame scale does not move these points.
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXTitul
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYTitul

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaTitul
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXTitul
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYTitul

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovTitul
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXTitul
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYTitul

                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieTitul
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXTitul
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYTitul

                ' The page-number table point is copied like the others, with no top-edge
                ' handling.
                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciTitul
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXTitul
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYTitul

                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaTitul
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXTitul
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYTitul

            End If


            ' Form 3 table branch: a straight copy of the six Form3 table fields.
            If Stamp = "Форма 3" Then
                ParamPoiskText.Shifr.TablCheck = TablCheckShifrForm3
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXForm3
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYForm3

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaForm3
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXForm3
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYForm3

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovForm3
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXForm3
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYForm3

                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieForm3
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXForm3
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYForm3


                ' Form 3 page-number table point. It is copied unchanged, unlike the Form 3 frame
                ' page number, which is placed from MaxY.
                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciForm3
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXForm3
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYForm3


                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaForm3
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXForm3
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYForm3

            End If


            ' Form 5 table branch: a straight copy of the six Form5 table fields.
            If Stamp = "Форма 5" Then
                ParamPoiskText.Shifr.TablCheck = TablCheckShifrForm5
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXForm5
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYForm5

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaForm5
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXForm5
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYForm5

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovForm5
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXForm5
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYForm5


                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieForm5
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXForm5
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYForm5


                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciForm5
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXForm5
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYForm5


                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaForm5
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXForm5
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYForm5

            End If


            ' Form 6 table branch: a straight copy of the six Form6 table fields.
            If Stamp = "Форма 6" Then

                ParamPoiskText.Shifr.TablCheck = TablCheckShifrForm6
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXForm6
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYForm6

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaForm6
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXForm6
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYForm6

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovForm6
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXForm6
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYForm6


                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieForm6
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXForm6
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYForm6

                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciForm6
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXForm6
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYForm6

                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaForm6
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXForm6
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYForm6

            End If


            ' Table branch of the first extra stamp type. It uses the same "ФормаUser 1" spelling
            ' as the frame branch, so both parts match or miss together.
            If Stamp = "ФормаUser 1" Then
                ParamPoiskText.Shifr.TablCheck = TablCheckShifrUser1
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXUser1
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYUser1

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaUser1
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXUser1
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYUser1

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovUser1
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXUser1
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYUser1


                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieUser1
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXUser1
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYUser1


                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciUser1
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXUser1
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYUser1


                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaUser1
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXUser1
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYUser1

            End If


            ' Table branch of the second extra stamp type, "ФормаУser 2" spelled exactly as in the
            ' frame branch.
            If Stamp = "ФормаUser 2" Then
                ParamPoiskText.Shifr.TablCheck = TablCheckShifrUser2
                ParamPoiskText.Shifr.CoordXTabl = TablTextShifrXUser2
                ParamPoiskText.Shifr.CoordYTabl = TablTextShifrYUser2

                ParamPoiskText.NomerLista.TablCheck = TablCheckNomerListaUser2
                ParamPoiskText.NomerLista.CoordXTabl = TablTextNomerListaXUser2
                ParamPoiskText.NomerLista.CoordYTabl = TablTextNomerListaYUser2

                ParamPoiskText.VsegoListov.TablCheck = TablCheckVsegoListovUser2
                ParamPoiskText.VsegoListov.CoordXTabl = TablTextVsegoListovXUser2
                ParamPoiskText.VsegoListov.CoordYTabl = TablTextVsegoListovYUser2


                ParamPoiskText.Naimenovanie.TablCheck = TablCheckNaimenovanieUser2
                ParamPoiskText.Naimenovanie.CoordXTabl = TablTextNaimenovanieXUser2
                ParamPoiskText.Naimenovanie.CoordYTabl = TablTextNaimenovanieYUser2


                ParamPoiskText.NomerStranici.TablCheck = TablCheckNomerStraniciUser2
                ParamPoiskText.NomerStranici.CoordXTabl = TablTextNomerStraniciXUser2
                ParamPoiskText.NomerStranici.CoordYTabl = TablTextNomerStraniciYUser2


                ParamPoiskText.Revizia.TablCheck = TablCheckReviziaUser2
                ParamPoiskText.Revizia.CoordXTabl = TablTextReviziaXUser2
                ParamPoiskText.Revizia.CoordYTabl = TablTextReviziaYUser2

            End If
#End Region
        End With

    End Sub

    ''' <summary>
    ''' Reads the block attribute names for each title-block slot from FOknoNastrShtampBlock into
    ''' ParamAtribut. It shares no fields with the coordinate subs and can run before or after them.
    ''' </summary>
    Public Sub SubGetFormaParamBlockAtributi()
        ' Errors resume at the next statement, so a control that cannot be read leaves only that
        ' entry unset.
        On Error Resume Next
        ' ReDim without Preserve replaces the array, so each call starts from new arrays and
        ' nothing from an earlier call survives. An upper bound of 3 gives four entries, indexes 0
        ' to 3.
        ReDim ParamAtribut.Shifr(3)
        ReDim ParamAtribut.NomerLista(3)
        ReDim ParamAtribut.VsegoListov(3)
        ReDim ParamAtribut.Naimenovanie(3)
        ReDim ParamAtribut.NomerStranici(3)
        ReDim ParamAtribut.Revizia(3)
        ' AtrDop gets ten entries, indexes 0 to 9, one for each Text_ImiaAtribut box read below.
        ReDim ParamAtribut.AtrDop(9)

        ' All attribute names come from this one window, read as raw text with no trimming or
        ' check for empty boxes.
        With FOknoNastrShtampBlock

            ' Only entry 0 of each slot array receives CheckVibor. Entries 1 to 3 are given names
            ' only.
            ParamAtribut.Shifr(0).CheckVibor = .Check_Shifr.Checked
            ' The boxes are stored in reverse: Atribut4 goes to index 0 and Atribut1 to index 3.
            ' Code that walks the array from 0 therefore sees the fourth box first.
            ParamAtribut.Shifr(0).AtrName = .Text_ShifrAtribut4.Text
            ParamAtribut.Shifr(1).AtrName = .Text_ShifrAtribut3.Text
            ParamAtribut.Shifr(2).AtrName = .Text_ShifrAtribut2.Text
            ParamAtribut.Shifr(3).AtrName = .Text_ShifrAtribut1.Text

            ' NomerLista names, also stored in reverse box order behind its check flag.
            ParamAtribut.NomerLista(0).CheckVibor = .Check_NomerLista.Checked
            ParamAtribut.NomerLista(0).AtrName = .Text_NomerListaAtribut4.Text
            ParamAtribut.NomerLista(1).AtrName = .Text_NomerListaAtribut3.Text
            ParamAtribut.NomerLista(2).AtrName = .Text_NomerListaAtribut2.Text
            ParamAtribut.NomerLista(3).AtrName = .Text_NomerListaAtribut1.Text

            ' VsegoListov names, reversed the same way.
            ParamAtribut.VsegoListov(0).CheckVibor = .Check_VsegoListov.Checked
            ParamAtribut.VsegoListov(0).AtrName = .Text_VsegoListovAtribut4.Text
            ParamAtribut.VsegoListov(1).AtrName = .Text_VsegoListovAtribut3.Text
            ParamAtribut.VsegoListov(2).AtrName = .Text_VsegoListovAtribut2.Text
            ParamAtribut.VsegoListov(3).AtrName = .Text_VsegoListovAtribut1.Text

            ' Naimenovanie names, reversed the same way.
            ParamAtribut.Naimenovanie(0).CheckVibor = .Check_Naimenovanie.Checked
            ParamAtribut.Naimenovanie(0).AtrName = .Text_NaimenovanieAtribut4.Text
            ParamAtribut.Naimenovanie(1).AtrName = .Text_NaimenovanieAtribut3.Text
            ParamAtribut.Naimenovanie(2).AtrName = .Text_NaimenovanieAtribut2.Text
            ParamAtribut.Naimenovanie(3).AtrName = .Text_NaimenovanieAtribut1.Text

            ' Page-number attribute names, reversed the same way.
            ParamAtribut.NomerStranici(0).CheckVibor = .Check_NomerStranici.Checked
            ParamAtribut.NomerStranici(0).AtrName = .Text_NomerStraniciAtribut4.Text
            ParamAtribut.NomerStranici(1).AtrName = .Text_NomerStraniciAtribut3.Text
            ParamAtribut.NomerStranici(2).AtrName = .Text_NomerStraniciAtribut2.Text
            ParamAtribut.NomerStranici(3).AtrName = .Text_NomerStraniciAtribut1.Text

            ' Revizia names, reversed the same way.
            ParamAtribut.Revizia(0).CheckVibor = .Check_Revizia.Checked
            ParamAtribut.Revizia(0).AtrName = .Text_ReviziaAtribut4.Text
            ParamAtribut.Revizia(1).AtrName = .Text_ReviziaAtribut3.Text
            ParamAtribut.Revizia(2).AtrName = .Text_ReviziaAtribut2.Text
            ParamAtribut.Revizia(3).AtrName = .Text_ReviziaAtribut1.Text

            ' Extra attribute names keep the box order, from Text_ImiaAtribut0 at index 0 to
            ' Text_ImiaAtribut9 at index 9, and carry no check flag.
            ParamAtribut.AtrDop(0).AtrName = .Text_ImiaAtribut0.Text
            ParamAtribut.AtrDop(1).AtrName = .Text_ImiaAtribut1.Text
            ParamAtribut.AtrDop(2).AtrName = .Text_ImiaAtribut2.Text
            ParamAtribut.AtrDop(3).AtrName = .Text_ImiaAtribut3.Text
            ParamAtribut.AtrDop(4).AtrName = .Text_ImiaAtribut4.Text

            ' Second half of the extra names, indexes 5 to 9, filling AtrDop to its upper bound of
            ' 9.
            ParamAtribut.AtrDop(5).AtrName = .Text_ImiaAtribut5.Text
            ParamAtribut.AtrDop(6).AtrName = .Text_ImiaAtribut6.Text
            ParamAtribut.AtrDop(7).AtrName = .Text_ImiaAtribut7.Text
            ParamAtribut.AtrDop(8).AtrName = .Text_ImiaAtribut8.Text
            ParamAtribut.AtrDop(9).AtrName = .Text_ImiaAtribut9.Text

        End With
    End Sub

End Module
