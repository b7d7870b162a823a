' Forwards mouse events from a group of pb_ controls on MainFrm to five shared routines:
' DoBoardMouseEnter, DoBoardMouseMove, DoBoardMouseDown, DoBoardMouseUp and DoBoardMouseLeave.
' Each handler is bound to one control's event by its Handles clause and passes its sender and
' event arguments through untouched. All the behaviour therefore sits in the shared routines,
' which can tell the controls apart only through sender or the event data. Windows Forms raises
' these events on the UI thread one at a time. When a pointer enters a control, clicks and leaves,
' the usual order is Enter, Move, Down, Up, Leave, so any state the routines keep between events
' is updated in that sequence. Most controls here have all five events wired, but pb_LA09 has only
' MouseEnter.
Namespace Battleship
Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plain EventArgs carries no pointer position, so sender is the only detail about this event
    ''' that reaches DoBoardMouseEnter. No move, press, release or leave of pb_LA09 passes through
    ''' these handlers, so the shared code sees pb_LA09 entered but never sees it left.
    ''' </summary>
    Private Sub pb_LA09_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_LA09.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub


    ''' <summary>
    ''' Under Windows Forms mouse capture, MouseUp is raised on the control where the button went
    ''' down, not on the one under the pointer at release. For example, pressing on pb_LA10 and
    ''' releasing over pb_RJ02 runs this handler with sender pb_LA10, and pb_RJ02_MouseUp does not
    ''' run. e.Location is then measured from pb_LA10's top-left corner and can lie outside its
    ''' bounds.
    ''' </summary>
    Private Sub pb_LA10_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA10.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    ''' <summary>
    ''' e.Location is in sender's client coordinates, so (0, 0) is its top-left corner. Moves are
    ''' also raised with no button held, and then e.Button is MouseButtons.None. While a button
    ''' pressed on pb_LA10 stays down, moves keep arriving here with that same sender even over
    ''' other controls, so X or Y can be negative or larger than the control's size.
    ''' </summary>
    Private Sub pb_LA10_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA10.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    ''' <summary>
    ''' e.Button names the pressed button and e.Clicks counts rapid presses. On a double-click the
    ''' first press arrives with Clicks = 1 and the second with Clicks = 2, and each is followed by
    ''' its own MouseUp. Pressing a second button while the first is held raises another MouseDown
    ''' with the new button in e.Button.
    ''' </summary>
    Private Sub pb_LA10_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA10.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    ''' <summary>
    ''' Only this handler tells the shared code that the pointer has left pb_LA10, pairing with the
    ''' MouseEnter below. Like Enter it passes plain EventArgs, so the point where the pointer left
    ''' is not known.
    ''' </summary>
    Private Sub pb_LA10_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_LA10.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    ''' <summary>
    ''' Windows Forms raises MouseEnter before the first MouseMove over the control.
    ''' DoBoardMouseEnter for pb_LA10 therefore runs ahead of any DoBoardMouseMove with that sender
    ''' during the same visit.
    ''' </summary>
    Private Sub pb_LA10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_LA10.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, binds this method to pb_LA01's MouseUp. Renaming
    ''' the method changes nothing at run time, while renaming or removing the control pb_LA01 makes
    ''' the clause fail to compile.
    ''' </summary>
    Private Sub pb_LA01_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA01.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    ''' <summary>
    ''' MouseMove can fire many times while the pointer crosses one control, and each time
    ''' DoBoardMouseMove runs in full on the UI thread. Slow work in that routine is therefore felt
    ''' as lag while the pointer moves.
    ''' </summary>
    Private Sub pb_LA01_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA01.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    ''' <summary>
    ''' A press on pb_LA01 gives it mouse capture until release. The following MouseMove and MouseUp
    ''' events come to pb_LA01's handlers rather than to those of whatever control lies under the
    ''' pointer.
    ''' </summary>
    Private Sub pb_LA01_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_LA01.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_LA01_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_LA01.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_LA01_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_LA01.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' The order of the handlers in the source has no effect on when they run; only the event that
    ''' Windows Forms raises decides which one is called.
    ''' </summary>
    Private Sub pb_RJ02_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ02.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ02_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ02.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    ''' <summary>
    ''' Forwarding sender unchanged is what lets one DoBoardMouseDown serve pb_RJ02 and every other
    ''' control here. No name, row or index is passed, so what the shared routine learns about which
    ''' control was pressed comes from sender itself.
    ''' </summary>
    Private Sub pb_RJ02_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ02.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ02_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ02.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ02_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ02.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' A click with no pointer motion still raises MouseDown then MouseUp on pb_RJ03 with the same
    ''' sender. Click and MouseClick are not bound by these handlers, so the press and release reach
    ''' the shared code only as this Down and Up pair.
    ''' </summary>
    Private Sub pb_RJ03_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ03.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ03_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ03.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ03_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ03.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ03_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ03.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ03_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ03.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' Handles requires pb_RJ04 to be a WithEvents field. If a new control instance is assigned to
    ''' it at run time, Visual Basic moves the binding to the new instance and the old one stops
    ''' reaching these handlers.
    ''' </summary>
    Private Sub pb_RJ04_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ04.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ04_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ04.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ04_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ04.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ04_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ04.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ04_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ04.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' A control whose Enabled property is False raises no mouse events. Disabling pb_RJ05
    ''' therefore silences all five of its handlers without any check in this code.
    ''' </summary>
    Private Sub pb_RJ05_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ05.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ05_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ05.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ05_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ05.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ05_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ05.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ05_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ05.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' A hidden control, with Visible set to False, also receives no mouse input, so none of the
    ''' pb_RJ06 handlers run while it is hidden.
    ''' </summary>
    Private Sub pb_RJ06_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ06.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ06_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ06.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ06_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ06.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ06_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ06.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ06_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ06.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' Nothing here catches exceptions. One thrown inside DoBoardMouseUp propagates out of this
    ''' handler into the Windows Forms message loop, where the application's unhandled-exception
    ''' handling takes over.
    ''' </summary>
    Private Sub pb_RJ07_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ07.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ07_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ07.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ07_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ07.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ07_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ07.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ07_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ07.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' Being Private, these handlers can be invoked by event dispatch or by code inside MainFrm,
    ''' but never from outside the class.
    ''' </summary>
    Private Sub pb_RJ08_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ08.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ08_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ08.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ08_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ08.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ08_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ08.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ08_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ08.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' One method can list several events in its Handles clause, for example Handles
    ''' pb_RJ09.MouseUp, pb_RJ10.MouseUp. Wiring another control therefore means either adding five
    ''' handlers like these or extending existing clauses, and a control named in neither place gets
    ''' no forwarding.
    ''' </summary>
    Private Sub pb_RJ09_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ09.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ09_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ09.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ09_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ09.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ09_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ09.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ09_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ09.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RJ10_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ10.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ10_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ10.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ10_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ10.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ10_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ10.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ10.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' pb_RJ01 is written after pb_RJ10 but is handled exactly like the others. With pb_RJ02
    ''' through pb_RJ10 it completes ten pb_RJ controls, numbered 01 to 10, each with all five
    ''' events forwarded.
    ''' </summary>
    Private Sub pb_RJ01_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ01.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RJ01_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ01.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RJ01_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RJ01.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RJ01_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RJ01.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RJ01_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RJ01.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' The pb_RI controls repeat the same five-event forwarding for numbers 02 to 10 and then 01,
    ''' again ten controls. Their sender values differ, but they reach the very same routines used
    ''' for the pb_RJ and pb_LA controls.
    ''' </summary>
    Private Sub pb_RI02_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI02.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI02_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI02.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI02_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI02.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI02_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI02.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI02_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI02.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' Because capture keeps sender fixed, a drag from pb_RI03 to a control on its right gives Down
    ''' and Up both with sender pb_RI03. Where the release landed shows only in e.Location, whose X
    ''' is then larger than pb_RI03's width.
    ''' </summary>
    Private Sub pb_RI03_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI03.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI03_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI03.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI03_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI03.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI03_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI03.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI03_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI03.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI04_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI04.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI04_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI04.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI04_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI04.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI04_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI04.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI04_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI04.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' These handlers run synchronously on the UI thread, one event at a time, so DoBoardMouseMove
    ''' for pb_RI05 never overlaps a DoBoardMouseDown for another control. State shared by the
    ''' routines is not touched concurrently through these paths.
    ''' </summary>
    Private Sub pb_RI05_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI05.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI05_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI05.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI05_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI05.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI05_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI05.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI05_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI05.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI06_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI06.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI06_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI06.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI06_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI06.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI06_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI06.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI06_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI06.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI07_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI07.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI07_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI07.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI07_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI07.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI07_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI07.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI07_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI07.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI08_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI08.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI08_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI08.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI08_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI08.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI08_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI08.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI08_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI08.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' These handlers filter nothing. Left, right, middle and extra buttons all reach
    ''' DoBoardMouseDown and DoBoardMouseUp unchanged, with e.Button telling them apart.
    ''' </summary>
    Private Sub pb_RI09_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI09.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI09_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI09.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI09_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI09.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI09_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI09.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI09_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI09.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI10_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI10.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI10_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI10.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI10_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI10.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RI10_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI10.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI10.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RI01_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI01.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RI01_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI01.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RI01_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RI01.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    ''' <summary>
    ''' A fast sweep of the pointer can jump over a control without raising any of its events. The
    ''' shared routines cannot count on an Enter and Leave pair for every control the pointer
    ''' crosses, pb_RI01 included.
    ''' </summary>
    Private Sub pb_RI01_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RI01.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RI01_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RI01.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' The pb_RH set covers only numbers 02 through 06, five controls, each with the same five
    ''' forwarded events.
    ''' </summary>
    Private Sub pb_RH02_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH02.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RH02_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH02.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RH02_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH02.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RH02_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RH02.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RH02_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RH02.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RH03_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH03.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RH03_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH03.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RH03_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH03.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RH03_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RH03.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RH03_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RH03.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RH04_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH04.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RH04_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH04.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RH04_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH04.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RH04_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RH04.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RH04_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RH04.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    Private Sub pb_RH05_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH05.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RH05_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH05.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RH05_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH05.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RH05_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RH05.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    Private Sub pb_RH05_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RH05.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub

    ''' <summary>
    ''' Like every MouseUp here, this one passes the release's own MouseEventArgs. The button and
    ''' location that DoBoardMouseUp reads therefore describe the release, not the earlier press on
    ''' pb_RH06.
    ''' </summary>
    Private Sub pb_RH06_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH06.MouseUp
        DoBoardMouseUp(sender, e)

    End Sub

    Private Sub pb_RH06_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH06.MouseMove
        DoBoardMouseMove(sender, e)

    End Sub
    Private Sub pb_RH06_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pb_RH06.MouseDown
        DoBoardMouseDown(sender, e)

    End Sub

    Private Sub pb_RH06_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pb_RH06.MouseLeave
        DoBoardMouseLeave(sender, e)

    End Sub

    ''' <summary>
    ''' This handler ends the set. In total 136 handlers feed the same five routines: 27 controls
    ''' with five events each, plus the single pb_LA09 MouseEnter.
    ''' </summary>
    Private Sub pb_RH06_MouseEnter(sender As System.Object, e As System.EventArgs) Handles pb_RH06.MouseEnter
        DoBoardMouseEnter(sender, e)

    End Sub


End Class
End Namespace
