''' <summary>
''' About window for the CS-27 probe; its content is set in the designer file, and Load re-applies English when it is chosen.
''' </summary>
Public Class Form5
    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Flaga_przel = 1 Then CS27_etykiety_ang()
    End Sub

End Class
