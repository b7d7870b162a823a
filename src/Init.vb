' Holds the shared state for a Battleship board of two 10 by 10 grids, and the routines that set
' up a game. Each grid cell is a PictureBox on MainFrm named "pb_", then L or R, then a column
' letter and a two-digit row, such as "pb_LA01"; its images are taken from controls on graphics.
' The Init routines generate every possible placement for each ship size. BuildFleetRandomly picks
' one placement per size and removes overlapping candidates from the lists of the smaller ships.
' It records each occupied cell in Vessels through RegisterVesselPart, which also writes the
' Vessels index into the cell's Tag. Because BuildFleetRandomly narrows the candidate arrays in
' place, SetUpNewGame regenerates them after it builds the right grid.
Namespace Battleship
Module Init

    ''' <summary>
    ''' One record per occupied grid cell rather than per ship: a ship of n parts fills n records
    ''' that share Owner and VesselType. Picture names the graphics control whose image is shown in
    ''' Location.
    ''' </summary>
    Public Structure VesselPartsRecord
        Dim Owner As Integer
        Dim Orientation As String
        Dim Location As PictureBox
        Dim Picture As String
        Dim NumberOfParts As Integer
        Dim VesselType As String
        Dim Hit As Boolean
        Dim Sunk As Boolean
    End Structure
    ''' <summary>
    ''' 28 slots. Indices 0 to 13 belong to the right grid (Owner 1) and 14 to 27 to the left grid
    ''' (Owner 0). Within each half, BuildFleetRandomly puts the carrier in slots 0-4, the
    ''' battleship in 5-8, the submarine in 9-11 and the patrolboat in 12-13.
    ''' </summary>
    Public Vessels(27) As VesselPartsRecord

    ''' <summary>
    ''' Kept as a plain string; SetUpNewGame switches it to "Setup".
    ''' </summary>
    Public GameStage As String = "Idle"
    Public CurrentPlayer As Integer = 0
    Public MouseIsDown As Boolean = False
    Public FormIsStartingUp As Boolean = True

    Public Debugrun As Boolean = False
    Public CancelWasPressed As Boolean = False

    Public LogDir As String = ""
    Public DebugLogFile As String = ""

    ''' <summary>
    ''' Each candidate record lists, from left or from top, the cell names a ship of that size would
    ''' cover. Orientation is "H" or "V". The Init routines rebuild these arrays, and
    ''' BuildFleetRandomly narrows them.
    ''' </summary>
    Public Structure ACrecord
        Public Orientation As String
        Public Cel1 As String
        Public Cel2 As String
        Public Cel3 As String
        Public Cel4 As String
        Public Cel5 As String
    End Structure
    Public AC() As ACrecord

    Public Structure BSrecord
        Public Orientation As String
        Public Cel1 As String
        Public Cel2 As String
        Public Cel3 As String
        Public Cel4 As String
    End Structure
    Public BS() As BSrecord

    Public Structure SMRecord
        Public Orientation As String
        Public Cel1 As String
        Public Cel2 As String
        Public Cel3 As String
    End Structure
    Public SM() As SMRecord

    Public Structure PBrecord
        Public Orientation As String
        Public Cel1 As String
        Public Cel2 As String
    End Structure
    Public PA() As PBrecord

    Public Structure SeaGullrecord
        Public Cel1 As PictureBox
        Public Cel2 As PictureBox
    End Structure
    Public SeaGulls1() As SeaGullrecord
    Public SeaGulls2() As SeaGullrecord

    Public Structure PCMoverecord
        Public Cell As PictureBox
    End Structure
    ''' <summary>
    ''' InitPCMoves fills PCMoves with the left-grid cells, and ResetBoard sets PCHotzone back to
    ''' Nothing.
    ''' </summary>
    Public PCMoves() As PCMoverecord
    Public PCHotzone() As PCMoverecord

    Public Score0 As Integer = 0
    Public Score1 As Integer = 0
    Public Round As Integer = 0
    Public NumberOfGames As Integer = 3
    Public AskedForName As Boolean = False
    ''' <summary>
    ''' Read from My.Settings when the module loads; SetUpNewGame writes the entered name back.
    ''' </summary>
    Public PlayerName As String = My.Settings.PlayerName

    ''' <summary>
    ''' Declared without a type, so the Color is held as an Object.
    ''' </summary>
    Public PanelBlauw = Color.FromArgb(190, 231, 251)


    Public CrossHairCursor As Cursor



    ''' <summary>
    ''' VesselInx is the slot within one side, from 0 to 13. For "L" it is shifted by 14 and Owner
    ''' is set to 0; any other LorR gives Owner 1. For example, the first part of a left-grid
    ''' battleship passes 5 and is stored in Vessels(19). The ship type comes from NumberOfParts,
    ''' and any count other than 2, 3 or 4 is stored as an aircraft carrier.
    ''' </summary>
    Public Sub RegisterVesselPart(ByRef LorR As String, Orientation As String, NumberOfParts As Integer,
                                  ByRef VesselInx As Integer, ByRef Pb As PictureBox, ByVal Plaatje As String)

        Dim Inx As Integer = VesselInx
        Dim SType As String = "Aircraft Carrier"
        Dim SOwner As Integer = 1

        Select Case NumberOfParts
            Case 2
                SType = "Patrolboat"
            Case 3
                SType = "Submarine"
            Case 4
                SType = "Battleship"
        End Select


        If LorR = "L" Then
            Inx += 14
            SOwner = 0
        End If

        Vessels(Inx).Owner = SOwner
        Vessels(Inx).Orientation = Orientation
        Vessels(Inx).Location = Pb
        Vessels(Inx).Picture = Plaatje
        Vessels(Inx).NumberOfParts = NumberOfParts
        Vessels(Inx).VesselType = SType
        Vessels(Inx).Hit = False
        Vessels(Inx).Sunk = False

        ' The Tag links the cell back to its Vessels entry. ResetBoard resets it to an empty
        ' string, which InitQuadrant1 treats as a free cell.
        Pb.Tag = Inx.ToString

    End Sub

    ''' <summary>
    ''' Marks every part of the ship that VesselInx belongs to as sunk, matching parts by the same
    ''' Owner and VesselType. Each part's image is swapped for the graphics control named after its
    ''' current Picture plus "_sunk", so "pb_links_inzee" becomes "pb_links_inzee_sunk". For a ship
    ''' sunk by an earlier call, the first matching part in index order is already flagged. The
    ''' method then leaves the loop at once, changes nothing and returns False; otherwise it returns
    ''' True. It does not look at the Hit flags.
    ''' </summary>
    Public Function MarkAsSunk(ByRef VesselInx As Integer) As Boolean

        Dim AllPartsSunk As Boolean = True
        Dim Pb As PictureBox = Nothing


        For inx = 0 To Vessels.Length - 1

            ' Matching on owner and type identifies one ship, because BuildFleetRandomly gives
            ' each side one ship of each type.
            If (Vessels(inx).Owner = Vessels(VesselInx).Owner) And (Vessels(inx).VesselType = Vessels(VesselInx).VesselType) Then
                If Vessels(inx).Sunk Then
                    AllPartsSunk = False
                    Exit For
                End If
                Vessels(inx).Sunk = True
                ' Depends on graphics holding a control with the "_sunk" name for every picture
                ' name that BuildFleetRandomly registers.
                Pb = TryCast(graphics.Controls(Vessels(inx).Picture & "_sunk"), PictureBox)
                ' Picture now holds the sunk name, so the record points at the image that is
                ' actually shown.
                Vessels(inx).Picture = Pb.Name
                Vessels(inx).Location.Image = Pb.Image

            End If

        Next

        Return AllPartsSunk


    End Function


    ''' <summary>
    ''' Places one carrier, one battleship, one submarine and one patrolboat on grid LorR, largest
    ''' first. After each of the first three placements, the candidate lists of the smaller ships
    ''' are filtered to drop any placement that shares a cell with the ship just placed, so later
    ''' picks cannot overlap it. The filtering replaces the global BS, SM and PA arrays. InitAC,
    ''' InitBS, initSM and initPA must therefore run again before another layout is built.
    ''' </summary>
    Public Sub BuildFleetRandomly(ByRef LorR As String)

        Dim Vessel As Integer
        Dim StartPositionPB As PictureBox = Nothing
        Dim StartPositionInxInvessels As Integer = 0

        ' Clear Old Layout

        For Each PX2 As PictureBox In MainFrm.Controls.OfType(Of PictureBox)
            ' Only the left grid is repainted at the start; the right grid is covered at the end
            ' instead.
            If Left(PX2.Name, 4) = "pb_L" And LorR = "L" Then
                PX2.Image = graphics.pb_zee_ongekaderd.Image
            End If
        Next

        ' Aircraft Carriers

        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so the floored product is an index
        ' from 0 to Length - 1. With 120 carrier candidates and Rnd giving 0.5, the index is 60.
        Vessel = Math.Floor(AC.Length * Rnd())

        Select Case AC(Vessel).Orientation
            Case "H"

                ' Each cell gets the image for its position in the ship (one end, the middle or
                ' the other end) and is registered in a fixed slot. The name passed to
                ' RegisterVesselPart matches the image just set, so MarkAsSunk can later find its
                ' "_sunk" counterpart.
                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_links_inzee.Image
                StartPositionInxInvessels = 0
                RegisterVesselPart(LorR, "H", 5, StartPositionInxInvessels, StartPositionPB, "pb_links_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 1
                RegisterVesselPart(LorR, "H", 5, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 2
                RegisterVesselPart(LorR, "H", 5, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel4), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 3
                RegisterVesselPart(LorR, "H", 5, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel5), PictureBox)
                StartPositionPB.Image = graphics.pb_rechts_inzee.Image
                StartPositionInxInvessels = 4
                RegisterVesselPart(LorR, "H", 5, StartPositionInxInvessels, StartPositionPB, "pb_rechts_inzee")

            Case "V"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_top_inzee.Image
                StartPositionInxInvessels = 0
                RegisterVesselPart(LorR, "V", 5, StartPositionInxInvessels, StartPositionPB, "pb_top_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 1
                RegisterVesselPart(LorR, "V", 5, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 2
                RegisterVesselPart(LorR, "V", 5, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel4), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 3
                RegisterVesselPart(LorR, "V", 5, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & AC(Vessel).Cel5), PictureBox)
                StartPositionPB.Image = graphics.pb_bottom_inzee.Image
                StartPositionInxInvessels = 4
                RegisterVesselPart(LorR, "V", 5, StartPositionInxInvessels, StartPositionPB, "pb_bottom_inzee")


        End Select


        ' remove the occupied cells from BS

        Dim OccupiedCells As Integer = 0
        ' The placed cells are joined into one space-separated string and tested with InStr. Every
        ' name is a letter plus two digits, such as "C04", so a match means the candidate uses an
        ' identical cell.
        Dim OccupiedCellsList As String = AC(Vessel).Cel1 & " " & AC(Vessel).Cel2 & " " & AC(Vessel).Cel3 & " " & AC(Vessel).Cel4 & " " & AC(Vessel).Cel5 & " "
        Dim NewBS() As BSrecord = Nothing
        For LoopBS As Integer = 0 To BS.Length - 1

            ' A candidate survives only if none of its cells appears in the occupied list.
            If (InStr(OccupiedCellsList, BS(LoopBS).Cel1) = 0) And (InStr(OccupiedCellsList, BS(LoopBS).Cel2) = 0) And (InStr(OccupiedCellsList, BS(LoopBS).Cel3) = 0) And (InStr(OccupiedCellsList, BS(LoopBS).Cel4) = 0) Then
                ' OccupiedCells holds the last filled index of the new array, which grows by one
                ' slot per surviving candidate through ReDim Preserve.
                If IsNothing(NewBS) Then
                    OccupiedCells = 0
                    ReDim NewBS(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewBS(OccupiedCells)
                End If
                NewBS(OccupiedCells) = BS(LoopBS)
            End If
        Next

        ReDim BS(NewBS.Length - 1)
        ' BS now refers to the filtered array, so the battleship pick below draws only from
        ' placements clear of the carrier.
        BS = NewBS
        NewBS = Nothing


        ' remove the occupied cells from SM

        OccupiedCells = 0
        Dim NewSM() As SMRecord = Nothing

        For LoopSM As Integer = 0 To SM.Length - 1

            If (InStr(OccupiedCellsList, SM(LoopSM).Cel1) = 0) And (InStr(OccupiedCellsList, SM(LoopSM).Cel2) = 0) And (InStr(OccupiedCellsList, SM(LoopSM).Cel3) = 0) Then
                If IsNothing(NewSM) Then
                    OccupiedCells = 0
                    ReDim NewSM(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewSM(OccupiedCells)
                End If
                NewSM(OccupiedCells) = SM(LoopSM)
            End If
        Next

        ReDim SM(NewSM.Length - 1)
        SM = NewSM
        NewSM = Nothing


        ' remove the occupied cells from PA

        OccupiedCells = 0
        Dim NewPA() As PBrecord = Nothing


        For LoopPA As Integer = 0 To PA.Length - 1

            If (InStr(OccupiedCellsList, PA(LoopPA).Cel1) = 0) And (InStr(OccupiedCellsList, PA(LoopPA).Cel2) = 0) Then
                If IsNothing(NewPA) Then
                    OccupiedCells = 0
                    ReDim NewPA(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewPA(OccupiedCells)
                End If
                NewPA(OccupiedCells) = PA(LoopPA)
            End If

        Next

        ReDim PA(NewPA.Length - 1)
        PA = NewPA
        NewPA = Nothing

        ' Buy the battleship

        Randomize()
        ' Same index arithmetic as for the carrier, applied to the already filtered battleship
        ' list.
        Vessel = Math.Floor(BS.Length * Rnd())

        Select Case BS(Vessel).Orientation
            Case "H"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_links_inzee.Image
                StartPositionInxInvessels = 5
                RegisterVesselPart(LorR, "H", 4, StartPositionInxInvessels, StartPositionPB, "pb_links_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 6
                RegisterVesselPart(LorR, "H", 4, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 7
                RegisterVesselPart(LorR, "H", 4, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel4), PictureBox)
                StartPositionPB.Image = graphics.pb_rechts_inzee.Image
                StartPositionInxInvessels = 8
                RegisterVesselPart(LorR, "H", 4, StartPositionInxInvessels, StartPositionPB, "pb_rechts_inzee")

            Case "V"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_top_inzee.Image
                StartPositionInxInvessels = 5
                RegisterVesselPart(LorR, "V", 4, StartPositionInxInvessels, StartPositionPB, "pb_top_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 6
                RegisterVesselPart(LorR, "V", 4, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 7
                RegisterVesselPart(LorR, "V", 4, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & BS(Vessel).Cel4), PictureBox)
                StartPositionPB.Image = graphics.pb_bottom_inzee.Image
                StartPositionInxInvessels = 8
                RegisterVesselPart(LorR, "V", 4, StartPositionInxInvessels, StartPositionPB, "pb_bottom_inzee")

        End Select

        ' remove the occupied cells from SM

        OccupiedCells = 0
        ' Only the battleship's cells are listed here. SM and PA were already stripped of carrier
        ' cells above, so the two filters combine.
        OccupiedCellsList = BS(Vessel).Cel1 & " " & BS(Vessel).Cel2 & " " & BS(Vessel).Cel3 & " " & BS(Vessel).Cel4 & " "
        NewSM = Nothing

        For LoopSM As Integer = 0 To SM.Length - 1

            If (InStr(OccupiedCellsList, SM(LoopSM).Cel1) = 0) And (InStr(OccupiedCellsList, SM(LoopSM).Cel2) = 0) And (InStr(OccupiedCellsList, SM(LoopSM).Cel3) = 0) Then
                If IsNothing(NewSM) Then
                    OccupiedCells = 0
                    ReDim NewSM(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewSM(OccupiedCells)
                End If
                NewSM(OccupiedCells) = SM(LoopSM)
            End If
        Next

        ReDim SM(NewSM.Length - 1)
        SM = NewSM
        NewSM = Nothing


        ' remove the occupied cells from PA

        OccupiedCells = 0
        Dim NewPA_1() As PBrecord = Nothing

        For LoopPA As Integer = 0 To PA.Length - 1

            If (InStr(OccupiedCellsList, PA(LoopPA).Cel1) = 0) And (InStr(OccupiedCellsList, PA(LoopPA).Cel2) = 0) Then
                If IsNothing(NewPA_1) Then
                    OccupiedCells = 0
                    ReDim NewPA_1(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewPA_1(OccupiedCells)
                End If
                NewPA_1(OccupiedCells) = PA(LoopPA)
            End If

        Next

        ReDim PA(NewPA_1.Length - 1)
        PA = NewPA_1
        NewPA_1 = Nothing

        ' Buy the submarines

        Randomize()
        Vessel = Math.Floor(SM.Length * Rnd())

        Select Case SM(Vessel).Orientation
            Case "H"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_links_inzee.Image
                StartPositionInxInvessels = 9
                RegisterVesselPart(LorR, "H", 3, StartPositionInxInvessels, StartPositionPB, "pb_links_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_dwars_inzee.Image
                StartPositionInxInvessels = 10
                RegisterVesselPart(LorR, "H", 3, StartPositionInxInvessels, StartPositionPB, "pb_dwars_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_rechts_inzee.Image
                StartPositionInxInvessels = 11
                RegisterVesselPart(LorR, "H", 3, StartPositionInxInvessels, StartPositionPB, "pb_rechts_inzee")

            Case "V"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_top_inzee.Image
                StartPositionInxInvessels = 9
                RegisterVesselPart(LorR, "V", 3, StartPositionInxInvessels, StartPositionPB, "pb_top_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_midden_inzee.Image
                StartPositionInxInvessels = 10
                RegisterVesselPart(LorR, "V", 3, StartPositionInxInvessels, StartPositionPB, "pb_midden_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & SM(Vessel).Cel3), PictureBox)
                StartPositionPB.Image = graphics.pb_bottom_inzee.Image
                StartPositionInxInvessels = 11
                RegisterVesselPart(LorR, "V", 3, StartPositionInxInvessels, StartPositionPB, "pb_bottom_inzee")

        End Select


        ' remove the occupied cells from PA

        OccupiedCells = 0
        ' The last filter strips from the patrolboat candidates any placement touching the
        ' submarine. The list has no trailing space, but the fixed three-character names still
        ' match only identical cells.
        OccupiedCellsList = SM(Vessel).Cel1 & " " & SM(Vessel).Cel2 & " " & SM(Vessel).Cel3
        Dim NewPA_2() As PBrecord = Nothing

        For LoopPA As Integer = 0 To PA.Length - 1

            If (InStr(OccupiedCellsList, PA(LoopPA).Cel1) = 0) And (InStr(OccupiedCellsList, PA(LoopPA).Cel2) = 0) Then
                If IsNothing(NewPA_2) Then
                    OccupiedCells = 0
                    ReDim NewPA_2(OccupiedCells)
                Else
                    OccupiedCells += 1
                    ReDim Preserve NewPA_2(OccupiedCells)
                End If
                NewPA_2(OccupiedCells) = PA(LoopPA)
            End If
        Next

        ReDim PA(NewPA_2.Length - 1)
        PA = NewPA_2
        NewPA_2 = Nothing

        ' Buy the Patrolboat

        Randomize()
        Vessel = Math.Floor(PA.Length * Rnd())


        Select Case PA(Vessel).Orientation
            Case "H"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & PA(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_links_inzee.Image
                StartPositionInxInvessels = 12
                RegisterVesselPart(LorR, "H", 2, StartPositionInxInvessels, StartPositionPB, "pb_links_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & PA(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_rechts_inzee.Image
                StartPositionInxInvessels = 13
                RegisterVesselPart(LorR, "H", 2, StartPositionInxInvessels, StartPositionPB, "pb_rechts_inzee")

            Case "V"

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & PA(Vessel).Cel1), PictureBox)
                StartPositionPB.Image = graphics.pb_top_inzee.Image
                StartPositionInxInvessels = 12
                RegisterVesselPart(LorR, "V", 2, StartPositionInxInvessels, StartPositionPB, "pb_top_inzee")

                StartPositionPB = TryCast(MainFrm.Controls("pb_" & LorR & PA(Vessel).Cel2), PictureBox)
                StartPositionPB.Image = graphics.pb_bottom_inzee.Image
                StartPositionInxInvessels = 13
                RegisterVesselPart(LorR, "V", 2, StartPositionInxInvessels, StartPositionPB, "pb_bottom_inzee")

        End Select

        ' Decorate

        If LorR = "R" Then

            ' Decoration happens only for the right grid, and PlaceSeaGulls is called twice with
            ' the same grid.
            PlaceSeaGulls(LorR)
            PlaceSeaGulls(LorR)

            ' The cover image replaces every right-grid picture, including the ships just drawn.
            ' Their picture names stay recorded in Vessels, and each covered cell accepts drops.
            For Each PX2 As PictureBox In MainFrm.Controls.OfType(Of PictureBox)
                If Left(PX2.Name, 4) = "pb_R" Then
                    PX2.Image = graphics.pb_deksel.Image
                    PX2.AllowDrop = True
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' The order of calls matters. ResetBoard regenerates the candidate lists, and
    ''' BuildFleetRandomly("R") consumes them for the right grid. The four Init calls that follow
    ''' restore the full lists for the left-grid layout. The name is asked for only once per run and
    ''' is stored in My.Settings.
    ''' </summary>
    Public Sub SetUpNewGame()
        If Not AskedForName Then

            PlayerName = InputBox("What is your name?", "Question", PlayerName)
            My.Settings.PlayerName = PlayerName
            AskedForName = True
        End If

        ResetBoard()
        MainFrm.btn_place_at_random.Enabled = True
        MainFrm.btn_place_at_random.Image = graphics.pb_random_enabled.Image
        BuildFleetRandomly("R")
        InitAC()
        InitBS()
        initSM()
        initPA()
        DisableStartKnop()
        EnableRandom()
        CurrentPlayer = 0
        Info(PlayerName & " place your vessels and press Start in order to begin the game")
        GameStage = "Setup"

    End Sub

    ''' <summary>
    ''' Clears each left cell to no image and covers each right cell. It empties every cell's Tag,
    ''' which removes the link to Vessels and marks the cell free for InitQuadrant1. It also sets
    ''' the round back to 1 with a fresh log line, zeroes both scores and their text boxes, and
    ''' rebuilds the candidate lists and PCMoves. Vessels itself is not cleared; its entries are
    ''' overwritten when ships are registered again.
    ''' </summary>
    Public Sub ResetBoard()


        For Each PB As PictureBox In MainFrm.Controls.OfType(Of PictureBox)
            If Left(PB.Name, 4) = "pb_L" Then
                PB.AccessibleDescription = ""
                PB.Image = Nothing
                PB.Tag = ""
            ElseIf Left(PB.Name, 4) = "pb_R" Then
                PB.AccessibleDescription = ""
                PB.Image = graphics.pb_deksel.Image
                PB.Tag = ""

            End If
        Next

        Round = 1
        MainFrm.lst_log.Items.Clear()
        Log("Round " & Round.ToString)

        Score0 = 0
        Score1 = 0
        MainFrm.txt_you.Text = 0
        MainFrm.txt_pc.Text = 0

        InitAC()
        InitBS()
        initSM()
        initPA()
        InitPCMoves()
        ' As in a new round, the computer must not aim at cells of the old fleet.
        PCHotzone = Nothing


    End Sub
    ''' <summary>
    ''' Allocates 100 slots, one per cell of a 10 by 10 grid. They are filled with the left-grid
    ''' PictureBoxes in the order MainFrm.Controls lists them, not sorted by cell name.
    ''' </summary>
    Public Sub InitPCMoves()

        ReDim PCMoves(99)
        Dim PCMovesInx As Integer = -1
        For Each PX2 As PictureBox In MainFrm.Controls.OfType(Of PictureBox)
            If Left(PX2.Name, 4) = "pb_L" Then

                PCMovesInx += 1
                PCMoves(PCMovesInx).Cell = PX2

            End If
        Next

    End Sub

    Public Sub initPA()
        ReDim PA(179)
        Dim InxA As Integer = -1

        For PAIY As Integer = 1 To 10

            For PAIX As Integer = 65 To 73

                InxA += 1
                PA(InxA).Orientation = "H"

                ' The row is padded to two digits: Right("0" & "7", 2) gives "07" and Right("0" &
                ' "10", 2) gives "10". Names are therefore always three characters, such as "B07".
                PA(InxA).Cel1 = Chr(PAIX) & Right("0" & PAIY.ToString, 2)
                PA(InxA).Cel2 = Chr(PAIX + 1) & Right("0" & PAIY.ToString, 2)
            Next

        Next

        For PAIX As Integer = 65 To 74

            For PAIY As Integer = 1 To 9

                InxA += 1
                PA(InxA).Orientation = "V"

                PA(InxA).Cel1 = Chr(PAIX) & Right("0" & PAIY.ToString, 2)
                ' PAIY + 1.ToString adds the string "1" to an integer, and the untyped arithmetic
                ' converts it to a number. For PAIY 9 this gives 10, so "0" & 10 is "010" and
                ' Right keeps "10".
                PA(InxA).Cel2 = Chr(PAIX) & Right("0" & (PAIY + 1.ToString), 2)
            Next

        Next
    End Sub

    ''' <summary>
    ''' Three-cell placements: horizontal ones start in columns A to H of each row, and vertical
    ''' ones start in rows 1 to 8 of each column. Each record lists its cells from left or from top,
    ''' with rows padded and computed as in initPA.
    ''' </summary>
    Public Sub initSM()
        ReDim SM(179)
        Dim InxS As Integer = -1
        For SMIY As Integer = 1 To 10

            For SMIX As Integer = 65 To 72

                InxS += 1
                SM(InxS).Orientation = "H"

                SM(InxS).Cel1 = Chr(SMIX) & Right("0" & SMIY.ToString, 2)
                SM(InxS).Cel2 = Chr(SMIX + 1) & Right("0" & SMIY.ToString, 2)
                SM(InxS).Cel3 = Chr(SMIX + 2) & Right("0" & SMIY.ToString, 2)
            Next

        Next

        For SMIX As Integer = 65 To 74

            For SMIY As Integer = 1 To 8

                InxS += 1
                SM(InxS).Orientation = "V"

                SM(InxS).Cel1 = Chr(SMIX) & Right("0" & SMIY.ToString, 2)
                SM(InxS).Cel2 = Chr(SMIX) & Right("0" & (SMIY + 1.ToString), 2)
                SM(InxS).Cel3 = Chr(SMIX) & Right("0" & (SMIY + 2.ToString), 2)
            Next

        Next
    End Sub


    ''' <summary>
    ''' Four-cell placements: 70 horizontal ones start in columns A to G of each row, and 70
    ''' vertical ones start in rows 1 to 7 of each column. Together they fill the 140 slots, and
    ''' BuildFleetRandomly filters them later.
    ''' </summary>
    Public Sub InitBS()
        ReDim BS(139)
        Dim InxB As Integer = -1
        For BSIY As Integer = 1 To 10

            For BSIX As Integer = 65 To 71

                InxB += 1
                BS(InxB).Orientation = "H"

                BS(InxB).Cel1 = Chr(BSIX) & Right("0" & BSIY.ToString, 2)
                BS(InxB).Cel2 = Chr(BSIX + 1) & Right("0" & BSIY.ToString, 2)
                BS(InxB).Cel3 = Chr(BSIX + 2) & Right("0" & BSIY.ToString, 2)
                BS(InxB).Cel4 = Chr(BSIX + 3) & Right("0" & BSIY.ToString, 2)
            Next

        Next

        For BSIX As Integer = 65 To 74

            For BSIY As Integer = 1 To 7

                InxB += 1
                BS(InxB).Orientation = "V"

                BS(InxB).Cel1 = Chr(BSIX) & Right("0" & BSIY.ToString, 2)
                BS(InxB).Cel2 = Chr(BSIX) & Right("0" & (BSIY + 1.ToString), 2)
                BS(InxB).Cel3 = Chr(BSIX) & Right("0" & (BSIY + 2.ToString), 2)
                BS(InxB).Cel4 = Chr(BSIX) & Right("0" & (BSIY + 3.ToString), 2)
            Next

        Next
    End Sub


    ''' <summary>
    ''' Five-cell placements: 60 horizontal ones start in columns A to F, and 60 vertical ones start
    ''' in rows 1 to 6, filling the 120 slots. The carrier is picked first, so this list is never
    ''' filtered.
    ''' </summary>
    Public Sub InitAC()
        ReDim AC(119)
        Dim InxC As Integer = -1
        For ACIY As Integer = 1 To 10

            For ACIX As Integer = 65 To 70

                InxC += 1
                AC(InxC).Orientation = "H"

                AC(InxC).Cel1 = Chr(ACIX) & Right("0" & ACIY.ToString, 2)
                AC(InxC).Cel2 = Chr(ACIX + 1) & Right("0" & ACIY.ToString, 2)
                AC(InxC).Cel3 = Chr(ACIX + 2) & Right("0" & ACIY.ToString, 2)
                AC(InxC).Cel4 = Chr(ACIX + 3) & Right("0" & ACIY.ToString, 2)
                AC(InxC).Cel5 = Chr(ACIX + 4) & Right("0" & ACIY.ToString, 2)
            Next

        Next

        For ACIX As Integer = 65 To 74

            For ACIY As Integer = 1 To 6

                InxC += 1
                AC(InxC).Orientation = "V"

                AC(InxC).Cel1 = Chr(ACIX) & Right("0" & ACIY.ToString, 2)
                AC(InxC).Cel2 = Chr(ACIX) & Right("0" & (ACIY + 1.ToString), 2)
                AC(InxC).Cel3 = Chr(ACIX) & Right("0" & (ACIY + 2.ToString), 2)
                AC(InxC).Cel4 = Chr(ACIX) & Right("0" & (ACIY + 3.ToString), 2)
                AC(InxC).Cel5 = Chr(ACIX) & Right("0" & (ACIY + 4.ToString), 2)
            Next

        Next
    End Sub

    ''' <summary>
    ''' For each right-grid cell, writes through WriteLog the text of a Click handler Sub that calls
    ''' DoEnemyClick. It produces source text only and attaches no handlers itself.
    ''' </summary>
    Public Sub GenerateVeldenDefinitie()
        For Each PB As PictureBox In MainFrm.Controls.OfType(Of PictureBox)
            If Left(PB.Name, 4) = "pb_R" Then
                WriteLog("Private sub " & PB.Name & "_Click(sender As Object, e As MouseEventArgs) Handles " & PB.Name & ".Click")
                WriteLog("DoEnemyClick(sender, e)")
                WriteLog("End Sub" & vbCrLf & vbCrLf)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Collects into SeaGulls1 every pair of vertically adjacent free cells in columns F to I
    ''' (codes 70 to 73) whose upper cell is in rows 2 to 5. For example, LorR "R" pairs "pb_RF02"
    ''' with "pb_RF03". A cell counts as free when its Tag is the empty string that ResetBoard sets;
    ''' ship cells hold a Vessels index there. If no pair is free, SeaGulls1 stays Nothing.
    ''' </summary>
    Public Sub InitQuadrant1(ByRef LorR As String)
        Dim Inx As Integer = -1
        Dim PB1 As PictureBox = Nothing
        Dim PB2 As PictureBox = Nothing
        ' Starting from an empty list keeps repeated calls from piling up old pairs.
        If Not IsNothing(SeaGulls1) Then SeaGulls1 = Nothing
        For LoopIY As Integer = 70 To 73
            For LoopIX As Integer = 2 To 5
                ' The lower cell's row is built with the same string-plus-integer addition as in
                ' initPA, so LoopIX 5 yields row "06".
                PB1 = TryCast(MainFrm.Controls("pb_" & LorR & Chr(LoopIY) & Right("0" & LoopIX.ToString, 2)), PictureBox)
                PB2 = TryCast(MainFrm.Controls("pb_" & LorR & Chr(LoopIY) & Right("0" & (LoopIX + 1.ToString), 2)), PictureBox)
                ' Tag is an Object, so both tags are checked for Nothing before being compared
                ' with the empty string.
                If Not IsNothing(PB1.Tag) And Not IsNothing(PB2.Tag) Then

                    ' Both cells must be free. The list grows one slot per qualifying pair, with
                    ' Inx as the last filled index.
                    If (PB1.Tag = "") And (PB2.Tag = "") Then
                        If IsNothing(SeaGulls1) Then
                            Inx = 0
                            ReDim SeaGulls1(Inx)
                        Else
                            Inx += 1
                            ReDim Preserve SeaGulls1(Inx)
                        End If
                        SeaGulls1(Inx).Cel1 = PB1
                        SeaGulls1(Inx).Cel2 = PB2

                    End If
                End If
            Next
        Next

    End Sub

End Module
End Namespace
