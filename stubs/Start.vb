' Device stand-in, not the program: starts one stand-in on the far end of a pseudo-terminal.
' Usage: Stubs cs27|bak PATH
Module Start
    Sub Main(ByVal args As String())
        Dim port As New System.IO.FileStream(args(1), System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.ReadWrite, 1)
        If args(0) = "cs27" Then Sonda.Pracuj(port) Else Czytnik.Pracuj(port)
    End Sub
End Module
