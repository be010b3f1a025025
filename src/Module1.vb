''' <summary>
''' Builds and sends a fixed 12-byte request frame to a probe over Form3's serial port, and switches
''' the user-interface texts of Form3, Form5 and Form6 between Polish and English. Before calling
''' Ramka_nad, callers fill the shared RamkaN_ fields: parameter bytes, function code, and the probe
''' address bytes that Test_adresu derives from Form3.TextBox1. Ramka_nad lays out the frame, then
''' calls Suma_crc_zap, which reads bytes 4 to 11 and leaves the checksum in CRC_ZAP_HI and
''' CRC_ZAP_LO for Ramka_nad to insert before writing. Flaga_przel picks the message language: 0
''' gives Polish, anything else English.
''' </summary>
Module Module1


    'tablica na ramke zapytania
    Public Ramka_zap(11) As Byte
    ''' <summary>
    ''' CRC_ZAP is the working checksum and always stays within 0 to FFFF. CRC_ZAP_HI and CRC_ZAP_LO
    ''' hold its two bytes after Suma_crc_zap runs.
    ''' </summary>
    Public CRC_ZAP, CRC_ZAP_HI, CRC_ZAP_LO As Integer
    ''' <summary>
    ''' These frame fields are read by Ramka_nad and must be set before it is called. The two
    ''' address bytes are normally filled by Test_adresu.
    ''' </summary>
    Public RamkaN_fun As Byte
    Public RamkaN_adr_hi As Byte, RamkaN_adr_lo As Byte
    Public RamkaN_par_hi As Byte, RamkaN_par_lo As Byte
    Public Nr_rozkazu As Byte                  'Zmienna przechowująca numer kolenego rozkazu
    ''' <summary>
    ''' When Livedog is set, Ramka_nad starts Form3.Timer1 after each send. Ramka_nad clears Timeout
    ''' on every send.
    ''' </summary>
    Public Livedog, Timeout As Boolean  'flaga wlaczejnia watch dogia
    Public Parametr_ogolny As UShort  'zmienna przechowujaca parametr do ramki
    Public Adres_aktualny As UShort
    Public Adres_aktualny_Hi, Adres_aktualny_Lo As Byte
    Public Flaga_przel As Byte
    Public Flaga_hasla As Byte
    Public Haslo As String
    Public nrPortu As Array
    Public Sub Ramka_nad()
        '0xAA; 0x55; crc.lo; crc.hi; 7; 0x84; 24; lo(par); hi(par); fun; adr.l; adr.h
        Ramka_zap(0) = &HAA
        Ramka_zap(1) = &H55
        ' FF fills the checksum slots only until Suma_crc_zap runs. The checksum covers bytes 4 to
        ' 11, so these placeholders never affect it.
        Ramka_zap(2) = &HFF
        Ramka_zap(3) = &HFF
        Ramka_zap(4) = 7  'dlugosc ramki
        Ramka_zap(5) = &H84
        Ramka_zap(6) = 24  'adres modulu
        ' Parameter and address go low byte first, the same order the checksum uses in bytes 2 and
        ' 3.
        Ramka_zap(7) = RamkaN_par_lo
        Ramka_zap(8) = RamkaN_par_hi
        Ramka_zap(9) = RamkaN_fun
        Ramka_zap(10) = RamkaN_adr_lo
        Ramka_zap(11) = RamkaN_adr_hi
        ' The checksum must be computed after every byte from 4 to 11 is set, since it reads them
        ' directly from Ramka_zap.
        Suma_crc_zap()
        'wstawienie sumy kontrolnej
        Ramka_zap(2) = CRC_ZAP_LO
        Ramka_zap(3) = CRC_ZAP_HI
        '
        If Form3.SerialPort1.IsOpen = 0 Then
            Form3.SerialPort1.Open()
        End If
        ' All 12 bytes are written in one call.
        Form3.SerialPort1.Write(Ramka_zap, 0, 12)
        'usuniecie flagi nieodebrania ramki
        Form3.PictureBox4.BackColor = System.Drawing.Color.Green
        Form3.PictureBox5.BackColor = System.Drawing.Color.Red
        Timeout = 0
        If Livedog Then
            Form3.Timer1.Enabled = 1
            Form3.PictureBox3.BackColor = System.Drawing.Color.Green
        Else
            Form3.Timer1.Enabled = 0
            Form3.PictureBox3.BackColor = System.Drawing.Color.Black
        End If
        '
    End Sub 'Ramka_nadaj
    ''' <summary>
    ''' Computes a reflected CRC-16 with initial value FFFF and polynomial A001, the same parameters
    ''' as CRC-16/MODBUS. It covers frame bytes 4 to 11 only, so the AA 55 header and the checksum
    ''' slots are excluded.
    ''' </summary>
    Public Sub Suma_crc_zap()
        Dim Wsp_crc As Byte
        Dim j As Byte
        'wyznaczenie sumy kontrolnej
        CRC_ZAP = &HFFFF
        ' The eight bytes covered are: length, 84, module address, parameter lo and hi, function,
        ' and address lo and hi.
        For Wsp_crc = 4 To 11
            CRC_ZAP = CRC_ZAP Xor Ramka_zap(Wsp_crc)
            For j = 1 To 8
                ' For each bit: if the low bit is 1, shift right and XOR with A001; otherwise only
                ' shift. Integer division by 2 acts as a right shift because CRC_ZAP is never
                ' negative.
                If (CRC_ZAP And 1) = 1 Then
                    CRC_ZAP = CRC_ZAP \ 2
                    CRC_ZAP = CRC_ZAP Xor &HA001
                Else
                    CRC_ZAP = CRC_ZAP \ 2
                End If
            Next j
        Next Wsp_crc
        ' For example, a result of 1234 hex gives HI 12 hex (18) and LO 34 hex (52).
        CRC_ZAP_HI = CRC_ZAP \ 256
        CRC_ZAP_LO = CRC_ZAP And &HFF
    End Sub 'Suma_crc_zap 'wyznaczenie sumy kontrolnej dla ramki wysyłanej
    Public Sub Pokaz_zakres()
        '
        'pokazanie wprowadzonego zakresu (i maksymalnego zakresu)
        If Parametr_ogolny >= 80 And Parametr_ogolny <= 3000 Then
            If Flaga_przel = 0 Then
                Form6.TextBox4.Text = "KOR.ZAKRESU OK! " & CStr(Parametr_ogolny) & "mm H2O"
            Else
                Form6.TextBox4.Text = "Measure range corr.OK! " & CStr(Parametr_ogolny) & "mm H2O"
            End If
        Else
            If Flaga_przel = 0 Then
                Form6.TextBox4.Text = "KOR.ZAKRESU ERR " & CStr(Parametr_ogolny)
            Else
                Form6.TextBox4.Text = "Measure range corr. ERR " & CStr(Parametr_ogolny)
            End If
        End If
        '
    End Sub
    Public Sub Test_adresu()
        'test czy odczytany adres
        If Form3.TextBox1.Text = "" Then
            ' An empty box falls back to address FFFF, which puts 255 in both the hi and lo frame
            ' address bytes.
            Adres_aktualny = &HFFFF         'domyslny adres
            Adres_aktualny_Hi = Adres_aktualny \ 256
            Adres_aktualny_Lo = Adres_aktualny And 255
            RamkaN_adr_lo = Adres_aktualny_Lo
            RamkaN_adr_hi = Adres_aktualny_Hi
        ElseIf Form3.TextBox1.Text <> "" And IsNumeric(Form3.TextBox1.Text) AndAlso CDbl(Form3.TextBox1.Text) >= 0 AndAlso CDbl(Form3.TextBox1.Text) <= 65535 Then
            ' For example, 300 gives Hi 1 and Lo 44. Numbers outside 0 to 65535 get the message
            ' below; CUShort rounds fractions.
            Adres_aktualny = CUShort(Form3.TextBox1.Text)         'obecny adres sondy
            Adres_aktualny_Hi = Adres_aktualny \ 256
            Adres_aktualny_Lo = Adres_aktualny And 255
            RamkaN_adr_lo = Adres_aktualny_Lo
            RamkaN_adr_hi = Adres_aktualny_Hi
        Else
            ' On invalid or out-of-range text the address bytes keep their previous values, and the
            ' caller gets no failure signal.
            If Flaga_przel = 0 Then
                MessageBox.Show("Brak właściwego adresu sondy !" & vbLf & "Odczytaj adres sondy i powtórz polecenie.", "Komunikat informacyjny")
            Else
                MsgBox("Address not received !" & vbLf & "Read address again and repeat command !", MsgBoxStyle.Information, "Information")
            End If
        End If
        '
    End Sub
    ''' <summary>
    ''' Writes English captions onto controls of Form3, Form6 and Form5. CS27_etykiety_pol writes
    ''' the Polish captions onto the same set of Form3, Form6 and Form5 controls. Neither routine
    ''' changes Flaga_przel, so message language is tracked separately from these labels.
    ''' </summary>
    Public Sub CS27_etykiety_ang()
        'etykiety ang
        'Form 3
        Form3.Label3.Text = "Change language"
        Form3.PlikToolStripMenuItem.Text = "File"
        Form3.WyjscieToolStripMenuItem.Text = "Exit"
        Form3.UstawieniaToolStripMenuItem.Text = "Settings"
        Form3.PomocToolStripMenuItem.Text = "Help"
        Form3.OkresPomiarowToolStripMenuItem.Text = "Cycle of measures"
        Form3.OProgramieToolStripMenuItem.Text = "About CS27 Reader"
        Form3.PomocDoProgramuToolStripMenuItem.Text = "User Guide CS27 Reader"
        Form3.SToolStripMenuItem.Text = "1s"
        Form3.SToolStripMenuItem1.Text = "60s"
        Form3.GroupBox1.Text = "COM Port Data"
        Form3.Label1.Text = "Port Number:"
        Form3.Label2.Text = "Transmissions Data :4800,N,8,1"
        Form3.GroupBox2.Text = "Correction of User"
        Form3.opt_adres.Text = "Probe Address"
        Form3.opt_czas.Text = "Time constant"
        Form3.opt_zakres_pomiar.Text = "Range :acc.to of current measurement"
        Form3.opt_zakres_zapis.Text = "Range :acc.to of record in mm"
        Form3.opt_ust_min.Text = "MIN of measure range"
        Form3.opt_ust_prod.Text = "Producer settings"
        Form3.GroupBox3.Text = "Measurements of parameters"
        Form3.Label7.Text = "Fuel Level H1 [bit,T>=0s"
        Form3.Label8.Text = "Fuel Level H2 [bit,T=0s]"
        Form3.Label9.Text = "Supply U1[V]"
        Form3.Label10.Text = "Output U2[%]"
        Form3.Label17.Text = "Message from probe :"
        'Form 6
        Form6.Text = "Measure range correction"
        Form6.Label1.Text = "1. Liquid in tank :"
        Form6.opt_olej.Text = "diesel oil-fuel (800...845 kg/m3)*"
        Form6.opt_woda.Text = "water (999 kg/m3)"
        Form6.opt_dowolna.Text = "with an optional density :"
        Form6.Label3.Text = "* for calculations using maximum value of density"
        Form6.Label4.Text = "2. Value of measuring range in mm (liquid)"
        Form6.Label5.Text = "ATTENTION : Measuring Range = Height of Fuel Tank!"
        Form6.Label6.Text = "enter value of range in mm"
        Form6.Label8.Text = "Value of measuring range in mm (water):"
        Form6.Label9.Text = "range(water)"
        Form6.Label10.Text = "= range (liquid) x corr. factor*"
        Form6.Label12.Text = "*correction factor = density (liquid) / density (water)"
        Form6.Label13.Text = "Message from probe :"
        Form6.cmd_wyslij2.Text = "SEND"
        Form3.cmd_odczytaj1.Text = "LOAD"
        Form3.cmd_WYSLIJ.Text = "SEND"
        ' The Start/Stop button keeps its current text, because it is the same in both languages.
        If Form3.cmd_start1.Text = "STOP" Then
            Form3.cmd_start1.Text = "STOP"
        End If
        If Form3.cmd_start1.Text = "START" Then
            Form3.cmd_start1.Text = "START"
        End If
        'Form5 about
        Form5.Text = "About CS27 Reader"
        Form5.Label1.Text = "The software CS27 Reader is used for configuration of fuel level probe type CS-27 with analog output 0...10V and digital output."
        '
        Form5.Label2.Text = "Electrical diagram  of fuel level probe type CS-27"
    End Sub
    ''' <summary>
    ''' Polish counterpart of CS27_etykiety_ang. It fills the Form3, Form6 and Form5 captions that
    ''' the English routine sets.
    ''' </summary>
    Public Sub CS27_etykiety_pol()
        'kwestie etykiet polskie
        'czescMAIN:
        Form3.Label3.Text = "Zmień język"
        Form3.PlikToolStripMenuItem.Text = "Plik"
        Form3.WyjscieToolStripMenuItem.Text = "Wyjście"
        Form3.UstawieniaToolStripMenuItem.Text = "Ustawienia"
        Form3.PomocToolStripMenuItem.Text = "Pomoc"
        Form3.OkresPomiarowToolStripMenuItem.Text = "Okres Pomiarów"
        Form3.OProgramieToolStripMenuItem.Text = "O programie"
        Form3.PomocDoProgramuToolStripMenuItem.Text = "Pomoc do programu"
        Form3.SToolStripMenuItem.Text = "1s"
        Form3.SToolStripMenuItem1.Text = "60s"
        Form3.GroupBox1.Text = "Dane Portu"
        Form3.Label1.Text = "Nr Portu:"
        Form3.Label2.Text = "Dane transmisji :4800,N,8,1"
        Form3.GroupBox2.Text = "Korekta użytkownika"
        Form3.opt_adres.Text = "Adres sondy"
        Form3.opt_czas.Text = "Stała czasowa"
        Form3.opt_zakres_pomiar.Text = "Zakres pomiarowy : wg akt. pomiaru"
        Form3.opt_zakres_zapis.Text = "Zakres pomiarowy : wg zapisu w mm"
        Form3.opt_ust_min.Text = "MIN zakresu pomiarowego"
        Form3.opt_ust_prod.Text = "Ustawienia producenta"
        Form3.GroupBox3.Text = "Pomiary parametrów"
        '
        Form3.Label7.Text = "Poziom paliwa H1 [bit, T>=0]"
        Form3.Label8.Text = "Poziom paliwa H2 [bit, T=0]"
        Form3.Label9.Text = "Zasilanie U1 [V]"
        Form3.Label10.Text = "Wyjście U2 [%]"
        Form3.Label17.Text = "Komunikat z sondy :"
        '
        Form3.cmd_odczytaj1.Text = "ODCZYTAJ"
        Form3.cmd_WYSLIJ.Text = "WYŚLIJ"
        Form6.Text = "Korekta zakresu pomiarowego"
        Form6.Label1.Text = "1. Wybór cieczy w zbiorniku :"
        Form6.opt_olej.Text = "olej napędowy (800...845 kg/m3) *"
        Form6.opt_woda.Text = "woda (999 kg/m3)"
        Form6.opt_dowolna.Text = "dowolna o gęstości : "
        Form6.Label3.Text = "* do obliczeń wartość przyjęto maksymalną gęstości"
        Form6.Label4.Text = "2. Wartość zakresu sondy w mm (ciecz) :"
        Form6.Label5.Text = "UWAGA :  Zakres sondy należy przyjąć jako wysokość zbiornika !"
        Form6.Label6.Text = "wprowadź wartość zakresu w mm :"
        Form6.Label8.Text = "Wartość zakresu sondy w mm (woda) :"
        Form6.Label9.Text = "zakres (woda)"
        Form6.Label10.Text = "= zakres (ciecz) x wsp.kor.*"
        Form6.Label12.Text = "* wsp.kor. = gęstość (ciecz) / gęstość (woda)"
        Form6.Label13.Text = "Komunikat z sondy :"
        Form6.cmd_wyslij2.Text = "WYŚLIJ"
        '
        If Form3.cmd_start1.Text = "STOP" Then
            Form3.cmd_start1.Text = "STOP"
        End If
        If Form3.cmd_start1.Text = "START" Then
            Form3.cmd_start1.Text = "START"
        End If
        'Form5 about
        Form5.Text = "O programie CS27"
        Form5.Label1.Text = "Program CS27 Reader służy do konfiguracji sondy poziomu paliwa typu CS-27 z wyjściem analogowym 0...10V i cyfrowym."
        Form5.Label2.Text = "Schemat elektryczny sondy poziomu paliwa typu CS-27"
    End Sub

    ''' <summary>
    ''' Opens a guide in the system's viewer: Windows finds it by its file type, elsewhere xdg-open.
    ''' </summary>
    Public Sub Otworz(ByVal plik As String)
        ' On Unix, the path is passed to xdg-open wrapped in quotes, so a path containing spaces
        ' stays a single argument.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & plik & """")
        Else
            ' On other platforms, the path itself is handed to Process.Start, and the viewer is
            ' chosen by the file type.
            Process.Start(plik)
        End If
    End Sub

End Module
