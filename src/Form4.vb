''' <summary>
''' On load, the form calls RFID_etykiety_ang only when Flaga_przel2 equals 1.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Flaga_przel2 = 1 Then RFID_etykiety_ang()
    End Sub

End Class
