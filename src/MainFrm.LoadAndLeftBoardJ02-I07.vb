' Sets up the main game form and routes mouse input on the left board to shared routines. The Load
' handler builds the crosshair cursor, composes the log paths and reads the best-of setting. It
' then disables the random-placement and start buttons, and all of this runs while
' FormIsStartingUp is True. The New Game menu and the random-placement button both lead into game
' setup: the first calls SetUpNewGame, and the second clears the pb_L picture boxes, resets the
' game arrays, builds the player fleet with BuildFleetRandomly and then enables start. Every
' left-board cell handler below passes its sender and event arguments unchanged to DoBoardMouseUp,
' DoBoardMouseMove, DoBoardMouseDown, DoBoardMouseLeave or DoBoardMouseEnter, so the behaviour of
' a cell is decided in those routines.
Imports System.IO
Namespace Battleship
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FormIsStartingUp is set first and cleared last, so every control change made in between,
    ''' such as filling cmb_bestof, happens while the flag reads True.
    ''' </summary>
    Private Sub MainFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        'disable Form_load handler
        FormIsStartingUp = True

        'set the crosshair cursor
        Dim cluebmp As New Bitmap(graphics.pb_crosshair31.Image, 32, 32)
        ' GetHicon turns the crosshair bitmap into an icon, and the cursor is read from that icon's
        ' file image, so the pointer shows the same image as pb_crosshair31. Mono's X11 driver
        ' takes no icon handle as a cursor, and reads a cursor image only when it is 32 pixels wide.
        Dim uIcon1 As Icon = Icon.FromHandle(cluebmp.GetHicon)
        ' The icon is written into an in-memory stream, so no file on disk is needed to build the
        ' cursor.
        Dim cursorFile As New MemoryStream
        uIcon1.Save(cursorFile)
        ' Saving leaves the stream positioned at its end; rewinding to 0 lets the Cursor
        ' constructor read the icon image from its first byte instead of finding nothing left to
        ' read.
        cursorFile.Position = 0
        ' The cursor is kept in CrossHairCursor for later use; this method does not assign it to
        ' any control.
        CrossHairCursor = New Cursor(cursorFile)

        'Load settings
        LogDir = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "log")
        ' The file name joins the year, month, day, hour, minute and second with no separators and
        ' no zero padding, so a single-digit part adds one digit: hour 9, minute 5 and second 30
        ' append 9530. The path is only composed here, and this method does not create the log
        ' folder.
        DebugLogFile = System.IO.Path.Combine(LogDir, "Debugrun_" & DateTime.Now.Year.ToString & DateTime.Now.Month.ToString & DateTime.Now.Day.ToString & DateTime.Now.Hour.ToString & DateTime.Now.Minute.ToString & DateTime.Now.Second.ToString & ".log")
        ' The series length starts from the BestOf value in the application settings.
        NumberOfGames = My.Settings.BestOf
        ' Visual Basic converts the number to text for the combo box, and because FormIsStartingUp
        ' is still True at this point, the change counts as part of start-up.
        cmb_bestof.Text = NumberOfGames

        'make form accept drops of files
        Me.AllowDrop = True

        'disable RandomPlacing buttons
        DisAbleRandom()

        'disable startknop
        DisableStartKnop()


        'Form handles fully loaded, enable form_load handlers
        FormIsStartingUp = False

    End Sub

#Region "Form Menu"


    ''' <summary>
    ''' Builds a stack trace from the exception with file information requested by the True argument
    ''' and takes frame 0, the method where the exception was thrown. GetFileLineNumber gives 0 when
    ''' no debugging symbols are available, so the text then reads Error at Line: 0. The result is
    ''' returned by assigning to the function name.
    ''' </summary>
    Public Function GetErrorLineNumber(ByRef ex As Exception) As String
        Dim stackTrace As New Diagnostics.StackTrace(ex, True)
        GetErrorLineNumber = "Error at Line: " & stackTrace.GetFrame(0).GetFileLineNumber().ToString
    End Function


    ''' <summary>
    ''' A game counts as interrupted only when GameStage equals the exact string Running; in any
    ''' other stage the board is reset with no prompt. Both answers to the prompt end the handler,
    ''' so nothing runs after SetUpNewGame in either path.
    ''' </summary>
    Private Sub NewGameToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGameToolStripMenuItem.Click
        'prompt to confirm when GameStage = Running
        If GameStage = "Running" Then
            ' vbYesNo + vbQuestion adds the button and icon flags into one style value. Only a Yes
            ' answer resets, and any other answer keeps the current game unchanged.
            Dim Result As MsgBoxResult = MsgBox("Realy stop current game and reset board?", vbYesNo + vbQuestion, "Game interrupted by user")
            'yes, set up new game
            If Result = MsgBoxResult.Yes Then
                SetUpNewGame()
                Exit Sub
            Else
                'no, continue current game
                Exit Sub
            End If
        Else
            'not running
            SetUpNewGame()
        End If
    End Sub

#End Region

#Region "Form button clicks"


    ''' <summary>
    ''' Places the player's fleet again from scratch. The clearing comes first so no image from an
    ''' earlier placement stays on screen, and the array resets come before BuildFleetRandomly so
    ''' the new fleet is not laid over old data. The start button is enabled only after the fleet
    ''' has been built.
    ''' </summary>
    Private Sub btn_place_at_random_Click(sender As Object, e As EventArgs) Handles btn_place_at_random.Click

        'clear boards
        For Each item As PictureBox In Me.Controls.OfType(Of PictureBox)()
            'clear only game pictureboxes
            If Strings.Left(item.Name, 4) = "pb_L" Then
                With item
                    ' The description, image and tag are reset together, so whatever an earlier
                    ' placement stored in any of these three properties is cleared along with the
                    ' picture.
                    .AccessibleDescription = ""
                    .Image = Nothing
                    .Tag = ""
                End With
            End If
        Next

        'init shipsarray, ships not placed, shotmarker, portarray 
        InitAC()
        InitBS()
        initSM()
        ' All four resets finish before BuildFleetRandomly, so the random build works on freshly
        ' reset arrays and not on the previous placement.
        initPA()

        'build player fleet
        BuildFleetRandomly("L")

        'enable startknop
        EnableStartKnop()

    End Sub


#End Region

#Region "pb_crosshair movemnet"

    ''' <summary>
    ''' These crosshair handlers have no Handles clause, so they fire only for controls attached to
    ''' them with AddHandler. They forward to the same routines as the board cells, so a press, move
    ''' or release over the crosshair takes the same path as one over a cell.
    ''' </summary>
    Private Sub pb_crosshair_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_crosshair_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_crosshair_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' The leave forwarder receives a plain EventArgs, matching the DoBoardMouseLeave signature
    ''' that the cell handlers also use.
    ''' </summary>
    Private Sub pb_crosshairMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Swaps in the highlighted image on hover; the MouseLeave handler below puts back the enabled
    ''' image, so the highlight shows only while the pointer is over the button.
    ''' </summary>
    Private Sub btn_place_at_random_MouseEnter(sender As Object, e As EventArgs) Handles btn_place_at_random.MouseEnter
        btn_place_at_random.Image = graphics.pb_random_gotfocus.Image
    End Sub

    Private Sub btn_place_at_random_MouseLeave(sender As Object, e As EventArgs) Handles btn_place_at_random.MouseLeave
        btn_place_at_random.Image = graphics.pb_random_enabled.Image
    End Sub

    ''' <summary>
    ''' Each board cell has its own set of forwarders because a Handles clause names fixed controls.
    ''' The cell is passed on as sender, so the shared routines receive the exact picture box that
    ''' raised the event.
    ''' </summary>
    Private Sub pb_LJ02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Leave and enter carry only EventArgs, so unlike the up, move and down handlers they pass no
    ''' button or pointer location.
    ''' </summary>
    Private Sub pb_LJ02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter is forwarded as well, so the shared routines see the pointer arriving on a cell as
    ''' well as leaving it.
    ''' </summary>
    Private Sub pb_LJ02_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ03_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ04_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ05_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ06_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ07_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ07_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ08_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ08_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ08_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ08_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ09_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ09_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ09_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LJ10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LJ01 is declared after pb_LJ10, but declaration order has no effect, since each handler
    ''' is bound to its own control through Handles.
    ''' </summary>
    Private Sub pb_LJ01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LJ01_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LJ01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LJ01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LJ01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LJ01_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LJ01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LI02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI02_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LI03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI03_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LI04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI04_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LI05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI05_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LI06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI06_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LI06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LI07 is wired here for MouseUp, MouseMove and MouseDown, each forwarding to the shared
    ''' routines like the cells above.
    ''' </summary>
    Private Sub pb_LI07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LI07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
#End Region

End Class
End Namespace
