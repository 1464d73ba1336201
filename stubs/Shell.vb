' Stand-in for Interaction.Shell of Visual Basic's runtime, compiled into the program: under Mono that
' member does not find a program named by a path relative to the working folder, such as
' C:\plukscan\AG_load.exe, even with MONO_IOMAP=all. This one takes such a path from the working
' folder, with its backslashes as slashes. As Shell does, it takes the program's path up to the first
' space, or between quotes.
Module ShellStandIn

    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        Dim programEnd As Integer = If(PathName.StartsWith(""""), PathName.IndexOf(""""c, 1) + 1, (PathName & " ").IndexOf(" "c))
        Dim info As New Diagnostics.ProcessStartInfo(IO.Path.GetFullPath(PathName.Substring(0, programEnd).Trim(""""c).Replace("\"c, "/"c)), PathName.Substring(programEnd).Trim()) With {
            .UseShellExecute = False, .CreateNoWindow = (Style = AppWinStyle.Hide)}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
            If Wait AndAlso p.WaitForExit(Timeout) Then Return 0
            Return p.Id
        End Using
    End Function
End Module
