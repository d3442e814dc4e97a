''' <summary>
''' Names a public class whose body here declares no members.
''' </summary>
Public Class armor

End Class
