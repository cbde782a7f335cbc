''' <summary>
''' Reaches the program's own default instances (My.Forms) and raises clicks through the Handles
''' wiring, also on buttons that the designer hides.
''' </summary>
Module Hjalp
    Function Forms() As Global.stytting.My.MyProject.MyForms
        Return Global.stytting.My.MyProject.Forms
    End Function

    Function Skjar(name As String) As Form
        Return CallByName(Forms(), name, CallType.Get)
    End Function

    ''' <summary>Raises Click as a press would; PerformClick does nothing on a hidden button.</summary>
    Sub Smella(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Function Hlutur(f As Form, name As String) As Object
        Dim found = f.Controls.Find(name, True)
        If found.Length > 0 Then Return found(0)
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ''' <summary>Which image of the list the box shows: each placeholder is one flat shade.</summary>
    Function Mynd(box As PictureBox, list As ImageList) As Integer
        Dim shade = CType(box.Image, Bitmap).GetPixel(8, 8).ToArgb()
        For i = 0 To list.Images.Count - 1
            If CType(list.Images(i), Bitmap).GetPixel(8, 8).ToArgb() = shade Then Return i
        Next
        Return -1
    End Function
End Module
