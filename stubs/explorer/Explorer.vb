' Stand-in for Windows Explorer, the host program that Restart Explorer Now ends and starts again.
' It does nothing but run until it is ended.
Module Explorer
    Sub Main()
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
