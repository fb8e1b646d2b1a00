''' <summary>
''' Dialog titled "B1 = B2" that shows a message from Msgtxt and records the user's choice in the
''' shared Kontynuacja flag before it closes.
''' </summary>
Public Class PZG_ZB1B2
    Private Sub PZG_ZB1B2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "B1 = B2"
        ' Captions come from the shared Msgtxt text table.
        cmdWroc.Text = Msgtxt(22)
        cmdDalej.Text = Msgtxt(23)
        Label1.Text = Msgtxt(25)
        cmdWroc.Focus()
    End Sub

    Private Sub cmdWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWroc.Click
        ' Kontynuacja tells which button closed the dialog: False for cmdWroc, True for cmdDalej.
        Kontynuacja = False
        Me.Close()
    End Sub
    Private Sub cmdDalej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDalej.Click
        Kontynuacja = True
        Me.Close()
    End Sub


End Class
