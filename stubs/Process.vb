'Stand-in for the two System.Diagnostics.Process.Start calls that Mono 6.8 fails, built into the menu only where the
'build doesn't run on Windows. Start(fileName) starts as Mono does and, where Mono can't (a web address), hands the
'file or address to xdg-open, as Mono meant to; Start(fileName, arguments) passes the arguments unchanged, where Mono
'would read each backslash as an escape.
Public Class Process

    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Try
            Return System.Diagnostics.Process.Start(fileName)
        Catch ex As System.ComponentModel.Win32Exception
            Return Start("xdg-open", fileName)
        End Try
    End Function

    Public Shared Function Start(ByVal fileName As String, ByVal arguments As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(fileName, arguments.Replace("\", "\\"))
    End Function

End Class
