Namespace Battleship
''' <summary>
''' One test a job of shared/JOBS.md, through the form's own controls and handlers.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Shows the saved BestOf in the combo box and leaves both placing and Start disabled until a
    ''' game is begun.
    ''' </summary>
    <Fact>
    Public Sub StartUpShowsSavedBestOfAndDisablesPlacingAndStart()
        ' Clearing the default instance makes Form() build and show a fresh MainFrm, so its Load
        ' runs again and the start-up state is checked, not state left by an earlier test.
        My.MyProject.Forms.MainFrm = Nothing
        Dim frm = Form()

        Assert.Equal(My.MySettings.Default.BestOf.ToString, frm.cmb_bestof.Text)
        Assert.False(frm.btn_random.Enabled)
        Assert.False(frm.btn_start.Enabled)
        ' The crosshair cursor must already have a size once the form is shown.
        Assert.False(CrossHairCursor.Size.IsEmpty)
    End Sub

    ''' <summary>
    ''' Puts stale values in the stage, score, round and PC hot zone, so the New Game button must
    ''' reset each one.
    ''' </summary>
    <Fact>
    Public Sub NewGameResetsTheBoardsAndHidesThePcFleet()
        Dim frm = Form()
        ' With the name already asked this run, New Game opens no InputBox, so no AnswerNextBox is
        ' armed here.
        AskedForName = True
        GameStage = "Idle"
        Score0 = 2
        Round = 3
        ' A hot zone holding a left-board cell is a pending PC follow-up shot, which the new game
        ' must clear to Nothing.
        PCHotzone = {New PCMoverecord With {.Cell = Cells("L").First}}

        frm.btn_new_game.PerformClick()

        Assert.Equal("Setup", GameStage)
        Assert.Equal(1, Round)
        Assert.Null(PCHotzone)
        Assert.Equal("0", frm.txt_you.Text)
        Assert.Contains("Round 1", frm.lst_log.Items.Cast(Of String))
        ' The 14 tagged right cells are the PC fleet's parts, 5 + 4 + 3 + 2.
        Assert.Equal(14, Cells("R").Count(Function(pb) pb.Tag <> ""))
        ' Only a lower bound on seagull cells is checked here.
        Assert.True(Cells("R").Count(Function(pb) pb.AccessibleDescription.Contains("Seagull")) >= 4)
        ' Every right cell shows pb_deksel, so the PC fleet stays covered.
        Assert.All(Cells("R"), Sub(pb) Assert.Same(Art("pb_deksel"), pb.Image))
        Assert.All(Cells("L"), Sub(pb) Assert.Equal("", pb.Tag))
        Assert.True(frm.btn_random.Enabled)
        Assert.True(frm.btn_place_at_random.Enabled)
        Assert.False(frm.btn_start.Enabled)
    End Sub

    <Fact>
    Public Sub NewGameDuringARunningGameAnsweredNoKeepsTheGame()
        Dim frm = StartedGame()
        frm.lst_log.Items.Insert(0, "shot before")

        ' The confirmation is modal, and PerformClick does not return until it closes, so the
        ' answering timer must be armed before the click.
        AnswerNextBox(DialogResult.No)
        frm.NewGameToolStripMenuItem.PerformClick()

        ' The caption proves the confirmation appeared. Answering No leaves the stage and the log
        ' as they were.
        Assert.Equal("Game interrupted by user", Caption)
        Assert.Equal("Running", GameStage)
        Assert.Contains("shot before", frm.lst_log.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub PlaceAtRandomPutsFourVesselsOnTheLeftBoardEachClickAnew()
        Dim frm = NewGameWithFleet()

        ' Slots 14 onward are the player's fleet. GroupBy keeps first-seen order, so both the part
        ' counts and their order 5, 4, 3, 2 are checked.
        Assert.Equal({5, 4, 3, 2}, Vessels.Skip(14).GroupBy(Function(v) v.VesselType).Select(Function(g) g.Count))
        Assert.Equal(14, Cells("L").Count(Function(pb) pb.Tag <> ""))
        Assert.Equal(4, Cells("L").Count(Function(pb) pb.AccessibleDescription.Contains("Seagull")))
        Assert.True(frm.btn_start.Enabled)

        ' After a second placement, 14 parts are tagged again but no left cell keeps an
        ' AccessibleDescription, so the seagulls from btn_random are gone.
        Raise(frm.btn_place_at_random, "OnClick", EventArgs.Empty)

        Assert.Equal(14, Cells("L").Count(Function(pb) pb.Tag <> ""))
        Assert.Equal(0, Cells("L").Count(Function(pb) pb.AccessibleDescription <> ""))
    End Sub

    <Fact>
    Public Sub StartRunsTheGameOnThePlayersTurn()
        Dim frm = StartedGame()

        Assert.Equal("Running", GameStage)
        Assert.Contains("choose your target and fire", frm.txt_info.Text)
        Assert.False(frm.btn_start.Enabled)
        Assert.False(frm.btn_random.Enabled)
        Assert.False(frm.btn_place_at_random.Enabled)
    End Sub

    <Fact>
    Public Sub FireHitsAVesselThenThePcTakesOneTurn()
        Dim frm = StartedGame()
        ' Slot 0 is the first part of the PC's aircraft carrier on the right board.
        Dim target = CellOf(0)

        Press(target)

        ' The log entries are joined so that Contains searches all of them at once.
        Assert.Contains("Your missile hit a Aircraft Carrier", String.Join(vbLf, frm.lst_log.Items.Cast(Of String)))
        ' A hit shows the graphics image named after the vessel's picture plus "_hit".
        Assert.Same(Art(Vessels(0).Picture & "_hit"), target.Image)
        Assert.True(Vessels(0).Hit)
        ' Ninety-nine moves left in PCMoves mark exactly one PC turn after the player's shot.
        Assert.Equal(99, PCMoves.Length)
        Assert.Equal(0, CurrentPlayer)
    End Sub

    <Fact>
    Public Sub ThePcFiresAtTheRestOfAVesselItHit()
        StartedGame()
        ' DoComputerMove is called directly, so the PC's turn must be set by hand.
        CurrentPlayer = 1
        ' Slots 14 to 18 are the cells of the player's carrier.
        Dim carrier = Enumerable.Range(14, 5).Select(Function(slot) CellOf(slot)).ToList
        ' Seeding the hot zone with the carrier's first cell makes the PC fire there and not at a
        ' random cell.
        PCHotzone = {New PCMoverecord With {.Cell = carrier(0)}}

        DoComputerMove()

        Assert.True(Vessels(14).Hit)
        ' After the hit, the hot zone holds the rest of the carrier in slot order.
        Assert.Equal(carrier.Skip(1), PCHotzone.Select(Function(move) move.Cell))
        ' The hot-zone shot is also removed from PCMoves, so a later random move cannot repeat it.
        Assert.DoesNotContain(carrier(0), PCMoves.Select(Function(move) move.Cell))

        ' The turn is handed back after each move, so it is set to the PC again.
        CurrentPlayer = 1
        DoComputerMove()

        Assert.Equal(2, Vessels.Skip(14).Take(5).Count(Function(v) v.Hit))
        Assert.Equal(98, PCMoves.Length)
    End Sub

    <Fact>
    Public Sub SinkingTheLastVesselWinsTheRoundAndThePcStartsTheNext()
        Dim frm = StartedGame()
        ' A best of three means one round won does not end the match.
        NumberOfGames = 3
        ' Only slot 13, the last part of the PC's patrol boat, stays unhit.
        SinkAllButTheLastPart(0)

        AnswerNextBox(DialogResult.OK)
        Press(CellOf(13))

        Assert.Equal("New round:", Caption)
        Assert.Equal("1", frm.txt_you.Text)
        Assert.Equal(2, Round)
        ' The PC starts round 2, and the PC fleet's Hit flags and covered board are reset for it.
        Assert.Equal(1, CurrentPlayer)
        Assert.Equal("Setup", GameStage)
        Assert.All(Vessels.Take(14), Sub(v) Assert.False(v.Hit))
        Assert.Equal(14, Cells("R").Count(Function(pb) pb.Tag <> ""))
    End Sub

    <Fact>
    Public Sub ThePcWinningTheLastRoundEndsTheMatchAndShowsItsFleet()
        Dim frm = StartedGame()
        NumberOfGames = 1
        ' The player's slots 14 to 27 are left one shot from sunk, and the hot zone aims the PC at
        ' slot 27.
        SinkAllButTheLastPart(14)
        CurrentPlayer = 1
        PCHotzone = {New PCMoverecord With {.Cell = CellOf(27)}}

        AnswerNextBox(DialogResult.OK)
        DoComputerMove()

        Assert.Equal("Game Over", Caption)
        Assert.Equal("The PC opponent has won this game!", Message)
        Assert.Equal("1", frm.txt_pc.Text)
        Assert.Equal("Idle", GameStage)
        ' At match end the right board uncovers the PC fleet, so slot 0 shows its vessel picture.
        Assert.Same(Art(Vessels(0).Picture), CellOf(0).Image)
    End Sub

    <Fact>
    Public Sub WinningTheLastRoundEndsTheMatchOnceThoughThePressCameTwice()
        Dim frm = StartedGame()
        NumberOfGames = 1
        SinkAllButTheLastPart(0)
        ' The second press of a double-click waits while the first is handled.
        frm.BeginInvoke(Sub() Press(CellOf(13)))

        ' With every set, the timer keeps closing each modal box, including any that the queued
        ' second press opens.
        Dim answering = AnswerNextBox(DialogResult.OK, every:=True)
        Press(CellOf(13))
        answering.Stop()

        Assert.Equal("Game Over", Caption)
        ' A score of 1 shows that the win counted once, though the second press reached the
        ' handler too.
        Assert.Equal("1", frm.txt_you.Text)
        Assert.Equal("Idle", GameStage)
    End Sub

    <Fact>
    Public Sub BestOfSetsTheNumberOfRoundsAndSavesIt()
        Dim frm = Form()

        ' Clearing the selection first makes choosing "5" a real change, so the change handler
        ' runs even if 5 was already selected.
        frm.cmb_bestof.SelectedIndex = -1
        frm.cmb_bestof.SelectedItem = "5"

        Assert.Equal(5, NumberOfGames)
        ' A new MySettings reads what was saved, not just the value held in Default.
        Assert.Equal(5, New My.MySettings().BestOf)
    End Sub

    <Fact>
    Public Sub RightClickTellsTheCellsVesselOrThatItHasNone()
        NewGameWithFleet()
        ' A right cell with an empty Tag holds no vessel part.
        Dim empty = Cells("R").First(Function(pb) pb.Tag = "")

        AnswerNextBox(DialogResult.OK)
        Press(CellOf(0), MouseButtons.Right)

        Assert.Equal("Cel Info:", Caption)
        ' The owner text is compared as it stands.
        Assert.Contains("Owner:  Compueter Opponent", Message)
        Assert.Contains("Vesseltype: Aircraft Carrier", Message)
        Assert.Contains("Number of Parts: 5", Message)

        AnswerNextBox(DialogResult.OK)
        Press(empty, MouseButtons.Right)

        ' The message ends with the last three characters of the cell's name.
        Assert.Equal("No vessels in cel " & Strings.Right(empty.Name, 3), Message)
    End Sub

    <Fact>
    Public Sub HoverOnAnEnemyCellInThePlayersTurnMarksIt()
        Dim frm = StartedGame()
        Dim cell = Cells("R").First

        ' No real mouse moves, so the enter event is raised through OnMouseEnter.
        Raise(cell, "OnMouseEnter", EventArgs.Empty)

        Assert.True(frm.focuskader.Visible)
        ' The focus frame is moved into the hovered cell and shown, yet stays disabled.
        Assert.Same(cell, frm.focuskader.Parent)
        Assert.False(frm.focuskader.Enabled)
    End Sub

    <Fact>
    Public Sub ClearEmptiesOnlyTheLog()
        Dim frm = StartedGame()

        ' Clear touches only the log. The stage and the covered PC fleet remain.
        frm.btn_clear.PerformClick()

        Assert.Empty(frm.lst_log.Items)
        Assert.Equal("Running", GameStage)
        Assert.Equal(14, Cells("R").Count(Function(pb) pb.Tag <> ""))
    End Sub

    <Fact>
    Public Sub AboutOpensAndOkClosesIt()
        AnswerNextBox(DialogResult.OK)

        Form.AboutBattleshipToolStripMenuItem.PerformClick()

        ' frmAbout's Load sets the caption to "About " plus the assembly title.
        Assert.StartsWith("About ", Caption)
    End Sub

    <Fact>
    Public Sub ExitDuringARunningGameCancelledKeepsPlaying()
        Dim frm = StartedGame()

        ' Cancelling the exit question keeps the form open and puts "Game continues.." at the top
        ' of the log.
        AnswerNextBox(DialogResult.Cancel)
        frm.ExitGameToolStripMenuItem.PerformClick()

        Assert.Equal("Game asks:", Caption)
        Assert.Equal("Game continues..", frm.lst_log.Items(0))
        Assert.Equal("Running", GameStage)
    End Sub

    <Fact>
    Public Sub PlayerNameAndBestOfSurviveARestart()
        Dim frm = Form()
        frm.cmb_bestof.SelectedIndex = -1
        frm.cmb_bestof.SelectedItem = "7"
        GameStage = "Idle"
        ' With the name not yet asked, New Game opens an InputBox captioned "Question", which is
        ' answered OK.
        AskedForName = False
        PlayerName = "Restarted"

        AnswerNextBox(DialogResult.OK)
        frm.btn_new_game.PerformClick()
        ' Raising OnFormClosing runs the closing handler, which saves the settings, without
        ' closing the shared form.
        Raise(frm, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))

        Assert.Equal("Question", Caption)
        ' A fresh MySettings reads the stored values, as the next run would.
        Dim restarted As New My.MySettings()
        Assert.Equal("Restarted", restarted.PlayerName)
        Assert.Equal(7, restarted.BestOf)
    End Sub

End Class
End Namespace
