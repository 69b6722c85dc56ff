' Stand-in for the Windows shell's opening of a document or web address, which the form asks of
' Process.Start. Under Mono 6.8 on Linux that call finds xdg-open and never starts it, failing
' with "Cannot find the specified file" or "Access denied". It is compiled in off Windows only,
' and takes the form's Process.Start calls before System.Diagnostics.Process. It hands the name
' to xdg-open, which opens it with the desktop's program for it.
Friend Class Process

    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start(New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False})
    End Function

End Class
