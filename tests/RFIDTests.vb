''' <summary>
''' Form2 against the BAK reader stand-in on /dev/ttyS91 (user password 1234, service SERWIS).
''' </summary>
Public Class RFIDTests

    ' Shows Form2 on the reader's port, connected.
    Private Shared Function Czytnik() As Form2
        Dim f = Forms.Form2
        f.Show()
        ' Picking the item closes an open port and sets PortName from the combo text.
        f.ComboBox1.SelectedItem = "/dev/ttyS91"
        ' cmd_WYSLIJ2 sends only an option whose parent is the selected tab, so the user tab is
        ' made visible.
        f.TabControl1.SelectedTab = f.TabPage1
        f.txt_status.Clear()
        f.cmd_polacz.PerformClick()
        Assert.True(Czekaj(Function() f.txt_status.Text = "PODŁĄCZONY"), "not connected")
        Return f
    End Function

    ' Sends the chosen option and waits for the reader's text to end with the expected answer.
    Private Shared Sub Wyslij(ByVal f As Form2, ByVal opcja As RadioButton, ByVal odpowiedz As String)
        opcja.Checked = True
        ' Clearing first makes EndsWith see only the text of this command.
        f.txt_komunikaty.Clear()
        f.cmd_WYSLIJ2.PerformClick()
        Assert.True(Czekaj(Function() f.txt_komunikaty.Text.EndsWith(odpowiedz & vbCrLf)), f.txt_komunikaty.Text)
    End Sub

    <Fact>
    Public Sub Connect_and_disconnect_set_the_status()
        Ui.Run(Sub()
                   Dim f = Czytnik()
                   Assert.Equal(9600, f.SerialPort1.BaudRate)
                   Assert.Contains("CONNECTED, READER No.", f.txt_komunikaty.Text)
                   f.cmd_odlacz.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_status.Text = "ODŁĄCZONY"), f.txt_status.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Password_sent_by_Timer4_opens_the_user_commands()
        Ui.Run(Sub()
                   Dim f = Czytnik()
                   ' Opt_poz1 sends A, which is refused before any password.
                   Wyslij(f, f.Opt_poz1, "ACCESS DENIED, ENTER PASSWORD")
                   f.txt_haslo.Text = "1234"
                   ' P brings PASSWORD:, then Timer4 sends 1234 one sign a tick, each echoed as *,
                   ' and 0Dh brings the verdict.
                   Wyslij(f, f.Opt_haslo1, "PASSWORD: **** PASSWORD OK")
                   Wyslij(f, f.Opt_negzal, "OUTPUT NEGATION ON")
                   Wyslij(f, f.Opt_c2, "SENSITIVITY 02")
               End Sub)
    End Sub

    <Fact>
    Public Sub Wrong_password_is_refused_and_over_8_signs_sends_no_text()
        Ui.Run(Sub()
                   Dim f = Czytnik()
                   f.txt_haslo.Text = "12345"
                   Wyslij(f, f.Opt_haslo1, "PASSWORD: ***** WRONG PASSWORD")
                   f.txt_haslo.Text = "123456789"
                   f.txt_komunikaty.Clear()
                   f.cmd_WYSLIJ2.PerformClick()
                   ' With nine signs only P goes out: the reader answers PASSWORD: and Timer4 is
                   ' not started.
                   Assert.True(Czekaj(Function() f.txt_komunikaty.Text = "PASSWORD: "), f.txt_komunikaty.Text)
                   Assert.False(f.Timer4.Enabled)
                   ' The reader drops a text that stops for a second.
                   System.Threading.Thread.Sleep(1100)
                   ' DoEvents lets Timer2 run, so any late answer would be appended before the
                   ' check.
                   System.Windows.Forms.Application.DoEvents()
                   Assert.Equal("PASSWORD: ", f.txt_komunikaty.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Service_mode_tab_sends_service_commands_after_the_service_password()
        Ui.Run(Sub()
                   Dim f = Czytnik()
                   f.TrybSerwisowyToolStripMenuItem.PerformClick()
                   ' The menu adds TabPage2 if it is missing and selects it, so service options
                   ' can be sent.
                   Assert.Same(f.TabPage2, f.TabControl1.SelectedTab)
                   f.txt_haslo2.Text = "SERWIS"
                   ' Opt_hasloserwis sends S, and Wyslij_haslo2 hands txt_haslo2 to Timer4.
                   Wyslij(f, f.Opt_hasloserwis, "PASSWORD: ****** SERVICE PASSWORD OK")
                   f.txt_haslo2.Text = "SN42"
                   Wyslij(f, f.Opt_nr, "SERIAL No.: **** SAVED: SN42")
                   Wyslij(f, f.Opt_zalmiernik, "SPEED METER ON")
                   Wyslij(f, f.Opt_zer, "EVENT COUNTERS RESET")
                   ' s reports the whole state on one line; the counters are 0 after Z and the
                   ' meter is on after M.
                   Wyslij(f, f.Opt_status, ", EVENTS 0, METER ON")
                   Assert.StartsWith("SERIAL SN42,", f.txt_komunikaty.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub No_answer_sets_Timeout2_and_says_so()
        Ui.Run(Sub()
                   Dim f = Czytnik()
                   f.cmd_odlacz.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_status.Text = "ODŁĄCZONY"))
                   f.TabControl1.SelectedTab = f.TabPage1
                   ' Opt_poz2 is on TabPage1; the silence lets Timer1 fire and write the Polish
                   ' message.
                   Wyslij(f, f.Opt_poz2, "Czytnik nie odpowiada !")
                   Assert.True(Timeout2)
               End Sub)
    End Sub

    <Fact>
    Public Sub Flags_switch_the_language_and_Help_About_shows_Form4()
        Ui.Run(Sub()
                   Dim f = Forms.Form2
                   f.Show()
                   Klik(f.PictureBox2)
                   Assert.Equal(1, Flaga_przel2)
                   Assert.Equal("CONNECT", f.cmd_polacz.Text)
                   f.ComboBox1.SelectedItem = "/dev/ttyS91"
                   f.txt_status.Clear()
                   f.cmd_polacz.PerformClick()
                   Assert.True(Czekaj(Function() f.txt_status.Text = "CONNECTED"), f.txt_status.Text)
                   f.OProgramieToolStripMenuItem.PerformClick()
                   Assert.Equal("About RFID Reader", Forms.Form4.Text)
                   Klik(f.PictureBox1)
                   ' PictureBox1 sets Flaga_przel2 back to 0 and relabels the form in Polish.
                   Assert.Equal("POŁĄCZ", f.cmd_polacz.Text)
               End Sub)
    End Sub

End Class
