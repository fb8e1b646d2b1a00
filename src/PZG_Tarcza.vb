' Handles a form that loads four numbers and a two-way option from Platusz.cfg in folder P1S,
' shows them for editing, computes S from them and shows it in kN. Load must call CzytajT_cfg
' before filling the text boxes. Szycie is set by the load and by the option handlers, then used
' by the calculation. Exit and Dopisz set Dopisz_Tar before closing.
Option Strict Off
Option Explicit On

Public Class PZG_Tarcza
    Private Sub PZG_Tarcza_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Text = Msgtxt(72)
        Label2.Text = Msgtxt(73)
        Label20.Text = Msgtxt(74)
        Label3.Text = Msgtxt(75)
        Label30.Text = Msgtxt(76)
        Label5.Text = Msgtxt(77)
        Label50.Text = Msgtxt(78)
        frmFalda.Text = Msgtxt(79)
        optFalda_0.Text = Msgtxt(80)
        optFalda_1.Text = Msgtxt(81)
        cmdExit.Text = Msgtxt(22)
        cmdOblicz.Text = Msgtxt(82)
        cmdDopisz.Text = Msgtxt(83)

        CzytajT_cfg()
        Text1.Text = Format(tbl, "#0.00") 'powinno być przy zapisie
        Text2.Text = Format(hbl, "###0.0")
        Text4.Text = Format(broof, "#####0")
        cmdDopisz.Enabled = False
        lblWynik.Visible = False
        lblMinSztyw.Text = Msgtxt(84) & Format(Demo(Sztyw_ta), "## ### ##0") & " kN"

    End Sub

    Public Sub CzytajT_cfg()
        Dim aa As String

        aa = ""
        ' Each line holds a value and then a label word, so every value is followed by a read into
        ' aa that is thrown away; the order must match ZapiszT_cfg.
        FileOpen(1, P1S & "\Platusz.cfg", OpenMode.Input)
        Input(1, tbl)
        Input(1, aa)
        Input(1, hbl)
        Input(1, aa)
        Input(1, abl)
        Input(1, aa)
        Input(1, broof)
        Input(1, aa)
        Dim Falda As Integer
        Input(1, Falda)
        Input(1, aa)
        FileClose(1)

        ' A Falda other than 0 or 1 leaves both the options and Szycie unchanged.
        Select Case Falda
            Case 0
                optFalda_0.Checked = True
                Szycie = 1
            Case 1
                optFalda_1.Checked = True
                Szycie = 0.2
        End Select
        ' Clears any S from an earlier calculation.
        S = 0
    End Sub

    Public Sub ZapiszT_cfg()
        ' Output mode replaces the whole file, writing the fields in the order CzytajT_cfg reads
        ' them.
        FileOpen(1, P1S & "\Platusz.cfg", OpenMode.Output)
        PrintLine(1, NaszFor(tbl, "#0.00") & "    tbl")
        PrintLine(1, NaszFor(hbl, "###0.0") & "    hbl")
        PrintLine(1, NaszFor(abl, "####0") & "    abl")
        PrintLine(1, NaszFor(broof, "#####0") & "  broof")
        If optFalda_0.Checked Then
            PrintLine(1, "0        każda")
        Else
            PrintLine(1, "1       co druga")
        End If
        FileClose(1)

    End Sub


    Private Sub Czytaj_ekranT()

        tbl = CzytajSng(Text1.Text)
        hbl = CzytajSng(Text2.Text)
        broof = CzytajSng(Text4.Text)

    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click

        Dopisz_Tar = False
        Me.Close()


    End Sub


    Private Sub cmdDopisz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDopisz.Click
        Dopisz_Tar = True
        Kontynuacja = True
        Me.Close()

    End Sub

    Private Sub cmdOblicz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOblicz.Click

        Czytaj_ekranT()
        abl = 1000 * a
        ' Example: Szycie 1, tbl 1, broof 1000 (cube root 10, so 50+100=150), abl 1000 and hbl 100
        ' give 1*1*150*1000/100 = 1500.
        S = Szycie * (tbl ^ 1.5) * (50 + 10 * (broof ^ (1 / 3))) * abl / hbl
        If Demover Then
            MsgBox(Msgtxt(26), MsgBoxStyle.Information, "NosPla   -   UWAGA")
            Me.Text = "WERSJA DEMO"
        End If
        lblWynik.Text = Msgtxt(85) & Format(Demo(S), "## ### ##0") & " kN"
        lblWynik.Visible = True
        ' Saving here means the next load shows the values just used.
        ZapiszT_cfg()
        ' Dopisz stays disabled until a result exists.
        cmdDopisz.Enabled = True
    End Sub

    ''' <summary>
    ''' The Szycie set here is the first factor of the formula in cmdOblicz_Click.
    ''' </summary>
    Private Sub optFalda_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFalda_0.CheckedChanged
        Szycie = 1
    End Sub

    Private Sub optFalda_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFalda_1.CheckedChanged
        Szycie = 0.2
    End Sub

End Class
