Namespace Battleship
''' <summary>
''' The rules and branches that the jobs rest on.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' Slots 5 to 8 are the PC's four-part battleship. VesselHasSunk is false with three parts hit
    ''' and true with all four.
    ''' </summary>
    <Fact>
    Public Sub AVesselSinksOnlyWithAllItsPartsHitAndSinkingItAgainIsOverkill()
        NewGameWithFleet()
        For slot = 5 To 7
            Vessels(slot).Hit = True
        Next

        Assert.False(VesselHasSunk(5))

        Vessels(8).Hit = True

        Assert.True(VesselHasSunk(5))
        ' MarkAsSunk from the last slot marks every part Sunk and returns True. A second call
        ' returns False.
        Assert.True(MarkAsSunk(8))
        Assert.All(Vessels.Skip(5).Take(4), Sub(v) Assert.True(v.Sunk))
        Assert.Same(Art(Vessels(5).Picture), CellOf(5).Image)
        Assert.False(MarkAsSunk(5))
        Assert.EndsWith("inzee_sunk", Vessels(5).Picture)
    End Sub

    ''' <summary>
    ''' Check4Win judges the opponent of CurrentPlayer, so the same sunk fleet is a win for player 0
    ''' only.
    ''' </summary>
    <Fact>
    Public Sub ARoundIsWonOnlyWhenEveryOpponentVesselIsSunk()
        NewGameWithFleet()
        CurrentPlayer = 0
        SinkAllButTheLastPart(0)

        Assert.False(Check4Win())

        Vessels(13).Hit = True
        MarkAsSunk(13)

        Assert.True(Check4Win())
        CurrentPlayer = 1
        Assert.False(Check4Win())
    End Sub

    ''' <summary>
    ''' Each of 200 random placements must give the 14 player parts 14 distinct cells.
    ''' </summary>
    <Fact>
    Public Sub PlacementsNeverOverlap()
        Dim frm = NewGameWithFleet()

        For placing = 1 To 200
            Raise(frm.btn_place_at_random, "OnClick", EventArgs.Empty)

            Assert.Equal(14, Vessels.Skip(14).Select(Function(v) v.Location).Distinct.Count)
        Next
    End Sub

    <Fact>
    Public Sub TheTimerTurnsSunkVesselsToWrecksAndSplashesBackToSea()
        Dim frm = NewGameWithFleet()
        For slot = 12 To 13
            Vessels(slot).Hit = True
        Next
        MarkAsSunk(12)
        ' This empty left cell is made into a splash by hand. One tick must reset it to
        ' pb_zee_ongekaderd and turn sunk slot 12 into its "_gat" picture.
        Dim splash = Cells("L").First(Function(pb) pb.Tag = "" And pb.AccessibleDescription = "")
        splash.Image = Art("pb_plons")
        splash.AccessibleDescription = "Plons"

        Raise(frm.Timer, "OnTick", EventArgs.Empty)

        Assert.EndsWith("_gat", Vessels(12).Picture)
        Assert.Same(Art(Vessels(12).Picture), CellOf(12).Image)
        Assert.Same(Art("pb_zee_ongekaderd"), splash.Image)
        Assert.Equal("", splash.AccessibleDescription)
    End Sub

    ''' <summary>
    ''' When the PC begins, Start lets it fire once, leaving 99 moves, and then hands the turn to
    ''' the player.
    ''' </summary>
    <Fact>
    Public Sub StartGivesThePcTheFirstShotWhenItBeginsTheRound()
        Dim frm = NewGameWithFleet()
        CurrentPlayer = 1

        frm.btn_start.PerformClick()

        Assert.Equal(99, PCMoves.Length)
        Assert.Equal(0, CurrentPlayer)
        Assert.Equal("Running", GameStage)
    End Sub

    ''' <summary>
    ''' A press before Start, and one during the PC's turn, both leave the part unhit and the cell
    ''' covered.
    ''' </summary>
    <Fact>
    Public Sub ShotsCountOnlyInARunningGameOnThePlayersTurn()
        NewGameWithFleet()
        Dim target = CellOf(0)

        Press(target)

        GameStage = "Running"
        CurrentPlayer = 1
        Press(target)

        Assert.False(Vessels(0).Hit)
        Assert.Same(Art("pb_deksel"), target.Image)
    End Sub

End Class
End Namespace
