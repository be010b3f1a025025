''' <summary>
''' CS-27 probe window. Requests go out through Module1.Ramka_nad; replies are read by polling
''' SerialPort1 from Timer2, since Mono never raises DataReceived.
''' </summary>
Public Class Form3

    ' Function codes: byte 9 of a request, byte 7 of a reply.
    Public Const FUN_ADRES_ODCZYT As Byte = 1   'read the address (sent to FFFF)
    Public Const FUN_POMIAR As Byte = 2         'measurement: H1, H2 [bit], U1 [0.1 V], U2 [0.1 %]
    Public Const FUN_ADRES As Byte = 3          'new address = parameter
    Public Const FUN_CZAS As Byte = 4           'time constant [s] = parameter
    Public Const FUN_ZAKRES_POMIAR As Byte = 5  'range = current level [mm H2O]
    Public Const FUN_ZAKRES_ZAPIS As Byte = 6   'range [mm H2O] = parameter
    Public Const FUN_UST_MIN As Byte = 7        'MIN of the range = current level
    Public Const FUN_UST_PROD As Byte = 8       'producer settings
    ' Reply: AA 55 crcLo crcHi len 84 18 fun adrLo adrHi, then 16-bit values low byte first;
    ' len counts the bytes from 84 to the end.
    Private Const POZ_DLUGOSC As Integer = 4, POZ_FUN As Integer = 7, POZ_ADRES As Integer = 8, POZ_DANE As Integer = 10

    ' The probe's answer for each function code; {0} is the first value of the reply.
    Private ReadOnly Komunikat_pol() As String = {"", "Adres sondy: {0}", "", "Nowy adres sondy: {0}", "Stała czasowa: {0} s", _
        "Zakres pomiarowy: {0} mm H2O", "Zakres pomiarowy: {0} mm H2O", "MIN zakresu pomiarowego: {0}", "Przywrócono ustawienia producenta"}
    Private ReadOnly Komunikat_ang() As String = {"", "Probe address: {0}", "", "New probe address: {0}", "Time constant: {0} s", _
        "Measure range: {0} mm H2O", "Measure range: {0} mm H2O", "MIN of measure range: {0}", "Producer settings restored"}
    Private Odebrane As New List(Of Byte)

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nrPortu = SerialPort.GetPortNames()
        ComboBox1.Items.AddRange(nrPortu)
        Livedog = True
        CS27_etykiety_pol()
    End Sub

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = ComboBox1.Text
    End Sub

    ''' <summary>
    ''' Sends function fun with its parameter to the address in TextBox1; for an invalid address
    ''' text Test_adresu shows its message, nothing is sent and the result is False.
    ''' </summary>
    Friend Function Wyslij_rozkaz(ByVal fun As Byte, ByVal par As Integer) As Boolean
        Test_adresu()
        If TextBox1.Text <> "" And Not (IsNumeric(TextBox1.Text) AndAlso CDbl(TextBox1.Text) >= 0 AndAlso CDbl(TextBox1.Text) <= 65535) Then Return False
        RamkaN_fun = fun
        RamkaN_par_lo = par And 255
        RamkaN_par_hi = (par \ 256) And 255
        Ramka_nad()
        Return True
    End Function

    Private Sub cmd_odczytaj1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_odczytaj1.Click
        TextBox1.Text = ""
        Wyslij_rozkaz(FUN_ADRES_ODCZYT, 0)
    End Sub

    Private Sub cmd_start1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_start1.Click
        If cmd_start1.Text = "START" Then
            cmd_start1.Text = "STOP"
            Timer3_Tick(sender, e)
        Else
            cmd_start1.Text = "START"
            Timer3.Enabled = False
        End If
    End Sub

    ' One measurement a period; an address that can't be sent to ends the cycle.
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        If Wyslij_rozkaz(FUN_POMIAR, 0) Then Timer3.Enabled = True Else cmd_start1.Text = "START"
    End Sub

    Private Sub cmd_WYSLIJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_WYSLIJ.Click
        If opt_adres.Checked Then
            Wyslij_rozkaz(FUN_ADRES, Val(txt_wartosc.Text))
        ElseIf opt_czas.Checked Then
            Wyslij_rozkaz(FUN_CZAS, Val(txt_wartosc.Text))
        ElseIf opt_zakres_pomiar.Checked Then
            Wyslij_rozkaz(FUN_ZAKRES_POMIAR, 0)
        ElseIf opt_zakres_zapis.Checked Then
            Form6.Show()
        ElseIf opt_ust_min.Checked Then
            Wyslij_rozkaz(FUN_UST_MIN, 0)
        ElseIf opt_ust_prod.Checked Then
            Wyslij_rozkaz(FUN_UST_PROD, 0)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Not SerialPort1.IsOpen Then Exit Sub
        Do While SerialPort1.BytesToRead > 0
            Odebrane.Add(SerialPort1.ReadByte())
        Loop
        ' Bytes before an AA 55 header are dropped; a frame is whole when len bytes follow it.
        Do While Odebrane.Count >= 2 AndAlso Not (Odebrane(0) = &HAA And Odebrane(1) = &H55)
            Odebrane.RemoveAt(0)
        Loop
        If Odebrane.Count > POZ_DLUGOSC AndAlso Odebrane.Count >= POZ_DLUGOSC + 1 + Odebrane(POZ_DLUGOSC) Then
            Dim dlugosc As Integer = POZ_DLUGOSC + 1 + Odebrane(POZ_DLUGOSC)
            Odbierz(Odebrane.GetRange(0, dlugosc).ToArray())
            Odebrane.RemoveRange(0, dlugosc)
        End If
    End Sub

    Private Function Wartosc(ByVal r As Byte(), ByVal i As Integer) As Integer
        Return r(POZ_DANE + 2 * i) + 256 * r(POZ_DANE + 2 * i + 1)
    End Function

    Private Sub Odbierz(ByVal r As Byte())
        Timer1.Enabled = False
        PictureBox5.BackColor = System.Drawing.Color.Green
        Dim fun As Byte = r(POZ_FUN)
        If fun = FUN_POMIAR Then
            txt_H1.Text = Wartosc(r, 0)
            txt_H2.Text = Wartosc(r, 1)
            txt_U1.Text = Format(Wartosc(r, 2) / 10, "0.0")
            txt_U2.Text = Format(Wartosc(r, 3) / 10, "0.0")
            Exit Sub
        End If
        If fun = FUN_ADRES_ODCZYT Or fun = FUN_ADRES Then TextBox1.Text = r(POZ_ADRES) + 256 * r(POZ_ADRES + 1)
        If fun = FUN_ZAKRES_ZAPIS Then
            Parametr_ogolny = Wartosc(r, 0)
            Pokaz_zakres()
        End If
        txt_komunikat.Text = String.Format(IIf(Flaga_przel = 0, Komunikat_pol, Komunikat_ang)(fun), Wartosc(r, 0))
    End Sub

    ' Watchdog: no reply came within Timer1's interval.
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Timeout = True
        PictureBox3.BackColor = System.Drawing.Color.Red
        txt_komunikat.Text = IIf(Flaga_przel = 0, "Sonda nie odpowiada !", "Probe does not answer !")
    End Sub

    Private Sub Okres_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SToolStripMenuItem.Click, SToolStripMenuItem1.Click
        SToolStripMenuItem.Checked = sender Is SToolStripMenuItem
        SToolStripMenuItem1.Checked = sender Is SToolStripMenuItem1
        Timer3.Interval = IIf(SToolStripMenuItem.Checked, 1000, 60000)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Flaga_przel = 0
        CS27_etykiety_pol()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Flaga_przel = 1
        CS27_etykiety_ang()
    End Sub

    Private Sub WyjscieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WyjscieToolStripMenuItem.Click
        End
    End Sub

    Private Sub OProgramieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OProgramieToolStripMenuItem.Click
        Form5.Show()
    End Sub

    ' The CS27 guide is a file shipped beside the program.
    Private Sub PomocDoProgramuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PomocDoProgramuToolStripMenuItem.Click
        Otworz(System.IO.Path.Combine(Application.StartupPath, "Pomoc_CS27Reader.pdf"))
    End Sub

End Class
