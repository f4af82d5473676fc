' Stand-in for Process.Start of a document or an address, compiled only where the OS is not Windows:
' Mono's Process.Start tries to run such a file itself instead of handing it to the desktop. This hands
' it to xdg-open and throws when that fails, as Process.Start does for a missing file.
Friend Class Process

    Shared Sub Start(ByVal fileName As String)
        Dim opener As Global.System.Diagnostics.Process = Global.System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
        opener.WaitForExit()
        If opener.ExitCode <> 0 Then
            Throw New System.ComponentModel.Win32Exception(opener.ExitCode, "Cannot open " & fileName)
        End If
    End Sub
End Class
