''' <summary>
''' Runs a picture quiz round by round. Button1 picks a target index number2 and a step a, puts
''' ImageList1's target image in one of four answer boxes and images a multiple of a away in the
''' other three, and shows hint images for the same index from ImageList2 and ImageList3. Button3
''' grades the checked radio button, where RadioButton1 to RadioButton4 stand for PictureBox1,
''' PictureBox4, PictureBox5 and PictureBox6. The fields carry each round from Button1 to Button3,
''' so Button1 must run first, and until it does number2 is 0. Button2 reveals the hidden hint in
''' PictureBox3, and Button4 returns to Form1.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' number1 is the raw draw, a is the step between answer images, and number2 is the target
    ''' index that Button3 checks later.
    ''' </summary>
    Public number1, a, b, number2 As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Label1.Text = ""
        ' Clearing all four keeps the previous round's choice from being graded against the new
        ' target.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        PictureBox3.Visible = False
        Dim rnd As New Random
        number1 = rnd.Next(9) + 1 'Random á bilinu 1 til 9
        number2 = number1 'Sami tala og numer
        a = rnd.Next(2) + 1 'random á bilinu 1 til 2
        ' Since number1 is at least 1, this fires only for number1 = 1 with a = 2, which gives -1
        ' and moves number2 up to 3.
        If number2 - a < 0 Then
            number2 = number2 + a
        End If
        ' number1 = 9 with a = 2 gives 11, which is above 9, so number2 drops to 7; number1 = 8
        ' with a = 1 gives 9, so number2 stays 8.
        If number2 + a > 9 Then
            number2 = number2 - a
        End If
        ' The hint images use the same index, so ImageList2 and ImageList3 need an entry for each
        ' number2 that is reached.
        PictureBox2.Image = ImageList2.Images(number2)
        PictureBox3.Image = ImageList3.Images(number2)
        ' Each branch puts the target in a fixed box for that number2 and fills the others with
        ' number2 plus or minus a, 2a or 3a, so a distractor never equals the target. Example:
        ' number2 = 4 with a = 2 puts image 4 in PictureBox4, 2 in PictureBox1, 8 in PictureBox5
        ' and 6 in PictureBox6.
        If number2 = 0 Then
            PictureBox1.Image = ImageList1.Images(0)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 1 Then
            PictureBox5.Image = ImageList1.Images(1)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox6.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)
        End If
        If number2 = 2 Then
            PictureBox6.Image = ImageList1.Images(2)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox5.Image = ImageList1.Images(number2 + a)
        End If

        If number2 = 3 Then
            PictureBox5.Image = ImageList1.Images(3)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 4 Then
            PictureBox4.Image = ImageList1.Images(4)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If

        If number2 = 5 Then
            PictureBox6.Image = ImageList1.Images(5)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 6 Then
            PictureBox5.Image = ImageList1.Images(6)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox1.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 7 Then
            PictureBox1.Image = ImageList1.Images(7)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
        ' With a = 2, number2 + a reaches index 10, so ImageList1 must hold at least 11 images for
        ' this case.
        If number2 = 8 Then
            PictureBox1.Image = ImageList1.Images(8)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 9 Then
            PictureBox5.Image = ImageList1.Images(9)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox6.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 + a)

        End If
        If number2 = 10 Then
            PictureBox4.Image = ImageList1.Images(10)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)

        End If
    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' PictureBox3 starts hidden so its hint shows only after Button2.
        PictureBox3.Visible = False
        Label1.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PictureBox3.Visible = True
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Each case pairs a number2 with the radio button for the box that Button1 filled with the
        ' target, e.g. number2 = 1 put it in PictureBox5, so RadioButton3 counts.
        If number2 = 0 And RadioButton1.Checked Then
            Label1.Text = "Rétt"
        ElseIf number2 = 1 And RadioButton3.Checked Then
            Label1.Text = "Rétt"

        ElseIf number2 = 2 And RadioButton4.Checked Then
            Label1.Text = "Rétt"
        ElseIf number2 = 3 And RadioButton3.Checked Then
            Label1.Text = "Rétt"

        ElseIf number2 = 4 And RadioButton2.Checked Then
            Label1.Text = "Rétt"
        ElseIf number2 = 5 And RadioButton4.Checked Then
            Label1.Text = "Rétt"

        ElseIf number2 = 6 And RadioButton3.Checked Then
            Label1.Text = "Rétt"
        ElseIf number2 = 7 And RadioButton1.Checked Then
            Label1.Text = "Rétt"

        ElseIf number2 = 8 And RadioButton1.Checked Then
            Label1.Text = "Rétt"
        ElseIf number2 = 9 And RadioButton3.Checked Then
            Label1.Text = "Rétt"

        ElseIf number2 = 10 And RadioButton2.Checked Then
            Label1.Text = "Rétt"
        Else
            ' Any other number2, or no checked button, ends here.
            Label1.Text = "Rangt"
        End If
    End Sub


    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The form is hidden, not closed, so its fields keep the current round while Form1's
        ' default instance is shown.
        Me.Visible = False
        Form1.Visible = True
    End Sub
End Class
