Public Class Form6
    ''' <summary>
    ''' number2 is the round's answer index. Button1 sets it and Button3 reads it to grade the
    ''' choice, so it has to be a field rather than a local; a is the spacing between the answer
    ''' index and the distractor indices.
    ''' </summary>
    Public number1, a, b, number2 As Integer
    ''' <summary>
    ''' Starts a new round: picks an answer index, shows its images in PictureBox2 and the hidden
    ''' PictureBox3, then fills PictureBox1, 4, 5 and 6 with the answer's ImageList1 image and three
    ''' distractors.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clears the previous round's verdict, radio choices and revealed picture so each round
        ' starts blank.
        Label1.Text = ""
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        PictureBox3.Visible = False
        Dim rnd As New Random()
        ' Random.Next(n) returns 0 to n-1, so number1 ranges from 1 to 10 and a is 1 or 2.
        number1 = rnd.Next(10) + 1
        number2 = number1
        a = rnd.Next(2) + 1


        ' Keeps number2 - a from going below zero; for example number1 = 1 and a = 2 gives -1, so
        ' number2 becomes 3.
        If number2 - a < 0 Then number2 = number2 + a
        If number2 + a > 25 Then number2 = number2 - a


        ' ImageList2 and ImageList3 are indexed by the same answer index as ImageList1, so all
        ' three lists must hold matching entries in the same order.
        PictureBox2.Image = ImageList2.Images(number2)
        PictureBox3.Image = ImageList3.Images(number2)

        ' Each branch puts ImageList1 entry number2 into a fixed box and the three distractors
        ' into the others, at offsets of a, 2a and 3a; low answers step upward and high answers
        ' downward, so no index falls below 0 or above 10. The box chosen here must agree with the
        ' radio button that Button3 accepts for the same index.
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
            PictureBox1.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        If number2 = 7 Then
            PictureBox1.Image = ImageList1.Images(7)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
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
            ' Example: number2 = 9 and a = 2 puts entry 9 in PictureBox5 and entries 7, 5 and 3 in
            ' PictureBox4, PictureBox6 and PictureBox1.
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
        If number2 = 10 Then
            PictureBox4.Image = ImageList1.Images(10)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If


    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox3.Visible = False
        Label1.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Reveals PictureBox3, which Button1 loaded with the answer's ImageList3 image and then
        ' hid.
        PictureBox3.Visible = True
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Pairs each answer index with the radio button for the box that received entry number2 in
    ''' Button1: RadioButton1 for PictureBox1, RadioButton2 for PictureBox4, RadioButton3 for
    ''' PictureBox5 and RadioButton4 for PictureBox6. For example, number2 = 4 was placed in
    ''' PictureBox4, so only RadioButton2 gives Rétt. Any other selection, or none, shows Rangt.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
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
        Else
            Label1.Text = "Rangt"
        End If


    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hides this form instead of closing it, so its fields and pictures remain when it is
        ' shown again, and brings back the default Form1 instance.
        Me.Visible = False
        Form1.Visible = True
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub
End Class
