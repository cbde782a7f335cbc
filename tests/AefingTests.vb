''' <summary>
''' The picture practice screens: ImageList2 holds the exercises, ImageList3 the steps and
''' ImageList1 the answers; PictureBox1, 4, 5 and 6 sit above RadioButton1, 2, 3 and 4.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class AefingTests
    ''' <summary>
    ''' Order matches RadioButton1 to 4, so a box's index plus one names the button beneath it.
    ''' </summary>
    Private Shared ReadOnly kassar() As String = {"PictureBox1", "PictureBox4", "PictureBox5", "PictureBox6"}

    ''' <summary>Every number2 that Næsta dæmi can draw, 1 to highest, is drawn and checked.</summary>
    <TestCase("Form3", 24), TestCase("Form6", 10), TestCase("Form7", 8), TestCase("Form8", 5),
     TestCase("Form9", 5), TestCase("Form10", 9)>
    Public Sub AnswerStandsAboveTheAcceptedButton(screen As String, highest As Integer)
        Dim f As Object = Skjar(screen)
        f.Visible = True
        Dim svor = CType(Hlutur(f, "ImageList1"), ImageList)
        Dim seen As New HashSet(Of Integer)
        Dim clicks = 0
        ' Draws are random, so the loop runs until every value from 1 to highest has come up, with
        ' 20000 clicks as a limit; the assertion after the loop fails if one never came.
        Do While seen.Count < highest And clicks < 20000
            CType(Hlutur(f, "Button1"), Button).PerformClick()
            clicks += 1
            ' f is Object, so the field number2 is read by late binding; only the first draw of
            ' each value is checked.
            Dim number2 As Integer = f.number2
            If seen.Add(number2) Then
                Dim shown = kassar.Select(Function(k) Mynd(Hlutur(f, k), svor)).ToList()
                Assert.That(shown, [Is].Unique, screen & " number2 = " & number2)
                ' The answer picture is the box showing the index number2; for example number2 = 3
                ' on Form8 lands in PictureBox6, place 3, so RadioButton4 must be accepted.
                Dim place = shown.IndexOf(number2)
                Assert.That(place, [Is].GreaterThanOrEqualTo(0), screen & " number2 = " & number2)
                CType(Hlutur(f, "RadioButton" & (place + 1)), RadioButton).Checked = True
                CType(Hlutur(f, "Button3"), Button).PerformClick()
                Assert.That(Hlutur(f, "Label1").Text, [Is].EqualTo("Rétt"), screen & " number2 = " & number2)
                ' (place + 1) Mod 4 + 1 picks the next button round the row, e.g. place 3 gives
                ' RadioButton1, which is always a different button and so must be marked wrong.
                CType(Hlutur(f, "RadioButton" & ((place + 1) Mod 4 + 1)), RadioButton).Checked = True
                CType(Hlutur(f, "Button3"), Button).PerformClick()
                Assert.That(Hlutur(f, "Label1").Text, [Is].EqualTo("Rangt"), screen & " number2 = " & number2)
            End If
        Loop
        ' Equivalence also fails if a draw falls outside 1 to highest.
        Assert.That(seen, [Is].EquivalentTo(Enumerable.Range(1, highest)))
    End Sub

    <TestCase("Form3"), TestCase("Form6"), TestCase("Form7"), TestCase("Form8"), TestCase("Form9"), TestCase("Form10")>
    Public Sub ShowStepsRevealsTheStepsOfTheExercise(screen As String)
        Dim f As Object = Skjar(screen)
        f.Visible = True
        CType(Hlutur(f, "Button1"), Button).PerformClick()
        Dim steps = CType(Hlutur(f, "PictureBox3"), PictureBox)
        Assert.That(steps.Visible, [Is].False)
        CType(Hlutur(f, "Button2"), Button).PerformClick()
        Assert.That(steps.Visible, [Is].True)
        ' The steps and the exercise must come from the same index as the answer.
        Assert.That(Mynd(steps, Hlutur(f, "ImageList3")), [Is].EqualTo(f.number2))
        Assert.That(Mynd(Hlutur(f, "PictureBox2"), Hlutur(f, "ImageList2")), [Is].EqualTo(f.number2))
    End Sub

    <TestCase("Form3"), TestCase("Form6"), TestCase("Form7"), TestCase("Form8"), TestCase("Form9"), TestCase("Form10")>
    Public Sub SwitchHidesScreenAndShowsMenu(screen As String)
        Dim f As Object = Skjar(screen)
        ' Form1 is hidden first, so its visibility afterwards comes from Button4.
        Forms().Form1.Visible = False
        f.Visible = True
        CType(Hlutur(f, "Button4"), Button).PerformClick()
        Assert.That(f.Visible, [Is].False)
        Assert.That(Forms().Form1.Visible, [Is].True)
    End Sub
End Class
