''' <summary>
''' The game: its state, the two players, and the turn that follows each roll of the spinner. It
''' works on the default instance of MainFrm and its controls.
''' </summary>
Module Init

    Public LogDir As String
    Public DebugLogFile As String
    ' "Idle" or "Running".
    Public GameStage As String = "Idle"
    Public Waiting4Dice As Boolean
    Public PlayItAgainSam As Boolean
    Public MovenPlaces As Integer
    Public PlayerSequence(1) As Player
    Public CurrentPlayer As Integer
    Public CancelWasPressed As Boolean
    Public UserBreaksOffGame As Boolean

    ' The start c0 and the places c1 to c28.
    Private Const Places As Integer = 29
    ' Milliseconds that the moving pawn stays on each place it passes.
    Private Const StepPause As Integer = 150

    Public Sub InitPlayers()
        Dim Board As MainFrm = MainFrm
        PlayerSequence(0) = New Player With {.myAlias = "Player 1", .myWay = 1, .myPawn = Board.blue_counter1.Image,
            .myCounters = {Board.blue_counter1, Board.blue_counter2, Board.blue_counter3, Board.blue_counter4,
                           Board.blue_counter5, Board.blue_counter6, Board.blue_counter7, Board.blue_counter8}}
        PlayerSequence(1) = New Player With {.myAlias = "Player 2", .myWay = -1, .myPawn = Board.purple_counter1.Image,
            .myCounters = {Board.purple_counter1, Board.purple_counter2, Board.purple_counter3, Board.purple_counter4,
                           Board.purple_counter5, Board.purple_counter6, Board.purple_counter7, Board.purple_counter8}}
    End Sub

    Public Sub InitCounters()
        For Each ThePlayer As Player In PlayerSequence
            For Each Counter As PictureBox In ThePlayer.myCounters
                Counter.Visible = True
            Next
            ThePlayer.myCountersLeft = ThePlayer.myCounters.Length
        Next
    End Sub

    Public Sub SetupNewGame()
        UserBreaksOffGame = False
        InitCounters()
        For Each ThePlayer As Player In PlayerSequence
            ThePlayer.myPlace = 0
        Next
        ShowPawns()
        With MainFrm
            .pb_temp.Visible = False
            .Sam.Visible = False
            .lbl_player1.Text = PlayerSequence(0).myAlias
            .lbl_player2.Text = PlayerSequence(1).myAlias
            .StopGame.Enabled = True
            .pb_stop.Image = graphics.pb_stop_enabled.Image
            .pb_stop.Enabled = True
        End With
        CurrentPlayer = 0
        GameStage = "Running"
        NextTurn()
        Dim Begun As String = "A new game has begun; " & PlayerSequence(0).myAlias & " spins first."
        Bericht(Begun, 1)
        Info(Begun)
        Log(Begun)
    End Sub

    ''' <summary>
    ''' Moves the current player's pawn MovenPlaces places, one at a time, then settles laps, whips,
    ''' the win and who spins next.
    ''' </summary>
    Public Sub ProcessThisTurn()
        Dim Mover As Player = PlayerSequence(CurrentPlayer)
        Dim Opponent As Player = PlayerSequence(1 - CurrentPlayer)
        ShowPawns(Mover)
        With MainFrm
            .pb_temp.Image = Mover.myPawn
            .pb_temp.Visible = True
            For StepsTaken As Integer = 1 To MovenPlaces
                Mover.myPlace = (Mover.myPlace + Mover.myWay + Places) Mod Places
                .pb_temp.Location = Place(Mover.myPlace).Location
                Threading.Thread.Sleep(StepPause)
                Application.DoEvents()
                ' Stop was pressed during the move, and its handler has already ended the game.
                If UserBreaksOffGame Then Exit Sub
                ' Home at c0 the move ends, and the places left over are lost.
                If Mover.myPlace = 0 Then Exit For
            Next
            .pb_temp.Visible = False
        End With

        If Mover.myPlace = 0 Then
            Opponent.myCountersLeft -= 1
            Opponent.myCounters(Opponent.myCountersLeft).Visible = False
            Bericht(Mover.myAlias & " has made a lap; " & Opponent.myAlias & " loses a counter.", 1)
        ElseIf Mover.myPlace = Opponent.myPlace Then
            Opponent.myPlace = 0
            Bericht(Mover.myAlias & " whips " & Opponent.myAlias & " back to the start.", 1)
        End If
        ShowPawns()

        If Opponent.myCountersLeft = 0 Then
            Dim Winner As String = Mover.myAlias & " has won the game!"
            Bericht(Winner, 1)
            Info(Winner)
            Log(Winner)
            GameStage = "Idle"
            With MainFrm
                .spinner.Image = graphics.spinner_disabled.Image
                .spinner.Enabled = False
                .StopGame.Enabled = False
                .pb_stop.Image = graphics.pb_stop_disabled.Image
                .pb_stop.Enabled = False
            End With
            Exit Sub
        End If

        If PlayItAgainSam Then
            MainFrm.Sam.Visible = True
        Else
            CurrentPlayer = 1 - CurrentPlayer
        End If
        NextTurn()
    End Sub

    ' Hands the spinner to the current player.
    Private Sub NextTurn()
        MainFrm.pctCurrPlayer.Image = PlayerSequence(CurrentPlayer).myPawn
        Info(PlayerSequence(CurrentPlayer).myAlias & ", please spin.")
        Waiting4Dice = True
        MainFrm.spinner.Image = graphics.spinner_enabled.Image
        MainFrm.spinner.Enabled = True
    End Sub

    ' Clears every place, then shows each pawn on its place, but for the one that is moving.
    Private Sub ShowPawns(Optional ByVal Moving As Player = Nothing)
        For n As Integer = 0 To Places - 1
            Place(n).Image = Nothing
        Next
        For Each ThePlayer As Player In PlayerSequence
            If ThePlayer IsNot Moving Then Place(ThePlayer.myPlace).Image = ThePlayer.myPawn
        Next
    End Sub

    Private Function Place(ByVal n As Integer) As PictureBox
        Return MainFrm.Controls("c" & n)
    End Function

    Public Sub Log(ByVal Text As String)
        IO.Directory.CreateDirectory(LogDir)
        IO.File.AppendAllText(DebugLogFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "  " & Text & Environment.NewLine)
    End Sub

    ' The info list shows the most recent message on top.
    Public Sub Bericht(ByVal Text As String, ByVal Level As Integer)
        MainFrm.lst_log.Items.Insert(0, Text)
    End Sub

    Public Sub Info(ByVal Text As String)
        MainFrm.txt_info.Text = Text
    End Sub
End Module
