''' <summary>
''' Stand-in for the print and preview program W98_PRT.exe. It draws the text and picture records
''' of PZG.wyd on one page at 5 pixels per unit and saves the page as a PNG image: for mode -20
''' (preview) as $a2.emf beside W_KK.txt, for mode 2 as PZG.emf beside PZG.wyd, and for modes -1
''' and 1 (print) as wydruk.png beside W_KK.txt, since there is no printer here. Other records
''' (lines, fonts, page settings) and records with a "$" value are skipped.
''' </summary>
Module W98_PRT
    Const Px As Single = 5

    ' An empty value keeps the last one and "@d" adds d to it.
    Function Wartosc(ByVal pole As String, ByVal ostatnia As Single) As Single
        pole = Trim(pole)
        If pole = "" Then Return ostatnia
        If pole.StartsWith("@") Then Return ostatnia + CSng(Val(pole.Substring(1)))
        Return CSng(Val(pole))
    End Function

    ' New Bitmap opens the path as given (under MONO_IOMAP Image.FromFile would map it first).
    Function Obraz(ByVal sciezka As String) As Image
        Try
            Return New Bitmap(sciezka)
        Catch ex As Exception
            Return New Bitmap(Replace(sciezka, "\", "/"))
        End Try
    End Function

    Sub Main(ByVal args() As String)
        Dim kk As String = Replace(args(0), "\", "/")
        Dim ust() As String = IO.File.ReadAllLines(kk)
        Dim tryb As Integer = CInt(Val(ust(0)))
        Dim wyd As String = Replace(Trim(ust(1)), "\", "/")
        Dim rekordy() As String = IO.File.ReadAllLines(wyd)
        ' x is where the last text ended, so "@d" and an empty x continue after it.
        Dim x, y, ymax As Single
        Dim strona As New Bitmap(CInt(210 * Px), CInt(600 * Px))
        Dim g As Graphics = Graphics.FromImage(strona)
        g.Clear(Color.White)
        Dim i As Integer = 0
        Do While i < rekordy.Length - 1
            Dim p() As String = Split(rekordy(i), ",")
            Dim rodzaj As String = Trim(p(0))
            If (rodzaj = "3" And p.Length > 2) Or (rodzaj = "5" And p.Length > 4) Then
                If Not rekordy(i).Contains("$") Then
                    x = Wartosc(p(1), x) : y = Wartosc(p(2), y)
                    If rodzaj = "3" Then
                        Dim wysokosc As Single = 3.5F
                        If p.Length > 5 AndAlso Val(p(5)) > 0 Then wysokosc = CSng(Val(p(5)))
                        Dim styl As FontStyle = If(p.Length > 11 AndAlso Val(p(11)) >= 700, FontStyle.Bold, FontStyle.Regular)
                        Using f As New Font(FontFamily.GenericSansSerif, wysokosc * Px * 0.8F, styl, GraphicsUnit.Pixel)
                            g.DrawString(rekordy(i + 1), f, Brushes.Black, x * Px, (y - wysokosc) * Px)
                            x += g.MeasureString(rekordy(i + 1), f).Width / Px
                        End Using
                    Else
                        Dim w As Single = CSng(Val(p(3))), h As Single = CSng(Val(p(4)))
                        Try
                            Using obr As Image = Obraz(rekordy(i + 1))
                                g.DrawImage(obr, x * Px, y * Px, w * Px, h * Px)
                            End Using
                        Catch ex As Exception
                            g.DrawRectangle(Pens.Gray, x * Px, y * Px, w * Px, h * Px)
                        End Try
                    End If
                    ymax = Math.Max(ymax, y)
                End If
                i += 2
            Else
                i += 1
            End If
        Loop
        g.Dispose()

        Dim cel As String
        Select Case tryb
            Case -20 : cel = IO.Path.Combine(IO.Path.GetDirectoryName(kk), "$a2.emf")
            Case 2 : cel = IO.Path.Combine(IO.Path.GetDirectoryName(wyd), "PZG.emf")
            Case Else : cel = IO.Path.Combine(IO.Path.GetDirectoryName(kk), "wydruk.png")
        End Select
        Using wynik As Bitmap = strona.Clone(New Rectangle(0, 0, strona.Width, CInt((ymax + 1) * Px)), strona.PixelFormat)
            wynik.Save(cel, Imaging.ImageFormat.Png)
        End Using
        strona.Dispose()
    End Sub
End Module
