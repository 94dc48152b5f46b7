''' <summary>
''' Declares another window class, likewise with no members or handlers.
''' </summary>
Public Class Form2_skroty

End Class
