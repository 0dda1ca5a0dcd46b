''' <summary>
''' Converts text from Cyrillic to Latin letters by running a fixed chain of String.Replace calls,
''' each one swapping a single source character for its Latin spelling. The two functions are
''' independent and keep no state. Each copies its argument into a local string, rewrites it step by
''' step and returns the result, so they can be called in any order. The second function repeats the
''' first one's Cyrillic table, adds marks for the hard and soft signs, and then maps more
''' characters, mostly Armenian letters. Characters that are not listed, such as Latin letters,
''' digits, spaces and punctuation, pass through unchanged.
''' </summary>
Module ModulTranslit
    ''' <summary>
    ''' Each Replace is ordinal and case-sensitive, so upper- and lower-case forms need their own
    ''' lines. A capital that becomes two or more letters is written entirely in capitals, so "Жук"
    ''' comes out as "ZHuk" and "Щука" as "SHCHuka". The hard and soft signs (ъ, ь) are not mapped
    ''' here and stay in the output.
    ''' </summary>
    Public Function FunctionTranslitGOST52535(ByVal NameFile As String) As String
        ' If NameFile is Nothing, the first Replace raises an error and this statement swallows
        ' it, as it does for every later one, so the function returns Nothing instead of throwing.
        On Error Resume Next
        Dim TempString As String
        ' Strings are immutable, so each Replace below returns a new string and the caller's
        ' argument is never altered.
        TempString = NameFile
        ' Every source character here is non-ASCII and every replacement is plain ASCII, and no
        ' source character is listed twice. No line can therefore re-match an earlier output, and
        ' the order of these lines does not change the result.
        TempString = TempString.Replace("А", "A")
        TempString = TempString.Replace("а", "a")
        TempString = TempString.Replace("Б", "B")
        TempString = TempString.Replace("б", "b")
        TempString = TempString.Replace("В", "V")
        TempString = TempString.Replace("в", "v")
        TempString = TempString.Replace("Г", "G")
        TempString = TempString.Replace("г", "g")
        TempString = TempString.Replace("Д", "D")
        TempString = TempString.Replace("д", "d")
        TempString = TempString.Replace("Е", "E")
        ' Ё and ё are separate code points from Е and е, so they need their own lines; "Ёлка"
        ' becomes "YOlka".
        TempString = TempString.Replace("Ё", "YO")
        TempString = TempString.Replace("ё", "yo")
        TempString = TempString.Replace("е", "e")
        TempString = TempString.Replace("Ж", "ZH")
        TempString = TempString.Replace("ж", "zh")
        TempString = TempString.Replace("З", "Z")
        TempString = TempString.Replace("з", "z")
        TempString = TempString.Replace("И", "I")
        TempString = TempString.Replace("и", "i")
        ' Й maps to a plain Y, the same letter that begins YO, YU and YA, so the output cannot
        ' always be mapped back: both "йо" and "ё" give "yo".
        TempString = TempString.Replace("Й", "Y")
        TempString = TempString.Replace("й", "y")
        TempString = TempString.Replace("к", "k")
        TempString = TempString.Replace("К", "K")
        TempString = TempString.Replace("Л", "L")
        TempString = TempString.Replace("л", "l")
        TempString = TempString.Replace("М", "M")
        TempString = TempString.Replace("м", "m")
        TempString = TempString.Replace("Н", "N")
        TempString = TempString.Replace("н", "n")
        TempString = TempString.Replace("о", "o")
        TempString = TempString.Replace("О", "O")
        TempString = TempString.Replace("П", "P")
        TempString = TempString.Replace("п", "p")
        TempString = TempString.Replace("Р", "R")
        TempString = TempString.Replace("р", "r")
        TempString = TempString.Replace("С", "S")
        TempString = TempString.Replace("с", "s")
        TempString = TempString.Replace("Т", "T")
        TempString = TempString.Replace("т", "t")
        TempString = TempString.Replace("У", "U")
        TempString = TempString.Replace("у", "u")
        TempString = TempString.Replace("Ф", "F")
        TempString = TempString.Replace("ф", "f")
        TempString = TempString.Replace("Х", "KH")
        TempString = TempString.Replace("х", "kh")
        TempString = TempString.Replace("Ц", "TS")
        TempString = TempString.Replace("ц", "ts")
        TempString = TempString.Replace("Ч", "CH")
        TempString = TempString.Replace("ч", "ch")
        TempString = TempString.Replace("Ш", "SH")
        TempString = TempString.Replace("ш", "sh")

        TempString = TempString.Replace("Э", "E")
        TempString = TempString.Replace("э", "e")

        TempString = TempString.Replace("Ю", "YU")
        TempString = TempString.Replace("ю", "yu")
        TempString = TempString.Replace("Я", "YA")
        TempString = TempString.Replace("я", "ya")
        ' Щ gets the four-letter SHCH. Щ is a distinct character from Ш, so the order of their
        ' lines has no effect; "щи" gives "shchi".
        TempString = TempString.Replace("Щ", "SHCH")
        TempString = TempString.Replace("щ", "shch")
        ' "Мыло" traces to M, yi, l, o and gives "Myilo".
        TempString = TempString.Replace("Ы", "YI")
        TempString = TempString.Replace("ы", "yi")
        ' Assigning to the function name sets the return value. The output can be longer than the
        ' input, because many letters expand to two or four Latin letters.
        FunctionTranslitGOST52535 = TempString
    End Function

    ''' <summary>
    ''' Starts with the same Cyrillic table as FunctionTranslitGOST52535, so for input that contains
    ''' none of the characters mapped only here, both functions give identical output.
    ''' </summary>
    Public Function FunctionTranslitZakaz1(ByVal NameFile As String) As String
        ' As in the first function, a Nothing argument makes every Replace fail silently, and the
        ' function returns Nothing.
        On Error Resume Next
        Dim TempString As String
        TempString = NameFile
        TempString = TempString.Replace("А", "A")
        TempString = TempString.Replace("а", "a")
        TempString = TempString.Replace("Б", "B")
        TempString = TempString.Replace("б", "b")
        TempString = TempString.Replace("В", "V")
        TempString = TempString.Replace("в", "v")
        TempString = TempString.Replace("Г", "G")
        TempString = TempString.Replace("г", "g")
        TempString = TempString.Replace("Д", "D")
        TempString = TempString.Replace("д", "d")
        TempString = TempString.Replace("Е", "E")
        TempString = TempString.Replace("Ё", "YO")
        TempString = TempString.Replace("ё", "yo")
        TempString = TempString.Replace("е", "e")
        TempString = TempString.Replace("Ж", "ZH")
        TempString = TempString.Replace("ж", "zh")
        TempString = TempString.Replace("З", "Z")
        TempString = TempString.Replace("з", "z")
        TempString = TempString.Replace("И", "I")
        TempString = TempString.Replace("и", "i")
        TempString = TempString.Replace("Й", "Y")
        TempString = TempString.Replace("й", "y")
        ' The Latin ç is also folded to a plain o here.
        TempString = TempString.Replace("ç", "o")
        TempString = TempString.Replace("к", "k")
        TempString = TempString.Replace("К", "K")
        TempString = TempString.Replace("Л", "L")
        TempString = TempString.Replace("л", "l")
        TempString = TempString.Replace("М", "M")
        TempString = TempString.Replace("м", "m")
        TempString = TempString.Replace("Н", "N")
        TempString = TempString.Replace("н", "n")
        TempString = TempString.Replace("о", "o")
        TempString = TempString.Replace("О", "O")
        TempString = TempString.Replace("П", "P")
        TempString = TempString.Replace("п", "p")
        TempString = TempString.Replace("Р", "R")
        TempString = TempString.Replace("р", "r")
        TempString = TempString.Replace("С", "S")
        TempString = TempString.Replace("с", "s")
        TempString = TempString.Replace("Т", "T")
        TempString = TempString.Replace("т", "t")
        TempString = TempString.Replace("У", "U")
        TempString = TempString.Replace("у", "u")
        TempString = TempString.Replace("Ф", "F")
        TempString = TempString.Replace("ф", "f")
        TempString = TempString.Replace("Х", "KH")
        TempString = TempString.Replace("х", "kh")
        TempString = TempString.Replace("Ц", "TS")
        TempString = TempString.Replace("ц", "ts")
        TempString = TempString.Replace("Ч", "CH")
        TempString = TempString.Replace("ч", "ch")
        TempString = TempString.Replace("Ш", "SH")
        TempString = TempString.Replace("ш", "sh")

        TempString = TempString.Replace("Э", "E")
        TempString = TempString.Replace("э", "e")

        TempString = TempString.Replace("Ю", "YU")
        TempString = TempString.Replace("ю", "yu")
        TempString = TempString.Replace("Я", "YA")
        TempString = TempString.Replace("я", "ya")
        TempString = TempString.Replace("Щ", "SHCH")
        TempString = TempString.Replace("щ", "shch")
        TempString = TempString.Replace("Ы", "YI")
        TempString = TempString.Replace("ы", "yi")
        ' ъ becomes two apostrophes and ь becomes one, so "Объект" yields "Ob''ekt" and "день"
        ' yields "den'". Only the lower-case signs are listed, so capital Ъ and Ь pass through
        ' unchanged.
        TempString = TempString.Replace("ъ", "''")

        TempString = TempString.Replace("ь", "'")

        ' From here on, more characters are mapped, mostly Armenian letters. Some of them appear
        ' on more than one line with different outputs. The first Replace for a character removes
        ' every occurrence, so that first line alone decides its output: Խ becomes "Ayv", ն
        ' becomes "au" and մ becomes "s". To change what a character turns into, edit its first
        ' line.
        TempString = TempString.Replace("Ԗ", "Eh")
        TempString = TempString.Replace("԰", "Ayn")
        TempString = TempString.Replace("Խ", "Ayv")
        TempString = TempString.Replace("ն", "au")
        TempString = TempString.Replace("ր", "u")
        TempString = TempString.Replace("Ր", "R")
        TempString = TempString.Replace("ռ", "r")
        TempString = TempString.Replace("Ռ", "Rr")
        TempString = TempString.Replace("ս", "s")
        TempString = TempString.Replace("Մ", "sv")
        TempString = TempString.Replace("մ", "s")
        TempString = TempString.Replace("ւ", "v")
        TempString = TempString.Replace("շ", "sh")
        TempString = TempString.Replace("Շ", "SH")
        TempString = TempString.Replace("Պ", "SHCH")
        TempString = TempString.Replace("պ", "shch")
        TempString = TempString.Replace("Ղ", "Gh")
        TempString = TempString.Replace("Ջ", "C")
        TempString = TempString.Replace("ջ", "C")
        TempString = TempString.Replace("Խ", "X")
        TempString = TempString.Replace("խ", "x")
        TempString = TempString.Replace("ձ", "j")
        TempString = TempString.Replace("զ", "v")
        TempString = TempString.Replace("դ", "d")
        TempString = TempString.Replace("գ", "g")
        TempString = TempString.Replace("Գ", "G")
        TempString = TempString.Replace("Բ", "B")
        TempString = TempString.Replace("բ", "b")
        TempString = TempString.Replace("Ա", "A")
        TempString = TempString.Replace("Բ", "B")
        TempString = TempString.Replace("ա", "a")
        TempString = TempString.Replace("բ", "b")
        TempString = TempString.Replace("Խ", "Xb")
        TempString = TempString.Replace("խ", "xb")
        TempString = TempString.Replace("Հ", "Hb")
        TempString = TempString.Replace("հ", "hb")
        TempString = TempString.Replace("Ձ", "Jub")
        TempString = TempString.Replace("ձ", "jub")
        TempString = TempString.Replace("Պ", "Zb")
        TempString = TempString.Replace("պ", "zb")
        TempString = TempString.Replace("Ե", "Eb")
        TempString = TempString.Replace("ե", "eb")
        TempString = TempString.Replace("Եւ", "Ew")
        TempString = TempString.Replace("եւ", "ew")
        TempString = TempString.Replace("Կ", "Ob")
        TempString = TempString.Replace("կ", "ob")
        TempString = TempString.Replace("Դ", "Db")
        TempString = TempString.Replace("դ", "db")
        TempString = TempString.Replace("Գ", "Cb")
        TempString = TempString.Replace("գ", "cb")
        TempString = TempString.Replace("Խ", "Xb")
        TempString = TempString.Replace("խ", "xb")


        TempString = TempString.Replace("Ի", "Fb")
        TempString = TempString.Replace("ի", "fb")
        TempString = TempString.Replace("Շ", "Shb")
        TempString = TempString.Replace("շ", "shb")

        TempString = TempString.Replace("Ձ", "Zb")
        TempString = TempString.Replace("ձ", "zb")
        TempString = TempString.Replace("ղ", "ghb")
        TempString = TempString.Replace("Ղ", "Ghb")
        TempString = TempString.Replace("ճ", "jb")
        TempString = TempString.Replace("Ճ", "Jb")
        TempString = TempString.Replace("մ", "mb")
        TempString = TempString.Replace("Մ", "Mb")
        TempString = TempString.Replace("յ", "yb")
        TempString = TempString.Replace("Յ", "Yb")
        TempString = TempString.Replace("ն", "ny")
        TempString = TempString.Replace("Ն", "Ny")

        ' օ becomes o followed by an apostrophe, so this one input character adds two characters
        ' to the output.
        TempString = TempString.Replace("օ", "o'")
        ' All replacement texts in this function are ASCII, so the result holds only Latin
        ' letters, apostrophes and whatever characters the tables leave untouched.
        FunctionTranslitZakaz1 = TempString

    End Function

End Module
