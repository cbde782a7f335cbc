''' <summary>
''' Each Button1 click picks a random index, keeps it in the public field number1, and shows that
''' image from ImageList4 in PictureBox1; the other handlers are empty.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Stays 0 until Button1 is first clicked.
    ''' </summary>
    Public number1 As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim r As New Random
        ' Next(17) returns 0 to 16, so number1 runs from 1 to 17; each image list holds 18 images.
        number1 = r.Next(17) + 1
        ' Index 0 is never shown, because number1 is at least 1.
        PictureBox1.Image = ImageList4.Images(number1)


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
