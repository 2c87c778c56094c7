' Stand-in for the Visual Basic runtime's Shell, compiled into obvoLix only where the OS is not
' Windows: there Shell hands the program's path to Process.Start as it is, and a Windows path with
' backslashes is not found. This turns the backslashes of the line into slashes and hands it on to
' the runtime's own Shell.
Module ShellStandIn

    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        Return Interaction.Shell(PathName.Replace("\", "/"), Style, Wait, Timeout)
    End Function
End Module
