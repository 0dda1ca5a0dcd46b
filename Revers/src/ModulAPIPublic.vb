' Holds the program's shared global state in one module: identity and path strings, Boolean flags,
' control-character constants, helper objects from the imported libraries, and the record
' structures that carry frame, search and attribute data. Everything is Public at module level, so
' any code can read or change it without passing it along, and each value lasts for the whole
' process. Unsized arrays start as Nothing and must be given bounds before use. Structures are
' value types, so passing or copying one copies its fields.
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms
Imports helpcommands
Imports kdmnanover
Imports kdmnews
Imports kdmupdate

Module ModulAPIPublic

    ''' <summary>
    ''' A 15-significant-digit literal, so it differs from Math.PI in the last digits; results
    ''' computed with the two will not always compare exactly equal.
    ''' </summary>
    Public Const PI As Double = 3.14159265358979

    ''' <summary>
    ''' Module-level String fields start as Nothing, not an empty string, until assigned; VB string
    ''' comparison treats Nothing as equal to "", but calling a member such as .Length on them
    ''' throws.
    ''' </summary>
    Public LangPrograma As String
    Public NamePrograma As String
    Public SaitPrograma As String
    Public EmailPrograma As String
    Public VersionPrograma As String
    Public NomerVersionPrograma As String
    Public PutFileVersionSite As String
    Public NamePapkaINISaveOpen As String
    ''' <summary>
    ''' Module-level Booleans start False and keep whatever value was last assigned for the whole
    ''' process, so a flag set during one operation stays set for the next unless code clears it.
    ''' </summary>
    Public PrervatExportListov As Boolean
    Public PrervatSozdatListi As Boolean
    Public PrervatAtributIzmenit As Boolean
    Public PrervatPereimenovatLeyout As Boolean
    Public PutPapkaSaveFileOtdelno As String
    Public StringLangVpisat As String
    Public StringLangCentrirovat As String
    ''' <summary>
    ''' Arrays declared without bounds are Nothing until ReDim gives them a size; indexing them or
    ''' calling UBound before that raises an error.
    ''' </summary>
    Public MassivDlinaSravnenie() As String
    ''' <summary>
    ''' Short holds -32768 to 32767; assigning a larger value raises an overflow error.
    ''' </summary>
    Public TempProzrachnost As Short
    Public MassivVsehDlinPOLYLINE() As Double
    Public ListNANOformatPDF() As FormatPDF
    Public ParamPoiskText As TypeParam2
    Public ParamPoiskSPDS As TypeParamSPDS
    Public ParamNaitiTekstVDocumente As TypeParamNaitiTekstVDocumente
    Public ParamAtribut As TypeParamNaitiAtribut
    Public ShabloniPamiat() As ShablPamiat
    ''' <summary>
    ''' ParametriLWPOLYLINE is a Structure, so reading an element into a local variable copies it;
    ''' changes are lost unless written back to the array element or made on the element directly.
    ''' </summary>
    Public SpisokLWPOLYLINE() As ParametriLWPOLYLINE
    Public TempSpisokLWPOLYLINE() As ParametriLWPOLYLINE
    ''' <summary>
    ''' The _Renamed suffix keeps these field names apart from the structures MassivObrazecLinii and
    ''' ObrazecLinii declared in this module, since VB names are case-insensitive and share the
    ''' module's scope.
    ''' </summary>
    Public MassivObrazecLinii_Renamed() As MassivObrazecLinii
    Public ObrazecLinii_Renamed As ObrazecLinii

    ''' <summary>
    ''' Standard ASCII codes: 9 is tab, 10 line feed, 13 carriage return, 27 escape and 34 the
    ''' double quote; the String fields get the Char as a one-character string. vbCrLfChr takes
    ''' Environment.NewLine, which is carriage return plus line feed on Windows.
    ''' </summary>
    Public KeysTab As Char = Convert.ToChar(9)
    Public vbCrLfChr As String = Environment.NewLine
    Public vbLfChr10 As String = Convert.ToChar(10)
    Public vbCrChr13 As String = Convert.ToChar(13)
    Public Chr27 As String = Convert.ToChar(27)
    Public Chr34 As String = Convert.ToChar(34)

    Public ZapuskProgrammi As Boolean = False
    Public ExitProgram As Boolean = False

    ''' <summary>
    ''' One page format: two Double sizes and a media name; ListNANOformatPDF holds an array of
    ''' them.
    ''' </summary>
    Public Structure FormatPDF
        Dim FormatDlina As Double
        Dim FormatVisota As Double
        Dim MediaNames As String
    End Structure

    ''' <summary>
    ''' These objects are created when the module's fields are initialized, on the first access to
    ''' any member of ModulAPIPublic; an exception in one of their constructors would surface there
    ''' as a TypeInitializationException.
    ''' </summary>
    Public DLLNanoVer As New GetNanoVer
    Public DLLNews As New GetNews
    Public DLLUpdate As New GetUpdate
    Public DLLHelpCommands As New HelpCommands.GetForm

    ''' <summary>
    ''' Explicitly empty, unlike LangPrograma and the other String fields above, which start as
    ''' Nothing.
    ''' </summary>
    Public ActivLang As String = ""
    Public RazdelitelTochZapiat As Boolean = False
    Public IzmenitShablon As Boolean = False
    Public ProverkaSpisokPrinterov As Boolean = False
    Public MashtabRamkiMashtabirovanii As Double = 1
    Public PrervatPoisk As Boolean = False
    Public PrervatPrint As Boolean = False
    Public PrervatPUBLISH As Boolean = False
    Public PrervatExportFormatov As Boolean = False
    Public PrervSpisokFile As Boolean = False
    Public PrervatVstavitText As Boolean = False
    Public PrervatOtrezkiVRamkiPolnii As Boolean = False
    Public NomerLWPOLYLINE As Integer = 0
    Public NomerTempPOLYLINE As Integer = 0
    Public PublicNomerZadanie As Integer = 0
    Public MinIzVsehDlinPOLYLINE As Double = 0

    ''' <summary>
    ''' Four Double values and nothing else; MassivObrazecLinii_Renamed holds an array of them.
    ''' </summary>
    Public Structure MassivObrazecLinii
        Dim sX As Double
        Dim sY As Double
        Dim eX As Double
        Dim eY As Double
    End Structure

    ''' <summary>
    ''' All five members are Strings, so any number stored here is kept as text.
    ''' </summary>
    Public Structure ObrazecLinii
        Dim Name As String
        Dim Sloi As String
        Dim Cvet As String
        Dim Tip As String
        Dim Ves As String
    End Structure

    ''' <summary>
    ''' Record type for SpisokLWPOLYLINE and TempSpisokLWPOLYLINE. NomerLista, VsegoListov,
    ''' Naimenovanie, Shifr and NomerStranici each get the same seven fields: value, IDtexta,
    ''' IDbloka, NameBloka, NameAtributa, Stil and Visota; Revizia has only value, IDbloka,
    ''' NameBloka and NameAtributa. Visota and several other numbers are Strings and need converting
    ''' before arithmetic.
    ''' </summary>
    Public Structure ParametriLWPOLYLINE
        Dim ZadanieNomer As String
        Dim NameDoc As String
        Dim AktivProstranstvo As String
        Dim FormatLista As String
        Dim OrientaciaLista As String
        Dim DlinaPolilinii As Double
        Dim RamkaSloi As String
        Dim RamkaObject As String
        ''' <summary>
        ''' Integer-typed: a Double assigned here is rounded by VB conversion, to the even neighbour
        ''' at .5 (2.5 becomes 2, 3.5 becomes 4), while the MaxUgol and MinUgol fields below keep
        ''' the full Double.
        ''' </summary>
        Dim SortMinCoordX As Integer
        Dim SortMinCoordY As Integer
        Dim CeloeMaxZnacX As Integer
        Dim CeloeMaxZnacY As Integer
        Dim CeloeMinZnacX As Integer
        Dim CeloeMinZnacY As Integer
        Dim CeloeRamkaDlina As Integer
        Dim CeloeRamkaVisota As Integer
        Dim MaxUgolTochkaX As Double
        Dim MaxUgolTochkaY As Double
        Dim MinUgolTochkaX As Double
        Dim MinUgolTochkaY As Double
        ''' <summary>
        ''' Four X/Y pairs, held apart from the MaxUgol and MinUgol fields above.
        ''' </summary>
        Dim PointX1 As Double
        Dim PointY1 As Double
        Dim PointX2 As Double
        Dim PointY2 As Double
        Dim PointX3 As Double
        Dim PointY3 As Double
        Dim PointX4 As Double
        Dim PointY4 As Double
        Dim ObjectID As String
        Dim ShtampForma As String
        Dim OtstupSnizuRamki As String
        Dim NomerLista As String
        Dim IDtextaNomerLista As String
        Dim IDblokaNomerLista As String
        Dim NameBlokaNomerLista As String
        Dim NameAtributaNomerLista As String
        Dim StilNomerLista As String
        Dim VisotaNomerLista As String
        Dim VsegoListov As String
        Dim IDtextaVsegoListov As String
        Dim IDblokaVsegoListov As String
        Dim NameBlokaVsegoListov As String
        Dim NameAtributaVsegoListov As String
        Dim StilVsegoListov As String
        Dim VisotaVsegoListov As String
        Dim Naimenovanie As String
        Dim IDtextaNaimenovanie As String
        Dim IDblokaNaimenovanie As String
        Dim NameBlokaNaimenovanie As String
        Dim NameAtributaNaimenovanie As String
        Dim StilNaimenovanie As String
        Dim VisotaNaimenovanie As String
        Dim Shifr As String
        Dim IDtextaShifr As String
        Dim IDblokaShifr As String
        Dim NameBlokaShifr As String
        Dim NameAtributaShifr As String
        Dim StilShifr As String
        Dim VisotaShifr As String
        Dim NomerStranici As String
        Dim IDtextaNomerStranici As String
        Dim IDblokaNomerStranici As String
        Dim NameBlokaNomerStranici As String
        Dim NameAtributaNomerStranici As String
        Dim StilNomerStranici As String
        Dim VisotaNomerStranici As String
        Dim Revizia As String
        Dim IDblokaRevizia As String
        Dim NameBlokaRevizia As String
        Dim NameAtributaRevizia As String
        ''' <summary>
        ''' EtoRamkaSPDSCSFull is a String, not a Boolean; MashtabSPDSCSOFT is a Double here while
        ''' TypeParamSPDS keeps it as a String, so moving it between the two needs a conversion.
        ''' </summary>
        Dim EtoRamkaSPDSCSFull As String
        Dim MashtabSPDSCSOFT As Double
        Dim IDRamkaSPDSCSOFT As String
        ''' <summary>
        ''' Ten numbered slots, matching Atribut1 to Atribut10 in TypeParamSPDS.
        ''' </summary>
        Dim Atribut1 As String
        Dim Atribut2 As String
        Dim Atribut3 As String
        Dim Atribut4 As String
        Dim Atribut5 As String
        Dim Atribut6 As String
        Dim Atribut7 As String
        Dim Atribut8 As String
        Dim Atribut9 As String
        Dim Atribut10 As String
        Dim NameBlok As String
        Dim NameBlokU As String
        Dim MashtabRamki As Double
        Dim IDRamkaBlock As String
        Dim NomerNameDoc As String
        Dim NomerVkladka As String
        Dim IDRamka As String
        Dim IDRamkaREVERSFORMAT As String
        ''' <summary>
        ''' Each Drawing field is a separate String; nothing here keeps them consistent, so code
        ''' that changes one part of a path must update the others.
        ''' </summary>
        Dim DrawingSave As String
        Dim DrawingFullPut As String
        Dim DrawingFolder As String
        Dim DrawingNameRashirenie As String
        Dim DrawingName As String
        Dim DrawingRashirenie As String
    End Structure

    ''' <summary>
    ''' A single-member wrapper; ShabloniPamiat is an array of these.
    ''' </summary>
    Public Structure ShablPamiat
        Dim ShablonName As String
    End Structure

    ''' <summary>
    ''' The per-item setting used for each of the sixteen members of TypeParam2.
    ''' </summary>
    Public Structure TypeParam1
        Dim TextCheck As Boolean
        Dim TablCheck As Boolean
        Dim CoordX As Double
        Dim CoordY As Double
        Dim CoordRadX As Double
        Dim CoordRadY As Double
        Dim CoordXTabl As Double
        Dim CoordYTabl As Double
        Dim Check As Boolean
        Dim CoordRadius As Double
    End Structure

    ''' <summary>
    ''' Six named items plus ten User slots, each a full TypeParam1; ParamPoiskText holds one
    ''' instance.
    ''' </summary>
    Public Structure TypeParam2
        Dim Shifr As TypeParam1
        Dim NomerLista As TypeParam1
        Dim VsegoListov As TypeParam1
        Dim Naimenovanie As TypeParam1
        Dim NomerStranici As TypeParam1
        Dim Revizia As TypeParam1
        Dim User1 As TypeParam1
        Dim User2 As TypeParam1
        Dim User3 As TypeParam1
        Dim User4 As TypeParam1
        Dim User5 As TypeParam1
        Dim User6 As TypeParam1
        Dim User7 As TypeParam1
        Dim User8 As TypeParam1
        Dim User9 As TypeParam1
        Dim User10 As TypeParam1
    End Structure

    Public Structure TypeParamAtribut
        Dim CheckVibor As Boolean
        Dim AtrName As String
        Dim AtrZnachenie As String
    End Structure

    ''' <summary>
    ''' Each member is an array of TypeParamAtribut and starts as Nothing. Arrays are reference
    ''' types, so copying ParamAtribut copies only the array references, and both copies then share
    ''' the same elements.
    ''' </summary>
    Public Structure TypeParamNaitiAtribut
        Dim Shifr() As TypeParamAtribut
        Dim NomerLista() As TypeParamAtribut
        Dim VsegoListov() As TypeParamAtribut
        Dim Naimenovanie() As TypeParamAtribut
        Dim NomerStranici() As TypeParamAtribut
        Dim Revizia() As TypeParamAtribut
        Dim AtrDop() As TypeParamAtribut
    End Structure

    ''' <summary>
    ''' All four members are Strings, VisotaText included.
    ''' </summary>
    Public Structure TypeParamNaitiTekstVDocumente
        Dim Text As String
        Dim IDText As String
        Dim StilText As String
        Dim VisotaText As String
    End Structure

    ''' <summary>
    ''' Three numbered variants (1, 2, 3) of Shifr, NomerLista, VsegoListov, Naimenovanie,
    ''' NomerStranici, OtstupSnizu and Revizia, plus ten attribute slots, all as Strings.
    ''' </summary>
    Public Structure TypeParamSPDS
        Dim Shifr1 As String
        Dim Shifr2 As String
        Dim Shifr3 As String
        Dim NomerLista1 As String
        Dim NomerLista2 As String
        Dim NomerLista3 As String
        Dim VsegoListov1 As String
        Dim VsegoListov2 As String
        Dim VsegoListov3 As String
        Dim Naimenovanie1 As String
        Dim Naimenovanie2 As String
        Dim Naimenovanie3 As String
        Dim NomerStranici1 As String
        Dim NomerStranici2 As String
        Dim NomerStranici3 As String
        Dim OtstupSnizu1 As String
        Dim OtstupSnizu2 As String
        Dim OtstupSnizu3 As String
        Dim Revizia1 As String
        Dim Revizia2 As String
        Dim Revizia3 As String
        Dim MashtabSPDSCSOFT As String
        Dim ShtampForma As String
        Dim Atribut1 As String
        Dim Atribut2 As String
        Dim Atribut3 As String
        Dim Atribut4 As String
        Dim Atribut5 As String
        Dim Atribut6 As String
        Dim Atribut7 As String
        Dim Atribut8 As String
        Dim Atribut9 As String
        Dim Atribut10 As String
    End Structure

End Module
