''' <summary>
''' Exercise screen for the quadratic function f(x) = ax² + bx + c. The exercise and the running
''' score are Form1's public fields, so Form1.Label3_Click can reset them.
''' </summary>
Public Class Form11
    ' The 16 number answers in order: d, x1, x2, tx, ty, the y axis cut, then the value table
    ' row by row. Each has its answer box, its mark label and its solution label.
    Private ReadOnly svor() As Integer = {1, 2, 3, 4, 5, 17, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15}
    Private ReadOnly merki() As Integer = {21, 22, 23, 24, 25, 26, 37, 38, 39, 40, 44, 45, 46, 47, 48, 49}
    Private ReadOnly lausnir() As Integer = {13, 14, 16, 17, 18, 19, 34, 35, 36, 41, 42, 43, 90, 91, 92, 93}

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim rnd As New Random
        Form1.a = 0
        Do While Form1.a = 0
            Form1.a = rnd.Next(-3, 4)
        Loop
        Form1.b = rnd.Next(-9, 10)
        Form1.c = rnd.Next(-9, 10)
        Form1.d = Form1.b * Form1.b - 4 * Form1.a * Form1.c
        If Form1.d >= 0 Then
            Form1.x1 = (-Form1.b + Math.Sqrt(Form1.d)) / (2 * Form1.a)
            Form1.x2 = (-Form1.b - Math.Sqrt(Form1.d)) / (2 * Form1.a)
        End If
        Form1.tx = -Form1.b / (2 * Form1.a)
        Form1.ty = Fall(Form1.tx)
        Form1.fd = Form1.fd + 1

        Label7.Text = "f(x) = " & Form1.a & "x² " & Format(Form1.b, "+ 0;- 0") & "x " & Format(Form1.c, "+ 0;- 0")
        Label8.Text = Form1.fd
        ' The value table takes ten whole numbers in a row around the vertex.
        For i = 0 To 9
            Controls("Label" & (55 + i)).Text = Math.Floor(Form1.tx) - 4 + i
        Next
        For i = 0 To 15
            Svar(i).Text = ""
            Controls("Label" & merki(i)).Visible = False
            Controls("Label" & lausnir(i)).Text = ""
        Next
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        Label27.Visible = False
        Label20.Text = ""
        Label11.Text = ""
        Button2.Enabled = True
        Button3.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Form1.fd = 0 Then
            Label11.Text = "Smelltu fyrst á Næsta dæmi."
            Exit Sub
        End If
        For i = 0 To 15
            If Not IsNumeric(Svar(i).Text) And Not EnginNullstod(i) Then
                Label11.Text = "Svaraðu öllum liðum með tölu."
                Exit Sub
            End If
        Next
        If Not (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked Or RadioButton4.Checked) Then
            Label11.Text = "Veldu lögun grafsins."
            Exit Sub
        End If

        Label11.Text = ""
        Dim rett As Integer = 0
        For i = 0 To 15
            ' With d < 0 there is no root, and x1 and x2 are right when left empty.
            If EnginNullstod(i) Then
                rett = rett + Merkja(Controls("Label" & merki(i)), Svar(i).Text.Trim() = "")
            Else
                rett = rett + Merkja(Controls("Label" & merki(i)), Tveir(CDbl(Svar(i).Text)) = Tveir(Gildi(i)))
            End If
        Next
        rett = rett + Merkja(Label27, Logun().Checked)

        Form1.hitth2 = Form1.hitth2 + 17
        Form1.rettth2 = Form1.rettth2 + rett
        Form1.eink = Math.Round(10 * Form1.rettth2 / Form1.hitth2, 1)
        If rett = 17 Then
            Form1.fde = Form1.fde + 1
        End If
        Label9.Text = Form1.rettth2 & " af " & Form1.hitth2
        Label10.Text = Form1.eink
        Button2.Enabled = False
        Button3.Enabled = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For i = 0 To 15
            If EnginNullstod(i) Then
                Controls("Label" & lausnir(i)).Text = "Engin núllstöð"
            Else
                Controls("Label" & lausnir(i)).Text = Tveir(Gildi(i))
            End If
        Next
        Label20.Text = Logun().Text
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hiding instead of closing keeps this form and its current exercise.
        Me.Visible = False
        Form1.Visible = True
    End Sub

    Private Function Svar(i As Integer) As Control
        Return Controls("TextBox" & svor(i))
    End Function

    Private Function EnginNullstod(i As Integer) As Boolean
        Return Form1.d < 0 And (i = 1 Or i = 2)
    End Function

    ''' <summary>
    ''' The right value of number answer i. For a table row it also leaves f(x) in Form1.f.
    ''' </summary>
    Private Function Gildi(i As Integer) As Double
        Select Case i
            Case 0 : Return Form1.d
            Case 1 : Return Form1.x1
            Case 2 : Return Form1.x2
            Case 3 : Return Form1.tx
            Case 4 : Return Form1.ty
            Case 5 : Return Form1.c
        End Select
        Dim x As Double = CDbl(Controls("Label" & (49 + i)).Text)
        Form1.f = Fall(x)
        Return Form1.f
    End Function

    ''' <summary>f(x) = ax² + bx + c for the current exercise.</summary>
    Private Function Fall(x As Double) As Double
        Return Form1.a * x ^ 2 + Form1.b * x + Form1.c
    End Function

    ' Numbers are compared to two decimals, halves rounded away from zero as taught in school.
    Private Function Tveir(x As Double) As Double
        Return Math.Round(x, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' The shape of the graph: up or down by the sign of a, meeting the x axis when d >= 0.
    ''' </summary>
    Private Function Logun() As RadioButton
        If Form1.a > 0 And Form1.d >= 0 Then Return RadioButton1
        If Form1.a > 0 Then Return RadioButton2
        If Form1.d >= 0 Then Return RadioButton3
        Return RadioButton4
    End Function

    Private Function Merkja(merking As Control, rett As Boolean) As Integer
        merking.Visible = True
        If rett Then
            merking.Text = "Rétt"
            Return 1
        End If
        merking.Text = "Rangt"
        Return 0
    End Function
End Class
