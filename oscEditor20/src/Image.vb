''' <summary>
''' Declares a public class that adds no members or behavior in this declaration.
''' </summary>
Public Class Image

End Class
