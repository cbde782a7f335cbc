''' <summary>
''' Practice screen "Heil veldi 1": one exercise picture, four answer pictures, a steps picture,
''' and a check against the chosen radio button.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' number2 is the exercise number that Button3_Click checks. Until Button1 draws the first
    ''' exercise it is 0, so every check answers "Rangt".
    ''' </summary>
    Public number1 As Integer
    ''' <summary>
    ''' a is the step between neighbouring image indices in the wrong answers. With a = 1 and
    ''' number2 = 4, the other boxes get images 5, 3 and 2.
    ''' </summary>
    Public a As Integer
    Public number2 As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Text = ""
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        PictureBox3.Visible = False

        Dim ran As New Random
        ' Next(5) gives 0 to 4, so number1 runs from 1 to 5. Every image list is indexed up to 5
        ' here, so each needs at least six images.
        number1 = ran.Next(5) + 1
        number2 = number1
        a = 1
        PictureBox2.Image = ImageList2.Images(number2)
        ' The steps picture is loaded now but stays hidden until Button2 shows it.
        PictureBox3.Image = ImageList3.Images(number2)

        ' Boxes left to right are PictureBox1, 4, 5, 6, above RadioButton1 to 4. The box given
        ' Images(number2) must match the button Button3 accepts.
        If number2 = 1 Then
            PictureBox1.Image = ImageList1.Images(1)
            PictureBox4.Image = ImageList1.Images(number2 + a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 + 3 * a)
        End If
        If number2 = 2 Then
            PictureBox4.Image = ImageList1.Images(2)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 + a)
            PictureBox6.Image = ImageList1.Images(number2 + 2 * a)
        End If
        If number2 = 3 Then
            PictureBox6.Image = ImageList1.Images(3)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox4.Image = ImageList1.Images(number2 + a)
            PictureBox5.Image = ImageList1.Images(number2 + 2 * a)
        End If
        If number2 = 4 Then
            PictureBox5.Image = ImageList1.Images(4)
            PictureBox1.Image = ImageList1.Images(number2 + a)
            PictureBox4.Image = ImageList1.Images(number2 - a)
            PictureBox6.Image = ImageList1.Images(number2 - 2 * a)
        End If
        If number2 = 5 Then
            PictureBox4.Image = ImageList1.Images(5)
            PictureBox1.Image = ImageList1.Images(number2 - a)
            PictureBox5.Image = ImageList1.Images(number2 - 2 * a)
            PictureBox6.Image = ImageList1.Images(number2 - 3 * a)
        End If
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = ""
        PictureBox3.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PictureBox3.Visible = True
    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this instance, with its exercise and fields, for the next
    ''' visit.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Visible = False
        Form1.Visible = True
    End Sub

    ''' <summary>
    ''' Each exercise number has one accepted button, the one under the box given
    ''' ImageList1.Images(number2). Numbers 2 and 5 both accept RadioButton2 because both put the
    ''' right image in PictureBox4.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If number2 = 1 And RadioButton1.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 2 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 3 And RadioButton4.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 4 And RadioButton3.Checked = True Then
            Label1.Text = "Rétt"
        ElseIf number2 = 5 And RadioButton2.Checked = True Then
            Label1.Text = "Rétt"
        Else
            Label1.Text = "Rangt"
        End If
    End Sub
End Class
