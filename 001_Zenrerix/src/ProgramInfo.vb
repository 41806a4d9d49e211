''' <summary>
''' The program's title and version, as the About window shows them, read from the program's assembly.
''' </summary>
Friend Module ProgramInfo
    Public ReadOnly VersionTitle As String = My.Application.Info.Title
    Public ReadOnly VersionNumber As String = My.Application.Info.Version.ToString()
End Module
