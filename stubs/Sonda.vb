' Device stand-in, not the program: a CS-27 fuel level probe. It checks each request's CRC
' (CRC-16, polynomial A001, start FFFF, over bytes 4 to 11), answers only its own address or
' FFFF, keeps address, time constant, range and MIN, and measures a simulated fuel level that
' rises and falls. Replies are laid out as Form3's constants and the README say.
Module Sonda
    Private Adres As Integer = 1, Stala As Integer = 5, Zakres As Integer = 1000, Minimum As Integer = 0
    Private H1 As Double, Ostatni_pomiar As DateTime = DateTime.Now
    Private ReadOnly Poczatek As DateTime = DateTime.Now
    Private ReadOnly Los As New Random()

    Function Crc(ByVal b As Byte(), ByVal ostatni As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i = 4 To ostatni
            c = c Xor b(i)
            For j = 1 To 8
                c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function

    ' Fuel level in mm of water: a slow wave between 200 and 800 mm.
    Function Poziom() As Integer
        Return 500 + 300 * Math.Sin((DateTime.Now - Poczatek).TotalSeconds / 20)
    End Function

    Sub Pracuj(ByVal port As IO.Stream)
        Dim ramka As New List(Of Byte), bufor(63) As Byte
        Do
            Dim n = port.Read(bufor, 0, bufor.Length)
            ramka.AddRange(bufor.Take(n))
            While ramka.Count >= 2 AndAlso Not (ramka(0) = &HAA AndAlso ramka(1) = &H55)
                ramka.RemoveAt(0)
            End While
            While ramka.Count >= 12
                Dim odp = Odpowiedz(ramka.GetRange(0, 12).ToArray())
                ramka.RemoveRange(0, 12)
                If odp IsNot Nothing Then port.Write(odp, 0, odp.Length) : port.Flush()
            End While
        Loop
    End Sub

    Function Odpowiedz(ByVal z As Byte()) As Byte()
        Dim adr = z(10) + 256 * z(11), par = z(7) + 256 * z(8)
        If Crc(z, 11) <> z(2) + 256 * z(3) OrElse (adr <> Adres AndAlso adr <> &HFFFF) Then Return Nothing
        Dim dane As Integer()
        Select Case z(9)
            Case 1 : dane = {Adres}
            Case 2
                ' H2 is the level now in bits of the range above MIN; H1 follows it with the time constant.
                Dim h2 = Math.Clamp((Poziom() - Minimum) * 4095 \ Math.Max(1, Zakres - Minimum), 0, 4095)
                Dim dt = (DateTime.Now - Ostatni_pomiar).TotalSeconds
                Ostatni_pomiar = DateTime.Now
                H1 += (h2 - H1) * Math.Min(1, dt / Math.Max(0.001, Stala))
                dane = {CInt(H1), h2, 238 + Los.Next(5), CInt(H1 * 1000 / 4095)}
            Case 3 : Adres = par : dane = {Adres}
            Case 4 : Stala = par : dane = {Stala}
            Case 5 : Zakres = Poziom() : dane = {Zakres}
            Case 6
                If par >= 80 AndAlso par <= 3000 Then Zakres = par
                dane = {par}
            Case 7 : Minimum = Poziom() : dane = {Minimum}
            Case 8 : Stala = 5 : Zakres = 1000 : Minimum = 0 : dane = {0}
            Case Else : Return Nothing
        End Select
        Dim r As New List(Of Byte) From {&HAA, &H55, 0, 0, CByte(5 + 2 * dane.Length), &H84, &H18, z(9), Adres And 255, Adres >> 8}
        For Each d In dane
            r.Add(d And 255) : r.Add(d >> 8)
        Next
        Dim b = r.ToArray(), c = Crc(b, b.Length - 1)
        b(2) = c And 255 : b(3) = c >> 8
        Return b
    End Function
End Module
