' Handles input on the main game form: clicks on the picture boxes named pb_R plus a letter and
' number, the start, new-game, random-placement and clear-log buttons, the exit and about menu
' items, a one-shot timer and the best-of selector. Every picture-box handler here hands its click
' to DoEnemyClick, so the rules for a shot live there and not here. The handlers share form state:
' GameStage holds "Running" or "Idle", CurrentPlayer picks who moves first, Vessels holds ship
' images, and NumberOfGames mirrors My.Settings.BestOf. Start must run before any turn-taking,
' because it sets GameStage to "Running" and locks the placement controls.
Namespace Battleship
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler passes its own sender through unchanged, so DoEnemyClick can only tell the
    ''' cells apart through sender; the third argument is False in every handler in this file.
    ''' </summary>
    Private Sub pb_RH06_Click(sender As Object, e As MouseEventArgs) Handles pb_RH06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH07_Click(sender As Object, e As MouseEventArgs) Handles pb_RH07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH08_Click(sender As Object, e As MouseEventArgs) Handles pb_RH08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH09_Click(sender As Object, e As MouseEventArgs) Handles pb_RH09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH10_Click(sender As Object, e As MouseEventArgs) Handles pb_RH10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' The 01 handler of each row comes after 10, so source order does not follow the column
    ''' numbers; nothing here depends on that order.
    ''' </summary>
    Private Sub pb_RH01_Click(sender As Object, e As MouseEventArgs) Handles pb_RH01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG02_Click(sender As Object, e As MouseEventArgs) Handles pb_RG02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG03_Click(sender As Object, e As MouseEventArgs) Handles pb_RG03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG04_Click(sender As Object, e As MouseEventArgs) Handles pb_RG04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG05_Click(sender As Object, e As MouseEventArgs) Handles pb_RG05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG06_Click(sender As Object, e As MouseEventArgs) Handles pb_RG06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG07_Click(sender As Object, e As MouseEventArgs) Handles pb_RG07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG08_Click(sender As Object, e As MouseEventArgs) Handles pb_RG08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG09_Click(sender As Object, e As MouseEventArgs) Handles pb_RG09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG10_Click(sender As Object, e As MouseEventArgs) Handles pb_RG10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RG01_Click(sender As Object, e As MouseEventArgs) Handles pb_RG01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF02_Click(sender As Object, e As MouseEventArgs) Handles pb_RF02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF03_Click(sender As Object, e As MouseEventArgs) Handles pb_RF03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF04_Click(sender As Object, e As MouseEventArgs) Handles pb_RF04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF05_Click(sender As Object, e As MouseEventArgs) Handles pb_RF05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF06_Click(sender As Object, e As MouseEventArgs) Handles pb_RF06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF07_Click(sender As Object, e As MouseEventArgs) Handles pb_RF07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF08_Click(sender As Object, e As MouseEventArgs) Handles pb_RF08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF09_Click(sender As Object, e As MouseEventArgs) Handles pb_RF09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF10_Click(sender As Object, e As MouseEventArgs) Handles pb_RF10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RF01_Click(sender As Object, e As MouseEventArgs) Handles pb_RF01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub
    Private Sub pb_RE02_Click(sender As Object, e As MouseEventArgs) Handles pb_RE02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE03_Click(sender As Object, e As MouseEventArgs) Handles pb_RE03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE04_Click(sender As Object, e As MouseEventArgs) Handles pb_RE04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE05_Click(sender As Object, e As MouseEventArgs) Handles pb_RE05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE06_Click(sender As Object, e As MouseEventArgs) Handles pb_RE06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE07_Click(sender As Object, e As MouseEventArgs) Handles pb_RE07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE08_Click(sender As Object, e As MouseEventArgs) Handles pb_RE08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE09_Click(sender As Object, e As MouseEventArgs) Handles pb_RE09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE10_Click(sender As Object, e As MouseEventArgs) Handles pb_RE10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RE01_Click(sender As Object, e As MouseEventArgs) Handles pb_RE01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub
    Private Sub pb_RD02_Click(sender As Object, e As MouseEventArgs) Handles pb_RD02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD03_Click(sender As Object, e As MouseEventArgs) Handles pb_RD03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD04_Click(sender As Object, e As MouseEventArgs) Handles pb_RD04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD05_Click(sender As Object, e As MouseEventArgs) Handles pb_RD05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD06_Click(sender As Object, e As MouseEventArgs) Handles pb_RD06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD07_Click(sender As Object, e As MouseEventArgs) Handles pb_RD07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD08_Click(sender As Object, e As MouseEventArgs) Handles pb_RD08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD09_Click(sender As Object, e As MouseEventArgs) Handles pb_RD09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD10_Click(sender As Object, e As MouseEventArgs) Handles pb_RD10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RD01_Click(sender As Object, e As MouseEventArgs) Handles pb_RD01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC02_Click(sender As Object, e As MouseEventArgs) Handles pb_RC02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC03_Click(sender As Object, e As MouseEventArgs) Handles pb_RC03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC04_Click(sender As Object, e As MouseEventArgs) Handles pb_RC04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC05_Click(sender As Object, e As MouseEventArgs) Handles pb_RC05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC06_Click(sender As Object, e As MouseEventArgs) Handles pb_RC06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC07_Click(sender As Object, e As MouseEventArgs) Handles pb_RC07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC08_Click(sender As Object, e As MouseEventArgs) Handles pb_RC08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC09_Click(sender As Object, e As MouseEventArgs) Handles pb_RC09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC10_Click(sender As Object, e As MouseEventArgs) Handles pb_RC10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RC01_Click(sender As Object, e As MouseEventArgs) Handles pb_RC01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub
    Private Sub pb_RB02_Click(sender As Object, e As MouseEventArgs) Handles pb_RB02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB03_Click(sender As Object, e As MouseEventArgs) Handles pb_RB03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB04_Click(sender As Object, e As MouseEventArgs) Handles pb_RB04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB05_Click(sender As Object, e As MouseEventArgs) Handles pb_RB05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB06_Click(sender As Object, e As MouseEventArgs) Handles pb_RB06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB07_Click(sender As Object, e As MouseEventArgs) Handles pb_RB07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB08_Click(sender As Object, e As MouseEventArgs) Handles pb_RB08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB09_Click(sender As Object, e As MouseEventArgs) Handles pb_RB09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB10_Click(sender As Object, e As MouseEventArgs) Handles pb_RB10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RB01_Click(sender As Object, e As MouseEventArgs) Handles pb_RB01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub
    Private Sub pb_RA02_Click(sender As Object, e As MouseEventArgs) Handles pb_RA02.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA03_Click(sender As Object, e As MouseEventArgs) Handles pb_RA03.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA04_Click(sender As Object, e As MouseEventArgs) Handles pb_RA04.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA05_Click(sender As Object, e As MouseEventArgs) Handles pb_RA05.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA06_Click(sender As Object, e As MouseEventArgs) Handles pb_RA06.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA07_Click(sender As Object, e As MouseEventArgs) Handles pb_RA07.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA08_Click(sender As Object, e As MouseEventArgs) Handles pb_RA08.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA09_Click(sender As Object, e As MouseEventArgs) Handles pb_RA09.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RA10_Click(sender As Object, e As MouseEventArgs) Handles pb_RA10.Click
        Call DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' The handlers differ only in the control named after Handles, so another cell of this kind
    ''' needs its own control plus one more handler of this same shape.
    ''' </summary>
    Private Sub pb_RA01_Click(sender As Object, e As MouseEventArgs) Handles pb_RA01.Click
        Call DoEnemyClick(sender, e, False)
    End Sub


    ''' <summary>
    ''' Only the visible message list is emptied; no game state, score or setting changes.
    ''' </summary>
    Private Sub btn_clear_Click(sender As Object, e As EventArgs) Handles btn_clear.Click
        lst_log.Items.Clear()
    End Sub


    ''' <summary>
    ''' Leaving a running game first asks for confirmation; otherwise the form closes without
    ''' asking.
    ''' </summary>
    Private Sub ExitGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitGameToolStripMenuItem.Click
        If GameStage = "Running" Then
            Dim Msg = MsgBox(" Please confirm to Stop and Exit this game.", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Game asks:")
            If Msg = vbOK Or Msg = vbYes Then
                ' GameStage is set to "Idle" before closing, so code that runs during shutdown and
                ' checks for "Running" sees the game as stopped.
                GameStage = "Idle"
                ' Close raises FormClosing, which saves the settings; Application.Exit and then
                ' End stop the process after that.
                Me.Close()
                Application.Exit()
                End
            Else
                ' Cancelling leaves GameStage at "Running" and only writes a log line, so play
                ' resumes where it was.
                Call Log("Game continues..")
            End If
        Else
            ' A game that is not running closes at once, still passing through FormClosing so
            ' settings are saved.
            Me.Close()
            Application.Exit()
            End
        End If
    End Sub


    ''' <summary>
    ''' GameStage becomes "Running" before the turn is handed out, so any move that starts below
    ''' already sees a running game.
    ''' </summary>
    Private Sub btn_start_Click(sender As Object, e As EventArgs) Handles btn_start.Click
        GameStage = "Running"

        Log("Game on")

        ' Start and random placement are locked for the whole game, so ship positions cannot
        ' change once firing begins.
        Call DisableStartKnop()
        Call DisAbleRandom()

        ' The random-placement button gets its disabled picture and is disabled here as well,
        ' separately from DisAbleRandom.
        btn_place_at_random.Image = graphics.pb_random_disabled.Image
        btn_place_at_random.Enabled = False

        ' Only 0 (human) and 1 (computer) have a branch; any other value of CurrentPlayer leaves
        ' the game running with the controls locked and no prompt shown.
        Select Case CurrentPlayer
            Case 0
                pb_curr_player.Image = graphics.pb_human.Image
                Call Info(PlayerName & " choose your target and fire")
            Case 1
                pb_curr_player.Image = graphics.pb_pc.Image
                Call Info("PC Opponent is choosing it's target")
                ' The computer's first move runs at once, inside this click handler, before the
                ' click returns.
                Call DoComputerMove()
        End Select

    End Sub


    ''' <summary>
    ''' During a running game the reset needs a Yes answer; No leaves the board, log and game
    ''' untouched.
    ''' </summary>
    Private Sub btn_new_game_Click(sender As Object, e As EventArgs) Handles btn_new_game.Click
        If GameStage = "Running" Then
            If MsgBox("Realy stop current game and reset board?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Game interrupted by user") = MsgBoxResult.Yes Then
                ' The log is cleared before SetUpNewGame, so any messages the setup writes stay
                ' visible.
                lst_log.Items.Clear()

                Call SetUpNewGame()
            End If
        Else
            lst_log.Items.Clear()

            Call SetUpNewGame()
        End If
    End Sub

    Private Sub btn_new_game_MarginChanged(sender As Object, e As EventArgs) Handles btn_new_game.MarginChanged

    End Sub

    ''' <summary>
    ''' Settings are saved on every close, including both exit paths in the menu handler.
    ''' </summary>
    Private Sub MainFrm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    Private Sub btn_random_Click(sender As Object, e As EventArgs) Handles btn_random.Click
        ' The placement handler is called directly with Nothing for sender and e, so it must not
        ' read either argument.
        btn_place_at_random_Click(Nothing, Nothing)
        ' Sea gulls are placed after the ships, with "L" as the argument.
        Call PlaceSeaGulls("L")
    End Sub

    ''' <summary>
    ''' Swaps in the "gat" picture for every vessel whose picture name ends in "sunk", then resets
    ''' splash markers, and runs only once per enabling.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        Dim the_gat As PictureBox = Nothing
        Dim gat_name As String = ""

        For i As Integer = 0 To Vessels.Length - 1
            ' Renaming the picture means this vessel no longer ends in "sunk", so a later tick
            ' will not handle it again. For example, a name like "x_sunk" becomes "x_gat".
            If Strings.Right(Vessels(i).Picture, 4) = "sunk" Then
                ' Replace changes every "sunk" in the name, not only the ending.
                gat_name = Vessels(i).Picture.Replace("sunk", "gat")
                Vessels(i).Picture = gat_name
                ' The new name must match a PictureBox on the graphics form; if it does not,
                ' TryCast yields Nothing and reading its Image raises NullReferenceException.
                the_gat = TryCast(graphics.Controls(gat_name), PictureBox)
                Vessels(i).Location.Image = the_gat.Image
            End If
        Next
        ' OfType on Me.Controls sees only the form's direct children, so picture boxes inside
        ' containers are not visited.
        For Each pb As PictureBox In Me.Controls.OfType(Of PictureBox)()
            If Strings.Left(pb.Name, 4) = "pb_L" Then
                ' AccessibleDescription serves as a per-box marker; a box marked "Plons" goes back
                ' to the plain sea image and loses the marker, so it is reset only once.
                If pb.AccessibleDescription = "Plons" Then
                    pb.AccessibleDescription = ""
                    pb.Image = graphics.pb_zee_ongekaderd.Image
                End If
            End If
        Next
        ' The timer turns itself off, so each enabling gives exactly one pass through this code.
        Timer.Enabled = False
    End Sub


    Private Sub AboutBattleshipToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutBattleshipToolStripMenuItem.Click
        ' ShowDialog is modal; the main form takes no input until the about window closes.
        frmAbout.ShowDialog()
    End Sub


    ''' <summary>
    ''' Both TextChanged and SelectedIndexChanged are wired, so a single selection can run this
    ''' twice; each run stores the same value.
    ''' </summary>
    Private Sub cmb_bestof_TextChanged(sender As Object, e As EventArgs) Handles cmb_bestof.TextChanged, cmb_bestof.SelectedIndexChanged
        ' Empty text is skipped, so NumberOfGames and the setting keep their old values while the
        ' box is cleared.
        If cmb_bestof.Text <> "" Then
            ' CInt raises an exception for text that is not a number, such as a typed letter. For
            ' example, choosing "5" sets NumberOfGames to 5 and stores "5".
            NumberOfGames = CInt(cmb_bestof.Text)

            My.Settings.BestOf = NumberOfGames.ToString


            ' The setting is saved at once instead of waiting for the form to close.
            My.Settings.Save()
        End If
    End Sub

End Class
End Namespace
