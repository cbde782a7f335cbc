<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "d1.PNG")
        Me.ImageList1.Images.SetKeyName(1, "d2.PNG")
        Me.ImageList1.Images.SetKeyName(2, "d3.PNG")
        Me.ImageList1.Images.SetKeyName(3, "d4.PNG")
        Me.ImageList1.Images.SetKeyName(4, "d5.PNG")
        Me.ImageList1.Images.SetKeyName(5, "d6.PNG")
        Me.ImageList1.Images.SetKeyName(6, "d7.PNG")
        Me.ImageList1.Images.SetKeyName(7, "d8.PNG")
        Me.ImageList1.Images.SetKeyName(8, "d9.PNG")
        Me.ImageList1.Images.SetKeyName(9, "d10.PNG")
        Me.ImageList1.Images.SetKeyName(10, "d11.PNG")
        Me.ImageList1.Images.SetKeyName(11, "d12.PNG")
        Me.ImageList1.Images.SetKeyName(12, "d13.PNG")
        Me.ImageList1.Images.SetKeyName(13, "d14.PNG")
        Me.ImageList1.Images.SetKeyName(14, "d15.PNG")
        Me.ImageList1.Images.SetKeyName(15, "d16.PNG")
        Me.ImageList1.Images.SetKeyName(16, "d17.PNG")
        Me.ImageList1.Images.SetKeyName(17, "d18.PNG")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "l1.PNG")
        Me.ImageList2.Images.SetKeyName(1, "l2.PNG")
        Me.ImageList2.Images.SetKeyName(2, "l3.PNG")
        Me.ImageList2.Images.SetKeyName(3, "l4.PNG")
        Me.ImageList2.Images.SetKeyName(4, "l5.PNG")
        Me.ImageList2.Images.SetKeyName(5, "l6.PNG")
        Me.ImageList2.Images.SetKeyName(6, "l7.PNG")
        Me.ImageList2.Images.SetKeyName(7, "l8.PNG")
        Me.ImageList2.Images.SetKeyName(8, "l9.PNG")
        Me.ImageList2.Images.SetKeyName(9, "l10.PNG")
        Me.ImageList2.Images.SetKeyName(10, "l11.PNG")
        Me.ImageList2.Images.SetKeyName(11, "l12.PNG")
        Me.ImageList2.Images.SetKeyName(12, "l13.PNG")
        Me.ImageList2.Images.SetKeyName(13, "l14.PNG")
        Me.ImageList2.Images.SetKeyName(14, "l15.PNG")
        Me.ImageList2.Images.SetKeyName(15, "l16.PNG")
        Me.ImageList2.Images.SetKeyName(16, "l17.PNG")
        Me.ImageList2.Images.SetKeyName(17, "l18.PNG")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "s1.PNG")
        Me.ImageList3.Images.SetKeyName(1, "s2.PNG")
        Me.ImageList3.Images.SetKeyName(2, "s3.PNG")
        Me.ImageList3.Images.SetKeyName(3, "s4.PNG")
        Me.ImageList3.Images.SetKeyName(4, "s5.PNG")
        Me.ImageList3.Images.SetKeyName(5, "s6.PNG")
        Me.ImageList3.Images.SetKeyName(6, "s7.PNG")
        Me.ImageList3.Images.SetKeyName(7, "s8.PNG")
        Me.ImageList3.Images.SetKeyName(8, "s9.PNG")
        Me.ImageList3.Images.SetKeyName(9, "s10.PNG")
        Me.ImageList3.Images.SetKeyName(10, "s11.PNG")
        Me.ImageList3.Images.SetKeyName(11, "s12.PNG")
        Me.ImageList3.Images.SetKeyName(12, "s13.PNG")
        Me.ImageList3.Images.SetKeyName(13, "s14.PNG")
        Me.ImageList3.Images.SetKeyName(14, "s15.PNG")
        Me.ImageList3.Images.SetKeyName(15, "s16.PNG")
        Me.ImageList3.Images.SetKeyName(16, "s17.PNG")
        Me.ImageList3.Images.SetKeyName(17, "s18.PNG")
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "sv1.PNG")
        Me.ImageList4.Images.SetKeyName(1, "sv2.PNG")
        Me.ImageList4.Images.SetKeyName(2, "sv3.PNG")
        Me.ImageList4.Images.SetKeyName(3, "sv4.PNG")
        Me.ImageList4.Images.SetKeyName(4, "sv5.PNG")
        Me.ImageList4.Images.SetKeyName(5, "sv6.PNG")
        Me.ImageList4.Images.SetKeyName(6, "sv7.PNG")
        Me.ImageList4.Images.SetKeyName(7, "sv8.PNG")
        Me.ImageList4.Images.SetKeyName(8, "sv9.PNG")
        Me.ImageList4.Images.SetKeyName(9, "sv10.PNG")
        Me.ImageList4.Images.SetKeyName(10, "sv11.PNG")
        Me.ImageList4.Images.SetKeyName(11, "sv12.PNG")
        Me.ImageList4.Images.SetKeyName(12, "sv13.PNG")
        Me.ImageList4.Images.SetKeyName(13, "sv14.PNG")
        Me.ImageList4.Images.SetKeyName(14, "sv15.PNG")
        Me.ImageList4.Images.SetKeyName(15, "sv16.PNG")
        Me.ImageList4.Images.SetKeyName(16, "sv17.PNG")
        Me.ImageList4.Images.SetKeyName(17, "sv18.PNG")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(269, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(269, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(74, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 78)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Næsta dæmi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(74, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(214, 157)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(439, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(214, 157)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(439, 205)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(205, 55)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Fá hjálp með þáttun"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(74, 500)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(164, 87)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Staðfesta svar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(58, 265)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(214, 157)
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(299, 266)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(193, 157)
        Me.PictureBox4.TabIndex = 14
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(390, 510)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(143, 102)
        Me.PictureBox5.TabIndex = 15
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(551, 510)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(142, 102)
        Me.PictureBox6.TabIndex = 16
        Me.PictureBox6.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(52, 403)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(654, 60)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(558, 25)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(43, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(397, 25)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(43, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(231, 25)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(43, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(65, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(43, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 624)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        Me.Text = "Stytting algebrubrota"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents ImageList3 As ImageList
    Friend WithEvents ImageList4 As ImageList
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
End Class
