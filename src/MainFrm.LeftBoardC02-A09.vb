' Routes the mouse events of a grid of picture-box cells on the form to five shared routines,
' DoBoardMouseDown, DoBoardMouseUp, DoBoardMouseMove, DoBoardMouseEnter and DoBoardMouseLeave, so
' that one body of code serves every cell. Each handler is bound to its control by a Handles
' clause and passes the raising control as sender, along with the event arguments, without
' changing them, which lets the shared routine tell which cell fired. For one visit of the
' pointer, Windows Forms raises a cell's events in the order enter, move, down, up, leave. The
' pressed control captures the mouse, so moves and the release after a press keep arriving on the
' cell where the press began. All of these handlers run one at a time on the form's UI thread, so
' state kept by the shared routines sees events strictly in that sequence.
Namespace Battleship
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Press on pb_LC02: e carries the button pressed and the pointer position relative to this
    ''' box's client area, and the press makes this box capture the mouse until the button is
    ''' released.
    ''' </summary>
    Private Sub pb_LC02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC02.MouseDown
        ' Passing sender unchanged is what lets one shared routine serve every cell; passing Me or
        ' another control instead would make the routine act on the wrong cell.
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Raised when the pointer leaves pb_LC02; the arguments are plain EventArgs, so no position or
    ''' button is available, only the identity of the box in sender.
    ''' </summary>
    Private Sub pb_LC02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Raised when the pointer first comes over pb_LC02, before any MouseMove for that visit; like
    ''' MouseLeave, it carries no position.
    ''' </summary>
    Private Sub pb_LC02_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Because of mouse capture, this release fires on the box where the button went down, even if
    ''' the pointer has moved over a neighbouring cell, so sender names the cell of origin, not the
    ''' one under the pointer.
    ''' </summary>
    Private Sub pb_LC03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over pb_LC03, so any work done in
    ''' DoBoardMouseMove runs very often.
    ''' </summary>
    Private Sub pb_LC03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC03.MouseMove
        ' While the button is still held after a press here, e.X and e.Y stay relative to pb_LC03
        ' and can go negative or exceed its size once the pointer is outside it.
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles binds this method to pb_LC03's MouseDown at compile time, and the signature must
    ''' match MouseEventHandler. Renaming the control without updating this clause stops the build.
    ''' </summary>
    Private Sub pb_LC03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' MouseLeave and MouseEnter use the plain EventHandler signature, so their parameter is
    ''' EventArgs, not MouseEventArgs; swapping the two types breaks the Handles binding.
    ''' </summary>
    Private Sub pb_LC03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' A pass of the pointer straight across pb_LC03 with no press gives the shared routines
    ''' Enter(pb_LC03), one or more Move(pb_LC03), then Leave(pb_LC03).
    ''' </summary>
    Private Sub pb_LC03_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LC04 follows the same five-event pattern. Each handler only forwards, so changes in
    ''' behaviour belong in the shared DoBoard routines, where they apply to every cell at once.
    ''' </summary>
    Private Sub pb_LC04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' During a drag that began on pb_LC04, this handler keeps firing with pb_LC04 as sender until
    ''' the button is released, whatever cell the pointer is over.
    ''' </summary>
    Private Sub pb_LC04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Every mouse button raises this event, so right and middle presses reach DoBoardMouseDown
    ''' too; only a check on e.Button there can tell them apart.
    ''' </summary>
    Private Sub pb_LC04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC04.MouseDown
        ' e.Clicks is 2 on the second press of a double-click, so the shared routine sees two
        ' MouseDown calls for one double-click on this cell.
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC04_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' For pb_LC05, the sequence enter, move, press, release, leave reaches the shared routines as
    ''' Enter, Move, Down, Up, Leave, each with pb_LC05 as sender.
    ''' </summary>
    Private Sub pb_LC05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' As an example of coordinates under capture, if pb_LC05 is 30 pixels wide and the pointer is
    ''' dragged 10 pixels into a box that starts right at its right edge, e.X here reads 40.
    ''' </summary>
    Private Sub pb_LC05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The capture taken here is released on MouseUp, after which moves are raised on whichever box
    ''' is under the pointer again.
    ''' </summary>
    Private Sub pb_LC05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter for pb_LC05 only identifies the cell; a routine that needs the pointer position on
    ''' entry must wait for the first MouseMove.
    ''' </summary>
    Private Sub pb_LC05_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' For pb_LC06, all five handlers forward to the shared routines; the event arguments are the
    ''' same objects Windows Forms created, passed through untouched.
    ''' </summary>
    Private Sub pb_LC06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' A press here starts the capture that routes the following moves and the release of this
    ''' gesture to pb_LC06.
    ''' </summary>
    Private Sub pb_LC06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter and Leave for one box alternate: each Enter on pb_LC06 is followed by its Leave before
    ''' the next Enter on the same box.
    ''' </summary>
    Private Sub pb_LC06_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The cells handled here run from the C row down through the B row to the A row, and each
    ''' forwards the same five kinds of event to the same routines.
    ''' </summary>
    Private Sub pb_LC07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' If the pointer is pressed on another cell and released here, pb_LC07 receives neither this
    ''' MouseDown nor its MouseUp, because capture sends both to the cell where the press began.
    ''' </summary>
    Private Sub pb_LC07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC07_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC07_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LC08 release: sender is the box where the press started, and e gives that box's relative
    ''' position of the release point.
    ''' </summary>
    Private Sub pb_LC08_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC08_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LC08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC08_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC08_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LC09 uses the same forwarding pattern; there is no per-cell state in these handlers, so
    ''' the order in which the methods appear in the class has no effect.
    ''' </summary>
    Private Sub pb_LC09_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC09_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LC09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC09_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LC10 forwards like the others; a cell's place on the board is known only through its
    ''' sender, so that lookup lives in the shared routines.
    ''' </summary>
    Private Sub pb_LC10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LC10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LC01 is wired here after pb_LC10; the textual order of handlers does not affect the order
    ''' in which events fire.
    ''' </summary>
    Private Sub pb_LC01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LC01_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LC01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LC01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LC01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LC01_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LC01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The B row starts here with pb_LB02; its handlers share the signatures and the forwarding of
    ''' the C row, so both rows behave identically.
    ''' </summary>
    Private Sub pb_LB02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB02_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Worked drag: a press on pb_LB03 that is released over pb_LB04 gives Down(pb_LB03), then
    ''' Move(pb_LB03) with e.X past pb_LB03's width, then Up(pb_LB03).
    ''' </summary>
    Private Sub pb_LB03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB03_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LB04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Because these handlers do nothing but forward, an exception thrown in DoBoardMouseDown
    ''' propagates straight out of this event, to the form's message loop.
    ''' </summary>
    Private Sub pb_LB04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB04_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LB05 follows the five-event pattern, with MouseEventArgs for up, move and down and
    ''' EventArgs for leave and enter.
    ''' </summary>
    Private Sub pb_LB05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB05_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LB06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB06_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LB07 release: this runs once per press, on the same box as the matching MouseDown.
    ''' </summary>
    Private Sub pb_LB07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB07_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB07_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LB08_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB08_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB08_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB08_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LB09_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB09_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB09_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LB10 is handled like every other cell, so whatever edge handling the board needs has to
    ''' be done in the shared routines from the sender.
    ''' </summary>
    Private Sub pb_LB10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LB01 completes the B row's handlers; the A row follows with the same forwarding.
    ''' </summary>
    Private Sub pb_LB01_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LB01_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LB01_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LB01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LB01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LB01_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LB01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The A row starts here with pb_LA02; as with the other rows, sender is the only thing that
    ''' identifies the cell to the shared routines.
    ''' </summary>
    Private Sub pb_LA02_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA02_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA02_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA02_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LA03_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA03_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA03_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA03_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A click on pb_LA04 with no movement still yields Down followed by Up, both with pb_LA04 as
    ''' sender, and usually moves around them as the pointer settles.
    ''' </summary>
    Private Sub pb_LA04_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA04_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA04_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA04_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LA05_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA05_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA05_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LA06 forwards its five events the same way; the handlers hold no fields, so they never
    ''' need resetting between games.
    ''' </summary>
    Private Sub pb_LA06_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA06_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA06_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_LA07_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA07_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA07_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA07_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Release on pb_LA08 arrives on pb_LA08 only when the press also began there.
    ''' </summary>
    Private Sub pb_LA08_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA08_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LA08_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LA08_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_LA09 forwards its mouse events like the other cells in this part of the class.
    ''' </summary>
    Private Sub pb_LA09_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LA09_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LA09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_LA09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Leave on pb_LA09 closes a visit to that cell; any hover state that DoBoardMouseEnter set for
    ''' this cell has to be cleared through this call.
    ''' </summary>
    Private Sub pb_LA09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_LA09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

End Class
End Namespace
