Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: all on one UI thread, modal windows answered by
''' their own buttons, and each test starting from the shipped files.
''' </summary>
Module Pomocnik
    Private ReadOnly Zadania As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Watek As Thread = Uruchom()
    Private Szablony As Dictionary(Of String, Byte())
    ''' <summary>What the windows said while the main window started.</summary>
    Public NaStarcie As List(Of String)
    ''' <summary>The program's default form instances.</summary>
    ReadOnly Property Okna As Global.PlatwieZG7_v15.My.MyProject.MyForms
        Get
            Return Global.PlatwieZG7_v15.My.MyProject.Forms
        End Get
    End Property

    Private Function Uruchom() As Thread
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() UI(AddressOf Zamknij)
        Dim w As New Thread(Sub()
                                For Each praca In Zadania.GetConsumingEnumerable()
                                    praca()
                                Next
                            End Sub) With {.IsBackground = True}
        w.SetApartmentState(ApartmentState.STA)
        w.Start()
        Return w
    End Function

    ''' <summary>Runs the test's steps on the UI thread and passes on what they threw.</summary>
    Sub UI(ByVal kroki As Action)
        Dim blad As ExceptionDispatchInfo = Nothing
        Using gotowe As New ManualResetEventSlim
            Zadania.Add(Sub()
                            Try
                                kroki()
                            Catch ex As Exception
                                blad = ExceptionDispatchInfo.Capture(ex)
                            End Try
                            gotowe.Set()
                        End Sub)
            gotowe.Wait()
        End Using
        If blad IsNot Nothing Then blad.Throw()
    End Sub

    ''' <summary>Runs the steps under Polish settings, whose decimal separator is a comma.</summary>
    Sub PoPolsku(ByVal kroki As Action)
        Dim przed = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pl-PL")
        Try
            kroki()
        Finally
            Thread.CurrentThread.CurrentCulture = przed
        End Try
    End Sub

    Function Plik(ByVal nazwa As String) As String
        Return IO.Path.Combine(Application.StartupPath, nazwa)
    End Function

    ''' <summary>
    ''' Runs the action while answering each modal window it opens, in turn: a String clicks the
    ''' button with that text, an Action(Of Form) does the rest. Returns what each window said (a
    ''' message box's text, else its caption); a window beyond the answers is closed and noted.
    ''' </summary>
    Function Odpowiadaj(ByVal dzialanie As Action, ByVal ParamArray odpowiedzi() As Object) As List(Of String)
        Dim widziane As New List(Of String)
        Dim kolejne As New Queue(Of Object)(odpowiedzi)
        Dim zajete As New HashSet(Of Form), skonczone As New HashSet(Of Form)
        Dim blad As ExceptionDispatchInfo = Nothing
        Using zegar As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler zegar.Tick,
                Sub()
                    Dim okno = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    If okno Is Nothing OrElse zajete.Contains(okno) OrElse skonczone.Contains(okno) Then Return
                    zajete.Add(okno)
                    widziane.Add(If(kolejne.Count = 0, "nieoczekiwane: ", "") & Tresc(okno))
                    Dim odp = If(kolejne.Count = 0, Nothing, kolejne.Dequeue())
                    ' Answered from the message loop, not from inside the timer, so that a window it
                    ' opens in turn is answered too; a window that opened none is done with.
                    okno.BeginInvoke(New MethodInvoker(
                        Sub()
                            Dim przed = widziane.Count
                            ' What an answer throws would end the program; BeginInvoke would keep it,
                            ' so it is passed on.
                            Try
                                If odp Is Nothing Then
                                    okno.Close()
                                ElseIf TypeOf odp Is String Then
                                    Przycisk(okno, CStr(odp)).PerformClick()
                                Else
                                    DirectCast(odp, Action(Of Form))(okno)
                                End If
                            Catch ex As Exception
                                If blad Is Nothing Then blad = ExceptionDispatchInfo.Capture(ex)
                            End Try
                            If widziane.Count = przed Then skonczone.Add(okno)
                            zajete.Remove(okno)
                        End Sub))
                End Sub
            zegar.Start()
            dzialanie()
        End Using
        If blad IsNot Nothing Then blad.Throw()
        Assert.True(odpowiedzi.Length = widziane.Count, String.Join(" / ", widziane))
        Return widziane
    End Function

    Private Function Tresc(ByVal okno As Form) As String
        If Not okno.GetType().Name.Contains("MessageBox") Then Return okno.Text
        Return String.Join(" | ", From p In okno.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                  Where p.FieldType Is GetType(String) AndAlso p.GetValue(okno) <> "" Select CStr(p.GetValue(okno)))
    End Function

    Function Przycisk(ByVal okno As Control, ByVal tekst As String) As Button
        For Each c As Control In okno.Controls
            If TypeOf c Is Button AndAlso c.Text.Trim() = tekst.Trim() Then Return c
            Dim w = Przycisk(c, tekst)
            If w IsNot Nothing Then Return w
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Presses the check button on good data: the no-key message, then the section preview's
    ''' OK, then whatever else is given; returns the results window.
    ''' </summary>
    Function Sprawdz(ByVal d As PZG_Dane, ByVal ParamArray dalej() As Object) As NosPla_Wyniki
        Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, New Object() {"OK", "OK"}.Concat(dalej).ToArray())
        Return Okna.NosPla_Wyniki
    End Function

    Function Raport() As String
        Return IO.File.ReadAllText(Plik("PZG.wyd"))
    End Function

    ''' <summary>Types a value into a dialog's field and presses its OK.</summary>
    Sub Wpisz(ByVal okno As Form, ByVal pole As String, ByVal wartosc As String)
        okno.Controls.Find(pole, True)(0).Text = wartosc
        Przycisk(okno, "OK").PerformClick()
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Sub Kliknij(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Disposes the windows, and through the data window's Disposed handler the dialogs, as the
    ''' program's exit does, so that none is left for Mono's finalizer.
    ''' </summary>
    Private Sub Zamknij()
        Okna.NosPla_Wyniki = Nothing : Okna.PZG_Dane = Nothing
    End Sub

    ''' <summary>
    ''' Closes whatever the last test left open, puts back the shipped settings and starts the main
    ''' window, answering the licence message.
    ''' </summary>
    Function Start() As PZG_Dane
        Zamknij()
        ' Takes up the quit message that Application.Exit leaves behind.
        Application.DoEvents()
        If Szablony Is Nothing Then
            Szablony = New Dictionary(Of String, Byte())
            For Each nazwa As String In {"PZG.cfg", "Platusz.cfg"}
                Szablony(nazwa) = IO.File.ReadAllBytes(Plik(nazwa))
            Next
        End If
        For Each szablon In Szablony
            IO.File.WriteAllBytes(Plik(szablon.Key), szablon.Value)
        Next
        Dim dane = Okna.PZG_Dane
        NaStarcie = Odpowiadaj(AddressOf dane.Show, "OK")
        Return dane
    End Function
End Module
