''' <summary>
''' Holds the shared state and routines that Form2 uses to talk to a reader over its serial port and
''' to switch its captions between Polish and English. Ramka_nad2 sends one command byte from
''' Ramka_zap2 according to Nr_rozkazu2, clears Timeout2 and turns Form2.Timer1 on or off from
''' Livedog2. Wynik_testu then shows a connection status in the language picked by Flaga_przel2.
''' Wyslij_haslo and Wyslij_haslo2 copy a typed password into Znak and Dlugosc and start Timer4. The
''' two label routines must set the same set of controls so that switching language leaves no
''' caption behind.
''' </summary>
Module Module2

    ''' <summary>
    ''' Selects what Ramka_nad2 sends (1 and 2 load a fixed byte, 3 to 5 send a byte already stored)
    ''' and which status text Wynik_testu shows (only 1 and 2).
    ''' </summary>
    Public Nr_rozkazu2 As Byte
    ''' <summary>
    ''' Cleared by Ramka_nad2 after each send, whether or not any byte was actually written.
    ''' </summary>
    Public Timeout2 As Boolean
    ''' <summary>
    ''' Only element 0 is used by the code here, and Ramka_nad2 always sends exactly that one byte.
    ''' </summary>
    Public Ramka_zap2(7) As Byte
    ''' <summary>
    ''' Slots 1 to 8 hold the password character codes and slot 0 is never written here. Slots above
    ''' the current Dlugosc keep whatever an earlier, longer password left in them.
    ''' </summary>
    Public Znak(8) As Byte
    ''' <summary>
    ''' Length of the text most recently read by Wyslij_haslo or Wyslij_haslo2. It tells how many
    ''' Znak slots the latest call filled.
    ''' </summary>
    Public Dlugosc As Byte
    ''' <summary>
    ''' Read by Ramka_nad2 after each send: True enables Form2.Timer1 and False disables it.
    ''' </summary>
    Public Livedog2 As Boolean
    ''' <summary>
    ''' 0 selects Polish and 1 selects English status texts in Wynik_testu. Any other value leaves
    ''' the status box unchanged.
    ''' </summary>
    Public Flaga_przel2 As Byte
    Public Licznik_T4 As Byte

Sub Ramka_nad2()

    ' The port is opened here when it is closed, so callers need not open it first. A failure to
    ' open is not caught and reaches the caller.
    If Form2.SerialPort1.IsOpen = False Then
        Form2.SerialPort1.Open()
    End If

    ' Write(Ramka_zap2, 0, 1) sends only byte 0. Commands 1 and 2 overwrite that byte before
    ' sending. For example, Nr_rozkazu2 = 2 puts &H1B in Ramka_zap2(0) and sends that single byte.
    If Nr_rozkazu2 = 1 Then
        Ramka_zap2(0) = &H31 'połączenie
        Form2.SerialPort1.Write(Ramka_zap2, 0, 1)

    ElseIf Nr_rozkazu2 = 2 Then
        Ramka_zap2(0) = &H1B 'rozłączenie
        Form2.SerialPort1.Write(Ramka_zap2, 0, 1)

    ElseIf Nr_rozkazu2 = 3 Then
        ' Commands 3 to 5 send whatever the caller already put in Ramka_zap2(0). That byte must be
        ' stored before this call, and it must not be left from commands 1 or 2. A value outside 1
        ' to 5 sends nothing.
        Form2.SerialPort1.Write(Ramka_zap2, 0, 1) 'hasło

    ElseIf Nr_rozkazu2 = 4 Then
        Form2.SerialPort1.Write(Ramka_zap2, 0, 1)

    ElseIf Nr_rozkazu2 = 5 Then
        Form2.SerialPort1.Write(Ramka_zap2, 0, 1)
    End If

    ' Reached for every command number, including ones that sent nothing, so the flag and Timer1
    ' are reset on every call.
    Timeout2 = False

    ' Timer1 is set on every send, so changing Livedog2 only takes effect at the next Ramka_nad2
    ' call.
    If Livedog2 = True Then
        Form2.Timer1.Enabled = True

    Else
        Form2.Timer1.Enabled = False
    End If

End Sub

Sub Wynik_testu()

    ' Uses the same Nr_rozkazu2 as the last Ramka_nad2 call, so it reports the command that was
    ' sent. For example, Nr_rozkazu2 = 1 with Flaga_przel2 = 1 shows "CONNECTED".
    If Nr_rozkazu2 = 1 Then
        If Flaga_przel2 = 0 Then
            Form2.txt_status.Text = "PODŁĄCZONY"
        ElseIf Flaga_przel2 = 1 Then
            Form2.txt_status.Text = "CONNECTED"
        End If
    End If

    ' Commands other than 1 and 2 leave txt_status as it was.
    If Nr_rozkazu2 = 2 Then
        If Flaga_przel2 = 0 Then
            Form2.txt_status.Text = "ODŁĄCZONY"
        ElseIf Flaga_przel2 = 1 Then
            Form2.txt_status.Text = "DISCONNECTED"
        End If
    End If

End Sub

Sub Wyslij_haslo()

    ' Each branch below copies the character codes (via Asc) of positions 1 to Dlugosc into
    ' Znak(1) to Znak(Dlugosc). For example, "abc" gives Dlugosc = 3 and fills Znak(1) to Znak(3)
    ' with the codes of a, b and c, then enables Timer4.
    Dlugosc = Len(Form2.txt_haslo.Text)
    ' An empty box (Dlugosc = 0) matches no branch, so nothing is copied and Timer4 stays as it
    ' was.
    If Dlugosc = 1 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 2 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 3 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Form2.Timer4.Enabled = True

    ElseIf Dlugosc = 4 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo.Text, 4, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 5 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo.Text, 5, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 6 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo.Text, 6, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 7 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo.Text, 6, 1))
        Znak(7) = Asc(Mid(Form2.txt_haslo.Text, 7, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 8 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo.Text, 6, 1))
        Znak(7) = Asc(Mid(Form2.txt_haslo.Text, 7, 1))
        Znak(8) = Asc(Mid(Form2.txt_haslo.Text, 8, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc > 8 Then
        ' Text longer than 8 characters leaves Znak unchanged and does not enable Timer4. Dlugosc
        ' still holds the too-long length.
        Exit Sub
    End If

End Sub

Sub Wyslij_haslo2()

    ' Same steps as Wyslij_haslo but reads txt_haslo2. Both routines share Znak, Dlugosc and
    ' Timer4, so the most recent call decides what those hold.
    Dlugosc = Len(Form2.txt_haslo2.Text)
    If Dlugosc = 1 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 2 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 3 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Form2.Timer4.Enabled = True

    ElseIf Dlugosc = 4 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo2.Text, 4, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 5 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo2.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo2.Text, 5, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 6 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo2.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo2.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo2.Text, 6, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 7 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo2.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo2.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo2.Text, 6, 1))
        Znak(7) = Asc(Mid(Form2.txt_haslo2.Text, 7, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc = 8 Then
        Znak(1) = Asc(Mid(Form2.txt_haslo2.Text, 1, 1))
        Znak(2) = Asc(Mid(Form2.txt_haslo2.Text, 2, 1))
        Znak(3) = Asc(Mid(Form2.txt_haslo2.Text, 3, 1))
        Znak(4) = Asc(Mid(Form2.txt_haslo2.Text, 4, 1))
        Znak(5) = Asc(Mid(Form2.txt_haslo2.Text, 5, 1))
        Znak(6) = Asc(Mid(Form2.txt_haslo2.Text, 6, 1))
        Znak(7) = Asc(Mid(Form2.txt_haslo2.Text, 7, 1))
        Znak(8) = Asc(Mid(Form2.txt_haslo2.Text, 8, 1))
        Form2.Timer4.Enabled = True
    ElseIf Dlugosc > 8 Then
        ' As in Wyslij_haslo, more than 8 characters stops here without starting Timer4, and an
        ' empty field falls through every branch.
        Exit Sub
    End If

End Sub

''' <summary>
''' Sets the English captions on Form2 and Form4. It does not change Flaga_przel2, so status texts
''' from Wynik_testu follow that flag separately. Any caption added here needs a Polish twin in
''' RFID_etykiety_pol.
''' </summary>
Sub RFID_etykiety_ang()

    Form2.TabPage1.Text = "User mode"
    Form2.TabPage2.Text = "Service mode"
    Form2.Label3.Text = "Change language"
    Form2.PlikToolStripMenuItem.Text = "File"
    Form2.WyjscieToolStripMenuItem.Text = "Exit"
    Form2.UstawieniaToolStripMenuItem.Text = "Settings"
    Form2.TrybSerwisowyToolStripMenuItem.Text = "Service mode"
    Form2.PomocToolStripMenuItem.Text = "Help"
    Form2.OProgramieToolStripMenuItem.Text = "About RFID Reader"
    Form2.PomocDoProgramuToolStripMenuItem.Text = "User Guide RFID Reader"
    Form2.GroupBox1.Text = "COM Port Data"
    Form2.Label4.Text = "Transmissions Data :9600,N,8,1"
    Form2.Label2.Text = "Status of Port:"
    Form2.Label1.Text = "Port Number:"
    Form2.GroupBox2.Text = "Messages from BAK (or MK and PO)"
    Form2.Label6.Text = "Choice of options and press SEND button"
    Form2.Opt_haslo1.Text = "Enter password (max. 8 signs):"
    Form2.Opt_poz1.Text = "Programming transponder No.1 "
    Form2.Opt_poz2.Text = "Programming transponder No.2 "
    Form2.Opt_poz3.Text = "Programming transponder No.3 (only after turn on MK i PO)"
    Form2.Opt_negwyl.Text = "Negation of Output is off (for example Uout = 24V)"
    Form2.Opt_negzal.Text = "Negation of Output is on (for example Uout = 0V)"
    Form2.Opt_zalnierozpoznane.Text = "To start sending numbers of unrecognized transponders"
    Form2.Opt_wylnierozpoznane.Text = "To stop sending numbers of unrecognized transponders"
    Form2.Opt_c0.Text = "Sensitivity Level 00"
    Form2.Opt_c1.Text = "Sensitivity Level 01"
    Form2.Opt_c2.Text = "Sensitivity Level 02"
    Form2.Opt_c3.Text = "Sensitivity Level 03"
    Form2.cmd_polacz.Text = "CONNECT"
    Form2.cmd_odlacz.Text = "DISCONNECT"
    Form2.cmd_WYSLIJ2.Text = "SEND"
    Form2.Label5.Text = "Choice of options and press SEND button"
    Form2.Opt_hasloserwis.Text = "1. Enter service password (max. 8 signs) in below field"
    Form2.Opt_haslonowe.Text = "2. Enter new user password (max. 8 signs) in below field"
    Form2.Opt_nr.Text = "3. Enter serial No. (max. 8 signs) in below field"
    Form2.Opt_zer.Text = "4. Reset of event counters of device"
    Form2.Opt_kod.Text = "5. Display of transponder code in the read range of device"
    Form2.Opt_kody.Text = "6. Display of transponders codes of device"
    Form2.Opt_status.Text = "7. Display status of device"
    Form2.Opt_lista.Text = "8. Display list of commands used by device"
    Form2.Opt_zalmiernik.Text = "9. To start speed meter and direction meter (MK and PO)"
    Form2.Opt_wylmiernik.Text = "10. To stop speed meter and direction meter (MK and PO)"
    Form2.Opt_aktparametry.Text = "11. Read current parameters (speed, direction) of turnovers"
    Form4.Text = "About RFID Reader"
    Form4.Label1.Text = "The software RFID Reader is used to read of transponders located in the plug of " _
                & "Fuel Filler Security type BAK or transponders located in the meter " _
                & "type MP and MK connected through interface RS-485."
    Form4.Label2.Text = "Electrical diagram  of BAK or MK and PO"

End Sub

''' <summary>
''' Polish counterpart of RFID_etykiety_ang, setting the same controls in the same order. Like that
''' routine, it leaves Flaga_przel2 untouched.
''' </summary>
Sub RFID_etykiety_pol()

    Form2.TabPage1.Text = "Tryb użytkownika"
    Form2.TabPage2.Text = "Tryb serwisowy"
    Form2.Label3.Text = "Zmień język"
    Form2.PlikToolStripMenuItem.Text = "Plik"
    Form2.WyjscieToolStripMenuItem.Text = "Wyjście"
    Form2.UstawieniaToolStripMenuItem.Text = "Ustawienia"
    Form2.TrybSerwisowyToolStripMenuItem.Text = "Tryb serwisowy"
    Form2.PomocToolStripMenuItem.Text = "Pomoc"
    Form2.OProgramieToolStripMenuItem.Text = "O programie"
    Form2.PomocDoProgramuToolStripMenuItem.Text = "Pomoc do programu"
    Form2.GroupBox1.Text = "Dane Portu"
    Form2.Label4.Text = "Dane transmisji :9600,N,8,1"
    Form2.Label2.Text = "Status Portu:"
    Form2.Label1.Text = "Nr Portu:"
    Form2.GroupBox2.Text = "Komunikaty z BAK (lub z MK i PO)"
    Form2.Label6.Text = "Wybierz opcję i naciśnij przycisk WYŚLIJ"
    Form2.Opt_haslo1.Text = "Wprowadź hasło (max. 8 znaków):"
    Form2.Opt_poz1.Text = "Programowanie transpondera nr 1"
    Form2.Opt_poz2.Text = "Programowanie transpondera nr 2"
    Form2.Opt_poz3.Text = "Programowanie transpondera nr 3 (tylko po zał. MK i PO)"
    Form2.Opt_negwyl.Text = "Negacja wyjścia wyłączona (np. Uwyj = 24V)"
    Form2.Opt_negzal.Text = "Negacja wyjścia załączona (np. Uwyj = 0V)"
    Form2.Opt_zalnierozpoznane.Text = "Załącz wysyłanie numerów nierozpoznanych transponderów"
    Form2.Opt_wylnierozpoznane.Text = "Wyłącz wysyłanie numerów nierozpoznanych transponderów"
    Form2.Opt_c0.Text = "Poziom czułości 00"
    Form2.Opt_c1.Text = "Poziom czułości 01"
    Form2.Opt_c2.Text = "Poziom czułości 02"
    Form2.Opt_c3.Text = "Poziom czułości 03"
    Form2.cmd_polacz.Text = "POŁĄCZ"
    Form2.cmd_odlacz.Text = "ODŁĄCZ"
    Form2.cmd_WYSLIJ2.Text = "WYŚLIJ"
    Form2.Label5.Text = "Wybierz opcję i naciśnij przycisk WYŚLIJ"
    Form2.Opt_hasloserwis.Text = "1. Wprowadź hasło serwisowe (max. 8 znaków) w pole poniżej"
    Form2.Opt_haslonowe.Text = "2. Wprowadź hasło użytkownika (max. 8 znaków) w pole poniżej"
    Form2.Opt_nr.Text = "3. Wprowadź nr seryjny (max. 8 znaków) w pole poniżej"
    Form2.Opt_zer.Text = "4. Zeruj liczniki zdarzeń urządzenia"
    Form2.Opt_kod.Text = "5. Wyświetl kod transpondera w zasięgu odczytu urządzenia"
    Form2.Opt_kody.Text = "6. Wyświetl kody transponderów urządzenia"
    Form2.Opt_status.Text = "7. Wyświetl status urządzenia"
    Form2.Opt_lista.Text = "8. Wyświetl listę rozkazów urządzenia"
    Form2.Opt_zalmiernik.Text = "9. Załącz miernik kierunku i prędkości obrotowej (MK i PO) "
    Form2.Opt_wylmiernik.Text = "10. Wyłącz miernik kierunku i prędkości obrotowej (MK i PO)"
    Form2.Opt_aktparametry.Text = "11. Odczytaj aktualne parametry (prędkość, kierunek) obrotów"
    Form4.Text = "O programie RFID"
    Form4.Label1.Text = "Program RFID Reader służy do odczytywania transponderów umieszczonych w korku " _
            & "układu zabezpieczenia wlewu paliwa typu BAK lub transponderów miernika prędkości i kierunku obrotów typu MK i PO " _
            & "za pomocą interfejsu RS-485."
    Form4.Label2.Text = "Schemat elektryczny BAK lub MK i PO"

End Sub

End Module
