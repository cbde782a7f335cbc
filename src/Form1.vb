''' <summary>
''' Main menu. One button opens the exercise screen and another quits; the rest open topic screens.
''' Button7, Button8 and Button9 are shown; Button1, Button5 and Button6 are hidden in the designer.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Public fields of the menu form, so any code holding the Form1 instance can read or set them.
    ''' Because the buttons below only hide this form, these values stay alive while other screens
    ''' are open.
    ''' </summary>
    Public hitth2 As Integer
    Public rettth2 As Double
    Public eink As Double
    Public einkr As Double
    ''' <summary>
    ''' prof1, phamurf1, prof1x, MyValue and MyValue2 are not touched by the reset in Label3_Click,
    ''' so they keep whatever value they last had.
    ''' </summary>
    Public prof1 As Integer
    Public phamurf1 As Boolean
    Public prof1x As Integer
    Public MyValue As Integer
    Public MyValue2 As Integer



    ''' <summary>
    ''' a through fde are all set back to 0 by Label3_Click.
    ''' </summary>
    Public a As Integer
    Public b As Integer
    Public c As Integer
    Public d As Integer
    Public x1 As Double
    Public x2 As Double
    Public f As Double
    Public tx As Double
    Public ty As Double
    Public fd As Integer
    Public fde As Integer


    ''' <summary>
    ''' Each navigation handler follows the same pattern: hide this form, then show the target
    ''' through its Visual Basic default instance. The menu is only hidden, not closed, so its
    ''' fields keep their values for the target screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Visible = False
        Form8.Visible = True
    End Sub

    ''' <summary>
    ''' End stops the whole process at once. Other open forms get no closing events, so nothing is
    ''' saved or cleaned up on the way out.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Me.Visible = False
        Form4.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Visible = False
        Form11.Visible = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Visible = False
        Form9.Visible = True
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Visible = False
        Form10.Visible = True
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Visible = False
        Form3.Visible = True
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Visible = False
        Form6.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Visible = False
        Form7.Visible = True
    End Sub
    ''' <summary>
    ''' Resets the exercise screen Form11 to a blank start: every answer control is cleared, the
    ''' extra labels are hidden, and this form's own counters and work values are zeroed. Reaching
    ''' Form11 through its default instance creates that form if it does not exist yet, so the reset
    ''' works even before Form11 has been shown.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Form11.RadioButton1.Checked = False
        Form11.RadioButton2.Checked = False
        Form11.RadioButton3.Checked = False
        Form11.RadioButton4.Checked = False
        Form11.Button2.Enabled = True


        ' Labels 44 to 49 have their text cleared here and are also hidden further down, so they
        ' stay empty and invisible until Form11 fills and shows them again.
        Form11.Label7.Text = ""
        Form11.Label8.Text = ""
        Form11.Label9.Text = ""
        Form11.Label10.Text = ""
        Form11.Label11.Text = ""
        Form11.Label13.Text = ""
        Form11.Label16.Text = ""
        Form11.Label17.Text = ""
        Form11.Label18.Text = ""
        Form11.Label19.Text = ""
        Form11.Label20.Text = ""
        Form11.Label34.Text = ""
        Form11.Label35.Text = ""
        Form11.Label36.Text = ""
        Form11.Label41.Text = ""
        Form11.Label42.Text = ""
        Form11.Label43.Text = ""

        Form11.Label44.Text = ""
        Form11.Label45.Text = ""
        Form11.Label46.Text = ""
        Form11.Label49.Text = ""
        Form11.Label48.Text = ""
        Form11.Label47.Text = ""
        Form11.Label64.Text = ""
        Form11.Label62.Text = ""
        Form11.Label61.Text = ""
        Form11.Label60.Text = ""
        Form11.Label59.Text = ""
        Form11.Label58.Text = ""
        Form11.Label57.Text = ""
        Form11.Label55.Text = ""
        Form11.Label56.Text = ""
        Form11.Label90.Text = ""
        Form11.Label91.Text = ""
        Form11.Label92.Text = ""
        Form11.Label93.Text = ""
        Form11.Label14.Text = ""
        Form11.Label14.Text = ""
        Form11.Label63.Text = ""
        Form11.Label21.Visible = False
        Form11.Label22.Visible = False
        Form11.Label23.Visible = False
        Form11.Label24.Visible = False
        Form11.Label25.Visible = False
        Form11.Label26.Visible = False
        Form11.Label27.Visible = False
        Form11.Label37.Visible = False
        Form11.Label38.Visible = False
        Form11.Label39.Visible = False
        Form11.Label40.Visible = False
        Form11.Label44.Visible = False
        Form11.Label45.Visible = False
        Form11.Label46.Visible = False
        Form11.Label47.Visible = False

        Form11.Label48.Visible = False
        Form11.Label49.Visible = False
        ' The buttons end up with Button3 disabled, Button2 enabled and Button1 captioned "Næsta
        ' dæmi", whatever state a previous exercise left them in.
        Form11.Button3.Enabled = False
        Form11.Button2.Enabled = True
        Form11.Button1.Text = "Næsta dæmi"
        Form11.TextBox1.Clear()
        Form11.TextBox2.Clear()
        Form11.TextBox3.Clear()
        Form11.TextBox4.Clear()
        Form11.TextBox5.Clear()
        Form11.TextBox6.Clear()
        Form11.TextBox7.Clear()
        Form11.TextBox8.Clear()
        Form11.TextBox9.Clear()
        Form11.TextBox10.Clear()
        Form11.TextBox11.Clear()
        Form11.TextBox12.Clear()
        Form11.TextBox13.Clear()
        Form11.TextBox14.Clear()
        Form11.TextBox15.Clear()
        Form11.TextBox17.Clear()

        ' eink is zeroed but einkr is not. So after a reset, einkr can still hold a value from
        ' earlier work.
        hitth2 = 0
        rettth2 = 0
        eink = 0
        a = 0

        b = 0
        c = 0
        d = 0
        x1 = 0
        x2 = 0
        f = 0
        tx = 0
        ty = 0
        fd = 0
        fde = 0

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub
End Class
