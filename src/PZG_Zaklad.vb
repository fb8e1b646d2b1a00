''' <summary>
''' Shows editable values held in the shared Zak array, converted for display by the shared factor
''' L, and then checks, stores and saves them. On load, the Uklad value picks which one to four
''' input rows are shown, which Zak entries fill them, and which one picture appears. The OK handler
''' reads the same Zak entries back from the same rows and checks each against its range. If every
''' value passes, it rewrites Z_Zakl.dan under P1S with all eleven Zak values. Kontynuacja is set
''' for the caller: True after a successful save, False on Back or on any failed check.
''' </summary>
Public Class PZG_Zaklad
    'Zakład      REV. 14-06-2014
    Dim Lb1(4) As Label, Lb2(4) As Label, Tx1(4) As TextBox, Pc1(6) As PictureBox
    Private Sub PZG_Zaklad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer controls are mapped into arrays so the per-layout code below can address
        ' rows by number. Pc1 is not in name order: Pc1(3) is Picture4 and Pc1(5) is Picture5.
        Lb1(1) = Label1_0 : Lb1(2) = Label1_1 : Lb1(3) = Label1_2 : Lb1(4) = Label1_3
        Lb2(1) = Label2_0 : Lb2(2) = Label2_1 : Lb2(3) = Label2_2 : Lb2(4) = Label2_3
        Tx1(1) = Text1_0 : Tx1(2) = Text1_1 : Tx1(3) = Text1_2 : Tx1(4) = Text1_3
        Pc1(1) = Picture1 : Pc1(2) = Picture2 : Pc1(3) = Picture4 : Pc1(4) = Picture6
        Pc1(5) = Picture5 : Pc1(6) = Picture7

        Text = Msgtxt(69)

        Dim I As Integer, Gr As Integer, Ile1B As String, Ile2B As String
        Dim Sx0 As String = Msgtxt(68)
        cmdWroc.Text = Msgtxt(22)
        cmdOK.Text = "  " & Msgtxt(24)

        ' All four rows start hidden. Rows 1 to 3 get the Msgtxt(68) caption with their number
        ' appended, and row 4 gets its own caption, Msgtxt(70).
        For I = 1 To 4
            Lb1(I).Visible = False : Tx1(I).Visible = False : Lb2(I).Visible = False
            If I = 4 Then Lb1(I).Text = Msgtxt(70) Else Lb1(I).Text = Msgtxt(68) & Format(I, "0")
        Next I

        For I = 1 To 6
            Pc1(I).Visible = False
        Next I

        ' Each case shows only its own rows and sets Gr for the picture choice below. If Uklad
        ' matches no case, Gr stays 0, and no row or picture is shown.
        Select Case (Uklad)
            Case 5
                Lb1(1).Text = Sx0
                ' A stored value is shown as 1000*L*Zak. For example, with L = 1.5 and Zak(1) =
                ' 0.12, the box shows 180.
                Tx1(1).Text = NaszFor(1000.0! * L * Zak(1), "###0")
                ' The allowed range in millimetres is appended to whatever text Lb2 already holds,
                ' scaled by L. With L = 1.5, the label gains "150mm, max 300mm)".
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                Lb2(1).Text = Lb2(1).Text + Ile1B + Ile2B
                Lb1(1).Visible = True : Tx1(1).Visible = True : Lb2(1).Visible = True
                Gr = 1

            Case 6
                Tx1(1).Text = NaszFor(1000.0! * L * Zak(2), "###0")
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                Lb2(1).Text = Lb2(1).Text + Ile1B + Ile2B
                Lb1(1).Visible = True : Tx1(1).Visible = True : Lb2(1).Visible = True
                Tx1(2).Text = NaszFor(1000.0! * L * Zak(3), "###0")
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                Lb2(2).Text = Lb2(2).Text + Ile1B + Ile2B
                Lb1(2).Visible = True : Tx1(2).Visible = True : Lb2(2).Visible = True
                Gr = 2

            ' Row 1 here allows 50 to 180 times L, while rows 2 and 3 allow 100 to 200 times L.
            ' Row 3 reuses the strings just built for row 2. The fourth row, filled just below, is
            ' shown as 1000*Zak(11) with no L factor, matching the 5 to 50 check in cmdOK_Click.
            Case 7, 8
                Ile1B = NaszFor(50.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(180.0! * L, "###0#") + "mm)"
                Lb2(1).Text = Lb2(1).Text + Ile1B + Ile2B
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                Lb2(2).Text = Lb2(2).Text + Ile1B + Ile2B
                Lb2(3).Text = Lb2(3).Text + Ile1B + Ile2B
                For I = 1 To 3
                    Tx1(I).Text = NaszFor(1000.0! * L * Zak(7 + I), "###0")
                    Lb1(I).Visible = True : Tx1(I).Visible = True : Lb2(I).Visible = True
                Next I

                'Grubość spawania
                Tx1(4).Text = NaszFor(1000.0! * Zak(11), "###0")
                Lb1(4).Visible = True : Tx1(4).Visible = True : Lb2(4).Visible = True
                Gr = 6

            ' Rows 1 and 2 map to Zak(5) and Zak(6). Cases 10 and 11 add row 3, which maps to
            ' Zak(7). cmdOK_Click writes back to the same indices.
            Case 9
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                For I = 1 To 2
                    Tx1(I).Text = NaszFor(1000.0! * L * Zak(4 + I), "###0")
                    Lb2(I).Text = Lb2(I).Text + Ile1B + Ile2B
                    Lb1(I).Visible = True : Tx1(I).Visible = True : Lb2(I).Visible = True
                Next I
                Gr = 3

            Case 10, 11
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                For I = 1 To 3
                    Tx1(I).Text = NaszFor(1000.0! * L * Zak(4 + I), "###0")
                    Lb2(I).Text = Lb2(I).Text + Ile1B + Ile2B
                    Lb1(I).Visible = True : Tx1(I).Visible = True : Lb2(I).Visible = True
                Next I
                Gr = 5

            ' Uses Zak(4), the same slot cmdOK_Click fills for this layout.
            Case 12
                Lb1(1).Text = Sx0
                Tx1(1).Text = NaszFor(1000.0! * L * Zak(4), "###0")
                Ile1B = NaszFor(100.0! * L, "###0#") + "mm, max "
                Ile2B = NaszFor(200.0! * L, "###0#") + "mm)"
                Lb2(1).Text = Lb2(1).Text + Ile1B + Ile2B
                Lb1(1).Visible = True : Tx1(1).Visible = True : Lb2(1).Visible = True
                Gr = 7
        End Select

        For I = 1 To 4
            Pc1(I).Visible = False
        Next I
        ' Gr-to-picture mapping: 1→Pc1(1), 2→Pc1(2), 6→Pc1(3), 3→Pc1(4), 5→Pc1(5), 7→Pc1(6).
        Select Case (Gr)
            Case 1
                Pc1(1).Visible = True
            Case 2
                Pc1(2).Visible = True
            Case 6
                Pc1(3).Visible = True
            Case 3
                Pc1(4).Visible = True
            Case 5
                Pc1(5).Visible = True
            Case 7
                Pc1(6).Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Closing by Back leaves Zak untouched and writes no file. Kontynuacja is set to False so the
    ''' caller can tell that nothing was saved.
    ''' </summary>
    Private Sub cmdWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWroc.Click
        Kontynuacja = False
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim Bl1 As String = "", Bl2 As String = "", Bl3 As String = "", Bl4 As String = "", Gl_B As String = "  "
        Dim Sx As Single

        ' The flag starts True, and any failed check below clears it. Fields that pass still write
        ' their Zak entry, even when another field in the same layout fails.
        Kontynuacja = True
        Select Case (Uklad)
            Case 5 'S*
                ' The entry is divided by L and checked against 100 to 200, so the allowed typed
                ' range is 100*L to 200*L. For example, with L = 1.5, typing 180 gives Sx = 120,
                ' which passes and stores Zak(1) = 0.12, the inverse of the load formula.
                Sx = CzytajSng(Tx1(1).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    ' At most one of these two tests can be true, so Bl1 receives one message,
                    ' with the bound given in the same L-scaled units the user typed.
                    If Sx < 100 Then Bl1 = "z < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl1 = "z > " + Format$(200.0! * L, "0")
                Else
                    Zak(1) = Sx / 1000.0!
                End If

            Case 6 'S1* S2*
                Sx = CzytajSng(Tx1(1).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl1 = "z1 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl1 = "z1 > " + Format$(200.0! * L, "0")
                Else
                    Zak(2) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(2).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl2 = "z2 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl2 = "z2 > " + Format$(200.0! * L, "0")
                Else
                    Zak(3) = Sx / 1000.0!
                End If

            Case 7, 8 'S4* S5* S6* Sg=Zak(11)
                Sx = CzytajSng(Tx1(1).Text) / L
                ' The first row of layouts 7 and 8 uses the narrower 50 to 180 range, matching the
                ' label built on load.
                If Sx < 50.0! Or Sx > 180! Then
                    If Sx < 50.0! Then Bl1 = "z1 < " + Format$(50.0! * L, "0")
                    If Sx > 180.0! Then Bl1 = "z1 > " + Format$(180.0! * L, "0")
                    Kontynuacja = False
                Else
                    Zak(8) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(2).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl2 = "z2 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl2 = "z2 > " + Format$(200.0! * L, "0")
                Else
                    Zak(9) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(3).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl3 = "z3 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl3 = "z3 > " + Format$(200.0! * L, "0")
                Else
                    Zak(10) = Sx / 1000.0!
                End If
                ' This weld-thickness field is not divided by L. It must lie between 5 and 50, so
                ' typing 12 stores Zak(11) = 0.012.
                Sx = CzytajSng(Tx1(4).Text)
                If Sx < 5.0! Or Sx > 50! Then
                    Kontynuacja = False
                    If Sx < 5 Then Bl4 = "S < 5"
                    If Sx > 50.0! Then Bl4 = "S > 50"
                Else
                    Zak(11) = Sx / 1000.0!
                End If

            Case 9 'S4* S5*
                Sx = CzytajSng(Tx1(1).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl1 = "z1 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl1 = "z1 > " + Format$(200.0! * L, "0")
                Else
                    Zak(5) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(2).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl2 = "z2 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl2 = "z2 > " + Format$(200.0! * L, "0")
                Else
                    Zak(6) = Sx / 1000.0!
                End If

            Case 10, 11  'S4* S5* S6*
                Sx = CzytajSng(Tx1(1).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl1 = "z1 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl1 = "z1 > " + Format$(200.0! * L, "0")
                Else
                    Zak(5) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(2).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl2 = "z2 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl2 = "z2 > " + Format$(200.0! * L, "0")
                Else
                    Zak(6) = Sx / 1000.0!
                End If
                Sx = CzytajSng(Tx1(3).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl3 = "z3 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl3 = "z3 > " + Format$(200.0! * L, "0")
                Else
                    Zak(7) = Sx / 1000.0!
                End If

            Case 12 'S1*
                Sx = CzytajSng(Tx1(1).Text) / L
                If Sx < 100.0! Or Sx > 200! Then
                    Kontynuacja = False
                    If Sx < 100 Then Bl1 = "z1 < " + Format$(100.0! * L, "0")
                    If Sx > 200! Then Bl1 = "z1 > " + Format$(200.0! * L, "0")
                Else
                    Zak(4) = Sx / 1000.0!
                End If

        End Select

        ' The file is written only when every shown field passed. Its four lines hold Zak(1), then
        ' Zak(2) to Zak(4), then Zak(5) to Zak(7), then Zak(8) to Zak(11).
        If Kontynuacja = True Then
            ' Output mode replaces any existing file, and file number 1 must not already be open
            ' elsewhere when this runs.
            FileOpen(1, P1S + "\Z_Zakl.dan", OpenMode.Output)
            Print(1, NaszFor(Zak(1), "#0.00") & vbCrLf)
            Print(1, NaszFor(Zak(2), "#0.00") + "  " + NaszFor(Zak(3), "#0.00") + "  " + NaszFor(Zak(4), "#0.00") & vbCrLf)
            Print(1, NaszFor(Zak(5), "#0.00") + "  " + NaszFor(Zak(6), "#0.00") + "  " + NaszFor(Zak(7), "#0.00") & vbCrLf)
            ' Zak(11) gets three decimals because its range is 0.005 to 0.05. A value of 0.012
            ' would lose its last digit with the two-decimal format.
            Print(1, NaszFor(Zak(8), "#0.00") + "  " + NaszFor(Zak(9), "#0.00") + "  " + NaszFor(Zak(10), "#0.00") + "  " + NaszFor(Zak(11), "#0.000") & vbCrLf)
            FileClose(1)
            ' On success, the form closes and Kontynuacja stays True.
            Me.Close()
        Else
            Dim Blad As String
            ' The message collects every failing field, not just the first one, so the user can
            ' correct them all at once.
            Blad = MsgBl(19) + "  "
            If Bl1 <> "" Then
                Blad = Blad + Bl1
                ' Gl_B starts as plain spacing and becomes ", " after the first message, so later
                ' messages are comma-separated.
                Gl_B = ", "
            End If
            If Bl2 <> "" Then
                Blad = Blad + Gl_B + Bl2
                Gl_B = ", "
            End If
            If Bl3 <> "" Then
                Blad = Blad + Gl_B + Bl3
                Gl_B = ", "
            End If
            If Bl4 <> "" Then
                Blad = Blad + Gl_B + Bl4
                Gl_B = ", "
            End If
            ' The form stays open after the error box, so the user can edit the rejected fields
            ' and press OK again.
            MsgBox(Blad, MsgBoxStyle.Critical, "NosPla   -   UWAGA")
        End If
    End Sub
End Class
