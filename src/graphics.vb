''' <summary>
''' Declares the public class graphics, whose body here defines no members or behavior.
''' </summary>
Public Class graphics
End Class
