' Stand-in for the Windows shell's browser windows (SHDocVw): the guard creates the list of
' windows and declares a browser, and calls no member of either.
Namespace SHDocVw

    Public Class ShellWindows
    End Class

    Public Class WebBrowser
    End Class

End Namespace
