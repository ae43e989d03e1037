''' <summary>
''' Declares the Formato class, which adds no members or behavior of its own here.
''' </summary>
Public Class Formato

End Class
