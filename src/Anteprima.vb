''' <summary>
''' Declares the Anteprima class, which adds no members or behavior of its own here.
''' </summary>
Public Class Anteprima

End Class
