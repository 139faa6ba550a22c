' Stand-in for Process.Start(address), compiled into the program: Debian's Mono (6.6 and later)
' finds xdg-open for a web address, then fails with "Cannot find the specified file" without
' running it, and the unhandled exception ends the program. On Unix the address goes to xdg-open
' by name; elsewhere to the framework's own Process.Start.
Friend Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If Environment.OSVersion.Platform = PlatformID.Unix Then Return System.Diagnostics.Process.Start("xdg-open", fileName)
        Return System.Diagnostics.Process.Start(fileName)
    End Function
End Class
