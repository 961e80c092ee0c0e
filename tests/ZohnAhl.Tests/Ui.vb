''' <summary>
''' Runs each test's body on one thread, which owns the forms and their default instances as the
''' program's own thread does, with MainFrm shown. A test never closes MainFrm.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)()
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim TheThread As New Thread(Sub()
                                        For Each Body As Action In Work.GetConsumingEnumerable()
                                            Body()
                                        Next
                                    End Sub) With {.IsBackground = True}
        TheThread.SetApartmentState(ApartmentState.STA)
        TheThread.Start()
        Return TheThread
    End Function

    ' The program's forms, each by its default instance, as the program's own code reaches them.
    Public ReadOnly Property Program As Global.Zohn_Ahl.My.MyProject.MyForms
        Get
            Return Global.Zohn_Ahl.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Board As MainFrm
        Get
            Return Program.MainFrm
        End Get
    End Property

    Public Sub OnBoard(ByVal Body As Action)
        Dim Failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using Done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             Board.Show()
                             Body()
                         Catch ex As Exception
                             Failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         End Try
                         Done.Set()
                     End Sub)
            ' A body that hangs, such as on a message box left open, fails instead of blocking the run.
            Assert.True(Done.Wait(TimeSpan.FromMinutes(1)), "The test's body did not finish within a minute.")
        End Using
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ' Does Action at the next tick of the message loop: that is how a test answers a modal box,
    ' which runs its own loop.
    Public Sub Answer(ByVal Action As Action)
        Dim Tick As New System.Windows.Forms.Timer With {.Interval = 1}
        AddHandler Tick.Tick, Sub()
                                  Tick.Stop()
                                  Action()
                              End Sub
        Tick.Start()
    End Sub

    ' A new game through File > New Game and the dialog's OK, as a user starts one.
    Public Sub NewGame(ByVal Name1 As String, ByVal Name2 As String)
        If GameStage = "Running" Then Board.StopGame.PerformClick()
        Answer(Sub()
                   Program.ChoosePlayers.txt_player1.Text = Name1
                   Program.ChoosePlayers.txt_player2.Text = Name2
                   Program.ChoosePlayers.btn_ok.PerformClick()
               End Sub)
        Board.NewGameToolStripMenuItem.PerformClick()
    End Sub
End Module
