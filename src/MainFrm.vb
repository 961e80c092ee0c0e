' Handles the main game window's events. Menu items open dialogs, a PDF next to the executable, or
' a CHM help file. Load sets the debug log paths and initialises players and counters. Clicking
' the spinner while the Waiting4Dice flag is set starts the Timer, and its first tick draws one of
' seven outcomes, sets MovenPlaces and PlayItAgainSam, disables the spinner and calls
' ProcessThisTurn. The shared GameStage string ("Running" or "Idle") decides whether exit, close
' and new-game ask for confirmation and how the spinner and stop buttons are drawn.
Imports System.Windows
Imports System.IO
Imports System.ComponentModel

Public Class MainFrm

    Private Sub AboutProfessorIrvingFinkelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutProfessorIrvingFinkelToolStripMenuItem.Click
        Finkel.ShowDialog()
    End Sub

    Private Sub AboutZohnAhlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutZohnAhlToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub ProfessorFinkelsZohnAhlGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProfessorFinkelsZohnAhlGameToolStripMenuItem.Click
        Try
            ' The PDF is looked up in the application directory and opened only if it exists; any
            ' exception raised while starting it is shown in a message box rather than propagated.
            Dim pdfPath As String = Path.Combine(My.Application.Info.DirectoryPath, "zohn-ahl.pdf")
            If System.IO.File.Exists(pdfPath) Then
                Process.Start(pdfPath)
            Else

                MsgBox("PDF file not found", MsgBoxStyle.Information, "The game says:")

            End If
        Catch ex As Exception
            MsgBox("Error opening file: " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "The Game says:")
        End Try

    End Sub

    Private Sub GameRulesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GameRulesToolStripMenuItem.Click
        ' The help path is the directory of command-line argument 0 with "\Rules.chm" appended by
        ' plain string concatenation.
        Dim chmpath As String = IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs()(0)) & "\Rules.chm"
        Windows.Forms.Help.ShowHelp(Me, chmpath)
    End Sub

    Private Sub MainFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Init.LogDir = (Path.Combine(My.Application.Info.DirectoryPath, "log"))
        ' Date and time parts are joined without zero padding, so 9:05:07 contributes "957" to the
        ' file name.
        Init.DebugLogFile = Path.Combine(Init.LogDir, "Debugrun_" + DateTime.Now.Year.ToString + DateTime.Now.Month.ToString + DateTime.Now.Day.ToString + DateTime.Now.Hour.ToString + DateTime.Now.Minute.ToString + DateTime.Now.Second.ToString + ".log")

        ' Players and counters are initialised once, when the form loads, before any game is
        ' started.
        Init.InitPlayers()
        Init.InitCounters()

        spinner.Select() 'Set focus to avoid vb error message when pictureBox has focus

    End Sub

    Public Sub spinner_Click(sender As Object, e As EventArgs) Handles spinner.Click
        'Roll the Die then Start Timer to give Random function a chance to change the seed by waiting a little bit.
        'Spinner does not spin; after timertick the die-image will show the dot values randomly.
        If Init.Waiting4Dice Then
            ' The animated die image shows only while a roll is awaited, and only then is the
            ' Timer started, so clicks at other times do nothing.
            die.Image = graphics.die_gif.Image
            Timer.Enabled = True
        End If

    End Sub

    Private Sub spinner_MouseEnter(sender As Object, e As EventArgs) Handles spinner.MouseEnter
        ' The highlighted spinner image appears only while a game is running and a roll is
        ' awaited.
        If GameStage = "Running" And Waiting4Dice Then spinner.Image = graphics.spinner_gotfocus.Image
    End Sub

    Private Sub spinner_MouseLeave(sender As Object, e As EventArgs) Handles spinner.MouseLeave
        ' Leaving the spinner restores the enabled image under the same condition as MouseEnter,
        ' otherwise the disabled one.
        If GameStage = "Running" And Waiting4Dice Then
            spinner.Image = graphics.spinner_enabled.Image
        Else
            spinner.Image = graphics.spinner_disabled.Image
        End If
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' A tick that arrives when no roll is awaited just stops the Timer without drawing a
        ' result.
        If Not Waiting4Dice Then
            Timer.Enabled = False
            Exit Sub
        End If

        ' The flag is cleared before drawing so that the same turn cannot be rolled a second time.
        Waiting4Dice = False
        Sam.Visible = False

        Randomize()
        Dim n As Integer
        ' Rnd returns a value in [0, 1), so 7 * Rnd is in [0, 7), Int gives 0 to 6, and adding 1
        ' gives 1 to 7. For example, Rnd = 0.5 gives 3.5, then 3, then n = 4, the three-place blue
        ' result.
        n = CInt(Int(7 * Rnd())) + 1

        ' Each case sets the die image, a Tag made of a place count and a letter, MovenPlaces and
        ' PlayItAgainSam. The tags ending in B (1, 3, 6 and 10) grant an extra turn and the ones
        ' ending in R (1, 2 and 3) do not, matching the message text.
        Select Case n
            Case 1 ' one place for each Blue Pawn Waiting 2 b moved
                die.Image = graphics.spinner_1Blue.Image
                die.Tag = "1B"
                MovenPlaces = 1
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 1 place and receives an extra turn.", 1)
                PlayItAgainSam = True
            Case 2 ' one place for each Red Pawn Waiting 2 b moved
                die.Image = graphics.spinner_1Red.Image
                die.Tag = "1R"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 1 place.", 1)
                MovenPlaces = 1
                PlayItAgainSam = False

            Case 3 ' Two places for 1 Pawn Waiting 2 b moved
                die.Image = graphics.spinner_2.Image
                die.Tag = "2R"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 2 places.", 1)
                MovenPlaces = 2
                PlayItAgainSam = False
            Case 4 'Three places for each Blue Pawn Waiting 2 b moved
                die.Image = graphics.spinner_3Blue.Image
                die.Tag = "3B"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 3 places and receives an extra turn.", 1)
                MovenPlaces = 3
                PlayItAgainSam = True
            Case 5 'Three places for each Red Pawn Waiting 2 b moved
                die.Image = graphics.spinner_3Red.Image
                die.Tag = "3R"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 3 places.", 1)
                MovenPlaces = 3
                PlayItAgainSam = False
            Case 6 ' Six places for each Blue or each Pawn Waiting 2 b moved
                die.Image = graphics.spinner_6.Image
                die.Tag = "6B"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 6 places and receives an extra turn.", 1)
                MovenPlaces = 6
                PlayItAgainSam = True
            Case 7 ' 10 places for each Blue or each Pawn Waiting 2 b moved
                die.Image = graphics.spinner_10.Image
                die.Tag = "10B"
                Bericht(PlayerSequence(CurrentPlayer).myAlias & " moves 10 places and receives an extra turn.", 1)
                MovenPlaces = 10
                PlayItAgainSam = True
        End Select
        ' The Timer is stopped and the spinner is disabled before ProcessThisTurn, so no new roll
        ' can start while the move is handled. DoEvents lets the disabled image paint first.
        Timer.Enabled = False
        spinner.Image = graphics.spinner_disabled.Image
        Application.DoEvents()
        spinner.Enabled = False
        ProcessThisTurn()
    End Sub

    Private Sub ExitGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitGameToolStripMenuItem.Click
        If GameStage = "Running" Then
            Dim TheAnswer As MsgBoxResult = MsgBox(" Please confirm to Stop and Exit this game.", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Zohn Ahl asks:")
            ' GameStage is set to Idle before Me.Close so that MainFrm_Closing does not ask a
            ' second time. End then terminates the process at once.
            If TheAnswer = MsgBoxResult.Ok Or TheAnswer = MsgBoxResult.Yes Then
                GameStage = "Idle"
                Me.Close()
                Application.Exit()
                End
            Else
                Log("Game continues..")
                Exit Sub
            End If
        Else
            Me.Close()
            Application.Exit()
            End
        End If

    End Sub

    Private Sub MainFrm_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing

        If GameStage = "Running" Then
            ' OkCancel (1) plus AbortRetryIgnore (2) add up to 3, the YesNoCancel style, so the
            ' user sees Yes, No and Cancel; only Yes lets the close go ahead.
            Dim TheAnswer As MsgBoxResult = MsgBox("Do you whish to abandon the current game?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore, "Game interrupted by User")
            If TheAnswer = MsgBoxResult.Ok Or TheAnswer = MsgBoxResult.Yes Then
                e.Cancel = False
            Else
                ' Cancelling the close leaves before the End statement below, so the window stays
                ' open.
                e.Cancel = True
                Exit Sub
            End If
        End If
        End

    End Sub

    Private Sub NewGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewGameToolStripMenuItem.Click
        'Start a new game if current game was idle or according to user's reply.
        If GameStage = "Running" Then
            Dim TheAnswer As MsgBoxResult = MsgBox("Realy stop current game and reset board?", vbQuestion + vbYesNo, "Game interrupted by user")
            If TheAnswer = MsgBoxResult.Yes Then
                ChoosePlayers.ShowDialog()
                ' CancelWasPressed is reset here so that the next ChoosePlayers dialog starts
                ' clear; the board is reset through SetupNewGame only when the dialog was not
                ' cancelled.
                If CancelWasPressed Then
                    CancelWasPressed = False
                    Exit Sub
                End If
                SetupNewGame()
            Else
                Log("Game continues..")
                Exit Sub
            End If
        Else
            ChoosePlayers.ShowDialog()
            If CancelWasPressed Then
                CancelWasPressed = False
                Exit Sub
            End If
            SetupNewGame()

        End If

    End Sub

    Private Sub btn_clear_Click(sender As Object, e As EventArgs) Handles btn_clear.Click
        lst_log.Items.Clear()
    End Sub

    Private Sub pb_new_Click(sender As Object, e As EventArgs) Handles pb_new.Click
        ' The menu handler ignores its sender and e arguments, so passing Nothing for both is
        ' enough.
        NewGameToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub pb_new_MouseEnter(sender As Object, e As EventArgs) Handles pb_new.MouseEnter
        pb_new.Image = graphics.pb_new_gotfocus.Image
    End Sub

    Private Sub pb_new_MouseLeave(sender As Object, e As EventArgs) Handles pb_new.MouseLeave
        pb_new.Image = graphics.pb_new.Image
    End Sub

    Private Sub pb_stop_Click(sender As Object, e As EventArgs) Handles pb_stop.Click

        ' Stopping marks the game Idle and disables the spinner, the stop menu item and this
        ' button. If pb_temp is shown, it is hidden and moved back to the fixed point (548, 59).
        ' StopGame_Click repeats these steps, so both must be changed together.
        UserBreaksOffGame = True    'set global
        GameStage = "Idle"
        Bericht("User has ended this Game", 1)
        Log("User has ended this Game")
        Info("Game Idle")
        GameStage = "Idle"
        spinner.Image = graphics.spinner_disabled.Image
        Application.DoEvents()
        spinner.Enabled = False
        If pb_temp.Visible Then
            pb_temp.Visible = False
            pb_temp.Location = New Drawing.Point(548, 59)
        End If
        StopGame.Enabled = False
        pb_stop.Image = graphics.pb_stop_disabled.Image
        pb_stop.Enabled = False
    End Sub

    Private Sub StopGame_Click(sender As Object, e As EventArgs) Handles StopGame.Click
        ' Performs the same steps as pb_stop_Click, so that the menu item and the button leave the
        ' game in the same Idle state.
        UserBreaksOffGame = True    'set global
        GameStage = "Idle"
        Bericht("User has ended this Game", 1)
        Log("User has ended this Game")
        Info("Game Idle")
        GameStage = "Idle"
        spinner.Image = graphics.spinner_disabled.Image
        Application.DoEvents()
        spinner.Enabled = False
        If pb_temp.Visible Then
            pb_temp.Visible = False
            pb_temp.Location = New Drawing.Point(548, 59)
        End If
        StopGame.Enabled = False
        pb_stop.Image = graphics.pb_stop_disabled.Image
        pb_stop.Enabled = False

    End Sub

    Private Sub pb_stop_MouseEnter(sender As Object, e As EventArgs) Handles pb_stop.MouseEnter
        ' Hover feedback is shown only during a running game; while idle, MouseLeave keeps the
        ' disabled image.
        If GameStage = "Running" Then pb_stop.Image = graphics.pb_stop_gotfocus.Image
    End Sub

    Private Sub pb_stop_MouseLeave(sender As Object, e As EventArgs) Handles pb_stop.MouseLeave
        If GameStage = "Running" Then
            pb_stop.Image = graphics.pb_stop_enabled.Image
        Else
            pb_stop.Image = graphics.pb_stop_disabled.Image
        End If
    End Sub
End Class
