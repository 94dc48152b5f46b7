''' <summary>
''' Declares a window class that adds no members or event handlers.
''' </summary>
Public Class Form2_info_prog

End Class
