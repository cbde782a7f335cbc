<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Fallið:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(110, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 20)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Dæmi nr."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(110, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(20, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 20)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Aðgreinir d = b² - 4ac"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(330, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 26)
        Me.TextBox1.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Visible = False
        Me.Label21.Location = New System.Drawing.Point(440, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 20)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Rétt"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(520, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 20)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 153)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(230, 20)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "Núllstöð x1 = (-b + √d) / 2a"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(330, 150)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 26)
        Me.TextBox2.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Visible = False
        Me.Label22.Location = New System.Drawing.Point(440, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 20)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Rétt"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(520, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 20)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = ""
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 193)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(230, 20)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Núllstöð x2 = (-b - √d) / 2a"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(330, 190)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 26)
        Me.TextBox3.TabIndex = 13
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Visible = False
        Me.Label23.Location = New System.Drawing.Point(440, 193)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 20)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Rétt"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(520, 193)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 20)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = ""
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 233)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(230, 20)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Topppunktur, x-hnit"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(330, 230)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 26)
        Me.TextBox4.TabIndex = 17
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Visible = False
        Me.Label24.Location = New System.Drawing.Point(440, 233)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 20)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Rétt"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(520, 233)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 20)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = ""
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(20, 273)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(230, 20)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "Topppunktur, y-hnit"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(330, 270)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 26)
        Me.TextBox5.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Visible = False
        Me.Label25.Location = New System.Drawing.Point(440, 273)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 20)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "Rétt"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(520, 273)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 20)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = ""
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 313)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(230, 20)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "Skurðpunktur grafs við y-ás"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(330, 310)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 26)
        Me.TextBox17.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Visible = False
        Me.Label26.Location = New System.Drawing.Point(440, 313)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 20)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Rétt"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(520, 313)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 20)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 350)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(260, 20)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Skildu x1 og x2 eftir auð ef d < 0."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 390)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Lögun grafsins:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Visible = False
        Me.Label27.Location = New System.Drawing.Point(440, 390)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 20)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Rétt"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(520, 390)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 20)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = ""
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Location = New System.Drawing.Point(40, 418)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(260, 24)
        Me.RadioButton1.TabIndex = 32
        Me.RadioButton1.Text = "Opnast upp, sker x-ás"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Location = New System.Drawing.Point(40, 448)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(260, 24)
        Me.RadioButton2.TabIndex = 33
        Me.RadioButton2.Text = "Opnast upp, sker ekki x-ás"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Location = New System.Drawing.Point(40, 478)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(260, 24)
        Me.RadioButton3.TabIndex = 34
        Me.RadioButton3.Text = "Opnast niður, sker x-ás"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Location = New System.Drawing.Point(40, 508)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(260, 24)
        Me.RadioButton4.TabIndex = 35
        Me.RadioButton4.Text = "Opnast niður, sker ekki x-ás"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(760, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 20)
        Me.Label52.TabIndex = 36
        Me.Label52.Text = "Gildistafla"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(760, 60)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 20)
        Me.Label50.TabIndex = 37
        Me.Label50.Text = "x"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(820, 60)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 20)
        Me.Label51.TabIndex = 38
        Me.Label51.Text = "f(x)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(760, 93)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(0, 20)
        Me.Label55.TabIndex = 39
        Me.Label55.Text = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(820, 90)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(90, 26)
        Me.TextBox6.TabIndex = 40
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Visible = False
        Me.Label37.Location = New System.Drawing.Point(920, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 20)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Rétt"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(990, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(0, 20)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = ""
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(760, 129)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 20)
        Me.Label56.TabIndex = 43
        Me.Label56.Text = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(820, 126)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(90, 26)
        Me.TextBox7.TabIndex = 44
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Visible = False
        Me.Label38.Location = New System.Drawing.Point(920, 129)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 20)
        Me.Label38.TabIndex = 45
        Me.Label38.Text = "Rétt"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(990, 129)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(0, 20)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = ""
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(760, 165)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(0, 20)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(820, 162)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 26)
        Me.TextBox8.TabIndex = 48
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Visible = False
        Me.Label39.Location = New System.Drawing.Point(920, 165)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 20)
        Me.Label39.TabIndex = 49
        Me.Label39.Text = "Rétt"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(990, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 20)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = ""
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(760, 201)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(0, 20)
        Me.Label58.TabIndex = 51
        Me.Label58.Text = ""
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(820, 198)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(90, 26)
        Me.TextBox9.TabIndex = 52
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Visible = False
        Me.Label40.Location = New System.Drawing.Point(920, 201)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 20)
        Me.Label40.TabIndex = 53
        Me.Label40.Text = "Rétt"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(990, 201)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 20)
        Me.Label41.TabIndex = 54
        Me.Label41.Text = ""
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(760, 237)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 20)
        Me.Label59.TabIndex = 55
        Me.Label59.Text = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(820, 234)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(90, 26)
        Me.TextBox10.TabIndex = 56
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Visible = False
        Me.Label44.Location = New System.Drawing.Point(920, 237)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 20)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "Rétt"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(990, 237)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(0, 20)
        Me.Label42.TabIndex = 58
        Me.Label42.Text = ""
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(760, 273)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(0, 20)
        Me.Label60.TabIndex = 59
        Me.Label60.Text = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(820, 270)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(90, 26)
        Me.TextBox11.TabIndex = 60
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Visible = False
        Me.Label45.Location = New System.Drawing.Point(920, 273)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 20)
        Me.Label45.TabIndex = 61
        Me.Label45.Text = "Rétt"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(990, 273)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(0, 20)
        Me.Label43.TabIndex = 62
        Me.Label43.Text = ""
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(760, 309)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(0, 20)
        Me.Label61.TabIndex = 63
        Me.Label61.Text = ""
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(820, 306)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(90, 26)
        Me.TextBox12.TabIndex = 64
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Visible = False
        Me.Label46.Location = New System.Drawing.Point(920, 309)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 20)
        Me.Label46.TabIndex = 65
        Me.Label46.Text = "Rétt"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(990, 309)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(0, 20)
        Me.Label90.TabIndex = 66
        Me.Label90.Text = ""
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(760, 345)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(0, 20)
        Me.Label62.TabIndex = 67
        Me.Label62.Text = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(820, 342)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(90, 26)
        Me.TextBox13.TabIndex = 68
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Visible = False
        Me.Label47.Location = New System.Drawing.Point(920, 345)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 20)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "Rétt"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(990, 345)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(0, 20)
        Me.Label91.TabIndex = 70
        Me.Label91.Text = ""
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(760, 381)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 20)
        Me.Label63.TabIndex = 71
        Me.Label63.Text = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(820, 378)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(90, 26)
        Me.TextBox14.TabIndex = 72
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Visible = False
        Me.Label48.Location = New System.Drawing.Point(920, 381)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 20)
        Me.Label48.TabIndex = 73
        Me.Label48.Text = "Rétt"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(990, 381)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(0, 20)
        Me.Label92.TabIndex = 74
        Me.Label92.Text = ""
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(760, 417)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(0, 20)
        Me.Label64.TabIndex = 75
        Me.Label64.Text = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(820, 414)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(90, 26)
        Me.TextBox15.TabIndex = 76
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Visible = False
        Me.Label49.Location = New System.Drawing.Point(920, 417)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 20)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "Rétt"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(990, 417)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(0, 20)
        Me.Label93.TabIndex = 78
        Me.Label93.Text = ""
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(20, 580)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 55)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "Næsta dæmi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(200, 580)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 55)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "Fara yfir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(380, 580)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 55)
        Me.Button3.TabIndex = 81
        Me.Button3.Text = "Sýna lausn"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Button4.Location = New System.Drawing.Point(960, 580)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 55)
        Me.Button4.TabIndex = 82
        Me.Button4.Text = "Skipta"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(580, 570)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Rétt svör:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(680, 570)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 20)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(580, 605)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Einkunn:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(680, 605)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 20)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 650)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 20)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = ""
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 690)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Name = "Form11"
        Me.Text = "Annars stigs jafna og fleygbogi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Label52 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
End Class
