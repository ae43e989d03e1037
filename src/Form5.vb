''' <summary>
''' The browser fills the window, and this class never sets its content.
''' </summary>
Public Class Form5

End Class
