''' <summary>
''' Checks the main menu on Form1: each listed button hides the menu and shows its screen, and
''' Form2's Button1 shows the ImageList4 image whose index equals number1.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ValmyndTests
    <TestCase("Button1", "Form8"), TestCase("Button5", "Form9"), TestCase("Button6", "Form10"),
     TestCase("Button7", "Form3"), TestCase("Button8", "Form6"), TestCase("Button9", "Form7"),
     TestCase("Button4", "Form11")>
    Public Sub MenuButtonHidesMenuAndShowsScreen(button As String, screen As String)
        Dim menu = Forms().Form1
        menu.Visible = True
        ' The screen starts hidden, so showing it is the button's doing.
        Skjar(screen).Visible = False
        Smella(Hlutur(menu, button))
        Assert.That(menu.Visible, [Is].False)
        Assert.That(Skjar(screen).Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Form2NextShowsImageNumber1()
        Dim f = Forms().Form2
        For i = 1 To 20
            Smella(f.Button1)
            Assert.That(Mynd(f.PictureBox1, f.ImageList4), [Is].EqualTo(f.number1))
        Next
    End Sub
End Class
