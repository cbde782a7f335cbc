''' <summary>
''' Runs one round of a picture-matching quiz. Button1 draws an index into number2 and shows that
''' entry of ImageList2 in PictureBox2 and of ImageList3 in the hidden PictureBox3. It also spreads
''' entry number2 of ImageList1, plus three entries near it, over PictureBox1, 4, 5 and 6. Button3
''' grades the chosen radio button against number2, Button2 reveals PictureBox3, and Button4 returns
''' to Form1. number2 is the only state that links drawing and grading, so grading before the first
''' draw tests the default value 0.
''' </summary>
Public Class Form10
    Public number1 As Integer
    Public a As Integer
    Public b As Integer
    ''' <summary>
    ''' Set by Button1 and read by Button3. After a draw it always lies between 1 and 9.
    ''' </summary>
    Public number2 As Integer

    ''' <summary>
    ''' Starts a new round. It clears the verdict and every radio button and hides the answer image,
    ''' so the user must choose again and the result stays out of view until Button2 is clicked.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Text = ""
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        PictureBox3.Visible = False
        Dim rng As New Random

        ' Next(9) returns 0 to 8, so number1 runs from 1 to 9.
        number1 = rng.Next(9) + 1
        number2 = number1
        a = 1
        ' With a = 1 and number2 between 1 and 9, the result stays inside 1 to 9 after both
        ' checks.
        If (number2 - a) < 0 Then
            number2 = number2 + a
        End If
        If (number2 + a) > 25 Then
            number2 = number2 - a
        End If

        ' The same index selects from all three image lists, so ImageList2 and ImageList3 must
        ' keep their entries in the same order as ImageList1.
        PictureBox2.Image = ImageList2.Images(number2)
        PictureBox3.Image = ImageList3.Images(number2)
        If number2 = 0 Then
            PictureBox1.Image = ImageList1.Images(0)
            PictureBox4.Image = ImageList1.Images(number2 + 3 * a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        ' Each branch puts the correct ImageList1 entry in a different box and fills the other
        ' three with entries offset by one to three. The box that holds the correct entry always
        ' matches the radio button that Button3 accepts: PictureBox1 goes with RadioButton1,
        ' PictureBox4 with RadioButton2, PictureBox5 with RadioButton3 and PictureBox6 with
        ' RadioButton4.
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
            ' Example for 7: PictureBox1 shows entry 7 (correct), PictureBox4 shows 6, PictureBox5
            ' shows 5 and PictureBox6 shows 8.
            PictureBox1.Image = ImageList1.Images(7)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + a)
        End If
        If number2 = 8 Then
            PictureBox1.Image = ImageList1.Images(8)
            PictureBox4.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox5.Image = ImageList1.Images(number2 - 3 * a)
            PictureBox6.Image = ImageList1.Images(number2 - a)
        End If
        If number2 = 9 Then
            PictureBox5.Image = ImageList1.Images(9)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox6.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox1.Image = ImageList1.Images(number2 - 3 * a)
        End If
    End Sub

    ''' <summary>
    ''' Hides the answer image and blanks the verdict before the first round is drawn.
    ''' </summary>
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox3.Visible = False
        Label1.Text = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows the ImageList3 entry that Button1 loaded for the current number2.
        PictureBox3.Visible = True
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only one pairing of number2 and radio button counts as correct for each value. If no
        ' button is checked, as happens right after Button1 clears them, the code falls to the
        ' final Else and shows the wrong-answer text.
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
        Else : Label1.Text = "Rangt"

        End If
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hides this form instead of closing it, so the fields and controls keep their values if
        ' the form is shown again.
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
