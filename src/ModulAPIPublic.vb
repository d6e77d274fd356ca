''' <summary>
''' Declares program-wide shared fields that any code in the project can read or write; none is
''' initialized here, so Booleans start False, numbers 0 and Strings Nothing.
''' </summary>
Module ModulAPIPublic
    Public PolnVer As Boolean
    Public PI As Double
    Public ZapuskProgrammi As Boolean
    Public LangPrograma As String
    Public NamePrograma As String
    Public SaitPrograma As String
    Public EmailPrograma As String
    Public NomerVersionPrograma As String
    Public VersionPrograma As String
    Public PutFileVersionSite As String
    Public ExitProgram As Boolean
    Public Prervat As Boolean
    Public GetStart As Integer
    Public SetStart As Integer
    Public Version As String
End Module
