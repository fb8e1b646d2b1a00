' Each check runs through UI, so the forms and the program's shared variables are touched only on
' the one STA thread. Most checks begin with Start, which closes what the previous check left,
' writes back the shipped settings files and opens the data window. The modal windows a click
' raises are answered in order through Odpowiadaj, and its returned list gives what each one said.
' The checks then read the program's shared variables (TypProf, Uklad, Teznik, Iblad2, Zak,
' Kontynuacja) straight after the click that set them.
Imports System.Reflection

''' <summary>The rules and branches the jobs rest on, and the slips mended in them.</summary>
Public Class ReguleTests
    <Fact>
    Sub CzytajSng_TakesCommaAndRefusesEmptyOrText()
        UI(Sub()
               Assert.Equal(1.5F, CzytajSng("1,5"))
               ' The flag is set True before each refused call, so finding it False afterwards
               ' shows the refusal cleared it.
               WyjscieSng = True
               Dim said = Odpowiadaj(Sub() Assert.Equal(0F, CzytajSng("")), "OK")
               Assert.False(WyjscieSng)
               Assert.Contains("Puste pole", said(0))
               WyjscieSng = True
               said = Odpowiadaj(Sub() Assert.Equal(0F, CzytajSng("1.5x")), "OK")
               Assert.False(WyjscieSng)
               Assert.Contains("nie tworzy liczby", said(0))
           End Sub)
    End Sub

    <Fact>
    Sub Tezniki_ThresholdsPerProfileFamily()
        UI(Sub()
               Dim d = Start()
               ' Tezniki is not public, so it is called by reflection after its inputs are set
               ' directly in the shared variables.
               Dim tezniki = GetType(PZG_Dane).GetMethod("Tezniki", BindingFlags.NonPublic Or BindingFlags.Instance)
               ' TypProf, Uklad, L, expected number of braces
               For Each przypadek As Single() In {New Single() {11, 0, 4.2, 0}, New Single() {11, 0, 4.25, 1},
                                                  New Single() {11, 9, 9.5, 3}, New Single() {20, 0, 1.9, 1},
                                                  New Single() {20, 3, 9.5, 4}, New Single() {31, 2, 6.5, 2},
                                                  New Single() {22, 7, 8, 0}}
                   TypProf = przypadek(0) : Uklad = przypadek(1) : L = przypadek(2)
                   ' For example, type 11 under layout 0 gives 0 braces at 4.2 m but 1 at 4.25 m,
                   ' so a threshold lies between those spans.
                   tezniki.Invoke(d, Nothing)
                   Assert.True(przypadek(3) = Teznik, String.Join(", ", przypadek) & " -> " & Teznik)
               Next
           End Sub)
    End Sub

    <Fact>
    Sub Check_SizeRules_PickTheirClause()
        UI(Sub()
               Dim d = Start()
               ' field, value, error code, clause in the message
               For Each przypadek In {Tuple.Create(d.Text2_5, "0.6", 16, "[p.3.2.4(1)]"),
                                      Tuple.Create(d.Text4_1, "466", 8, "= 233"),
                                      Tuple.Create(d.Text3_6, "1", 4, MsgBl(4)),
                                      Tuple.Create(d.Text4_7, "12", 12, "[Warunek (5.2a)]"),
                                      Tuple.Create(d.Text4_7, "42", 14, "[p.10.1.1(1)]"),
                                      Tuple.Create(d.Text1_0, "13", 15, MsgBl(15))}
                   Dim przed = przypadek.Item1.Text
                   przypadek.Item1.Text = przypadek.Item2
                   ' The first OK answers the no-key message and the second answers the size
                   ' error, which is why the clause is looked for in said(1).
                   Dim said = Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "OK")
                   Assert.Equal(przypadek.Item3, Iblad2)
                   Assert.Contains(przypadek.Item4, said(1))
                   ' The field is put back so that the next case fails only on its own value.
                   przypadek.Item1.Text = przed
               Next
           End Sub)
    End Sub

    <Fact>
    Sub Section_LipEndsLieTheirGivenDepthFromTheFlangeFace()
        ' The preview's centreline: a lip's far corner lies c (type 11) or G (type 31) from the
        ' outer face of its flange.
        UI(Sub()
               Dim d = Start()
               ' Answering the preview with Wróć backs out before any results, yet Geo already
               ' holds the centreline.
               Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "Wróć")
               Assert.Equal(11, TypProf)
               ' The flange's outer face lies half a thickness beyond its centreline at Geo(7, 2),
               ' and the match is checked to three decimals.
               Assert.Equal(c, Geo(9, 4) - (Geo(7, 2) - t / 2), 3)
               ' The web's slope differs from the lip's angle of 30 degrees.
               Kliknij(d.Picture1_5)
               Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "Wróć")
               ' The web is sloped, so its half-thickness counts only through cos(alfa_odr) at the
               ' web end.
               Assert.Equal(GG, Geo(5, 2) + t / 2 - (Geo(1, 2) - t / 2 * Math.Cos(alfa_odr)), 3)
           End Sub)
    End Sub

    <Fact>
    Sub ProfileChange_KeepsOneLayoutHighlighted()
        UI(Sub()
               Dim d = Start()
               Kliknij(d.Picture1_1)
               d.optUklad_2.Checked = True
               Kliknij(d.Picture1_4)
               ' After the change of profile, only the layout chosen under the new family keeps
               ' the raised border.
               Assert.Equal({BorderStyle.None, BorderStyle.Fixed3D},
                            {d.Picture5_10.BorderStyle, d.Picture5_20.BorderStyle})
               Kliknij(d.Picture1_0)
               ' The highlight set at start, under the other family, is gone too.
               Assert.Equal({d.Picture5_2}, From p As PictureBox In d.GroupBox1.Controls.OfType(Of PictureBox)()
                                            Where p.BorderStyle = BorderStyle.Fixed3D)
               d.optUklad_10.Checked = True
               Kliknij(d.Picture1_6)
               ' The same option button maps to a different Uklad under another profile family;
               ' here it gives 14.
               Assert.Equal(14, Uklad)
               Assert.Equal(BorderStyle.Fixed3D, d.Picture5_90.BorderStyle)
           End Sub)
    End Sub

    <Fact>
    Sub Settings_KeepThicknessToTwoDecimals()
        UI(Sub()
               Start()
               t = 1.25
               Zapisz_cfg()
               ' Zeroing t means the 1.25 read back can only have come from the file.
               t = 0
               Czytaj_cfg()
               Assert.Equal(1.25F, t)
           End Sub)
    End Sub

    <Fact>
    Sub Report_PrintsLayout12LapFromItsOwnSlot()
        UI(Sub()
               Dim d = Start()
               d.optUklad_8.Checked = True
               Dim w = Sprawdz(d)
               Assert.Equal(12, Uklad)
               Odpowiadaj(AddressOf w.ToolStripButton7.PerformClick,
                          New Action(Of Form)(Sub(z) Wpisz(z, "Text1_0", "1000")))
               ' 1000 mm typed gives 0.15 in slot 3, while the report prints the typed
               ' millimetres.
               Assert.Equal(0.15F, Zak(3))
               Assert.Contains("Z = 1000 mm", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Dialogs_BackClosesThemAndTheyOpenAgain()
        UI(Sub()
               Dim d = Start()
               d.optUklad_5.Checked = True
               ' The third answer backs out of the layout's dialog, so the job stops and the
               ' results window stays hidden.
               Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "OK", "Wróć")
               Assert.False(Kontynuacja)
               Assert.False(Okna.NosPla_Wyniki.Visible)
               Dim w = Sprawdz(d, "Dalej")
               Assert.True(w.Visible)
               Odpowiadaj(AddressOf w.ToolStripButton7.PerformClick, "Wróć")
               Assert.False(Kontynuacja)
               Odpowiadaj(AddressOf w.ToolStripButton7.PerformClick, New Action(Of Form)(Sub(z) Wpisz(z, "Text1_1", "900")))
               Assert.True(Kontynuacja)
               ' 900 mm over the 6000 mm span gives 0.15 in slot 6, compared to five decimals.
               Assert.Equal(900 / 6000.0F, Zak(6), 5)
           End Sub)
    End Sub

    <Fact>
    Sub TPlus_NotAboveT_IsRefusedAndTheDialogGoesOn()
        UI(Sub()
               Dim d = Start()
               d.optUklad_5.Checked = True
               Dim grubosc = Function(w As String) New Action(Of Form)(
                   Sub(z)
                       z.Controls.Find("Text1", True)(0).Text = w
                       Przycisk(z, "Dalej").PerformClick()
                   End Sub)
               ' The windows are the no-key message, the preview, the dialog with 1.5, the refusal
               ' and then the same dialog again with 3.4. The refusal is therefore said(3), and
               ' the dialog carries on to accept 3.4.
               Dim said = Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "OK", grubosc("1.5"), "OK", grubosc("3.4"))
               Assert.Contains(MsgBl(18), said(3))
               Assert.Equal(3.4F, tplus)
               Assert.True(Okna.NosPla_Wyniki.Visible)
           End Sub)
    End Sub

    <Fact>
    Sub Exit_FromEitherWindow_LeavesNoDialogToTheFinalizer()
        ' A dialog left owning its message is disposed by Mono's finalizer, which lays it out again
        ' after its pictures are gone.
        UI(Sub()
               Dim uzyta As Form = Nothing
               ' The dialog is kept in uzyta so that its disposal can be checked after each way of
               ' exiting.
               Dim tarcza = New Action(Of Form)(Sub(okno)
                                                    uzyta = okno
                                                    DirectCast(okno, PZG_Tarcza).cmdOblicz.PerformClick()
                                                    DirectCast(okno, PZG_Tarcza).cmdExit.PerformClick()
                                                End Sub)
               Dim w = Sprawdz(Start())
               Odpowiadaj(AddressOf w.ToolStripButton8.PerformClick, tarcza, "OK")
               w.ToolStripButton10.PerformClick()
               Assert.True(uzyta.IsDisposed)
               Dim d = Start()
               ' This time the exit goes back from the results window and then leaves through the
               ' data window's own button.
               Odpowiadaj(AddressOf Sprawdz(d).ToolStripButton8.PerformClick, tarcza, "OK")
               Okna.NosPla_Wyniki.ToolStripButton4.PerformClick()
               d.cmdKoniec.PerformClick()
               Assert.True(uzyta.IsDisposed)
           End Sub)
    End Sub

    <Fact>
    Sub Recompute_AfterSavingEmf_RefreshesThePreview()
        UI(Sub()
               Dim w = Sprawdz(Start())
               w.ToolStripButton3.PerformClick()
               ' The preview file is deleted after saving, so it can only reappear if the
               ' recompute draws it again.
               IO.File.Delete(Plik("$a2.emf"))
               w.ToolStripButton5.PerformClick()
               Assert.True(IO.File.Exists(Plik("$a2.emf")))
           End Sub)
    End Sub
End Class
