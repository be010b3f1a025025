''' <summary>
''' Test helper: runs every test on one long-lived UI thread, as the program runs its windows on
''' one, and pumps that thread's messages while a test waits for a device.
''' </summary>
Friend Module Ui
    Private ReadOnly Kolejka As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Watek As System.Threading.Thread = Uruchom()

    Private Function Uruchom() As System.Threading.Thread
        Dim t As New System.Threading.Thread(Sub()
                                                  For Each a In Kolejka.GetConsumingEnumerable()
                                                      a()
                                                  Next
                                              End Sub)
        t.IsBackground = True
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(ByVal test As Action)
        Dim blad As Exception = Nothing
        Dim gotowe As New System.Threading.ManualResetEventSlim()
        Kolejka.Add(Sub()
                        Try
                            test()
                        Catch ex As Exception
                            blad = ex
                        End Try
                        gotowe.Set()
                    End Sub)
        gotowe.Wait()
        If blad IsNot Nothing Then Throw New Exception(blad.Message, blad)
    End Sub

    ''' <summary>Pumps messages until the condition holds; False when 5 s pass first.</summary>
    Function Czekaj(ByVal warunek As Func(Of Boolean)) As Boolean
        Dim zegar = Stopwatch.StartNew()
        Do Until warunek()
            If zegar.ElapsedMilliseconds > 5000 Then Return False
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Runs the action, closes the message box that it shows and returns its title.</summary>
    Function Komunikat(ByVal akcja As Action) As String
        Dim tytul As String = Nothing
        Dim zegar As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler zegar.Tick, Sub()
                                   For Each okno As Form In System.Windows.Forms.Application.OpenForms
                                       If okno.Modal Then tytul = okno.Text : okno.Close() : Exit For
                                   Next
                               End Sub
        akcja()
        zegar.Dispose()
        Return tytul
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a flag picture.</summary>
    Sub Klik(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
