' Sets up and reads back the input form for one purlin calculation. On load it files the designer
' controls into indexed arrays, then runs Czytaj_cfg, PZG_Tarcza.CzytajT_cfg, the licence check,
' the Z_Zakl.dan writer and the message loader. It then shows only the profile picture, layout
' choices and dimension boxes that match TypProf and Uklad, and fills the boxes from shared
' values. Czytaj_ekr later parses the boxes back, stores them in row Nr_rys of Taw, saves the
' chosen pictures as bitmaps, sets Teznik through Tezniki and checks ranges. It reports the
' outcome in Kontynuacja and BladStyl, and because the arrays are filled only in Load, every other
' method needs Load to have run first.
Partial Public Class PZG_Dane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Profile pictures indexed by Nr_rys, using slots 0 to 7; slot 8 is never filled.
    ''' </summary>
    Private P_1(8) As PictureBox
    ''' <summary>
    ''' Pictures in step with P_1 by the same Nr_rys index; only the one for the current profile is
    ''' shown, and Czytaj_ekr saves it as PZGrys1.bmp.
    ''' </summary>
    Private P_9(8) As PictureBox
    ''' <summary>
    ''' Layout pictures: slots 0 to 10 form one group and 11 to 15 the other, chosen by Nr_rys; slot
    ''' 16 is never filled.
    ''' </summary>
    Private P_5(16) As PictureBox
    ''' <summary>
    ''' Indexed by Index_Stali; only slots 0 to 4 are filled.
    ''' </summary>
    Private Op1(6) As RadioButton
    Private OpU(11) As RadioButton
    ''' <summary>
    ''' Only slots 7 to 9 and 15 to 21 are filled; other indices hold Nothing.
    ''' </summary>
    Private Lb3(21) As Label
    Private Lb4(7) As Label
    ''' <summary>
    ''' Slot 0 is never filled; slot 1 is the first box.
    ''' </summary>
    Private Tx4(7) As TextBox
    ''' <summary>
    ''' Flags set to True for each dimension box shown for the current TypProf, using the same index
    ''' as Tx4 (2 to 7) plus 14 for Text14.
    ''' </summary>
    Private T4(14) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PZG_Dane_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Z_Zakl.dan, the PZGrys bitmaps and the licence file are all read or written in this
        ' folder.
        P1S = Application.StartupPath


        P2S = P1S


        P_1(3) = Picture1_3
        P_1(4) = Picture1_4
        P_1(0) = Picture1_0
        P_1(1) = Picture1_1
        P_1(2) = Picture1_2

        P_1(6) = Picture1_6
        P_1(7) = Picture1_7
        P_1(5) = Picture1_5
        P_9(3) = Picture9_1_3
        P_9(4) = Picture9_1_4
        P_9(0) = Picture9_1_0
        P_9(1) = Picture9_1_1
        P_9(2) = Picture9_1_2
        P_9(6) = Picture9_1_6
        P_9(7) = Picture9_1_7
        P_9(5) = Picture9_1_5
        Op1(0) = Option1_0
        Op1(1) = Option1_1
        Op1(2) = Option1_2
        Op1(3) = Option1_3
        Op1(4) = Option1_4

        OpU(0) = optUklad_0
        OpU(1) = optUklad_1
        OpU(2) = optUklad_2
        OpU(3) = optUklad_3
        OpU(4) = optUklad_4
        OpU(5) = optUklad_5
        OpU(6) = optUklad_6
        OpU(7) = optUklad_7
        OpU(8) = optUklad_8
        OpU(9) = optUklad_9
        OpU(10) = optUklad_10
        P_5(0) = Picture5_0
        P_5(1) = Picture5_1
        P_5(2) = Picture5_2
        P_5(3) = Picture5_3
        P_5(4) = Picture5_4
        P_5(5) = Picture5_5
        P_5(6) = Picture5_6
        P_5(7) = Picture5_7
        P_5(8) = Picture5_8
        P_5(9) = Picture5_9
        P_5(10) = Picture5_90

        P_5(11) = Picture5_00
        P_5(12) = Picture5_10
        P_5(13) = Picture5_20
        P_5(14) = Picture5_30
        P_5(15) = Picture5_40
        Lb3(7) = Label3_7
        Lb3(8) = Label3_8
        Lb3(9) = Label3_9
        Lb3(15) = Label3_15
        Lb3(16) = Label3_16
        Lb3(17) = Label3_17
        Lb3(18) = Label3_18
        Lb3(19) = Label3_19
        Lb3(20) = Label3_20
        Lb3(21) = Label3_21
        Lb4(0) = Label4_0
        Lb4(1) = Label4_1
        Lb4(2) = Label4_2
        Lb4(3) = Label4_3
        Lb4(4) = Label4_4
        Lb4(5) = Label4_5
        Lb4(6) = Label4_6
        Tx4(1) = Text4_1
        Tx4(2) = Text4_2
        Tx4(3) = Text4_3
        Tx4(4) = Text4_4
        Tx4(5) = Text4_5
        Tx4(6) = Text4_6
        Tx4(7) = Text4_7
        ' All loading runs before the TypProf, Uklad and Index_Stali branches below, which read
        ' those shared values.
        Czytaj_cfg()
        PZG_Tarcza.CzytajT_cfg()
        Spraw_lic()
        Utworz_Z_Zakl()

        ' Napisy reads Msgtxt, so Czytaj_Msg has to run before it.
        Czytaj_Msg()
        Napisy()

        ' Index_Stali must be 0 to 4: slots 5 and 6 are Nothing and larger values fall outside the
        ' array.
        Op1(Index_Stali).Checked = True
        For x As Integer = 0 To 7

            P_9(x).Visible = False
        Next
        For x As Integer = 1 To 14
            T4(x) = False
        Next

        ' Resets the optional dimension rows to hidden; Tx4(1) with Lb4(0) and Lb3(15) stay
        ' visible for every profile type.
        For x As Integer = 1 To 5
            Lb4(x).Visible = False
            Tx4(x + 1).Visible = False
            Lb3(15 + x).Visible = False
        Next

        Label18.Visible = False
        Label19.Visible = False
        Text14.Visible = False
        Lb3(9).Visible = False
        Lb4(6).Visible = False
        Tx4(7).Visible = False
        Lb3(21).Visible = False
        Userteznik = 0
        ' Each case sets the picture index Nr_rys, Nr_rysW, cjest and alfajest, then shows the
        ' dimension rows for that profile and flags them in T4. For example, TypProf 20 shows only
        ' B in Tx4(2). A TypProf not listed leaves Nr_rys at its earlier value.
        Select Case TypProf
            Case 10
                Nr_rys = 3
                Nr_rysW = 1
                cjest = False
                alfajest = False

                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
            Case 11
                Nr_rys = 0
                Nr_rysW = 2
                cjest = True
                alfajest = False

                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 12
                Nr_rys = 6
                Nr_rysW = 3
                cjest = True
                alfajest = True

                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
            Case 20
                Nr_rys = 4
                Nr_rysW = 4
                cjest = False
                alfajest = False

                Lb4(1).Text = "B ="
                Lb4(1).Visible = True
                Tx4(2).Visible = True
                T4(2) = True
                Lb3(16).Visible = True
            Case 21
                Nr_rys = 1
                Nr_rysW = 5
                cjest = True
                alfajest = False

                Lb4(1).Text = "B ="
                Lb4(1).Visible = True
                Tx4(2).Visible = True
                T4(2) = True
                Lb3(16).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 22
                Nr_rys = 7
                Nr_rysW = 6
                cjest = True
                alfajest = True

                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
            Case 30
                Nr_rys = 2
                Nr_rysW = 7
                cjest = True
                alfajest = False

                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="


                ' Cases 30 and 31 reveal consecutive rows in loops: 30 shows Tx4(2) to Tx4(5) and
                ' 31 adds Tx4(6).
                For x As Integer = 1 To 4
                    Lb4(x).Visible = True

                Next
                For x As Integer = 2 To 5
                    Tx4(x).Visible = True
                    T4(x) = True
                Next
                For x As Integer = 16 To 19
                    Lb3(x).Visible = True
                Next
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 31
                Nr_rys = 5
                Nr_rysW = 8
                cjest = True
                alfajest = True

                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="

                For x As Integer = 1 To 5
                    Lb4(x).Visible = True

                Next
                For x As Integer = 2 To 6
                    Tx4(x).Visible = True
                    T4(x) = True
                Next
                For x As Integer = 16 To 20
                    Lb3(x).Visible = True
                Next
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
        End Select
        ' The chosen profile picture is marked by its 3D border.
        P_1(Nr_rys).BorderStyle = BorderStyle.Fixed3D

        P_9(Nr_rys).Visible = True
        For x As Integer = 0 To 15
            P_5(x).Visible = False
        Next
        For x As Integer = 0 To 10
            OpU(x).Visible = False
        Next
        ' Nr_rys 0, 3 and 6 (TypProf 11, 10 and 12) offer eleven layouts with pictures 0 to 10;
        ' all other profiles offer five with pictures 11 to 15.
        Select Case Nr_rys
            Case 0, 3, 6
                For x As Integer = 0 To 10
                    P_5(x).Visible = True
                Next
                For x As Integer = 0 To 10
                    OpU(x).Visible = True
                Next
            Case Else
                For x As Integer = 11 To 15
                    P_5(x).Visible = True
                Next
                For x As Integer = 0 To 4
                    OpU(x).Visible = True
                Next

        End Select
        ' Uklad 0 to 4 maps to OpU(Uklad) and P_5(Uklad+11); Uklad 5 to 14 maps to OpU(Uklad-4)
        ' and P_5(Uklad-4). For example, Uklad 7 gives OpU(3) and P_5(3). Any other Uklad selects
        ' nothing.
        Select Case Uklad
            Case 0 To 4
                OpU(Uklad).Checked = True
                P_5(Uklad + 11).BorderStyle = BorderStyle.Fixed3D
            Case 5 To 14
                OpU(Uklad - 4).Checked = True
                P_5(Uklad - 4).BorderStyle = BorderStyle.Fixed3D
        End Select
        Tx4(1).Text = Format(H, "####0.0")
        Tx4(2).Text = Format(B, "####0.0")
        Tx4(3).Text = Format(D, "####0.0")
        Tx4(4).Text = Format(EE, "####0.0")
        Tx4(5).Text = Format(F, "####0.0")
        Tx4(6).Text = Format(GG, "####0.0")
        Text3_6.Text = Format(R, "###0.00")
        Text2_5.Text = Format(t, "##0.00")

        Tx4(7).Text = Format(c, "####0.0")
        Text14.Text = Format(alfa_odg, "##0.0")

        ' Only k1016 values 2 and 4 pick an option and its picture; other values leave the
        ' designer state.
        Select Case k1016
            Case 2
                Option2_0.Checked = True
                Picture3.Visible = False
                Picture30.Visible = True
            Case 4
                Option2_1.Checked = True
                Picture30.Visible = False
                Picture3.Visible = True
        End Select
        Napisy()
        Text3_0.Text = Nagl4
        Text4_0.Text = Nagl6
        Text1_0.Text = Format(L, "##0.000")
        Text1_1.Text = Format(a, "##0.000")
        Text2_0.Text = Format(W, "##0.000")
        Text2_1.Text = Format(Qd, "##0.000")
        Text2_2.Text = Format(N, "##0.00")
        Text2_3.Text = Format(qL200, "##0.000")
        Text2_4.Text = Format(QdN, "##0.000")
        ' Applies the flag border and title texts for Jezyk, then reloads messages and captions.
        Adapta()

    End Sub

    ''' <summary>
    ''' Clears all three language-flag borders, then raises only the one for Jezyk. Jezyk 3 or any
    ''' other value leaves no flag marked and the titles unchanged, but still reloads the messages.
    ''' </summary>
    Private Sub Adapta()
        Picture2_0.BorderStyle = BorderStyle.None
        Picture2_1.BorderStyle = BorderStyle.None
        Picture2_2.BorderStyle = BorderStyle.None
        Select Case Jezyk

            Case 0

                Picture2_0.BorderStyle = BorderStyle.Fixed3D


                Label1.Text = "NOŚNOŚĆ PŁATWI"
                Label2.Text = "CIENKOŚCIENNYCH"
                Label4.Text = "wer. 1.5.0"

            Case 1

                Picture2_1.BorderStyle = BorderStyle.Fixed3D

                Label1.Text = "COLD_FORMED"
                Label2.Text = "PURLINS"
                Label4.Text = "rev. 1.5.0"

            Case 2

                Picture2_2.BorderStyle = BorderStyle.Fixed3D

                Label1.Text = "ТОНКОСТЕННЫЕ"
                Label2.Text = "ПРОГОНЫ"
                Label4.Text = "вер. 1.5.0"

            Case 3

        End Select
        Czytaj_Msg()
        Napisy()
    End Sub
    ''' <summary>
    ''' Fills Zak(1) to Zak(11) with fixed values and overwrites Z_Zakl.dan with them: one value,
    ''' then two lines of three, then a line of four whose last value has three decimals. File
    ''' number 1 must not be open elsewhere, or FileOpen fails.
    ''' </summary>
    Private Sub Utworz_Z_Zakl()
        Zak(1) = 0.15
        Zak(2) = 0.1
        Zak(3) = 0.15
        Zak(4) = 0.1
        Zak(5) = 0.1
        Zak(6) = 0.15
        Zak(7) = 0.1
        Zak(8) = 0.15
        Zak(9) = 0.15
        Zak(10) = 0.1
        Zak(11) = 0.025

        FileOpen(1, P1S & "\Z_Zakl.dan", OpenMode.Output)
        Print(1, NaszFor(Zak(1), "#0.00") & vbCrLf)
        Print(1, NaszFor(Zak(2), "#0.00") & "  " & NaszFor(Zak(3), "#0.00") & "  " & NaszFor(Zak(4), "#0.00") & vbCrLf)
        Print(1, NaszFor(Zak(5), "#0.00") & "  " & NaszFor(Zak(6), "#0.00") & "  " & NaszFor(Zak(7), "#0.00") & vbCrLf)
        Print(1, NaszFor(Zak(8), "#0.00") & "  " & NaszFor(Zak(9), "#0.00") & "  " & NaszFor(Zak(10), "#0.00") & "  " & NaszFor(Zak(11), "#0.000") & vbCrLf)

        FileClose(1)
    End Sub

    ''' <summary>
    ''' Flanges count as equal when their widths differ by less than t + 1. For example, B1 = 60, B2
    ''' = 62 and t = 1.5 give 2 &lt; 2.5, so the PZG_ZB1B2 dialog opens. Kontynuacja is set to True
    ''' only in the other branch.
    ''' </summary>
    Private Sub Rowne_polki(ByVal B1 As Single, ByVal B2 As Single)
        If Math.Abs(B1 - B2) < t + 1 Then
            PZG_ZB1B2.ShowDialog()
        Else

            Kontynuacja = True
        End If
    End Sub
    ''' <summary>
    ''' Copies Msgtxt entries 1 to 10 and 12 to 19 into captions; entry 11 is not used here.
    ''' </summary>
    Private Sub Napisy()
        Picture8_0.Text = Msgtxt(9)
        Picture8_1.Text = Msgtxt(10)
        SSTab1.Text = Msgtxt(1)

        SSTab2.Text = Msgtxt(2)
        SSTab3.Text = Msgtxt(3)
        SSTab4.Text = Msgtxt(4)
        SSTab5.Text = Msgtxt(5)
        SSTab6.Text = Msgtxt(6)
        Frame1.Text = Msgtxt(7)
        Frame2.Text = Msgtxt(8)
        frmStal.Text = Msgtxt(12)
        Option2_0.Text = Msgtxt(13)
        Option2_1.Text = Msgtxt(14)
        Label2_10.Text = Msgtxt(15)

        Label2_11.Text = Msgtxt(16)
        Label18.Text = Msgtxt(17)
        cmdOblicz.Text = Msgtxt(18)
        cmdKoniec.Text = Msgtxt(19)
    End Sub
    Private Sub Czytaj_ekr()

        ' Any failed CSng conversion jumps to L0.
        On Error GoTo L0

        ' CSng parses with the current culture; text that does not parse raises error 13, which L0
        ' treats as a data error.
        L = CSng(Text1_0.Text)
        a = CSng(Text1_1.Text)
        W = CSng(Text2_0.Text)
        Qd = CSng(Text2_1.Text)

        QdN = CSng(Text2_4.Text)
        N = CSng(Text2_2.Text)
        qL200 = CSng(Text2_3.Text)
        Nagl4 = Text3_0.Text
        Nagl6 = Text4_0.Text

        ' Keeps this calculation's inputs in row Nr_rys of Taw, columns 11 to 17.
        Taw(Nr_rys, 11) = L
        Taw(Nr_rys, 12) = a
        Taw(Nr_rys, 13) = W
        Taw(Nr_rys, 14) = Qd
        Taw(Nr_rys, 15) = QdN
        Taw(Nr_rys, 16) = N
        Taw(Nr_rys, 17) = qL200

        P_9(Nr_rys).Image.Save(P1S & "\PZGrys1.bmp", System.Drawing.Imaging.ImageFormat.Bmp)

        ' Uses the same Uklad-to-picture mapping as Load, so the saved bitmap is the highlighted
        ' layout.
        Select Case Uklad
            Case 0 To 4
                P_5(Uklad + 11).Image.Save(P1S & "\PZGrys2.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            Case 5 To 14
                P_5(Uklad - 4).Image.Save(P1S & "\PZGrys2.bmp", System.Drawing.Imaging.ImageFormat.Bmp)

        End Select
        ' Runs after L is read, because Tezniki derives Teznik from it.
        Tezniki()
        tplusjest = False
        ' tplusjest becomes True only for TypProf below 19 combined with Uklad 9 to 11.
        Select Case TypProf
            Case Is < 19
                Select Case Uklad
                    Case 9 To 11
                        tplusjest = True
                End Select
            Case Else

        End Select

        ' The checks run in order and the first failure sets its BladStyl code and returns. For
        ' example, N = -13 gives |N| = 13 > 12.5, so BladStyl is 2. The a limits are inclusive, so
        ' 0.5 and 3.5 pass.
        Kontynuacja = True

        BladStyl = 0
        If Math.Abs(N) > 12.5 Then
            BladStyl = 2
            Kontynuacja = False
            Exit Sub
        End If
        If a < 0.5 Or a > 3.5 Then
            BladStyl = 3
            Kontynuacja = False
            Exit Sub
        End If

        ' Applies only to TypProf 20 to 28 with Uklad 0: a span L above 9 fails with BladStyl 4.
        If TypProf > 19 And TypProf < 29 Then
            If Uklad = 0 Then
                If L > 9 Then
                    BladStyl = 4
                    Kontynuacja = False
                    Exit Sub

                End If
            End If
        End If
        Exit Sub

L0:
        ' Error 13 falls through to BladStyl 1 and the PZG_Blad dialog. Any other error shows its
        ' number and returns with Kontynuacja False and BladStyl unchanged.
        Select Case Err.Number

            Case 13


            Case Else
                MsgBox(MsgBl(22) & Format(Err.Number, ""), MsgBoxStyle.Critical, "NosPla   -   UWAGA")

                Kontynuacja = False
                Exit Sub
        End Select

        BladStyl = 1
        Kontynuacja = False
        PZG_Blad.ShowDialog()
        Exit Sub


    End Sub
    ''' <summary>
    ''' Each later threshold test overwrites the earlier result, so Teznik is the count of
    ''' thresholds L exceeds. For example, TypProf 21, Uklad 2 and L = 7 give 1 (above 1.8), then 2
    ''' (above 4.2), then 3 (above 6), and L is not above 9, so Teznik is 3. Pairs not listed, such
    ''' as TypProf 12 with Uklad 2, keep 0.
    ''' </summary>
    Private Sub Tezniki()
        Teznik = 0
        Select Case TypProf
            ' TypProf up to 12 and from 30 up use thresholds 4.2, 6 and 9; the TypProf values
            ' between use 1.8, 4.2, 6 and 9. The highest threshold applies only to multi-span
            ' layouts.
            Case Is <= 12

                Select Case Uklad
                    Case 0
                        Teznik = 0
                        If L > 4.2 Then
                            Teznik = 1

                        End If
                        If L > 6 Then
                            Teznik = 2

                        End If
                    Case 5 To 14
                        Teznik = 0
                        If L > 4.2 Then

                            Teznik = 1
                        End If
                        If L > 6 Then
                            Teznik = 2
                        End If
                        If L > 9 Then
                            Teznik = 3
                        End If
                End Select
            Case Is >= 30
                Select Case Uklad
                    Case 0
                        Teznik = 0
                        If L > 4.2 Then
                            Teznik = 1
                        End If
                        If L > 6 Then
                            Teznik = 2
                        End If
                    Case 1 To 4
                        Teznik = 0
                        If L > 4.2 Then
                            Teznik = 1
                        End If
                        If L > 6 Then
                            Teznik = 2
                        End If
                        If L > 9 Then
                            Teznik = 3
                        End If


                End Select

            Case Else
                Select Case Uklad
                    Case 0


                        Teznik = 0
                        If L > 1.8 Then

                            Teznik = 1

                        End If
                        If L > 4.2 Then
                            Teznik = 2

                        End If
                        If L > 6 Then
                            Teznik = 3

                        End If
                    Case 1 To 4
                        Teznik = 0
                        If L > 1.8 Then

                            Teznik = 1
                        End If
                        If L > 4.2 Then
                            Teznik = 2
                        End If
                        If L > 6 Then
                            Teznik = 3
                        End If
                        If L > 9 Then
                            Teznik = 4
                        End If
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Reads PZG.lic from the startup folder: a name line, a character-code sum, twelve check
    ''' values, then S3, Dlug and Przes. It then checks the name against them. Any read error or
    ''' mismatch jumps to L1, which shows an error box; either way the sub returns and loading
    ''' continues.
    ''' </summary>
    Private Sub Spraw_lic()
        Dim UzC(12) As Single
        Dim Suma As Single, S3 As Single, Dlug As Single
        Dim Indeks As Integer, Przes As Integer
        Dim Ucz As String
        On Error GoTo L1

        FileOpen(1, Application.StartupPath & "\PZG.lic", OpenMode.Input)
        UzS = LineInput(1)
        Input(1, Suma)
        For x As Integer = 1 To 12
            Input(1, UzC(x))
        Next
        Input(1, S3)
        Input(1, Dlug)
        Input(1, Przes)
        FileClose(1)
        ' Names longer than 62 characters are rejected before any sum is computed.
        If Len(UzS) > 62 Then GoTo L1
        Dim Suma1 As Single = 0
        Dim StrLenUz As Integer = Len(UzS)
        For x As Integer = 1 To StrLenUz
            Suma1 = Suma1 + Asc(Mid(UzS, x, 1))
        Next
        If Suma <> Suma1 Then GoTo L1

        Indeks = 0
        ' Compares pairs of character codes at positions 3 to 26 with UzC(1) to UzC(12). A name
        ' shorter than 26 characters makes Mid return an empty string, and Asc then raises an
        ' error that lands in L1.
        For x As Integer = 4 To 24 Step 4
            Indeks = Indeks + 1
            If Asc(Mid(UzS, x, 1)) + x <> UzC(Indeks) Then GoTo L1
            Indeks = Indeks + 1
            If Asc(Mid(UzS, x - 1, 1)) + Asc(Mid(UzS, x + 2, 1)) <> UzC(Indeks) Then GoTo L1
        Next

        If Asc(Mid(UzS, 5, 1)) + Przes <> S3 Then GoTo L1
        If Len(UzS) <> Dlug Then GoTo L1
        Exit Sub
L1:
        Select Case Jezyk
            Case 0
                Ucz = "Uszkodzona nazwa licencjobiorcy"

            Case 1
                Ucz = "Owner's name is dammaged"
            Case 2
                Ucz = "Owner's name is dammaged"
        End Select
        MessageBox.Show("Uszkodzona nazwa licencjobiorcy", "Cośś", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Appends to rob rather than replacing it. For example, L = 1.5, rel "&lt;" and P = 2 append
    ''' "1.50&lt;2.00", with the culture's decimal separator.
    ''' </summary>
    Private Sub Daj_rob(ByRef rob As String, ByVal L As Single, ByVal rel As String, ByVal P As Single)
        rob = rob & Format(L, "0.00") & rel & Format(P, "0.00")
    End Sub
    ''' <summary>
    ''' Replaces rob with "B/t", the relation and P rounded to a whole number.
    ''' </summary>
    Private Sub Daj_rob1(ByRef rob As String, ByVal B As Single, ByVal t As Single, ByVal rel As String, ByVal P As Single)
        rob = Format(B, "0.00") & "/" & Format(t, "0.00") & rel & Format(P, "0")
    End Sub
    ''' <summary>
    ''' Same as Daj_rob1, except P keeps one decimal.
    ''' </summary>
    Private Sub Daj_rob2(ByRef rob As String, ByVal B As Single, ByVal t As Single, ByVal rel As String, ByVal P As Single)
        rob = Format(B, "0.00") & "/" & Format(t, "0.00") & rel & Format(P, "0.0")
    End Sub

End Class
