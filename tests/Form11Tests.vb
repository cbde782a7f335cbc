''' <summary>
''' Form11, the quadratic function exercise; its state is Form1's public fields.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class Form11Tests
    ''' <summary>
    ''' Mark labels in checking order: the six single answers, Label27 for the shape, then the ten
    ''' table rows; 17 in all, matching the 17 points Button2 adds per round.
    ''' </summary>
    Private Shared ReadOnly merki() As Integer = {21, 22, 23, 24, 25, 26, 27, 37, 38, 39, 40, 44, 45, 46, 47, 48, 49}

    Private Shared Function Menu() As Form1
        Return Forms().Form1
    End Function

    Private Shared Function Skjar() As Form11
        Dim s = Forms().Form11
        s.Visible = True
        Return s
    End Function

    ''' <summary>
    ''' Computes f from Form1's a, b and c on its own, apart from Form11's Fall.
    ''' </summary>
    Private Shared Function F(x As Double) As Double
        Return Menu().a * x * x + Menu().b * x + Menu().c
    End Function

    ''' <summary>Answers every part with the values worked out here from a, b and c.</summary>
    Private Shared Sub Svara(s As Form11)
        Dim a = Menu().a, b = Menu().b, c = Menu().c
        Dim d = b * b - 4 * a * c
        Dim tx = -b / (2 * a)
        s.TextBox1.Text = d
        ' With d < 0 the root boxes stay empty, which Button2 takes as the right answer.
        If d >= 0 Then
            ' The round-trip format writes the full double, so after CDbl and two-decimal rounding
            ' it matches the form's own value.
            s.TextBox2.Text = ((-b + Math.Sqrt(d)) / (2 * a)).ToString("R")
            s.TextBox3.Text = ((-b - Math.Sqrt(d)) / (2 * a)).ToString("R")
        End If
        s.TextBox4.Text = tx.ToString("R")
        s.TextBox5.Text = F(tx).ToString("R")
        s.TextBox17.Text = c
        For i = 0 To 9
            ' The table boxes TextBox6 to 15 take f of the x values Button1 wrote into Label55 to
            ' 64.
            s.Controls("TextBox" & (6 + i)).Text = F(s.Controls("Label" & (55 + i)).Text)
        Next
        ' Chooses the shape as Logun does: 1 when a > 0, else 3, plus one when d < 0; e.g. a = -2,
        ' d = -7 gives RadioButton4.
        CType(s.Controls("RadioButton" & (If(a > 0, 1, 3) + If(d >= 0, 0, 1))), RadioButton).Checked = True
    End Sub

    Private Shared Function Merkt(s As Form11) As String()
        ' A hidden mark label counts as empty, so after a rejected check every entry is empty.
        Return merki.Select(Function(n) If(s.Controls("Label" & n).Visible, s.Controls("Label" & n).Text, "")).ToArray()
    End Function

    <Test>
    Public Sub RightRoundIsMarkedAllRightAndCounted()
        Dim s = Skjar(), m = Menu()
        ' The counters live on Form1 and carry over between tests, so they are compared with their
        ' values before this round.
        Dim hit = m.hitth2, rett = m.rettth2, fd = m.fd, fde = m.fde
        s.Button1.PerformClick()
        Assert.That(m.fd, [Is].EqualTo(fd + 1))
        Assert.That(s.Label8.Text, [Is].EqualTo(CStr(m.fd)))
        Assert.That(s.Label7.Text, [Does].StartWith("f(x) = " & m.a & "x²"))
        Assert.That(m.a, [Is].Not.EqualTo(0))
        Dim x0 As Integer = s.Label55.Text
        ' The x values must be ten consecutive whole numbers from Math.Floor(tx) - 4, so tx lies
        ' among them; e.g. tx = 1.5 gives -3 to 6.
        Assert.That(Enumerable.Range(0, 10).Select(Function(i) CInt(s.Controls("Label" & (55 + i)).Text)), [Is].EqualTo(Enumerable.Range(x0, 10)))
        Assert.That(m.tx, [Is].InRange(x0, x0 + 9))
        Assert.That(s.Button2.Enabled And Not s.Button3.Enabled, [Is].True)

        Svara(s)
        s.Button2.PerformClick()
        Assert.That(Merkt(s), [Is].All.EqualTo("Rétt"))
        Assert.That(m.hitth2, [Is].EqualTo(hit + 17))
        Assert.That(m.rettth2, [Is].EqualTo(rett + 17))
        Assert.That(m.fde, [Is].EqualTo(fde + 1))
        Assert.That(m.eink, [Is].EqualTo(Math.Round(10 * m.rettth2 / m.hitth2, 1)))
        ' Form1.f keeps the last table value computed, the row of Label64.
        Assert.That(m.f, [Is].EqualTo(F(s.Label64.Text)))
        Assert.That(s.Label9.Text, [Is].EqualTo(m.rettth2 & " af " & m.hitth2))
        Assert.That(s.Label10.Text, [Is].EqualTo(CStr(m.eink)))
        Assert.That(s.Button3.Enabled And Not s.Button2.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub WrongAnswersAreMarkedWrongAndTheRestRight()
        Dim s = Skjar(), m = Menu()
        s.Button1.PerformClick()
        Dim rett = m.rettth2, fde = m.fde
        Svara(s)
        ' ty is raised by 1 and the fourth table row lowered by 0.5, both beyond two-decimal
        ' rounding, so only marks 25 and 40 turn wrong and 15 of 17 points are added.
        s.TextBox5.Text = CDbl(s.TextBox5.Text) + 1
        s.TextBox9.Text = CDbl(s.TextBox9.Text) - 0.5
        s.Button2.PerformClick()
        Dim expected = merki.Select(Function(n) If(n = 25 Or n = 40, "Rangt", "Rétt"))
        Assert.That(Merkt(s), [Is].EqualTo(expected))
        Assert.That(m.rettth2, [Is].EqualTo(rett + 15))
        ' fde counts only rounds with all 17 parts right.
        Assert.That(m.fde, [Is].EqualTo(fde))
    End Sub

    <Test>
    Public Sub MissingAnswersGiveTheMessageAndCountNothing()
        Dim s = Skjar(), m = Menu()
        ' Label3's handler zeroes Form1's fields, fd among them, so Button2 first stops at the
        ' message to press Næsta dæmi.
        Smella(m.Label3)
        s.Button2.PerformClick()
        Assert.That(s.Label11.Text, [Is].Not.Empty)
        s.Button1.PerformClick()
        Svara(s)
        ' Each action breaks one precondition of Button2: an empty vertex x, a non-numeric table
        ' entry, no shape chosen.
        Dim wrongs As New List(Of Action) From {
            Sub() s.TextBox4.Text = "",
            Sub() s.TextBox12.Text = "x",
            Sub() s.Controls.OfType(Of RadioButton)().ToList().ForEach(Sub(r) r.Checked = False)}
        For Each wrong In wrongs
            s.Label11.Text = ""
            ' The text boxes are restored after each case, so the next case breaks only its own
            ' rule.
            Dim saved = {s.TextBox4.Text, s.TextBox12.Text}
            wrong()
            s.Button2.PerformClick()
            Assert.That(s.Label11.Text, [Is].Not.Empty)
            ' hitth2 stays 0 after the reset, so no rejected check was counted.
            Assert.That(m.hitth2, [Is].EqualTo(0))
            Assert.That(Merkt(s), [Is].All.Empty)
            s.TextBox4.Text = saved(0)
            s.TextBox12.Text = saved(1)
        Next
    End Sub

    <Test>
    Public Sub NoRootsTakesEmptyX1AndX2AsRight()
        Dim s = Skjar(), m = Menu()
        ' d < 0 comes at random, so up to 1000 exercises are drawn.
        For i = 1 To 1000
            s.Button1.PerformClick()
            If m.d < 0 Then Exit For
        Next
        Assert.That(m.d, [Is].LessThan(0))
        Svara(s)
        ' Svara leaves the roots empty because Button1 cleared them.
        Assert.That(s.TextBox2.Text & s.TextBox3.Text, [Is].Empty)
        s.Button2.PerformClick()
        Assert.That(Merkt(s), [Is].All.EqualTo("Rétt"))
    End Sub

    <Test>
    Public Sub ShowSolutionWritesTheRightValues()
        Dim s = Skjar(), m = Menu()
        s.Button1.PerformClick()
        Svara(s)
        s.Button2.PerformClick()
        s.Button3.PerformClick()
        Assert.That(s.Label13.Text, [Is].EqualTo(CStr(m.d)))
        ' Solutions are rounded to two decimals, so they may differ from the exact value by at
        ' most 0.005.
        Assert.That(CDbl(s.Label17.Text), [Is].EqualTo(m.tx).Within(0.0051))
        Assert.That(CDbl(s.Label18.Text), [Is].EqualTo(m.ty).Within(0.0051))
        Assert.That(s.Label19.Text, [Is].EqualTo(CStr(m.c)))
        Assert.That(s.Label20.Text, [Is].EqualTo({s.RadioButton1, s.RadioButton2, s.RadioButton3, s.RadioButton4}.Single(Function(r) r.Checked).Text))
        ' Label34 and Label93 are the solution labels of the first and last table rows.
        Assert.That(CDbl(s.Label34.Text), [Is].EqualTo(F(s.Label55.Text)))
        Assert.That(CDbl(s.Label93.Text), [Is].EqualTo(F(s.Label64.Text)))
    End Sub

    <Test>
    Public Sub SwitchReturnsToTheMenuAndByrjaBringsTheSameExerciseBack()
        Dim s = Skjar(), m = Menu()
        s.Button1.PerformClick()
        Dim task = s.Label7.Text
        m.Visible = False
        s.Button4.PerformClick()
        Assert.That(s.Visible Or Not m.Visible, [Is].False)
        ' Form1's Button4 opens Form11; the default instance is the same object, so the exercise
        ' text is unchanged.
        m.Button4.PerformClick()
        Assert.That(Forms().Form11, [Is].SameAs(s))
        Assert.That(s.Visible And s.Label7.Text = task, [Is].True)
    End Sub

    <Test>
    Public Sub HiddenResetClearsTheScreenAndTheFields()
        Dim s = Skjar(), m = Menu()
        s.Button1.PerformClick()
        Svara(s)
        s.Button2.PerformClick()
        s.Button3.PerformClick()
        ' The reset comes after a full round, so every label, mark and counter has a value to
        ' clear.
        Smella(m.Label3)
        Assert.That({s.Label7.Text, s.Label8.Text, s.Label9.Text, s.Label10.Text, s.Label13.Text, s.Label55.Text, s.Label93.Text, s.TextBox1.Text, s.TextBox17.Text}, [Is].All.Empty)
        Assert.That(Merkt(s), [Is].All.Empty)
        Assert.That(s.RadioButton1.Checked Or s.RadioButton2.Checked Or s.RadioButton3.Checked Or s.RadioButton4.Checked, [Is].False)
        Assert.That(s.Button2.Enabled And Not s.Button3.Enabled, [Is].True)
        Assert.That({m.hitth2, m.rettth2, m.eink, m.a, m.b, m.c, m.d, m.x1, m.x2, m.f, m.tx, m.ty, m.fd, m.fde}, [Is].All.EqualTo(0))
    End Sub
End Class
