''' <summary>
''' Holds a public Boolean flag, gamego, starting False, beside a callable routine.
''' </summary>
Module OPZXPIN
    Public gamego As Boolean = False
    Public Sub opzxpinbassa()

    End Sub
End Module
