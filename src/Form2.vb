''' <summary>
''' BAK / MK and PO reader window. Commands go out through Module2.Ramka_nad2; the reader's text
''' is read by polling SerialPort1 from Timer2, since Mono never raises DataReceived.
''' </summary>
Public Class Form2

    ' Command byte of each option, in the order of Opcje: user mode (TabPage1), then service mode.
    Private Const Kody_rozkazow As String = "PABCnNUuwxyzSHRZkKs?Mmv"
    ' Closes a text (password or serial number) sent by Timer4.
    Private Const Koniec_tekstu As Byte = &HD
    Private Opcje() As RadioButton

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Opcje = New RadioButton() {Opt_haslo1, Opt_poz1, Opt_poz2, Opt_poz3, Opt_negwyl, Opt_negzal, Opt_zalnierozpoznane, _
            Opt_wylnierozpoznane, Opt_c0, Opt_c1, Opt_c2, Opt_c3, Opt_hasloserwis, Opt_haslonowe, Opt_nr, Opt_zer, Opt_kod, _
            Opt_kody, Opt_status, Opt_lista, Opt_zalmiernik, Opt_wylmiernik, Opt_aktparametry}
        ComboBox1.Items.AddRange(SerialPort.GetPortNames())
        Livedog2 = True
        TabControl1.TabPages.Remove(TabPage2)
        RFID_etykiety_pol()
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If SerialPort1.IsOpen Then SerialPort1.Close()
        SerialPort1.PortName = ComboBox1.Text
    End Sub

    Private Sub cmd_polacz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_polacz.Click
        Nr_rozkazu2 = 1
        Ramka_nad2()
    End Sub

    Private Sub cmd_odlacz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_odlacz.Click
        Nr_rozkazu2 = 2
        Ramka_nad2()
    End Sub

    ''' <summary>
    ''' Sends the command byte of the option chosen on the visible tab; the options that carry
    ''' text then hand it to Timer4 through Wyslij_haslo or Wyslij_haslo2.
    ''' </summary>
    Private Sub cmd_WYSLIJ2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_WYSLIJ2.Click
        For i As Integer = 0 To Opcje.Length - 1
            If Opcje(i).Checked And Opcje(i).Parent Is TabControl1.SelectedTab Then
                Ramka_zap2(0) = AscW(Kody_rozkazow(i))
                Nr_rozkazu2 = 4
                Ramka_nad2()
                If Opcje(i) Is Opt_haslo1 Then Wyslij_haslo()
                If Opcje(i) Is Opt_hasloserwis Or Opcje(i) Is Opt_haslonowe Or Opcje(i) Is Opt_nr Then Wyslij_haslo2()
            End If
        Next
    End Sub

    ' Sends Znak(1..Dlugosc) one byte a tick, then the byte that closes the text.
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Licznik_T4 += 1
        If Licznik_T4 <= Dlugosc Then
            Ramka_zap2(0) = Znak(Licznik_T4)
            Nr_rozkazu2 = 3
        Else
            Ramka_zap2(0) = Koniec_tekstu
            Nr_rozkazu2 = 5
            Timer4.Enabled = False
            Licznik_T4 = 0
        End If
        Ramka_nad2()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then
            Timer1.Enabled = False
            txt_komunikaty.AppendText(SerialPort1.ReadExisting())
            Wynik_testu()
        End If
    End Sub

    ' Watchdog: no answer came within Timer1's interval.
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Timeout2 = True
        txt_komunikaty.AppendText(IIf(Flaga_przel2 = 0, "Czytnik nie odpowiada !", "Reader does not answer !") & vbCrLf)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Flaga_przel2 = 0
        RFID_etykiety_pol()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Flaga_przel2 = 1
        RFID_etykiety_ang()
    End Sub

    Private Sub TrybSerwisowyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrybSerwisowyToolStripMenuItem.Click
        If Not TabControl1.TabPages.Contains(TabPage2) Then TabControl1.TabPages.Add(TabPage2)
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub WyjscieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WyjscieToolStripMenuItem.Click
        End
    End Sub

    Private Sub OProgramieToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OProgramieToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub PomocDoProgramuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PomocDoProgramuToolStripMenuItem.Click
        Dim plik As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "Pomoc_RFIDReader.pdf")
        System.IO.File.WriteAllBytes(plik, My.Resources.Pomoc_RFIDReader)
        Otworz(plik)
    End Sub

End Class
