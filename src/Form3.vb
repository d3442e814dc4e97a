''' <summary>
''' Defines a form with no members of its own, which Form1's Button2 opens.
''' </summary>
Public Class Form3

End Class
