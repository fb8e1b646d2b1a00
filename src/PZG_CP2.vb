''' <summary>
''' Builds a thin-walled cross-section as a chain of straight rows and circular arc rows in the
''' shared Geo and Opi tables, chosen by TypProf, then derives its area, centroid and section
''' integrals and draws it. On load, the profile branch fills rows 1 to Lelem and the centroid is
''' found and every point shifted onto it. Szukaj_min_max then sets the outer extents, Oblicz1 sums
''' moments over each straight piece and arc chord, and Rysowanko paints the bitmap that
''' Picture1_Paint shows. These steps share module-level state, so they must run in that order.
''' </summary>
Public Class PZG_CP2
    ''' <summary>
    ''' Off-screen canvas created in the load handler at Picture1's size; Rysowanko draws into it
    ''' and Picture1_Paint copies it onto the control.
    ''' </summary>
    Dim m_objObszarRysowania As Bitmap

    ''' <summary>
    ''' Picture1 size in pixels and its halves, which fx and fy use to put the centroid at the
    ''' picture centre; delta is the scale-bar length picked in Rysowanko.
    ''' </summary>
    Dim Pc_V As Integer, Pc_H As Integer, delta As Integer, PcH2 As Integer, PcV2 As Integer
    ''' <summary>
    ''' Skala is pixels per drawing unit, set through the ByRef last argument of Skala_rys and read
    ''' by fx and fy, so it must be set before any fx or fy call.
    ''' </summary>
    Dim Skala As Single, Skalax As Single
    ''' <summary>
    ''' Label text for the scale bar, kept in step with delta.
    ''' </summary>
    Dim delt As String
    ''' <summary>
    ''' Everything from here to the end of the handler runs once per load: geometry for TypProf,
    ''' area and centroid, re-centring, extents, second moments, then the drawing.
    ''' </summary>
    Private Sub PZG_CP2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lok stays 0 and is what gets written into Opi for "no flag"; Opi(i,1) = 0 marks a
        ' straight row and any other value an arc row.
        Dim zero As Single, i As Integer, j As Integer, Lok As Integer
        Me.Text = Msgtxt(21)
        cmdWroc.Text = Msgtxt(22)
        cmdOK.Text = "  " + Msgtxt(24)
        Dim txt As String = "Przy zadanych wymiarach przekroju" + vbCrLf
        txt += "moment bezwładności względem osi ""mocnej"""
        txt += vbCrLf & "jest większy niż względem osi ""słabej"""
        ' zero is a typed Single 0 so the Geo entries below get a Single rather than an Integer
        ' literal.
        zero = 0 : Lok = 0
        Pc_H = Picture1.Width
        ' Dividing gives a Double that is rounded on assignment to Integer, e.g. width 401 gives
        ' 200.5, which rounds to the even value 200.
        PcH2 = Pc_H / 2
        Pc_V = Picture1.Height
        PcV2 = Pc_V / 2
        ' The bitmap takes the control size captured above; it is not resized if Picture1 changes
        ' later.
        Me.m_objObszarRysowania = New Bitmap(Pc_H, Pc_V, Imaging.PixelFormat.Format32bppArgb)
        ' rm is the midline corner radius and Hm the height between flange midlines: R = 5 and t =
        ' 2 give rm = 6, and H = 200 gives Hm = 198.
        rm = R + t / 2 : Hm = H - t
        ' With Row_prom = 1 every "If Row_prom = 0" test below takes its Else part, so r1, r2, R3
        ' and r4 all equal rm and the Rrr values are not read.
        Row_prom = 1  'jak narazie w końcu sprawdzę (i to nie tykalne)
        ' Each label fills Geo and Opi rows 1..Lelem for one profile family and jumps to cdm; an
        ' unlisted TypProf jumps straight to cdm with Geo, Opi and Lelem left as they were.
        Select Case TypProf
            Case 10
                GoTo M10
            Case 12, 11
                GoTo M1112
            Case 20
                GoTo M20
            Case 21
                GoTo M21
            Case 22
                GoTo M22
            Case 30
                GoTo M30
            Case 31
                GoTo M31
            Case Else
                GoTo cdm
        End Select  ' na razie te trzy - jutro reszta? 30 poszło !
M30:
        ' Hm2 is half of Hm: this branch puts the height centre on y = 0, and rows 11 to 17 repeat
        ' rows 7 to 1 in reverse with y negated.
        Hm2 = Hm / 2 : bm = B - t : cm = c - t / 2 : Dm = D - t / 2 : Fm = F - t
        ' H1 is the vertical drop of each inclined part over its horizontal reach Fm, so alfa =
        ' atan(H1 / Fm); Hm = 198, Dm = 49, EE = 60 and t = 2 give H1 = 19, and Fm = 38 gives alfa
        ' = atan(0.5) ≈ 0.4636.
        H1 = (Hm - 2 * Dm - EE - t) / 2 : alfa = Math.Atan(H1 / Fm)
        ' promienie strony dolnej: só równe grubości w środku przekroju 
        ' - Ale pamętaj o tym naprawić przy obracaniu się will!
        If Row_prom = 0 Then r1 = Rrr(1) + t / 2 : r2 = Rrr(2) + t / 2 : R3 = Rrr(3) + t / 2 Else r1 = rm : r2 = rm : R3 = rm
        H4 = Dm - rm * Math.Tan(alfa / 2)
        ' In a straight row Geo holds start x, start y, end x, end y and the angle passed to
        ' Oblicz1. In an arc row it holds the start tangent angle, the signed sweep, two
        ' coordinates lying one radius from the arc's start (row 2: (bm - r1, Hm2 - r1) against
        ' the start (bm, Hm2 - r1)), and the radius.
        Geo(1, 1) = bm : Geo(1, 2) = Hm2 - cm : Geo(1, 3) = bm : Geo(1, 4) = Hm2 - r1 : Geo(1, 5) = rd90
        Opi(1, 1) = Lok : Opi(1, 2) = 1 : Opi(1, 3) = Lok : Opi(1, 4) = 1 : Opi(1, 5) = Lok : Opi(1, 6) = Lok
        Geo(2, 1) = rd90 : Geo(2, 2) = rd90 : Geo(2, 3) = bm - r1 : Geo(2, 4) = Hm2 - r1 : Geo(2, 5) = r1
        Opi(2, 1) = 2 : Opi(2, 2) = 1 : Opi(2, 3) = Lok : Opi(2, 4) = 1 : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = bm - r1 : Geo(3, 2) = Hm2 : Geo(3, 3) = rm : Geo(3, 4) = Hm2 : Geo(3, 5) = pi180
        Opi(3, 1) = Lok : Opi(3, 2) = Lok : Opi(3, 3) = 1 : Opi(3, 4) = Lok : Opi(3, 5) = 2 : Opi(3, 6) = 2 ' nie bierz jeszcze r2 !
        Geo(4, 1) = pi180 : Geo(4, 2) = rd90 : Geo(4, 3) = rm : Geo(4, 4) = Hm2 - rm : Geo(4, 5) = rm
        Opi(4, 1) = 1 : Opi(4, 2) = Lok : Opi(4, 3) = Lok : Opi(4, 4) = Lok : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        ' y6 is where the straight part at x = 0 ends and the r2 fillet begins, one tangent length
        ' r2·tan(alfa/2) past Hm2 - Dm; with alfa = 0 it is exactly Hm2 - Dm.
        y6 = Hm2 - Dm + r2 * Math.Tan(alfa / 2)  ' bom pi w bom ;-)
        ' chyba, że nie ?
        Geo(5, 1) = zero : Geo(5, 2) = Hm2 - rm : Geo(5, 3) = zero : Geo(5, 4) = y6 : Geo(5, 5) = pi2d3
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 2 : Opi(5, 4) = Lok : Opi(5, 5) = 3 : Opi(5, 6) = 1
        Geo(6, 1) = pi2d3 : Geo(6, 2) = alfa : Geo(6, 3) = r2 : Geo(6, 4) = y6 : Geo(6, 5) = r2
        Opi(6, 1) = 3 : Opi(6, 2) = 2 : Opi(6, 3) = Lok : Opi(6, 4) = 2 : Opi(6, 5) = Lok : Opi(6, 6) = Lok
        ' x7, y7 is the end of that fillet after turning through alfa: r2 = 6 and alfa ≈ 0.4636
        ' give x7 ≈ 6·(1 - 0.8944) ≈ 0.63 and y7 ≈ y6 - 2.68.
        x7 = r2 * (1 - Math.Cos(alfa)) : y7 = y6 - r2 * Math.Sin(alfa)
        ' x8, y8 is the start of the R3 fillet at the outer end of the inclined part, found by
        ' backing off from x = F and y = EE / 2 along that fillet.
        x8 = F - R3 * (1 - Math.Cos(alfa)) : y8 = EE / 2 - R3 * (Math.Tan(alfa / 2) - Math.Sin(alfa))
        Geo(7, 1) = x7 : Geo(7, 2) = y7 : Geo(7, 3) = x8 : Geo(7, 4) = y8 : Geo(7, 5) = pi2d3 + alfa
        Opi(7, 1) = Lok : Opi(7, 2) = 2 : Opi(7, 3) = Lok : Opi(7, 4) = 2 : Opi(7, 5) = Lok : Opi(7, 6) = Lok
        ' y9 is where the vertical part at x = F begins, one tangent length R3·tan(alfa/2) below
        ' EE / 2; row 9 runs from y9 down to -y9.
        y9 = EE / 2 - R3 * Math.Tan(alfa / 2)
        Geo(8, 1) = pi2d3 + alfa : Geo(8, 2) = -alfa : Geo(8, 3) = F - R3 : Geo(8, 4) = y9 : Geo(8, 5) = R3
        Opi(8, 1) = 3 : Opi(8, 2) = 2 : Opi(8, 3) = Lok : Opi(8, 4) = 2 : Opi(8, 5) = Lok : Opi(8, 6) = Lok
        Geo(9, 1) = F : Geo(9, 2) = y9 : Geo(9, 3) = F : Geo(9, 4) = -y9 : Geo(9, 5) = pi2d3
        Opi(9, 1) = Lok : Opi(9, 2) = Lok : Opi(9, 3) = 2 : Opi(9, 4) = Lok : Opi(9, 5) = 3 : Opi(9, 6) = Lok
        Geo(10, 1) = pi2d3 : Geo(10, 2) = -alfa : Geo(10, 3) = F - R3 : Geo(10, 4) = -y9 : Geo(10, 5) = R3
        Opi(10, 1) = 3 : Opi(10, 2) = 2 : Opi(10, 3) = Lok : Opi(10, 4) = 2 : Opi(10, 5) = Lok : Opi(10, 6) = Lok
        Geo(11, 1) = x8 : Geo(11, 2) = -y8 : Geo(11, 3) = x7 : Geo(11, 4) = -y7 : Geo(11, 5) = pi2d3 - alfa
        Opi(11, 1) = Lok : Opi(11, 2) = 2 : Opi(11, 3) = Lok : Opi(11, 4) = 2 : Opi(11, 5) = Lok : Opi(11, 6) = Lok
        ' z r2 ok
        Geo(12, 1) = pi2d3 - alfa : Geo(12, 2) = alfa : Geo(12, 3) = r2 : Geo(12, 4) = -y6 : Geo(12, 5) = r2
        ' Row 12 mirrors row 6 with y negated and sweep alfa, bringing the path back to x = 0 at
        ' -y6.
        Opi(12, 1) = 3 : Opi(12, 2) = 2 : Opi(12, 3) = Lok : Opi(12, 4) = 2 : Opi(12, 5) = Lok : Opi(12, 6) = Lok
        Geo(13, 1) = zero : Geo(13, 2) = -y6 : Geo(13, 3) = zero : Geo(13, 4) = -Hm2 + rm : Geo(13, 5) = pi2d3
        Opi(13, 1) = Lok : Opi(13, 2) = Lok : Opi(13, 3) = 2 : Opi(13, 4) = Lok : Opi(13, 5) = 3 : Opi(13, 6) = 1
        Geo(14, 1) = pi2d3 : Geo(14, 2) = rd90 : Geo(14, 3) = rm : Geo(14, 4) = -Hm2 + rm : Geo(14, 5) = rm
        Opi(14, 1) = 1 : Opi(14, 2) = Lok : Opi(14, 3) = Lok : Opi(14, 4) = Lok : Opi(14, 5) = Lok : Opi(14, 6) = Lok
        Geo(15, 1) = rm : Geo(15, 2) = -Hm2 : Geo(15, 3) = bm - r1 : Geo(15, 4) = -Hm2 : Geo(15, 5) = pi4
        Opi(15, 1) = Lok : Opi(15, 2) = Lok : Opi(15, 3) = 3 : Opi(15, 4) = Lok : Opi(15, 5) = 2 : Opi(15, 6) = 2
        Geo(16, 1) = pi4 : Geo(16, 2) = rd90 : Geo(16, 3) = bm - r1 : Geo(16, 4) = -Hm2 + r1 : Geo(16, 5) = r1
        Opi(16, 1) = 2 : Opi(16, 2) = 1 : Opi(16, 3) = Lok : Opi(16, 4) = 3 : Opi(16, 5) = Lok : Opi(16, 6) = Lok
        Geo(17, 1) = bm : Geo(17, 2) = -Hm2 + r1 : Geo(17, 3) = bm : Geo(17, 4) = -Hm2 + cm : Geo(17, 5) = pi180d270
        Opi(17, 1) = Lok : Opi(17, 2) = 1 : Opi(17, 3) = Lok : Opi(17, 4) = 3 : Opi(17, 5) = Lok : Opi(17, 6) = Lok
        ' Lelem tells the loops at cdm how many rows to walk; it must equal the last row filled
        ' above.
        Lelem = 17
        GoTo cdm
M31:
        ' Na razie to sobie porównam z płaskimi
        Hm2 = Hm / 2 : bm = B - t
        cm = c - 0.5 * t * (1 + Math.Sin(alfa_odr))
        ' A wogóle jest to właściwie przekonstruować!
        Dm = D - t / 2
        Fm = F - t
        ' No jak teraz szukać Alfy, i to w tym przekroju!
        H1 = (H - 2 * D - EE - t) / 2
        alfa = Math.Atan(H1 / Fm)
        Gm = GG - 0.5 * t * (1 + Math.Cos(alfa_odr))
        'promienie: + Ale pamętaj o tym naprawić przy obracaniu się will! i to teraz mam już prawie zrobione**...
        If Row_prom = 0 Then r1 = Rrr(1) + t / 2 : r2 = Rrr(2) + t / 2 : R3 = Rrr(3) + t / 2 : r4 = Rrr(4) + t / 2 Else r1 = rm : r2 = rm : R3 = rm : r4 = rm
        ' Ale policzmy trzeba najpierw jeszcze dwie wartości pośrednie:
        dl_fart = (cm - r1 * (1 - Math.Sin(alfa_odr))) / Math.Cos(alfa_odr)
        ' dl_fart above is the straight lip length after its r1 fillet and B2 the x where that
        ' fillet starts: with alfa_odr = 0, r1 = 6 and cm = 19, dl_fart = 13 and B2 = bm - 6.
        B2 = bm - r1 * (1 - Math.Sin(alfa_odr))
        ' Rows 2, 3, 19, 20 and 21 read back Geo(1,4), Geo(2,4) and Geo(3,2), so these rows must
        ' keep being filled in this order.
        Geo(1, 1) = bm - cm : Geo(1, 2) = Hm2 - Gm : Geo(1, 3) = B2
        Geo(1, 4) = Hm2 - Gm + dl_fart * Math.Sin(alfa_odr) : Geo(1, 5) = alfa_odr
        Opi(1, 1) = Lok : Opi(1, 2) = 1 : Opi(1, 3) = Lok : Opi(1, 4) = 1 : Opi(1, 5) = Lok : Opi(1, 6) = Lok
        Geo(2, 1) = alfa_odr : Geo(2, 2) = rd90 - alfa_odr : Geo(2, 3) = bm - r1
        Geo(2, 4) = Geo(1, 4) + r1 * Math.Cos(alfa_odr) : Geo(2, 5) = r1
        Opi(2, 1) = 3 : Opi(2, 2) = 1 : Opi(2, 3) = Lok : Opi(2, 4) = 1 : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = bm : Geo(3, 2) = Geo(2, 4) : Geo(3, 3) = bm : Geo(3, 4) = Hm2 - r2 : Geo(3, 5) = rd90
        Opi(3, 1) = Lok : Opi(3, 2) = 1 : Opi(3, 3) = Lok : Opi(3, 4) = 1 : Opi(3, 5) = Lok : Opi(3, 6) = Lok
        Geo(4, 1) = rd90 : Geo(4, 2) = rd90 : Geo(4, 3) = bm - r2 : Geo(4, 4) = Hm2 - r2 : Geo(4, 5) = r2
        Opi(4, 1) = 2 : Opi(4, 2) = 1 : Opi(4, 3) = Lok : Opi(4, 4) = 1 : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = bm - r2 : Geo(5, 2) = Hm2 : Geo(5, 3) = rm : Geo(5, 4) = Hm2 : Geo(5, 5) = pi180
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 1 : Opi(5, 4) = Lok : Opi(5, 5) = 2 : Opi(5, 6) = 2
        Geo(6, 1) = pi180 : Geo(6, 2) = rd90 : Geo(6, 3) = rm : Geo(6, 4) = Hm2 - rm : Geo(6, 5) = rm
        Opi(6, 1) = 1 : Opi(6, 2) = Lok : Opi(6, 3) = Lok : Opi(6, 4) = Lok : Opi(6, 5) = Lok : Opi(6, 6) = Lok
        ' The inner and outer fillets of the inclined part use R3 and r4 here, since r1 and r2
        ' serve the lip and flange corners.
        y6 = Hm2 - Dm + R3 * Math.Tan(alfa / 2)  ' bom pi w bom ;-)
        Geo(7, 1) = zero : Geo(7, 2) = Hm2 - rm : Geo(7, 3) = zero : Geo(7, 4) = y6 : Geo(7, 5) = pi2d3
        Opi(7, 1) = Lok : Opi(7, 2) = Lok : Opi(7, 3) = 2 : Opi(7, 4) = Lok : Opi(7, 5) = 3 : Opi(7, 6) = 1
        Geo(8, 1) = pi2d3 : Geo(8, 2) = alfa : Geo(8, 3) = R3 : Geo(8, 4) = y6 : Geo(8, 5) = R3
        Opi(8, 1) = 3 : Opi(8, 2) = 2 : Opi(8, 3) = Lok : Opi(8, 4) = 2 : Opi(8, 5) = Lok : Opi(8, 6) = Lok
        x7 = R3 * (1 - Math.Cos(alfa)) : y7 = y6 - R3 * Math.Sin(alfa)
        x8 = F - r4 * (1 - Math.Cos(alfa)) : y8 = EE / 2 - r4 * (Math.Tan(alfa / 2) - Math.Sin(alfa))
        Geo(9, 1) = x7 : Geo(9, 2) = y7 : Geo(9, 3) = x8 : Geo(9, 4) = y8 : Geo(9, 5) = pi2d3 + alfa
        Opi(9, 1) = Lok : Opi(9, 2) = 2 : Opi(9, 3) = Lok : Opi(9, 4) = 2 : Opi(9, 5) = Lok : Opi(9, 6) = Lok
        y9 = EE / 2 - r4 * Math.Tan(alfa / 2)
        Geo(10, 1) = pi2d3 + alfa : Geo(10, 2) = -alfa : Geo(10, 3) = F - r4 : Geo(10, 4) = y9 : Geo(10, 5) = r4
        Opi(10, 1) = 3 : Opi(10, 2) = 2 : Opi(10, 3) = Lok : Opi(10, 4) = 2 : Opi(10, 5) = Lok : Opi(10, 6) = Lok
        Geo(11, 1) = F : Geo(11, 2) = y9 : Geo(11, 3) = F : Geo(11, 4) = -y9 : Geo(11, 5) = pi2d3
        Opi(11, 1) = Lok : Opi(11, 2) = Lok : Opi(11, 3) = 2 : Opi(11, 4) = Lok : Opi(11, 5) = 3 : Opi(11, 6) = Lok
        Geo(12, 1) = pi2d3 : Geo(12, 2) = -alfa : Geo(12, 3) = F - r4 : Geo(12, 4) = -y9 : Geo(12, 5) = r4
        Opi(12, 1) = 3 : Opi(12, 2) = 2 : Opi(12, 3) = Lok : Opi(12, 4) = 2 : Opi(12, 5) = Lok : Opi(12, 6) = Lok
        Geo(13, 1) = x8 : Geo(13, 2) = -y8 : Geo(13, 3) = x7 : Geo(13, 4) = -y7 : Geo(13, 5) = pi2d3 - alfa
        Opi(13, 1) = Lok : Opi(13, 2) = 2 : Opi(13, 3) = Lok : Opi(13, 4) = 2 : Opi(13, 5) = Lok : Opi(13, 6) = Lok
        Geo(14, 1) = pi2d3 - alfa : Geo(14, 2) = alfa : Geo(14, 3) = R3 : Geo(14, 4) = -y6 : Geo(14, 5) = R3
        Opi(14, 1) = 3 : Opi(14, 2) = 2 : Opi(14, 3) = Lok : Opi(14, 4) = 2 : Opi(14, 5) = Lok : Opi(14, 6) = Lok
        Geo(15, 1) = zero : Geo(15, 2) = -y6 : Geo(15, 3) = zero : Geo(15, 4) = -Hm2 + rm : Geo(15, 5) = pi2d3
        Opi(15, 1) = Lok : Opi(15, 2) = Lok : Opi(15, 3) = 2 : Opi(15, 4) = Lok : Opi(15, 5) = 3 : Opi(15, 6) = 1
        Geo(16, 1) = pi2d3 : Geo(16, 2) = rd90 : Geo(16, 3) = rm : Geo(16, 4) = -Hm2 + rm : Geo(16, 5) = rm
        Opi(16, 1) = 1 : Opi(16, 2) = Lok : Opi(16, 3) = Lok : Opi(16, 4) = Lok : Opi(16, 5) = Lok : Opi(16, 6) = Lok
        Geo(17, 1) = rm : Geo(17, 2) = -Hm2 : Geo(17, 3) = bm - r2 : Geo(17, 4) = -Hm2 : Geo(17, 5) = pi4
        Opi(17, 1) = Lok : Opi(17, 2) = Lok : Opi(17, 3) = 3 : Opi(17, 4) = Lok : Opi(17, 5) = 2 : Opi(17, 6) = 2
        Geo(18, 1) = pi4 : Geo(18, 2) = rd90 : Geo(18, 3) = bm - r2 : Geo(18, 4) = -Hm2 + r2 : Geo(18, 5) = r2
        Opi(18, 1) = 2 : Opi(18, 2) = 1 : Opi(18, 3) = Lok : Opi(18, 4) = 3 : Opi(18, 5) = Lok : Opi(18, 6) = Lok
        Geo(19, 1) = bm : Geo(19, 2) = -Hm2 + r2 : Geo(19, 3) = bm : Geo(19, 4) = -Geo(3, 2) : Geo(19, 5) = pi180d270
        Opi(19, 1) = Lok : Opi(19, 2) = 1 : Opi(19, 3) = Lok : Opi(19, 4) = 3 : Opi(19, 5) = Lok : Opi(19, 6) = Lok
        ' Rows 19 to 21 close the lower lip, mirroring rows 3 to 1 with y negated.
        Geo(20, 1) = pi180d270 : Geo(20, 2) = rd90 - alfa_odr : Geo(20, 3) = bm - r1
        Geo(20, 4) = Geo(2, 4) : Geo(20, 5) = r1
        Opi(20, 1) = 3 : Opi(20, 2) = 1 : Opi(20, 3) = Lok : Opi(20, 4) = 3 : Opi(20, 5) = Lok : Opi(20, 6) = Lok
        Geo(21, 1) = B2 : Geo(21, 2) = -Geo(1, 4) : Geo(21, 3) = bm - cm : Geo(21, 4) = -Hm2 + Gm
        Geo(21, 5) = pi2d3 * 2 - alfa_odr
        Opi(21, 1) = Lok : Opi(21, 2) = 1 : Opi(21, 3) = Lok : Opi(21, 4) = 3 : Opi(21, 5) = Lok : Opi(21, 6) = Lok
        Lelem = 21
        GoTo cdm
' Built from the origin upwards: top flange at y = Hm from bm back to the corner, the part at x =
' 0 down to rm, and bottom flange along y = 0 out to bm; bm = B - t / 2, so B = 60 and t = 2 give
' 59.
M20:
        'Prostokątny
        bm = B - t / 2 : Geo(1, 1) = bm : Geo(1, 2) = Hm : Geo(1, 3) = rm : Geo(1, 4) = Hm : Geo(1, 5) = pi180
        Opi(1, 1) = Lok : Opi(1, 2) = Lok : Opi(1, 3) = 1 : Opi(1, 4) = Lok : Opi(1, 5) = 1 : Opi(1, 6) = 2
        Geo(2, 1) = pi180 : Geo(2, 2) = rd90 : Geo(2, 3) = rm : Geo(2, 4) = Hm - rm : Geo(2, 5) = rm
        Opi(2, 1) = 1 : Opi(2, 2) = Lok : Opi(2, 3) = Lok : Opi(2, 4) = Lok : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = zero : Geo(3, 2) = Hm - rm : Geo(3, 3) = zero : Geo(3, 4) = rm : Geo(3, 5) = pi2d3
        Opi(3, 1) = Lok : Opi(3, 2) = Lok : Opi(3, 3) = 2 : Opi(3, 4) = Lok : Opi(3, 5) = 3 : Opi(3, 6) = 1
        Geo(4, 1) = pi2d3 : Geo(4, 2) = rd90 : Geo(4, 3) = rm : Geo(4, 4) = rm : Geo(4, 5) = rm
        Opi(4, 1) = 1 : Opi(4, 2) = Lok : Opi(4, 3) = Lok : Opi(4, 4) = Lok : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = rm : Geo(5, 2) = zero : Geo(5, 3) = bm : Geo(5, 4) = zero : Geo(5, 5) = pi4
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 3 : Opi(5, 4) = Lok : Opi(5, 5) = 1 : Opi(5, 6) = 2
        Lelem = 5
        GoTo cdm
M21:
        ' alfa_odr is shared, so forcing it to 0 here also changes what later readers of it see.
        ' With it at 0: B1 = B - t, dl_fart = cm - r1, B2 = B1, b3 = B1 - r1 and bm = B1.
        alfa_odr = 0 : If Row_prom = 0 Then r1 = Rrr(1) + t / 2 Else r1 = rm
        cm = c - t / 2
        B1 = B - 0.5 * t * (1 + Math.Cos(alfa_odr))
        dl_fart = (cm - r1 * (1 - Math.Sin(alfa_odr))) / Math.Cos(alfa_odr)
        B2 = B1 - dl_fart * Math.Sin(alfa_odr)
        b3 = B2 - r1 * Math.Cos(alfa_odr)
        bm = (B1 + B2) / 2
        ' Row 1 is the top lip running from height Hm - cm up to its fillet start at (B2, Hm -
        ' r1); rows 3 to 7 run as in M20, and row 9 is the bottom lip rising from r1 to cm.
        Geo(1, 1) = B1 : Geo(1, 2) = Hm - cm : Geo(1, 3) = B2
        Geo(1, 4) = Hm - r1 * (1 - Math.Sin(alfa_odr)) : Geo(1, 5) = rd90 + alfa_odr
        Opi(1, 1) = Lok : Opi(1, 2) = 1 : Opi(1, 3) = Lok : Opi(1, 4) = 1 : Opi(1, 5) = Lok : Opi(1, 6) = Lok
        Geo(2, 1) = Geo(1, 5) : Geo(2, 2) = rd90 - alfa_odr : Geo(2, 3) = b3
        Geo(2, 4) = Hm - r1 : Geo(2, 5) = r1
        Opi(2, 1) = 2 : Opi(2, 2) = 1 : Opi(2, 3) = Lok : Opi(2, 4) = 1 : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = b3 : Geo(3, 2) = Hm : Geo(3, 3) = rm : Geo(3, 4) = Hm : Geo(3, 5) = pi180
        Opi(3, 1) = Lok : Opi(3, 2) = Lok : Opi(3, 3) = 1 : Opi(3, 4) = Lok : Opi(3, 5) = 2 : Opi(3, 6) = 2
        Geo(4, 1) = pi180 : Geo(4, 2) = rd90 : Geo(4, 3) = rm : Geo(4, 4) = Hm - rm : Geo(4, 5) = rm
        Opi(4, 1) = 1 : Opi(4, 2) = Lok : Opi(4, 3) = Lok : Opi(4, 4) = Lok : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = zero : Geo(5, 2) = Hm - rm : Geo(5, 3) = zero : Geo(5, 4) = rm : Geo(5, 5) = pi2d3
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 2 : Opi(5, 4) = Lok : Opi(5, 5) = 3 : Opi(5, 6) = 1
        Geo(6, 1) = pi2d3 : Geo(6, 2) = rd90 : Geo(6, 3) = rm : Geo(6, 4) = rm : Geo(6, 5) = rm
        Opi(6, 1) = 1 : Opi(6, 2) = Lok : Opi(6, 3) = Lok : Opi(6, 4) = Lok : Opi(6, 5) = Lok : Opi(6, 6) = Lok
        Geo(7, 1) = rm : Geo(7, 2) = zero : Geo(7, 3) = b3 : Geo(7, 4) = zero : Geo(7, 5) = pi4
        Opi(7, 1) = Lok : Opi(7, 2) = Lok : Opi(7, 3) = 3 : Opi(7, 4) = Lok : Opi(7, 5) = 2 : Opi(7, 6) = 2
        Geo(8, 1) = pi4 : Geo(8, 2) = rd90 - alfa_odr : Geo(8, 3) = b3
        Geo(8, 4) = r1 : Geo(8, 5) = r1
        Opi(8, 1) = 2 : Opi(8, 2) = 1 : Opi(8, 3) = Lok : Opi(8, 4) = 3 : Opi(8, 5) = Lok : Opi(8, 6) = Lok
        Geo(9, 1) = B2 : Geo(9, 2) = r1 * (1 - Math.Sin(alfa_odr)) : Geo(9, 3) = B1
        Geo(9, 4) = cm : Geo(9, 5) = pi2pi180 - alfa_odr
        Opi(9, 1) = Lok : Opi(9, 2) = 1 : Opi(9, 3) = Lok : Opi(9, 4) = 3 : Opi(9, 5) = Lok : Opi(9, 6) = Lok
        Lelem = 9
        GoTo cdm
M22:
        ' Symmetric about y = 0 with lips at both flange ends; like M31 but the part at x = 0 is
        ' the single straight row 7, from Hm2 - rm to -Hm2 + rm.
        Hm2 = Hm / 2 : bm = B - t
        cm = c - 0.5 * t * (1 + Math.Sin(alfa_odr))
        Dm = D - 0.5 * t * (1 + Math.Cos(alfa_odr))
        If Row_prom = 0 Then r1 = Rrr(1) + t / 2 : r2 = Rrr(2) + t / 2 Else r1 = rm : r2 = rm
        ' Ale policzmy trzeba najpierw jeszcze dwie wartości pośrednie:
        dl_fart = (cm - r2 * (1 - Math.Sin(alfa_odr))) / Math.Cos(alfa_odr)
        ' Here r2 rounds the lip corners and r1 the flange corners; alfa_odr = 0, cm = 19 and r2 =
        ' 6 give dl_fart = 13 and B2 = bm - 6.
        B2 = bm - r2 * (1 - Math.Sin(alfa_odr))
        Geo(1, 1) = bm - cm : Geo(1, 2) = Hm2 - Dm : Geo(1, 3) = B2
        Geo(1, 4) = Hm2 - Dm + dl_fart * Math.Sin(alfa_odr) : Geo(1, 5) = alfa_odr
        Opi(1, 1) = Lok : Opi(1, 2) = 1 : Opi(1, 3) = Lok : Opi(1, 4) = 1 : Opi(1, 5) = Lok : Opi(1, 6) = Lok
        Geo(2, 1) = alfa_odr : Geo(2, 2) = rd90 - alfa_odr : Geo(2, 3) = bm - r2
        Geo(2, 4) = Geo(1, 4) + r2 * Math.Cos(alfa_odr) : Geo(2, 5) = r2
        Opi(2, 1) = 3 : Opi(2, 2) = 1 : Opi(2, 3) = Lok : Opi(2, 4) = 1 : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = bm : Geo(3, 2) = Geo(2, 4) : Geo(3, 3) = bm : Geo(3, 4) = Hm2 - r1 : Geo(3, 5) = rd90
        Opi(3, 1) = Lok : Opi(3, 2) = 1 : Opi(3, 3) = Lok : Opi(3, 4) = 1 : Opi(3, 5) = Lok : Opi(3, 6) = Lok
        Geo(4, 1) = rd90 : Geo(4, 2) = rd90 : Geo(4, 3) = bm - r1 : Geo(4, 4) = Hm2 - r1 : Geo(4, 5) = r1
        Opi(4, 1) = 2 : Opi(4, 2) = 1 : Opi(4, 3) = Lok : Opi(4, 4) = 1 : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = bm - r1 : Geo(5, 2) = Hm2 : Geo(5, 3) = rm : Geo(5, 4) = Hm2 : Geo(5, 5) = pi180
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 1 : Opi(5, 4) = Lok : Opi(5, 5) = 2 : Opi(5, 6) = 2
        Geo(6, 1) = pi180 : Geo(6, 2) = rd90 : Geo(6, 3) = rm : Geo(6, 4) = Hm2 - rm : Geo(6, 5) = rm
        Opi(6, 1) = 1 : Opi(6, 2) = Lok : Opi(6, 3) = Lok : Opi(6, 4) = Lok : Opi(6, 5) = Lok : Opi(6, 6) = Lok
        Geo(7, 1) = zero : Geo(7, 2) = Hm2 - rm : Geo(7, 3) = zero : Geo(7, 4) = -Hm2 + rm : Geo(7, 5) = pi2d3
        Opi(7, 1) = Lok : Opi(7, 2) = Lok : Opi(7, 3) = 2 : Opi(7, 4) = Lok : Opi(7, 5) = 3 : Opi(7, 6) = 1
        Geo(8, 1) = pi2d3 : Geo(8, 2) = rd90 : Geo(8, 3) = rm : Geo(8, 4) = -Hm2 + rm : Geo(8, 5) = rm
        Opi(8, 1) = 1 : Opi(8, 2) = Lok : Opi(8, 3) = Lok : Opi(8, 4) = Lok : Opi(8, 5) = Lok : Opi(8, 6) = Lok
        Geo(9, 1) = rm : Geo(9, 2) = -Hm2 : Geo(9, 3) = bm - r1 : Geo(9, 4) = -Hm2 : Geo(9, 5) = pi4
        Opi(9, 1) = Lok : Opi(9, 2) = Lok : Opi(9, 3) = 3 : Opi(9, 4) = Lok : Opi(9, 5) = 2 : Opi(9, 6) = 2
        Geo(10, 1) = pi4 : Geo(10, 2) = rd90 : Geo(10, 3) = bm - r1 : Geo(10, 4) = -Hm2 + r1 : Geo(10, 5) = r1
        Opi(10, 1) = 2 : Opi(10, 2) = 1 : Opi(10, 3) = Lok : Opi(10, 4) = 3 : Opi(10, 5) = Lok : Opi(10, 6) = Lok
        Geo(11, 1) = bm : Geo(11, 2) = -Hm2 + r1 : Geo(11, 3) = bm : Geo(11, 4) = -Geo(3, 2) : Geo(11, 5) = pi180d270
        Opi(11, 1) = Lok : Opi(11, 2) = 1 : Opi(11, 3) = Lok : Opi(11, 4) = 3 : Opi(11, 5) = Lok : Opi(11, 6) = Lok
        Geo(12, 1) = pi180d270 : Geo(12, 2) = rd90 - alfa_odr
        Geo(12, 3) = bm - r2 : Geo(12, 4) = Geo(2, 4) : Geo(12, 5) = r2
        Opi(12, 1) = 3 : Opi(12, 2) = 1 : Opi(12, 3) = Lok : Opi(12, 4) = 3 : Opi(12, 5) = Lok : Opi(12, 6) = Lok
        Geo(13, 1) = B2 : Geo(13, 2) = -Geo(1, 4) : Geo(13, 3) = bm - cm
        Geo(13, 4) = -Hm2 + Dm : Geo(13, 5) = pi2d3 * 2 - alfa_odr
        Opi(13, 1) = Lok : Opi(13, 2) = 1 : Opi(13, 3) = Lok : Opi(13, 4) = 3 : Opi(13, 5) = Lok : Opi(13, 6) = Lok
        Lelem = 13
        GoTo cdm
' The top flange runs to -B1 and the bottom flange to +B2, so the two flanges point in opposite x
' directions, with corner arcs sweeping -rd90 and rd90.
M10:
        B1 = B - t / 2
        B2 = D - t / 2
        Geo(1, 1) = -B1 : Geo(1, 2) = Hm : Geo(1, 3) = -rm : Geo(1, 4) = Hm : Geo(1, 5) = zero
        Opi(1, 1) = Lok : Opi(1, 2) = Lok : Opi(1, 3) = 1 : Opi(1, 4) = Lok : Opi(1, 5) = 1 : Opi(1, 6) = 2
        Geo(2, 1) = zero : Geo(2, 2) = -rd90 : Geo(2, 3) = -rm : Geo(2, 4) = Hm - rm : Geo(2, 5) = rm
        Opi(2, 1) = 1 : Opi(2, 2) = Lok : Opi(2, 3) = Lok : Opi(2, 4) = Lok : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = zero : Geo(3, 2) = Hm - rm : Geo(3, 3) = zero : Geo(3, 4) = rm : Geo(3, 5) = -rd90
        Opi(3, 1) = Lok : Opi(3, 2) = Lok : Opi(3, 3) = 2 : Opi(3, 4) = Lok : Opi(3, 5) = 3 : Opi(3, 6) = 1
        Geo(4, 1) = -rd90 : Geo(4, 2) = rd90 : Geo(4, 3) = rm : Geo(4, 4) = rm : Geo(4, 5) = rm
        Opi(4, 1) = 1 : Opi(4, 2) = Lok : Opi(4, 3) = Lok : Opi(4, 4) = Lok : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = rm : Geo(5, 2) = zero : Geo(5, 3) = B2 : Geo(5, 4) = zero : Geo(5, 5) = zero
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 3 : Opi(5, 4) = Lok : Opi(5, 5) = 1 : Opi(5, 6) = 2
        Lelem = 5 : GoTo cdm
' Type 11 drops the lip tilt by setting the shared alfa_odr to 0, while type 12 keeps the value it
' arrives with.
M1112:
        'Jakoś wkradł się ten błąd, że wisiał po modyfikacji! Najwyraźniej nie poprawiłem wersji :(
        If TypProf = 11 Then alfa_odr = 0
        B1 = B - t : B2 = D - t : cm = c - 0.5 * t * (1 + Math.Sin(alfa_odr))
        If Row_prom = 0 Then r1 = Rrr(1) + t / 2 Else r1 = rm
        ' b1, b2 and b3 are the lip, fillet-start and flange-corner x values, g for the top flange
        ' on negative x and d for the bottom on positive x; alfa_odr = 0 gives b2g = b1g = B - t
        ' and b3g = B - t - r1.
        b1g = B - 0.5 * t * (1 + Math.Cos(alfa_odr))
        b1d = D - 0.5 * t * (1 + Math.Cos(alfa_odr))
        dl_fart = (cm - r1 * (1 - Math.Sin(alfa_odr))) / Math.Cos(alfa_odr)
        b2g = b1g - dl_fart * Math.Sin(alfa_odr) : b2d = b1d - dl_fart * Math.Sin(alfa_odr)
        b3g = b2g - r1 * Math.Cos(alfa_odr) : b3d = b2d - r1 * Math.Cos(alfa_odr)
        Geo(1, 1) = -b1g : Geo(1, 2) = Hm - cm : Geo(1, 3) = -b2g
        Geo(1, 4) = Hm - r1 * (1 - Math.Sin(alfa_odr)) : Geo(1, 5) = rd90 - alfa_odr
        Opi(1, 1) = Lok : Opi(1, 2) = 1 : Opi(1, 3) = Lok : Opi(1, 4) = 1 : Opi(1, 5) = Lok : Opi(1, 6) = Lok
        Geo(2, 1) = rd90 - alfa_odr : Geo(2, 2) = -rd90 + alfa_odr : Geo(2, 3) = -b3g
        Geo(2, 4) = Hm - r1 : Geo(2, 5) = r1
        Opi(2, 1) = 2 : Opi(2, 2) = 1 : Opi(2, 3) = Lok : Opi(2, 4) = 1 : Opi(2, 5) = Lok : Opi(2, 6) = Lok
        Geo(3, 1) = -b3g : Geo(3, 2) = Hm : Geo(3, 3) = -rm : Geo(3, 4) = Hm
        Geo(3, 5) = zero
        Opi(3, 1) = Lok : Opi(3, 2) = Lok : Opi(3, 3) = 1 : Opi(3, 4) = Lok : Opi(3, 5) = 2 : Opi(3, 6) = 2
        Geo(4, 1) = zero : Geo(4, 2) = -rd90 : Geo(4, 3) = -rm : Geo(4, 4) = Hm - rm : Geo(4, 5) = rm
        Opi(4, 1) = 1 : Opi(4, 2) = Lok : Opi(4, 3) = Lok : Opi(4, 4) = Lok : Opi(4, 5) = Lok : Opi(4, 6) = Lok
        Geo(5, 1) = zero : Geo(5, 2) = Hm - rm : Geo(5, 3) = zero : Geo(5, 4) = rm : Geo(5, 5) = -rd90
        Opi(5, 1) = Lok : Opi(5, 2) = Lok : Opi(5, 3) = 2 : Opi(5, 4) = Lok : Opi(5, 5) = 3 : Opi(5, 6) = 1
        Geo(6, 1) = -rd90 : Geo(6, 2) = rd90 : Geo(6, 3) = rm : Geo(6, 4) = rm : Geo(6, 5) = rm
        Opi(6, 1) = 1 : Opi(6, 2) = Lok : Opi(6, 3) = Lok : Opi(6, 4) = Lok : Opi(6, 5) = Lok : Opi(6, 6) = Lok
        Geo(7, 1) = rm : Geo(7, 2) = zero : Geo(7, 3) = b3d : Geo(7, 4) = zero : Geo(7, 5) = zero
        Opi(7, 1) = Lok : Opi(7, 2) = Lok : Opi(7, 3) = 3 : Opi(7, 4) = Lok : Opi(7, 5) = 2 : Opi(7, 6) = 2
        Geo(8, 1) = zero : Geo(8, 2) = rd90 - alfa_odr : Geo(8, 3) = b3d
        Geo(8, 4) = r1 : Geo(8, 5) = r1
        Opi(8, 1) = 2 : Opi(8, 2) = 1 : Opi(8, 3) = Lok : Opi(8, 4) = 3 : Opi(8, 5) = Lok : Opi(8, 6) = Lok
        Geo(9, 1) = b2d : Geo(9, 2) = r1 * (1 - Math.Sin(alfa_odr)) : Geo(9, 3) = b1d
        Geo(9, 4) = cm : Geo(9, 5) = rd90 - alfa_odr
        Opi(9, 1) = Lok : Opi(9, 2) = 1 : Opi(9, 3) = Lok : Opi(9, 4) = 3 : Opi(9, 5) = Lok : Opi(9, 6) = Lok
        Lelem = 9
' Area and first moments: each straight row adds length × t at its midpoint, e.g. (0,0) to (0,100)
' with t = 2 adds dA = 200, nothing to Sx and 10000 to Sy; arc rows go through Pole_Mstat_luku.
cdm:    AA = zero : Sx = 0 : Sy = 0
        ' The extents start from row 1's start point, which works because every branch begins with
        ' a straight row; Oblicz1 widens them after the shift.
        xmin = Geo(1, 1) : xmax = xmin : ymin = Geo(1, 2) : ymax = ymin
        'Na razie wynik mam bez grubo"ci - bo i po co mi grubo" !
        For i = 1 To Lelem
            ' Every row gets the same wall thickness t.
            tusze(i) = t
            If Opi(i, 1) = 0 Then
                dA = Math.Sqrt((Geo(i, 1) - Geo(i, 3)) ^ 2 + (Geo(i, 2) - Geo(i, 4)) ^ 2) * t
                AA += dA
                Sx += dA * (Geo(i, 1) + Geo(i, 3)) / 2 : Sy += dA * (Geo(i, 2) + Geo(i, 4)) / 2
            Else : x1p = Geo(i - 1, 3) : y1p = Geo(i - 1, 4)
                ' An arc starts from the previous row's columns 3 and 4, so row 1 cannot be an
                ' arc; in every branch the row before an arc is a straight one whose end point
                ' that is.
                Pole_Mstat_luku(i, x1p, y1p, AA, Sx, Sy, t)
            End If
        Next i
        ' If the total length or t is 0, AA is 0 and the Single division gives NaN or infinity,
        ' which then spreads into every shifted coordinate.
        xsc = Sx / AA : ysc = Sy / AA
        xmin -= xsc : xmax -= xsc : ymin -= ysc : ymax -= ysc
        ' Only positions move: in arc rows columns 1 and 2 are angles and column 5 the radius, so
        ' just columns 3 and 4 are shifted.
        For i = 1 To Lelem
            If Opi(i, 1) = 0 Then
                Geo(i, 1) = Geo(i, 1) - xsc : Geo(i, 2) = Geo(i, 2) - ysc
                Geo(i, 3) = Geo(i, 3) - xsc : Geo(i, 4) = Geo(i, 4) - ysc
            Else
                Geo(i, 3) = Geo(i, 3) - xsc : Geo(i, 4) = Geo(i, 4) - ysc
            End If
        Next i
        ' Runs after the shift, so the fixed Geo rows it reads are already relative to the
        ' centroid.
        Call Szukaj_min_max()
        ' Oblicz1 only adds to these totals, so they must be zeroed before the pass.
        Jx = zero : Jxy = zero : Jy = zero : Js = zero : PoleSC = zero : Jxxs = zero : Jyys = zero
        PoleSS = zero : Iw1 = zero : Iw2 = zero
        omega = zero : RR = zero : rx = zero : ry = zero
        For i = 1 To Lelem
            If Opi(i, 1) = 0 Then
                Call Oblicz1(Geo(i, 1), Geo(i, 2), Geo(i, 3), Geo(i, 4), Geo(i, 5))
            Else
                ' Same chord split as Pole_Mstat_luku, so the centroid and moments use identical
                ' chords: a sweep of 1.5708 gives Int(22.5) = 22 chords, and any count below 3,
                ' including a zero sweep, is raised to 3.
                LK = Int(Math.Abs(Geo(i, 2) / 0.06981316))
                If LK < 3 Then LK = 3
                dAlfa = Geo(i, 2) / LK
                x1p = Geo(i - 1, 3) : y1p = Geo(i - 1, 4)
                For j = 1 To LK
                    ' Each chord has length 2·r·sin(|dAlfa| / 2) and points along the tangent at
                    ' the chord's mid-angle Geo(i,1) + (j - 0.5)·dAlfa; r = 6 and dAlfa = 1.5708 /
                    ' 22 ≈ 0.0714 give a chord of about 0.428.
                    x2p = x1p + 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Cos(Geo(i, 1) + (2 * j - 1) * dAlfa / 2)
                    y2p = y1p + 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Sin(Geo(i, 1) + (2 * j - 1) * dAlfa / 2)
                    ' Tetai handed to Oblicz1 is the tangent angle at the chord's start, not at
                    ' its midpoint used for the step.
                    Tetai = Geo(i, 1) + (j - 1) * dAlfa
                    Call Oblicz1(x1p, y1p, x2p, y2p, Tetai)
                    x1p = x2p : y1p = y2p
                Next j
            End If
        Next i
        ' Jeszcze rysuneczek, przynajmniej próbnie!
        Call Rysowanko()
    End Sub
    ''' <summary>
    ''' Adds one arc row's area and first moments to the caller's running totals by walking LK
    ''' chords from (xpocz, ypocz), each adding chord length × tlok at its midpoint. It overwrites
    ''' the shared LK, dAlfa, x1p, y1p, x2p, y2p and dA, and leaves x1p, y1p at the arc's computed
    ''' end point.
    ''' </summary>
    Private Sub Pole_Mstat_luku(ByVal i As Integer, ByVal xpocz As Single, _
                                ByVal ypocz As Single, ByRef AAA As Single, _
                                ByRef SXSX As Single, ByRef SYSY As Single, _
                                ByVal tlok As Single)
        Dim i1 As Integer
        ' Sweep divided by 0.06981316 and truncated, at least 3, matching the second-moment pass
        ' in the load handler.
        LK = Int(Math.Abs(Geo(i, 2) / 0.06981316))
        If LK < 3 Then LK = 3
        dAlfa = Geo(i, 2) / LK
        x1p = xpocz : y1p = ypocz
        For i1 = 1 To LK
            x2p = x1p + 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Cos(Geo(i, 1) + (2 * i1 - 1) * dAlfa / 2)
            y2p = y1p + 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Sin(Geo(i, 1) + (2 * i1 - 1) * dAlfa / 2)
            ' Chord length times thickness; the chord is shorter than the true arc, so more chords
            ' bring the area closer to r·|sweep|·t.
            dA = Math.Sqrt((x1p - x2p) ^ 2 + (y1p - y2p) ^ 2) * tlok
            AAA = AAA + dA
            '+ środek lokalny
            SXSX = SXSX + dA * (x1p + x2p) / 2 : SYSY = SYSY + dA * (y1p + y2p) / 2
            x1p = x2p : y1p = y2p
        Next i1
    End Sub
    ''' <summary>
    ''' Sets xmink..ymaxk, the outer extent used for scaling, from fixed Geo rows per profile type,
    ''' adding half the thickness where the wall face lies beyond the midline. The row numbers match
    ''' the layouts built in the load handler, so changing a layout means changing these indices; an
    ''' unlisted type leaves all four at 0.
    ''' </summary>
    Private Sub Szukaj_min_max()
        ' żeby to było krótsze, to trzeba by zmienić wszystkie geo... na takie same jak poprzednio a i oczywiście
        ' i Broken... na takie same! A tak z mojego początkiem skakało na (ponadgidnitko) geometrię: Ale tych Geo to pamiętasz i ze trzy razy proponowałem
        ' ale przecież mogę je dać tu, wołane w zależności od przekroju (no i sześć przelicznikó je, intersuje mnie nowa geometria:
        xmink = 0 : xmaxk = 0 : ymink = 0 : ymaxk = 0
        Select Case TypProf
            Case 10
                GoTo M10
            Case 12, 11
                GoTo M1112
            Case 20
                GoTo M20
            Case 21
                GoTo M21
            Case 22
                GoTo M22
            Case 30
                GoTo M30
            Case 31
                GoTo M31
            Case Else
                GoTo cdmkxx
        End Select
M30:
        ' Left from the x = 0 row 5, right from flange row 1, bottom and top from flange rows 15
        ' and 3.
        xmink = Geo(5, 1) - t / 2 : xmaxk = Geo(1, 1) + t / 2
        ymink = Geo(15, 2) - t / 2 : ymaxk = Geo(3, 2) + t / 2
        GoTo cdmkxx
M31:
        xmink = Geo(7, 1) - t / 2 : xmaxk = Geo(3, 1) + t / 2
        ymink = Geo(17, 2) - t / 2 : ymaxk = Geo(5, 2) + t / 2
        GoTo cdmkxx
M20:
        ' The right extent is the flange end Geo(1,1) itself, with no t / 2 added.
        xmink = Geo(3, 1) - t / 2 : xmaxk = Geo(1, 1)
        ymink = Geo(5, 2) - t / 2 : ymaxk = Geo(1, 2) + t / 2
        GoTo cdmkxx
M21:
        xmink = Geo(5, 1) - t / 2 : xmaxk = Geo(1, 1) + t / 2
        ymink = Geo(7, 2) - t / 2 : ymaxk = Geo(3, 2) + t / 2
        GoTo cdmkxx
M22:
        xmink = Geo(7, 1) - t / 2 : xmaxk = Geo(3, 1) + t / 2
        ymink = Geo(9, 2) - t / 2 : ymaxk = Geo(5, 2) + t / 2
        GoTo cdmkxx
M10:
        ' The x extents are the two flange tips, the negative one from row 1 and the positive one
        ' from row 5, with no thickness added.
        xmink = Geo(1, 1) : xmaxk = Geo(5, 3)
        ymink = Geo(5, 2) - t / 2 : ymaxk = Geo(1, 2) + t / 2
        GoTo cdmkxx
M1112:
        ' Left from the top lip tip in row 1 and right from the bottom lip end in row 9, each
        ' widened by t / 2.
        xmink = Geo(1, 1) - t / 2 : xmaxk = Geo(9, 3) + t / 2
        ymink = Geo(7, 2) - t / 2 : ymaxk = Geo(3, 2) + t / 2
cdmkxx:
        'Tutaj chyba najprościej - punkto wa, czyli bez grubości:
    End Sub
    ''' <summary>
    ''' Adds one straight piece's contributions: its end point widens xmin..ymax, then thin-strip
    ''' second moments about the current axes (own term set by the angle Tetai plus a parallel-axis
    ''' term at the midpoint), the open thin-wall torsion term L·t³/3, and the rx, ry integrals.
    ''' </summary>
    Private Sub Oblicz1(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, _
                        ByVal y2 As Single, ByVal Tetai As Single)
        If x2 < xmin Then xmin = x2
        If x2 > xmax Then xmax = x2
        If y2 < ymin Then ymin = y2
        If y2 > ymax Then ymax = y2
        Llok = Math.Sqrt((x1 - x2) ^ 2 + (y1 - y2) ^ 2)
        ' Też jak obracasz to sprawdzić nie zaszkodzi promień w (środku ciężkości tej linii:
        xsco = (x1 + x2) / 2
        ysco = (y1 + y2) / 2
        ' For a piece with sin(Tetai) = 1, L = 100 centred at y = 0 and t = 2, Jx gains 100³ / 12
        ' · 2 ≈ 166667, Jy only its xsco² term, and Js gains 100·8 / 3 ≈ 266.7.
        Jx += (Math.Sin(Tetai) ^ 2 * Llok ^ 3 / 12 + ysco ^ 2 * Llok) * t
        Jxy += (Math.Sin(Tetai) * Math.Cos(Tetai) * Llok ^ 3 / 12 + xsco * ysco * Llok) * t
        Jy += (Math.Cos(Tetai) ^ 2 * Llok ^ 3 / 12 + xsco ^ 2 * Llok) * t
        Js += Llok * t ^ 3 / 3
        '+ Skład SS:
        Dim AAA As Single, BBB As Single, CCC As Single, DDD As Single
        ' The range 10 To 31 covers every type that has a layout; any other TypProf adds nothing
        ' to rx or ry.
        Select Case TypProf
            Case 10 To 31
                ' AAA + BBB + CCC + DDD is the exact average along the piece of y·(x² + y²); times
                ' t·Llok it is the area integral. For y = 5 from x = 0 to 2 it gives 125 + 0 +
                ' 6.667 + 0 = 131.67, equal to 5·(4/3 + 25).
                AAA = y1 ^ 3 + 1.5 * y1 ^ 2 * (y2 - y1) + y1 * (y2 - y1) ^ 2 + 0.25 * (y2 - y1) ^ 3
                BBB = y1 * x1 ^ 2 + x1 * y1 * (x2 - x1) + 0.5 * x1 ^ 2 * (y2 - y1)
                CCC = (y1 * (x2 - x1) ^ 2 + 2 * x1 * (x2 - x1) * (y2 - y1)) / 3
                DDD = 0.25 * (x2 - x1) ^ 2 * (y2 - y1)
                rx += t * Llok * (AAA + BBB + CCC + DDD)
                'Każdy odcinek: (Iyi * Sinalfai ^ 2 + Ixi * Cosalfai ^ 2 + 2* Ixyi * Sinalfai * Cosalfai) * L
                ' A ze skoszonymi musimy uważać. na tu teoriampo obliczeniu g jakoś trzeba
                'u, k - upsilon, kappa
                AAA = x1 ^ 3 + 1.5 * x1 ^ 2 * (x2 - x1) + x1 * (x2 - x1) ^ 2 + 0.25 * (x2 - x1) ^ 3
                ' The same integral with x and y swapped, giving the average of x·(x² + y²) for
                ' ry.
                BBB = x1 * y1 ^ 2 + x1 * y1 * (y2 - y1) + 0.5 * y1 ^ 2 * (x2 - x1)
                CCC = (x1 * (y2 - y1) ^ 2 + 2 * y1 * (x2 - x1) * (y2 - y1)) / 3
                DDD = 0.25 * (y2 - y1) ^ 2 * (x2 - x1)
                ry += t * Llok * (AAA + BBB + CCC + DDD)
                ' u to jeszcze prosta, y to już trzba rzeczywiście sprawdzić ale kod masz?
            Case Else
                'No to do roboty: ide rysować:
        End Select
        ' + Składnik SC:
    End Sub
    ''' <summary>
    ''' Fills the whole bitmap with the system ButtonHighlight colour so each drawing starts on a
    ''' blank canvas.
    ''' </summary>
    Private Sub inicjujObszar()
        ' Dla rysowania tła obszaru
        Dim g As Graphics = Graphics.FromImage(m_objObszarRysowania)
        Dim rect As Rectangle
        g.Clear(SystemColors.ButtonHighlight)  ' Tam pierwsze to ogólny kolor (najwyższy z brzegu)
        rect = New Rectangle(0, 0, m_objObszarRysowania.Width, m_objObszarRysowania.Height)
        rect.Inflate(-2, -2)
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Works out the drawing window and scale, with ranges from the outer extents xmink..ymaxk and
    ''' window edges from xmin..ymax. The axis needing more units per pixel gets a 15% margin, and
    ''' the other is spread by 1.3 in proportion. The returned skalaRys is the smaller of
    ''' pixels-per-unit across and down, so the whole window fits.
    ''' </summary>
    Private Sub Skala_rys(ByVal Hpict As Integer, ByVal Vpict As Integer, _
                          ByRef xmi As Single, ByRef xma As Single, _
                          ByRef ymi As Single, ByRef yma As Single, _
                          ByRef roby As Single, ByRef skalaRys As Single)
        ' Tak aby policzyć skalę, przypomnij sobie to z tego programu.
        Dim dx, dy, skx, sky, delta As Object
        ' The locals above are all Object, so this arithmetic is late-bound; the local delta hides
        ' the field of the same name.
        dx = xmaxk - xmink
        roby = ymaxk - ymink
        skx = dx / Hpict
        sky = roby / Vpict
        skalaRys = skx
        ' With 400×300 pixels, x range 100 and y range 200, skx = 0.25 and sky ≈ 0.667, so the
        ' Else part runs: delta = 30, ymi = ymin - 30, yma = ymax + 30, dy ≈ 266.7 and xmi ≈
        ' 3.47·xmin.
        If sky < skalaRys Then
            delta = 0.15 * dx
            xmi = xmin - delta : xma = xmax + delta
            dy = dx * Vpict / Hpict
            ymi = 1.3 * dy * ymin / roby
            yma = 1.3 * dy * ymax / roby
        Else
            delta = 0.15 * roby
            ymi = ymin - delta : yma = ymax + delta
            dy = roby * Hpict / Vpict
            xmi = 1.3 * dy * xmin / dx
            xma = 1.3 * dy * xmax / dx
        End If
        ' Using one scale for both axes keeps the shape undistorted: a window 300 wide and 260
        ' high on 400×300 pixels gives 1.333 against 1.154, so 1.154 is kept.
        skalaRys = Hpict / (xma - xmi)
        If (Vpict / (yma - ymi)) < skalaRys Then skalaRys = Vpict / (yma - ymi)
    End Sub
    ''' <summary>
    ''' Draws a scale bar, the axes through the centroid and every row of the section into the
    ''' bitmap, then queues a repaint of Picture1 and writes the bitmap as a BMP into folder P1S.
    ''' Skala_rys must run first because fx and fy read Skala.
    ''' </summary>
    Private Sub Rysowanko()
        ' Tak na rzut oczka, nawet z grubościami (i zaokrągleniami!
        Dim xmi, xma, ymi, yma, roby, x1, y1, x2, y2 As Single
        Dim i, j, k, Dig As Integer, mfsmall As Font
        ' Dig is the point size of the mymfsmall1 font.
        Dig = 6
        mfsmall = New Font("TimesNewRoman", 13)
        Dim myBrush As New SolidBrush(Color.Black)
        Dim bBrush As New SolidBrush(Color.Blue)
        Dim blkPen As New Pen(Color.Black)
        Dim bluePen6 As New Pen(Color.Blue)
        Dim redPen05 As New Pen(Color.Red)
        Dim grayPen5 As New Pen(Color.LightGray)
        ' Clear before taking the Graphics used for drawing, so earlier drawings do not remain.
        inicjujObszar()
        Dim g As Graphics = Graphics.FromImage(m_objObszarRysowania)
        blkPen.Width = 1
        'Do rysowania informacji jako takich:
        Call Skala_rys(Pc_H, Pc_V, xmi, xma, ymi, yma, roby, Skala)
        ' Teraz, co zrobimy w każdej sytuacji (czytaj: każdym rozmiarze:)->
        ' Te dwa nie od rzeczy, troszkę mi zajmują więcej miejsca, niż zawsze wyjdzie, ale zostawmy.
        ' The scale bar is chosen from the section height roby: 1000 mm above 1000, 50 mm up to
        ' 100, and 100 mm otherwise. Example: roby = 250 and Skala = 1.2 put the bar's end at x =
        ' 122 pixels.
        If roby > 1000 Then delta = 1000 : delt = "1000" Else _
        If roby <= 100 Then delta = 50 : delt = "50" Else delta = 100 : delt = "100"
        ' The bar sits at a fixed 300 pixels down, from x = 5 to 2 + Skala·delta.
        g.DrawEllipse(blkPen, 5, 300, 2, 2)
        x2 = 2 + Skala * delta
        g.DrawEllipse(blkPen, x2, 300, 2, 2)
        g.DrawLine(blkPen, 5, 301, x2, 301)
        g.DrawString(delt + " mm", mfsmall, myBrush, 15, 279)
        '************ Reszta, rysuneczka, itd. ***************
        bluePen6.Width = 1
        bluePen6.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Dim mymfsmall1 As New Font("arial", Dig)
        Dim X0, Y0 As Single
        X0 = 0 : Y0 = 0
        ' After the shift the origin is the centroid, so these axes cross there; each one reaches
        ' 5 to 8 percent past the extent on its side, with Int truncating the far end.
        x1 = fx(X0) : y1 = fy(Y0) : x2 = fx(Int(1.05 * xmax)) : y2 = fy(0)
        g.DrawLine(bluePen6, x1, y1, x2, y2)
        x2 = fx(Int(1.08 * xmin)) : g.DrawLine(bluePen6, x1, y1, x2, y2)
        x2 = fx(0) : y2 = fy(Int(1.05 * ymax)) : g.DrawLine(bluePen6, x1, y1, x2, y2)
        y2 = fy(Int(1.07 * ymin)) : g.DrawLine(bluePen6, x1, y1, x2, y2)
        '+ opisy osi:
        x1 = fx(1.15 * xmax) : y1 = fy(0.1 * ymin)
        g.DrawString("x", mfsmall, bBrush, x1, y1)
        x1 = fx(0.35 * xmin) : y1 = fy(1.3 * ymin)
        g.DrawString("y", mfsmall, bBrush, x1, y1)
        redPen05.Width = 0.5
        redPen05.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        grayPen5.Width = 5
        For i = 1 To Lelem
            For j = i To Lelem
                ' y is negated before fy so positive y appears upwards, since screen rows grow
                ' downwards; each piece is drawn as a wide light-gray stroke for the wall with a
                ' thin red dash-dot midline over it.
                If Opi(i, 1) = 0 Then ' No to od razu default - odcinek
                    x1 = fx(Geo(i, 1)) : y1 = fy(-Geo(i, 2)) : x2 = fx(Geo(i, 3)) : y2 = fy(-Geo(i, 4))
                    g.DrawLine(grayPen5, x1, y1, x2, y2)
                    g.DrawLine(redPen05, x1, y1, x2, y2)
                Else ' No to rozwiązać w tej wstawce nie wolno brokena. Ale jest tak pewniej. No jeeesze grosikp
                    ' The drawing uses coarser chords than the integrals: a sweep of 1.5708 gives
                    ' Int(3.5) + 1 = 4 chords, and a zero sweep still gives 1.
                    LK = Int(Math.Abs(Geo(i, 2) / 0.4488)) + 1
                    dAlfa = Geo(i, 2) / LK
                    ' Working in negated y, the chord step subtracts the sine term so arcs mirror
                    ' the same way as the straight rows.
                    x1p = Geo(i - 1, 3) : y1p = -Geo(i - 1, 4)
                    x1 = fx(x1p) : y1 = fy(y1p) ' Co za głupie to obejście ale skoro...
                    For k = 1 To LK
                        x2p = x1p + 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Cos(Geo(i, 1) + (2 * k - 1) * dAlfa / 2)
                        x2 = fx(x2p)
                        y2p = y1p - 2 * Geo(i, 5) * Math.Sin(Math.Abs(dAlfa) / 2) * Math.Sin(Geo(i, 1) + (2 * k - 1) * dAlfa / 2)
                        y2 = fy(y2p)
                        g.DrawLine(grayPen5, x1, y1, x2, y2)
                        g.DrawLine(redPen05, x1, y1, x2, y2)
                        x1p = x2p : y1p = y2p
                    Next k
                End If
            Next j
        Next i
        ' Invalidate only queues a repaint; Picture1_Paint then copies the finished bitmap.
        Picture1.Invalidate()
        g.Dispose() : mfsmall.Dispose() : mymfsmall1.Dispose() : myBrush.Dispose() : bBrush.Dispose()
        blkPen.Dispose() : bluePen6.Dispose() : redPen05.Dispose() : grayPen5.Dispose()
        ' Save raises an exception if P1S does not name a folder that can be written.
        Me.m_objObszarRysowania.Save(P1S + "\CPrysrob.bmp", Imaging.ImageFormat.Bmp)
    End Sub
    ''' <summary>
    ''' Maps a section x to a pixel column: picture centre plus 3 pixels plus x·Skala; PcH2 = 200,
    ''' Skala = 2 and x = -10 give 183.
    ''' </summary>
    Private Function fx(ByVal x As Single) As Single
        ' Powinienem by to przenieść do CP_1, ale w sumie to do końca?
        ' Dla rysowania (0,0) obszaru
        fx = PcH2 + 3 + x * Skala
    End Function
    ''' <summary>
    ''' Maps y to a pixel row around the vertical centre without flipping, so callers negate y where
    ''' upwards matters; PcV2 = 150, Skala = 2 and y = -20 give 110.
    ''' </summary>
    Private Function fy(ByVal y As Single) As Single
        ' Dla rysowania (0,0) obszaru
        fy = PcV2 + y * Skala ' Tym razem skosy są po stronie dodatniej
    End Function
    ''' <summary>
    ''' Closes without touching Kontynuacja.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
    Private Sub Picture1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Picture1.Paint
        ' rysowanie
        Dim g As Graphics = e.Graphics   'tutaj coś namiesza (chyba) e.Graphics
        ' Copies the bitmap at its own size to the control's top-left corner on every repaint.
        g.DrawImage(m_objObszarRysowania, 0, 0, m_objObszarRysowania.Width, m_objObszarRysowania.Height)
    End Sub
    ''' <summary>
    ''' Clears the shared Kontynuacja flag before closing, which is the only difference from cmdOK.
    ''' </summary>
    Private Sub cmdWroc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWroc.Click
        Kontynuacja = False
        Me.Close()
    End Sub
End Class
