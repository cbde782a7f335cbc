''' <summary>
''' Runs one round of a picture quiz at a time. Button1_Click draws a target index and a spacing,
''' loads the target's pictures from ImageList2 and ImageList3 (the latter kept hidden), and spreads
''' the target plus three nearby ImageList1 images across PictureBox1, 4, 5 and 6. Button3_Click
''' grades the checked radio button against the box that received the target, Button2_Click reveals
''' the hidden picture, and Button4_Click returns to Form1. The fields number2 and a are the state
''' shared between rounds, so Button1_Click has to run before grading means anything.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' number1 holds the raw draw from 1 to 25 and a the spacing of 1 or 2 between neighbouring
    ''' choices; both are set only in Button1_Click.
    ''' </summary>
    Public number1, a, b As Integer
    ''' <summary>
    ''' The target index, set and used for placement by Button1_Click and read for grading by
    ''' Button3_Click; as an Integer field it is 0 until the first round.
    ''' </summary>
    Public number2 As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing the result text and all four choices keeps a grade or selection from the
        ' previous round from carrying into Button3_Click's check.
        Label1.Text = ""
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False

        ' Hides again the answer picture that Button2_Click may have revealed in the previous
        ' round.
        PictureBox3.Visible = False
        Dim rndGen As New Random

        ' Next(25) returns 0 to 24, so number1 falls in 1 to 25.
        number1 = rndGen.Next(25) + 1
        number2 = number1
        ' Next(2) returns 0 or 1, so a is 1 or 2.
        a = rndGen.Next(2) + 1
        ' These two checks pull the target away from the ends: 1 with a 2 becomes 3, and 24 or 25
        ' drop by a when adding a passes 25, e.g. 25 with a 2 gives 23. Afterwards number2 lies
        ' between 1 and 24.
        If (number2 - a) < 0 Then
            number2 = number2 + a
        End If
        If (number2 + a) > 25 Then
            number2 = number2 - a
        End If
        ' The same number2 indexes ImageList2, ImageList3 and ImageList1, so the three lists
        ' correspond by position; PictureBox3 gets its image now but stays hidden until
        ' Button2_Click.
        PictureBox2.Image = ImageList2.Images(number2)
        PictureBox3.Image = ImageList3.Images(number2)


        ''number2 = 0
        If number2 = 0 Then
            ' Each block puts ImageList1.Images(number2) in one of PictureBox1, 4, 5 or 6 and
            ' fills the other three with images a, 2a or 3a positions away. Because a is at least
            ' 1 the four indices differ. The block's choice of box fixes which radio button
            ' Button3_Click accepts, so changing a placement here means changing the matching
            ' branch there. Only one block runs, since number2 is not changed inside them.
            PictureBox1.Image = ImageList1.Images(0)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number2 = 1
        If number2 = 1 Then
            PictureBox5.Image = ImageList1.Images(1)
            ' For low targets the offsets go upward so no index falls below 0; number2 1 with a 1
            ' gives 4, 3 and 2 around the target.
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox6.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)
        End If
        ''number = 2
        If number2 = 2 Then
            PictureBox6.Image = ImageList1.Images(2)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox5.Image = ImageList1.Images(number2 + a)
        End If
        '' number =3
        If number2 = 3 Then

            PictureBox5.Image = ImageList1.Images(3)
            ' Here one offset goes down and two go up; number2 3 with a 2 fills PictureBox4 with
            ' 1, PictureBox1 with 7 and PictureBox6 with 5.
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number4
        If number2 = 4 Then
            PictureBox4.Image = ImageList1.Images(4)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number5
        If number2 = 5 Then
            PictureBox6.Image = ImageList1.Images(5)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)
        End If
        ''number6
        If number2 = 6 Then
            PictureBox5.Image = ImageList1.Images(6)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number7
        If number2 = 7 Then
            PictureBox1.Image = ImageList1.Images(7)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number8
        If number2 = 8 Then
            PictureBox1.Image = ImageList1.Images(8)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number 9
        If number2 = 9 Then
            PictureBox5.Image = ImageList1.Images(9)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox6.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)
        End If
        ''number 10
        If number2 = 10 Then
            ' From 8 on, two offsets go down and one up; number2 10 with a 2 shows 10 in
            ' PictureBox4, 8 in PictureBox1, 6 in PictureBox5 and 12 in PictureBox6.
            PictureBox4.Image = ImageList1.Images(10)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number11
        If number2 = 11 Then
            PictureBox4.Image = ImageList1.Images(11)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number12
        If number2 = 12 Then
            PictureBox4.Image = ImageList1.Images(12)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ''number13
        If number2 = 13 Then
            PictureBox6.Image = ImageList1.Images(13)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)
        End If
        ''number 14
        If number2 = 14 Then
            PictureBox5.Image = ImageList1.Images(14)
            ' From 14 on, all three offsets are subtracted, so no index exceeds the target;
            ' number2 14 with a 2 gives 12, 10 and 8.
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 15
        If number2 = 15 Then
            PictureBox1.Image = ImageList1.Images(15)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number16
        If number2 = 16 Then
            PictureBox4.Image = ImageList1.Images(16)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 17
        If number2 = 17 Then
            PictureBox6.Image = ImageList1.Images(17)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 18
        If number2 = 18 Then
            PictureBox4.Image = ImageList1.Images(18)
            PictureBox5.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 19
        If number2 = 19 Then
            PictureBox1.Image = ImageList1.Images(19)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number20
        If number2 = 20 Then
            PictureBox4.Image = ImageList1.Images(20)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 21
        If number2 = 21 Then
            PictureBox6.Image = ImageList1.Images(21)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
        If number2 = 22 Then
            PictureBox6.Image = ImageList1.Images(22)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number23
        If number2 = 23 Then
            PictureBox4.Image = ImageList1.Images(23)
            PictureBox5.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 24
        If number2 = 24 Then
            PictureBox1.Image = ImageList1.Images(24)
            ' With the largest reachable target, number2 24 and a 2 give 22, 20 and 18, keeping
            ' every index within what the lower targets already use.
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 25
        If number2 = 25 Then
            PictureBox4.Image = ImageList1.Images(25)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
        ''number 26
        If number2 = 26 Then
            PictureBox5.Image = ImageList1.Images(26)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox6.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
    End Sub


    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Starts the form with the answer picture hidden and no result shown, matching the state
        ' Button1_Click sets at each new round.
        PictureBox3.Visible = False
        Label1.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows the picture Button1_Click loaded from ImageList3 for the current target.
        PictureBox3.Visible = True
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each radio button stands for one fixed box: RadioButton1 for PictureBox1, RadioButton2
        ' for PictureBox4, RadioButton3 for PictureBox5 and RadioButton4 for PictureBox6. A branch
        ' matches when the checked button is the one whose box received
        ' ImageList1.Images(number2). For example, number2 4 puts the target in PictureBox4, so
        ' only RadioButton2 gives "Rétt". With no button or a wrong one checked, every branch
        ' fails and "Rangt" is shown. Before any round number2 is 0, so the first branch is the
        ' one tested.
        If number2 = 0 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 1 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 2 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 3 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 4 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 5 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 6 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 7 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 8 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 9 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 10 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 11 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 12 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 13 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 14 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 15 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 16 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 17 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 18 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 19 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 20 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 21 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 22 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 23 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 24 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 25 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 26 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        Else
            Label1.Text = "Rangt"
        End If

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hides this form instead of closing it and shows the default Form1 instance. While
        ' hidden, this form keeps its fields and pictures as they were.
        Me.Visible = False
        Form1.Visible = True

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub
End Class
