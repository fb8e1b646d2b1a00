' Builds a results page for a purlin calculation, hands it to an external print tool and shows the
' picture that tool returns in a scrollable preview. Zapis_dla_98PZG reads results from
' PZG_ZGI.txt and project globals, then writes two files of layout records: PZG1.wyd with the page
' header only, and PZG.wyd with the header plus the body. Each preview or print writes the control
' file W_KK.txt, runs the tool hidden and, for previews, loads the $a2.emf it leaves into
' Picture2. Buttons either reprint the existing files or change inputs and regenerate them through
' Jeszcze_raz. Akty is the running vertical position that the writing code and Dopisanie_Tar
' share, and it also sets the preview height.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging

Public Class NosPla_Wyniki
    ''' <summary>
    ''' Opened only while $a2.emf is loaded into Picture2, then closed.
    ''' </summary>
    Private fs As FileStream
    ''' <summary>
    ''' Slots 1 to 11 hold the formatted dimension and angle lines; slot 0 is not used.
    ''' </summary>
    Private Wymiar(11) As String
    ''' <summary>
    ''' Extra field appended to the placement record of the lap drawing; each Uklad case in
    ''' Zapis_dla_98PZG sets its own value.
    ''' </summary>
    Private HrysZ As String
    ''' <summary>
    ''' Running vertical position on the page, advanced row by row by Zapis_dla_98PZG and
    ''' Dopisanie_Tar; its final value sizes Picture2.
    ''' </summary>
    Private Akty As Single
    ''' <summary>
    ''' Separate row position for the Z dimension labels beside the lap drawing, so they can step by
    ''' 3.5 without moving Akty.
    ''' </summary>
    Private Aktywymz As Single
    ''' <summary>
    ''' Slots 1 to 6 map Numer_programu to the picture box whose image is saved as the lap drawing;
    ''' slot 0 stays empty.
    ''' </summary>
    Dim PC1(6) As PictureBox
    '== Wywoanie wydruku PlatwieZG_v11 ====================

    Private Sub NosPla_Wyniki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Msgtxt(0) + " - " + Msgtxt(38)
        Height = 600

        PC1(1) = Picture11
        PC1(2) = Picture12
        PC1(3) = Picture13
        PC1(4) = Picture14
        PC1(5) = Picture16
        PC1(6) = Picture17

        ' With Teznik at zero the decrement button is off, so this form cannot lower it below
        ' zero.
        If Teznik = 0 Then ToolStripButton6.Enabled = False
        ' The lap button is hidden for TypProf above 19; for lower types it works only when Uklad
        ' is 1 to 12.
        If TypProf > 19 Then
            ToolStripButton7.Visible = False
        Else
            If (Uklad > 0) And (Uklad < 13) Then
            Else
                ToolStripButton7.Enabled = False
            End If
        End If
        ' Must run before the height is set, because it leaves the final Akty that sizes the
        ' preview.
        Zapis_dla_98PZG()

        ' Example: a page ending at Akty 150 gives a 750 pixel high picture.
        Picture2.Height = Akty * 5.0
        ' A negative minimum lets the picture start below the toolbar; the scroll handler places
        ' its top at minus the bar value.
        VScrollBar1.Minimum = 0 - ToolStrip1.Height
        VScrollBar1.Maximum = Picture2.Height - Height + 50

        ' Control file for the print tool: a first line whose leading field selects the mode (-20
        ' for this preview), then the paths of PZG.wyd and PZG1.wyd.
        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "-20, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        ' Shell waits hidden for up to 10000 ms for the tool to finish before the picture it
        ' writes is read.
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)

        fs = New FileStream(P1S + "\$a2.emf", FileMode.Open, FileAccess.Read)
        Picture2.Image = Image.FromStream(fs)
        fs.Close()
    End Sub

    Private Sub Zapis_dla_98PZG()
        ' Only index 1 of each array is used.
        Dim CF(30), Nw(30), M(30), V(30), TH(30) As Single
        Dim szer, ywym, krok As Single
        Dim Tlo_Nag As Single = 10
        Dim Wiersz, Tekst, Znak_fyb As String
        Dim Numer_programu As Integer

        Dim Data_dziennaS As DateTime
        Data_dziennaS = Now

        ' The steel label is chosen by language index 0, 1 or 2.
        Select Case Jezyk
            Case 0
                Znak_fyb = "Stal: S"
            Case 1
                Znak_fyb = "Steel: S"
            Case 2
                Znak_fyb = "Сталь:  S"
        End Select

        ' Odczyt z pliku PZG_ZGI.txt
        FileOpen(1, P1S + "\PZG_ZGI.txt", OpenMode.Input)
        ' The reads must follow the field order of PZG_ZGI.txt: TH, CF, Nw, M, V, one whole line
        ' that is skipped, then Sztyw_ta. Finally frees file number 1 even if a read fails.
        Try
            Input(1, TH(1))
            Input(1, CF(1))
            Input(1, Nw(1))
            Input(1, M(1))
            Input(1, V(1))
            Wiersz = LineInput(1)
            Input(1, Sztyw_ta)
        Finally
            FileClose(1)
        End Try

        ' Both passes write the same header; the first pass goes to PZG1.wyd and the second to
        ' PZG.wyd.
        For i = 1 To 2

            If i = 1 Then
                kan = New StreamWriter(P1S + "\PZG1.wyd", False, System.Text.Encoding.Unicode)
            Else
                kan = New StreamWriter(P1S + "\PZG.wyd", False, System.Text.Encoding.Unicode)
            End If

            kan.WriteLine("18,1")
            kan.WriteLine("14,178.,0.,0,1")
            kan.WriteLine("14,178.,0.1,1")
            kan.WriteLine("14,178.,$0,0")
            kan.WriteLine("14,178.,$-0.1,1")
            kan.WriteLine("14,0.,0.,0")
            kan.WriteLine("14,177.,0.,1")
            kan.WriteLine("14,177.,16.,1")
            kan.WriteLine("14,0.,16.,1")
            kan.WriteLine("14,0.,0.,1")

            kan.WriteLine("14,143.,16.,0")
            kan.WriteLine("14,143.,0.,1")
            kan.WriteLine("14,40.,0.,0")
            kan.WriteLine("14,40.,16.,1")
            kan.WriteLine("14,0.,5.,0")
            kan.WriteLine("14,40.,5.,1")
            kan.WriteLine("3,145.,8.5,1,,3.5,1.,0.,0,0,0,400,5")
            ' Records that begin with 3 are each followed by the line of text they place; this one
            ' is the current date and time without seconds.
            kan.WriteLine(Format(Data_dziennaS, "dd/MM/yyyy") + "  " + Mid(TimeString, 1, Len(TimeString) - 3))
            kan.WriteLine("14,0.,15.,0")
            kan.WriteLine("14,0.,$-1.,1")
            kan.WriteLine("14,177.,$-1,1")
            kan.WriteLine("14,177.,15.,1")
            kan.WriteLine("14,0.,$-9.,0")
            kan.WriteLine("14,177.,$-9.,1,1")
            If Jezyk = 2 Then kan.WriteLine("8,1")

            kan.WriteLine("3,2.,3.9,1,,3.5,1.,0.,0,0,0,700,5")
            kan.WriteLine("Program NosPla")
            kan.WriteLine("3,,,1,,2.6,1.,0.,0,0,0,400,5")
            kan.WriteLine("  w. 1.5.0")

            kan.WriteLine("3,41.8,3.9,1,,3.2,1.,0.,0,0,0,400,5")
            kan.WriteLine("Licencja dla: " + UzS)

            kan.WriteLine("3,2.,7.9,1,,3.1,1.,0.,0,0,0,400,5")
            kan.WriteLine("Copyrights:")
            kan.WriteLine("3,2.,11.4,1,,3.1,1.,0.,0,0,0,400,5")
            kan.WriteLine("M. Gardazo - DALDERIA")
            kan.WriteLine("3,2.,14.9,1,,3.1,1.,0.,0,0,0,400,5")
            kan.WriteLine("K. Zalmeno - SYVINIX")
            kan.WriteLine("3,42.,9.,1,,4.7,1.,0.,0,0,0,700,5")
            kan.WriteLine(Nagl4)
            kan.WriteLine("3,42.,14.5,1,,4.7,1.,0.,0,0,0,700,5")
            kan.WriteLine(Nagl6)

            kan.WriteLine("3,5.,$-3.3,1,,3.5,1.,0.,0,0,0,400,5")
            kan.WriteLine(Msgtxt(31))

            kan.WriteLine("9,10")
            ' PZG1.wyd is closed after its header, while on the second pass kan stays open so
            ' every later line, including those from Dopisanie_Tar, goes to PZG.wyd.
            If i = 1 Then kan.Close()
        Next i

        ' Records that begin with 5 are followed by the path of the bitmap they place.
        kan.WriteLine("5,6.,17.0,40.0,40.0")
        kan.WriteLine(P1S + "\CPrysrob.bmp")

        ' Wymiary
        Wymiar(1) = "H = " + Format(H, "####0.0") + " mm"
        Wymiar(2) = "B = " + Format(B, "####0.0") + " mm"
        Wymiar(3) = "D = " + Format(D, "####0.0") + " mm"
        Wymiar(4) = "E = " + Format(EE, "####0.0") + " mm"
        Wymiar(5) = "F = " + Format(F, "####0.0") + " mm"
        Wymiar(6) = "G = " + Format(GG, "####0.0") + " mm"
        ' Without cjest, slot 7 is a blank so the second column keeps its row layout.
        If cjest Then
            Wymiar(7) = "c = " + Format(c, "####0.0") + " mm"
        Else
            Wymiar(7) = " "
        End If
        Wymiar(8) = "R = " + Format(R, "##0.00") + " mm"
        Wymiar(9) = "t = " + Format(t, "##0.00") + " mm"
        Wymiar(10) = "t+ = " + Format(tplus, "##0.00") + " mm"
        ' By default only H and B go in the first column; the profile type below can raise the
        ' count.
        Ile_linii_wym = 2

        ' Z types rename B and D to B1 and B2 and show three rows; S1 shows H to F and S6 shows H
        ' to G. Any other type keeps two rows.
        Select Case TypProf
            Case 10
                Tekst = "Z2"
                Ile_linii_wym = 3
                Wymiar(2) = "B1 = " + Format(B, "####0.0") + " mm"
                Wymiar(3) = "B2 = " + Format(D, "####0.0") + " mm"
            Case 11
                Tekst = "Z3"
                Ile_linii_wym = 3
                Wymiar(2) = "B1 = " + Format(B, "####0.0") + " mm"
                Wymiar(3) = "B2 = " + Format(D, "####0.0") + " mm"
            Case 12
                Tekst = "Z4"
                Ile_linii_wym = 3
                Wymiar(2) = "B1 = " + Format(B, "####0.0") + " mm"
                Wymiar(3) = "B2 = " + Format(D, "####0.0") + " mm"
            Case 20
                Tekst = "C2"
            Case 21
                Tekst = "C4"
            Case 22
                Tekst = "C6"
                Ile_linii_wym = 3
            Case 30
                Tekst = "S1"
                Ile_linii_wym = 5
            Case 31
                Tekst = "S6"
                Ile_linii_wym = 6
        End Select

        ' Rozmiar wym geom
        Akty = 25
        For i = 1 To Ile_linii_wym
            kan.WriteLine("3,60.0," + NaszFor(Akty, "###0.0") + ",1,,3.4,1.,0.,0,0,0,400,5")
            kan.WriteLine(Wymiar(i))
            Akty = Akty + 4.9
        Next i

        ' Slots 7 to 9 always go in the second column on the same rows, leaving Akty at 39.7 for
        ' the optional t+ and angle rows.
        Akty = 25
        For i = 7 To 9
            kan.WriteLine("3,95.0," + NaszFor(Akty, "###0.0") + ",1,,3.4,1.,0.,0,0,0,400,5")
            kan.WriteLine(Wymiar(i))
            Akty = Akty + 4.9
        Next i

        If tplusjest Then
            kan.WriteLine("3,95.0," + NaszFor(Akty, "###0.0") + ",1,,3.4,1.,0.,0,0,0,400,5")
            kan.WriteLine(Wymiar(10))
            Akty = Akty + 4.9
        End If

        If alfajest Then
            Wymiar(11) = "a = " + Format(alfa_odg, "##0.0")
            kan.WriteLine("3,95.0," + NaszFor(Akty, "###0.0") + ",1,,3.6,1.,0.,0,0,0,400,2")
            kan.WriteLine(Wymiar(11))
            kan.WriteLine("3,,@-1.,1,,2.6,1.,0.,0,0,0,400,5")
            kan.WriteLine(" o")
        End If

        ' Places PZGrys1.bmp, then the Uklad select below gives the placement record for
        ' PZGrys2.bmp with a width chosen per Uklad.
        kan.WriteLine("5,130.0,17.0,29.0,41.4")
        kan.WriteLine(P1S + "\PZGrys1.bmp")
        Select Case Uklad
            Case 0
                kan.WriteLine("5,5.,58.0,38.5," + Format(Tlo_Nag, "0.00"))
            Case 1
                kan.WriteLine("5,5.,58.0,70.7," + Format(Tlo_Nag, "0.00"))
            Case 2
                kan.WriteLine("5,5.,58.0,103.2," + Format(Tlo_Nag, "0.00"))
            Case 3
                kan.WriteLine("5,5.,58.0,135.0," + Format(Tlo_Nag, "0.00"))
            Case 4
                kan.WriteLine("5,5.,58.0,165.0," + Format(Tlo_Nag, "0.00"))
            Case 5
                kan.WriteLine("5,5.,58.0,71.0," + Format(Tlo_Nag, "0.00"))
            Case 6
                kan.WriteLine("5,5.,58.0,102.1," + Format(Tlo_Nag, "0.00"))
            Case 7
                kan.WriteLine("5,5.,58.0,135.9," + Format(Tlo_Nag, "0.00"))
            Case 8
                kan.WriteLine("5,5.,58.0,165.0," + Format(Tlo_Nag, "0.00"))
            Case 9
                kan.WriteLine("5,5.,58.0,102.1," + Format(Tlo_Nag, "0.00"))
            Case 10
                kan.WriteLine("5,5.,58.0,135.9," + Format(Tlo_Nag, "0.00"))
            Case 11
                kan.WriteLine("5,5.,58.0,165.0," + Format(Tlo_Nag, "0.00"))
            Case 12
                kan.WriteLine("5,5.,58.0,165.0," + Format(Tlo_Nag, "0.00"))
            Case 13
                kan.WriteLine("5,5.,58.0,70.7," + Format(Tlo_Nag, "0.00"))
            Case 14
                kan.WriteLine("5,5.,58.0,103.2," + Format(Tlo_Nag, "0.00"))
        End Select

        kan.WriteLine(P1S + "\PZGrys2.bmp")

        kan.WriteLine("3,5.,78.0,1,,4.0,1.,0.,0,0,0,700,5")
        ' Values from here on use fixed rows rather than Akty.
        kan.WriteLine("L = " + Format(L, "##0.000") + " m")
        kan.WriteLine("3,70.,78.0,1,,4.0,1.,0.,0,0,0,700,5")
        kan.WriteLine(Znak_fyb + Format(fyb, "###"))
        kan.WriteLine("3,5.,81.8,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(32) + ":  a = " + Format(a, "##0.000") + " m")
        kan.WriteLine("3,70.,81.8,1,,3.5,1.,0.,0,0,0,400,5")
        ' Only k1016 values 2 and 4 have a text line here.
        Select Case k1016
            Case 2
                kan.WriteLine(Msgtxt(58))

            Case 4
                kan.WriteLine(Msgtxt(59))
        End Select
        kan.WriteLine("3,5.,86.6,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(33) + ": ")

        kan.WriteLine("3,5.,91.4,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(34) + " Q")
        kan.WriteLine("3,@0.6,@1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("d")
        kan.WriteLine("3,,@-1,1,,3.5,1.,0.,0,0,0,400,5")
        Tekst = " = " + Format(Qd, "##0.000") + " kN/m"
        kan.WriteLine(Tekst)
        kan.WriteLine("3,@0.6,@-1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("2")

        kan.WriteLine("3,5.,96.2,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(35) + " Q")
        kan.WriteLine("3,@0.6,@1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("dN")
        kan.WriteLine("3,,@-1,1,,3.5,1.,0.,0,0,0,400,5")
        Tekst = " = " + Format(QdN, "##0.000") + " kN/m"
        kan.WriteLine(Tekst)
        kan.WriteLine("3,@0.6,@-1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("2")

        kan.WriteLine("3,,@1,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("   N = " + Format(N, "##0.000") + " kN")
        kan.WriteLine("3,5.,101.0,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(36) + " w = " + Format(W, "##0.000") + " kN/m")
        kan.WriteLine("3,@0.6,@-1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("2")

        kan.WriteLine("3,5.,105.8,1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(37) + " q = " + Format(qL200, "##0.000") + " kN/m")
        kan.WriteLine("3,@0.6,@-1,1,,2.5,1.,0.,0,0,0,400,5")
        kan.WriteLine("2")

        kan.WriteLine("3,5.,111.6,1,,4.4,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(38))
        kan.WriteLine("3,5.,116.,1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(40) + " :")
        ' The x position of the efficiency values depends on the language, 50, 40 or 70.
        Select Case Jezyk
            Case 0
                szer = 50
            Case 1
                szer = 40
            Case 2
                szer = 70
        End Select
        ywym = 116
        krok = 4.4
        ' A positive ratio prints as Demo's result times 100 with no decimals, so a result of
        ' 0.873 gives "87 %"; zero or less prints Msgtxt(45) instead.
        If CF(1) > 0 Then
            Wiersz = Format((100.0 * Demo(CF(1))), "##0") + " %"
        Else
            Wiersz = Msgtxt(45)
        End If
        ' Rows are at 116, 120.4, 124.8 and 129.2.
        kan.WriteLine("3," + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(41) + "   " + Wiersz)
        ywym = ywym + krok

        If Nw(1) > 0 Then
            Wiersz = Format((100 * Demo(Nw(1))), "##0") + " %"
        Else
            Wiersz = Msgtxt(45)
        End If
        kan.WriteLine("3," + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(42) + "   " + Wiersz)

        ywym = ywym + krok
        If M(1) > 0 Then
            Wiersz = Format((100 * Demo(M(1))), "##0") + " %"
        Else
            Wiersz = Msgtxt(45)
        End If
        kan.WriteLine("3," + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(43) + "   " + Wiersz)

        ywym = ywym + krok
        If V(1) > 0 Then
            Wiersz = Format((100 * Demo(V(1))), "##0") + " %"
        Else
            Wiersz = Msgtxt(45)
        End If
        kan.WriteLine("3," + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(44) + "   " + Wiersz)
        ' One extra unit of spacing, then the Teznik row goes back to x 5, at 134.6 in the example
        ' above.
        ywym = ywym + krok + 1.0
        szer = 5
        kan.WriteLine("3," + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(53) + "  " + Format(Teznik, ""))
        ' When the user changed Teznik on this form, a note is added on the same row.
        If Userteznik <> 0 Then
            kan.WriteLine("3, @" + NaszFor(szer, "0.0") + "," + NaszFor(ywym, "0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
            kan.WriteLine(Msgtxt(86))
        End If

        ' Akty takes over from ywym: 134.6 + 4.4 + 1 = 140.0 for the TH row, and 144.4 for the
        ' stiffness row.
        Akty = ywym + krok + 1.0
        kan.WriteLine("3,5.," + NaszFor(Akty, "##0.0") + ",1,,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(54) + "  " + Format(TH(1), "###0.000") + " kN/m")

        Akty = Akty + 4.4
        kan.WriteLine("3,5.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(56) + " S >= " + Format(Demo(Sztyw_ta), "### ##0.0") + " kN")

        ' Lap dimensions and the lap drawing are added only for TypProf below 19 with Uklad 5 to
        ' 12. Other Uklad values for those types add nothing and leave Akty unchanged.
        If TypProf < 19 Then
            If (Uklad > 4) And (Uklad < 13) Then
                Akty = Akty + 4.4
                kan.WriteLine("3,5.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                kan.WriteLine(Msgtxt(57))
                Akty = Akty + 3.5
                Aktywymz = Akty

                ' rysunek przekroju z zakadami

                Select Case Uklad
                    ' Z values are Zak fractions times L in metres times 1000, so Zak 0.15 with L
                    ' = 6 gives "Z = 900 mm".
                    Case 5
                        HrysZ = ",74"
                        Wiersz = "Zwz1"
                        kan.WriteLine("3,100.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z = " + Format(Zak(1) * 1000 * L, "###0") + " mm")
                        Numer_programu = 1
                    Case 6
                        HrysZ = ",110"
                        Wiersz = "Zwz2"
                        kan.WriteLine("3,125.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z1 = " + Format(Zak(2) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,125.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z2 = " + Format(Zak(3) * 1000 * L, "###0") + " mm")
                        Numer_programu = 2
                    ' Here S uses Zak(11) times 1000 without L, and 0.8L is 800 * L, so L = 6
                    ' gives 4800 mm.
                    Case 7, 8
                        HrysZ = ",106.9"
                        Wiersz = "Zwz4"
                        kan.WriteLine("3,145.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z1 = " + Format(Zak(8) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,145.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z2 = " + Format(Zak(9) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,145.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z3 = " + Format(Zak(10) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,145.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("S = " + Format(Zak(11) * 1000, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,145.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("0.8L = " + Format(800 * L, "###0") + " mm")
                        Numer_programu = 4
                    Case 9
                        HrysZ = ",101"
                        Wiersz = "Zwz3"
                        kan.WriteLine("3,125.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z1 = " + Format(Zak(5) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,125.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z2 = " + Format(Zak(6) * 1000 * L, "###0") + " mm")
                        Numer_programu = 3
                    Case 10, 11
                        HrysZ = ",106.9"
                        Wiersz = "Zwz6"
                        kan.WriteLine("3,140.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z1 = " + Format(Zak(5) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,140.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z2 = " + Format(Zak(6) * 1000 * L, "###0") + " mm")
                        Aktywymz = Aktywymz + 3.5
                        kan.WriteLine("3,140.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z3 = " + Format(Zak(7) * 1000 * L, "###0") + " mm")
                        Numer_programu = 5
                    Case 12
                        HrysZ = ",104.5"
                        Wiersz = "Zwz7"
                        kan.WriteLine("3,140.," + NaszFor(Aktywymz, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
                        kan.WriteLine("Z = " + Format(Zak(4) * 1000 * L, "###0") + " mm")
                        Numer_programu = 6
                End Select

                ' Saves the picture chosen by Numer_programu to a file, because the layout records
                ' place images by path.
                PC1(Numer_programu).Image.Save(P1S + "\PZGrys3.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
                kan.WriteLine("5,1.," + NaszFor(Akty, "##0.0") + HrysZ + ",15.8")
                kan.WriteLine(P1S + "\PZGrys3.bmp")
                ' Leaves 18 units for the drawing before the next row.
                Akty = Akty + 18.0
            End If
        Else
            ' Types 19 and up skip the lap part and only advance one row.
            Akty = Akty + 4.4
        End If

        kan.WriteLine("3,5.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(" ")
        ' Runs only while Dopisz_Tar is set and must come before kan is closed, since it writes to
        ' the same open writer.
        If Dopisz_Tar Then
            Dopisanie_Tar()
        End If
        Akty = Akty + 4.4
        If Demover Then
            kan.WriteLine("3,5.," + NaszFor(Akty, "###0.0"))
            Tekst = Msgtxt(26)
            kan.WriteLine(Tekst)
        End If

        ' Closes PZG.wyd; the last Akty value stays for the caller to size the preview.
        kan.Close()
    End Sub

    ''' <summary>
    ''' Appends the sheeting results to the open PZG.wyd, each row 4.4 below the last, starting from
    ''' the Akty the caller reached.
    ''' </summary>
    Private Sub Dopisanie_Tar()
        Akty = Akty + 4.4
        kan.WriteLine("3,5.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(61))
        Akty = Akty + 4.4
        kan.WriteLine("3,10.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        ' broof is divided by 1000 for metres, so 1250 prints as "1.25 m".
        kan.WriteLine(Msgtxt(62) + "  " + Format(broof / 1000.0!, "##0.00") + " m")
        Akty = Akty + 4.4
        kan.WriteLine("3,10.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        kan.WriteLine(Msgtxt(63) + "  " + Msgtxt(64) + " " + Format(hbl, "###0.0") + " mm," + Msgtxt(65) + " " + Format(tbl, "#0.00") + " mm")
        Akty = Akty + 4.4
        kan.WriteLine("3,10.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")

        ' Szycie above 0.2 selects Msgtxt(27); 0.2 or below selects Msgtxt(28).
        Select Case Szycie
            Case Is > 0.2F
                kan.WriteLine(Msgtxt(27))
            Case Else
                kan.WriteLine(Msgtxt(28))
        End Select
        Akty = Akty + 4.4
        Dim tmp As String
        tmp = Msgtxt(66) + " " + Format(Demo(S), "######.0") + " kN"
        ' The sheeting value is compared with the stiffness printed earlier; only a smaller value
        ' takes Msgtxt(29) and a third record field of 4 instead of 1, and a tie takes the Else
        ' branch.
        Select Case Demo(S)
            Case Is < Demo(Sztyw_ta)
                tmp = tmp + Msgtxt(29)
                kan.WriteLine("3,10.," + NaszFor(Akty, "##0.0") + ",4,1.7,3.5,1.,0.,0,0,0,400,5")
            Case Else
                tmp = tmp + Msgtxt(30)
                kan.WriteLine("3,10.," + NaszFor(Akty, "##0.0") + ",1,1.7,3.5,1.,0.,0,0,0,400,5")
        End Select
        kan.WriteLine(tmp)
    End Sub

    ''' <summary>
    ''' Recomputes after an input change: saves the configuration, reruns the calculation, then
    ''' rebuilds the output files and the preview.
    ''' </summary>
    Private Sub Jeszcze_raz()
        Dim pid As Integer

        ' After saving, a negative liczba stops the rerun and the old preview stays.
        Zapisz_cfg()
        If liczba < 0 Then
            Exit Sub
        End If

        pid = Shell(Chr(34) + P1S + "\PZG2.exe" + Chr(34) + " " + Chr(34) + "PZ" + Chr(34), AppWinStyle.Hide, True, 10000)
        ' A non-zero pid means PZG2.exe is still running after 10000 ms, so PZG_ZGI.txt is not yet
        ' this run's, and the old preview stays.
        If pid <> 0 Then Exit Sub
        ' Reads the PZG_ZGI.txt that PZG2.exe has just written.
        Zapis_dla_98PZG()

        ' Only the maximum is updated; the minimum set at load still applies.
        Picture2.Height = Akty * 5.0
        VScrollBar1.Maximum = Picture2.Height - Height + 50

        ' A print button may have left another mode in W_KK.txt; -20 asks for the preview again.
        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "-20, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)

        fs = New FileStream(P1S + "\$a2.emf", FileMode.Open, FileAccess.Read)
        Picture2.Image = Image.FromStream(fs)
        fs.Close()
    End Sub

    ''' <summary>
    ''' Moves the picture up by the bar value, so the bar's negative minimum puts it just below the
    ''' toolbar.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        Picture2.Top = 0 - VScrollBar1.Value
    End Sub

    ''' <summary>
    ''' Sends the existing PZG.wyd and PZG1.wyd again with mode -1, without rebuilding them; buttons
    ''' 2 and 3 do the same with modes 1 and 2.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "-1, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)
        Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "1, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)
        Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "2, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)
        Show()
    End Sub

    ''' <summary>
    ''' Raises Teznik by one and records the change in Userteznik; both step buttons are disabled so
    ''' only one change is made per visit.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Teznik = Teznik + 1
        Userteznik = 1
        ToolStripButton5.Enabled = False
        ToolStripButton6.Enabled = False
        Jeszcze_raz()
    End Sub

    ''' <summary>
    ''' Mirror of button 5, lowering Teznik by one.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Teznik = Teznik - 1
        Userteznik = -1
        ToolStripButton5.Enabled = False
        ToolStripButton6.Enabled = False
        Jeszcze_raz()
    End Sub

    ''' <summary>
    ''' Undoes this form's step before going back: Teznik 3 after a +1 returns to 2, and Userteznik
    ''' is cleared.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Teznik = Teznik - Userteznik
        Userteznik = 0
        Zapisz_cfg()

        PZG_Dane.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the configuration; in Demover mode it also deletes the result file before ending the
    ''' application.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Zapisz_cfg()
        If Demover Then
            Kill(P1S + "\PZG_ZGI.txt")
        End If
        Me.Dispose()
        Application.Exit()

    End Sub

    ''' <summary>
    ''' The lap dialog sets Kontynuacja; only when it is true is the calculation rerun.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        PZG_Zaklad.ShowDialog()
        If Kontynuacja Then
            Jeszcze_raz()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the files after the title dialog and shows the preview again, but leaves the
    ''' picture height and scroll range as they were.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        PZG_Tytul.ShowDialog()
        Zapis_dla_98PZG()
        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "-20, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)
        fs = New FileStream(P1S + "\$a2.emf", FileMode.Open, FileAccess.Read)
        Picture2.Image = Image.FromStream(fs)
        fs.Close()
    End Sub

    ''' <summary>
    ''' Sheeting dialog; Dopisz_Tar, if set, makes Zapis_dla_98PZG append the sheeting rows.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        PZG_Tarcza.ShowDialog()
        If Kontynuacja = False Then Exit Sub     'nie zapisuj obliczonej tarczy
        Zapis_dla_98PZG()
        ' Cleared after writing, so later rebuilds leave out the sheeting rows unless the dialog
        ' sets it again.
        Dopisz_Tar = False
        Picture2.Height = Akty * 5.0
        VScrollBar1.Minimum = 0 - ToolStrip1.Height
        VScrollBar1.Maximum = Picture2.Height - Height + 50

        'PZG.wyd -- do wydruku
        FileOpen(1, P1S + "\W_KK.txt", OpenMode.Output)
        Print(1, "-20, 0.85, 0.4, 0.9" + vbCrLf)
        Print(1, P1S + "\PZG.wyd" + vbCrLf)
        Print(1, P1S + "\PZG1.wyd")
        FileClose(1)

        Dim pid As Integer
        pid = Shell(Chr(34) + P1S + "\W98_PRT.exe" + Chr(34) + " " + Chr(34) + P1S + "\W_KK.txt" + Chr(34), AppWinStyle.Hide, True, 10000)

        fs = New FileStream(P1S + "\$a2.emf", FileMode.Open, FileAccess.Read)
        Picture2.Image = Image.FromStream(fs)
        fs.Close()
    End Sub

End Class
