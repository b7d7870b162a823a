' Funnels mouse input from a set of picture-box cells into five shared routines: DoBoardMouseDown,
' DoBoardMouseUp, DoBoardMouseMove, DoBoardMouseEnter and DoBoardMouseLeave. Each handler is bound
' to one control by its Handles clause and passes sender and the event arguments through
' unchanged. The shared routines can therefore tell cells apart only by sender. A change to how a
' cell responds belongs in those routines and applies at once to every control wired here. Because
' Windows Forms captures the mouse on a press, the moves and the release that follow a MouseDown
' arrive at the handlers of the cell that was pressed.
Namespace Battleship
Partial Public Class MainFrm
    Inherits Form

    ''' <summary>
    ''' The Location in e is measured from the top-left corner of pb_RE04, not from the form. A
    ''' press 3 pixels right of and 5 pixels below that corner reaches DoBoardMouseDown as (3, 5).
    ''' </summary>
    Private Sub pb_RE04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' MouseLeave supplies plain EventArgs with no position or button, so DoBoardMouseLeave can
    ''' work only from the sender and from state the form already holds.
    ''' </summary>
    Private Sub pb_RE04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Windows Forms raises MouseEnter once as the pointer crosses into pb_RE04, before any
    ''' MouseMove for that visit. Whatever DoBoardMouseEnter sets up is therefore in place when
    ''' DoBoardMouseMove first runs for this cell.
    ''' </summary>
    Private Sub pb_RE04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' If the button went down over a different cell, that cell holds the mouse capture and this
    ''' release is raised there instead. This handler fires only for presses that began on pb_RE05.
    ''' </summary>
    Private Sub pb_RE05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove fires on each pointer movement, so DoBoardMouseMove may run many times in quick
    ''' succession. While a button pressed on this cell is held and the pointer is dragged off it,
    ''' e.X or e.Y can be negative or larger than the cell's size.
    ''' </summary>
    Private Sub pb_RE05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The Handles clause compiles only while pb_RE05 is a field declared WithEvents. Renaming the
    ''' control without updating this clause stops the build instead of silently dropping the event.
    ''' </summary>
    Private Sub pb_RE05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handlers are attached by Handles alone. An AddHandler for the same event and method would
    ''' make DoBoardMouseLeave run twice for each leave.
    ''' </summary>
    Private Sub pb_RE05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' sender arrives typed as Object, so DoBoardMouseEnter has to cast it to reach the picture box
    ''' that raised the event.
    ''' </summary>
    Private Sub pb_RE05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' No button check happens here. A right-button or middle-button release on pb_RE06 reaches
    ''' DoBoardMouseUp just as a left one does, so any filtering on e.Button has to happen in the
    ''' shared routine.
    ''' </summary>
    Private Sub pb_RE06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove is raised both while hovering and while dragging. When no button is held, e.Button
    ''' is MouseButtons.None, which is how the shared routine can tell the two apart.
    ''' </summary>
    Private Sub pb_RE06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' For a double click, Windows Forms raises MouseDown twice, first with e.Clicks equal to 1 and
    ''' then with 2. DoBoardMouseDown therefore sees both presses unless it looks at Clicks.
    ''' </summary>
    Private Sub pb_RE06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' All these handlers run on the form's UI thread one after another, so events from two cells
    ''' are not processed in parallel.
    ''' </summary>
    Private Sub pb_RE06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' When the pointer moves straight from one cell onto its neighbour, the old cell's MouseLeave
    ''' is raised before the new cell's MouseEnter. The shared routines see the leave first.
    ''' </summary>
    Private Sub pb_RE06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' For an ordinary click, a control raises MouseDown, then Click and MouseClick, then MouseUp.
    ''' Only MouseDown and MouseUp are forwarded to the shared routines here.
    ''' </summary>
    Private Sub pb_RE07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RE07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A release after dragging off the cell is still reported through pb_RE08 with coordinates
    ''' relative to it. Releasing 20 pixels to the left of its edge gives e.X = -20.
    ''' </summary>
    Private Sub pb_RE08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RE08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RE09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Capture ends with the MouseUp. After that, moves are raised on whichever control is under
    ''' the pointer again, so pb_RE09 stops receiving them once the pointer is outside it.
    ''' </summary>
    Private Sub pb_RE09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The order of handlers in this class has no effect. Each one is tied to its control by name
    ''' in the Handles clause, not by where it sits in the code.
    ''' </summary>
    Private Sub pb_RE10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RE10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' On MouseUp, e.Button reports the button that was just released, not the buttons still held
    ''' down.
    ''' </summary>
    Private Sub pb_RE01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RE01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' MouseEnter is not raised again while the pointer stays inside pb_RE01. A later enter needs a
    ''' leave first.
    ''' </summary>
    Private Sub pb_RE01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Pressing two buttons raises two MouseDown events on the cell, one per button, each carrying
    ''' its own e.Button. DoBoardMouseDown can run twice for what the user sees as one gesture.
    ''' </summary>
    Private Sub pb_RD02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Each forwarding call passes (sender, e) in that order. Any change to the parameter list of
    ''' DoBoardMouseUp has to be matched in every one of these wrappers.
    ''' </summary>
    Private Sub pb_RD04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' e.Location and the pair e.X and e.Y describe the same point, so the shared routine may read
    ''' either form.
    ''' </summary>
    Private Sub pb_RD06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' No handler here marks the event as handled or stops it. Once the shared routine returns,
    ''' Windows Forms continues with the control's own processing of the event.
    ''' </summary>
    Private Sub pb_RD08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RD10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' While the mouse is captured, the release is delivered to pb_RD01 even if the pointer is
    ''' outside the form when the button comes up.
    ''' </summary>
    Private Sub pb_RD01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RD01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RD01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RD01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RD01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RD01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RD01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RD01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RD01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RD01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A picture box that is disabled or hidden receives no mouse input. Setting Enabled to False
    ''' on pb_RC02 stops its calls into the shared routines without touching this code.
    ''' </summary>
    Private Sub pb_RC02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RC03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' DoBoardMouseUp cannot tell from its arguments whether this release ended a press on the same
    ''' cell. Any pairing of presses with releases has to be kept in state the shared routines
    ''' maintain.
    ''' </summary>
    Private Sub pb_RC04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RC05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RC06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RC07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' e.Delta is zero for button and move events and is non-zero only for wheel events, so the
    ''' value reaching DoBoardMouseUp carries no scroll information.
    ''' </summary>
    Private Sub pb_RC08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RC09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A release of each held button raises its own MouseUp. Letting go of two buttons calls
    ''' DoBoardMouseUp twice for pb_RC10.
    ''' </summary>
    Private Sub pb_RC10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RC10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RC10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The same wiring pattern applies to pb_RC01 as to the other cells. Its release goes to
    ''' DoBoardMouseUp with this picture box as sender.
    ''' </summary>
    Private Sub pb_RC01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RC01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RC01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RC01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RC01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RC01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' When a press on pb_RC01 is dragged off, the leave is raised together with capture handling,
    ''' so DoBoardMouseLeave may run after the moves and the release for that press.
    ''' </summary>
    Private Sub pb_RC01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RC01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

End Class
End Namespace
