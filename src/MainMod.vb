' Runs the turn loop of a two-player battleship game on a WinForms board: the human is player 0
' and the PC is player 1. A left click on a right-half cell goes through DoBoardMouseDown to
' DoEnemyClick, which resolves the shot against the shared Vessels array and then either scores
' the round through Check4Win or hands over through SwapPlayers. SwapPlayers calls DoComputerMove,
' which picks a target from PCHotzone or at random from PCMoves and then swaps back. Module state
' (GameStage, CurrentPlayer, Round, Score0/Score1, PCMoves, PCHotzone) carries the game between
' calls. Each cell's Tag holds a Vessels index or "" for water, and its AccessibleDescription
' names any seagull or splash drawn on it.
Imports System.IO
Imports System.Threading
Namespace Battleship
Module MainMod
    ' *********************************** ';
    ' ******** HIGH LEVEL ROUTINES  ***** ';
    ' *********************************** ';
    Public Sub DoBoardDragDrop(ByRef sender As Object, ByRef e As System.Windows.Forms.DragEventArgs, _
    pb_source As PictureBox, pb_sender As PictureBox)

    End Sub

    Public Sub DoBoardDragEnter(ByRef sender As Object, ByRef e As System.Windows.Forms.DragEventArgs, pb As PictureBox)

    End Sub
    ''' <summary>
    ''' Resolves one human shot on a PC cell, then either ends the round or game or passes the turn
    ''' to the PC.
    ''' </summary>
    Public Sub DoEnemyClick(sender As Object, e As System.Windows.Forms.MouseEventArgs, Optional ByRef SeaGull As Boolean = False)
        ' Both conditions are evaluated (Or does not short-circuit). Shots count only while
        ' GameStage is "Running" and it is the human's turn.
        If GameStage <> "Running" Or CurrentPlayer = 1 Then Exit Sub
        Dim pb As PictureBox = sender
        Dim Msg As String = ""
        Dim Hitpb As PictureBox = Nothing
        Dim Obj As String
        Dim InxVessel As Integer = -1
        ' Cell names end in a letter and two digits. For example, "pb_RB05" gives "B05", and
        ' because its second character is "0" the zeros are removed, giving "B5". "B10" keeps its
        ' zero.
        Obj = Right(pb.Name, 3)
        If Mid(Obj, 2, 1) = "0" Then Obj = Obj.Replace("0", "")

        Msg = "You fired at " & Obj & ". " & vbNewLine
        Info(Msg)

        ' A Tag of Nothing means an unassigned cell. "" means water, which may carry a seagull
        ' decoration recorded in AccessibleDescription.
        If IsNothing(pb.Tag) Then
            pb.Image = graphics.pb_zee_ongekaderd.Image
        ElseIf pb.Tag = "" Then
            Select Case pb.AccessibleDescription
                Case "Single Seagull"
                    Msg &= "You barely missed a Seagull!" & vbNewLine
                    Info(Msg)
                    pb.Image = graphics.pb_single_seagull.Image
                Case "Seagull with shadow"
                    Msg &= "You scared a Seagull!" & vbNewLine
                    Info(Msg)
                    pb.Image = graphics.pb_seagull_with_shadow.Image
                Case "Seagull shadow"
                    Msg &= "You barely missed a Seagull!" & vbNewLine
                    Info(Msg)
                    pb.Image = graphics.pb_seagull_shadow.Image
                Case Else
                    pb.Image = graphics.pb_zee_ongekaderd.Image
                    Msg &= "Your missile plunged in the sea without hitting a vessel." & vbNewLine
                    Info(Msg)
            End Select
        Else ' there must be a vessel
            ' Any other Tag is converted implicitly from its string to an index into Vessels.
            InxVessel = pb.Tag
        End If

        If InxVessel <> -1 Then ' there is a hit vesselpart
            ' Only this part's record is flagged. Whether the whole vessel is sunk is worked out
            ' from all of its part records.
            Vessels(InxVessel).Hit = True
            If VesselHasSunk(InxVessel) Then ' this part makes it sink
                ' When MarkAsSunk returns False, the message treats the vessel as having been sunk
                ' already.
                If Not MarkAsSunk(InxVessel) Then
                    Msg &= "Overkill. You fired at an already sunken vessel." & vbNewLine
                    Info(Msg)
                Else
                    MainFrm.Timer.Enabled = True
                    Msg &= "Your missile completely destroyed a " & Vessels(InxVessel).VesselType & vbNewLine
                    Info(Msg)
                End If
            Else ' not the part that makes it sink
                Msg &= "Your missile hit a " & Vessels(InxVessel).VesselType & vbNewLine
                Info(Msg)
                ' The hit picture is found by name: the vessel's Picture plus "_hit". A control
                ' with that name must exist in graphics, or Hitpb is Nothing and reading its Image
                ' throws.
                Hitpb = CType(graphics.Controls(Vessels(InxVessel).Picture & "_hit"), PictureBox)
                pb.Image = Hitpb.Image
            End If
        End If
        ' CurrentPlayer is 0 here, so Check4Win inspects the PC's fleet.
        If Check4Win() Then
            Score0 += 1
            MainFrm.txt_you.Text = Score0.ToString
            ' Once the last round is reached, the game ends whatever the scores are.
            If Round = NumberOfGames Then
                DeclareWinner()
                Exit Sub
            End If
            ' This is the majority of NumberOfGames; / is floating division. For 5 games: 5/2+1 =
            ' 3.5, floored to 3. For 3 games: 2.5, floored to 2.
            Dim MaxRonden As Integer = Math.Floor(NumberOfGames / 2 + 1)
            If Score0 = MaxRonden Then
                DeclareWinner()
            Else
                PreparenewRound()
            End If
        Else
            ' DoEvents repaints the result before the 2-second pause. SwapPlayers then runs the
            ' whole PC turn synchronously inside this handler.
            Application.DoEvents()
            Threading.Thread.Sleep(2000)
            SwapPlayers()
        End If
    End Sub
    ''' <summary>
    ''' Announces the overall winner. It is called by whichever player just won, so CurrentPlayer
    ''' identifies the winner.
    ''' </summary>
    Public Sub DeclareWinner()
        MainFrm.Cursor = Cursors.Default
        Dim Msg As String = ""
        Select Case CurrentPlayer
            Case 0
                Msg = PlayerName & " has won this game!"
            Case 1
                Msg = "The PC opponent has won this game!"
        End Select
        MainFrm.lst_log.Items.Clear()
        ' "Idle" makes DoEnemyClick ignore further clicks, also those that DoEvents hands on.
        GameStage = "Idle"
        Application.DoEvents()
        Info("Game Over. " & Msg)
        ' MsgBox blocks until the user dismisses it, and only then is the timer stopped.
        MsgBox(Msg, MsgBoxStyle.Information, "Game Over")
        MainFrm.Timer.Enabled = False

    End Sub
    ''' <summary>
    ''' Returns True when every part record with the same VesselType and Owner as Vessels(Inx) has
    ''' Hit set. Parts are grouped only by type and owner. Example: a three-part vessel with two
    ''' parts hit still has one unhit part, so the result is False.
    ''' </summary>
    Public Function VesselHasSunk(ByRef Inx As Integer) As Boolean
        Dim retVal As Boolean = True
        For Each R As VesselPartsRecord In Vessels
            If R.VesselType = Vessels(Inx).VesselType And _
                R.Owner = Vessels(Inx).Owner And _
                Not R.Hit Then
                retVal = False
                Exit For
            End If
        Next
        Return (retVal)
    End Function
    ''' <summary>
    ''' Returns True when the opponent of CurrentPlayer has no part left whose Sunk flag is False.
    ''' </summary>
    Public Function Check4Win() As Boolean
        Dim retVal As Boolean = True

        Dim Opponent As Integer = -1
        Select Case CurrentPlayer
            Case 0
                Opponent = 1
            Case 1
                Opponent = 0
        End Select

        If Debugrun Then WriteLog("[Check4Win] for player " & CurrentPlayer)

        ' This test uses Sunk rather than Hit. A hit part counts only after its vessel has been
        ' marked sunk.
        For Each R As VesselPartsRecord In Vessels
            If R.Owner = Opponent And _
                Not R.Sunk Then
                If Debugrun Then WriteLog("[Check4Win] not sunk is " & R.VesselType & " at location " & R.Location.Name)
                retVal = False
                Exit For
            End If
        Next
        ' Opponent 0 means the PC has just won, so its remaining fleet on the right half is shown
        ' before the win is reported.
        If Opponent = 0 And retVal Then RevealUnsunkenVessels()

        Return retVal
    End Function
    ''' <summary>
    ''' Draws the normal vessel picture on every right-half cell whose part is neither hit nor sunk.
    ''' Cells that have been hit keep their hit or splash images.
    ''' </summary>
    Public Sub RevealUnsunkenVessels()
        Dim InxVessel As Integer = -1
        Dim sourcePb As PictureBox = Nothing
        For Each pb As PictureBox In MainFrm.Controls.OfType(Of PictureBox)()
            If Left(pb.Name, 4) = "pb_R" Then ' comingfrom right half of board
                If Not IsNothing(pb.Tag) AndAlso pb.Tag <> "" Then ' where your vessels lie
                    InxVessel = CInt(pb.Tag)
                    If Not Vessels(InxVessel).Hit And Not Vessels(InxVessel).Sunk Then
                        sourcePb = CType(graphics.Controls(Vessels(InxVessel).Picture), PictureBox)
                        pb.Image = sourcePb.Image
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Announces the round winner, clears both halves of the board, places a new PC fleet and
    ''' returns to "Setup" with the round's loser as the next CurrentPlayer.
    ''' </summary>
    Public Sub PreparenewRound()
        Dim Winner As String = ""
        Dim Loser As String = ""
        Dim NewCurrPlayer As Integer = 0
        If CurrentPlayer = 0 Then
            Winner = PlayerName
            Loser = "PC"
            NewCurrPlayer = 1
        Else
            Winner = "PC"
            Loser = PlayerName
            NewCurrPlayer = 0
        End If
        MsgBox(Winner & " has won this round." & vbNewLine & _
                                                "The loser " & Loser & " starts the new round.", _
                                                MsgBoxStyle.Information, "New round:")

        ' The left half is emptied and the right half is covered with the pb_deksel image. Every
        ' cell gets Tag "", so the whole board reads as water until fleets are placed again.
        For Each pb As PictureBox In MainFrm.Controls.OfType(Of PictureBox)()
            If Left(pb.Name, 4) = "pb_L" Then ' left area is cleaned
                pb.AccessibleDescription = ""
                pb.Image = Nothing
                pb.Tag = ""
            ElseIf Left(pb.Name, 4) = "pb_R" Then
                pb.AccessibleDescription = ""
                pb.Image = graphics.pb_deksel.Image
                pb.Tag = ""
            End If
        Next
        ' A pending target queue from the last round would otherwise steer the PC's first shots of
        ' the new round.
        If Not IsNothing(PCHotzone) Then PCHotzone = Nothing
        MainFrm.lst_log.Items.Clear()
        ' reinit game
        InitPCMoves()
        ' Round is counted up here. Both scoring paths compare it with NumberOfGames to end the
        ' game.
        Round += 1
        Log("Round " & Round.ToString)
        'game moves aloing
        InitAC()
        InitBS()
        initSM()
        initPA()
        'enabling random widget
        MainFrm.btn_place_at_random.Enabled = True
        MainFrm.btn_place_at_random.Image = graphics.pb_random_enabled.Image

        ' The PC fleet goes on the right half without asking the user anything.
        BuildFleetRandomly("R") ' do this quietly

        InitAC()
        InitBS()
        initSM()
        initPA()

        ' set states.
        DisableStartKnop()
        EnableRandom()

        ' CurrentPlayer is set before GameStage becomes "Setup", so the stage gate in DoEnemyClick
        ' keeps blocking shots until the game is started again.
        CurrentPlayer = NewCurrPlayer
        Select Case NewCurrPlayer
            Case 0
                Info(Loser & " place your vessels and press Start in order to begin your turn.")
            Case 1
                Info(Loser & " place your vessels and press Start so that the loser can begin this turn.")
        End Select
        GameStage = "Setup"
    End Sub
    ''' <summary>
    ''' Toggles CurrentPlayer between 0 and 1. For the PC it calls DoComputerMove directly, and that
    ''' method calls SwapPlayers back. The stack therefore unwinds to the original click only after
    ''' the human's turn has been set up.
    ''' </summary>
    Public Sub SwapPlayers()

        CurrentPlayer += 1
        If CurrentPlayer = 2 Then
            CurrentPlayer = 0
        End If
        Select Case CurrentPlayer
            Case 0
                MainFrm.pb_curr_player.Image = graphics.pb_human.Image
                Info(PlayerName & " choose your target and fire")
                MainFrm.Cursor = CrossHairCursor
                System.Windows.Forms.Application.DoEvents()
            Case 1
                MainFrm.pb_curr_player.Image = graphics.pb_pc.Image
                Info("PC Opponent is choosing it's target")
                ' The PC's move runs on the UI thread. The form stays responsive only through the
                ' DoEvents calls inside it.
                DoComputerMove()
        End Select
    End Sub

    ''' <summary>
    ''' Plays one PC shot against the human's fleet, removes the target cell from PCMoves, then
    ''' scores or swaps turns in the same way as DoEnemyClick.
    ''' </summary>
    Public Sub DoComputerMove()
        If Debugrun Then WriteLog("[DoComputerMove] start")
        Dim PCMoves_ As PCMoverecord() = Nothing
        Dim pb As PictureBox = Nothing
        Dim Hitpb As PictureBox = Nothing
        Dim Msg As String = ""
        Dim Obj As String = ""
        Dim count As Integer = 0
        Dim Inx As Integer = 0
        ' After a hit, the next cell is taken from the front of PCHotzone. Otherwise the PC picks
        ' at random: Rnd is in [0,1), so with 100 remaining moves and Rnd = 0.437 it picks index
        ' 43.
        If Not IsNothing(PCHotzone) Then
            Inx = PopInxFromPCHotzone()
        Else
            Randomize()
            Inx = Math.Floor(PCMoves.Length * Rnd())
        End If

        pb = PCMoves(Inx).Cell
        ' The crosshair is animated to the target before the shot is resolved.
        MoveFromA2B(MainFrm.pb_crosshair, pb)
        Obj = Right(pb.Name, 3)
        Msg = "You fired at " & Obj & ". " & vbNewLine
        Info(Msg)

        ' Tag "" or "-1" means no vessel. Any other Tag except the "crosshair" marker is a Vessels
        ' index.
        If pb.Tag = "" Or pb.Tag = "-1" Then
            Inx = -1
        ElseIf InStr(pb.AccessibleDescription, "Seagull") Then
            Inx = pb.Tag
        ElseIf pb.Tag <> "crosshair" Then
            Inx = pb.Tag
        End If
        ' A miss on a plain water cell is drawn as a splash and recorded as "Plons" in
        ' AccessibleDescription.
        If IsNothing(pb.Tag) Then
            pb.Image = graphics.pb_plons.Image
            pb.AccessibleDescription = "Plons"
        ElseIf pb.Tag = "" Then
            Select Case pb.AccessibleDescription
                Case "Single Seagull"
                    Msg &= "You barely missed a Seagull!" & vbNewLine
                    Info(Msg)
                Case "Seagull with shadow"
                    Msg &= "You scared a Seagull!" & vbNewLine
                    Info(Msg)
                Case "Seagull shadow"
                    Msg &= "You barely missed a Seagull!" & vbNewLine
                    Info(Msg)
                Case Else
                    MainFrm.Timer.Enabled = True
                    pb.Image = graphics.pb_plons.Image
                    pb.AccessibleDescription = "Plons"
                    Msg &= "Your missile plunged in the sea without hitting a vessel." & vbNewLine
                    Info(Msg)
            End Select
        Else
            Inx = pb.Tag
        End If


        If Inx <> -1 Then ' there is a hit vesselpart
            Vessels(Inx).Hit = True
            If VesselHasSunk(Inx) Then ' this part makes it sink
                If Not MarkAsSunk(Inx) Then
                    Msg &= "Overkill. You fired at an already sunken vessel." & vbNewLine
                    Info(Msg)
                Else
                    MainFrm.Timer.Enabled = True
                    Msg &= "Your missile completely destroyed a " & Vessels(Inx).VesselType & vbNewLine
                    Info(Msg)
                    ' The target queue is dropped after a sink, so the next PC shot is random
                    ' again.
                    If Not IsNothing(PCHotzone) Then PCHotzone = Nothing
                End If
            Else ' not the part that makes it sink
                Msg &= "Your missile hit a " & Vessels(Inx).VesselType & vbNewLine
                Info(Msg)
                Hitpb = CType(graphics.Controls(Vessels(Inx).Picture & "_hit"), PictureBox)
                pb.Image = Hitpb.Image
                ' A first hit on a vessel queues the other cells of that vessel. While a queue
                ' exists, further hits leave it as it is.
                If IsNothing(PCHotzone) Then VulPCHotzone(Inx)
            End If
        End If
        ' remove this move from the PCMoves
        For i1 As Integer = 0 To PCMoves.Length - 1
            If PCMoves(i1).Cell.Name <> pb.Name Then
                If IsNothing(PCMoves_) Then
                    count = 0
                    ReDim PCMoves_(count)
                Else
                    count += 1
                    ReDim Preserve PCMoves_(count)
                End If
                PCMoves_(count) = PCMoves(i1)
            End If
        Next
        ReDim PCMoves(PCMoves_.Length - 1)
        PCMoves = PCMoves_
        PCMoves_ = Nothing
        If Debugrun Then WriteLog("[DoComputerMove] cALL check4win ")
        ' CurrentPlayer is 1 here, so Check4Win inspects the human's fleet.
        If Check4Win() Then
            If Debugrun Then WriteLog("[DoComputerMove] TRUE ")
            Score1 += 1
            MainFrm.txt_pc.Text = Score1.ToString
            If Round = NumberOfGames Then
                If Debugrun Then WriteLog("[DoComputerMove] CALL DECLARE WINNER 1")
                DeclareWinner()
                Exit Sub
            End If
            If Debugrun Then WriteLog("[DoComputerMove] voorbreiden nieuwe ronde")
            Dim MaxRonden As Integer = Math.Floor(NumberOfGames / 2 + 1)
            If Score1 = MaxRonden Then
                If Debugrun Then WriteLog("[DoComputerMove] CALL DECLARE WINNER 3 ")
                DeclareWinner()
            Else
                If Debugrun Then WriteLog("[DoComputerMove] CALL PREPARE NEW RAOUND 1a")
                PreparenewRound()
            End If
        Else
            If Debugrun Then WriteLog("[DoComputerMove] FALSE ")
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(2000)
            If Debugrun Then WriteLog("[DoComputerMove] call swapplayers ")
            SwapPlayers()
        End If
        If Debugrun Then WriteLog("[DoComputerMove] END SUB ")

    End Sub
    ''' <summary>
    ''' Returns the PCMoves index of the first queued hotzone cell, or -1 if no entry matches, and
    ''' removes that cell from the front of the queue.
    ''' </summary>
    Public Function PopInxFromPCHotzone() As Integer
        If Debugrun Then WriteLog("[PopInxFromPCHotzone] start ")
        Dim retVal As Integer = -1
        Dim HotZone_ As PCMoverecord() = Nothing
        Dim Inx As Integer = 0
        For i1 As Integer = 0 To PCMoves.Length - 1 ' return the index if the pcmove is also a hotzone one
            If PCMoves(i1).Cell.Name = PCHotzone(0).Cell.Name Then
                retVal = i1
                Exit For
            End If
        Next
        ' When the last entry is taken, the queue becomes Nothing and DoComputerMove goes back to
        ' random targets.
        If PCHotzone.Length = 1 Then
            PCHotzone = Nothing
        Else
            ' Entries 1 onward are copied into a new array. For example, [a, b, c] becomes [b, c].
            For i1 As Integer = 1 To PCHotzone.Length - 1
                If IsNothing(HotZone_) Then
                    ReDim HotZone_(Inx)
                Else
                    Inx += 1
                    ReDim Preserve HotZone_(Inx)
                End If
                HotZone_(Inx) = PCHotzone(i1)
            Next
            ReDim PCHotzone(HotZone_.Length - 1)
            PCHotzone = HotZone_
            HotZone_ = Nothing
        End If
        If Debugrun Then WriteLog("[PopInxFromPCHotzone] reply = " & retVal)
        Return retVal
    End Function
    ''' <summary>
    ''' Replaces PCHotzone with the locations of all other parts of the same owner and vessel type
    ''' as Vessels(Inx). For example, a hit on one part of a four-part vessel queues three cells.
    ''' Only Cell is filled in, and Hit is not checked.
    ''' </summary>
    Public Sub VulPCHotzone(ByRef Inx As Integer)
        If Not IsNothing(PCHotzone) Then PCHotzone = Nothing
        If Debugrun Then WriteLog("[VulPCHotzone] start ")
        Dim count As Integer = 0
        For Each Vp As VesselPartsRecord In Vessels
            If Vp.Owner = Vessels(Inx).Owner And _
                Vp.VesselType = Vessels(Inx).VesselType And _
                Vp.Location.Name <> Vessels(Inx).Location.Name Then
                If IsNothing(PCHotzone) Then
                    ReDim PCHotzone(count)
                Else
                    count += 1
                    ReDim Preserve PCHotzone(count)
                End If
                If Debugrun Then WriteLog("[VulPCHotzone] toevoegen " & Vp.Location.Name)
                PCHotzone(count).Cell = Vp.Location
            End If

        Next
        If Debugrun Then WriteLog("[VulPCHotzone] einde ")
    End Sub
    ''' <summary>
    ''' Left clicks are passed to DoEnemyClick. Right clicks show the stored data of the vessel part
    ''' in the cell, whoever owns it, or a "no vessel" message.
    ''' </summary>
    Public Sub DoBoardMouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Dim pb As PictureBox = sender
        Dim InxVessel As Integer
        Dim IsSeaGull As Boolean = False
        ' Tag is classified the same way as in DoComputerMove. A seagull cell is flagged so that
        ' DoEnemyClick receives the flag.
        If pb.Tag = "" Or pb.Tag = "-1" Then
            InxVessel = -1
        ElseIf InStr(pb.AccessibleDescription, "Seagull") Then
            IsSeaGull = True
            InxVessel = pb.Tag

        ElseIf pb.Tag <> "crosshair" Then
            InxVessel = pb.Tag
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then
            DoEnemyClick(sender, e, IsSeaGull)
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then ' determine vesselinfo
            If InxVessel = -1 Then
                'No vessel in cel
                MsgBox("No vessels in cel " & Right(pb.Name, 3), MsgBoxStyle.Information, "Game says")
            Else
                ' vessel in cell
                Dim Msg As String = ""
                If Vessels(InxVessel).Owner = 0 Then
                    Msg = "Owner:  Human Player" & vbNewLine
                Else
                    Msg = "Owner:  Compueter Opponent" & vbNewLine
                End If
                If Vessels(InxVessel).Orientation = "H" Then
                    Msg &= "Orientation: Horizontal" & vbNewLine
                Else
                    Msg &= "Orientation: Vertical" & vbNewLine
                End If
                Msg &= "Location: " & Right(Vessels(InxVessel).Location.Name, 3) & vbNewLine
                Msg &= "Number of Parts: " & Vessels(InxVessel).NumberOfParts & vbNewLine
                Msg &= "Vesseltype: " & Vessels(InxVessel).VesselType & vbNewLine
                Msg &= "Hit: " & Vessels(InxVessel).Hit & vbNewLine
                Msg &= "Sunk: " & Vessels(InxVessel).Sunk & vbNewLine
                MsgBox(Msg, MsgBoxStyle.OkOnly, "Cel Info:")
            End If

        End If
    End Sub
    Public Sub DoBoardMouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)

    End Sub
    ''' <summary>
    ''' Puts back the default cursor after any press on a cell.
    ''' </summary>
    Public Sub DoBoardMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        MainFrm.Cursor = Cursors.Default
    End Sub
    Public Sub DoBoardDragLeave(ByRef sender As Object, ByRef e As System.EventArgs, ByRef pb As PictureBox)
    End Sub
    Public Sub DoBoardMouseLeave(sender As Object, e As System.EventArgs)
        ' Hides the frame that DoBoardMouseEnter places on a cell.
        MainFrm.focuskader.Visible = False

    End Sub
    ''' <summary>
    ''' During the human's turn, a right-half cell under the pointer gets the crosshair cursor and a
    ''' transparent frame.
    ''' </summary>
    Public Sub DoBoardMouseEnter(sender As Object, e As System.EventArgs)

        Try
            If GameStage = "Running" And CurrentPlayer = 0 Then
                Dim pb As PictureBox = sender
                If Left(pb.Name, 4) = "pb_R" Then ' comingfrom right half of board
                    MainFrm.Cursor = CrossHairCursor
                    ' The frame becomes a child of the cell, so position (0,0) lines it up with
                    ' the cell's corner.
                    MainFrm.focuskader.Parent = pb
                    MainFrm.focuskader.Location = New Point(0, 0)
                    MainFrm.focuskader.BackColor = Color.Transparent
                    MainFrm.focuskader.BringToFront()
                    ' The frame only marks the cell: disabled, it lets the press through to the cell.
                    MainFrm.focuskader.Enabled = False
                    MainFrm.focuskader.Visible = True
                End If
            End If
        Catch ex As Exception
            MsgBox("[DoBoardMouseEnter] foutje: " & ex.Message)
        End Try
    End Sub
    ' *********************************** ';
    ' ******** SUBROUTINES          ***** ';
    ' *********************************** ';
    Public Sub PlaceSeaGulls(ByRef LorR As String) ' left or right water field

        ' Puts one single seagull in a 4×4 block of water cells, a seagull-and-shadow pair from
        ' SeaGulls1, and one more single seagull in the next 4×4 block, all on the given half.
        Dim pb As PictureBox = Nothing
        Dim PossibleSeaGulls As PictureBox() = Nothing
        Dim Inx As Integer = -1
        ' Chr(66) to Chr(69) are the letters B to E. Right("0" + n, 2) pads the column number, so
        ' 2 becomes "02" and the name is, for example, "pb_LB02".
        For l As Integer = 66 To 69
            For n As Integer = 2 To 5
                pb = CType(MainFrm.Controls("pb_" & LorR & Chr(l) & Right("0" + n.ToString, 2)), PictureBox)
                If Not IsNothing(pb) Then
                    ' Only water cells (Tag "") qualify, so seagulls are never drawn over vessels.
                    Select Case pb.Tag
                        Case ""
                            If IsNothing(PossibleSeaGulls) Then
                                Inx = 0
                                ReDim PossibleSeaGulls(Inx)
                            Else
                                Inx += 1
                                ReDim Preserve PossibleSeaGulls(Inx)
                            End If
                            PossibleSeaGulls(Inx) = pb
                    End Select
                End If
            Next
        Next


        Randomize()
        ' At least one water cell must exist in the block, or PossibleSeaGulls is still Nothing
        ' when it is used here.
        Inx = Math.Floor(PossibleSeaGulls.Length * Rnd())
        pb = PossibleSeaGulls(Inx)
        pb.Image = graphics.pb_single_seagull.Image
        pb.AccessibleDescription = "Single Seagull"


        ' InitQuadrant1 is called with the same half before SeaGulls1 is read. A random pair then
        ' gets the seagull image in Cel1 and the shadow image in Cel2.
        InitQuadrant1(LorR)
        Randomize()
        Inx = Math.Floor(SeaGulls1.Length * Rnd())
        SeaGulls1(Inx).Cel1.Image = graphics.pb_seagull_with_shadow.Image
        SeaGulls1(Inx).Cel1.AccessibleDescription = "Seagull with shadow"
        SeaGulls1(Inx).Cel2.Image = graphics.pb_seagull_shadow.Image
        SeaGulls1(Inx).Cel2.AccessibleDescription = "Seagull shadow"

        PossibleSeaGulls = Nothing
        ' The second single seagull is drawn from the block of columns 6 to 9 in the same rows B
        ' to E.
        For l As Integer = 66 To 69
            For n As Integer = 6 To 9
                pb = CType(MainFrm.Controls("pb_" & LorR & Chr(l) & Right("0" + n.ToString, 2)), PictureBox)
                If Not IsNothing(pb) Then
                    Select Case pb.Tag
                        Case ""
                            If IsNothing(PossibleSeaGulls) Then
                                Inx = 0
                                ReDim PossibleSeaGulls(Inx)
                            Else
                                Inx += 1
                                ReDim Preserve PossibleSeaGulls(Inx)
                            End If
                            PossibleSeaGulls(Inx) = pb
                    End Select
                End If
            Next
        Next


        Randomize()
        Inx = Math.Floor(PossibleSeaGulls.Length * Rnd())
        pb = PossibleSeaGulls(Inx)
        pb.Image = graphics.pb_single_seagull.Image
        pb.AccessibleDescription = "Single Seagull"

    End Sub

    ''' <summary>
    ''' The button's background colour shows whether it is enabled: PanelBlauw when enabled, light
    ''' grey when disabled.
    ''' </summary>
    Public Sub EnableStartKnop()
        MainFrm.btn_start.Enabled = True
        MainFrm.btn_start.BackColor = PanelBlauw

    End Sub
    Public Sub DisableStartKnop()
        MainFrm.btn_start.Enabled = False
        MainFrm.btn_start.BackColor = Color.LightGray

    End Sub

    Public Sub EnableRandom()
        MainFrm.btn_random.Enabled = True
        MainFrm.btn_random.BackColor = PanelBlauw

    End Sub
    Public Sub DisAbleRandom()
        MainFrm.btn_random.Enabled = False
        MainFrm.btn_random.BackColor = Color.LightGray
    End Sub
    Public Sub Log(ByRef Txt As String)
        ' Inserting at index 0 keeps the newest line at the top of the list.
        MainFrm.lst_log.Items.Insert(0, Txt)

    End Sub
    ''' <summary>
    ''' Shows the text in the info box and adds the same text to the log list.
    ''' </summary>
    Public Sub Info(ByRef Txt As String)
        MainFrm.txt_info.Text = Txt
        Log(Txt)
    End Sub
    ''' <summary>
    ''' Animates pb_crosshair from the pb_park position to the destination cell, snaps it exactly
    ''' onto the cell, then hides it and moves it back to pb_park.
    ''' </summary>
    Public Sub MoveFromA2B(ByRef Bron As PictureBox, ByRef Bestemming As PictureBox)

        If Debugrun Then WriteLog("[MoveFromA2B] start")
        Try
            MainFrm.pb_crosshair.Location = MainFrm.pb_park.Location
            Application.DoEvents()
            MainFrm.pb_crosshair.Visible = True
            Dim Step_ As Single
            Dim X As Single
            Dim Y As Single
            Dim delta As Long
            Dim T As Integer
            T = 25
            MainFrm.pb_crosshair.BringToFront()
            Dim beginX As Long = MainFrm.pb_crosshair.Location.X
            Dim beginY As Long = MainFrm.pb_crosshair.Location.Y
            Dim eindX As Long = Bestemming.Location.X
            Dim eindY As Long = Bestemming.Location.Y

            ' On a horizontal path, X moves 5 pixels every 25 ms. For example, going from 100 to
            ' 230 passes through 27 positions, about 0.7 s.
            If beginY = eindY Then
                Step_ = 1
                If eindX > beginX Then
                    delta = 5
                Else
                    delta = -5
                End If
                Y = beginY
                For X = beginX To eindX Step delta * Step_
                    MainFrm.pb_crosshair.Location = New Point(X, Y)
                    System.Windows.Forms.Application.DoEvents()
                    Thread.Sleep(T)
                    MainFrm.pb_crosshair.BringToFront()
                Next X
                MainFrm.pb_crosshair.Left = Bestemming.Left
            Else
                If eindY > beginY Then
                    delta = 10
                Else
                    delta = -10
                End If
                ' On other paths, Y moves 10 pixels per frame and X moves by its share of the
                ' distance. From (0,0) to (200,400), Step_ is 0.5, so X grows by 5 each frame.
                Step_ = (eindX - beginX) / Math.Abs(beginY - eindY)
                X = beginX
                For Y = beginY To eindY Step delta
                    X = X + Step_ * Math.Abs(delta)
                    MainFrm.pb_crosshair.Location = New Point(X, Y)
                    System.Windows.Forms.Application.DoEvents()
                    Thread.Sleep(T)
                    MainFrm.pb_crosshair.BringToFront()
                Next Y
                ' The loop's positions can stop short of the target, so the crosshair is set
                ' exactly onto the cell's corner.
                MainFrm.pb_crosshair.Left = Bestemming.Left
                MainFrm.pb_crosshair.Top = Bestemming.Top
            End If
            MainFrm.pb_crosshair.BringToFront()
            Bestemming.BringToFront()
            MainFrm.pb_crosshair.Visible = False
            MainFrm.pb_crosshair.Location = MainFrm.pb_park.Location
            If Debugrun Then WriteLog("[MoveFromA2B] einde")
        Catch ex As Exception
            If Debugrun Then WriteLog("------ERROR DUMP------")
            If Debugrun Then WriteLog("[MoveFromA2B] Error")
            If Debugrun Then WriteLog(GetErrorLineNumber(ex))
            If Debugrun Then WriteLog(ex.Message)
            If Debugrun Then WriteLog(ex.StackTrace)
            If Debugrun Then WriteLog("----------------------")
            MsgBox("[MoveFromA2B] Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Takes frame 0 of the exception's own stack trace with file information. Its line number
    ''' reads 0 when no debug symbols are available.
    ''' </summary>
    Public Function GetErrorLineNumber(ByRef ex As Exception) As String
        Dim trace As New System.Diagnostics.StackTrace(ex, True)
        Return "Error at Line: " + trace.GetFrame(0).GetFileLineNumber().ToString()
    End Function
    ''' <summary>
    ''' Appends one line to DebugLogFile and creates LogDir first if it is missing. The Using block
    ''' closes the file after each line. Any failure is shown in a message box instead of being
    ''' thrown.
    ''' </summary>
    Public Sub WriteLog(Msg As String)
        Try
            If Not Directory.Exists(LogDir) Then Directory.CreateDirectory(LogDir)
            Using writer = File.AppendText(DebugLogFile)
                writer.Write(Msg & vbNewLine)
                writer.Flush()
            End Using
        Catch ex As Exception
            MsgBox("[WriteLog] error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shortens MyString to fit Width pixels in Font, using the ellipsis style chosen by the
    ''' caller's FormatFlags.
    ''' </summary>
    Public Function CompactString(ByVal MyString As String, ByVal Width As Integer, ByVal Font As Font, ByVal FormatFlags As TextFormatFlags) As String

        ' With ModifyString, MeasureText writes the shortened text into the string it is given.
        ' Copying first leaves the caller's string unchanged and returns the shortened copy.
        Dim Info As String = String.Copy(MyString)

        TextRenderer.MeasureText(Info, Font, New Size(Width, 0), FormatFlags Or TextFormatFlags.ModifyString)

        Return Info

    End Function

End Module
End Namespace
