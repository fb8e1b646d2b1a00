''' <summary>
''' Stand-in for the calculation program PZG2.exe. It reads PZG.cfg with the program's own
''' Czytaj_cfg and writes PZG_ZGI.txt from a single-span check of the gross section.
''' </summary>
Module PZG2
    Const E_stali As Double = 210000, G_stali As Double = 81000

    ' Mono hands over a path such as ".../net48\PZG2.exe", so the program's assembly beside it is
    ' not found by probing and is loaded from the mapped folder.
    ReadOnly Folder As String = IO.Path.GetDirectoryName(Replace(Reflection.Assembly.GetExecutingAssembly().Location, "\", "/"))

    Sub Main()
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(sender, e) Reflection.Assembly.LoadFrom(IO.Path.Combine(Folder, New Reflection.AssemblyName(e.Name).Name & ".exe"))
        Licz()
    End Sub

    Sub Licz()
        P1S = Folder
        Czytaj_cfg()
        ' Centreline widths: web, both flanges and, where the shape has them, both lips.
        Dim hw As Double = H - t, b1 As Double = B - t, b2 As Double = B - t, cl As Double = 0
        If TypProf >= 10 And TypProf <= 12 Then b2 = D - t
        Select Case TypProf
            Case 11, 12, 21, 22, 30, 31
                cl = c - t / 2
        End Select
        Dim Pole As Double = (hw + b1 + b2 + 2 * cl) * t
        ' Centroid height from the middle of the web, then I about the strong axis through it.
        Dim ys As Double = (b1 - b2) * t * hw / 2 / Pole
        Dim I As Double = t * hw ^ 3 / 12 + hw * t * ys ^ 2 _
            + b1 * t * (hw / 2 - ys) ^ 2 + b2 * t * (hw / 2 + ys) ^ 2 _
            + 2 * t * cl ^ 3 / 12 + cl * t * ((hw / 2 - cl / 2 - ys) ^ 2 + (hw / 2 - cl / 2 + ys) ^ 2)
        Dim Wel As Double = I / (H / 2)
        Dim Iz As Double = t * (b1 ^ 3 + b2 ^ 3) / 3 + cl * t * (b1 ^ 2 + b2 ^ 2) + hw * t ^ 3 / 12
        Dim It As Double = (hw + b1 + b2 + 2 * cl) * t ^ 3 / 3
        Dim MRd As Double = Wel * fyb, VRd As Double = H * t * fyb / Math.Sqrt(3), NRd As Double = Pole * fyb
        ' kN/m2 times the spacing a in m gives kN/m, which is N/mm; the span goes to mm.
        Dim Lmm As Double = L * 1000
        Dim TH As Double = 8 * MRd / Lmm ^ 2
        Dim M As Double = Qd * a * Lmm ^ 2 / 8 / MRd
        Dim V As Double = Qd * a * Lmm / 2 / VRd
        Dim Nw As Double = QdN * a * Lmm ^ 2 / 8 / MRd + N * 1000 / NRd
        Dim CF As Double = 5 * qL200 * a * Lmm ^ 4 / (384 * E_stali * I) / (Lmm / 200)
        Dim S_wym As Double = (G_stali * It + E_stali * Iz * Math.PI ^ 2 * 0.25 * H ^ 2 / Lmm ^ 2) * 70 / H ^ 2 / 1000

        FileOpen(1, P1S & "\PZG_ZGI.txt", OpenMode.Output)
        PrintLine(1, NaszFor(TH, "0.0000") & ", " & NaszFor(CF, "0.0000") & ", " & NaszFor(Nw, "0.0000") & ", " _
                  & NaszFor(M, "0.0000") & ", " & NaszFor(V, "0.0000") & "   TH CF Nw M V")
        PrintLine(1, NaszFor(S_wym, "0.0") & "   Sztyw_ta")
        FileClose(1)
    End Sub
End Module
