Public Class PZG_Tplus

    Private Sub PZG_Tplus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "t+"
        ' New Bitmap opens the path as Image.Save wrote it; under MONO_IOMAP Image.FromFile first
        ' looks for the mapped path and fails.
        Picture1.Image = New Bitmap(P1S + "\PZGrys2.bmp")
        Me.Width = Picture1.Width + 60
        cmdDalej.Left = Me.Width - 150
        cmdWroc.Text = Msgtxt(22)
        cmdDalej.Text = Msgtxt(23)
        Label1.Text = Msgtxt(67)
        ' Prefill with a value above t so that accepting the default passes the check in
        ' cmdDalej_Click. For example, t = 2.00 gives 2.10.
        If tplus > t Then
            Text1.Text = Format(tplus, "###0.00")
        Else
            Text1.Text = Format(t + 0.1, "###0.00")
        End If
    End Sub


    Private Sub cmdWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWroc.Click
        Kontynuacja = False
        Dim obraz As Image = Picture1.Image
        Me.Close()
        Me.Dispose()
        obraz.Dispose()
    End Sub


    Private Sub cmdDalej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDalej.Click
        Dim w As Single
        w = CzytajSng(Text1.Text)
        ' A value equal to t is rejected too, and the dialog stays open with Kontynuacja False.
        If w <= t Then
            MsgBox(MsgBl(18) + "  " + Format(t, "0.00"), MsgBoxStyle.Critical, "NosPla   -   UWAGA")
            Kontynuacja = False
            Exit Sub
        End If
        Kontynuacja = True
        tplus = w
        Taw(Nr_rys, 4) = tplus
        ' The image is let go after the form: Mono lays the form out again while disposing it.
        Dim obraz As Image = Picture1.Image
        Me.Close()
        Me.Dispose()
        obraz.Dispose()
    End Sub
End Class
