''' <summary>
''' Runs one of four routines, chosen by the shared gameOPZXT selector, which starts at 1.
''' </summary>
Module OPZXT
    Public gameOPZXT As Integer = 1
    Public Sub opzxtopener()
        ' A selector outside 1 to 4 matches no branch, so nothing runs.
        If gameOPZXT = 1 Then opzxtgame1()
        If gameOPZXT = 2 Then opzxtgame2()
        If gameOPZXT = 3 Then opzxtgame3()
        If gameOPZXT = 4 Then opzxtgame4()
    End Sub
    Public Sub opzxtgame1()

    End Sub
    Public Sub opzxtgame2()

    End Sub
    Public Sub opzxtgame3()

    End Sub
    Public Sub opzxtgame4()

    End Sub
End Module
