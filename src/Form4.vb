''' <summary>
''' Placeholder for a screen that is missing: only Form1.Button3_Click opens it, and no control
''' raises that handler.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form
End Class
