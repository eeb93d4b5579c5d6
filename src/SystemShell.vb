''' <summary>
''' Hands a URL or a document to the system, which opens it in the program that it associates
''' with it (the default browser, the help viewer).
''' </summary>
Module SystemShell

    Public Sub OpenWithSystem(ByVal target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Mono does not go through a shell, so the target goes to xdg-open, with "/" as the
            ' path separator.
            Process.Start("xdg-open", """" & target.Replace("\"c, "/"c) & """")
        Else
            ' On .NET Framework, Process.Start goes through the shell.
            Process.Start(target)
        End If
    End Sub

End Module
