' Validates the section dimensions typed into the form before handing them to an external
' calculation program. It also holds the exit, cleanup and picture-click handlers. Optional inputs
' are read into shared fields and mirrored into row Nr_rys of Taw. The inputs then pass a fixed
' chain of ratio checks, chosen by TypProf; the first failure sets Iblad2 and jumps to label 100,
' which shows a single message. On success Uklad is remapped and the configuration saved. Then the
' PZG_CP2 and optional PZG_Tplus dialogs run, PZG2.exe is started, and the first value it writes
' to PZG_ZGI.txt decides whether the results window opens. Kontynuacja is the shared flag that
' called routines and dialogs clear to stop the flow.
Imports System.IO
Partial Public Class PZG_Dane
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' kom and war get their text from Jezyk: 0, 1 or 2. Any other value leaves them Nothing, so
    ''' the message title and clause label would lack that word.
    ''' </summary>
    Private Sub cmdOblicz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOblicz.Click
        Dim kom As String
        Dim war As String
        Select Case Jezyk
            Case 0
                kom = "UWAGA"
                war = "Warunek"
            Case 1
                kom = "Problem"
                war = "Clause"
            Case 2
                kom = "Внимание"
                war = "Формула"
        End Select
        ' Iblad2 is reset so that the message built at label 100 reflects only this run's first
        ' failed check.
        Iblad2 = 0
        Dim txtprz As String
        H = CzytajSng(Text4_1.Text)
        B = CzytajSng(Text4_2.Text)
        ' D defaults to 0 when its box is not active, which makes the D > 0 checks below skip. In
        ' Taw the columns are 1 H, 2 B, 3 D, 4 EE, 5 F, 6 GG, 7 R, 8 t, 9 c and 10 the angle in
        ' degrees.
        D = 0
        If T4(3) = True Then D = CzytajSng(Text4_3.Text) : Taw(Nr_rys, 3) = D
        If T4(4) = True Then
            ' For drawings 0, 3 and 6, EE is neither read nor stored, so it keeps whatever value
            ' it already had.
            If Nr_rys = 0 Or Nr_rys = 3 Or Nr_rys = 6 Then
            Else
                EE = CzytajSng(Text4_4.Text) : Taw(Nr_rys, 4) = EE
            End If
        End If
        If T4(5) = True Then F = CzytajSng(Text4_5.Text) : Taw(Nr_rys, 5) = F
        If T4(6) = True Then GG = CzytajSng(Text4_6.Text) : Taw(Nr_rys, 6) = GG
        R = CzytajSng(Text3_6.Text)
        t = CzytajSng(Text2_5.Text)
        If T4(7) = True Then c = CzytajSng(Text4_7.Text) : Taw(Nr_rys, 9) = c
        If T4(14) = True Then
            alfa_odg = CzytajSng(Text14.Text)
            ' Degrees become radians for the Cos and Sin calls in cases 12, 22 and 31; for
            ' example, 30 degrees gives about 0.5236.
            alfa_odr = Math.PI * alfa_odg / 180
            Taw(Nr_rys, 10) = alfa_odg
        End If

        Taw(Nr_rys, 1) = H : Taw(Nr_rys, 2) = B : Taw(Nr_rys, 7) = R : Taw(Nr_rys, 8) = t

        ' The exit handlers delete PZG_ZGI.txt only while Demover is True; it is cleared here,
        ' before Sprawdz_ROCK runs.
        Demover = False

        Call Sprawdz_ROCK()
        txtprz = ""
        ' The checks run in a fixed order, so only the first failure is reported. txtprz is passed
        ' with the compared values to Daj_rob, Daj_rob1 or Daj_rob2, and at label 100 it appears
        ' in parentheses.
        If t < 0.65 Then
            Iblad2 = 16
            Daj_rob(txtprz, t, "<", 0.65)
            GoTo 100
        End If
        ' B must be strictly below H; equality is also error 1, only with a different operator in
        ' the text.
        If B > H Then
            Iblad2 = 1
            txtprz = "B1="
            Daj_rob(txtprz, B, "> H=", H)
            GoTo 100
        ElseIf B = H Then
            Iblad2 = 1
            txtprz = "B1="
            Daj_rob(txtprz, B, "= H=", H)
            GoTo 100
        End If
        If D > 0 Then
            If D > H Then
                Iblad2 = 1
                txtprz = "B2="
                Daj_rob(txtprz, D, "> H=", H)
                GoTo 100
            ElseIf D = H Then
                Iblad2 = 1
                txtprz = "B2="
                Daj_rob(txtprz, D, "= H=", H)
                GoTo 100
            End If
        End If

        ' The H/t limit of 233 is inclusive of failure: for example, H = 300 and t = 1.25 give
        ' 240, which raises error 8.
        If H / t > 233 Then
            Iblad2 = 8
            Daj_rob1(txtprz, H, t, "> ", 233)
            GoTo 100
        ElseIf H / t = 233 Then
            Iblad2 = 8
            Daj_rob1(txtprz, H, t, "= ", 233)
            GoTo 100
        End If
        ' Profile types 10, 11, 12, 20, 21, 22, 30 and 31 have their own checks; any other TypProf
        ' goes straight to the common R and L checks.
        Select Case TypProf

            'dwuteowniki
            'profile walcowane
            Case 10
                ' Because of ElseIf, D/t is tested only if B/t passes; a D of 0 gives a ratio of 0
                ' and passes.
                If B / t > 50 Then
                    Iblad2 = 6
                    Daj_rob1(txtprz, B, t, ">", 50)
                    GoTo 100
                ElseIf D / t > 50 Then
                    Iblad2 = 6
                    Daj_rob1(txtprz, D, t, ">", 50)
                    GoTo 100
                End If
            Case 11
                'profile spawane
                If B / t > 60 Then
                    Iblad2 = 7
                    Daj_rob1(txtprz, B, t, ">", 60)
                    GoTo 100
                ElseIf D / t > 60 Then
                    Iblad2 = 7
                    Daj_rob1(txtprz, D, t, ">", 60)
                    GoTo 100
                End If
                ' c/t must not exceed 20, and c/B then c/D must lie between 0.2 and 0.6. For
                ' example, B = 60 with c = 15 gives 0.25 and passes, while c = 40 gives 0.667 and
                ' raises error 12.
                cfakt = c
                If cfakt / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, cfakt, t, ">", 20)
                    GoTo 100
                ElseIf c / B < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, "<", 0.2)
                    GoTo 100
                ElseIf c / B > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, ">", 0.6)
                    GoTo 100
                ElseIf c / D < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, D, "<", 0.2)
                    GoTo 100
                ElseIf c / D > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, D, ">", 0.6)
                    GoTo 100
                End If
                ' If Rowne_polki leaves Kontynuacja False, the handler returns at once, without a
                ' message from label 100.
                Rowne_polki(B, D)
                If Kontynuacja = False Then Exit Sub
            Case 12
                'zbrojone na skos
                cfakt = c / Math.Cos(alfa_odr)
                If c / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, c, t, ">", 20)
                    GoTo 100
                End If
                bfakt = B - cfakt * Math.Sin(alfa_odr)
                If bfakt / t > 60 Then
                    Iblad2 = 7
                    Daj_rob1(txtprz, bfakt, t, ">", 60)
                    GoTo 100
                End If
                dfakt = D - cfakt * Math.Sin(alfa_odr)
                If dfakt / t > 60 Then
                    Iblad2 = 7
                    Daj_rob1(txtprz, dfakt, t, ">", 60)
                    GoTo 100
                ElseIf c / bfakt < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, bfakt, "<", 0.2)
                    GoTo 100
                ElseIf c / bfakt > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, bfakt, ">", 0.6)
                    GoTo 100
                ElseIf c / dfakt < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, dfakt, "<", 0.2)
                    GoTo 100
                ElseIf c / dfakt > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, dfakt, ">", 0.6)
                    GoTo 100
                End If
                Rowne_polki(B, D)
                If Kontynuacja = False Then Exit Sub
            Case 20
                'paski
                If B / t > 50 Then
                    Iblad2 = 6
                    Daj_rob1(txtprz, B, t, ">", 50)
                    GoTo 100
                End If
            ' Type 21 repeats the type 11 limits on B and c only, since D is not involved.
            Case 21
                If B / t > 60 Then
                    Iblad2 = 7
                    Daj_rob1(txtprz, B, t, ">", 60)
                    GoTo 100
                End If
                cfakt = c
                If cfakt / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, cfakt, t, ">", 20)
                    GoTo 100
                ElseIf c / B < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, "<", 0.2)
                    GoTo 100
                ElseIf c / B > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, ">", 0.6)
                    GoTo 100
                End If
                'rury
            Case 22
                ' This check builds no comparison text, so txtprz stays as set above. After it
                ' come B/t ≤ 90 and c/t ≤ 50; dfakt = D minus the projection of c must then
                ' satisfy dfakt/t ≤ 20 and dfakt/B in 0.2 to 0.6, and c/B must lie in 0.1 to 0.3.
                If 2 * D + 1 >= H Then
                    Iblad2 = 2
                    GoTo 100
                End If
                If B / t > 90 Then
                    Iblad2 = 9
                    Daj_rob1(txtprz, B, t, ">", 90)
                    GoTo 100
                End If
                cfakt = c / Math.Cos(alfa_odr)
                If c / t > 50 Then
                    Iblad2 = 10
                    Daj_rob1(txtprz, c, t, ">", 50)
                    GoTo 100
                End If
                dfakt = D - cfakt * Math.Sin(alfa_odr)
                If dfakt / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, dfakt, t, ">", 20)
                    GoTo 100
                ElseIf dfakt / B < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, dfakt, B, "<", 0.2)
                    GoTo 100
                ElseIf dfakt / B > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, dfakt, B, ">", 0.6)
                    GoTo 100
                ElseIf c / B < 0.1 Then
                    Iblad2 = 13
                    Daj_rob2(txtprz, c, B, "<", 0.1)
                    GoTo 100
                ElseIf c / B > 0.3 Then
                    Iblad2 = 13
                    Daj_rob2(txtprz, c, B, ">", 0.3)
                    GoTo 100
                End If

                'przetlaczane
            Case 30
                ' 2D + EE + 8 must stay below H; for example, D = 40 and EE = 20 give 108, so H =
                ' 100 raises error 3.
                If 2 * D + EE + 8 >= H Then
                    Iblad2 = 3
                    Daj_rob(txtprz, 2 * D + EE + 8, ">=", H)
                    GoTo 100
                End If
                If B / t > 90 Then
                    Iblad2 = 9
                    Daj_rob1(txtprz, B, t, ">", 90)
                    GoTo 100
                End If
                cfakt = c

                If cfakt / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, cfakt, t, ">", 20)
                    GoTo 100
                ElseIf c / B < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, "<", 0.2)
                    GoTo 100
                ElseIf c / B > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, c, B, ">", 0.6)
                    GoTo 100
                End If

            Case 31
                'przetlaczane z polkami pochylymi
                If 2 * D + EE + 8 >= H Then
                    Iblad2 = 3
                    Daj_rob(txtprz, 2 * D + EE + 8, ">=", H)
                    GoTo 100
                End If
                ' Type 31 also needs 2GG + 1 below H. Its reduced width dfakt is taken from GG,
                ' not D, and a dfakt/t above 60 raises error 11.
                If 2 * GG + 1 >= H Then
                    Iblad2 = 2
                    Daj_rob(txtprz, 2 * GG + 1, ">=", H)
                    GoTo 100
                End If
                cfakt = c / Math.Cos(alfa_odr)
                If c / t > 20 Then
                    Iblad2 = 14
                    Daj_rob1(txtprz, c, t, ">", 20)
                    GoTo 100
                End If
                dfakt = GG - cfakt * Math.Sin(alfa_odr)
                If dfakt / t > 60 Then
                    Iblad2 = 11
                    Daj_rob1(txtprz, dfakt, t, ">", 60)
                    GoTo 100
                ElseIf dfakt / B < 0.2 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, dfakt, B, "<", 0.2)
                    GoTo 100
                ElseIf dfakt / B > 0.6 Then
                    Iblad2 = 12
                    Daj_rob2(txtprz, dfakt, B, ">", 0.6)
                    GoTo 100
                ElseIf c / B < 0.1 Then
                    Iblad2 = 13
                    Daj_rob2(txtprz, c, B, "<", 0.1)
                    GoTo 100
                ElseIf c / B > 0.3 Then
                    Iblad2 = 13
                    Daj_rob2(txtprz, c, B, ">", 0.3)
                    GoTo 100
                End If
        End Select

        ' R must exceed t/2 and not exceed 8400·t/fyb; for example, t = 1 and fyb = 350 give a
        ' limit of 24, so R = 25 raises error 5.
        If R <= t / 2 Then
            Iblad2 = 4
            GoTo 100
        End If
        If R > 8400 * t / fyb Then
            Iblad2 = 5
            GoTo 100
        End If
        ' A failure in Czytaj_ekr is reported through the PZG_Blad dialog instead of the message
        ' at label 100.
        Call Czytaj_ekr()
        If Kontynuacja = False Then
            PZG_Blad.ShowDialog()
            Exit Sub
        End If
        ' The message for error 15 carries neither a clause reference nor txtprz.
        If L < 3 Or L > 12 Then
            Iblad2 = 15
            GoTo 100
        End If

        ' For types below 19, layouts 1–4 are shifted to 5–8; for types above 19, 5–8 go back to
        ' 1–4 and 9, 10, 11, 12 become 2, 3, 4, 1. For example, Uklad 10 with TypProf 30 becomes
        ' 3. Uklad 0 and TypProf 19 are left unchanged.
        If TypProf < 19 And Uklad > 0 Then
            If Uklad < 5 Then
                Uklad = Uklad + 4
            End If
        End If
        If TypProf > 19 And Uklad > 0 Then
            Select Case Uklad
                Case 5 To 8
                    Uklad = Uklad - 4
                Case 9
                    Uklad = 2
                Case 10
                    Uklad = 3
                Case 11
                    Uklad = 4
                Case 12
                    Uklad = 1
            End Select
        End If

        Call Zapisz_cfg()
        tbl = t : hbl = H
        PZG_Tarcza.ZapiszT_cfg()
        ' Kontynuacja and BladStyl are reset so that only PZG_CP2 decides the outcome; PZG_Blad is
        ' shown only when that dialog stops the flow with a non-zero BladStyl.
        Kontynuacja = True : BladStyl = 0
        PZG_CP2.ShowDialog()
        If Kontynuacja = False Then
            If BladStyl <> 0 Then
                PZG_Blad.ShowDialog()
            End If
            GoTo 101
        End If
        Dim retval As Integer
        'tplus
        If tplusjest = True Then
            Kontynuacja = True
            PZG_Tplus.ShowDialog()
            If Kontynuacja = False Then GoTo 101
            ' The configuration is saved again so that changes made in PZG_Tplus reach the engine.
            Call Zapisz_cfg()
        End If
        ' Shell runs PZG2.exe from P1S with argument PZ in a hidden window and waits up to 10000
        ' ms; it returns 0 when the program has finished, otherwise its process ID.
        retval = Shell("""" & P1S & "\PZG2.exe"" ""PZ""", 0, True, 10000)
        ' The first value in PZG_ZGI.txt is the engine's status. A negative value aborts silently,
        ' zero shows MsgBl(17), and a positive value opens the results window. A non-zero retval
        ' means the engine is still running and the file is an older run's; that aborts silently too.
        If retval <> 0 Then Kontynuacja = False : GoTo 101
        FileOpen(1, P1S & "\PZG_ZGI.txt", OpenMode.Input)
        ' Finally closes file number 1 even when Input throws, although the exception still leaves
        ' the handler.
        Try
            Input(1, liczba)
        Finally
            FileClose(1)
        End Try
        If liczba < 0 Then
            Kontynuacja = False
            GoTo 101
        ElseIf liczba = 0 Then
            MsgBox(MsgBl(17), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "NosPla  -  " & kom)
            GoTo 101
        Else
            NosPla_Wyniki.Show()
            ' The form is hidden, not closed, so its Disposed cleanup does not run while the
            ' results window is open.
            Visible = False : Exit Sub
        End If
100:    Nr_zakladki = 3
        Select Case Iblad2
            Case 1 To 4
                Msg = MsgBl(Iblad2) & " (" & txtprz & ")"
            Case 5
                Msg = MsgBl(Iblad2) & vbCr & "[p.5.1(6)] (" & txtprz & ")"
            Case 8
                Msg = MsgBl(Iblad2) & vbCr & "[p.10.1.1(1)] (" & txtprz & ")"
            Case 6, 7, 9, 10, 11
                Msg = MsgBl(Iblad2) & vbCr & "[Tabl. 5.1] (" & txtprz & ")"
            Case 12
                Msg = MsgBl(Iblad2) & vbCr & "[" & war & " (5.2a)] (" & txtprz & ")"
            Case 13
                Msg = MsgBl(Iblad2) & vbCr & "[" & war & " (5.2b)] (" & txtprz & ")"
            Case 14
                Msg = MsgBl(Iblad2) & vbCr & "[p.10.1.1(1)] (" & txtprz & ")"
            Case 15
                Msg = MsgBl(Iblad2)
            Case 16
                Msg = MsgBl(Iblad2) & vbCr & "[p.3.2.4(1)] (" & txtprz & ")"
        End Select
        ' The title carries kom in the chosen language; control then falls through to label 101
        ' and the handler ends.
        MsgBox(Msg, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "NosPla  - " & kom)
101:
    End Sub

    Private Sub cmdKoniec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKoniec.Click
        ' The configuration is saved and the working bitmaps in P1S removed before Dispose, which
        ' raises Disposed and repeats these steps.
        Call Zapisz_cfg()
        If IO.File.Exists(P1S & "\PZGrys1.bmp") Then Kill(P1S & "\PZGrys1.bmp")
        If IO.File.Exists(P1S & "\PZGrys2.bmp") Then Kill(P1S & "\PZGrys2.bmp")
        If IO.File.Exists(P1S & "\PZGrys3.bmp") Then Kill(P1S & "\PZGrys3.bmp")
        If IO.File.Exists(P1S & "\CPrysrob.bmp") Then Kill(P1S & "\CPrysrob.bmp")
        If Demover = True Then
            If IO.File.Exists(P1S & "\PZG_ZGI.txt") Then Kill(P1S & "\PZG_ZGI.txt")
        End If
        Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on Disposed, and cmdKoniec also disposes, so cleanup can run twice. The Exists
    ''' checks stop Kill from throwing on the second pass. It must not dispose or close the form
    ''' again: Mono raises Disposed on every Dispose, which would recurse.
    ''' </summary>
    Private Sub PZG_Dane_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Both exits end here (the results window's through Application.Exit). The dialogs are
        ' disposed now, so that Mono's finalizer does not do it later, laying out a dialog that
        ' still owns its message after its pictures are gone.
        PZG_Blad = Nothing : PZG_CP2 = Nothing : PZG_Tarcza = Nothing : PZG_Tplus = Nothing
        PZG_Tytul = Nothing : PZG_ZB1B2 = Nothing : PZG_Zaklad = Nothing
        Call Zapisz_cfg()
        If IO.File.Exists(P1S & "\PZGrys1.bmp") Then Kill(P1S & "\PZGrys1.bmp")
        If IO.File.Exists(P1S & "\PZGrys2.bmp") Then Kill(P1S & "\PZGrys2.bmp")
        If IO.File.Exists(P1S & "\PZGrys3.bmp") Then Kill(P1S & "\PZGrys3.bmp")
        If IO.File.Exists(P1S & "\CPrysrob.bmp") Then Kill(P1S & "\CPrysrob.bmp")
        If Demover = True Then
            If IO.File.Exists(P1S & "\PZG_ZGI.txt") Then Kill(P1S & "\PZG_ZGI.txt")
        End If
    End Sub

    Private Sub Picture5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Picture5_0.Click, Picture5_00.Click, Picture5_90.Click, Picture5_7.Click, Picture5_40.Click, Picture5_4.Click, Picture5_6.Click, _
        Picture5_8.Click, Picture5_30.Click, Picture5_3.Click, Picture5_5.Click, Picture5_2.Click, Picture5_9.Click, Picture5_10.Click, _
        Picture5_20.Click, Picture5_1.Click
        Dim zr As Control = CType(sender, Control)
        ' The Tag of each clicked picture holds an index into OpU, so clicking the picture checks
        ' the matching option; the Tag must convert to an Integer.
        Dim nr As Integer = zr.Tag
        OpU(nr).Checked = True
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True; the base Dispose sits in Finally so
        ' it runs even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
