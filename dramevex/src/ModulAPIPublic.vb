''' <summary>
''' Friend module, so these Public fields are visible only inside this assembly; each starts at
''' False, 0 or Nothing.
''' </summary>
Friend Module ModulAPIPublic
    Public PolnVer As Boolean
    ''' <summary>
    ''' Holds 0, not Math.PI, until something assigns it.
    ''' </summary>
    Public PI As Double

    Public ZapuskProgrammi As Boolean 'Запускаются ли программы по щелчку на ярлыке

    Public LangPrograma As String 'Текущий язык программы

    Public NamePrograma As String 'Полное название программы
    Public SaitPrograma As String 'Адрес основного сайта программ 
    Public EmailPrograma As String
    Public NomerVersionPrograma As String 'Номер версии программы
    Public VersionPrograma As String 'Название версии программы
    Public PutFileVersionSite As String 'Путь к файлу с версией программы в интернет
    Public ExitProgram As Boolean 'Происходит ли завершение программы

    Public Prervat As Boolean 'Прервать выполнение алгоритма?

    Public GetStart As Integer
    Public SetStart As Integer

    Public Version As String
End Module
