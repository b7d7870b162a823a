' Sends mouse activity on the cells of the right-hand board to a few shared routines in MainFrm,
' so every cell behaves the same way. Each handler is bound to one cell control by its Handles
' clause. It passes the sender and event data on unchanged to DoBoardMouseEnter, DoBoardMouseMove,
' DoBoardMouseDown, DoBoardMouseUp, DoBoardMouseLeave or DoEnemyClick. No handler here keeps state
' or inspects its arguments, so whatever tells one cell from another must come from the sender
' control inside those shared routines. The hover and press handlers cover pb_RC01 and the pb_RB
' and pb_RA cells; the click handlers cover pb_RJ, pb_RI and pb_RH02 to pb_RH05, and each passes
' False.
Namespace Battleship
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only MouseEnter is wired for pb_RC01 in this partial class. Its other mouse events are not
    ''' bound by any Handles clause shown here, so they reach the shared routines only if another
    ''' partial declaration binds them.
    ''' </summary>
    Private Sub pb_RC01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RC01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Wires pb_RB02 into the shared board pipeline. Passing sender rather than a hard-coded cell
    ''' lets DoBoardMouseUp serve every cell. Renaming the control breaks this Handles clause at
    ''' compile time, because Handles must name a WithEvents member of the form.
    ''' </summary>
    Private Sub pb_RB02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove can fire many times while the pointer crosses one cell. Any per-move work
    ''' therefore lives in DoBoardMouseMove, and this forwarder adds no cost of its own.
    ''' </summary>
    Private Sub pb_RB02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The MouseEventArgs value, with its button and position, goes through untouched. Any test for
    ''' left or right button belongs in DoBoardMouseDown, not here.
    ''' </summary>
    Private Sub pb_RB02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' MouseLeave carries only a plain EventArgs, so DoBoardMouseLeave cannot learn a pointer
    ''' position from e. It has only the sender to go on.
    ''' </summary>
    Private Sub pb_RB02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Enter and Leave for the same cell go to different shared routines. Any hover effect set up
    ''' on entry must be undone in DoBoardMouseLeave for this cell to return to its resting look.
    ''' </summary>
    Private Sub pb_RB02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' From pb_RB03 onward each cell repeats the same five forwarders. A cell that lacks one of
    ''' them simply ignores that event, so a new cell needs all five to behave like its neighbours.
    ''' </summary>
    Private Sub pb_RB03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Same entry forwarding as pb_RB02. The shared routine tells the cells apart only by sender.
    ''' </summary>
    Private Sub pb_RB03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RB04 forwarders; the argument types match the WinForms mouse event signatures,
    ''' MouseEventArgs for Up, Move and Down and EventArgs for Enter and Leave.
    ''' </summary>
    Private Sub pb_RB04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RB05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RB06 to pb_RB10 follow the identical pattern. Behaviour can differ between cells only
    ''' through what the shared routines read from the sender control.
    ''' </summary>
    Private Sub pb_RB06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RB07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Each forwarder does nothing but call a shared routine, so a change to board behaviour
    ''' belongs in that routine, not in one handler.
    ''' </summary>
    Private Sub pb_RB08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RB09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RB10 closes the numbered run before pb_RB01. Declaration order does not matter, because
    ''' each Handles clause binds its own control whatever the method's position in the class.
    ''' </summary>
    Private Sub pb_RB10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RB10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RB10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RB01 is handled like every other cell in its row. Its late position in the file has no
    ''' effect on when or how its events fire.
    ''' </summary>
    Private Sub pb_RB01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RB01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RB01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RB01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' A press on pb_RB01 reaches the same DoBoardMouseDown as every other cell, so the first cell
    ''' of a row gets no special treatment at this level.
    ''' </summary>
    Private Sub pb_RB01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RB01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RB01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RB01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Entry on pb_RB01; together with the four handlers above, this gives the cell the full set of
    ''' five forwarded mouse events.
    ''' </summary>
    Private Sub pb_RB01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RB01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The pb_RA cells repeat the pb_RB wiring exactly. A change to one row's behaviour belongs in
    ''' the shared routines, and both rows then pick it up.
    ''' </summary>
    Private Sub pb_RA02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RA03 forwarders; every event arrives on the UI thread, so the shared routines run one at
    ''' a time for all these cells.
    ''' </summary>
    Private Sub pb_RA03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RA04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Each forwarder passes both arguments straight through, so DoBoardMouseDown sees the same
    ''' MouseEventArgs that WinForms raised for this cell.
    ''' </summary>
    Private Sub pb_RA04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RA05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RA06 to pb_RA10 are wired the same way as the cells before them.
    ''' </summary>
    Private Sub pb_RA06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RA07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RA08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Changing one of these handlers alone would make that single cell act differently from its
    ''' row, because the rest would still call the shared routine.
    ''' </summary>
    Private Sub pb_RA09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RA10 again closes the numbered run before the row's 01 cell, the same order as the pb_RB
    ''' cells.
    ''' </summary>
    Private Sub pb_RA10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RA10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RA01 is the last cell to get the five mouse forwarders here; after it the file moves from
    ''' hover and press handling to click handling.
    ''' </summary>
    Private Sub pb_RA01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RA01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RA01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RA01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RA01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RA01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RA01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RA01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Entry on pb_RA01, forwarded like every other cell.
    ''' </summary>
    Private Sub pb_RA01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RA01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Sets the form's Cursor back to the standard arrow. Unlike the handlers around it, this
    ''' method has no Handles clause. It runs only for an event it is attached to at run time, for
    ''' example with AddHandler, and then only when the pointer enters the form's own client area.
    ''' </summary>
    Private Sub MainFrm_MouseEnter(sender As Object, e As EventArgs)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Click on a cell goes to DoEnemyClick, not to the board mouse routines, so a click on these
    ''' cells takes a path separate from the hover and press routines. Every click forwarder here
    ''' passes False as the third argument, so any behaviour that depends on that flag being True is
    ''' never reached from these cells.
    ''' </summary>
    Private Sub pb_RJ02_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ02.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ03_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ03.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ04_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ04.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ05_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ05.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ06_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ06.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ07_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ07.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ08_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ08.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ09_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ09.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RJ10_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ10.Click
        DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' pb_RJ01 follows pb_RJ10 with the same False argument. The row's cells differ only in which
    ''' control arrives as sender.
    ''' </summary>
    Private Sub pb_RJ01_Click(sender As Object, e As MouseEventArgs) Handles pb_RJ01.Click
        DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' The pb_RI cells use the same click forwarding as the pb_RJ cells. DoEnemyClick therefore
    ''' receives identical arguments apart from sender.
    ''' </summary>
    Private Sub pb_RI02_Click(sender As Object, e As MouseEventArgs) Handles pb_RI02.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI03_Click(sender As Object, e As MouseEventArgs) Handles pb_RI03.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI04_Click(sender As Object, e As MouseEventArgs) Handles pb_RI04.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI05_Click(sender As Object, e As MouseEventArgs) Handles pb_RI05.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI06_Click(sender As Object, e As MouseEventArgs) Handles pb_RI06.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI07_Click(sender As Object, e As MouseEventArgs) Handles pb_RI07.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI08_Click(sender As Object, e As MouseEventArgs) Handles pb_RI08.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI09_Click(sender As Object, e As MouseEventArgs) Handles pb_RI09.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RI10_Click(sender As Object, e As MouseEventArgs) Handles pb_RI10.Click
        DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' pb_RI01 ends the pb_RI run; like the other click handlers it passes the raw sender, so
    ''' DoEnemyClick must read the cell from that control.
    ''' </summary>
    Private Sub pb_RI01_Click(sender As Object, e As MouseEventArgs) Handles pb_RI01.Click
        DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' Click forwarding for the pb_RH cells starts here with pb_RH02. Only pb_RH02 to pb_RH05 are
    ''' bound in this partial class.
    ''' </summary>
    Private Sub pb_RH02_Click(sender As Object, e As MouseEventArgs) Handles pb_RH02.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH03_Click(sender As Object, e As MouseEventArgs) Handles pb_RH03.Click
        DoEnemyClick(sender, e, False)
    End Sub

    Private Sub pb_RH04_Click(sender As Object, e As MouseEventArgs) Handles pb_RH04.Click
        DoEnemyClick(sender, e, False)
    End Sub

    ''' <summary>
    ''' pb_RH05 is the last click handler in this partial class. Any pb_RH cell whose Click is not
    ''' bound by some other Handles clause will not reach DoEnemyClick at all.
    ''' </summary>
    Private Sub pb_RH05_Click(sender As Object, e As MouseEventArgs) Handles pb_RH05.Click
        DoEnemyClick(sender, e, False)
    End Sub

End Class
End Namespace
