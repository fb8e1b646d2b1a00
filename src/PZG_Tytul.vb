''' <summary>
''' Lets the user edit two header strings in two text boxes, each with a button that clears its box.
''' </summary>
Public Class PZG_Tytul

    Private Sub PZG_Tytul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "NosPla  -  " & Msgtxt(70)
        cmdDalej.Text = Msgtxt(23)
        Text1_0.Text = Nagl4
        Text1_1.Text = Nagl6
    End Sub


    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Text1_0.Text = ""
    End Sub

    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Text1_1.Text = ""
    End Sub

    Private Sub cmdDalej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDalej.Click
        ' Only this handler copies the boxes back, so closing the form any other way leaves Nagl4
        ' and Nagl6 unchanged; a cleared box stores an empty string.
        Nagl4 = Text1_0.Text
        Nagl6 = Text1_1.Text
        Me.Close()
    End Sub
End Class
