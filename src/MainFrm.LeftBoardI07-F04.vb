' Forwards mouse input from a grid of board cell controls to five shared board handlers, so every
' cell reacts to the mouse in the same way. Each cell has up to five one-line subs, bound through
' Handles clauses, that pass the raising control and its event arguments straight to
' DoBoardMouseEnter, DoBoardMouseMove, DoBoardMouseDown, DoBoardMouseUp or DoBoardMouseLeave. No
' state is kept here; the shared handlers work out which cell was touched from the sender. Windows
' Forms raises Enter before any Move, Down and Up on a cell, and Leave last, and the shared
' handlers receive the calls in that same order.
Namespace Battleship
Partial Public Class MainFrm
    Inherits Form

    ''' <summary>
    ''' MouseLeave carries a plain EventArgs with no cursor position or button, so the shared leave
    ''' handler can tell which cell was left only from sender.
    ''' </summary>
    Private Sub pb_LI07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LI07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter is raised when the cursor first crosses into this cell, before any MouseMove for it,
    ''' so whatever the shared enter handler sets up is in place by the time moves arrive.
    ''' </summary>
    Private Sub pb_LI07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LI07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The unchanged MouseEventArgs gives the shared handler the button, click count and position
    ''' relative to this cell's own top-left corner, not the form's.
    ''' </summary>
    Private Sub pb_LI08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LI08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove fires many times while the cursor crosses a cell, so the shared move handler runs
    ''' far more often than the others and should stay cheap.
    ''' </summary>
    Private Sub pb_LI08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LI08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Pressing a button here makes this control capture the mouse, so the following moves and the
    ''' release go to this cell's handlers even if the cursor is dragged onto another cell.
    ''' </summary>
    Private Sub pb_LI08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LI08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Forwarding sender unchanged keeps the leave handler pointed at the cell being left, not the
    ''' cell being entered next.
    ''' </summary>
    Private Sub pb_LI08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LI08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' A Handles clause binds only to a field declared WithEvents, so this sub stays attached to
    ''' whatever control is assigned to pb_LI08, and it binds again if that field is reassigned.
    ''' </summary>
    Private Sub pb_LI08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LI08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Because of mouse capture, this release can come from a press that began on this cell while
    ''' the cursor now rests over a different cell. The coordinates in e are still measured from
    ''' this cell.
    ''' </summary>
    Private Sub pb_LI09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LI09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' While this cell holds capture, e.X and e.Y can fall outside its bounds: negative to the left
    ''' of or above it, or past its width or height. The shared move handler sees these values
    ''' unchanged.
    ''' </summary>
    Private Sub pb_LI09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LI09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Each cell's Down handler has the same body, so a press behaves the same on every cell
    ''' forwarded here; any per-cell difference must come from the shared handler reading sender.
    ''' </summary>
    Private Sub pb_LI09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LI09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LI09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' The signature has to match the event's delegate: MouseEnter and MouseLeave take EventArgs,
    ''' while the other three take MouseEventArgs.
    ''' </summary>
    Private Sub pb_LI09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LI09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Renaming a cell control without updating the name after Handles breaks the build, because
    ''' the clause must name an existing WithEvents member of this class.
    ''' </summary>
    Private Sub pb_LI10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LI10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LI10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Right and left presses reach the same shared handler. Any difference between buttons is
    ''' decided there from e.Button, not by which sub was called.
    ''' </summary>
    Private Sub pb_LI10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LI10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LI10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LI10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Where these subs appear in the file has no effect on behaviour, since each one is tied to
    ''' its control only by its Handles clause.
    ''' </summary>
    Private Sub pb_LI01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LI01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LI01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LI01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LI01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LI01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LI01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LI01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LI01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LI01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Each cell block follows one pattern of Up, Move, Down, Leave and Enter. A cell added to the
    ''' grid needs the same five forwarding subs to behave like the rest.
    ''' </summary>
    Private Sub pb_LH02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH02_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH02_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A double click raises MouseDown and MouseUp twice, so the shared handlers run twice;
    ''' e.Clicks on the second press tells them it belongs to a double click.
    ''' </summary>
    Private Sub pb_LH03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH03_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH03_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The sender passed on is the pb_LH04 control itself, not a copy or an index, so the shared
    ''' handlers can read or change that control's properties directly.
    ''' </summary>
    Private Sub pb_LH04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH04_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH04_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Because these subs are one-line pass-throughs, a change to how the board responds to the
    ''' mouse belongs in the shared Do-methods, not here.
    ''' </summary>
    Private Sub pb_LH05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH05_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH05_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' If the shared handler throws, the exception escapes this event sub into the Windows Forms
    ''' message loop, since nothing here catches it.
    ''' </summary>
    Private Sub pb_LH06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH06_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH06_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A release is forwarded whether or not a matching press began on this cell, so the shared up
    ''' handler cannot assume a press was recorded for this sender.
    ''' </summary>
    Private Sub pb_LH07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Tiny cursor movements, and the system re-sending the current position, can also raise
    ''' MouseMove, so the shared handler may be called even when the position has not changed.
    ''' </summary>
    Private Sub pb_LH08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The shared up handler runs on the UI thread, one event at a time, so it never overlaps with
    ''' another cell's handler.
    ''' </summary>
    Private Sub pb_LH09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The H row follows the same ten-cell pattern as the G row below, each with the same five
    ''' forwarding subs.
    ''' </summary>
    Private Sub pb_LH10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The cell numbered 01 is declared after 10, but the order of declaration does not change when
    ''' or how its events run.
    ''' </summary>
    Private Sub pb_LH01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LH01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LH01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LH01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LH01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LH01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LH01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LH01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LH01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LH01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Same forwarding as the cells above. Windows Forms fires this MouseUp before any Click event
    ''' on the control.
    ''' </summary>
    Private Sub pb_LG02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG02_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG02_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Only the five events listed in Handles clauses are forwarded; other events on this control,
    ''' such as Click, reach no shared handler from here.
    ''' </summary>
    Private Sub pb_LG03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG03_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG03_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Any state the shared handlers keep between Enter and Leave is shared by all cells, because
    ''' every cell calls the same methods on the same form instance.
    ''' </summary>
    Private Sub pb_LG04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG04_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG04_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' MouseDown arrives before MouseUp on the control holding capture, so the shared down handler
    ''' runs first for any press and release on a cell.
    ''' </summary>
    Private Sub pb_LG05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG05_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG05_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' With capture, MouseLeave for a pressed cell may arrive only after the button is released, so
    ''' a held drag does not report leaves cell by cell.
    ''' </summary>
    Private Sub pb_LG06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG06_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG06_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' No filtering on button, position or game state is done here; that is left entirely to the
    ''' shared handlers.
    ''' </summary>
    Private Sub pb_LG07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Moves are forwarded even while no button is held, so the shared move handler receives plain
    ''' hovering as well as drags.
    ''' </summary>
    Private Sub pb_LG08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The form raises these events only while the control is enabled and visible, so disabling a
    ''' cell stops its forwarding without touching this code.
    ''' </summary>
    Private Sub pb_LG09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' G10 closes the row of ten G cells, mirroring H10 above.
    ''' </summary>
    Private Sub pb_LG10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Like H01, the G01 block sits after G10 but is handled no differently from its neighbours.
    ''' </summary>
    Private Sub pb_LG01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LG01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LG01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LG01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LG01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LG01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LG01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LG01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LG01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LG01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The F cells forwarded here use the same five-sub pattern, so a press on F02 follows the same
    ''' path as a press on any G or H cell.
    ''' </summary>
    Private Sub pb_LF02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LF02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LF02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LF02_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LF02_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Dragging from F02 onto F03 sends the moves to F02's handler until release, because F02 keeps
    ''' capture.
    ''' </summary>
    Private Sub pb_LF03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LF03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LF03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_LF03_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_LF03_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' F04 is the last cell forwarded in this block; like every other cell, it relies on the shared
    ''' handlers for all logic.
    ''' </summary>
    Private Sub pb_LF04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_LF04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_LF04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' The leave is forwarded with the same sender used by this cell's Enter, Move, Down and Up
    ''' subs, so the shared handlers can match them up by reference.
    ''' </summary>
    Private Sub pb_LF04_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter is the first event this cell forwards when the cursor arrives, so the shared handler
    ''' sees it before any move on F04.
    ''' </summary>
    Private Sub pb_LF04_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

End Class
End Namespace
