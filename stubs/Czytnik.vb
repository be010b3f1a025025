' Device stand-in, not the program: a BAK (or MK and PO) RFID reader. It takes the one-byte
' commands of Form2 and answers in text lines; it connects on 31h and disconnects on 1Bh, takes
' a text (password or serial number) after P, S, H and R up to 0Dh, echoing * for each sign,
' checks the user password (1234 at start) and the service password (SERWIS), and keeps
' transponders 1-3, negation, unrecognised-number sending, sensitivity, serial number, event
' counters and the speed meter.
Module Czytnik
    Private Polaczony, Uzytkownik, Serwis, Negacja, Nierozpoznane, Miernik As Boolean
    Private Haslo_uzytkownika As String = "1234", Numer As String = "00000001"
    Private Czulosc, Zdarzenia As Integer
    Private ReadOnly Transpondery() As String = {"", "-", "-", "-"}
    Private ReadOnly Los As New Random()
    ' The transponder in the read range of the reader.
    Private ReadOnly W_zasiegu As String = Los.Next().ToString("X8")
    Private Tekst_dla As Char = Nothing, Tekst As String = "", Ostatni_znak As DateTime

    Sub Pracuj(ByVal port As IO.Stream)
        Dim b(0) As Byte
        Do While port.Read(b, 0, 1) = 1
            Dim odp = Odpowiedz(ChrW(b(0)))
            Dim bajty = Text.Encoding.ASCII.GetBytes(odp)
            port.Write(bajty, 0, bajty.Length) : port.Flush()
        Loop
    End Sub

    Function Odpowiedz(ByVal z As Char) As String
        ' A text ends with 0Dh; a sign more than a second after the last one starts over as a command.
        If Tekst_dla <> Nothing AndAlso (DateTime.Now - Ostatni_znak).TotalSeconds < 1 Then
            Ostatni_znak = DateTime.Now
            If z <> vbCr Then Tekst &= z : Return "*"
            Dim dla = Tekst_dla
            Tekst_dla = Nothing
            Select Case dla
                Case "P"c : Uzytkownik = Tekst = Haslo_uzytkownika : Return If(Uzytkownik, " PASSWORD OK", " WRONG PASSWORD") & vbCrLf
                Case "S"c : Serwis = Tekst = "SERWIS" : Return If(Serwis, " SERVICE PASSWORD OK", " WRONG PASSWORD") & vbCrLf
                Case Else
                    If Not Serwis OrElse Tekst.Length > 8 Then Return " ACCESS DENIED" & vbCrLf
                    If dla = "H"c Then Haslo_uzytkownika = Tekst Else Numer = Tekst
                    Return " SAVED: " & Tekst & vbCrLf
            End Select
        End If
        Tekst_dla = Nothing
        If z = "1"c Then Polaczony = True : Uzytkownik = False : Serwis = False : Return "CONNECTED, READER No. " & Numer & vbCrLf
        If Not Polaczony Then Return ""
        If z = ChrW(&H1B) Then Polaczony = False : Return "DISCONNECTED" & vbCrLf
        If "PSHR".Contains(z) Then
            Tekst_dla = z : Tekst = "" : Ostatni_znak = DateTime.Now
            Return If(z = "R"c, "SERIAL No.: ", If(z = "H"c, "NEW USER PASSWORD: ", "PASSWORD: "))
        End If
        If "ABCnNUuwxyz".Contains(z) AndAlso Not (Uzytkownik Or Serwis) Then Return "ACCESS DENIED, ENTER PASSWORD" & vbCrLf
        If "ZkKs?Mmv".Contains(z) AndAlso Not Serwis Then Return "ACCESS DENIED, ENTER SERVICE PASSWORD" & vbCrLf
        Select Case z
            Case "A"c, "B"c, "C"c
                Dim nr = AscW(z) - 64
                Transpondery(nr) = W_zasiegu : Zdarzenia += 1
                Return "TRANSPONDER " & nr & " = " & W_zasiegu & vbCrLf
            Case "n"c, "N"c : Negacja = z = "N"c : Return "OUTPUT NEGATION " & If(Negacja, "ON", "OFF") & vbCrLf
            Case "U"c, "u"c : Nierozpoznane = z = "U"c : Return "SENDING UNRECOGNIZED " & If(Nierozpoznane, "ON", "OFF") & vbCrLf
            Case "w"c, "x"c, "y"c, "z"c : Czulosc = AscW(z) - AscW("w"c) : Return "SENSITIVITY 0" & Czulosc & vbCrLf
            Case "Z"c : Zdarzenia = 0 : Return "EVENT COUNTERS RESET" & vbCrLf
            Case "k"c
                Zdarzenia += 1
                Return "CODE " & W_zasiegu & If(Nierozpoznane And Array.IndexOf(Transpondery, W_zasiegu) < 0, " UNRECOGNIZED", "") & vbCrLf
            Case "K"c : Return "TRANSPONDERS 1=" & Transpondery(1) & " 2=" & Transpondery(2) & " 3=" & Transpondery(3) & vbCrLf
            Case "s"c
                Return "SERIAL " & Numer & ", NEGATION " & If(Negacja, "ON", "OFF") & ", UNRECOGNIZED " & If(Nierozpoznane, "ON", "OFF") & _
                    ", SENSITIVITY 0" & Czulosc & ", EVENTS " & Zdarzenia & ", METER " & If(Miernik, "ON", "OFF") & vbCrLf
            Case "?"c : Return "COMMANDS: 1 ESC P A B C n N U u w x y z S H R Z k K s ? M m v" & vbCrLf
            Case "M"c, "m"c : Miernik = z = "M"c : Return "SPEED METER " & If(Miernik, "ON", "OFF") & vbCrLf
            Case "v"c
                If Not Miernik Then Return "SPEED METER OFF" & vbCrLf
                Return "SPEED " & Los.Next(100, 3000) & " RPM, DIRECTION " & If(Los.Next(2) = 0, "LEFT", "RIGHT") & vbCrLf
        End Select
        Return "UNKNOWN COMMAND" & vbCrLf
    End Function
End Module
