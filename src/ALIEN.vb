''' <summary>
''' An empty class body that declares no fields, methods, events or base type here.
''' </summary>
Public Class ALIEN

End Class
