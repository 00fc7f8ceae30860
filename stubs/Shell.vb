' Stand-in for one member of the Visual Basic run-time, Interaction.Shell, which under Mono cannot
' start a .bat script: Process.Start refuses a file without the execute bit. It is compiled into
' PFAS, in namespace PFAS, so that the program's Shell calls reach it. Every call goes on to
' Interaction.Shell with the same Style, Wait and Timeout; off Windows a .bat goes to the
' command-processor stand-in, cmd.exe beside PFAS.exe (stubs/calculators).
Module ShellStandIn
    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        If Environment.OSVersion.Platform = PlatformID.Unix AndAlso PathName.Trim(""""c, " "c).EndsWith(".bat", StringComparison.OrdinalIgnoreCase) Then
            PathName = """" & IO.Path.Combine(Compatibility.VB6.GetPath(), "cmd.exe") & """ " & PathName
        End If
        Return Interaction.Shell(PathName, Style, Wait, Timeout)
    End Function
End Module
