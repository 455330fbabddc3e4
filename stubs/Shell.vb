'Stand-in for Microsoft.VisualBasic's Shell(PathName, Style), built into the menu only where the build doesn't run on
'Windows: Mono's Shell starts the program without shell-execute, which MONO_IOMAP doesn't reach, so a program named
'with backslashes (C:\Windows\System32\UserAccountControlSettings.exe) is not found. This one hands Mono's Shell the
'command with its backslashes read as slashes, as MONO_IOMAP reads a path, on the C: drive of stubs/start.sh.
Module ShellOnMono

    Public Function Shell(ByVal PathName As String, ByVal Style As AppWinStyle) As Integer
        Return Interaction.Shell(PathName.Replace("\", "/"), Style)
    End Function

End Module
