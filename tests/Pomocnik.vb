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
    ''' <summary>The program's default form instances.</summary>
    ReadOnly Property Okna As Global.PlatwieZG7_v15.My.MyProject.MyForms
        Get
            Return Global.PlatwieZG7_v15.My.MyProject.Forms
        End Get
    End Property

    Private Function Uruchom() As Thread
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
        Dim zajete As New HashSet(Of Form)
        Using zegar As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler zegar.Tick,
                Sub()
                    Dim okno = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    If okno Is Nothing OrElse zajete.Contains(okno) Then Return
                    zajete.Add(okno)
                    If kolejne.Count = 0 Then
                        widziane.Add("nieoczekiwane: " & Tresc(okno))
                        okno.Close()
                    Else
                        widziane.Add(Tresc(okno))
                        Dim odp = kolejne.Dequeue()
                        If TypeOf odp Is String Then
                            Przycisk(okno, CStr(odp)).PerformClick()
                        Else
                            DirectCast(odp, Action(Of Form))(okno)
                        End If
                    End If
                    zajete.Remove(okno)
                End Sub
            zegar.Start()
            dzialanie()
        End Using
        Assert.Equal(odpowiedzi.Length, widziane.Count)
        Return widziane
    End Function

    Private Function Tresc(ByVal okno As Form) As String
        If Not okno.GetType().Name.Contains("MessageBox") Then Return okno.Text
        Return String.Join(" | ", From p In okno.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                  Where p.FieldType Is GetType(String) Select CStr(p.GetValue(okno)))
    End Function

    Function Przycisk(ByVal okno As Control, ByVal tekst As String) As Button
        For Each c As Control In okno.Controls
            If TypeOf c Is Button AndAlso c.Text.Trim() = tekst.Trim() Then Return c
            Dim w = Przycisk(c, tekst)
            If w IsNot Nothing Then Return w
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Sub Kliknij(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Closes whatever the last test left open, puts back the shipped settings and starts the main
    ''' window, answering the licence message.
    ''' </summary>
    Function Start() As PZG_Dane
        For Each okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
            okno.Dispose()
        Next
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
        Odpowiadaj(AddressOf dane.Show, "OK")
        Return dane
    End Function
End Module
