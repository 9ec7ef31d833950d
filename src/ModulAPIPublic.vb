''' <summary>
''' Holds program-wide state as public module fields that any code in the project can read or change
''' without qualifying the module name.
''' </summary>
Public Module ModulAPIPublic
    Public PolnVer As Boolean
    ''' <summary>
    ''' A writable field rather than a constant, so it is 0 until some code assigns it.
    ''' </summary>
    Public PI As Double
    Public ZapuskProgrammi As Boolean
    Public LangPrograma As String
    Public NamePrograma As String
    Public SaitPrograma As String
    Public EmailPrograma As String
    Public NomerVersionPrograma As String  'НОМЕР ВЕРСИИ ПРОГРАММЫ
    Public VersionPrograma As String        'ВЕРСИЯ ПРОГРАММЫ
    Public PutFileVersionSite As String     'ССЫЛКА НА ФАЙЛ ВЕРСИИ
    Public ExitProgram As Boolean
    Public Prervat As Boolean
    Public GetStart As Integer
    Public SetStart As Integer
    Public Version As String
End Module
