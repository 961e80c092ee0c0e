''' <summary>
''' Tests the turn logic of Init through the real MainFrm on the form thread. Each test starts a
''' game with NewGame, whose dialog OK leads to SetupNewGame: both pawns stand on c0, each side
''' shows all its counters and player 0 is to spin. A test may then set places or counters by hand
''' and play one turn with Move and a chosen roll. Assertions read both module state and the board's
''' pictures, which ShowPawns redraws after each turn.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Finds a place by its control name, c0 to c28, as Init does.
    ''' </summary>
    Private Shared Function Place(ByVal n As Integer) As PictureBox
        Return Board.Controls("c" & n)
    End Function

    ' A turn as Timer_Tick hands it on after a roll.
    Private Shared Sub Move(ByVal Places As Integer, ByVal Again As Boolean)
        ' Cleared first, so a later True proves NextTurn ran again.
        Waiting4Dice = False
        MovenPlaces = Places
        PlayItAgainSam = Again
        ProcessThisTurn()
    End Sub

    <Fact>
    Public Sub NewGameStartsWithTheNamesGivenInTheDialog()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    Assert.Equal("Running", GameStage)
                    Assert.Equal("Ann", Board.lbl_player1.Text)
                    Assert.Equal("Bob", Board.lbl_player2.Text)
                    Assert.Contains("Ann", Board.lst_log.Items(0).ToString)
                    Assert.Contains("Ann", Board.txt_info.Text)
                    Assert.True(Waiting4Dice)
                    Assert.True(Board.spinner.Enabled)
                    Assert.True(Board.pb_stop.Enabled)
                    Assert.Equal(0, PlayerSequence(1).myPlace)
                    ' Both pawns share c0 and ShowPawns draws them in PlayerSequence order, so
                    ' player 2's pawn is the one left on it.
                    Assert.Same(PlayerSequence(1).myPawn, Place(0).Image)
                    Assert.Null(Place(1).Image)
                End Sub)
    End Sub

    <Fact>
    Public Sub SpinMovesThePawnThePlacesRolled()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    Board.spinner_Click(Nothing, Nothing)
                    Dim Deadline As Date = Now.AddSeconds(20)
                    Do
                        Application.DoEvents()
                        Threading.Thread.Sleep(10)
                    Loop Until Not Board.Timer.Enabled Or Now > Deadline
                    Assert.True(Waiting4Dice)
                    ' Blue runs +1 from c0, so a roll of n that does not reach home ends on cn,
                    ' whatever the timer rolled.
                    Assert.Equal(MovenPlaces, PlayerSequence(0).myPlace)
                    Assert.Same(PlayerSequence(0).myPawn, Place(MovenPlaces).Image)
                    Assert.Equal(If(PlayItAgainSam, 0, 1), CurrentPlayer)
                    Assert.Equal(PlayItAgainSam, Board.Sam.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub StopDuringAMoveEndsTheMoveAndTheGame()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    ' The click fires at the DoEvents after the first step, and the loop then
                    ' returns at UserBreaksOffGame before the turn is settled.
                    Answer(Sub() Board.StopGame.PerformClick())
                    Move(5, False)
                    Assert.True(PlayerSequence(0).myPlace < 5)
                    Assert.Equal("Idle", GameStage)
                    Assert.False(Waiting4Dice)
                    Assert.False(Board.pb_temp.Visible)
                    Assert.False(Board.spinner.Enabled)
                    Assert.False(Board.pb_stop.Enabled)
                    ' The early return skips the switch of player.
                    Assert.Equal(0, CurrentPlayer)
                End Sub)
    End Sub

    <Fact>
    Public Sub PurplesPawnRunsTheOtherWayAndWhips()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    ' Purple runs -1: (0 - 1 + 29) Mod 29 = 28, then 27, where blue stands, so
                    ' blue is whipped to c0.
                    PlayerSequence(0).myPlace = 27
                    CurrentPlayer = 1
                    Move(2, False)
                    Assert.Equal(27, PlayerSequence(1).myPlace)
                    Assert.Equal(0, PlayerSequence(0).myPlace)
                    Assert.Same(PlayerSequence(1).myPawn, Place(27).Image)
                    Assert.Same(PlayerSequence(0).myPawn, Place(0).Image)
                    Assert.Contains("whips", Board.lst_log.Items(0).ToString)
                    Assert.Equal(0, CurrentPlayer)
                    Assert.False(Board.Sam.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub LapEndsTheMoveAtTheStartAndTakesACounter()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    ' From 26 the steps are 27, 28 and (28 + 1 + 29) Mod 29 = 0; Exit For drops
                    ' the last three, and purple's count goes from 8 to 7, hiding its counter at
                    ' index 7.
                    PlayerSequence(0).myPlace = 26
                    Move(6, False)
                    Assert.Equal(0, PlayerSequence(0).myPlace)
                    Assert.Equal(7, PlayerSequence(1).myCountersLeft)
                    Assert.False(Board.purple_counter8.Visible)
                    Assert.True(Board.purple_counter7.Visible)
                    Assert.True(Board.blue_counter8.Visible)
                    Assert.Null(Place(28).Image)
                End Sub)
    End Sub

    <Fact>
    Public Sub ExtraTurnKeepsThePlayer()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    Move(1, True)
                    Assert.Equal(0, CurrentPlayer)
                    Assert.True(Board.Sam.Visible)
                    Assert.True(Waiting4Dice)
                    Assert.Same(PlayerSequence(0).myPawn, Board.pctCurrPlayer.Image)
                End Sub)
    End Sub

    <Fact>
    Public Sub TakingTheLastCounterWinsAndEndsTheGame()
        OnBoard(Sub()
                    NewGame("Ann", "Bob")
                    ' From 28 the first step reaches c0, taking purple's last counter at index 0;
                    ' the win returns before PlayItAgainSam is read, so the extra turn is ignored
                    ' and no NextTurn runs.
                    PlayerSequence(1).myCountersLeft = 1
                    PlayerSequence(0).myPlace = 28
                    Move(10, True)
                    Assert.Equal("Idle", GameStage)
                    Assert.False(Waiting4Dice)
                    Assert.False(Board.spinner.Enabled)
                    Assert.False(Board.StopGame.Enabled)
                    Assert.False(Board.pb_stop.Enabled)
                    Assert.False(Board.purple_counter1.Visible)
                    Assert.Contains("Ann", Board.txt_info.Text)
                    Assert.Contains("Ann has won", IO.File.ReadAllText(DebugLogFile))
                End Sub)
    End Sub
End Class
