''' <summary>
''' Range correction: the range in mm of liquid is turned into mm of water and sent to the probe;
''' Form3 shows the probe's answer here through Pokaz_zakres.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Flaga_przel = 0 Then CS27_etykiety_pol() Else CS27_etykiety_ang()
    End Sub

    ''' <summary>
    ''' Range in mm of water = range in mm of liquid x density / 999; diesel counts at its maximum
    ''' density, 845 kg/m3.
    ''' </summary>
    Private Function Zakres_woda() As Double
        Dim gestosc As Double = 845
        If opt_woda.Checked Then gestosc = 999
        If opt_dowolna.Checked Then gestosc = Val(txt_gestosc.Text)
        Return Math.Round(Val(txt_zakres.Text) * gestosc / 999)
    End Function

    Private Sub Przelicz(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt_olej.CheckedChanged, opt_woda.CheckedChanged, opt_dowolna.CheckedChanged, txt_gestosc.TextChanged, txt_zakres.TextChanged
        txt_woda.Text = Zakres_woda()
    End Sub

    Private Sub cmd_wyslij2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_wyslij2.Click
        Parametr_ogolny = Zakres_woda()
        Form3.Wyslij_rozkaz(Form3.FUN_ZAKRES_ZAPIS, Parametr_ogolny)
    End Sub

End Class
