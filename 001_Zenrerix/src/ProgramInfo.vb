''' <summary>
''' The program's title and version, as the About window shows them, read from the program's assembly.
''' </summary>
Friend Module ProgramInfo
    Private ReadOnly Info As New ApplicationServices.AssemblyInfo(GetType(ProgramInfo).Assembly)
    Public ReadOnly VersionTitle As String = Info.Title
    Public ReadOnly VersionNumber As String = Info.Version.ToString()
End Module
