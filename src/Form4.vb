''' <summary>
''' Declares the Form4 class, which adds no members or behavior of its own here.
''' </summary>
Public Class Form4

End Class
