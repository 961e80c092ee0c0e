''' <summary>
''' Tests the player-name dialog and the menu-opened dialogs on the form thread through OnBoard.
''' Modal boxes run their own message loops, so each test queues its answer with Answer before it
''' opens one; that answer reads or edits the box's controls and then closes it.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub CancelCloseBoxAndAnEmptyNameChangeNothing()
        OnBoard(Sub()
                    PlayerSequence(0).myAlias = "Ann"
                    PlayerSequence(1).myAlias = "Bob"
                    Dim Dialog As ChoosePlayers = Program.ChoosePlayers
                    Dim StayedOpen As Boolean
                    Dim Shown As String = Nothing
                    ' Shown reads what VisibleChanged copied from the alias, so it must be Ann.
                    Answer(Sub()
                               Shown = Dialog.txt_player1.Text
                               Dialog.txt_player2.Text = ""
                               ' The message box about the empty name runs its own loop; this closes it.
                               Answer(Sub() Application.OpenForms(Application.OpenForms.Count - 1).Close())
                               ' btn_ok_Click shows the message box, returns once it closes and
                               ' never sets DialogResult, so the dialog stays visible.
                               Dialog.btn_ok.PerformClick()
                               StayedOpen = Dialog.Visible
                               ' Cancel leaves DialogResult unequal to OK, so FormClosing sets
                               ' CancelWasPressed and neither alias is written.
                               Dialog.btn_cancel.PerformClick()
                           End Sub)
                    Dialog.ShowDialog()
                    Assert.Equal("Ann", Shown)
                    Assert.True(StayedOpen)
                    Assert.True(CancelWasPressed)
                    Assert.Equal("Bob", PlayerSequence(1).myAlias)

                    ' The flag is shared module state, so it is cleared to show that closing by
                    ' the title bar sets it anew.
                    CancelWasPressed = False
                    Answer(Sub()
                               ' Only OK copies names into the aliases, so Cy is dropped and Ann
                               ' stays.
                               Dialog.txt_player1.Text = "Cy"
                               Dialog.Close()
                           End Sub)
                    Dialog.ShowDialog()
                    Assert.True(CancelWasPressed)
                    Assert.Equal("Ann", PlayerSequence(0).myAlias)
                    CancelWasPressed = False
                End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutDialogsShowTheirTextAndClose()
        OnBoard(Sub()
                    Dim Title As String = Nothing
                    Dim AboutFinkel As String = Nothing
                    Answer(Sub()
                               Title = Program.frmAbout.lbl_title.Text
                               Program.frmAbout.btn_ok.PerformClick()
                           End Sub)
                    Board.AboutZohnAhlToolStripMenuItem.PerformClick()
                    Answer(Sub()
                               AboutFinkel = Program.Finkel.lbl_finkel.Text
                               Program.Finkel.btn_ok.PerformClick()
                           End Sub)
                    Board.AboutProfessorIrvingFinkelToolStripMenuItem.PerformClick()
                    Assert.Equal("Zohn Ahl, version 1.0.0.0", Title)
                    Assert.Contains("British Museum", AboutFinkel)
                    Assert.False(Program.frmAbout.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub HelpFilesStandBesideTheProgram()
        ' The folder that the build fills, where ZohnAhl.exe stands too.
        Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory
        ' Passes only when the build copies both help files to the output folder.
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Rules.chm")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "zohn-ahl.pdf")))
    End Sub
End Class
