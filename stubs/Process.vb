''' <summary>
''' Stand-in for System.Diagnostics.Process.Start, compiled only off Windows. Debian's Mono 6.8
''' throws Win32Exception "Cannot find the specified file" for a URL or a mailto: address and
''' never hands it on to xdg-open, so frmAbout's links open nothing there; this hands the
''' address to xdg-open itself.
''' </summary>
Friend NotInheritable Class Process

    Public Shared Function Start(ByVal fileName As String) As Global.System.Diagnostics.Process
        Return Global.System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function

End Class
