''' <summary>
''' One of the two players: the alias shown on the board, the pawn with its place on the ring and
''' the way it runs, and the row of counters that the opponent's laps take away.
''' </summary>
Public Class Player
    Public myAlias As String
    ' The picture of the pawn, which is the picture of the player's counters.
    Public myPawn As Image
    ' 0 is the start c0; 1 to 28 are the places c1 to c28.
    Public myPlace As Integer
    ' 1 runs c1, c2, ... c28 and -1 runs c28, c27, ... c1, each then home to c0.
    Public myWay As Integer
    Public myCounters As PictureBox()
    Public myCountersLeft As Integer
End Class
