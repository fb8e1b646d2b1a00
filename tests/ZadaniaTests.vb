''' <summary>One test for each job the program offers, driven through its own forms.</summary>
Public Class ZadaniaTests
    <Fact>
    Sub Start_LoadsSettingsCaptionsAndLicenceMessage()
        UI(Sub()
               ' Z_Zakl.dan is deleted first, so finding it again after Start shows that starting
               ' the program writes it anew.
               IO.File.Delete(Plik("Z_Zakl.dan"))
               Dim d = Start()
               ' NaStarcie holds every window that opened while the main window started, so this
               ' requires the licence message to be the only one.
               Assert.Equal({"Uszkodzona nazwa licencjobiorcy"}, NaStarcie)
               ' The first tab's caption must match the second line (index 1) of PZGpl.txt.
               Assert.Equal(IO.File.ReadAllLines(Plik("PZGpl.txt"))(1), d.SSTab1.Text)
               Assert.Equal("200.0", d.Text4_1.Text)
               Assert.Equal("Hala magazynowa", d.Text3_0.Text)
               Assert.True(IO.File.Exists(Plik("Z_Zakl.dan")))
               ' What Zapisz_cfg writes, Czytaj_cfg reads back, also under a decimal comma.
               PoPolsku(Sub()
                            L = 7.25 : t = 1.75 : Taw(5, 17) = 1.125 : k1016 = 2.5 : Nagl6 = "Nowy"
                            Zapisz_cfg()
                            ' Each field is zeroed or emptied before Czytaj_cfg, so only a real
                            ' read can bring back the values written.
                            L = 0 : t = 0 : Taw(5, 17) = 0 : k1016 = 0 : Nagl6 = ""
                            Czytaj_cfg()
                        End Sub)
               Assert.Equal({7.25F, 1.75F, 1.125F, 2.5F}, {L, t, Taw(5, 17), k1016})
               Assert.Equal("Nowy", Nagl6)
           End Sub)
    End Sub

    <Fact>
    Sub Check_GoodInput_OpensResultsWithReport()
        UI(Sub()
               Dim d = Start()
               ' Sprawdz answers the opening message and the preview's OK; with good data the
               ' results window then replaces the data window.
               Dim w = Sprawdz(d)
               Assert.True(w.Visible)
               Assert.False(d.Visible)
               Assert.True(Demover)
               Dim tekst = Raport()
               Assert.Contains("H = 200.0 mm", tekst)
               Assert.Contains("Stal: S350", tekst)
               ' The load capacity, the steel grade and the demo mark are all read from the report
               ' file the check writes.
               Assert.Contains("Nośność płatwi  3.469 kN/m", tekst)
               Assert.Contains("WERSJA DEMO", tekst)
               Assert.NotNull(w.Picture2.Image)
           End Sub)
    End Sub

    <Fact>
    Sub Language_FlagsRelabelWindowAndReloadMessages()
        UI(Sub()
               Dim d = Start()
               ' Picture2_1 switches to English: the captions change and MsgBl is reloaded whole
               ' from PZG_Bl_gb.txt.
               Kliknij(d.Picture2_1)
               Assert.Equal({"Configuration", "COLD_FORMED"}, {d.SSTab1.Text, d.Label1.Text})
               Assert.Equal(IO.File.ReadAllLines(Plik("PZG_Bl_gb.txt")), MsgBl)
               ' Picture2_2 switches to Russian; Msgtxt must then equal PZGru.txt line by line,
               ' and that flag stays raised.
               Kliknij(d.Picture2_2)
               Assert.Equal({"Конфигурация", "ТОНКОСТЕННЫЕ"}, {d.SSTab1.Text, d.Label1.Text})
               Assert.Equal(Msgtxt, IO.File.ReadAllLines(Plik("PZGru.txt")))
               Assert.Equal(BorderStyle.Fixed3D, d.Picture2_2.BorderStyle)
           End Sub)
    End Sub

    <Fact>
    Sub SteelGrade_OptionSetsFyb()
        UI(Sub()
               Dim d = Start()
               d.Option1_1.Checked = True
               ' Index_Stali is cast to Single so that both values sit in one Single array; option
               ' 1 must give 280 and index 1.
               Assert.Equal({280.0F, 1.0F}, {fyb, CSng(Index_Stali)})
               ' The grade must also carry through a full check into the report.
               Sprawdz(d)
               Assert.Contains("Stal: S280", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Profile_PictureSetsTypeFieldsAndRow()
        UI(Sub()
               Dim d = Start()
               Kliknij(d.Picture1_4)
               ' The dimensions tab is selected first because a control reports Visible as False
               ' while its tab page is not shown, which would make the visibility checks below
               ' meaningless.
               d.TabControl1.SelectedTab = d.SSTab4
               Assert.Equal(20, TypProf)
               ' Profile type 20 fills H and B1 with 160.0 and 60.0 and hides the fields it does
               ' not use.
               Assert.Equal({"160.0", "60.0"}, {d.Text4_1.Text, d.Text4_2.Text})
               Assert.False(d.Text4_3.Visible Or d.Text4_7.Visible)
               Kliknij(d.Picture1_5)
               Assert.Equal(31, TypProf)
               ' Type 31 shows Text4_6 and Text14, and Text14 starts at 30.0.
               Assert.True(d.Text4_6.Visible And d.Text14.Visible)
               Assert.Equal("30.0", d.Text14.Text)
           End Sub)
    End Sub

    <Fact>
    Sub Layout_OptionAndPictureSetUkladAndHighlight()
        UI(Sub()
               Dim d = Start()
               d.optUklad_3.Checked = True
               ' optUklad_3 gives Uklad 7 and raises Picture5_3; clicking Picture5_9 gives 13 and
               ' moves the raised border there, so only one stays raised.
               Assert.Equal(7, Uklad)
               Assert.Equal(BorderStyle.Fixed3D, d.Picture5_3.BorderStyle)
               Kliknij(d.Picture5_9)
               Assert.Equal(13, Uklad)
               Assert.Equal(BorderStyle.Fixed3D, d.Picture5_9.BorderStyle)
               Assert.Equal(BorderStyle.None, d.Picture5_3.BorderStyle)
           End Sub)
    End Sub

    <Fact>
    Sub PurlinPosition_SetsK1016()
        UI(Sub()
               Dim d = Start()
               ' The tab is selected so that Picture3.Visible reflects the option rather than the
               ' hidden page.
               d.TabControl1.SelectedTab = d.SSTab6
               d.Option2_1.Checked = True
               ' Option2_1 gives k1016 4 and shows Picture3; Option2_0 gives 2 and hides it again.
               Assert.Equal(4.0F, k1016)
               Assert.True(d.Picture3.Visible)
               d.Option2_0.Checked = True
               Assert.Equal(2.0F, k1016)
               Assert.False(d.Picture3.Visible)
           End Sub)
    End Sub

    <Fact>
    Sub Check_BadInput_IsRefused()
        UI(Sub()
               Dim d = Start()
               ' B1 of 250 is wider than H of 200, so the second window must name both values in
               ' that form.
               d.Text4_2.Text = "250"
               Dim said = Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "OK")
               Assert.Contains("(B1=250.00> H=200.00)", said(1))
               d.Text4_2.Text = "70" : d.Text1_1.Text = "4"
               ' Text1_1 of 4 opens the error dialog, which the Wróć answer closes; its text box
               ' must hold MsgBl(24).
               said = Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "Wróć")
               Assert.Equal(MsgBl(24), Okna.PZG_Blad.TextBox1.Text)
               d.Text1_1.Text = "1.5" : d.Text4_3.Text = "69"
               ' Text4_3 of 69 against B1 of 70 gives the dialog the caption B1 = B2; Wróć leaves
               ' Kontynuacja False and keeps the data window shown.
               said = Odpowiadaj(AddressOf d.cmdOblicz.PerformClick, "OK", "Wróć")
               Assert.Equal("B1 = B2", said(1))
               Assert.False(Kontynuacja)
               Assert.True(d.Visible)
           End Sub)
    End Sub

    <Fact>
    Sub Check_LayoutWithTPlus_AsksForThicknessFirst()
        UI(Sub()
               Dim d = Start()
               d.optUklad_5.Checked = True
               ' Dalej accepts the thickness dialog unchanged, so tplus keeps its starting 2.5 and
               ' the report prints it to two decimals.
               Sprawdz(d, "Dalej")
               Assert.Equal(2.5F, tplus)
               Assert.Contains("t+ = 2.50 mm", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Results_PrintPrintWithChoiceAndSaveEmf_WriteTheirFiles()
        UI(Sub()
               Dim w = Sprawdz(Start())
               For Each plikWynikowy As String In {"wydruk.png", "PZG.emf"}
                   ' Old outputs are deleted first, so each file found afterwards was written by
                   ' the button just pressed.
                   IO.File.Delete(Plik(plikWynikowy))
               Next
               w.ToolStripButton1.PerformClick()
               Assert.True(IO.File.Exists(Plik("wydruk.png")))
               ' wydruk.png is deleted again, so its reappearance is due to ToolStripButton2 and
               ' not ToolStripButton1.
               IO.File.Delete(Plik("wydruk.png"))
               w.ToolStripButton2.PerformClick()
               Assert.True(IO.File.Exists(Plik("wydruk.png")))
               w.ToolStripButton3.PerformClick()
               Assert.True(IO.File.Exists(Plik("PZG.emf")))
           End Sub)
    End Sub

    <Fact>
    Sub Brace_AddAndRemove_RecomputeWithNewCount()
        UI(Sub()
               Dim w = Sprawdz(Start())
               ' Adding a brace recomputes and reports 2 braces, and the remove button stays
               ' disabled at that point.
               w.ToolStripButton5.PerformClick()
               Assert.Contains("Liczba tężników  2", Raport())
               Assert.Contains(Msgtxt(86), Raport())
               Assert.False(w.ToolStripButton6.Enabled)
               w.ToolStripButton4.PerformClick()
               ' Going back and checking again gives a fresh results window, on which removing
               ' brings the count to 0.
               w = Sprawdz(Okna.PZG_Dane)
               w.ToolStripButton6.PerformClick()
               Assert.Contains("Liczba tężników  0", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Laps_InRangeStoredOutOfRangeRefused()
        UI(Sub()
               Dim d = Start()
               d.optUklad_1.Checked = True
               Dim w = Sprawdz(d)
               ' A lap of 500 is refused with one message, answered by OK; the dialog then asks
               ' again and 1000 is accepted.
               Odpowiadaj(AddressOf w.ToolStripButton7.PerformClick,
                          New Action(Of Form)(Sub(z) Wpisz(z, "Text1_0", "500")), "OK",
                          New Action(Of Form)(Sub(z) Wpisz(z, "Text1_0", "1000")))
               ' The stored lap is 1000 / 6000, about 0.1667, compared to five decimal places.
               Assert.Equal(1000 / 6000.0F, Zak(1), 5)
               Assert.Contains("Z = 1000 mm", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Sheeting_ComputesStiffnessAndAddsSection()
        ' Under Polish settings, as its users have them.
        UI(Sub() PoPolsku(Sub()
               Dim w = Sprawdz(Start())
               Odpowiadaj(AddressOf w.ToolStripButton8.PerformClick,
                          New Action(Of Form)(Sub(okno)
                              Dim tarcza = DirectCast(okno, PZG_Tarcza)
                              ' The thickness is typed with a comma, as pl-PL expects.
                              tarcza.Text1.Text = "0,75" : tarcza.Text2.Text = "50" : tarcza.Text4.Text = "8000"
                              tarcza.cmdOblicz.PerformClick()
                              tarcza.cmdDopisz.PerformClick()
                          End Sub), "OK")
               ' The expected stiffness works out as 0.75 ^ 1.5 × 250 × 1500 / 50, about 4871.4,
               ' compared to one decimal place.
               Assert.Equal(1 * 0.75 ^ 1.5 * 250 * 1500 / 50, S, 1)
               ' Even under pl-PL the thickness is written to Platusz.cfg with a dot.
               Assert.StartsWith("0.75    tbl", IO.File.ReadAllText(Plik("Platusz.cfg")))
               Assert.Contains(Msgtxt(61), Raport())
               ' The next opening reads the thickness back whole.
               Okna.PZG_Tarcza.CzytajT_cfg()
               ' CzytajT_cfg must read back both the thickness and the height that the dialog
               ' saved.
               Assert.Equal({0.75F, 50.0F}, {tbl, hbl})
           End Sub))
    End Sub

    <Fact>
    Sub Title_NewHeadingsReachReport()
        UI(Sub()
               Dim w = Sprawdz(Start())
               Odpowiadaj(AddressOf w.ToolStripButton9.PerformClick,
                          New Action(Of Form)(Sub(okno)
                              ' Only the first heading is changed; cmdDalej closes the dialog, and
                              ' the new heading must then appear in the report.
                              Dim tytul = DirectCast(okno, PZG_Tytul)
                              tytul.Text1_0.Text = "Wiata rowerowa"
                              tytul.cmdDalej.PerformClick()
                          End Sub))
               Assert.Contains("Wiata rowerowa", Raport())
           End Sub)
    End Sub

    <Fact>
    Sub Back_ReturnsToDataWindow()
        UI(Sub()
               Dim w = Sprawdz(Start())
               ' A brace is added and the results window is left at once; the data window returns
               ' and Teznik must then read 1.
               w.ToolStripButton5.PerformClick()
               w.ToolStripButton4.PerformClick()
               Assert.True(Okna.PZG_Dane.Visible)
               Assert.False(w.Visible)
               Assert.Equal(1, Teznik)
           End Sub)
    End Sub

    <Fact>
    Sub Exit_FromEitherWindow_SavesSettingsAndRemovesTemporaryFiles()
        UI(Sub()
               Dim d = Start()
               Dim w = Sprawdz(d)
               Nagl4 = "Zapisany"
               ' Exiting from the results window must delete PZG_ZGI.txt and save the heading just
               ' set into PZG.cfg.
               w.ToolStripButton10.PerformClick()
               Assert.False(IO.File.Exists(Plik("PZG_ZGI.txt")))
               Assert.Contains("Zapisany", IO.File.ReadAllText(Plik("PZG.cfg")))
               d = Start()
               ' The second path goes back to the data window first and exits there through
               ' cmdKoniec, which must dispose it and do the same cleanup and save.
               Sprawdz(d).ToolStripButton4.PerformClick()
               d.Text3_0.Text = "Inny"
               Nagl4 = "Inny"
               d.cmdKoniec.PerformClick()
               Assert.True(d.IsDisposed)
               Assert.False(IO.File.Exists(Plik("PZG_ZGI.txt")))
               Assert.Contains("Inny", IO.File.ReadAllText(Plik("PZG.cfg")))
           End Sub)
    End Sub
End Class
