''' <summary>
''' Declares the Form1 class with an empty body.
''' </summary>
Friend Class Form1

End Class
