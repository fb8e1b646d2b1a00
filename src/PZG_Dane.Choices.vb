' Handles the form's choice controls. Radio groups store a numeric setting (fyb with Index_Stali,
' k1016) or a layout number Uklad, eight shape pictures set Nr_rys, and three pictures set Jezyk
' and call Adapta. A shape click is the main path: it sets TypProf, Nr_rysW, cjest and alfajest,
' shows only that shape's input rows, and copies the shape's Taw row into text boxes and into D,
' tplus, c and the alfa angle fields. It then rebuilds the layout pictures. Layout clicks read the
' TypProf and Nr_rys left by the last shape click, and both handlers use the same rule to map
' Uklad to a P_5 picture.
Partial Public Class PZG_Dane
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The button's Tag picks a fixed fyb value, for example Tag 2 gives 320. A Tag outside 0 to 4
    ''' leaves fyb unchanged but is still stored in Index_Stali. The handler does not test Checked,
    ''' so it also runs for the button being cleared, and the stored values come from the last event
    ''' raised.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1_4.CheckedChanged, Option1_3.CheckedChanged, Option1_2.CheckedChanged, Option1_1.CheckedChanged, Option1_0.CheckedChanged
        Dim ctl As Control = DirectCast(sender, Control)
        Dim i As Integer
        i = CInt(ctl.Tag)
        Select Case i
            Case 0
                fyb = 250
            Case 1
                fyb = 280
            Case 2
                fyb = 320
            Case 3
                fyb = 350
            Case 4
                fyb = 390
        End Select
        Index_Stali = i
    End Sub

    ''' <summary>
    ''' Option2_0 and Option2_1 are a pair: each sets k1016 to 2 or 4 and shows the matching one of
    ''' Picture30 and Picture3. Neither tests Checked, so a switch runs both handlers and the last
    ''' one raised decides the result.
    ''' </summary>
    Private Sub Option2_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2_0.CheckedChanged
        k1016 = 2
        Me.Picture3.Visible = False
        Me.Picture30.Visible = True
    End Sub

    Private Sub Option2_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2_1.CheckedChanged
        k1016 = 4
        Me.Picture30.Visible = False
        Me.Picture3.Visible = True
    End Sub

    ''' <summary>
    ''' Moves the highlight from the old layout picture to the new one. The new Uklad comes from the
    ''' button's Tag, shifted by 4 for shapes whose TypProf is below 19.
    ''' </summary>
    Private Sub optUklad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUklad_9.CheckedChanged, optUklad_8.CheckedChanged, optUklad_7.CheckedChanged, optUklad_6.CheckedChanged, optUklad_5.CheckedChanged, optUklad_4.CheckedChanged, optUklad_3.CheckedChanged, optUklad_2.CheckedChanged, optUklad_10.CheckedChanged, optUklad_1.CheckedChanged, optUklad_0.CheckedChanged
        Dim ctl As Control = DirectCast(sender, Control)
        Dim i As Integer
        i = CInt(ctl.Tag)
        ' Picture rule: Uklad 0 to 4 maps to P_5(Uklad) for shapes 0, 3 and 6, and to P_5(Uklad +
        ' 11) for the other shapes. Uklad 5 to 14 maps to P_5(Uklad - 4). The old picture must be
        ' cleared with this rule before Uklad is overwritten, or its frame stays.
        Select Case Uklad
            Case 0 To 4
                Select Case Nr_rys
                    Case 0, 3, 6
                        P_5(Uklad).BorderStyle = BorderStyle.None
                    Case Else
                        P_5(Uklad + 11).BorderStyle = BorderStyle.None
                End Select
            Case 5 To 14
                P_5(Uklad - 4).BorderStyle = BorderStyle.None
        End Select
        Uklad = i
        ' TypProf below 19 occurs only for shapes 0, 3 and 6 (TypProf 11, 10 and 12). For those
        ' shapes Tag 3 gives Uklad 7, which maps to P_5(3), while Tag 0 stays 0 and also maps to
        ' P_5(0). For the other shapes Tag 3 stays Uklad 3, which maps to P_5(14).
        If TypProf < 19 And i > 0 Then
            Uklad = i + 4
        End If
        Select Case Uklad
            Case 0 To 4
                Select Case Nr_rys
                    Case 0, 3, 6
                        P_5(Uklad).BorderStyle = BorderStyle.Fixed3D
                    Case Else
                        P_5(Uklad + 11).BorderStyle = BorderStyle.Fixed3D
                End Select
            Case 5 To 14
                P_5(Uklad - 4).BorderStyle = BorderStyle.Fixed3D
        End Select
    End Sub

    Private Sub Picture1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1_6.Click, Picture1_5.Click, Picture1_4.Click, Picture1_3.Click, Picture1_2.Click, Picture1_1.Click, Picture1_0.Click, Picture1_7.Click
        Dim ctl As Control = DirectCast(sender, Control)
        Dim i As Integer
        i = CInt(ctl.Tag)
        ' The previous shape's frame and its P_9 picture are cleared while Nr_rys still holds the
        ' old number. Nr_rys_wym and Nr_rys then receive the same Tag.
        P_1(Nr_rys).BorderStyle = BorderStyle.None
        P_9(Nr_rys).Visible = False
        Nr_rys_wym = i
        Nr_rys = i
        P_1(Nr_rys_wym).BorderStyle = BorderStyle.Fixed3D
        P_9(Nr_rys_wym).Visible = True

        ' All optional rows are reset first, which covers Lb4(1..6), Tx4(2..7) with their text,
        ' Lb3(16..21), and the Label18, Label19, Text14 and Lb3(9) group. Each T4(k) flag is
        ' cleared together with its Tx4(k), so T4 mirrors which inputs are shown.
        For i = 1 To 5
            Lb4(i).Visible = False
            Tx4(i + 1).Visible = False
            T4(i + 1) = False
            Lb3(15 + i).Visible = False
            Tx4(i + 1).Text = ""
        Next i
        Label18.Visible = False
        Label19.Visible = False
        Text14.Visible = False
        T4(14) = False
        Lb3(9).Visible = False
        Text14.Text = ""
        Lb4(6).Visible = False
        Tx4(7).Visible = False
        Tx4(7).Text = ""
        T4(7) = False
        Lb3(21).Visible = False
        ' Each shape sets TypProf and Nr_rysW and shows its rows. In every case, cjest is True
        ' exactly when the Tx4(7) row is shown, and alfajest is True exactly when the Text14 group
        ' is shown.
        Select Case Nr_rys
            Case 0
                TypProf = 11
                Nr_rysW = 2
                cjest = True
                alfajest = False
                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 1
                TypProf = 21
                Nr_rysW = 5
                cjest = True
                alfajest = False
                Lb4(1).Text = "B ="
                Lb4(1).Visible = True
                Tx4(2).Visible = True
                T4(2) = True
                Lb3(16).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 2
                TypProf = 30
                Nr_rysW = 7
                cjest = True
                alfajest = False
                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="
                ' Shape 2 shows four labels and inputs (Tx4(2) to Tx4(5)). Shape 5, below, shows
                ' five of each (Tx4(2) to Tx4(6)).
                For i = 1 To 4
                    Lb4(i).Visible = True
                Next i
                For i = 2 To 5
                    Tx4(i).Visible = True
                    T4(i) = True
                Next i
                For i = 16 To 19
                    Lb3(i).Visible = True
                Next i
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True
            Case 3
                TypProf = 10
                Nr_rysW = 1
                cjest = False
                alfajest = False

                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
            Case 4
                TypProf = 20
                Nr_rysW = 4
                cjest = False
                alfajest = False
                Lb4(1).Text = "B ="
                Lb4(1).Visible = True
                Tx4(2).Visible = True
                T4(2) = True
                Lb3(16).Visible = True
            Case 5
                TypProf = 31
                Nr_rysW = 8
                cjest = True
                alfajest = True
                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="
                For i = 1 To 5
                    Lb4(i).Visible = True
                Next i
                For i = 2 To 6
                    Tx4(i).Visible = True
                    T4(i) = True
                Next i
                For i = 16 To 20
                    Lb3(i).Visible = True
                Next i
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True

                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
            Case 6
                TypProf = 12
                Nr_rysW = 3
                cjest = True
                alfajest = True
                Lb4(1).Text = "B1 ="
                Lb4(2).Text = "B2 ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True

                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
            Case 7
                TypProf = 22
                Nr_rysW = 6
                cjest = True
                alfajest = True
                Lb4(1).Text = "B ="
                Lb4(2).Text = "D ="
                Lb4(1).Visible = True
                Lb4(2).Visible = True
                Tx4(2).Visible = True
                Tx4(3).Visible = True
                T4(2) = True
                T4(3) = True
                Lb3(16).Visible = True
                Lb3(17).Visible = True
                Lb4(6).Visible = True
                Tx4(7).Visible = True
                T4(7) = True
                Lb3(21).Visible = True

                Label18.Visible = True
                Label19.Visible = True
                Text14.Visible = True
                T4(14) = True
                Lb3(9).Visible = True
        End Select

        ' Columns 1 to 17 of Taw for the chosen shape fill the text boxes, each rounded to the
        ' decimals in its format string. Column 10 is written to Text14 even when that box is
        ' hidden.
        Text4_1.Text = Format(Taw(Nr_rys, 1), "0.0")
        Text4_2.Text = Format(Taw(Nr_rys, 2), "0.0")
        Text4_3.Text = Format(Taw(Nr_rys, 3), "0.0")
        D = Taw(Nr_rys, 3)
        ' For shapes 0, 3 and 6, column 4 goes into tplus and Text4_4 is left empty. For other
        ' shapes it is shown in Text4_4 and tplus keeps its previous value.
        If Nr_rys = 0 Or Nr_rys = 3 Or Nr_rys = 6 Then
            tplus = Taw(Nr_rys, 4)
            Text4_4.Text = ""
        Else
            Text4_4.Text = Format(Taw(Nr_rys, 4), "0.0")
        End If
        Text4_5.Text = Format(Taw(Nr_rys, 5), "0.0")
        Text4_6.Text = Format(Taw(Nr_rys, 6), "0.0")
        Text3_6.Text = Format(Taw(Nr_rys, 7), "0.00")
        Text2_5.Text = Format(Taw(Nr_rys, 8), "0.00")
        Text4_7.Text = Format(Taw(Nr_rys, 9), "0.0")
        c = Taw(Nr_rys, 9)
        Text14.Text = Format(Taw(Nr_rys, 10), "0.0")
        alfa_odg = Taw(Nr_rys, 10)
        ' Degrees are converted to radians. For example, an alfa_odg of 30 gives alfa_odr =
        ' π·30/180 ≈ 0.5236.
        alfa_odr = Math.PI * alfa_odg / 180
        Text1_0.Text = Format(Taw(Nr_rys, 11), "0.000")
        Text1_1.Text = Format(Taw(Nr_rys, 12), "0.000")
        Text2_0.Text = Format(Taw(Nr_rys, 13), "0.000")
        Text2_1.Text = Format(Taw(Nr_rys, 14), "0.000")
        Text2_4.Text = Format(Taw(Nr_rys, 15), "0.000")
        Text2_2.Text = Format(Taw(Nr_rys, 16), "0.00")
        Text2_3.Text = Format(Taw(Nr_rys, 17), "0.000")

        ' All layout pictures and options are hidden and every highlight cleared, whichever
        ' family set it, and then only the set for this shape is shown.
        For i = 0 To 15
            P_5(i).Visible = False
            P_5(i).BorderStyle = BorderStyle.None
        Next i
        For i = 0 To 10
            OpU(i).Visible = False
        Next i
        ' Nr_rys_wym equals Nr_rys here. Shapes 0, 3 and 6 show pictures P_5(0..10) with options
        ' OpU(0..10), and other shapes show P_5(11..15) with OpU(0..4). Uklad is then remapped so
        ' the next block still finds a valid picture: for shapes 0, 3 and 6, Uklad 1 to 4 becomes
        ' 13, 6, 7 or 8, for example 2 becomes 6, which maps to P_5(2).
        Select Case Nr_rys_wym
            Case 0, 3, 6
                For i = 0 To 10
                    P_5(i).Visible = True
                Next i
                For i = 0 To 10
                    OpU(i).Visible = True
                Next i
                Select Case Uklad
                    Case 1
                        Uklad = 13
                    Case 2
                        Uklad = 6
                    Case 3
                        Uklad = 7
                    Case 4
                        Uklad = 8
                End Select
            Case Else
                For i = 11 To 15
                    P_5(i).Visible = True
                Next i
                For i = 0 To 4
                    OpU(i).Visible = True
                Next i
                ' For the other shapes, a value left by shapes 0, 3 and 6 is folded back to 1 to 4
                ' and the matching option is checked. For example, Uklad 10 becomes 3, which maps
                ' to P_5(14). Uklad 0 is kept as it is.
                Select Case Uklad
                    Case 5, 13
                        Uklad = 1
                        OpU(1).Checked = True
                    Case 6, 9, 14
                        Uklad = 2
                        OpU(2).Checked = True
                    Case 7, 10, 12
                        Uklad = 3
                        OpU(3).Checked = True
                    Case 8, 11
                        Uklad = 4
                        OpU(4).Checked = True
                End Select
        End Select
        ' The new highlight uses the same picture rule as optUklad_CheckedChanged, so the two must
        ' be changed together.
        Select Case Uklad
            Case 0 To 4
                Select Case Nr_rys
                    Case 0, 3, 6
                        P_5(Uklad).BorderStyle = BorderStyle.Fixed3D
                    Case Else
                        P_5(Uklad + 11).BorderStyle = BorderStyle.Fixed3D
                End Select
            Case 5 To 14
                P_5(Uklad - 4).BorderStyle = BorderStyle.Fixed3D
        End Select

    End Sub

    ''' <summary>
    ''' Each of the three pictures stores its own Jezyk value (0, 1 or 2) before calling Adapta, so
    ''' Adapta runs with the new value already in place.
    ''' </summary>
    Private Sub Picture2_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2_0.Click
        Jezyk = 0
        Adapta()
    End Sub

    Private Sub Picture2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2_1.Click
        Jezyk = 1
        Adapta()
    End Sub

    Private Sub Picture2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture2_2.Click
        Jezyk = 2
        Adapta()
    End Sub

End Class
