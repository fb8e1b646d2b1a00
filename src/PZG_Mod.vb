' Holds the program's shared state as module-level fields, along with the routines that load and
' save it. CzytajSng turns user-typed text into a Single whichever decimal separator is typed.
' NaszFor formats numbers with a dot for PZG.cfg. Czytaj_cfg and Zapisz_cfg read and write that
' file in one fixed order of value-and-label lines, so a field added to one must be added at the
' same place in the other. Czytaj_Msg loads the text files for the language in Jezyk, and P1S must
' hold the folder before any loader runs.
Imports System.Math
Imports System.IO
Module PZG_Mod
    Public kan As StreamWriter
    Public P1S, P2S As String
    Public rob, Nazwa As String
    Public Nagl4, Nagl6 As String     'ciągi znaków
    Public Msg, MsgCS, MsgCS1 As String
    Public Msgtxt(), MsgBl() As String
    Public Jezyk, TypProf As Integer
    Public Uklad, Index_Stali As Integer
    Public Zak(11) As Single
    Public B1, B2, t, L, a, W, Qd, QdN, N As Single
    Public qL200, fyb, H, B, D As Single
    Public EE, F, GG, R As Single
    Public Rrr(4) As Single
    Public tplus, c, alfa_odg As Single
    Public k1016 As Single
    Public Teznik, Userteznik As Integer    'Tezniki
    Public Nr_rys, Nr_rysW, Nr_rys_wym As Integer
    Public UzS As String
    Public BladStyl, Iblad2 As Integer
    Public Nr_zakladki As Integer
    Public Const Wers = "1.5.0"
    Public Const Plik = "\PZG"
    ''' <summary>
    ''' Print does not end a line by itself, so each record in Zapisz_cfg passes Ctrl as its last
    ''' item to start the next line.
    ''' </summary>
    Public Const Ctrl = vbNewLine
    Public Demover As Boolean
    Public Dopisz_Tar As Boolean
    Public Krpr, Row_prom As Integer
    Public cjest, alfajest, tplusjest As Boolean
    Public Kontynuacja As Boolean
    Public Const mmS = " mm"
    Public Const Pi2 = PI / 2
    ' Headings of the wall pieces in PZG_CP2, walking the centreline counter-clockwise.
    Public Const rd90 = PI / 2, pi180 = PI, pi2d3 = 3 * PI / 2, pi4 = 2 * PI
    ''' <summary>
    ''' Both constants equal 5π/2, a quarter turn past a full circle.
    ''' </summary>
    Public Const pi180d270 = 5 * PI / 2, pi2pi180 = 5 * PI / 2
    Public Geo(21, 5), tusze(21) As Single
    ''' <summary>
    ''' The configuration routines touch only rows 0 to 7 and columns 1 to 17 of this table.
    ''' </summary>
    Public Taw(8, 17) As Single
    Public Opi(21, 7) As Integer
    ''' <summary>
    ''' CzytajSng sets this to False whenever it falls back to zero.
    ''' </summary>
    Public WyjscieSng As Boolean
    Public Lelem, LK, Ile_linii_wym As Integer

    Public broof, Szycie As Single
    Public hbl, tbl, abl, S As Single
    Public Sztyw_ta As Single
    Public xsco, ysco, Llok, Tetai, ymaxk, ymink, xmaxk, xmink As Single
    Public y2p, x2p, dAlfa, ry, rx, RR, omega, Iw2, Iw1 As Single
    Public PoleSS, Jyys, Jxxs, PoleSC, Js, Jy, Jxy, Jx As Single
    Public ysc, xsc, y1p, x1p, dA, ymax, ymin, xmax, xmin, zmin, Sy, Sx As Single
    Public AA, r4, Gm, b3d, b2d, b1d, b3g, b2g, b1g, y9, x8, y8, x7, y7, y6 As Single
    Public H4, R3, alfa, H1, Fm, r2, Dm, Hm2, b3, dl_fart, r1, cm, bm, Hm, rm As Single
    Public liczba, dfakt, bfakt, cfakt, alfa_odr As Single
    ''' <summary>
    ''' Returns zero, after a message box, for an empty field or for text that cannot be converted.
    ''' </summary>
    Function CzytajSng(ByVal Txt As String) As Single
        MsgCS = "Podany ciąg znaków nie tworzy liczby"
        MsgCS += vbCr + "Przyjęto wartość ZERO"
        On Error GoTo L0
        ' Formatting 1.2 reveals the system decimal separator: a dot as the second character gives
        ' Krpr 0, and a comma gives 1.
        rob = Format(1.2, "#.#")
        If Mid(rob, 2, 1) = "." Then
            Krpr = 0
        Else : Krpr = 1  'jest przecinek
        End If
        Dim i, k As Integer
        If Txt = "" Or rob = " " Then 'Jest błąd w excelu 2010
            MsgCS1 = "Puste pole - Przyjęto wartość ZERO"
            MsgBox(MsgCS1, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UWAGA")
            CzytajSng = 0
            WyjscieSng = False
        Else
            k = Len(Txt)
            ' Every dot or comma is changed to the system separator before conversion, so "2.5"
            ' and "2,5" both give 2.5 under either setting. Grouping is not understood: "1,234.5"
            ' becomes "1.234.5" on a dot system, the conversion fails and the result is zero.
            For i = 1 To k
                Select Case Krpr
                    Case 0
                        If Mid(Txt, i, 1) = "," Then Mid(Txt, i, 1) = "."
                    Case 1
                        If Mid(Txt, i, 1) = "." Then Mid(Txt, i, 1) = ","
                End Select
            Next
            Return CType(Txt, Single)

        End If
        ' Without this exit, the empty-field branch would fall through into the error handler.
        Exit Function
L0:
        Select Case Err.Number
            ' Error 13 is the type mismatch raised by the failed conversion. Other errors also
            ' show their text, but the result is left at the default of zero.
            Case 13
                MsgBox(MsgCS, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "NosPla" & "   -   UWAGA")
                CzytajSng = 0
                WyjscieSng = False
            Case Else
                MsgBox(MsgCS + " " + Format(Err(), ""), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "NosPla" & "   -   UWAGA")

        End Select
    End Function
    ''' <summary>
    ''' Replacing commas after formatting writes numbers with a dot whatever the system setting. For
    ''' example, 12.5 with "##0.000" gives "12,500" on a comma system, which becomes "12.500".
    ''' </summary>
    Public Function NaszFor(ByVal liczba As Single, ByVal a As String) As String
        rob = Format(liczba, a)
        NaszFor = Replace(rob, ",", ".")
    End Function
    Public Sub Czytaj_Msg()
        ' Only values 0, 1 and 2 pick a file. Any other value leaves Nazwa as it was, so the
        ' previously set name is read.
        Select Case Jezyk
            Case 0
                Nazwa = P1S + "\PZGpl.txt"
            Case 1
                Nazwa = P1S + "\PZGgb.txt"
            Case 2
                Nazwa = P1S + "\PZGru.txt"
        End Select
        ' Each line of the file becomes one array element, so messages are found by their line
        ' position.
        Msgtxt = System.IO.File.ReadAllLines(Nazwa)
        Czytaj_MsgBl()
    End Sub
    Sub Czytaj_MsgBl()
        Select Case Jezyk
            Case 0
                Nazwa = P1S + "\PZG_Bl_pl.txt"
            Case 1
                Nazwa = P1S + "\PZG_Bl_gb.txt"
            Case 2
                Nazwa = P1S + "\PZG_Bl_ru.txt"
        End Select
        MsgBl = System.IO.File.ReadAllLines(Nazwa)
    End Sub
    ''' <summary>
    ''' Each value is followed by a label, which is read into rob and thrown away. The order of
    ''' reads must mirror Zapisz_cfg line by line.
    ''' </summary>
    Public Sub Czytaj_cfg()
        FileOpen(1, P1S + "\PZG.cfg", OpenMode.Input)
        Input(1, Jezyk)
        Input(1, rob)
        Input(1, TypProf)
        Input(1, rob)
        Input(1, Uklad)
        Input(1, rob)
        Input(1, L)
        Input(1, rob)
        Input(1, a)
        Input(1, rob)
        ' The whole Teznik line is consumed here, so Teznik keeps its current value rather than
        ' the saved one.
        rob = LineInput(1) 'Teznik_
        Input(1, W)
        Input(1, rob)
        Input(1, Qd)
        Input(1, rob)
        Input(1, QdN)
        ' QdN and N share one line and are followed by a single label.
        Input(1, N)
        Input(1, rob)
        Input(1, qL200)
        Input(1, rob)
        Dim y, k As Integer
        For y = 0 To 7
            For k = 1 To 17
                Input(1, Taw(y, k))
            Next
        Next
        Input(1, Index_Stali)
        Input(1, rob)
        ' An index outside 0 to 4 leaves fyb unchanged.
        Select Case Index_Stali
            Case 0 : fyb = 250
            Case 1 : fyb = 280
            Case 2 : fyb = 320
            Case 3 : fyb = 350
            Case 4 : fyb = 390
        End Select
        Input(1, H)
        Input(1, rob)
        Input(1, B)
        Input(1, rob)
        Input(1, D)
        Input(1, rob)
        Input(1, EE)
        Input(1, rob)
        Input(1, F)
        Input(1, rob)
        Input(1, GG)
        Input(1, rob)
        ' This skips the second copy of D that Zapisz_cfg writes under the D* label.
        rob = LineInput(1) 'D*
        Input(1, R)
        Input(1, rob)
        Input(1, t)
        Input(1, rob)
        Input(1, tplus)
        Input(1, rob)
        Input(1, c)
        Input(1, rob)
        rob = LineInput(1) 'd1*
        Input(1, alfa_odg)
        Input(1, rob)
        rob = LineInput(1) 'betagorne*
        ' These five lines are c2, d2*, alfa* and the two C100 lines. The eight lines after k1016
        ' run from the mounting line to gg. Both counts must match what Zapisz_cfg writes.
        For y = 1 To 5
            rob = LineInput(1)
        Next
        Input(1, k1016)
        Input(1, rob)
        For y = 7 To 14
            rob = LineInput(1)
        Next
        Input(1, Nagl4)
        Input(1, Nagl6)
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Overwrites PZG.cfg with the current state, using NaszFor so every number is written with a
    ''' dot.
    ''' </summary>
    Public Sub Zapisz_cfg()
        FileOpen(1, P1S + "\PZG.cfg", OpenMode.Output)
        Print(1, Jezyk, "Język", Ctrl)
        Print(1, TypProf, "TypPr", Ctrl)
        Print(1, Uklad, "Układ", Ctrl)
        Print(1, NaszFor(L, "##0.000"), "rozp_L", Ctrl)
        Print(1, NaszFor(a, "#0.000"), "a", Ctrl)
        Print(1, Teznik, "Tężnik", Ctrl)
        Print(1, NaszFor(W, "##0.000"), "W", Ctrl)
        Print(1, NaszFor(Qd, "##0.000"), "Qd", Ctrl)
        Print(1, NaszFor(QdN, "##0.000"), NaszFor(N, "##0.000"), "QdN_N", Ctrl)
        Print(1, NaszFor(qL200, "##0.000"), "qL200", Ctrl)
        Dim y, k As Integer
        For y = 0 To 7
            For k = 1 To 16
                ' Columns 1 to 10 get two decimals and 11 to 16 get three. Each is printed without
                ' Ctrl so the row stays on one line, and column 17 ends it.
                If k < 11 Then
                    Print(1, NaszFor(Taw(y, k), "0.00") + "   ")
                Else
                    Print(1, NaszFor(Taw(y, k), "0.000") + "   ")
                End If
            Next
            Print(1, NaszFor(Taw(y, 17), "0.000"), Ctrl)
        Next
        ' This is the reverse of the mapping in Czytaj_cfg. An fyb value not in the list keeps the
        ' old Index_Stali.
        Select Case fyb
            Case 250 : Index_Stali = 0
            Case 280 : Index_Stali = 1
            Case 320 : Index_Stali = 2
            Case 350 : Index_Stali = 3
            Case 390 : Index_Stali = 4
        End Select
        Print(1, Index_Stali, "Indeks_stali", Ctrl)
        Print(1, NaszFor(H, "####0.0"), "H", Ctrl)
        Print(1, NaszFor(B, "####0.0"), "B1_B", Ctrl)
        Print(1, NaszFor(D, "####0.0"), "D_B2", Ctrl)
        Print(1, NaszFor(EE, "####0.0"), "E", Ctrl)
        Print(1, NaszFor(F, "####0.0"), "F", Ctrl)
        Print(1, NaszFor(GG, "####0.0"), "G", Ctrl)
        Print(1, NaszFor(D, "####0.0"), "D*", Ctrl)
        Print(1, NaszFor(R, "###0.00"), "R", Ctrl)
        Print(1, NaszFor(t, "###0.00"), "t", Ctrl)
        Print(1, NaszFor(tplus, "###0.00"), "tplus", Ctrl)
        Print(1, NaszFor(c, "####0.0"), "c", Ctrl)
        ' Fixed values keep the file's layout for the lines that Czytaj_cfg skips.
        Print(1, "12.0" + "   d1*", Ctrl)
        Print(1, NaszFor(alfa_odg, "####0.0"), "alfa", Ctrl)
        Select Case TypProf
            ' For example, TypProf 11 with alfa_odg 30 writes "60.0", type 22 writes "30.0", and
            ' other types write "0".
            Case 11, 12
                rob = NaszFor(90 - alfa_odg, "##0.0") + "  betagorne*"
            Case 22, 31
                rob = NaszFor(alfa_odg, "##0.0") + "  betagorne*"
            Case Else
                rob = "0" + "  betagorne*"
        End Select
        Print(1, rob, Ctrl)
        Print(1, NaszFor(c, "####0.0"), "c2", Ctrl)
        Print(1, "12.0" + "   d2*", Ctrl)
        Print(1, NaszFor(alfa_odg, "####0.0"), "alfa*", Ctrl)
        Print(1, "3.1" + "            C100 - grawitacja", Ctrl)
        Print(1, "1.7" + "            C100 - unoszenie", Ctrl)
        Print(1, NaszFor(k1016, "##0.0"), "k10_16", Ctrl)
        Print(1, "0" + "               sposób mocowania", Ctrl)
        Print(1, "2.46" + "           Ie", Ctrl)
        Print(1, "0.7" + "            tb", Ctrl)
        Print(1, "14.0" + "          hb", Ctrl)
        Print(1, "8000.0" + "       broof", Ctrl)
        Print(1, "0" + "               a_dach", Ctrl)
        Print(1, "1" + "               połać jako tarcza", Ctrl)
        Print(1, "1.1" + "            gg", Ctrl)
        Print(1, Nagl4, Ctrl)
        Print(1, Nagl6, Ctrl)
        Print(1, Userteznik, "Interw_uzytk", Ctrl)
        FileClose(1)
    End Sub
    ''' <summary>
    ''' When Demover is set, this scales the value by 0.6 plus 0.8 times Rnd. With liczba 100 and
    ''' Rnd 0.5, the result is 60 + 40 = 100. Randomize reseeds on every call, and the ByRef
    ''' argument is left unchanged.
    ''' </summary>
    Public Function Demo(ByRef liczba As Single) As Single
        If Demover Then
            Randomize()
            Return 0.6 * liczba + Rnd() * 0.8 * liczba
        Else
            Return liczba
        End If         '0.6 i 0.8+0.6=1.4
    End Function

End Module
