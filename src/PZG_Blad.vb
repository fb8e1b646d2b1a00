''' <summary>
''' Shows a notice whose text is picked from MsgBl by BladStyl at load; its one button sets
''' Kontynuacja to False and closes the form.
''' </summary>
Public Class PZG_Blad

    Private Sub PZG_Blad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "NosPla   -    UWAGA:"
        cmdWroc.Text = Msgtxt(22)
        ' A BladStyl value outside 1 to 4 matches no case, so TextBox1 keeps its designer text.
        Select Case BladStyl
            Case 1
                TextBox1.Text = MsgBl(21)
            Case 2
                TextBox1.Text = MsgBl(23)
            Case 3
                TextBox1.Text = MsgBl(24)
            Case 4
                TextBox1.Text = MsgBl(25)
        End Select

    End Sub

    Private Sub cmdWroc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWroc.Click
        ' This is set before closing, so code that checks Kontynuacja after the form closes sees
        ' False.
        Kontynuacja = False
        Me.Close()
    End Sub
End Class
