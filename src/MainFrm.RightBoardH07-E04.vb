' Forwards mouse input from a grid of PictureBox cells on MainFrm to five shared routines, so
' every cell reacts the same way and the cells differ only in the sender they pass. Each handler
' is bound by its Handles clause to one box's MouseUp, MouseMove, MouseDown, MouseLeave or
' MouseEnter event and hands sender and e on untouched. No state is kept here; whatever the board
' remembers between events lives in the DoBoard routines. For a single pass of the cursor with one
' click, WinForms raises a box's events in the order enter, move, down, up, leave, so the shared
' routines see them in that sequence.
Namespace Battleship
Partial Public Class MainFrm
    Inherits Form

    ''' <summary>
    ''' The sender argument is the only thing that tells the shared routine which cell was involved.
    ''' Replacing it with a fixed box or with Me would make every cell act as that one. On release,
    ''' WinForms delivers MouseUp to the box that received MouseDown, even when the cursor has moved
    ''' over a neighbouring cell, so sender here is the pressed cell and not the one under the
    ''' pointer.
    ''' </summary>
    Private Sub pb_RH07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RH07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' MouseMove fires for every small pointer movement, so whatever the shared routine does runs
    ''' many times per second. e.Location is in this box's client coordinates: a point of (3, 5)
    ''' means three pixels right of and five pixels below the box's top-left corner, not the form's.
    ''' </summary>
    Private Sub pb_RH07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RH07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' MouseDown carries e.Button and e.Clicks, so the shared routine can tell a left press from a
    ''' right press and a single click from a double click. Pressing a button also makes this box
    ''' capture the mouse until release, which is why the matching MouseUp comes back to this same
    ''' box.
    ''' </summary>
    Private Sub pb_RH07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RH07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' MouseLeave and MouseEnter carry a plain EventArgs with no position or button, so a routine
    ''' reacting to them can work only from which box raised them.
    ''' </summary>
    Private Sub pb_RH07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RH07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' While another box holds mouse capture during a drag, pointer messages go to that box, so
    ''' this box does not see movement crossing it with a button held down.
    ''' </summary>
    Private Sub pb_RH07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RH07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Dispatch is fixed by the Handles clause, not by the method name or its place in the file. If
    ''' pb_RH08 is renamed in the designer, all five clauses naming it must be edited too, or the
    ''' project stops compiling.
    ''' </summary>
    Private Sub pb_RH08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RH08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles needs pb_RH08 to be a WithEvents field. If that field is later assigned a different
    ''' PictureBox, Visual Basic detaches these handlers from the old box and attaches them to the
    ''' new one automatically.
    ''' </summary>
    Private Sub pb_RH08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RH08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The handler is a pure pass-through, so whatever decides which presses count sits inside
    ''' DoBoardMouseDown, and a change there affects every cell at once.
    ''' </summary>
    Private Sub pb_RH08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RH08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' The forward call is the handler's only statement, so an exception thrown inside the shared
    ''' routine is not caught here and reaches the WinForms message loop on the UI thread.
    ''' </summary>
    Private Sub pb_RH08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RH08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Like every handler in this file, it runs on the UI thread, so the shared routine can update
    ''' controls directly without Invoke.
    ''' </summary>
    Private Sub pb_RH08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RH08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Behaviour for this one cell can be changed by adding code before the forward call. Anything
    ''' added after the call runs only once the shared routine has finished with the event.
    ''' </summary>
    Private Sub pb_RH09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RH09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' The MouseEventArgs instance the control raised is passed on as is, so the shared routine
    ''' reads the exact coordinates and button state recorded for this movement.
    ''' </summary>
    Private Sub pb_RH09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RH09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RH09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RH09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RH09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RH09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RH09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RH09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RH10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RH10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RH10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RH10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RH10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RH10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RH10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RH10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RH10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RH10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' pb_RH01 is wired after pb_RH10 in this file, but declaration order has no effect on which
    ''' handler runs, because each box raises only its own events.
    ''' </summary>
    Private Sub pb_RH01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RH01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RH01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RH01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RH01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RH01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RH01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RH01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RH01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RH01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' If any one of the five handlers is dropped for a box, that event from that box is simply
    ''' never forwarded. The shared routines then see an incomplete sequence from it, such as a
    ''' MouseEnter with no MouseLeave.
    ''' </summary>
    Private Sub pb_RG02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Hovering with no button pressed still raises MouseMove here, with e.Button equal to
    ''' MouseButtons.None. The shared routine therefore sees plain hovering as well as drags.
    ''' </summary>
    Private Sub pb_RG03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' A double click raises MouseDown twice, the second time with e.Clicks equal to 2. A routine
    ''' that acts on every press will therefore act on both.
    ''' </summary>
    Private Sub pb_RG04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' A box can raise MouseEnter and then MouseLeave with no button activity between them when the
    ''' pointer merely passes across it.
    ''' </summary>
    Private Sub pb_RG05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The release arrives with e.Location still relative to the pressed box. If the pointer ended
    ''' over another cell, the point can lie outside this box's bounds, for example with a negative
    ''' X when released to its left.
    ''' </summary>
    Private Sub pb_RG08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' During a drag that started on this box, movement over other cells also arrives here because
    ''' of capture. Its coordinates can then run past this box's width or height.
    ''' </summary>
    Private Sub pb_RG09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RG10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Releasing the right button also raises MouseUp, with e.Button set to MouseButtons.Right, so
    ''' the shared routine receives releases from every button.
    ''' </summary>
    Private Sub pb_RG01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RG01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RG01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RG01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RG01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RG01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RG01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RG01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RG01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RG01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The pb_RF boxes are wired exactly like the rows above, so a change meant for every cell goes
    ''' into the shared DoBoard routines rather than into each of these handlers.
    ''' </summary>
    Private Sub pb_RF02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The press is forwarded whichever mouse button was used; filtering by e.Button, if any,
    ''' happens inside the shared routine.
    ''' </summary>
    Private Sub pb_RF04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF04_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF04_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF05_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF05_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF06_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' MouseEnter is raised once per entry, not repeatedly while the pointer stays over the box;
    ''' continuous updates come from MouseMove instead.
    ''' </summary>
    Private Sub pb_RF06_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF07_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF07_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Because MouseUp goes to the box that captured the press, a press begun on another cell and
    ''' released over pb_RF08 is reported by that other cell's handler, not by this one.
    ''' </summary>
    Private Sub pb_RF08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF08_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF08_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF09_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF09_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' The sender is passed typed as Object, so the shared routine must cast it to reach PictureBox
    ''' members such as Image or Tag.
    ''' </summary>
    Private Sub pb_RF10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF10_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF10_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RF01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RF01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RF01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RF01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RF01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RF01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RF01_MouseLeave(sender As Object, e As EventArgs) Handles pb_RF01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RF01_MouseEnter(sender As Object, e As EventArgs) Handles pb_RF01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The pb_RE boxes continue the same pattern: each handler forwards its event and adds nothing
    ''' of its own.
    ''' </summary>
    Private Sub pb_RE02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    Private Sub pb_RE02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE02_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE02_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    Private Sub pb_RE03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' A MouseMove can arrive for this box immediately after MouseEnter, carrying the first
    ''' position seen inside it.
    ''' </summary>
    Private Sub pb_RE03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    Private Sub pb_RE03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_RE03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    Private Sub pb_RE03_MouseLeave(sender As Object, e As EventArgs) Handles pb_RE03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    Private Sub pb_RE03_MouseEnter(sender As Object, e As EventArgs) Handles pb_RE03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' As with every MouseUp here, the handler forwards the release unchanged. Any decision about
    ''' whether it completes a click or a drag is made in DoBoardMouseUp.
    ''' </summary>
    Private Sub pb_RE04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_RE04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Movement over pb_RE04 reaches the same shared routine as every other cell's movement, so
    ''' DoBoardMouseMove tells them apart only through sender.
    ''' </summary>
    Private Sub pb_RE04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_RE04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
End Class
End Namespace
