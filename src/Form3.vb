''' <summary>
''' Empty form class that declares no members or event handlers.
''' </summary>
Public Class Form3

End Class
