''' <summary>
''' Names a public class; its body adds no fields or methods.
''' </summary>
Public Class block

End Class
