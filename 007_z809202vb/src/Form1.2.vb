''' <summary>
''' Form1.Designer.vb declares the Form base class and the window layout.
''' </summary>
Public Class Form1

End Class
