''' <summary>
''' Form1, Form3 and Form6 against the CS-27 probe stand-in on /dev/ttyS90.
''' </summary>
Public Class CS27Tests

    ' Shows Form3 on the probe's port and reads the probe's address into TextBox1.
    Private Shared Function Sonda() As Form3
        Dim f = Forms.Form3
        f.Show()
        ' Picking the item raises SelectedIndexChanged, which closes an open port and sets
        ' PortName from the combo text.
        f.ComboBox1.SelectedItem = "/dev/ttyS90"
        f.cmd_odczytaj1.PerformClick()
        Assert.True(Czekaj(Function() f.TextBox1.Text <> ""), "no address read")
        Return f
    End Function

    <Fact>
    Public Sub Start_opens_the_chosen_window_and_hides_Form1()
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   ' CS-27 is the option checked when Form1 opens, so the first START leads to
                   ' Form3.
                   Assert.True(Forms.Form1.Opt_cs27.Checked)
                   Forms.Form1.cmd_start.PerformClick()
                   Assert.True(Forms.Form3.Visible)
                   Assert.False(Forms.Form1.Visible)
                   Forms.Form1.Show()
                   Forms.Form1.Opt_rfid.Checked = True
                   Forms.Form1.cmd_start.PerformClick()
                   Assert.True(Forms.Form2.Visible)
                   Assert.False(Forms.Form1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Read_address_puts_the_probe_address_in_TextBox1()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   Assert.Equal("/dev/ttyS90", f.SerialPort1.PortName)
                   Assert.Equal(4800, f.SerialPort1.BaudRate)
                   Assert.True(IsNumeric(f.TextBox1.Text))
                   ' Odbierz turns this lamp green for every whole reply frame it takes.
                   Assert.Equal(System.Drawing.Color.Green, f.PictureBox5.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub Measurement_cycle_fills_the_boxes_until_STOP()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   f.SToolStripMenuItem1.PerformClick()
                   Assert.Equal(60000, f.Timer3.Interval)
                   ' Back to 1000 ms, so the cycle repeats within the waits below.
                   f.SToolStripMenuItem.PerformClick()
                   Assert.True(f.SToolStripMenuItem.Checked And Not f.SToolStripMenuItem1.Checked)
                   f.txt_U1.Text = ""
                   ' START calls Timer3_Tick at once, and each measurement that is sent re-enables
                   ' Timer3 for the next period.
                   f.cmd_start1.PerformClick()
                   Assert.Equal("STOP", f.cmd_start1.Text)
                   Assert.True(Czekaj(Function() f.txt_U1.Text <> ""), "no measurement")
                   Assert.InRange(Val(f.txt_U1.Text.Replace(",", ".")), 23.0, 25.0)
                   Assert.InRange(CInt(f.txt_H2.Text), 0, 4095)
                   ' Clearing H1 lets the wait see a second reply, so the timer must have fired
                   ' again.
                   f.txt_H1.Text = ""
                   Assert.True(Czekaj(Function() f.txt_H1.Text <> ""), "the cycle did not repeat")
                   f.cmd_start1.PerformClick()
                   Assert.Equal("START", f.cmd_start1.Text)
                   Assert.False(f.Timer3.Enabled)
                   ' 70000 is above 65535, so Wyslij_rozkaz returns False without sending
                   ' anything.
                   f.TextBox1.Text = "70000"
                   ' The expected text is the message Test_adresu shows for that address;
                   ' Timer3_Tick leaves Timer3 off and puts START back.
                   Assert.Equal("Komunikat informacyjny", Komunikat(Sub() f.cmd_start1.PerformClick()))
                   Assert.Equal("START", f.cmd_start1.Text)
                   Assert.False(f.Timer3.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Corrections_show_the_probe_answer_and_a_new_address_is_used()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   f.opt_czas.Checked = True
                   f.txt_wartosc.Text = "7"
                   f.cmd_WYSLIJ.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_komunikat.Text = "Stała czasowa: 7 s"), f.txt_komunikat.Text)
                   f.opt_adres.Checked = True
                   f.txt_wartosc.Text = "300"
                   f.cmd_WYSLIJ.PerformClick()
                   Assert.True(Czekaj(Function() f.TextBox1.Text = "300"), f.txt_komunikat.Text)
                   f.opt_ust_prod.Checked = True
                   f.cmd_WYSLIJ.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_komunikat.Text = "Przywrócono ustawienia producenta"), f.txt_komunikat.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Range_correction_in_Form6_shows_OK_or_ERR()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   f.opt_zakres_zapis.Checked = True
                   f.cmd_WYSLIJ.PerformClick()
                   Dim k = Forms.Form6
                   Assert.True(k.Visible)
                   k.opt_olej.Checked = True
                   k.txt_zakres.Text = "1000"
                   ' Diesel counts at 845 kg/m3: 1000 x 845 / 999 = 845.85, rounded to 846.
                   Assert.Equal("846", k.txt_woda.Text)
                   k.cmd_wyslij2.PerformClick()
                   Assert.True(Czekaj(Function() k.TextBox4.Text = "KOR.ZAKRESU OK! 846mm H2O"), k.TextBox4.Text)
                   k.opt_dowolna.Checked = True
                   k.txt_gestosc.Text = "999"
                   k.txt_zakres.Text = "3500"
                   k.cmd_wyslij2.PerformClick()
                   Assert.True(Czekaj(Function() k.TextBox4.Text = "KOR.ZAKRESU ERR 3500"), k.TextBox4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub No_reply_sets_Timeout_and_the_watchdog_lamp()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   f.TextBox1.Text = "65000"
                   f.opt_ust_min.Checked = True
                   f.cmd_WYSLIJ.PerformClick()
                   ' Checked with no wait, straight after the request is sent.
                   Assert.Equal(System.Drawing.Color.Red, f.PictureBox5.BackColor)
                   Assert.True(Czekaj(Function() Timeout), "no timeout")
                   Assert.Equal(System.Drawing.Color.Red, f.PictureBox3.BackColor)
                   ' Timer1_Tick writes the Polish text because Flaga_przel is 0 here.
                   Assert.Equal("Sonda nie odpowiada !", f.txt_komunikat.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Flags_switch_the_language_and_Help_About_shows_Form5()
        Ui.Run(Sub()
                   Dim f = Sonda()
                   Klik(f.PictureBox2)
                   Assert.Equal(1, Flaga_przel)
                   Assert.Equal("Message from probe :", f.Label17.Text)
                   f.opt_zakres_pomiar.Checked = True
                   f.cmd_WYSLIJ.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_komunikat.Text.StartsWith("Measure range: ")), f.txt_komunikat.Text)
                   f.OProgramieToolStripMenuItem.PerformClick()
                   Assert.True(Forms.Form5.Visible)
                   Assert.Equal("About CS27 Reader", Forms.Form5.Text)
                   Klik(f.PictureBox1)
                   Assert.Equal(0, Flaga_przel)
                   Assert.Equal("Komunikat z sondy :", f.Label17.Text)
                   ' CS27_etykiety_pol relabels Form6 as well as Form3.
                   Assert.Equal("Komunikat z sondy :", Forms.Form6.Label13.Text)
               End Sub)
    End Sub

End Class
