''' <summary>
''' Declares a public class whose body here holds no members, fields or inheritance.
''' </summary>
Public Class Forum

End Class
