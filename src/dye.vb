''' <summary>
''' Names a public class whose body here declares no members.
''' </summary>
Public Class dye

End Class
